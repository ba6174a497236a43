Partial Public Class SOAPSubjective
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Panel8 = New melralin.solutions.swWindowControls.swPanel
		Me.rbChestWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton22 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton21 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel7 = New melralin.solutions.swWindowControls.swPanel
		Me.rbWristWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton19 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton18 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel6 = New melralin.solutions.swWindowControls.swPanel
		Me.rbElbowWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton16 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton15 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel5 = New melralin.solutions.swWindowControls.swPanel
		Me.rbArmWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton13 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton12 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel4 = New melralin.solutions.swWindowControls.swPanel
		Me.rbShoulderWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton10 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton9 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel3 = New melralin.solutions.swWindowControls.swPanel
		Me.rbNeckWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton7 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton6 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel2 = New melralin.solutions.swWindowControls.swPanel
		Me.rbJawWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton4 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton3 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel1 = New melralin.solutions.swWindowControls.swPanel
		Me.rbHeadacheSame = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbHeadacheWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbHeadacheBetter = New melralin.solutions.swWindowControls.swRadioButton
		Me.txtDiagnosis = New melralin.solutions.swWindowControls.swTextBox
		Me.SwLabel16 = New melralin.solutions.swWindowControls.swLabel
		Me.lblChest = New melralin.solutions.swWindowControls.swLabel
		Me.lblWrist = New melralin.solutions.swWindowControls.swLabel
		Me.lblElbow = New melralin.solutions.swWindowControls.swLabel
		Me.lblArm = New melralin.solutions.swWindowControls.swLabel
		Me.lblShoulder = New melralin.solutions.swWindowControls.swLabel
		Me.lblNeck = New melralin.solutions.swWindowControls.swLabel
		Me.lblJaw = New melralin.solutions.swWindowControls.swLabel
		Me.lblHeadache = New melralin.solutions.swWindowControls.swLabel
		Me.Panel15 = New melralin.solutions.swWindowControls.swPanel
		Me.rbAnkleWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton43 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton42 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel14 = New melralin.solutions.swWindowControls.swPanel
		Me.rbKneeWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton40 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton39 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel13 = New melralin.solutions.swWindowControls.swPanel
		Me.rbLegWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton37 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton36 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel12 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton33 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbButtocksWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton34 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel11 = New melralin.solutions.swWindowControls.swPanel
		Me.rbHipWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton31 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton30 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel10 = New melralin.solutions.swWindowControls.swPanel
		Me.rbLowerbackWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton28 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton27 = New melralin.solutions.swWindowControls.swRadioButton
		Me.Panel9 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton25 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbMidbackWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton24 = New melralin.solutions.swWindowControls.swRadioButton
		Me.lblAnkle = New melralin.solutions.swWindowControls.swLabel
		Me.lblKnee = New melralin.solutions.swWindowControls.swLabel
		Me.lblLeg = New melralin.solutions.swWindowControls.swLabel
		Me.lblButtocks = New melralin.solutions.swWindowControls.swLabel
		Me.lblHip = New melralin.solutions.swWindowControls.swLabel
		Me.lblLowerBack = New melralin.solutions.swWindowControls.swLabel
		Me.lblMidBack = New melralin.solutions.swWindowControls.swLabel
		Me.TabControl1 = New melralin.solutions.swWindowControls.swTabControl
		Me.tpSubjective = New System.Windows.Forms.TabPage
		Me.SwPanel6 = New melralin.solutions.swWindowControls.swPanel
		Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel
		Me.SwPanel7 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel14 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel13 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel12 = New melralin.solutions.swWindowControls.swPanel
		Me.rbOh8 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh10 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh9 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh6 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh5 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh4 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh7 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh2 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh3 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh1 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel18 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlComments = New melralin.solutions.swWindowControls.swPanel
		Me.pnlOptions1 = New melralin.solutions.swWindowControls.swPanel
		Me.SwButtonDetails8 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails7 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails6 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails5 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails4 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails3 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails2 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails1 = New swAdditionalDetails.swButtonDetails
		Me.pnlOptions2 = New melralin.solutions.swWindowControls.swPanel
		Me.SwButtonDetails9 = New swAdditionalDetails.swButtonDetails
		Me.rbFootWorse = New melralin.solutions.swWindowControls.swRadioButton
		Me.lblFoot = New melralin.solutions.swWindowControls.swLabel
		Me.SwButtonDetails10 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails11 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails12 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails13 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails14 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails15 = New swAdditionalDetails.swButtonDetails
		Me.SwButtonDetails16 = New swAdditionalDetails.swButtonDetails
		Me.SwPanel2 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton80 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton81 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwPanel1 = New melralin.solutions.swWindowControls.swPanel
		Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlOverallPain = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel3 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel5 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel11 = New melralin.solutions.swWindowControls.swPanel
		Me.rbOp8 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp10 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp9 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp4 = New melralin.solutions.swWindowControls.swRadioButton
		Me.RbOp7 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp6 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp5 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp1 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp2 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp0 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp3 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel17 = New melralin.solutions.swWindowControls.swLabel
		Me.tpNewSubjective = New System.Windows.Forms.TabPage
		Me.pbCopyComplaints = New melralin.solutions.swWindowControls.swButton
		Me.XpPanelGroup1 = New UIComponents.XPPanelGroup
		Me.XpComplaint10 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel10 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails10 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails10 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel47 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel48 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP10 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel71 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel72 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel73 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton214 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton215 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton216 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton217 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton218 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton219 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton220 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton221 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton222 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton223 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton224 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel49 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF10 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton225 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton226 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton227 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint9 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel9 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails9 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails9 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel44 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel45 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP9 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel66 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel67 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel68 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton200 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton201 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton202 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton203 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton204 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton205 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton206 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton207 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton208 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton209 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton210 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel46 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF9 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton211 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton212 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton213 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint8 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel8 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails8 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails8 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel41 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel42 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP8 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel61 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel62 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel63 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton186 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton187 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton188 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton189 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton190 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton191 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton192 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton193 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton194 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton195 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton196 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel43 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF8 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton197 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton198 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton199 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint7 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel7 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails7 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails7 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel38 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel39 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP7 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel56 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel57 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel58 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton172 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton173 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton174 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton175 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton176 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton177 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton178 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton179 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton180 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton181 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton182 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel40 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF7 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton183 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton184 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton185 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint6 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel6 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails6 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails6 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel35 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel36 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP6 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel51 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel52 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel53 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton158 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton159 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton160 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton161 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton162 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton163 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton164 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton165 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton166 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton167 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton168 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel37 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF6 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton169 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton170 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton171 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint5 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel5 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails5 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails5 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel32 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel33 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP5 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel46 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel47 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel48 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton144 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton145 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton146 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton147 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton148 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton149 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton150 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton151 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton152 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton153 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton154 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel34 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF5 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton155 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton156 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton157 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint4 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel4 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails4 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails4 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel29 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel30 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP4 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel41 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel42 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel43 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton130 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton131 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton132 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton133 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton134 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton135 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton136 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton137 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton138 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton139 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton140 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel31 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF4 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton141 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton142 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton143 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint3 = New UIComponents.XPPanel(100)
		Me.ItemLayoutPanel3 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails3 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails3 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel14 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel15 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP3 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel36 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel37 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel38 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton116 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton117 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton118 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton119 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton120 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton121 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton122 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton123 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton124 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton125 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton126 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel27 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF3 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton127 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton128 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton129 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint2 = New UIComponents.XPPanel(104)
		Me.ItemLayoutPanel2 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails2 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails2 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel11 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel12 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP2 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel31 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel32 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel33 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton102 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton103 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton104 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton105 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton106 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton107 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton108 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton109 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton110 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton111 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton112 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel13 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF2 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton113 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton114 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton115 = New melralin.solutions.swWindowControls.swRadioButton
		Me.XpComplaint1 = New UIComponents.XPPanel(104)
		Me.ItemLayoutPanel1 = New UIComponents.ItemLayoutPanel
		Me.pbShowDetails1 = New melralin.solutions.swWindowControls.swButton
		Me.pbComplaintDetails1 = New melralin.solutions.swWindowControls.swButton
		Me.SwLabel10 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel8 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlP1 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel27 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel28 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel29 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton91 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton92 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton93 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton94 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton95 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton96 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton97 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton98 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton99 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton100 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton101 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel9 = New melralin.solutions.swWindowControls.swLabel
		Me.pnlF1 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton88 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton89 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton90 = New melralin.solutions.swWindowControls.swRadioButton
		Me.txtDiagnosis2 = New melralin.solutions.swWindowControls.swTextBox
		Me.SwLabel7 = New melralin.solutions.swWindowControls.swLabel
		Me.SwPanel15 = New melralin.solutions.swWindowControls.swPanel
		Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel
		Me.SwPanel16 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel17 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel18 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel19 = New melralin.solutions.swWindowControls.swPanel
		Me.rbOh_8 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_10 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_9 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_6 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_5 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_4 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_7 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_2 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_3 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOh_1 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel4 = New melralin.solutions.swWindowControls.swLabel
		Me.SwPanel20 = New melralin.solutions.swWindowControls.swPanel
		Me.SwLabel5 = New melralin.solutions.swWindowControls.swLabel
		Me.SwPanel21 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel22 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel23 = New melralin.solutions.swWindowControls.swPanel
		Me.SwPanel24 = New melralin.solutions.swWindowControls.swPanel
		Me.rbOp_8 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_10 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_9 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_4 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_7 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_6 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_5 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_1 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_2 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_0 = New melralin.solutions.swWindowControls.swRadioButton
		Me.rbOp_3 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel6 = New melralin.solutions.swWindowControls.swLabel
		Me.tpNewCondition = New System.Windows.Forms.TabPage
		Me.txtNcLast = New melralin.solutions.swWindowControls.swTextBox
		Me.txtOnset = New melralin.solutions.swWindowControls.swTextBox
		Me.SwTextBox4 = New melralin.solutions.swWindowControls.swTextBox
		Me.dtpNcLast = New melralin.solutions.swWindowControls.swDateTimePicker
		Me.SwLabel28 = New melralin.solutions.swWindowControls.swLabel
		Me.SwLabel26 = New melralin.solutions.swWindowControls.swLabel
		Me.SwTextBox3 = New melralin.solutions.swWindowControls.swTextBox
		Me.SwPanel10 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton78 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton75 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton76 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton77 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel25 = New melralin.solutions.swWindowControls.swLabel
		Me.SwPanel9 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton74 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton72 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton73 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel24 = New melralin.solutions.swWindowControls.swLabel
		Me.SwTextBox2 = New melralin.solutions.swWindowControls.swTextBox
		Me.SwLabel23 = New melralin.solutions.swWindowControls.swLabel
		Me.SwTextBox1 = New melralin.solutions.swWindowControls.swTextBox
		Me.SwPanel8 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton70 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton71 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton68 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton69 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton64 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton67 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwPanel4 = New melralin.solutions.swWindowControls.swPanel
		Me.SwRadioButton65 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwRadioButton66 = New melralin.solutions.swWindowControls.swRadioButton
		Me.SwLabel22 = New melralin.solutions.swWindowControls.swLabel
		Me.SwCheckBox4 = New melralin.solutions.swWindowControls.swCheckBox
		Me.rbStabbing = New melralin.solutions.swWindowControls.swCheckBox
		Me.rbDull = New melralin.solutions.swWindowControls.swCheckBox
		Me.rbSharp = New melralin.solutions.swWindowControls.swCheckBox
		Me.lblQuality = New melralin.solutions.swWindowControls.swLabel
		Me.txtProvocative = New melralin.solutions.swWindowControls.swTextBox
		Me.txtPalliative = New melralin.solutions.swWindowControls.swTextBox
		Me.lblProvocative = New melralin.solutions.swWindowControls.swLabel
		Me.lblPallative = New melralin.solutions.swWindowControls.swLabel
		Me.dtpOnset = New melralin.solutions.swWindowControls.swDateTimePicker
		Me.lblOnset = New System.Windows.Forms.Label
		Me.tpNewCondition2 = New System.Windows.Forms.TabPage
		Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
		CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel8.SuspendLayout()
		Me.Panel7.SuspendLayout()
		Me.Panel6.SuspendLayout()
		Me.Panel5.SuspendLayout()
		Me.Panel4.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.Panel15.SuspendLayout()
		Me.Panel14.SuspendLayout()
		Me.Panel13.SuspendLayout()
		Me.Panel12.SuspendLayout()
		Me.Panel11.SuspendLayout()
		Me.Panel10.SuspendLayout()
		Me.Panel9.SuspendLayout()
		Me.TabControl1.SuspendLayout()
		Me.tpSubjective.SuspendLayout()
		Me.SwPanel6.SuspendLayout()
		Me.SwPanel7.SuspendLayout()
		Me.pnlComments.SuspendLayout()
		Me.pnlOptions1.SuspendLayout()
		Me.pnlOptions2.SuspendLayout()
		Me.SwPanel2.SuspendLayout()
		Me.SwPanel1.SuspendLayout()
		Me.pnlOverallPain.SuspendLayout()
		Me.tpNewSubjective.SuspendLayout()
		CType(Me.XpPanelGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.XpPanelGroup1.SuspendLayout()
		Me.XpComplaint10.SuspendLayout()
		CType(Me.ItemLayoutPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel10.SuspendLayout()
		Me.pnlP10.SuspendLayout()
		Me.pnlF10.SuspendLayout()
		Me.XpComplaint9.SuspendLayout()
		CType(Me.ItemLayoutPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel9.SuspendLayout()
		Me.pnlP9.SuspendLayout()
		Me.pnlF9.SuspendLayout()
		Me.XpComplaint8.SuspendLayout()
		CType(Me.ItemLayoutPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel8.SuspendLayout()
		Me.pnlP8.SuspendLayout()
		Me.pnlF8.SuspendLayout()
		Me.XpComplaint7.SuspendLayout()
		CType(Me.ItemLayoutPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel7.SuspendLayout()
		Me.pnlP7.SuspendLayout()
		Me.pnlF7.SuspendLayout()
		Me.XpComplaint6.SuspendLayout()
		CType(Me.ItemLayoutPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel6.SuspendLayout()
		Me.pnlP6.SuspendLayout()
		Me.pnlF6.SuspendLayout()
		Me.XpComplaint5.SuspendLayout()
		CType(Me.ItemLayoutPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel5.SuspendLayout()
		Me.pnlP5.SuspendLayout()
		Me.pnlF5.SuspendLayout()
		Me.XpComplaint4.SuspendLayout()
		CType(Me.ItemLayoutPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel4.SuspendLayout()
		Me.pnlP4.SuspendLayout()
		Me.pnlF4.SuspendLayout()
		Me.XpComplaint3.SuspendLayout()
		CType(Me.ItemLayoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel3.SuspendLayout()
		Me.pnlP3.SuspendLayout()
		Me.pnlF3.SuspendLayout()
		Me.XpComplaint2.SuspendLayout()
		CType(Me.ItemLayoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel2.SuspendLayout()
		Me.pnlP2.SuspendLayout()
		Me.pnlF2.SuspendLayout()
		Me.XpComplaint1.SuspendLayout()
		CType(Me.ItemLayoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel1.SuspendLayout()
		Me.pnlP1.SuspendLayout()
		Me.pnlF1.SuspendLayout()
		Me.SwPanel15.SuspendLayout()
		Me.SwPanel16.SuspendLayout()
		Me.SwPanel20.SuspendLayout()
		Me.SwPanel21.SuspendLayout()
		Me.tpNewCondition.SuspendLayout()
		Me.SwPanel10.SuspendLayout()
		Me.SwPanel9.SuspendLayout()
		Me.SwPanel8.SuspendLayout()
		Me.SwPanel4.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel8
		'
		Me.Panel8.BackColor = System.Drawing.Color.Transparent
		Me.Panel8.Controls.Add(Me.rbChestWorse)
		Me.Panel8.Controls.Add(Me.SwRadioButton22)
		Me.Panel8.Controls.Add(Me.SwRadioButton21)
		Me.Panel8.Location = New System.Drawing.Point(96, 224)
		Me.Panel8.Name = "Panel8"
		Me.Panel8.Size = New System.Drawing.Size(232, 32)
		Me.Panel8.TabIndex = 145
		Me.Panel8.ZPanelType = 1
		'
		'rbChestWorse
		'
		Me.rbChestWorse.BackColor = System.Drawing.Color.Transparent
		Me.rbChestWorse.Location = New System.Drawing.Point(152, 0)
		Me.rbChestWorse.Name = "rbChestWorse"
		Me.rbChestWorse.Size = New System.Drawing.Size(80, 32)
		Me.rbChestWorse.TabIndex = 59
		Me.rbChestWorse.Text = "Worse"
		Me.rbChestWorse.ZCheckedColor = 3
		Me.rbChestWorse.ZColumnName = "Chest"
		Me.rbChestWorse.ZControlId = 0
		Me.rbChestWorse.ZDatabaseValue = "Worse"
		Me.rbChestWorse.ZFamily = 0
		Me.rbChestWorse.ZIsKey = False
		Me.rbChestWorse.ZSaveValue = ""
		Me.rbChestWorse.ZTableName = Nothing
		'
		'SwRadioButton22
		'
		Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton22.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton22.Name = "SwRadioButton22"
		Me.SwRadioButton22.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton22.TabIndex = 58
		Me.SwRadioButton22.Text = "Same"
		Me.SwRadioButton22.ZCheckedColor = 2
		Me.SwRadioButton22.ZColumnName = "Chest"
		Me.SwRadioButton22.ZControlId = 0
		Me.SwRadioButton22.ZDatabaseValue = "Same"
		Me.SwRadioButton22.ZFamily = 0
		Me.SwRadioButton22.ZIsKey = False
		Me.SwRadioButton22.ZSaveValue = ""
		Me.SwRadioButton22.ZTableName = Nothing
		'
		'SwRadioButton21
		'
		Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton21.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton21.Name = "SwRadioButton21"
		Me.SwRadioButton21.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton21.TabIndex = 57
		Me.SwRadioButton21.Text = "Better"
		Me.SwRadioButton21.ZCheckedColor = 1
		Me.SwRadioButton21.ZColumnName = "Chest"
		Me.SwRadioButton21.ZControlId = 0
		Me.SwRadioButton21.ZDatabaseValue = "Better"
		Me.SwRadioButton21.ZFamily = 1
		Me.SwRadioButton21.ZIsKey = False
		Me.SwRadioButton21.ZSaveValue = ""
		Me.SwRadioButton21.ZTableName = Nothing
		'
		'Panel7
		'
		Me.Panel7.BackColor = System.Drawing.Color.Transparent
		Me.Panel7.Controls.Add(Me.rbWristWorse)
		Me.Panel7.Controls.Add(Me.SwRadioButton19)
		Me.Panel7.Controls.Add(Me.SwRadioButton18)
		Me.Panel7.Location = New System.Drawing.Point(96, 192)
		Me.Panel7.Name = "Panel7"
		Me.Panel7.Size = New System.Drawing.Size(232, 32)
		Me.Panel7.TabIndex = 144
		Me.Panel7.ZPanelType = 1
		'
		'rbWristWorse
		'
		Me.rbWristWorse.BackColor = System.Drawing.Color.Transparent
		Me.rbWristWorse.Location = New System.Drawing.Point(152, 0)
		Me.rbWristWorse.Name = "rbWristWorse"
		Me.rbWristWorse.Size = New System.Drawing.Size(80, 32)
		Me.rbWristWorse.TabIndex = 55
		Me.rbWristWorse.Text = "Worse"
		Me.rbWristWorse.ZCheckedColor = 3
		Me.rbWristWorse.ZColumnName = "Wrist"
		Me.rbWristWorse.ZControlId = 0
		Me.rbWristWorse.ZDatabaseValue = "Worse"
		Me.rbWristWorse.ZFamily = 0
		Me.rbWristWorse.ZIsKey = False
		Me.rbWristWorse.ZSaveValue = ""
		Me.rbWristWorse.ZTableName = Nothing
		'
		'SwRadioButton19
		'
		Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton19.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton19.Name = "SwRadioButton19"
		Me.SwRadioButton19.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton19.TabIndex = 54
		Me.SwRadioButton19.Text = "Same"
		Me.SwRadioButton19.ZCheckedColor = 2
		Me.SwRadioButton19.ZColumnName = "Wrist"
		Me.SwRadioButton19.ZControlId = 0
		Me.SwRadioButton19.ZDatabaseValue = "Same"
		Me.SwRadioButton19.ZFamily = 0
		Me.SwRadioButton19.ZIsKey = False
		Me.SwRadioButton19.ZSaveValue = ""
		Me.SwRadioButton19.ZTableName = Nothing
		'
		'SwRadioButton18
		'
		Me.SwRadioButton18.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton18.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton18.Name = "SwRadioButton18"
		Me.SwRadioButton18.Size = New System.Drawing.Size(72, 32)
		Me.SwRadioButton18.TabIndex = 53
		Me.SwRadioButton18.Text = "Better"
		Me.SwRadioButton18.ZCheckedColor = 1
		Me.SwRadioButton18.ZColumnName = "Wrist"
		Me.SwRadioButton18.ZControlId = 0
		Me.SwRadioButton18.ZDatabaseValue = "Better"
		Me.SwRadioButton18.ZFamily = 1
		Me.SwRadioButton18.ZIsKey = False
		Me.SwRadioButton18.ZSaveValue = ""
		Me.SwRadioButton18.ZTableName = Nothing
		'
		'Panel6
		'
		Me.Panel6.BackColor = System.Drawing.Color.Transparent
		Me.Panel6.Controls.Add(Me.rbElbowWorse)
		Me.Panel6.Controls.Add(Me.SwRadioButton16)
		Me.Panel6.Controls.Add(Me.SwRadioButton15)
		Me.Panel6.Location = New System.Drawing.Point(96, 160)
		Me.Panel6.Name = "Panel6"
		Me.Panel6.Size = New System.Drawing.Size(232, 32)
		Me.Panel6.TabIndex = 143
		Me.Panel6.ZPanelType = 1
		'
		'rbElbowWorse
		'
		Me.rbElbowWorse.BackColor = System.Drawing.Color.Transparent
		Me.rbElbowWorse.Location = New System.Drawing.Point(152, 0)
		Me.rbElbowWorse.Name = "rbElbowWorse"
		Me.rbElbowWorse.Size = New System.Drawing.Size(80, 32)
		Me.rbElbowWorse.TabIndex = 51
		Me.rbElbowWorse.Text = "Worse"
		Me.rbElbowWorse.ZCheckedColor = 3
		Me.rbElbowWorse.ZColumnName = "Elbow"
		Me.rbElbowWorse.ZControlId = 0
		Me.rbElbowWorse.ZDatabaseValue = "Worse"
		Me.rbElbowWorse.ZFamily = 0
		Me.rbElbowWorse.ZIsKey = False
		Me.rbElbowWorse.ZSaveValue = ""
		Me.rbElbowWorse.ZTableName = Nothing
		'
		'SwRadioButton16
		'
		Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton16.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton16.Name = "SwRadioButton16"
		Me.SwRadioButton16.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton16.TabIndex = 50
		Me.SwRadioButton16.Text = "Same"
		Me.SwRadioButton16.ZCheckedColor = 2
		Me.SwRadioButton16.ZColumnName = "Elbow"
		Me.SwRadioButton16.ZControlId = 0
		Me.SwRadioButton16.ZDatabaseValue = "Same"
		Me.SwRadioButton16.ZFamily = 0
		Me.SwRadioButton16.ZIsKey = False
		Me.SwRadioButton16.ZSaveValue = ""
		Me.SwRadioButton16.ZTableName = Nothing
		'
		'SwRadioButton15
		'
		Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton15.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton15.Name = "SwRadioButton15"
		Me.SwRadioButton15.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton15.TabIndex = 49
		Me.SwRadioButton15.Text = "Better"
		Me.SwRadioButton15.ZCheckedColor = 1
		Me.SwRadioButton15.ZColumnName = "Elbow"
		Me.SwRadioButton15.ZControlId = 0
		Me.SwRadioButton15.ZDatabaseValue = "Better"
		Me.SwRadioButton15.ZFamily = 1
		Me.SwRadioButton15.ZIsKey = False
		Me.SwRadioButton15.ZSaveValue = ""
		Me.SwRadioButton15.ZTableName = Nothing
		'
		'Panel5
		'
		Me.Panel5.BackColor = System.Drawing.Color.Transparent
		Me.Panel5.Controls.Add(Me.rbArmWorse)
		Me.Panel5.Controls.Add(Me.SwRadioButton13)
		Me.Panel5.Controls.Add(Me.SwRadioButton12)
		Me.Panel5.Location = New System.Drawing.Point(96, 128)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(232, 32)
		Me.Panel5.TabIndex = 142
		Me.Panel5.ZPanelType = 1
		'
		'rbArmWorse
		'
		Me.rbArmWorse.BackColor = System.Drawing.Color.Transparent
		Me.rbArmWorse.Location = New System.Drawing.Point(152, 0)
		Me.rbArmWorse.Name = "rbArmWorse"
		Me.rbArmWorse.Size = New System.Drawing.Size(80, 32)
		Me.rbArmWorse.TabIndex = 47
		Me.rbArmWorse.Text = "Worse"
		Me.rbArmWorse.ZCheckedColor = 3
		Me.rbArmWorse.ZColumnName = "Arm"
		Me.rbArmWorse.ZControlId = 0
		Me.rbArmWorse.ZDatabaseValue = "Worse"
		Me.rbArmWorse.ZFamily = 0
		Me.rbArmWorse.ZIsKey = False
		Me.rbArmWorse.ZSaveValue = ""
		Me.rbArmWorse.ZTableName = Nothing
		'
		'SwRadioButton13
		'
		Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton13.Location = New System.Drawing.Point(72, 0)
		Me.SwRadioButton13.Name = "SwRadioButton13"
		Me.SwRadioButton13.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton13.TabIndex = 46
		Me.SwRadioButton13.Text = "Same"
		Me.SwRadioButton13.ZCheckedColor = 2
		Me.SwRadioButton13.ZColumnName = "Arm"
		Me.SwRadioButton13.ZControlId = 0
		Me.SwRadioButton13.ZDatabaseValue = "Same"
		Me.SwRadioButton13.ZFamily = 0
		Me.SwRadioButton13.ZIsKey = False
		Me.SwRadioButton13.ZSaveValue = ""
		Me.SwRadioButton13.ZTableName = Nothing
		'
		'SwRadioButton12
		'
		Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
		Me.SwRadioButton12.Location = New System.Drawing.Point(0, 0)
		Me.SwRadioButton12.Name = "SwRadioButton12"
		Me.SwRadioButton12.Size = New System.Drawing.Size(80, 32)
		Me.SwRadioButton12.TabIndex = 45
		Me.SwRadioButton12.Text = "Better"
		Me.SwRadioButton12.ZCheckedColor = 1
		Me.SwRadioButton12.ZColumnName = "Arm"
		Me.SwRadioButton12.ZControlId = 0
		Me.SwRadioButton12.ZDatabaseValue = "Better"
		Me.SwRadioButton12.ZFamily = 1
		Me.SwRadioButton12.ZIsKey = False
		Me.SwRadioButton12.ZSaveValue = ""
		Me.SwRadioButton12.ZTableName = Nothing
		'
		'Panel4
		'
		Me.Panel4.BackColor = System.Drawing.Color.Transparent
		Me.Panel4.Controls.Add(Me.rbShoulderWorse)
		Me.Panel4.Controls.Add(Me.SwRadioButton10)
		Me.Panel4.Controls.Add(Me.SwRadioButton9)
		Me.Panel4.Location = New System.Drawing.Point(96, 96)
		Me.Panel4.Name = "Panel4"
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
		InitializeComponentPart9()
		InitializeComponentPart10()
	End Sub

#End Region

End Class
