' Defines a partial form class that extends swfrmStandardSave and declares the controls it works
' with: a tab control with five pages, labels, radio buttons, check boxes and text boxes. The
' constructor runs InitializeComponent first, then writes the supplied visit id as text into
' txtVisitId and sets ShowDetails to the Complaint value of swglobals.AdditionalDetailsType.
' Dispose releases the components container before passing control to the base form's Dispose. The
' control fields are declared WithEvents, so Handles clauses in the class can bind event handlers
' to them by name.
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swinkcontrols
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swAdditionalDetails

Partial Public Class SOAP
    Inherits swfrmStandardSave.swfrmStandardSave

#Region " Class Variables"

    ''' <summary>
    ''' Container for components created alongside the form; it stays Nothing unless something
    ''' assigns it, which is why Dispose checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer


#End Region
    ''' <summary>
    ''' Takes the visit id as an Integer and keeps it only as text in txtVisitId, so 42 is stored as
    ''' "42". No range check is made, so zero or negative ids pass through unchanged.
    ''' </summary>
    Public Sub New(ByVal pnVisitId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtVisitId.Text = pnVisitId.ToString()
        ' Selects Complaint as the additional-details kind once the controls are in place.
        ShowDetails = swglobals.AdditionalDetailsType.Complaint

    End Sub

    ''' <summary>
    ''' When disposing is True, it first disposes the components container; in every case it then
    ''' calls MyBase.Dispose so the base form releases its own resources.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' VB names are case-insensitive, so Disposing here is the disposing parameter and not a
        ' separate member.
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' Sits outside the If so the base cleanup runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' TabControl1 and the five TabPage fields hold Nothing until assigned; WithEvents rewires any
    ''' Handles clauses whenever a new control is assigned.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage

    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel12 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' These two and SwRadioButton1 are the only radio-button fields declared in the class.
    ''' </summary>
    Friend WithEvents rbHeadacheSame As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbHeadacheBetter As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' This option is not named like rbHeadacheSame and rbHeadacheBetter, so code must refer to it by this name.
    ''' </summary>
    Friend WithEvents SwRadioButton1 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' SwLabel1 through SwLabel18 are all present with none skipped, though they are declared out
    ''' of numeric order.
    ''' </summary>
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel11 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel13 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel14 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel15 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' txtDiagnosis is the only text-box field with a descriptive name here; SwTextBox1 through
    ''' SwTextBox6 are told apart only by their numbers.
    ''' </summary>
    Friend WithEvents txtDiagnosis As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel16 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel17 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' SwCheckBox1 through SwCheckBox44 are all declared with no gaps, starting here in descending
    ''' order. Field declaration order does not decide layout or tab order, so reordering these
    ''' lines changes nothing on screen.
    ''' </summary>
    Friend WithEvents SwCheckBox23 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox22 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox21 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox20 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox12 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox9 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox8 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox7 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox24 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox25 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox26 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox27 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox28 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox29 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox30 As Melralin.Solutions.swWindowControls.swCheckBox
    ''' <summary>
    ''' Text boxes and check boxes are interleaved from here on, so a control's number does not show
    ''' which neighbouring fields it belongs with.
    ''' </summary>
    Friend WithEvents SwTextBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox3 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox31 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox32 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox4 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel18 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCheckBox33 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox34 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox35 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox36 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox37 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox38 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox39 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox5 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox6 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox40 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox41 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox42 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox43 As Melralin.Solutions.swWindowControls.swCheckBox
    ''' <summary>
    ''' SwCheckBox44 has the highest check-box number, so a new check box declared in this sequence
    ''' would take 45.
    ''' </summary>
    Friend WithEvents SwCheckBox44 As Melralin.Solutions.swWindowControls.swCheckBox

End Class
