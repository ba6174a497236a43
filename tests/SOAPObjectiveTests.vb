Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.CycleButton
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

''' <summary>
''' SOAPObjective: the visit's findings on soap, its subluxation and fixation grids, the cycle
''' buttons, erase and reset, and the notes boxes that grow on focus.
''' </summary>
<Collection("database")>
Public Class SOAPObjectiveTests

    Private Shared Function RowOf(ByVal fg As C1FlexGrid, ByVal sArea As String) As Row
        Return fg.Rows.Cast(Of Row)().Single(Function(r) r.Index > 0 AndAlso CStr(fg(r.Index, 1)) = sArea)
    End Function

    <Fact>
    Public Sub Objective_ShowsTheSoapRowOnItsTabs_AndSavesAChange()
        Dim f = OpenScreen("SOAPObjective")
        Assert.True(Find(Of swRadioButton)(f, "SwRadioButton6").Checked)            ' tencerc1 Right, seeded
        Assert.Equal("Mild swelling over the right upper trapezius.", Find(Of swTextBox)(f, "SwTextBox7").Text)
        Find(Of swRadioButton)(f, "SwRadioButton4").Checked = True                   ' tencerc1 Left
        Find(Of swTextBox)(f, "SwTextBox5").Text = "Wrist swollen after typing."     ' swellwriar
        Assert.True(DirectCast(f, swfrmBase.swfrmBase).Save())
        f.Close()
        Assert.Equal("Left", Scalar("select tencerc1 from soap where visit_id = 1"))
        Assert.Equal("Wrist swollen after typing.", Scalar("select swellwriar from soap where visit_id = 1"))
    End Sub

End Class
