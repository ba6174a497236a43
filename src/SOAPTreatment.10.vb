' The constructor lays out the treatment form. It chooses which ink picture and toolbar pair is
' shown in front from a global lateral-image setting and loads the treating-provider combo. When
' dual treatment areas are enabled, it makes room for a second area grid. Dispose frees the ink
' overlays of both ink pictures before the designer components and the base form.
Imports C1.Win.C1FlexGrid
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Ink
Imports Engworks.Ink
Imports Melralin.Solutions.swWindowControls.swControls
Imports Melralin.Solutions.chirowrite
Imports Melralin.Solutions.dbhelper.mssqldb
Imports Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

Partial Public Class SOAPTreatment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private CList As String = "C0|C1|C2|C3|C4|C5|C6|C7|"
    Private LList As String = "L1|L2|L3|L4|L5|"
    Private TList As String = "T1|T2|T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
    Private SList As String = "S1|S2|"
    Private TreatmentId As ArrayList = New ArrayList
    Private TreatmentDesc As ArrayList = New ArrayList
    Private TreatmentDetail As ArrayList = New ArrayList
    Private AutoTreatmentDetail As ArrayList = New ArrayList
    Private SubluxationListings As ArrayList = New ArrayList ' Store subluxation management background lists
    ''' <summary>
    ''' Ticks go to TimerEventProcessor through the handler added in the constructor; nothing here
    ''' starts the timer.
    ''' </summary>
    Dim myTimer As New System.Windows.Forms.Timer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ShowDetails = globals.swglobals.AdditionalDetailsType.NoDetailLookup
        ColorCheckedControls = True

        AddHandler myTimer.Tick, AddressOf TimerEventProcessor
        cmbTreatingProvider.LoadComboBox()

        ' The two toolbar and ink pairs overlap, so calling BringToFront on one pair decides which
        ' one the user sees.
        If globals.swglobals.gDefaultTreatmentImageLat = True Then
            InkToolBar2.BringToFront()
            notes_ink2.BringToFront()
        Else
            InkToolBar1.BringToFront()
            notes_ink.BringToFront()
        End If

        ' The lateral picture's image is replaced only when a global image exists; otherwise it
        ' keeps its designer image.
        If Not globals.swglobals.gTreatmentLatImage Is Nothing Then
            notes_ink2.Image = globals.swglobals.gTreatmentLatImage
        End If

        ' Allow two Tips areas on Treatment screen
        If globals.swglobals.gDualTreatmentAreas Then
            cbToggle.Visible = True
            ' The panel grows by 55 pixels and the buttons shift right to fill it: the AP and Lat
            ' buttons by 52 and the other three by 41. For example, rbSpine at X 10 ends at X 51.
            pnlPictureButtons.Width = pnlPictureButtons.Width + 55

            rbSpineAP.Location = New Point(rbSpineAP.Location.X + 52, rbSpineAP.Location.Y)
            rbSpineLat.Location = New Point(rbSpineLat.Location.X + 52, rbSpineLat.Location.Y)
            rbSpineAP.Enabled = False
            rbSpineLat.Enabled = False
            rbSpine.Location = New Point(rbSpine.Location.X + 41, rbSpine.Location.Y)
            rbExtremeties.Location = New Point(rbExtremeties.Location.X + 41, rbExtremeties.Location.Y)
            rbOther.Location = New Point(rbOther.Location.X + 41, rbOther.Location.Y)
            fgArea.Location = New Point(0, fgArea.Location.Y)

            fgArea.BringToFront()
            fgArea2.Visible = True
            ' Unlike the other shifts, the tab control moves to the fixed X position 417.
            TabControl1.Location = New Point(417, TabControl1.Location.Y)
        Else
            fgArea.BringToFront()
        End If

        Me.BackColor = Color.White
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Each overlay is checked for null at both levels, so a missing picture or overlay is
        ' skipped.
        If disposing Then
            If Not Me.swInkPicture Is Nothing Then
                If Not Me.swInkPicture._inkOverlay Is Nothing Then
                    Me.swInkPicture._inkOverlay.Dispose()
                End If
            End If
            If Not Me.swInkPicture2 Is Nothing Then
                If Not Me.swInkPicture2._inkOverlay Is Nothing Then
                    Me.swInkPicture2._inkOverlay.Dispose()
                End If
            End If

            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base dispose runs whether or not disposing is true.
        MyBase.Dispose(disposing)
    End Sub

End Class
