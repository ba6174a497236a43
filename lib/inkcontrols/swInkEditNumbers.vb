Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.inkcontrols

    ''' <summary>
    ''' A number box (written with the pen on a tablet, typed here): it takes digits, and one decimal
    ''' point when ZAllowDecimals.
    ''' </summary>
    Public Class swInkEditNumbers
        Inherits TextBox
        Implements IDataControl

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey
        Public Property ZControlId As Integer
        Public Property ZDataType As String
        Public Property ZAllowDecimals As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim bDecimal As Boolean = ZAllowDecimals AndAlso e.KeyChar = "."c AndAlso Not Me.Text.Contains(".")
            If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse bDecimal) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            Me.Text = If(IsDBNull(oValue) OrElse oValue Is Nothing, "", oValue.ToString())
        End Sub

        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If Me.Text = "" Then Return DBNull.Value
            Return Me.Text
        End Function
    End Class

End Namespace
