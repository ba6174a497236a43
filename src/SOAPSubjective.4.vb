' Declares control fields for the SOAPSubjective form, which derives from swfrmWfStandard, laid
' out as repeated numbered blocks whose number is the suffix on names such as XpComplaint47,
' pnlP47 and pnlF47. Blocks 47 and 48 each hold an XPPanel, an ItemLayoutPanel, two buttons,
' labels, several panels and fourteen radio buttons. Every field is Friend WithEvents, so code
' elsewhere in the assembly can reach the controls. Any handler whose Handles clause names one of
' these fields is attached when the field is assigned and moves to the new control if the field is
' reassigned. Each field holds Nothing until assigned, so code that uses one must run after it is
' set.
Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' These two panels, eleven radio buttons (676 to 686) and one label come before pnlF46, in the
    ''' same order that blocks 47 and 48 use below.
    ''' </summary>
    Friend WithEvents SwPanel162 As swWindowControls.swPanel
    Friend WithEvents SwPanel163 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton676 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton677 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton678 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton679 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton680 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton681 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton682 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton683 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton684 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton685 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton686 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel154 As swWindowControls.swLabel
    ''' <summary>
    ''' pnlF46 is followed by three radio buttons, the same shape that pnlF47 and pnlF48 have
    ''' further down.
    ''' </summary>
    Friend WithEvents pnlF46 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton687 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton688 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton689 As swWindowControls.swRadioButton
    ''' <summary>
    ''' Block 47 opens with its XPPanel and ItemLayoutPanel, then its two buttons; a Handles clause
    ''' naming either button binds to whichever instance the field holds at that moment.
    ''' </summary>
    Friend WithEvents XpComplaint47 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel47 As UIComponents.ItemLayoutPanel
    Friend WithEvents pbShowDetails47 As swWindowControls.swButton
    Friend WithEvents pbComplaintDetails47 As swWindowControls.swButton
    Friend WithEvents SwLabel155 As swWindowControls.swLabel
    Friend WithEvents SwLabel156 As swWindowControls.swLabel
    ''' <summary>
    ''' pnlP47 is followed by three panels and eleven radio buttons (690 to 700), the same count
    ''' that block 48 has with 704 to 714.
    ''' </summary>
    Friend WithEvents pnlP47 As swWindowControls.swPanel
    Friend WithEvents SwPanel164 As swWindowControls.swPanel
    Friend WithEvents SwPanel165 As swWindowControls.swPanel
    Friend WithEvents SwPanel166 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton690 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton691 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton692 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton693 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton694 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton695 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton696 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton697 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton698 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton699 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton700 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel157 As swWindowControls.swLabel
    ''' <summary>
    ''' pnlF47 is paired with radio buttons 701 to 703; the suffixes run on from block to block, so
    ''' block 48's radio buttons start at 704.
    ''' </summary>
    Friend WithEvents pnlF47 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton701 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton702 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton703 As swWindowControls.swRadioButton
    Friend WithEvents XpComplaint48 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel48 As UIComponents.ItemLayoutPanel
    Friend WithEvents pbShowDetails48 As swWindowControls.swButton
    Friend WithEvents pbComplaintDetails48 As swWindowControls.swButton
    Friend WithEvents SwLabel158 As swWindowControls.swLabel
    Friend WithEvents SwLabel159 As swWindowControls.swLabel
    ''' <summary>
    ''' Block 48 repeats block 47's arrangement, with panel numbers (167 to 169) and label numbers
    ''' (158 to 160) each three higher.
    ''' </summary>
    Friend WithEvents pnlP48 As swWindowControls.swPanel
    Friend WithEvents SwPanel167 As swWindowControls.swPanel
    Friend WithEvents SwPanel168 As swWindowControls.swPanel
    Friend WithEvents SwPanel169 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton704 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton705 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton706 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton707 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton708 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton709 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton710 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton711 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton712 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton713 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton714 As swWindowControls.swRadioButton
    Friend WithEvents SwLabel160 As swWindowControls.swLabel
    Friend WithEvents pnlF48 As swWindowControls.swPanel
    Friend WithEvents SwRadioButton715 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton716 As swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton717 As swWindowControls.swRadioButton
    ''' <summary>
    ''' Block 49 opens with the same XPPanel and ItemLayoutPanel pair that leads blocks 47 and 48.
    ''' </summary>
    Friend WithEvents XpComplaint49 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel49 As UIComponents.ItemLayoutPanel
End Class
