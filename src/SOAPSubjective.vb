' Declares the child controls of a form as Friend WithEvents fields in one part of a partial class
' that inherits swfrmWfStandard. The Imports lets swPanel, swRadioButton, swLabel and swButton be
' named without a prefix. Nothing here creates, positions or wires a control, so each field holds
' Nothing until other code assigns it.
Imports Melralin.Solutions.swWindowControls

Partial Public Class SOAPSubjective
	Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
#Region "Fields"
		''' <summary>
		''' SwPanel122 through SwRadioButton381 have the same shape as the last part of each
		''' numbered set below: panels, eleven radio buttons, a label, a pnlF panel and three radio
		''' buttons.
		''' </summary>
		Friend WithEvents SwPanel122 As swPanel
		Friend WithEvents SwPanel123 As swPanel
		''' <summary>
		''' Assigning a new control to a WithEvents field removes the Handles-bound handlers from
		''' the old instance and attaches them to the new one.
		''' </summary>
		Friend WithEvents SwRadioButton368 As swRadioButton
		Friend WithEvents SwRadioButton369 As swRadioButton
		Friend WithEvents SwRadioButton370 As swRadioButton
		Friend WithEvents SwRadioButton371 As swRadioButton
		Friend WithEvents SwRadioButton372 As swRadioButton
		Friend WithEvents SwRadioButton373 As swRadioButton
		Friend WithEvents SwRadioButton374 As swRadioButton
		Friend WithEvents SwRadioButton375 As swRadioButton
		Friend WithEvents SwRadioButton376 As swRadioButton
		Friend WithEvents SwRadioButton377 As swRadioButton
		Friend WithEvents SwRadioButton378 As swRadioButton
		Friend WithEvents SwLabel88 As swLabel
		Friend WithEvents pnlF23 As swPanel
		Friend WithEvents SwRadioButton379 As swRadioButton
		Friend WithEvents SwRadioButton380 As swRadioButton
		Friend WithEvents SwRadioButton381 As swRadioButton
		''' <summary>
		''' XPPanel and ItemLayoutPanel come from UIComponents rather than the imported namespace,
		''' so they carry that prefix.
		''' </summary>
		Friend WithEvents XpComplaint19 As UIComponents.XPPanel
		Friend WithEvents ItemLayoutPanel13 As UIComponents.ItemLayoutPanel
		''' <summary>
		''' Fields ending in 19 form one set: the XPPanel, two buttons, pnlP19 and pnlF19. Fields
		''' ending in 22 below form another.
		''' </summary>
		Friend WithEvents pbShowDetails19 As swButton
		Friend WithEvents pbComplaintDetails19 As swButton
		Friend WithEvents SwLabel53 As swLabel
		Friend WithEvents SwLabel54 As swLabel
		Friend WithEvents pnlP19 As swPanel
		Friend WithEvents SwPanel54 As swPanel
		Friend WithEvents SwPanel55 As swPanel
		Friend WithEvents SwPanel59 As swPanel
		Friend WithEvents SwRadioButton57 As swRadioButton
		Friend WithEvents SwRadioButton58 As swRadioButton
		Friend WithEvents SwRadioButton59 As swRadioButton
		Friend WithEvents SwRadioButton60 As swRadioButton
		Friend WithEvents SwRadioButton61 As swRadioButton
		Friend WithEvents SwRadioButton62 As swRadioButton
		Friend WithEvents SwRadioButton63 As swRadioButton
		Friend WithEvents SwRadioButton79 As swRadioButton
		Friend WithEvents SwRadioButton82 As swRadioButton
		Friend WithEvents SwRadioButton83 As swRadioButton
		Friend WithEvents SwRadioButton84 As swRadioButton
		Friend WithEvents SwLabel55 As swLabel
		Friend WithEvents pnlF19 As swPanel
		Friend WithEvents SwRadioButton85 As swRadioButton
		Friend WithEvents SwRadioButton86 As swRadioButton
		Friend WithEvents SwRadioButton87 As swRadioButton
		''' <summary>
		''' The set ending in 22 has the same shape as the set ending in 19: an XPPanel, an
		''' ItemLayoutPanel, two buttons, two labels, a pnlP panel, three panels, eleven radio
		''' buttons, a label, a pnlF panel and three radio buttons.
		''' </summary>
		Friend WithEvents XpComplaint22 As UIComponents.XPPanel
		Friend WithEvents ItemLayoutPanel25 As UIComponents.ItemLayoutPanel
		Friend WithEvents pbShowDetails22 As swButton
		Friend WithEvents pbComplaintDetails22 As swButton
		Friend WithEvents SwLabel89 As swLabel
		Friend WithEvents SwLabel90 As swLabel
		Friend WithEvents pnlP22 As swPanel
		Friend WithEvents SwPanel126 As swPanel
		Friend WithEvents SwPanel127 As swPanel
		Friend WithEvents SwPanel128 As swPanel
		Friend WithEvents SwRadioButton382 As swRadioButton
		Friend WithEvents SwRadioButton383 As swRadioButton
		Friend WithEvents SwRadioButton384 As swRadioButton
		Friend WithEvents SwRadioButton385 As swRadioButton
		Friend WithEvents SwRadioButton386 As swRadioButton
		Friend WithEvents SwRadioButton387 As swRadioButton
		Friend WithEvents SwRadioButton388 As swRadioButton
		Friend WithEvents SwRadioButton389 As swRadioButton
		Friend WithEvents SwRadioButton390 As swRadioButton
		Friend WithEvents SwRadioButton391 As swRadioButton
		Friend WithEvents SwRadioButton392 As swRadioButton
		Friend WithEvents SwLabel91 As swLabel
		Friend WithEvents pnlF22 As swPanel
		Friend WithEvents SwRadioButton393 As swRadioButton
		Friend WithEvents SwRadioButton394 As swRadioButton
		Friend WithEvents SwRadioButton395 As swRadioButton
		''' <summary>
		''' ItemLayoutPanel numbers don't follow the XPPanel suffixes (19 sits with 13, 22 with 25),
		''' so the suffix alone does not tell which layout panel goes with which XPPanel.
		''' </summary>
		Friend WithEvents XpComplaint18 As UIComponents.XPPanel
		Friend WithEvents ItemLayoutPanel14 As UIComponents.ItemLayoutPanel
#End Region
End Class
