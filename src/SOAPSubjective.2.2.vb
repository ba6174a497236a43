' Builds the subjective-notes form for the current patient, case and visit, fitting its layout to
' the screen and choosing between the new and older subjective layouts. The layout choice comes
' first: either the gVersion2Only flag forces the new layout, or a count of the visit's rows in
' patient_complaints decides it. The new layout is then set up and loaded, and the older one has
' two tab pages removed. Last, each details picture box is tied to its matching complaint control.
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.wfhelper
Imports Melralin.Solutions.swInkControls
Imports System.Data.Sql
Imports Melralin.Solutions.wfglobals
Imports System.Drawing.Drawing2D
Imports Melralin.Solutions.swWindowControls
Partial Public Class SOAPSubjective

    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' set the initial height and width
        _Height = Screen.GetBounds(gMdiWindowHandle).Height
        _Width = Screen.GetBounds(gMdiWindowHandle).Width

        ' On a portrait screen, such as 768 wide by 1024 high, pnlOptions2 is placed 256 pixels
        ' below pnlOptions1 and pnlComments moves down 256 pixels.
        If (_Height > _Width) Then
            ' fix rendering issue on smaller screens
            pnlOptions2.Location = New Point(pnlOptions1.Location.X, pnlOptions1.Location.Y + 256)
            pnlComments.Location = New Point(pnlComments.Location.X, pnlComments.Location.Y + 256)
        End If

        ' Add any initialization after the InitializeComponent() call.
        ShowDetails = AdditionalDetailsType.Subjective
        ColorCheckedControls = True

        ' When gVersion2Only is set, the database query is skipped.
        If gVersion2Only Then
            NewSubjective = True
        Else

            ' if the visit already has complaints, this is a new one, otherwise load it like existing
            Dim sQuery As String = "select count(*) from patient_complaints where patient_id = " + gnCurrentPatientId.ToString + _
            " and case_id = " + gnCurrentCaseId.ToString + " and visit_id = " + gnCurrentVisitId.ToString
            Dim rReader As SqlClient.SqlDataReader = [class].dbhelper.dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sQuery)
            Dim nNumPC As Integer
            ' The count query returns one row; if no row is read, the form is treated as having
            ' zero complaints.
            If rReader.Read Then
                nNumPC = intNullToEmpty(rReader.Item(0))
                ' A visit with 3 complaints gets the new layout; one with 0 gets the older layout.
                If nNumPC > 0 Then
                    NewSubjective = True
                Else
                    NewSubjective = False
                End If
            Else
                NewSubjective = False
            End If
            rReader.Close()

        End If
        ' SetupNewSubjective runs before LoadNewSubjective.
        If NewSubjective Then
            Call SetupNewSubjective()
            Call LoadNewSubjective()
        Else
            TabControl1.Controls.Remove(Me.tpNewCondition2)
            TabControl1.Controls.Remove(Me.tpNewSubjective)
        End If


        ' Each Tag holds the complaint control with the same number, so code reading a box's Tag
        ' gets that complaint.
        pbComplaintDetails1.Tag = XpComplaint1
        pbComplaintDetails2.Tag = XpComplaint2
        pbComplaintDetails3.Tag = XpComplaint3
        pbComplaintDetails4.Tag = XpComplaint4
        pbComplaintDetails5.Tag = XpComplaint5
        pbComplaintDetails6.Tag = XpComplaint6
        pbComplaintDetails7.Tag = XpComplaint7
        pbComplaintDetails8.Tag = XpComplaint8
        pbComplaintDetails9.Tag = XpComplaint9
        pbComplaintDetails10.Tag = XpComplaint10

        pbShowDetails1.Tag = XpComplaint1
        pbShowDetails2.Tag = XpComplaint2
        pbShowDetails3.Tag = XpComplaint3
        pbShowDetails4.Tag = XpComplaint4
        pbShowDetails5.Tag = XpComplaint5
        pbShowDetails6.Tag = XpComplaint6
        pbShowDetails7.Tag = XpComplaint7
        pbShowDetails8.Tag = XpComplaint8
        pbShowDetails9.Tag = XpComplaint9
        pbShowDetails10.Tag = XpComplaint10

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only when disposing is True, and the base form is
        ' always disposed afterwards.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
