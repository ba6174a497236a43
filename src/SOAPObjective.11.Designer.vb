Option Explicit On
Option Strict On

Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.CycleButton

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Friend WithEvents SwCycleButton82 As CycleButton.swCycleButton
    Friend WithEvents SwLabel155 As SwLabel
    Friend WithEvents SwLabel156 As SwLabel
    Friend WithEvents SwCycleButton83 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton2 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton4 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton6 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton84 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton85 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton86 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton87 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton88 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton89 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton8 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton10 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton12 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton14 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton90 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton92 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton93 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton94 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton95 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton91 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton96 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton97 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton98 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton99 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton100 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton101 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton102 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton18 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton20 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton22 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton103 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton104 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton24 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton26 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton28 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton30 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton32 As CycleButton.swCycleButton
    Friend WithEvents SwCycleButton34 As CycleButton.swCycleButton
End Class
