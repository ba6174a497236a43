Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A text box bound to a column of the screen's row through ZColumnName.
    ''' </summary>
    Public Class swTextBox
        Inherits TextBox
        Implements IDataControl

        ''' <summary>
        ''' Several names share the value 0 and compare equal, so a test against any one of them
        ''' matches the others.
        ''' </summary>
        Public Enum RegularExpressionModes
            None = 0
            [Nothing] = 0
            NotSet = 0
            Unspecified = 0
            No_Pattern = 0
            All = 1
            PureNumber = 2
            Alpha_Numeric = 3
            Invalid = -1
        End Enum

        ''' <summary>
        ''' The names equal to 0 are interchangeable, and so are Normal, Regular and Text, which are
        ''' all 1.
        ''' </summary>
        Public Enum ValidationModes
            None = 0
            None_ = 0
            xNone = 0
            NoValidation = 0
            Validation_Not_Used = 0
            Disabled = 0
            Normal = 1
            Regular = 1
            [Text] = 1
            AllowEmptyEntries = 2
            [Integer] = 3
            Manual = 4
            Invalid = -1
        End Enum

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey
        Public Property ZControlId As Integer
        Public Property ZDataType As String
        Public Property ZNotesMiscKey As Boolean
        Public Property ZScreenPartId As Integer
        Public Property EnableSpellChecking As Boolean
        Public Property Z_Val_FieldReference As String
        Public Property Z_Val_MaskEdit As String
        Public Property Z_Val_RegExPattern As RegularExpressionModes
        Public Property Z_Val_Required As Boolean
        Public Property Z_Val_ShowErrorIcon As Boolean
        Public Property Z_Val_ValidText As String
        Public Property Z_Val_ValidationMode As ValidationModes

        ''' <summary>
        ''' NULL and Nothing both show as an empty box. Any other value is shown through ToString.
        ''' </summary>
        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            Me.Text = If(IsDBNull(oValue) OrElse oValue Is Nothing, "", oValue.ToString())
        End Sub

        ''' <summary>
        ''' Empty text is stored as NULL, never as an empty string. Text made only of spaces is not
        ''' empty and is stored as typed.
        ''' </summary>
        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If Me.Text = "" Then Return DBNull.Value
            Return Me.Text
        End Function
    End Class

End Namespace
