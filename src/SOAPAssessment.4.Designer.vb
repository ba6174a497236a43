Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private NewAssessment As Boolean = False
    Private bFormLoaded As Boolean = False
    Private bScreenHasData As Boolean = False
    Private OriginalAssessments As ArrayList = New ArrayList
    Private AssessmentAudit As ArrayList = New ArrayList

    Friend WithEvents SwRadioButton136 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton137 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton138 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint44 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel44 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel38 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF44 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton139 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton140 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton144 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint45 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel45 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel39 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF45 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton145 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton146 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton147 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint46 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel46 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel40 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF46 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton148 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton149 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton150 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint47 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel47 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel41 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF47 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton151 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton152 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton153 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint48 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel48 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel42 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF48 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton154 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton158 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton159 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint49 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel49 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel43 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF49 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton160 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton161 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton162 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents XpComplaint50 As UIComponents.XPPanel
    Friend WithEvents ItemLayoutPanel50 As UIComponents.ItemLayoutPanel
    Friend WithEvents SwLabel44 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents pnlF50 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton163 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton164 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton165 As Melralin.Solutions.swWindowControls.swRadioButton

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ShowDetails = melralin.solutions.globals.swglobals.AdditionalDetailsType.None
        ColorCheckedControls = True

        Dim nCount As Integer
        Dim rdr As System.Data.SqlClient.SqlDataReader
        Dim sSQL As String

        If melralin.solutions.globals.swglobals.gVersion2Only Then
            NewAssessment = True
        Else
            sSQL = "select count(*) from patient_complaints where patient_id = " & melralin.solutions.globals.swglobals.gnCurrentPatientId.ToString() & " and case_id = " & melralin.solutions.globals.swglobals.gnCurrentCaseId.ToString() & " and visit_id = " & melralin.solutions.globals.swglobals.gnCurrentVisitId.ToString()
            rdr = melralin.solutions.swdbhelper.dbHelper.ExecuteReader(melralin.solutions.globals.swglobals.gDBConnection1, CommandType.Text, sSQL)
            If rdr.Read() Then
                nCount = melralin.solutions.globals.swglobals.intNullToEmpty(rdr(0))
                If nCount > 0 Then
                    NewAssessment = True
                Else
                    NewAssessment = False
                End If
            Else
                NewAssessment = False
            End If
            rdr.Close()
        End If

        If NewAssessment Then
            SetupNewAssessment()
            LoadNewAssessment()
        Else
            XpPGAssessment.Visible = False
        End If
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents SwTextBox4 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwCheckBox31 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwTextBox3 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents SwTextBox2 As Melralin.Solutions.swWindowControls.swTextBox
    Friend WithEvents Panel1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents Panel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwRadioButton41 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton42 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton43 As Melralin.Solutions.swWindowControls.swRadioButton
End Class
