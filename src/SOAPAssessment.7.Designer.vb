Option Strict Off
Option Explicit On

Partial Public Class SOAPAssessment
	Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.SwTextBox4 = New Melralin.Solutions.swWindowControls.swTextBox
		Me.SwCheckBox31 = New Melralin.Solutions.swWindowControls.swCheckBox
		Me.SwTextBox3 = New Melralin.Solutions.swWindowControls.swTextBox
		Me.SwTextBox2 = New Melralin.Solutions.swWindowControls.swTextBox
		Me.rbSame = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.rbBetter = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.Panel1 = New Melralin.Solutions.swWindowControls.swPanel
		Me.rbWorse = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.Panel2 = New Melralin.Solutions.swWindowControls.swPanel
		Me.rbSignificant = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.rbModerate = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.rbMild = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
		Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
		Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
		Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblPelvis = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblSacrum = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblLumbar = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblThoracic = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlPelvis = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton41 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton42 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton43 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlSacrum = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton38 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton39 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton40 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlLumbar = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton35 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton36 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton37 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlThoracic = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton32 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton33 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton34 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlCervical = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton29 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton30 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton31 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.lblCervical = New Melralin.Solutions.swWindowControls.swLabel
		Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel
		Me.lblWrist = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblElbow = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblShoulder = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlWrist = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton1 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton2 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton3 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlElbow = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton4 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton5 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton6 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlShoulder = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton7 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton8 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton9 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.lblFoot = New Melralin.Solutions.swWindowControls.swLabel
		Me.lblKnee = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlFoot = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton10 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton11 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton12 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.pnlKnee = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton13 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton14 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton15 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpPGAssessment = New UIComponents.XPPanelGroup
		Me.XpComplaint50 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel50 = New UIComponents.ItemLayoutPanel
		Me.SwLabel44 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF50 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton163 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton164 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton165 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint49 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel49 = New UIComponents.ItemLayoutPanel
		Me.SwLabel43 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF49 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton160 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton161 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton162 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint48 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel48 = New UIComponents.ItemLayoutPanel
		Me.SwLabel42 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF48 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton154 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton158 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton159 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint47 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel47 = New UIComponents.ItemLayoutPanel
		Me.SwLabel41 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF47 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton151 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton152 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton153 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint46 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel46 = New UIComponents.ItemLayoutPanel
		Me.SwLabel40 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF46 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton148 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton149 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton150 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint45 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel45 = New UIComponents.ItemLayoutPanel
		Me.SwLabel39 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF45 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton145 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton146 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton147 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint44 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel44 = New UIComponents.ItemLayoutPanel
		Me.SwLabel38 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF44 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton139 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton140 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton144 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint43 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel43 = New UIComponents.ItemLayoutPanel
		Me.SwLabel37 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF43 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton136 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton137 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton138 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint42 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel42 = New UIComponents.ItemLayoutPanel
		Me.SwLabel36 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF42 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton133 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton134 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton135 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint41 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel41 = New UIComponents.ItemLayoutPanel
		Me.SwLabel35 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF41 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton130 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton131 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton132 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint40 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel40 = New UIComponents.ItemLayoutPanel
		Me.SwLabel34 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF40 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton124 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton125 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton126 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint39 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel39 = New UIComponents.ItemLayoutPanel
		Me.SwLabel33 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF39 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton121 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton122 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton123 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint38 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel38 = New UIComponents.ItemLayoutPanel
		Me.SwLabel32 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF38 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton118 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton119 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton120 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint37 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel37 = New UIComponents.ItemLayoutPanel
		Me.SwLabel31 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF37 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton112 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton116 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton117 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint36 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel36 = New UIComponents.ItemLayoutPanel
		Me.SwLabel30 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF36 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton109 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton110 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton111 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint35 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel35 = New UIComponents.ItemLayoutPanel
		Me.SwLabel29 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF35 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton106 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton107 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton108 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint34 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel34 = New UIComponents.ItemLayoutPanel
		Me.SwLabel28 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF34 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton103 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton104 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton105 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint33 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel33 = New UIComponents.ItemLayoutPanel
		Me.SwLabel27 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF33 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton100 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton101 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton102 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint32 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel32 = New UIComponents.ItemLayoutPanel
		Me.SwLabel26 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF32 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton97 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton98 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton99 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint31 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel31 = New UIComponents.ItemLayoutPanel
		Me.SwLabel25 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF31 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton94 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton95 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton96 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint30 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel30 = New UIComponents.ItemLayoutPanel
		Me.SwLabel24 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF30 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton91 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton92 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton93 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint29 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel29 = New UIComponents.ItemLayoutPanel
		Me.SwLabel23 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF29 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton85 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton86 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton87 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint28 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel28 = New UIComponents.ItemLayoutPanel
		Me.SwLabel22 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF28 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton82 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton83 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton84 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint27 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel27 = New UIComponents.ItemLayoutPanel
		Me.SwLabel21 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF27 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton79 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton80 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton81 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint26 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel26 = New UIComponents.ItemLayoutPanel
		Me.SwLabel20 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF26 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton76 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton77 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton78 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint25 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel25 = New UIComponents.ItemLayoutPanel
		Me.SwLabel19 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF25 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton73 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton74 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton75 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint24 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel24 = New UIComponents.ItemLayoutPanel
		Me.SwLabel18 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF24 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton70 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton71 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton72 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint23 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel23 = New UIComponents.ItemLayoutPanel
		Me.SwLabel17 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF23 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton67 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton68 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton69 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint22 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel22 = New UIComponents.ItemLayoutPanel
		Me.SwLabel16 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF22 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton64 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton65 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton66 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint21 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel21 = New UIComponents.ItemLayoutPanel
		Me.SwLabel15 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF21 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton61 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton62 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton63 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint20 = New UIComponents.XPPanel(60)
		Me.ItemLayoutPanel20 = New UIComponents.ItemLayoutPanel
		Me.SwLabel14 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF20 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton58 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton59 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton60 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint19 = New UIComponents.XPPanel(62)
		Me.ItemLayoutPanel19 = New UIComponents.ItemLayoutPanel
		Me.SwLabel13 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF19 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton55 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton56 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton57 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint18 = New UIComponents.XPPanel(62)
		Me.ItemLayoutPanel18 = New UIComponents.ItemLayoutPanel
		Me.SwLabel12 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF18 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton52 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton53 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton54 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint17 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel17 = New UIComponents.ItemLayoutPanel
		Me.SwLabel11 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF17 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton49 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton50 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton51 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint16 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel16 = New UIComponents.ItemLayoutPanel
		Me.SwLabel10 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF16 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton46 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton47 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton48 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint15 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel15 = New UIComponents.ItemLayoutPanel
		Me.SwLabel9 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF15 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton28 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton44 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton45 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint14 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel14 = New UIComponents.ItemLayoutPanel
		Me.SwLabel8 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF14 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton25 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton26 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton27 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint13 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel13 = New UIComponents.ItemLayoutPanel
		Me.SwLabel7 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF13 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton22 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton23 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton24 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint12 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel12 = New UIComponents.ItemLayoutPanel
		Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF12 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton19 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton20 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton21 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint11 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel11 = New UIComponents.ItemLayoutPanel
		Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF11 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton16 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton17 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton18 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint10 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel10 = New UIComponents.ItemLayoutPanel
		Me.lblDoing10 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF10 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton225 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton226 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton227 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint9 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel9 = New UIComponents.ItemLayoutPanel
		Me.lblDoing9 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF9 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton211 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton212 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton213 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint8 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel8 = New UIComponents.ItemLayoutPanel
		Me.lblDoing8 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF8 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton197 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton198 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton199 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint7 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel7 = New UIComponents.ItemLayoutPanel
		Me.lblDoing7 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF7 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton183 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton184 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton185 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint6 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel6 = New UIComponents.ItemLayoutPanel
		Me.lblDoing6 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF6 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton169 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton170 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton171 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint5 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel5 = New UIComponents.ItemLayoutPanel
		Me.lblDoing5 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF5 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton155 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton156 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton157 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint4 = New UIComponents.XPPanel(64)
		Me.ItemLayoutPanel4 = New UIComponents.ItemLayoutPanel
		Me.lblDoing4 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF4 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton141 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton142 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton143 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint3 = New UIComponents.XPPanel(62)
		Me.ItemLayoutPanel3 = New UIComponents.ItemLayoutPanel
		Me.lblDoing3 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF3 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton127 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton128 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton129 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint2 = New UIComponents.XPPanel(62)
		Me.ItemLayoutPanel2 = New UIComponents.ItemLayoutPanel
		Me.lblDoing2 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF2 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton113 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton114 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton115 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.XpComplaint1 = New UIComponents.XPPanel(60)
		Me.ItemLayoutPanel1 = New UIComponents.ItemLayoutPanel
		Me.lblDoing1 = New Melralin.Solutions.swWindowControls.swLabel
		Me.pnlF1 = New Melralin.Solutions.swWindowControls.swPanel
		Me.SwRadioButton88 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton89 = New Melralin.Solutions.swWindowControls.swRadioButton
		Me.SwRadioButton90 = New Melralin.Solutions.swWindowControls.swRadioButton
		CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.pnlPelvis.SuspendLayout()
		Me.pnlSacrum.SuspendLayout()
		Me.pnlLumbar.SuspendLayout()
		Me.pnlThoracic.SuspendLayout()
		Me.pnlCervical.SuspendLayout()
		Me.SwPanel1.SuspendLayout()
		Me.pnlWrist.SuspendLayout()
		Me.pnlElbow.SuspendLayout()
		Me.pnlShoulder.SuspendLayout()
		Me.pnlFoot.SuspendLayout()
		Me.pnlKnee.SuspendLayout()
		CType(Me.XpPGAssessment, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.XpPGAssessment.SuspendLayout()
		Me.XpComplaint50.SuspendLayout()
		CType(Me.ItemLayoutPanel50, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel50.SuspendLayout()
		Me.pnlF50.SuspendLayout()
		Me.XpComplaint49.SuspendLayout()
		CType(Me.ItemLayoutPanel49, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel49.SuspendLayout()
		Me.pnlF49.SuspendLayout()
		Me.XpComplaint48.SuspendLayout()
		CType(Me.ItemLayoutPanel48, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel48.SuspendLayout()
		Me.pnlF48.SuspendLayout()
		Me.XpComplaint47.SuspendLayout()
		CType(Me.ItemLayoutPanel47, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel47.SuspendLayout()
		Me.pnlF47.SuspendLayout()
		Me.XpComplaint46.SuspendLayout()
		CType(Me.ItemLayoutPanel46, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel46.SuspendLayout()
		Me.pnlF46.SuspendLayout()
		Me.XpComplaint45.SuspendLayout()
		CType(Me.ItemLayoutPanel45, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel45.SuspendLayout()
		Me.pnlF45.SuspendLayout()
		Me.XpComplaint44.SuspendLayout()
		CType(Me.ItemLayoutPanel44, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel44.SuspendLayout()
		Me.pnlF44.SuspendLayout()
		Me.XpComplaint43.SuspendLayout()
		CType(Me.ItemLayoutPanel43, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel43.SuspendLayout()
		Me.pnlF43.SuspendLayout()
		Me.XpComplaint42.SuspendLayout()
		CType(Me.ItemLayoutPanel42, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel42.SuspendLayout()
		Me.pnlF42.SuspendLayout()
		Me.XpComplaint41.SuspendLayout()
		CType(Me.ItemLayoutPanel41, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel41.SuspendLayout()
		Me.pnlF41.SuspendLayout()
		Me.XpComplaint40.SuspendLayout()
		CType(Me.ItemLayoutPanel40, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel40.SuspendLayout()
		Me.pnlF40.SuspendLayout()
		Me.XpComplaint39.SuspendLayout()
		CType(Me.ItemLayoutPanel39, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel39.SuspendLayout()
		Me.pnlF39.SuspendLayout()
		Me.XpComplaint38.SuspendLayout()
		CType(Me.ItemLayoutPanel38, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel38.SuspendLayout()
		Me.pnlF38.SuspendLayout()
		Me.XpComplaint37.SuspendLayout()
		CType(Me.ItemLayoutPanel37, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel37.SuspendLayout()
		Me.pnlF37.SuspendLayout()
		Me.XpComplaint36.SuspendLayout()
		CType(Me.ItemLayoutPanel36, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel36.SuspendLayout()
		Me.pnlF36.SuspendLayout()
		Me.XpComplaint35.SuspendLayout()
		CType(Me.ItemLayoutPanel35, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel35.SuspendLayout()
		Me.pnlF35.SuspendLayout()
		Me.XpComplaint34.SuspendLayout()
		CType(Me.ItemLayoutPanel34, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel34.SuspendLayout()
		Me.pnlF34.SuspendLayout()
		Me.XpComplaint33.SuspendLayout()
		CType(Me.ItemLayoutPanel33, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel33.SuspendLayout()
		Me.pnlF33.SuspendLayout()
		Me.XpComplaint32.SuspendLayout()
		CType(Me.ItemLayoutPanel32, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel32.SuspendLayout()
		Me.pnlF32.SuspendLayout()
		Me.XpComplaint31.SuspendLayout()
		CType(Me.ItemLayoutPanel31, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel31.SuspendLayout()
		Me.pnlF31.SuspendLayout()
		Me.XpComplaint30.SuspendLayout()
		CType(Me.ItemLayoutPanel30, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel30.SuspendLayout()
		Me.pnlF30.SuspendLayout()
		Me.XpComplaint29.SuspendLayout()
		CType(Me.ItemLayoutPanel29, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel29.SuspendLayout()
		Me.pnlF29.SuspendLayout()
		Me.XpComplaint28.SuspendLayout()
		CType(Me.ItemLayoutPanel28, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel28.SuspendLayout()
		Me.pnlF28.SuspendLayout()
		Me.XpComplaint27.SuspendLayout()
		CType(Me.ItemLayoutPanel27, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel27.SuspendLayout()
		Me.pnlF27.SuspendLayout()
		Me.XpComplaint26.SuspendLayout()
		CType(Me.ItemLayoutPanel26, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel26.SuspendLayout()
		Me.pnlF26.SuspendLayout()
		Me.XpComplaint25.SuspendLayout()
		CType(Me.ItemLayoutPanel25, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel25.SuspendLayout()
		Me.pnlF25.SuspendLayout()
		Me.XpComplaint24.SuspendLayout()
		CType(Me.ItemLayoutPanel24, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel24.SuspendLayout()
		Me.pnlF24.SuspendLayout()
		Me.XpComplaint23.SuspendLayout()
		CType(Me.ItemLayoutPanel23, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel23.SuspendLayout()
		Me.pnlF23.SuspendLayout()
		Me.XpComplaint22.SuspendLayout()
		CType(Me.ItemLayoutPanel22, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel22.SuspendLayout()
		Me.pnlF22.SuspendLayout()
		Me.XpComplaint21.SuspendLayout()
		CType(Me.ItemLayoutPanel21, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel21.SuspendLayout()
		Me.pnlF21.SuspendLayout()
		Me.XpComplaint20.SuspendLayout()
		CType(Me.ItemLayoutPanel20, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel20.SuspendLayout()
		Me.pnlF20.SuspendLayout()
		Me.XpComplaint19.SuspendLayout()
		CType(Me.ItemLayoutPanel19, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel19.SuspendLayout()
		Me.pnlF19.SuspendLayout()
		Me.XpComplaint18.SuspendLayout()
		CType(Me.ItemLayoutPanel18, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel18.SuspendLayout()
		Me.pnlF18.SuspendLayout()
		Me.XpComplaint17.SuspendLayout()
		CType(Me.ItemLayoutPanel17, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel17.SuspendLayout()
		Me.pnlF17.SuspendLayout()
		Me.XpComplaint16.SuspendLayout()
		CType(Me.ItemLayoutPanel16, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel16.SuspendLayout()
		Me.pnlF16.SuspendLayout()
		Me.XpComplaint15.SuspendLayout()
		CType(Me.ItemLayoutPanel15, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel15.SuspendLayout()
		Me.pnlF15.SuspendLayout()
		Me.XpComplaint14.SuspendLayout()
		CType(Me.ItemLayoutPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel14.SuspendLayout()
		Me.pnlF14.SuspendLayout()
		Me.XpComplaint13.SuspendLayout()
		CType(Me.ItemLayoutPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel13.SuspendLayout()
		Me.pnlF13.SuspendLayout()
		Me.XpComplaint12.SuspendLayout()
		CType(Me.ItemLayoutPanel12, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel12.SuspendLayout()
		Me.pnlF12.SuspendLayout()
		Me.XpComplaint11.SuspendLayout()
		CType(Me.ItemLayoutPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel11.SuspendLayout()
		Me.pnlF11.SuspendLayout()
		Me.XpComplaint10.SuspendLayout()
		CType(Me.ItemLayoutPanel10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel10.SuspendLayout()
		Me.pnlF10.SuspendLayout()
		Me.XpComplaint9.SuspendLayout()
		CType(Me.ItemLayoutPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel9.SuspendLayout()
		Me.pnlF9.SuspendLayout()
		Me.XpComplaint8.SuspendLayout()
		CType(Me.ItemLayoutPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel8.SuspendLayout()
		Me.pnlF8.SuspendLayout()
		Me.XpComplaint7.SuspendLayout()
		CType(Me.ItemLayoutPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel7.SuspendLayout()
		Me.pnlF7.SuspendLayout()
		Me.XpComplaint6.SuspendLayout()
		CType(Me.ItemLayoutPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel6.SuspendLayout()
		Me.pnlF6.SuspendLayout()
		Me.XpComplaint5.SuspendLayout()
		CType(Me.ItemLayoutPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel5.SuspendLayout()
		Me.pnlF5.SuspendLayout()
		Me.XpComplaint4.SuspendLayout()
		CType(Me.ItemLayoutPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel4.SuspendLayout()
		Me.pnlF4.SuspendLayout()
		Me.XpComplaint3.SuspendLayout()
		CType(Me.ItemLayoutPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel3.SuspendLayout()
		Me.pnlF3.SuspendLayout()
		Me.XpComplaint2.SuspendLayout()
		CType(Me.ItemLayoutPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel2.SuspendLayout()
		Me.pnlF2.SuspendLayout()
		Me.XpComplaint1.SuspendLayout()
		CType(Me.ItemLayoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.ItemLayoutPanel1.SuspendLayout()
		Me.pnlF1.SuspendLayout()
		Me.SuspendLayout()
		'
		'SwTextBox4
		'
		Me.SwTextBox4.BackColor = System.Drawing.Color.PapayaWhip
		Me.SwTextBox4.EnableSpellChecking = False
		Me.SwTextBox4.Location = New System.Drawing.Point(152, 480)
		Me.SwTextBox4.MaxLength = 2000
		Me.SwTextBox4.Multiline = True
		Me.SwTextBox4.Name = "SwTextBox4"
		Me.SwTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.SwTextBox4.Size = New System.Drawing.Size(416, 56)
		Me.SwTextBox4.TabIndex = 35
		Me.SwTextBox4.Z_Val_FieldReference = Nothing
		Me.SwTextBox4.Z_Val_MaskEdit = ""
		Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox4.Z_Val_Required = False
		Me.SwTextBox4.Z_Val_ShowErrorIcon = False
		Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Normal
		Me.SwTextBox4.Z_Val_ValidText = Nothing
		Me.SwTextBox4.ZColumnName = "OtherText"
		Me.SwTextBox4.ZControlId = 0
		Me.SwTextBox4.ZDataType = Nothing
		Me.SwTextBox4.ZIsKey = False
		Me.SwTextBox4.ZNotesMiscKey = False
		Me.SwTextBox4.ZScreenPartId = 11
		Me.SwTextBox4.ZTableName = Nothing
		'
		'SwCheckBox31
		'
		Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
		Me.SwCheckBox31.Location = New System.Drawing.Point(8, 448)
		Me.SwCheckBox31.Name = "SwCheckBox31"
		Me.SwCheckBox31.Size = New System.Drawing.Size(184, 24)
		Me.SwCheckBox31.TabIndex = 33
		Me.SwCheckBox31.Text = "Becoming more Active"
		Me.SwCheckBox31.UseVisualStyleBackColor = False
		Me.SwCheckBox31.ZCheckedColor = 0
		Me.SwCheckBox31.ZColumnName = "BecomingMoreActive"
		Me.SwCheckBox31.ZControlId = 0
		Me.SwCheckBox31.ZDatabaseValue = Nothing
		Me.SwCheckBox31.ZIsKey = False
		Me.SwCheckBox31.ZSaveValue = Nothing
		Me.SwCheckBox31.ZTableName = Nothing
		'
		'SwTextBox3
		'
		Me.SwTextBox3.BackColor = System.Drawing.Color.PapayaWhip
		Me.SwTextBox3.EnableSpellChecking = False
		Me.SwTextBox3.Location = New System.Drawing.Point(152, 392)
		Me.SwTextBox3.MaxLength = 2000
		Me.SwTextBox3.Multiline = True
		Me.SwTextBox3.Name = "SwTextBox3"
		Me.SwTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.SwTextBox3.Size = New System.Drawing.Size(416, 56)
		Me.SwTextBox3.TabIndex = 32
		Me.SwTextBox3.Z_Val_FieldReference = Nothing
		Me.SwTextBox3.Z_Val_MaskEdit = ""
		Me.SwTextBox3.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox3.Z_Val_Required = False
		Me.SwTextBox3.Z_Val_ShowErrorIcon = False
		Me.SwTextBox3.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Normal
		Me.SwTextBox3.Z_Val_ValidText = Nothing
		Me.SwTextBox3.ZColumnName = "NewConditionText"
		Me.SwTextBox3.ZControlId = 0
		Me.SwTextBox3.ZDataType = Nothing
		Me.SwTextBox3.ZIsKey = False
		Me.SwTextBox3.ZNotesMiscKey = False
		Me.SwTextBox3.ZScreenPartId = 10
		Me.SwTextBox3.ZTableName = Nothing
		'
		'SwTextBox2
		'
		Me.SwTextBox2.BackColor = System.Drawing.Color.PapayaWhip
		Me.SwTextBox2.EnableSpellChecking = False
		Me.SwTextBox2.Location = New System.Drawing.Point(152, 320)
		Me.SwTextBox2.MaxLength = 2000
		Me.SwTextBox2.Multiline = True
		Me.SwTextBox2.Name = "SwTextBox2"
		Me.SwTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.SwTextBox2.Size = New System.Drawing.Size(416, 64)
		Me.SwTextBox2.TabIndex = 31
		Me.SwTextBox2.Z_Val_FieldReference = Nothing
		Me.SwTextBox2.Z_Val_MaskEdit = ""
		Me.SwTextBox2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
		Me.SwTextBox2.Z_Val_Required = False
		Me.SwTextBox2.Z_Val_ShowErrorIcon = False
		Me.SwTextBox2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Normal
		Me.SwTextBox2.Z_Val_ValidText = Nothing
		Me.SwTextBox2.ZColumnName = "ExacerbationText"
		Me.SwTextBox2.ZControlId = 0
		Me.SwTextBox2.ZDataType = Nothing
		Me.SwTextBox2.ZIsKey = False
		Me.SwTextBox2.ZNotesMiscKey = False
		Me.SwTextBox2.ZScreenPartId = 9
		Me.SwTextBox2.ZTableName = Nothing
		'
		'rbSame
		'
		Me.rbSame.BackColor = System.Drawing.Color.Transparent
		Me.rbSame.Location = New System.Drawing.Point(112, 0)
		Me.rbSame.Name = "rbSame"
		Me.rbSame.Size = New System.Drawing.Size(120, 24)
		Me.rbSame.TabIndex = 36
		Me.rbSame.Text = "Same"
		Me.rbSame.UseVisualStyleBackColor = False
		Me.rbSame.ZCheckedColor = 0
		Me.rbSame.ZColumnName = "assessment_status"
		Me.rbSame.ZControlId = 0
		Me.rbSame.ZDatabaseValue = Nothing
		Me.rbSame.ZFamily = 1
		Me.rbSame.ZIsKey = False
		Me.rbSame.ZSaveValue = Nothing
		Me.rbSame.ZTableName = Nothing
		'
		'rbBetter
		'
		Me.rbBetter.BackColor = System.Drawing.Color.Transparent
		Me.rbBetter.Location = New System.Drawing.Point(0, 0)
		Me.rbBetter.Name = "rbBetter"
		Me.rbBetter.Size = New System.Drawing.Size(112, 24)
		Me.rbBetter.TabIndex = 37
		Me.rbBetter.Text = "Better"
		Me.rbBetter.UseVisualStyleBackColor = False
		Me.rbBetter.ZCheckedColor = 0
		Me.rbBetter.ZColumnName = "assessment_status"
		Me.rbBetter.ZControlId = 0
		Me.rbBetter.ZDatabaseValue = Nothing
		Me.rbBetter.ZFamily = 0
		Me.rbBetter.ZIsKey = False
		Me.rbBetter.ZSaveValue = Nothing
		Me.rbBetter.ZTableName = Nothing
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.Transparent
		Me.Panel1.Controls.Add(Me.rbWorse)
		Me.Panel1.Controls.Add(Me.rbSame)
		Me.Panel1.Controls.Add(Me.rbBetter)
		Me.Panel1.Location = New System.Drawing.Point(8, 8)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(320, 24)
		Me.Panel1.TabIndex = 38
		Me.Panel1.ZColumnName = ""
		Me.Panel1.ZPanelType = 1
		'
		'rbWorse
		'
		Me.rbWorse.BackColor = System.Drawing.Color.Transparent
		Me.rbWorse.Location = New System.Drawing.Point(232, 0)
		Me.rbWorse.Name = "rbWorse"
		Me.rbWorse.Size = New System.Drawing.Size(88, 24)
		Me.rbWorse.TabIndex = 38
		Me.rbWorse.Text = "Worse"
		Me.rbWorse.UseVisualStyleBackColor = False
		Me.rbWorse.ZCheckedColor = 0
		Me.rbWorse.ZColumnName = "assessment_status"
		Me.rbWorse.ZControlId = 0
		Me.rbWorse.ZDatabaseValue = Nothing
		Me.rbWorse.ZFamily = 0
		Me.rbWorse.ZIsKey = False
		Me.rbWorse.ZSaveValue = Nothing
		Me.rbWorse.ZTableName = Nothing
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.Transparent
		Me.Panel2.Controls.Add(Me.rbSignificant)
		Me.Panel2.Controls.Add(Me.rbModerate)
		Me.Panel2.Controls.Add(Me.rbMild)
		Me.Panel2.Location = New System.Drawing.Point(88, 40)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(312, 24)
		Me.Panel2.TabIndex = 39
		Me.Panel2.ZColumnName = ""
		Me.Panel2.ZPanelType = 1
		'
		'rbSignificant
		'
		Me.rbSignificant.BackColor = System.Drawing.Color.Transparent
		Me.rbSignificant.Location = New System.Drawing.Point(216, 0)
		Me.rbSignificant.Name = "rbSignificant"
		Me.rbSignificant.Size = New System.Drawing.Size(104, 24)
		Me.rbSignificant.TabIndex = 2
		Me.rbSignificant.Text = "Significant"
		Me.rbSignificant.UseVisualStyleBackColor = False
		Me.rbSignificant.ZCheckedColor = 0
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
		InitializeComponentPart9()
		InitializeComponentPart10()
		InitializeComponentPart11()
	End Sub
End Class
