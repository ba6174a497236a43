' Builds the subjective form and decides, once, whether it uses the new subjective layout or the
' older one. When gVersion2Only is set, the new layout is forced. Otherwise the constructor counts
' patient_complaints rows for the current patient, case and visit: any rows select the new layout,
' which is set up and loaded; none removes the two new tabs. Each of the fifty numbered detail
' controls and show-details controls then gets its matching XpComplaint control in Tag. The rest
' of the file holds the Dispose override and designer control fields.
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper

Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Declarations"

    ''' <summary>
    ''' Both flags start False for every new form instance, and the constructor below leaves them
    ''' unchanged.
    ''' </summary>
    Dim bFormLoaded As Boolean = False
    Dim bScreenHasData As Boolean = False
    ''' <summary>
    ''' Each form instance gets its own two empty lists at construction, so nothing in them is
    ''' shared between open forms.
    ''' </summary>
    Dim OriginalSubjectives As New ArrayList
    Dim CompaintsAudit As New ArrayList

#End Region 'Declarations

#Region "Init"
    ''' <summary>
    ''' The order matters: the base constructor runs first, then InitializeComponent creates the
    ''' designer controls. Every later step reads or moves those controls, so any code placed above
    ''' InitializeComponent would find them still Nothing.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Record the height of the visible screen area. To be used in Form_VisibleChanged, must be
        'done here, once the Form_Paint method catches the form is completely hidden
        _Height = System.Windows.Forms.Screen.GetBounds(swglobals.gMdiWindowHandle).Height
        ' Both dimensions come from the screen that holds the window gMdiWindowHandle, not from
        ' this form. They are compared just below to spot a portrait-shaped screen.
        _Width = System.Windows.Forms.Screen.GetBounds(swglobals.gMdiWindowHandle).Width

        'Move the options areas on smaller screens
        If _Height > _Width Then
            ' On a screen taller than wide, for example 1080 wide by 1920 high, pnlOptions2 is
            ' placed at pnlOptions1's X and 256 pixels below pnlOptions1's Y. pnlComments drops
            ' 256 pixels from its own spot. A square or landscape screen keeps the designer
            ' layout.
            pnlOptions2.Location = New System.Drawing.Point(pnlOptions1.Location.X, pnlOptions1.Location.Y + 256)
            pnlComments.Location = New System.Drawing.Point(pnlComments.Location.X, pnlComments.Location.Y + 256)
        End If

        'Default the sub section of details to be closed
        ShowDetails = AdditionalDetailsType.None

        'Default to highlighting checked controls
        ColorCheckedControls = True

        'If the version 2 only option is set, force new format regardless 
        'of prior data
        If gVersion2Only Then
            ' With this option the database is never queried, so even a visit that has no
            ' complaint rows gets the new layout.
            NewSubjective = True
        Else
            'Does this person/case/visit have a subjective already
            Dim sSql As String = "select count(*) from patient_complaints where patient_id = " &
                    gnCurrentPatientId.ToString & " and case_id = " &
                    gnCurrentCaseId.ToString & " and visit_id = " &
                    gnCurrentVisitId.ToString
            ' The query is assembled from the current patient, case and visit ids as text and run
            ' on the shared gDBConnection1. A count(*) query returns a single row holding the
            ' number of matching complaint rows.
            Dim dr As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)

            ' If no row can be read, the form falls back to the older layout, the same as a count
            ' of zero.
            If dr.Read Then
                ' The raw column value passes through intNullToEmpty before the comparison. For
                ' example, a count of 3 gives True and the new layout, while 0 gives False.
                Dim cntChief As Integer = intNullToEmpty(dr(0))
                If cntChief > 0 Then
                    NewSubjective = True
                Else
                    NewSubjective = False
                End If
            Else
                NewSubjective = False
            End If
            ' The reader is closed before SetupNewSubjective and LoadNewSubjective run. An open
            ' SqlDataReader holds its SqlConnection, so commands issued on gDBConnection1 while it
            ' stayed open would fail unless the connection allowed multiple active result sets.
            dr.Close()
        End If

        ' SetupNewSubjective is called before LoadNewSubjective, so loading runs against whatever
        ' the setup step has prepared.
        If NewSubjective Then
            SetupNewSubjective()
            LoadNewSubjective()
        Else
            'Remove the 2 new tabs
            Me.TabControl1.Controls.Remove(tpNewCondition2)
            ' In the older format only these two tab pages are taken off TabControl1. Every other
            ' tab stays as the designer built it.
            Me.TabControl1.Controls.Remove(tpNewSubjective)
        End If

        ' Each pbComplaintDetailsN gets XpComplaintN in its Tag, pairing by the same number from 1
        ' to 50. A control added or renumbered must keep this pairing, or its Tag will refer to
        ' the wrong complaint.
        With pbComplaintDetails1
            .Tag = XpComplaint1
        End With
        With pbComplaintDetails2
            .Tag = XpComplaint2
        End With
        With pbComplaintDetails3
            .Tag = XpComplaint3
        End With
        With pbComplaintDetails4
            .Tag = XpComplaint4
        End With
        With pbComplaintDetails5
            .Tag = XpComplaint5
        End With
        With pbComplaintDetails6
            .Tag = XpComplaint6
        End With
        With pbComplaintDetails7
            .Tag = XpComplaint7
        End With
        With pbComplaintDetails8
            .Tag = XpComplaint8
        End With
        With pbComplaintDetails9
            .Tag = XpComplaint9
        End With
        With pbComplaintDetails10
            .Tag = XpComplaint10
        End With
        With pbComplaintDetails11
            .Tag = XpComplaint11
        End With
        With pbComplaintDetails12
            .Tag = XpComplaint12
        End With
        With pbComplaintDetails13
            .Tag = XpComplaint13
        End With
        With pbComplaintDetails14
            .Tag = XpComplaint14
        End With
        With pbComplaintDetails15
            .Tag = XpComplaint15
        End With
        With pbComplaintDetails16
            .Tag = XpComplaint16
        End With
        With pbComplaintDetails17
            .Tag = XpComplaint17
        End With
        With pbComplaintDetails18
            .Tag = XpComplaint18
        End With
        With pbComplaintDetails19
            .Tag = XpComplaint19
        End With
        With pbComplaintDetails20
            .Tag = XpComplaint20
        End With
        With pbComplaintDetails21
            .Tag = XpComplaint21
        End With
        With pbComplaintDetails22
            .Tag = XpComplaint22
        End With
        With pbComplaintDetails23
            .Tag = XpComplaint23
        End With
        With pbComplaintDetails24
            .Tag = XpComplaint24
        End With
        With pbComplaintDetails25
            .Tag = XpComplaint25
        End With
        With pbComplaintDetails26
            .Tag = XpComplaint26
        End With

        With pbComplaintDetails27
            .Tag = XpComplaint27
        End With
        With pbComplaintDetails28
            .Tag = XpComplaint28
        End With
        With pbComplaintDetails29
            .Tag = XpComplaint29
        End With
        With pbComplaintDetails30
            .Tag = XpComplaint30
        End With
        With pbComplaintDetails31
            .Tag = XpComplaint31
        End With
        With pbComplaintDetails32
            .Tag = XpComplaint32
        End With
        With pbComplaintDetails33
            .Tag = XpComplaint33
        End With
        With pbComplaintDetails34
            .Tag = XpComplaint34
        End With
        With pbComplaintDetails35
            .Tag = XpComplaint35
        End With
        With pbComplaintDetails36
            .Tag = XpComplaint36
        End With
        With pbComplaintDetails37
            .Tag = XpComplaint37
        End With
        With pbComplaintDetails38
            .Tag = XpComplaint38
        End With
        With pbComplaintDetails39
            .Tag = XpComplaint39
        End With
        With pbComplaintDetails40
            .Tag = XpComplaint40
        End With
        With pbComplaintDetails41
            .Tag = XpComplaint41
        End With
        With pbComplaintDetails42
            .Tag = XpComplaint42
        End With
        With pbComplaintDetails43
            .Tag = XpComplaint43
        End With
        With pbComplaintDetails44
            .Tag = XpComplaint44
        End With
        With pbComplaintDetails45
            .Tag = XpComplaint45
        End With
        With pbComplaintDetails46
            .Tag = XpComplaint46
        End With
        With pbComplaintDetails47
            .Tag = XpComplaint47
        End With
        With pbComplaintDetails48
            .Tag = XpComplaint48
        End With
        With pbComplaintDetails49
            .Tag = XpComplaint49
        End With
        With pbComplaintDetails50
            .Tag = XpComplaint50
        End With

        ' The pbShowDetails controls repeat the same pairing. For any number N,
        ' pbComplaintDetailsN and pbShowDetailsN both hold XpComplaintN, so either one leads to
        ' the same complaint control through its Tag.
        With pbShowDetails1
            .Tag = XpComplaint1
        End With
        With pbShowDetails2
            .Tag = XpComplaint2
        End With
        With pbShowDetails3
            .Tag = XpComplaint3
        End With
        With pbShowDetails4
            .Tag = XpComplaint4
        End With
        With pbShowDetails5
            .Tag = XpComplaint5
        End With
        With pbShowDetails6
            .Tag = XpComplaint6
        End With
        With pbShowDetails7
            .Tag = XpComplaint7
        End With
        With pbShowDetails8
            .Tag = XpComplaint8
        End With
        With pbShowDetails9
            .Tag = XpComplaint9
        End With
        With pbShowDetails10
            .Tag = XpComplaint10
        End With
        With pbShowDetails11
            .Tag = XpComplaint11
        End With
        With pbShowDetails12
            .Tag = XpComplaint12
        End With
        With pbShowDetails13
            .Tag = XpComplaint13
        End With
        With pbShowDetails14
            .Tag = XpComplaint14
        End With
        With pbShowDetails15
            .Tag = XpComplaint15
        End With
        With pbShowDetails16
            .Tag = XpComplaint16
        End With
        With pbShowDetails17
            .Tag = XpComplaint17
        End With
        With pbShowDetails18
            .Tag = XpComplaint18
        End With
        With pbShowDetails19
            .Tag = XpComplaint19
        End With
        With pbShowDetails20
            .Tag = XpComplaint20
        End With
        With pbShowDetails21
            .Tag = XpComplaint21
        End With
        With pbShowDetails22
            .Tag = XpComplaint22
        End With
        With pbShowDetails23
            .Tag = XpComplaint23
        End With
        With pbShowDetails24
            .Tag = XpComplaint24
        End With
        With pbShowDetails25
            .Tag = XpComplaint25
        End With
        With pbShowDetails26
            .Tag = XpComplaint26
        End With

        With pbShowDetails27
            .Tag = XpComplaint27
        End With
        With pbShowDetails28
            .Tag = XpComplaint28
        End With
        With pbShowDetails29
            .Tag = XpComplaint29
        End With
        With pbShowDetails30
            .Tag = XpComplaint30
        End With
        With pbShowDetails31
            .Tag = XpComplaint31
        End With
        With pbShowDetails32
            .Tag = XpComplaint32
        End With
        With pbShowDetails33
            .Tag = XpComplaint33
        End With
        With pbShowDetails34
            .Tag = XpComplaint34
        End With
        With pbShowDetails35
            .Tag = XpComplaint35
        End With
        With pbShowDetails36
            .Tag = XpComplaint36
        End With
        With pbShowDetails37
            .Tag = XpComplaint37
        End With
        With pbShowDetails38
            .Tag = XpComplaint38
        End With
        With pbShowDetails39
            .Tag = XpComplaint39
        End With
        With pbShowDetails40
            .Tag = XpComplaint40
        End With
        With pbShowDetails41
            .Tag = XpComplaint41
        End With
        With pbShowDetails42
            .Tag = XpComplaint42
        End With
        With pbShowDetails43
            .Tag = XpComplaint43
        End With
        With pbShowDetails44
            .Tag = XpComplaint44
        End With
        With pbShowDetails45
            .Tag = XpComplaint45
        End With
        With pbShowDetails46
            .Tag = XpComplaint46
        End With
        With pbShowDetails47
            .Tag = XpComplaint47
        End With
        With pbShowDetails48
            .Tag = XpComplaint48
        End With
        With pbShowDetails49
            .Tag = XpComplaint49
        End With
        With pbShowDetails50
            .Tag = XpComplaint50
        End With

    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only when disposing is True does the components container get released. The call made
        ' with False, which carries no such release, still reaches the base class below.
        If disposing Then
            ' The container may never have been created, so it is checked for Nothing before it is
            ' disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form's Dispose runs on both paths, after this class's own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' These controls are declared WithEvents, so methods in this class can attach to their events
    ''' with Handles clauses. In the declaration order below, most panel fields are followed by two
    ''' radio button fields.
    ''' </summary>
    Friend WithEvents Panel8 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton21 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton22 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel7 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton18 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton19 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel6 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton15 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton16 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton12 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton13 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel4 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton9 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton10 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton6 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton7 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton3 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton4 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel1 As Melralin.Solutions.swWindowControls.swPanel
    ''' <summary>
    ''' Unlike the numbered buttons around them, this pair has descriptive names. Code that refers
    ''' to them must use these names rather than a SwRadioButton number.
    ''' </summary>
    Friend WithEvents rbHeadacheBetter As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents rbHeadacheSame As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' txtDiagnosis and SwLabel16 break the panel-and-pair pattern and are declared between
    ''' Panel1's pair and Panel15.
    ''' </summary>
    Friend WithEvents txtDiagnosis As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwLabel16 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' The panel numbers count down from Panel15 to Panel11 here. The radio button numbers inside
    ''' each pair also skip values, such as 42 and 43 followed by 39 and 40, so a name's number says
    ''' nothing about its position in the list.
    ''' </summary>
    Friend WithEvents Panel15 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton42 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton43 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel14 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton39 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton40 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel13 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton36 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton37 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel12 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton33 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton34 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel11 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton30 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton31 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Panel10 is the last field in this part of the class and has no radio button fields declared
    ''' after it.
    ''' </summary>
    Friend WithEvents Panel10 As Melralin.Solutions.swWindowControls.swPanel

End Class
