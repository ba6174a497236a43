Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard


#Region "pnlP44"

    Friend WithEvents SwRadioButton667 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton668 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton669 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton670 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton671 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton672 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel151 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF45 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton673 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton674 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton675 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint44 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel44 As UIComponents.ItemLayoutPanel
    Friend WithEvents pbShowDetails44 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbComplaintDetails44 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwLabel146 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel147 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlP44 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel155 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel156 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel157 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton648 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton649 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton650 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton651 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton652 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton653 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton654 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton655 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton656 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton657 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton658 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel148 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF44 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton659 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton660 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton661 As Melralin.Solutions.swWindowControls.swRadioButton

#End Region

#Region "pnlP43"

    Friend WithEvents XpComplaint43 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel43 As UIComponents.ItemLayoutPanel
    Friend WithEvents pbShowDetails43 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbComplaintDetails43 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwLabel143 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel144 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlP43 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel152 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel153 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel154 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton634 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton635 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton636 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton637 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton638 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton639 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton640 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton641 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton642 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton643 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton644 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel145 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF43 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton645 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton646 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton647 As Melralin.Solutions.swWindowControls.swRadioButton

#End Region


#Region "pnlP46"

    Friend WithEvents XpComplaint46 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel46 As UIComponents.ItemLayoutPanel
    Friend WithEvents pbShowDetails46 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbComplaintDetails46 As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwLabel152 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel153 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlP46 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel161 As Melralin.Solutions.swWindowControls.swPanel


#End Region

End Class
