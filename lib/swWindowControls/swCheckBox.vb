Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A check box bound to a column: checked stores ZSaveValue (else ZDatabaseValue, else "Y"),
    ''' unchecked stores NULL. With ChangeColorWhenChecked above 0 a checked box takes that colour.
    ''' </summary>
    Public Class swCheckBox
        Inherits CheckBox
        Implements IDataControl

        ''' <summary>
        ''' Green = 1 is the value that BackColorFor turns into light green, so it can be given as
        ''' ChangeColorWhenChecked.
        ''' </summary>
        Public Enum CheckedColors
            Green = 1
        End Enum

        Public Enum ColorList
            Green = 1
        End Enum

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey
        Public Property ZControlId As Integer
        Public Property ZDatabaseValue As String
        Public Property ZSaveValue As String
        Public Property ZCheckedColor As Integer
        Public Property ChangeColorWhenChecked As Integer

        ''' <summary>
        ''' Loading and saving both compare against this value, so a box saved checked loads back
        ''' checked. For example, ZSaveValue "" and ZDatabaseValue "X" give "X".
        ''' </summary>
        Public ReadOnly Property CheckedValue As String
            Get
                If Not String.IsNullOrEmpty(ZSaveValue) Then Return ZSaveValue
                If Not String.IsNullOrEmpty(ZDatabaseValue) Then Return ZDatabaseValue
                Return "Y"
            End Get
        End Property

        ''' <summary>
        ''' The stored value is trimmed and compared without regard to case, so " y " checks a box
        ''' whose CheckedValue is "Y". NULL, Nothing or any other text unchecks it.
        ''' </summary>
        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            Me.Checked = Not (IsDBNull(oValue) OrElse oValue Is Nothing) AndAlso
                String.Equals(oValue.ToString().Trim(), CheckedValue, StringComparison.OrdinalIgnoreCase)
        End Sub

        ''' <summary>
        ''' An unchecked box returns DBNull, not Nothing, so it always writes NULL to its column.
        ''' </summary>
        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If Me.Checked Then Return CheckedValue
            Return DBNull.Value
        End Function

        ''' <summary>
        ''' The colour is set before the base raises CheckedChanged, so handlers already see it. A
        ''' value of 0 or less leaves BackColor alone; 3 gives LightCoral, and 4 or more falls to
        ''' LightSkyBlue.
        ''' </summary>
        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If ChangeColorWhenChecked > 0 Then
                Me.BackColor = If(Me.Checked, Helpers.BackColorFor(ChangeColorWhenChecked), Color.Transparent)
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

End Namespace
