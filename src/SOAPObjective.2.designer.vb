Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.CycleButton
Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "component declarations"
    Friend WithEvents SwLabel165 As swWindowControls.swLabel
    Friend WithEvents SwPanel105 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton354 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton355 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton356 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel166 As swWindowControls.swLabel
    Friend WithEvents SwLabel164 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton62 As CycleButton.swCycleButton
    Friend WithEvents SwLabel167 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton107 As CycleButton.swCycleButton
    Friend WithEvents SwLabel168 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton108 As CycleButton.swCycleButton
    Friend WithEvents SwLabel169 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton109 As CycleButton.swCycleButton
    Friend WithEvents SwLabel170 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton110 As CycleButton.swCycleButton
    Friend WithEvents SwLabel171 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton111 As CycleButton.swCycleButton
    Friend WithEvents SwLabel172 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton112 As CycleButton.swCycleButton
    Friend WithEvents SwPanel97 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton330 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton331 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton332 As swWindowControls.swRadioButton
    Friend WithEvents SwCycleButton113 As CycleButton.swCycleButton
    Friend WithEvents SwPanel106 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton357 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton358 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton359 As swWindowControls.swRadioButton
    Friend WithEvents SwCycleButton114 As CycleButton.swCycleButton
    Friend WithEvents SwLabel173 As swWindowControls.swLabel
    Friend WithEvents SwCycleButton115 As CycleButton.swCycleButton
    Friend WithEvents SwPanel107 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton360 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton361 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton362 As swWindowControls.swRadioButton
    Friend WithEvents SwPanel108 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton363 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton364 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton365 As swWindowControls.swRadioButton
    Friend WithEvents SwPanel109 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton366 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton367 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton368 As swWindowControls.swRadioButton
    Friend WithEvents SwPanel110 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton369 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton370 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton371 As swWindowControls.swRadioButton
    Friend WithEvents SwPanel111 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton372 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton373 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton374 As swWindowControls.swRadioButton
    Friend WithEvents SwPanel112 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton375 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton376 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton377 As swWindowControls.swRadioButton
    Friend WithEvents SwPanel113 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton378 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton379 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton380 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel174 As swWindowControls.swLabel
    Friend WithEvents SwPanel114 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton381 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton382 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton383 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel175 As swWindowControls.swLabel
    Friend WithEvents SwCheckBox92 As swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox93 As swWindowControls.swCheckBox
    Friend WithEvents SwCycleButton16 As CycleButton.swCycleButton
    Friend WithEvents SwPanel54 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton193 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton194 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton195 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel90 As swWindowControls.swLabel
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
#End Region

End Class
