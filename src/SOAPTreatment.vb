' Code-behind for a treatment form built on swfrmWfStandard. The constructor sets a global flag,
' builds the designer controls, connects two timers to their tick handlers and loads both provider
' combo boxes. It then layers the ink picture controls and, when dual treatment areas are enabled,
' moves controls to make room for a second area grid. Dispose releases the ink overlays of
' swInkPicture and swInkPicture2 before the designer component container. The fields hold
' pipe-delimited label lists, ArrayLists, timers and layout state for other parts of the class.
Imports Melralin.Solutions.swGlobals
Imports Melralin.Solutions.dbhelper
Imports System.Math
Imports Melralin.Solutions.globals.swGlobals

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
    ''' <summary>
    ''' Each list separates its labels with "|" and also ends with "|". Splitting on "|" therefore
    ''' yields one empty element after the last label.
    ''' </summary>
    Private CList As String = "C0|C1|C2|C3|C4|C5|C6|C7|", LList As String = "L1|L2|L3|L4|L5|", TList As String = "T1|T2|T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|", SList As String = "S1|S2|"
    ''' <summary>
    ''' These lists are created when the form is built, so other code can add to them without first
    ''' checking for Nothing.
    ''' </summary>
    Private TreatmentId As New ArrayList, TreatmentDesc As New ArrayList, TreatmentDetail As New ArrayList, AutoTreatmentDetail As New ArrayList, SubluxationListings As New ArrayList
    Private RowsSelected As C1.Win.C1FlexGrid.RowCollection
    Private AdjustmentTreatmentId As Integer
    Private AdjunctiveTreatmentId As Integer
    Private RehadTreatmentId As Integer
    Private EditedCheckbox As Boolean
    ''' <summary>
    ''' The constructor routes the Tick events of these timers to TimerEventProcessor and
    ''' TimerEventProcessor2.
    ''' </summary>
    Private myTimer As New Timer
    Private myTimer2 As New Timer
    Private PlanAudit As New ArrayList

    'AllowMergingSpine is used so we can default to it the first time through.
    Private AllowMergingSpine As Boolean = True
    Private ShowListingsOnly As Boolean = False
    Private _loadedExercises As Boolean = False
    Private OnlyHighlightSublux As Boolean = False
    Private TabControlWidth, TabControlHeight As Integer
    Private TabControlPosition As Drawing.Point
    Private ExerciseTreatmentAreaIdList As New ArrayList
    Private ExerciseAreaList As New ArrayList
    Private ExercisesList As New ArrayList
    Private ExercisesIdList As New ArrayList
    Private bLogItemsFound As Boolean
    Private MyContextMenu As New ContextMenu
    Private MyContextMenu2 As New ContextMenu
    Private bFirstToggle As Boolean = True
    Private bAllowTreatmentRowMove As Boolean = False

    ''' <summary>
    ''' The order matters here. The global flag is set before InitializeComponent, and the layout
    ''' code runs only after the controls exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'For Bug 573
        gOnTreatmentScreen = True

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        If gDebugTreatmentScreen Then LogErrorToFile("Start constructor Treatment screen: " & Now.ToString)

        ShowDetails = AdditionalDetailsType.DontShow
        ColorCheckedControls = True

        'Add any initialization after the InitializeComponent() call.
        AddHandler myTimer.Tick, AddressOf Me.TimerEventProcessor
        AddHandler myTimer2.Tick, AddressOf Me.TimerEventProcessor2
        ' Both provider combo boxes are filled while the form is being built.
        cmbTreatingProvider.LoadComboBox()
        cmb2ndProvider.LoadComboBox()
        ' Bringing the toolbar and notes_ink to the front makes them draw above any controls that
        ' overlap them.
        InkToolBar1.BringToFront()
        notes_ink.BringToFront()
        ' The global image replaces the designer image on notes_ink2 only when one is set.
        If gTreatmentLatImage IsNot Nothing Then notes_ink2.Image = gTreatmentLatImage
        ' In dual mode the button panel grows by 55 pixels and the AP and Lat buttons move 52
        ' pixels right and are disabled. The other three radio buttons move 41 pixels right,
        ' fgArea moves to x = 0, fgArea2 is shown and TabControl1 moves to x = 417.
        If gDualTreatmentAreas Then
            cbToggle.Visible = True
            pnlPictureButtons.Width += 55
            rbSpineAP.Location = New Point(rbSpineAP.Location.X + 52, rbSpineAP.Location.Y)
            rbSpineLat.Location = New Point(rbSpineLat.Location.X + 52, rbSpineLat.Location.Y)
            rbSpineAP.Enabled = False
            rbSpineLat.Enabled = False
            rbSpine.Location = New Point(rbSpine.Location.X + 41, rbSpine.Location.Y)
            rbExtremeties.Location = New Point(rbExtremeties.Location.X + 41, rbExtremeties.Location.Y)
            rbOther.Location = New Point(rbOther.Location.X + 41, rbOther.Location.Y)
            fgArea.Location = New Drawing.Point(0, fgArea.Location.Y)
            fgArea.BringToFront()
            fgArea2.Visible = True
            TabControl1.Location = New Drawing.Point(417, TabControl1.Location.Y)
        Else
            ' With a single area, fgArea is only brought to the front and fgArea2 keeps its
            ' designer visibility.
            fgArea.BringToFront()
        End If

        Me.BackColor = Drawing.Color.White

        'For Bug 526 - Don't zero this out before the User can see it
        If gOnTreatmentScreen And (gHideTreatmentImageAP Or gHideTreatmentImageLat) Then
            ' gOnTreatmentScreen is already True at this point, so this branch runs whenever
            ' either hide flag is set. It clears the column name on both ink pictures.
            notes_ink.ZColumnName = ""
            notes_ink2.ZColumnName = ""
        End If

        If gDebugTreatmentScreen Then LogErrorToFile("End constructor Treatment screen: " & Now.ToString)
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing checks on each ink picture and on its overlay prevent a
        ' NullReferenceException when either object was never created.
        If disposing Then
            If Not swInkPicture Is Nothing Then
                If Not swInkPicture._inkOverlay Is Nothing Then swInkPicture._inkOverlay.Dispose()
            End If
            If Not swInkPicture2 Is Nothing Then
                If Not swInkPicture2._inkOverlay Is Nothing Then swInkPicture2._inkOverlay.Dispose()
            End If
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets handlers that use Handles clauses bind to these
    ''' controls.
    ''' </summary>
    Friend WithEvents fgArea As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents SwTextBox1 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pbAdd As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents pbRemove As Melralin.Solutions.swWindowControls.swButton
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents cmbTreatments As Melralin.Solutions.swWindowControls.swComboBox
    Friend WithEvents fgTreatments As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents notes_ink As melralin.solutions.inkcontrols.swInkPicture
    Friend WithEvents InkToolBar1 As Leszynski.Ink.InkToolBar
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwRadioButton1 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton2 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton3 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton4 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents rbAdjustments As Melralin.Solutions.swWindowControls.swRadioButton

End Class
