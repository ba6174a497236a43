Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.CycleButton

    ' The designers name the button's kind through several enums; all share its two values:
    ' 1 grades a finding ("Grade ?"), 2 rates its severity ("Severity?").
    Public Enum enumCycleButtonType
        TextBox = 2
    End Enum

    ''' <summary>
    ''' A button bound to a column that steps through the values of its kind on each click and shows
    ''' the one chosen (ZDatabaseValue); after the last it is empty again and shows its kind's prompt.
    ''' </summary>
    Public Class swCycleButton
        Inherits Button
        Implements IDataControl

        Public Enum ButtonTypes
            ListButton = 1
            ImageGrade4 = 1
            ImageOnly_FourState = 1
            ImageOnly_TwoState = 2
            ImageSevFourSkip = 2
        End Enum

        Public Enum ButtonTypeEnum
            checkbox = 1
            value = 2
        End Enum

        Public Enum xButtonType
            RadioButton = 2
        End Enum

        Private nButtonType As Integer = 1
        Private sValue As String = ""

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey

        Public Property ButtonType As Integer
            Get
                Return nButtonType
            End Get
            Set(ByVal value As Integer)
                nButtonType = value
                ShowValue()
            End Set
        End Property

        ''' <summary>The value chosen, "" for none.</summary>
        Public Property ZDatabaseValue As String
            Get
                Return sValue
            End Get
            Set(ByVal value As String)
                sValue = If(value, "")
                ShowValue()
            End Set
        End Property

        Private ReadOnly Property Values As String()
            Get
                If nButtonType = 2 Then Return New String() {"Mild", "Moderate", "Severe"}
                Return New String() {"Grade 1", "Grade 2", "Grade 3", "Grade 4"}
            End Get
        End Property

        Private ReadOnly Property Prompt As String
            Get
                Return If(nButtonType = 2, "Severity?", "Grade ?")
            End Get
        End Property

        Private Sub ShowValue()
            Me.Text = If(sValue = "", Prompt, sValue)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            ' Empty, or a stored value that is not in the list, goes on to the first value.
            Dim aValues() As String = Values
            Dim nIndex As Integer = Array.IndexOf(aValues, sValue)
            ZDatabaseValue = If(nIndex = aValues.Length - 1, "", aValues(nIndex + 1))
            MyBase.OnClick(e)
        End Sub

        ''' <summary>
        ''' Draws its own face, so that the value shows on buttons lower than a standard one too.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim bPressed As Boolean = Control.MouseButtons = MouseButtons.Left AndAlso Me.ClientRectangle.Contains(Me.PointToClient(Control.MousePosition))
            ControlPaint.DrawButton(e.Graphics, Me.ClientRectangle, If(bPressed, ButtonState.Pushed, ButtonState.Normal))
            Dim eFlags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or
                If(Me.TextAlign = ContentAlignment.MiddleLeft, TextFormatFlags.Left, TextFormatFlags.HorizontalCenter)
            TextRenderer.DrawText(e.Graphics, Me.Text, Me.Font, Rectangle.Inflate(Me.ClientRectangle, -4, 0), Me.ForeColor, eFlags)
            If Me.Focused Then ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(Me.ClientRectangle, -3, -3))
        End Sub

        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            ZDatabaseValue = If(IsDBNull(oValue) OrElse oValue Is Nothing, "", oValue.ToString().Trim())
        End Sub

        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If sValue = "" Then Return DBNull.Value
            Return sValue
        End Function
    End Class

End Namespace
