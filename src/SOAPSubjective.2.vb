' Declares, as one part of the SOAPSubjective form class built on swfrmWfStandard, the control
' fields for three complaint blocks numbered 18, 17 and 16. Each block pairs two buttons and two
' labels with a pnlP panel, three plain panels and a run of radio buttons, and blocks 18 and 17
' then add a label, a pnlF panel and three more radio buttons. Every field is WithEvents, so a
' handler in the class bound with a Handles clause follows whatever control instance is currently
' assigned to the field. Option Strict Off permits late binding and implicit narrowing conversions
' in this part of the class.
Option Strict Off
Option Explicit On

Imports UIComponents
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions.swGlobals
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swAdditionalDetails
Imports ComplaintsBuilder

Partial Public Class SOAPSubjective
	Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " C&P "

	''' <summary>
	''' Friend makes these controls reachable from other code in the same assembly. The 18 suffix is
	''' the only thing linking pbShowDetails18 and pbComplaintDetails18 to pnlP18 and pnlF18, so
	''' keep it consistent when adding or renaming a block.
	''' </summary>
	Friend WithEvents pbShowDetails18 As Melralin.Solutions.swWindowControls.swButton
	Friend WithEvents pbComplaintDetails18 As Melralin.Solutions.swWindowControls.swButton
	Friend WithEvents SwLabel56 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwLabel57 As Melralin.Solutions.swWindowControls.swLabel
	''' <summary>
	''' A field declaration carries no nesting, so which panel holds which radio button is decided
	''' wherever the controls are created and added to their parents.
	''' </summary>
	Friend WithEvents pnlP18 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel65 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel69 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel70 As Melralin.Solutions.swWindowControls.swPanel
	''' <summary>
	''' Radio button numbers run in one sequence across all blocks rather than restarting per
	''' complaint: 228 to 238 here are eleven buttons, and 239 to 241 continue the count.
	''' </summary>
	Friend WithEvents SwRadioButton228 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton229 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton230 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton231 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton232 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton233 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton234 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton235 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton236 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton237 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton238 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwLabel58 As Melralin.Solutions.swWindowControls.swLabel
	''' <summary>
	''' pnlF18 is declared right before the three radio buttons 239 to 241, the same placement
	''' pnlF17 has before 253 to 255.
	''' </summary>
	Friend WithEvents pnlF18 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwRadioButton239 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton240 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton241 As Melralin.Solutions.swWindowControls.swRadioButton
	''' <summary>
	''' The layout panel declared after XpComplaint17 carries suffix 15, while the one after
	''' XpComplaint16 carries 16, so suffixes of these two types do not track each other.
	''' </summary>
	Friend WithEvents XpComplaint17 As UIComponents.XPPanel
	Friend WithEvents ItemLayoutPanel15 As UIComponents.ItemLayoutPanel
	Friend WithEvents pbShowDetails17 As Melralin.Solutions.swWindowControls.swButton
	Friend WithEvents pbComplaintDetails17 As Melralin.Solutions.swWindowControls.swButton
	Friend WithEvents SwLabel59 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwLabel60 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents pnlP17 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel76 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel77 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel78 As Melralin.Solutions.swWindowControls.swPanel
	''' <summary>
	''' Block 17 repeats the shape of block 18: eleven radio buttons 242 to 252, then SwLabel61,
	''' pnlF17 and three buttons 253 to 255.
	''' </summary>
	Friend WithEvents SwRadioButton242 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton243 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton244 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton245 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton246 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton247 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton248 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton249 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton250 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton251 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton252 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwLabel61 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents pnlF17 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwRadioButton253 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton254 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton255 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents XpComplaint16 As UIComponents.XPPanel
	Friend WithEvents ItemLayoutPanel16 As UIComponents.ItemLayoutPanel
	Friend WithEvents pbShowDetails16 As Melralin.Solutions.swWindowControls.swButton
	Friend WithEvents pbComplaintDetails16 As Melralin.Solutions.swWindowControls.swButton
	Friend WithEvents SwLabel62 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents SwLabel63 As Melralin.Solutions.swWindowControls.swLabel
	Friend WithEvents pnlP16 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel81 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel82 As Melralin.Solutions.swWindowControls.swPanel
	Friend WithEvents SwPanel83 As Melralin.Solutions.swWindowControls.swPanel
	''' <summary>
	''' Block 16 declares ten radio buttons, 256 to 265, one fewer than the first run in blocks 18
	''' and 17.
	''' </summary>
	Friend WithEvents SwRadioButton256 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton257 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton258 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton259 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton260 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton261 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton262 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton263 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton264 As Melralin.Solutions.swWindowControls.swRadioButton
	Friend WithEvents SwRadioButton265 As Melralin.Solutions.swWindowControls.swRadioButton

#End Region

End Class
