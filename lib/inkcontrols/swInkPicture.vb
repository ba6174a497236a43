Imports Melralin.Solutions.swWindowControls
Imports Microsoft.Ink

Namespace Melralin.Solutions.inkcontrols

    ''' <summary>
    ''' A picture the user writes on (the designer's image under the ink), bound to a column that holds
    ''' its strokes as base64 text, NULL when there are none. _inkOverlay collects the ink; the ink
    ''' toolbars bind to it.
    ''' </summary>
    Public Class swInkPicture
        Inherits PictureBox
        Implements IDataControl

        Public _inkOverlay As InkOverlay

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey
        Public Property ZControlId As Integer
        Public Property MarginX As Integer
        Public Property MarginY As Integer

        Public Sub New()
            _inkOverlay = New InkOverlay(Me)
        End Sub

        Public ReadOnly Property Ink As Microsoft.Ink.Ink
            Get
                Return _inkOverlay.Ink
            End Get
        End Property

        Public Property InkEnabled As Boolean
            Get
                Return _inkOverlay.Enabled
            End Get
            Set(ByVal value As Boolean)
                _inkOverlay.Enabled = value
            End Set
        End Property

        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            Ink.DeleteStrokes()
            If Not (IsDBNull(oValue) OrElse oValue Is Nothing OrElse oValue.ToString() = "") Then Ink.Load(Convert.FromBase64String(oValue.ToString()))
        End Sub

        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If Ink.Strokes.Count = 0 Then Return DBNull.Value
            Return Convert.ToBase64String(Ink.Save())
        End Function
    End Class

End Namespace
