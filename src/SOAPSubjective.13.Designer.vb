Imports swAdditionalDetails

Partial Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "
    Friend WithEvents lblJaw As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents rbAnkleWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbKneeWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbLegWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbButtocksWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbHipWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbLowerbackWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbMidbackWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents lblAnkle As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblKnee As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblLeg As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblButtocks As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblHip As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblLowerBack As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblMidBack As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblFoot As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents rbFootWorse As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwButtonDetails2 As swButtonDetails
    Friend WithEvents SwButtonDetails3 As swButtonDetails
    Friend WithEvents SwButtonDetails4 As swButtonDetails
    Friend WithEvents SwButtonDetails5 As swButtonDetails
    Friend WithEvents SwButtonDetails6 As swButtonDetails
    Friend WithEvents SwButtonDetails7 As swButtonDetails
    Friend WithEvents SwButtonDetails8 As swButtonDetails
    Friend WithEvents SwButtonDetails9 As swButtonDetails
    Friend WithEvents SwButtonDetails10 As swButtonDetails
    Friend WithEvents SwButtonDetails11 As swButtonDetails
    Friend WithEvents SwButtonDetails12 As swButtonDetails
    Friend WithEvents SwButtonDetails13 As swButtonDetails
    Friend WithEvents SwButtonDetails14 As swButtonDetails
    Friend WithEvents SwButtonDetails15 As swButtonDetails
    Friend WithEvents SwButtonDetails16 As swButtonDetails
    Friend WithEvents SwPanel12 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel13 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel14 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel15 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel16 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel17 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel18 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel19 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel20 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel21 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel22 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel23 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel24 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents XpPanelGroup1 As UIComponents.XPPanelGroup
    Friend WithEvents SwRadioButton88 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton89 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton90 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents ItemLayoutPanel1 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel27 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel28 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwPanel29 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton91 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton92 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton93 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton94 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton95 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton96 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton97 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton98 As Melralin.Solutions.swWindowControls.swRadioButton
#End Region

End Class
