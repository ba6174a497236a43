Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A tab control that draws its own tabs; with bColorTabs the tabs of pages that hold data are
    ''' coloured. CheckPagesForValues marks the pages whose bound controls have a value.
    ''' </summary>
    Public Class swTabControl
        Inherits TabControl

        ''' <summary>
        ''' OnDrawItem colours the marked tabs only while this is true.
        ''' </summary>
        Public bColorTabs As Boolean
        ''' <summary>
        ''' Marks are keyed by page position, not by page. A position never set reads as False.
        ''' </summary>
        Private aHasData As New Dictionary(Of Integer, Boolean)

        ''' <summary>
        ''' The setter invalidates the control so that the tab strip repaints with the new colour.
        ''' </summary>
        Public Property TabPageHasData(ByVal nIndex As Integer) As Boolean
            Get
                Return aHasData.ContainsKey(nIndex) AndAlso aHasData(nIndex)
            End Get
            Set(ByVal value As Boolean)
                aHasData(nIndex) = value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Recomputes the mark of every current page and overwrites the earlier marks.
        ''' </summary>
        Public Sub CheckPagesForValues()
            For i As Integer = 0 To Me.TabPages.Count - 1
                TabPageHasData(i) = HasValue(Me.TabPages(i))
            Next
        End Sub

        ''' <summary>
        ''' Searches depth-first and stops at the first bound control whose value is neither Nothing
        ''' nor DBNull. An unchecked radio button (Nothing) and an empty text box (DBNull) count as
        ''' empty. Controls without ZColumnName are skipped, but their children are still searched.
        ''' </summary>
        Private Shared Function HasValue(ByVal oParent As Control) As Boolean
            For Each oChild As Control In oParent.Controls
                Dim oData = TryCast(oChild, IDataControl)
                If oData IsNot Nothing AndAlso Not String.IsNullOrEmpty(oData.ZColumnName) Then
                    Dim oValue = oData.GetDatabaseValue()
                    If oValue IsNot Nothing AndAlso Not IsDBNull(oValue) Then Return True
                End If
                If HasValue(oChild) Then Return True
            Next
            Return False
        End Function

        ''' <summary>
        ''' A marked page gets BackColorFor(4); 4 falls to the Case Else branch, giving
        ''' LightSkyBlue. Other pages get the system control colour.
        ''' </summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            Dim oBack As Color = If(bColorTabs AndAlso TabPageHasData(e.Index), Helpers.BackColorFor(CheckedColors.ChiroWriteCheck), SystemColors.Control)
            Using oBrush As New SolidBrush(oBack)
                e.Graphics.FillRectangle(oBrush, e.Bounds)
            End Using
            TextRenderer.DrawText(e.Graphics, Me.TabPages(e.Index).Text, Me.Font, e.Bounds, SystemColors.ControlText)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace
