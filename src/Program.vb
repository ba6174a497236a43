Imports System.Configuration
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals

''' <summary>
''' The start: chirowrite.SOAP.exe screen patient_id case_id visit_id [screen_id].
''' Opens the connections named in App.config, makes that patient, case and visit current,
''' and runs the screen. screen_id, when given, is the ZScreenId the screen runs as (CustomSOAP
''' shows the buttons set up for that id in custom_screens).
''' </summary>
Public Module Program

    Public Sub Main(ByVal args() As String)
        If args.Length < 4 Then
            MessageBox.Show("Usage: chirowrite.SOAP.exe screen patient_id case_id visit_id [screen_id]", "chirowrite")
            Exit Sub
        End If
        Application.EnableVisualStyles()
        OpenConnections(ConfigurationManager.ConnectionStrings("chirowrite").ConnectionString)
        LoadObjectiveSettings()
        LoadSubjectiveSettings()
        LoadTreatmentSettings()
        LoadPlanSettings()
        SetCurrentVisit(CInt(args(1)), CInt(args(2)), CInt(args(3)))
        ' The screen fills the window, as it does in the program's workspace.
        Dim frmScreen As Form = CreateScreen(args(0), If(args.Length > 4, CInt(args(4)), 0))
        frmScreen.StartPosition = FormStartPosition.Manual
        AddHandler frmScreen.Load, Sub() frmScreen.Bounds = Screen.PrimaryScreen.WorkingArea
        Application.Run(frmScreen)
    End Sub

    Public Sub OpenConnections(ByVal sConnectionString As String)
        gDBConnection1 = New SqlConnection(sConnectionString)
        gDBConnection2 = New SqlConnection(sConnectionString)
        gDBConnection3 = New SqlConnection(sConnectionString)
        gDBConnection1.Open()
        gDBConnection2.Open()
        gDBConnection3.Open()
    End Sub

    ''' <summary>
    ''' Makes the patient, case and visit current and reads the patient's name and the visit date.
    ''' </summary>
    Public Sub SetCurrentVisit(ByVal nPatientId As Integer, ByVal nCaseId As Integer, ByVal nVisitId As Integer)
        gnCurrentPatientId = nPatientId
        gnCurrentCaseId = nCaseId
        gnCurrentVisitId = nVisitId
        Dim cmd As New SqlCommand("select first_name, last_name, title, sex from patients where patient_id = @patient_id", gDBConnection1)
        cmd.Parameters.AddWithValue("@patient_id", nPatientId)
        Using dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                gCurrentPatientFirstName = sNullToEmpty(dr("first_name"))
                gCurrentPatientLastName = sNullToEmpty(dr("last_name"))
                gCurrentPatientTitle = sNullToEmpty(dr("title"))
                gCurrentPatientSex = sNullToEmpty(dr("sex"))
                If gCurrentPatientSex = "M" Then gCurrentPatientSex = "Male"
                If gCurrentPatientSex = "F" Then gCurrentPatientSex = "Female"
                gnCurrentPatientName = gCurrentPatientFirstName & " " & gCurrentPatientLastName
            End If
        End Using
        cmd = New SqlCommand("select visit_date from visits where visit_id = @visit_id", gDBConnection1)
        cmd.Parameters.AddWithValue("@visit_id", nVisitId)
        gCurrentVisitDate = dtNullToEmpty(cmd.ExecuteScalar())
    End Sub

    ''' <summary>
    ''' Creates the screen class of this program with the given name; a screen id other than 0
    ''' becomes its ZScreenId.
    ''' </summary>
    Public Function CreateScreen(ByVal sName As String, Optional ByVal nScreenId As Integer = 0) As Form
        If String.Equals(sName, "SOAP", StringComparison.OrdinalIgnoreCase) Then Return New SOAP(gnCurrentVisitId)
        Dim oType As Type = GetType(Program).Assembly.GetTypes().FirstOrDefault(
            Function(t) String.Equals(t.Name, sName, StringComparison.OrdinalIgnoreCase) AndAlso GetType(Form).IsAssignableFrom(t))
        If oType Is Nothing Then Throw New ArgumentException("No screen named " & sName)
        Dim f As Form = DirectCast(Activator.CreateInstance(oType), Form)
        If nScreenId <> 0 Then DirectCast(f, swfrmBase.swfrmBase).ZScreenId = nScreenId
        Return f
    End Function

End Module
