Imports System.Data.SqlClient.SqlException
Imports System.Drawing.Drawing2D
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swUtilityFunctions
Imports Melralin.Solutions.swglobals
Imports Melralin.Solutions.DBhelper
Imports Melralin.Solutions.Utils
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Schedule
Imports C1.C1Report
Imports Leszynski.Windows.inkToolbarDPE
Imports SchedulerAdapterSchema

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Members"
    ''' <summary>
    ''' These flags start as False. Code reading them before they are set sees False.
    ''' </summary>
    Private bClickFromAvailableTreatments As Boolean

    ''' <summary>
    ''' With WithEvents, any Handles clause in this class follows whatever control the field holds.
    ''' Assigning a new control moves those handlers to it and detaches them from the old one.
    ''' Setting the field to Nothing drops them.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each WithEvents field here holds Nothing until a control is assigned to it. Code that reads
    ''' a member such as Text before that assignment throws a NullReferenceException. A Handles
    ''' clause naming the field is wired only once an assignment has happened.
    ''' </summary>
    Friend WithEvents txtShortTermDuration As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel14 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbRemoveGoal As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbAddGoal As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwTextBox4 As Melralin.Solutions.swWindowControls.swTextBox
    ''' <summary>
    ''' Friend access lets any code in this assembly reach these controls and assign new ones to
    ''' them, not just code in this form. A change made from outside the form therefore also changes
    ''' which control this class's Handles clauses follow.
    ''' </summary>
    Friend WithEvents fgGoals As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents txtLongTermDuration As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel15 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbLongTermPeriod As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents cmbShortTermPeriod As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents pbAddFunctionalLimits As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents cbWrapText As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents lblNoVisits As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel13 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents dtpPlanStartDt As Melralin.Solutions.swWindowControls.swDateTimePicker
    Friend WithEvents txtPlanNumVisits As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtTimeOtherTxt As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtDurationOtherTxt As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents txtCountOtherTxt As Melralin.Solutions.swWindowControls.swTextBox

    ''' <summary>
    ''' Unlike the control fields, components is Private and not WithEvents. No Handles clause can
    ''' bind to it, and only this class can assign it. As an IContainer it is also IDisposable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel16 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel17 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lvAvailableTreatments As Melralin.Solutions.swWindowControls.swListView
    ''' <summary>
    ''' A ColumnHeader becomes a visible column only after it is added to a ListView's Columns
    ''' collection. A header left outside that collection draws nothing.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmbCategories As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents lblSelectedPlan As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pbAdd As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbRemove As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' In Windows Forms, radio buttons with AutoCheck set uncheck one another only when they share
    ''' a parent container. The grouping of these two buttons, and of the count, duration, time and
    ''' frequency sets below, comes from which panel each button is placed on. It does not come from
    ''' these declarations.
    ''' </summary>
    Friend WithEvents rbProceed As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbChangePlan As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwPanel4 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel11 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Visual Basic resolves names without regard to case, so the lowercase melralin.solutions here
    ''' names the same root namespace as Melralin.Solutions in the other declarations.
    ''' </summary>
    Friend WithEvents txtCountOther As melralin.solutions.inkcontrols.swInkEditNumbers
    Friend WithEvents cmbFreqOther As Melralin.Solutions.swWindowControls.swComboBox
    ''' <summary>
    ''' The order in which these fields are declared has no effect on tab order or placement. Those
    ''' come from each control's TabIndex and its position in its parent's Controls collection.
    ''' </summary>
    Friend WithEvents rbCount5 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbCount4 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbCount3 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbCount2 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbCount1 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Identifiers are also case-insensitive, so rbduration5 and rbDuration5 are one name. A
    ''' reference spelled either way reaches this field.
    ''' </summary>
    Friend WithEvents rbduration5 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbDuration4 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbDuration3 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbDuration2 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbDuration1 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbTime60 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbTime30 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbTime20 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbTime15 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbFreqWeek As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbFreqDay As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbFreqHour As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents txtTimeOther As melralin.solutions.inkcontrols.swInkEditNumbers
    Friend WithEvents txtDurationOther As melralin.solutions.inkcontrols.swInkEditNumbers
    ''' <summary>
    ''' fgGoals and this grid share the C1FlexGrid type. One method can serve events from both by
    ''' listing both in its Handles clause, and then tell them apart by its sender argument.
    ''' </summary>
    Friend WithEvents fgSelectedTreatments As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents rbTime45 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents rbDurationMonth As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbDurationWeek As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbDurationDay As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbFreqMonth As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents cmbDiagnosis As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' A TabPage is shown only after it is added to a tab control's TabPages collection. Declaring
    ''' TabPage1, TabPage2 and TabPage3 as fields does not place them on SwTabControl1.
    ''' </summary>
    Friend WithEvents SwTabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel12 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' The surrounding #Region directive only folds text in the editor and has no effect on how the
    ''' class behaves. Fields can be moved into or out of it without changing anything at run time.
    ''' </summary>
    Friend WithEvents txtPurpose As Melralin.Solutions.swWindowControls.swTextBox

#End Region 'Members

End Class
