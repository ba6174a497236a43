' A data-entry form for quality-measure details, built as a partial class on top of a standard
' workflow form. The constructor first lets the designer code create the controls. It then fills
' every combo box, leaves the influenza exclusion blank, loads physical-exam information, and
' trims the layout by removing the referral tab and hiding the visit-type picker. Dispose releases
' the designer component container before handing off to the base form.
Imports Melralin.Solutions.chirowrite.PatientCoreServices
Imports Melralin.Solutions.chirowrite.Leszynski.Windows.inkToolbar
Imports Melralin.Solutions.swWindowControls

Partial Public Class QualityMeasures
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private bReferralModified As Boolean

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls' events; the
    ''' fields stay Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwGroupBox1 As Melralin.Solutions.swWindowControls.swGroupBox
    Friend WithEvents txtSmokerRecode As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents cmbTobaccoException As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel18 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwGroupBox5 As Melralin.Solutions.swWindowControls.swGroupBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SwGroupBox7 As Melralin.Solutions.swWindowControls.swGroupBox
    Friend WithEvents SwCheckBox10 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox11 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox13 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox14 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox15 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox16 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox17 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox18 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox19 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SwGroupBox8 As Melralin.Solutions.swWindowControls.swGroupBox
    Friend WithEvents SwGroupBox9 As Melralin.Solutions.swWindowControls.swGroupBox
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbInfluenzaExclusion As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cbMMRVaccine As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbMumpsVaccine As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents cbRubellaVaccine As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents txtSnomedCt As Melralin.Solutions.swWindowControls.swTextBox

    ''' <summary>
    ''' The order matters here: every control must exist before it is loaded, cleared, hidden or
    ''' removed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.ShowDetails = melralin.solutions.globals.swglobals.AdditionalDetailsType.Care

        ' These calls come after InitializeComponent because, before it, the combo box fields are
        ' still Nothing and the calls would throw.
        cmbTobaccoException.LoadComboBox()
        cmbTobaccoIntervention.LoadComboBox()
        cmbBMIAction.LoadComboBox()
        cmbBMIException.LoadComboBox()
        cmbInfluenzaExclusion.LoadComboBox()
        cmbVisitType.LoadComboBox()
        cmbPneumonia.LoadComboBox()
        cmbFallRiskExclusion.LoadComboBox()
        cmbReferralCommReceived.LoadComboBox()
        cmbCurMedExceptions.LoadComboBox()
        cmbFootExceptions.LoadComboBox()
        cmbInfuenza.LoadComboBox()
        cmbImagingStudyCode.LoadComboBox()
        cmbBloodPressureExclusion.LoadComboBox()

        ' An index of -1 selects no item, so the influenza exclusion starts empty after its list
        ' is loaded.
        cmbInfluenzaExclusion.SelectedIndex = -1

        Me.ColorCheckedControls = True


        ' This runs only after all the combo boxes hold their items and the influenza exclusion is
        ' cleared.
        GetPhysExamInfo()

        'Not using care plan referrals at this time.
        TabControl1.TabPages.Remove(TabPage2)

        ' The visit-type combo was still loaded above; hiding it only takes it off the screen.
        lblVisitType.Visible = False
        cmbVisitType.Visible = False
    End Sub

    ''' <summary>
    ''' disposing is True for an explicit Dispose call and False from the finalizer, so the managed
    ''' component container is released only in the first case.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components can be Nothing when the designer added no components, so it is checked
            ' before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed in both cases so that its own cleanup always runs.
        MyBase.Dispose(disposing)
    End Sub

End Class
