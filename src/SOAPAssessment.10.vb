' Builds the SOAP assessment form and decides, when it opens, which assessment mode to show. In
' version-2-only mode the new-assessment path is always taken; otherwise it counts
' patient_complaints rows for the current patient, case and visit ids. A new assessment is set up
' and then loaded, while any other result hides XpPGAssessment.
#Region " Imports "

Imports System.ComponentModel
Imports System.Data.SqlClient

Imports melralin.solutions.globals
Imports melralin.solutions.[class].dbhelper

#End Region

Partial Public Class SOAPAssessment
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region " Declarations "

    Private OriginalAssessments As New ArrayList

    Private AssessmentAudit As New ArrayList

#End Region

#Region " Controls "

#End Region

#Region " Form Code "


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.ShowDetails = swglobals.AdditionalDetailsType.SOAPDetails
        Me.ColorCheckedControls = True

        If swglobals.gVersion2Only = True Then
            NewAssessment = True
        Else
            Dim dataReader As SqlClient.SqlDataReader
            Dim sQuery As String
            Dim count As Integer

            'Have we already done an assessmernt for this case/visit?
            sQuery = "select count(*) from patient_complaints where patient_id = " & swglobals.gnCurrentPatientId.ToString & " and case_id = " & swglobals.gnCurrentCaseId.ToString & " and visit_id = " & swglobals.gnCurrentVisitId.ToString

            ' A count of at least one sets NewAssessment to True; zero or no returned row sets it
            ' to False, so a count of 2 takes the setup path.
            dataReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sQuery)
            If dataReader.Read Then
                count = swglobals.intNullToEmpty(dataReader.Item(0))
                If count > 0 Then
                    NewAssessment = True
                Else
                    NewAssessment = False
                End If
            Else
                NewAssessment = False
            End If
            dataReader.Close()
        End If

        If NewAssessment Then
            SetupNewAssessment()
            LoadNewAssessment()
        Else
            Me.XpPGAssessment.Visible = False
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning Dispose was called from
        ' code rather than by the finalizer.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

End Class
