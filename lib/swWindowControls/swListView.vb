Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A list view; ZAllowDelete lets the user remove the selected rows with the Delete key.
    ''' </summary>
    Public Class swListView
        Inherits ListView

        Public Property ZAllowDelete As Boolean

        Public Sub AddRow(ByVal oItem As ListViewItem)
            Me.Items.Add(oItem)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If ZAllowDelete AndAlso e.KeyCode = Keys.Delete Then
                For Each oItem As ListViewItem In Me.SelectedItems.Cast(Of ListViewItem)().ToList()
                    Me.Items.Remove(oItem)
                Next
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

End Namespace
