Namespace Melralin.Solutions.globals

    ' What the work restriction screens use.
    Partial Public Module swglobals

        ''' <summary>
        ''' Places a window in the middle of the window it is opened from (the active window, else the
        ''' screen), kept on the screen. The screens here are top-level windows, not MDI children.
        ''' </summary>
        Public Sub CenterMdiWindow(ByVal frm As Form)
            Dim oOwner As Form = Form.ActiveForm
            Dim oArea As Rectangle = Screen.PrimaryScreen.WorkingArea
            Dim oOver As Rectangle = If(oOwner Is Nothing, oArea, oOwner.Bounds)
            Dim x As Integer = oOver.X + (oOver.Width - frm.Width) \ 2
            Dim y As Integer = oOver.Y + (oOver.Height - frm.Height) \ 2
            frm.StartPosition = FormStartPosition.Manual
            frm.Location = New Point(Math.Max(oArea.X, Math.Min(x, oArea.Right - frm.Width)), Math.Max(oArea.Y, Math.Min(y, oArea.Bottom - frm.Height)))
        End Sub

    End Module

End Namespace
