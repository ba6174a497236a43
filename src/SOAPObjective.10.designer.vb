Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.CycleButton
Imports Melralin.Solutions.swWindowControls

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Friend WithEvents SwRadioButton288 As swRadioButton
    Friend WithEvents SwRadioButton289 As swRadioButton
    Friend WithEvents SwRadioButton290 As swRadioButton
    Friend WithEvents SwLabel131 As swLabel
    Friend WithEvents SwPanel84 As swPanel
    Friend WithEvents SwRadioButton291 As swRadioButton
    Friend WithEvents SwRadioButton292 As swRadioButton
    Friend WithEvents SwRadioButton293 As swRadioButton
    Friend WithEvents SwLabel132 As swLabel
    Friend WithEvents SwPanel85 As swPanel
    Friend WithEvents SwRadioButton294 As swRadioButton
    Friend WithEvents SwRadioButton295 As swRadioButton
    Friend WithEvents SwRadioButton296 As swRadioButton
    Friend WithEvents SwLabel133 As swLabel
    Friend WithEvents SwPanel86 As swPanel
    Friend WithEvents SwRadioButton297 As swRadioButton
    Friend WithEvents SwRadioButton298 As swRadioButton
    Friend WithEvents SwRadioButton299 As swRadioButton
    Friend WithEvents SwLabel134 As swLabel
    Friend WithEvents SwPanel87 As swPanel
    Friend WithEvents SwRadioButton300 As swRadioButton
    Friend WithEvents SwRadioButton301 As swRadioButton
    Friend WithEvents SwRadioButton302 As swRadioButton
    Friend WithEvents SwLabel135 As swLabel
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents fgSubluxation As C1FlexGrid
    Friend WithEvents SwTextBox11 As swTextBox
    Friend WithEvents SwLabel136 As swLabel
    Friend WithEvents cbtnCervReg As swCycleButton
    Friend WithEvents SwCycleButton1 As swCycleButton
    Friend WithEvents SwCycleButton3 As swCycleButton
    Friend WithEvents SwCycleButton5 As swCycleButton
    Friend WithEvents SwCycleButton7 As swCycleButton
    Friend WithEvents SwCycleButton9 As swCycleButton
    Friend WithEvents SwCycleButton11 As swCycleButton
    Friend WithEvents SwCycleButton13 As swCycleButton
    Friend WithEvents SwCycleButton15 As swCycleButton
    Friend WithEvents SwCycleButton17 As swCycleButton
    Friend WithEvents SwCycleButton19 As swCycleButton
    Friend WithEvents SwCycleButton21 As swCycleButton
    Friend WithEvents SwCycleButton23 As swCycleButton
    Friend WithEvents SwCycleButton25 As swCycleButton
    Friend WithEvents SwCycleButton27 As swCycleButton
    Friend WithEvents SwCycleButton29 As swCycleButton
    Friend WithEvents SwCycleButton31 As swCycleButton
    Friend WithEvents SwCycleButton37 As swCycleButton
    Friend WithEvents SwCycleButton39 As swCycleButton
    Friend WithEvents SwCycleButton33 As swCycleButton
    Friend WithEvents SwCycleButton35 As swCycleButton
    Friend WithEvents SwCycleButton41 As swCycleButton
    Friend WithEvents SwCycleButton43 As swCycleButton
    Friend WithEvents SwCycleButton45 As swCycleButton
    Friend WithEvents SwCycleButton47 As swCycleButton
    Friend WithEvents SwCycleButton49 As swCycleButton
    Friend WithEvents SwCycleButton51 As swCycleButton
    Friend WithEvents SwCycleButton53 As swCycleButton
    Friend WithEvents SwCycleButton55 As swCycleButton
    Friend WithEvents SwCycleButton57 As swCycleButton
    Friend WithEvents SwCycleButton59 As swCycleButton
    Friend WithEvents SwCycleButton61 As swCycleButton
    Friend WithEvents SwCycleButton63 As swCycleButton
    Friend WithEvents SwCycleButton65 As swCycleButton
    Friend WithEvents SwCycleButton71 As swCycleButton
    Friend WithEvents SwCycleButton73 As swCycleButton
    Friend WithEvents SwCycleButton67 As swCycleButton
    Friend WithEvents SwCycleButton69 As swCycleButton
    Friend WithEvents SwCycleButton75 As swCycleButton
    Friend WithEvents SwCycleButton77 As swCycleButton
    Friend WithEvents SwCycleButton79 As swCycleButton
    Friend WithEvents SwCycleButton80 As swCycleButton
    Friend WithEvents SwCycleButton81 As swCycleButton

End Class
