#Region "Documentation..."

'   Imports
'   Class Declarations
'   Windows API 
'   Variable Declarations
'   Events
'   Sub New
'   Overrides
'   Methods
'       User Defined
'   Event Procedures
'       General
'       Custom
'   Helper Functions
#End Region

Imports Melralin.Solutions.SchedulerGlobals

Imports C1.Win.C1Schedule
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1FlexGrid.Util

Imports System.Data.SqlClient

Imports Microsoft.Ink

Imports Melralin.Solutions.swWindowControls

Imports Melralin.Solutions.Utilities
Imports Melralin.Solutions.dbhelper
Imports melralin.solutions.globals.swglobals
Imports Melralin.Solutions.PatientObject

Imports Melralin.Solutions.chirowrite.swchartbuilders
Imports Melralin.Solutions.ReportEngine

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Variable Declarations..."
    ''' <summary>
    ''' Starts True while the form is being built; the constructor shown here never clears it.
    ''' </summary>
    Private bIsInitializing As Boolean = True

    Private DiagnosisCode As String
    Private DiagnosisDescription As String
    Private DiagnosticId As New System.Collections.ArrayList

    Private _rtf As New RTFCell

    Dim PlanAudit As New System.Collections.ArrayList

    ''' <summary>
    ''' Pipe-delimited list of three term choices.
    ''' </summary>
    Dim TermList As String = "Short|Long|Goal"
    ''' <summary>
    ''' Pipe-delimited list of three goal status values.
    ''' </summary>
    Dim GoalStatus As String = "Met|Progressing|Not Met"

    ''' <summary>
    ''' Goal wording (actions, descriptions, amount qualifiers, body parts) and their Ids sit in
    ''' separate untyped ArrayLists, so element types are not checked at compile time.
    ''' </summary>
    Dim GoalsAction As New System.Collections.ArrayList
    Dim GoalsDescription As New System.Collections.ArrayList
    Dim GoalsAmountQualifier As New System.Collections.ArrayList

    Dim GoalsActionId As New System.Collections.ArrayList
    Dim GoalsDescriptionId As New System.Collections.ArrayList
    Dim GoalsAmountQualifierId As New System.Collections.ArrayList

    Dim GoalsBodyParts As New System.Collections.ArrayList
    Dim GoalsBodyPartsId As New System.Collections.ArrayList

    Dim myTimer2 As New Timer

    Public MyContextMenu As New ContextMenu

    Dim bAllowTreatmentRowMove As Boolean = False

    ''' <summary>
    ''' Pairs a column name with its value before and after an edit.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure

#End Region

#Region "Controls..."

    'Required by the Windows Form Designer

#End Region

#Region "Sub New..."
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Combo boxes can be loaded only after InitializeComponent has created them.
        cmbFreqOther.LoadComboBox()

        cmbShortTermPeriod.LoadComboBox()
        cmbLongTermPeriod.LoadComboBox()

        ShowDetails = AdditionalDetailsType._None

        ColorCheckedControls = True
        ' The handler is attached once here; the timer is not started, so Tick fires only once it
        ' is enabled elsewhere.
        AddHandler myTimer2.Tick, AddressOf TimerEventProcessor2

        ' The two branches show exactly one layout: start date with visit count, or the
        ' selected-plan label alone.
        If gEnablePlanCounter = True Then
            dtpPlanStartDt.Visible = True
            txtPlanNumVisits.Visible = True
            lblNoVisits.Visible = True
            lblSelectedPlan.Visible = False
        Else
            dtpPlanStartDt.Visible = False
            txtPlanNumVisits.Visible = False
            lblNoVisits.Visible = False
            lblSelectedPlan.Visible = True
        End If

        ' Runs after InitializeComponent, so the ink edit controls it replaces already exist.
        If gHideInkEditFields = True Then
            ReplaceInkEdit()
        End If

    End Sub

#End Region

#Region "Overrides..."
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not from a finalizer; the
        ' base class is always called.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
