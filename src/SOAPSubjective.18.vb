' Code-behind for a subjective SOAP form that extends the standard workflow form and fills in its
' LoadComplete, SaveBegin, SaveComplete and FormReset hooks. For an existing record, loading
' copies the onset and nc_last columns of the bound current row into checkable date pickers. It
' also reads pain levels from phys_exam_additional_details into each detail button, and saving
' writes the pickers back and upserts those pain levels. For a new record, saving goes through
' UpdateSubjective and PerformAudits instead. After a save, a background thread can generate a
' report part for the current visit and patient, serialized through gReportLock.
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmBase
Imports Melralin.Solutions.swdbhelper
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.reportengine
Imports swAdditionalDetails

Partial Public Class SOAPSubjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard
#Region "Local Variables"
    ''' <summary>
    ''' Chooses between the new-record path and the existing-record path in LoadComplete, SaveBegin
    ''' and FormReset.
    ''' </summary>
    Private NewSubjective As Boolean
#End Region

#Region " Windows Form Designer generated code "

#End Region


    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        If Not NewSubjective Then

            LoadDetails(Me)

            ' The tab control and both pages get the form's binding context so their bound
            ' controls follow the same current row that the reads below use.
            TabControl1.BindingContext = MyBase.BindingContext
            Me.tpSubjective.BindingContext = MyBase.BindingContext
            Me.tpNewCondition.BindingContext = MyBase.BindingContext

            ' A picker is checked and filled only when the column holds a real date; DBNull or a
            ' non-date value leaves the picker as the designer set it.
            If Not MyBase.BindingContext(myDataSet, Me.ZTableName).Current("onset") Is DBNull.Value Then
                If IsDate(MyBase.BindingContext(myDataSet, Me.ZTableName).Current("onset")) Then
                    dtpOnset.Checked = True
                    dtpOnset.Value = Convert.ToDateTime(MyBase.BindingContext(myDataSet, Me.ZTableName).Current("onset"))
                End If
            End If

            If Not MyBase.BindingContext(myDataSet, Me.ZTableName).Current("nc_last") Is DBNull.Value Then
                If IsDate(MyBase.BindingContext(myDataSet, Me.ZTableName).Current("nc_last")) Then
                    dtpNcLast.Checked = True
                    dtpNcLast.Value = Convert.ToDateTime(MyBase.BindingContext(myDataSet, Me.ZTableName).Current("nc_last"))
                End If
            End If

        Else
            ' When changes are not to be saved, the second new-condition tab is removed and the
            ' copy button is hidden.
            If MyBase.bDontSaveChanges Then
                TabControl1.Controls.Remove(tpNewCondition2)
                pbCopyComplaints.Visible = False
            End If
        End If

        bFormLoaded = True

        Return True
    End Function

    Public Overrides Function SaveBegin() As Boolean
        ' The audit list is emptied at the start of each save so entries from an earlier save are
        ' not carried over.
        CompaintsAudit.Clear()
        If NewSubjective Then
            UpdateSubjective()
            PerformAudits()
        Else
            ' The picker value is stored only when the picker is checked and its value is neither
            ' DateTime.MinValue nor the fixed sentinel date; for example, an unchecked picker
            ' writes DBNull whatever date it shows.
            If ((dtpOnset.Value <> CDate(System.DateTime.MinValue)) _
            And (dtpOnset.Value <> CDate("1/1/1800"))) _
            And dtpOnset.Checked Then
                MyBase.BindingContext(myDataSet, Me.ZTableName).Current("onset") = dtpOnset.Value
            Else
                MyBase.BindingContext(myDataSet, Me.ZTableName).Current("onset") = DBNull.Value
            End If

            If ((dtpNcLast.Value <> CDate(System.DateTime.MinValue)) _
                And (dtpNcLast.Value <> CDate("1/1/1800"))) _
                And dtpNcLast.Checked Then
                MyBase.BindingContext(myDataSet, Me.ZTableName).Current("nc_last") = dtpNcLast.Value
            Else
                MyBase.BindingContext(myDataSet, Me.ZTableName).Current("nc_last") = DBNull.Value
            End If

            ' Runs after the date columns are set; pain levels go straight to the database rather
            ' than through the data set.
            UpdateDetails(Me)
        End If
        Return True
    End Function

    Public Overrides Function SaveComplete() As Boolean
        'call the report event
        If gRunningQuixote Then
            If gEnableSOAPAutoGenForQuixote Then
                ' The globals are copied into locals so the thread's lambda uses the ids of this
                ' save even if the current visit changes before the thread runs.
                Dim nVisitId As Integer = gnCurrentVisitId
                Dim nPatientId As Integer = gnCurrentPatientId
                Dim th As New System.Threading.Thread(Sub() ReportThreadStart(nVisitId, nPatientId))
                th.Name = "Subjective"
                ' A background thread does not keep the process alive at exit, and SaveComplete
                ' returns without waiting for the report.
                th.IsBackground = True
                th.Start()
            End If
        End If
        Return True
    End Function

    Private Sub ReportThreadStart(ByVal nVisitId As Integer, ByVal nPatientId As Integer)
        Dim save_report As New generateReport
        ' gReportLock lets only one report part be saved at a time. The visit and patient ids
        ' are the ones of the save that started this thread.
        SyncLock (gReportLock)
            save_report.SaveReportPart(nVisitId, nPatientId, 8, 1, -1)
        End SyncLock
    End Sub

    Public Overrides Function FormReset() As Boolean
        If NewSubjective Then
            LoadNewSubjective()
        End If
        Return True
    End Function

    ''' <summary>
    ''' Walks the control tree depth first, recursing into tab pages, panels, tab controls and group
    ''' boxes. For each detail button bound to a radio button column, it reads at most one
    ''' pain_level row keyed by visit, table and column name.
    ''' </summary>
    Private Sub LoadDetails(ByVal cntrl As Control)
        For Each cControl As Control In cntrl.Controls

            If TypeOf cControl Is TabPage Then
                LoadDetails(CType(cControl, TabPage))
            ElseIf TypeOf cControl Is Panel Then
                LoadDetails(CType(cControl, Panel))
            ElseIf TypeOf cControl Is TabControl Then
                LoadDetails(CType(cControl, TabControl))
            ElseIf TypeOf cControl Is swGroupBox Then
                LoadDetails(CType(cControl, swGroupBox))
            End If

            If TypeOf cControl Is swButtonDetails Then
                Dim cName As String = Nothing
                Dim cButtonDetails As swButtonDetails = cControl
                If TypeOf cButtonDetails.ZColumnControl Is swRadioButton Then
                    cName = CType(cButtonDetails.ZColumnControl, swRadioButton).ZColumnName
                End If

                If cName <> Nothing And cName <> "" Then

                    Dim cSQL As String = "select pain_level from phys_exam_additional_details where visit_id = @visit_id and table_name = @table_name and column_name = @column_name"

                    Dim rar As SqlClient.SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, cSQL, _
                        New SqlClient.SqlParameter("@visit_id", gnCurrentVisitId.ToString), _
                        New SqlClient.SqlParameter("@table_name", Me.ZTableName), _
                        New SqlClient.SqlParameter("@column_name", cName))

                    ' With no matching row, the button's PainScale is left unchanged.
                    If rar.Read Then
                        cButtonDetails.PainScale = rar(0).ToString
                    End If

                    rar.Close()
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mirrors LoadDetails over the same control tree, writing each button's pain level back under
    ''' the same visit, table and column key.
    ''' </summary>
    Private Sub UpdateDetails(ByVal cntrl As Control)
        For Each cControl As Control In cntrl.Controls

            If TypeOf cControl Is TabPage Then
                UpdateDetails(CType(cControl, TabPage))
            ElseIf TypeOf cControl Is Panel Then
                UpdateDetails(CType(cControl, Panel))
            ElseIf TypeOf cControl Is TabControl Then
                UpdateDetails(CType(cControl, TabControl))
            ElseIf TypeOf cControl Is swGroupBox Then
                UpdateDetails(CType(cControl, swGroupBox))
            End If

            If TypeOf cControl Is swButtonDetails Then
                Dim cButtonDetails As swButtonDetails = cControl

                ' Buttons with an empty pain scale are skipped, so any row already stored for them
                ' is not changed.
                If cButtonDetails.PainScale <> Nothing And cButtonDetails.PainScale <> "" Then

                    Dim cName As String = Nothing
                    If TypeOf cButtonDetails.ZColumnControl Is swRadioButton Then
                        cName = CType(cButtonDetails.ZColumnControl, swRadioButton).ZColumnName
                    End If

                    ' The label text is used only when a new row is inserted, with a null label
                    ' sent as an empty string; an existing row keeps its stored label_shown.
                    Dim cField As String = cButtonDetails.ZLabelControl.Text

                    If cName <> Nothing And cName <> "" Then

                        ' Inserts when no row matches the visit, table and column, and otherwise
                        ' updates only pain_level, so repeated saves change the existing row
                        ' rather than adding another.
                        Dim cSQL As String = "if not exists(select * from phys_exam_additional_details where visit_id = @visit_id and table_name = @table_name and column_name = @column_name) begin "
                        cSQL += " insert into phys_exam_additional_details (visit_id, table_name, column_name, label_shown, pain_level) values (@visit_id, @table_name, @column_name, @label_shown, @pain_level) " _
                             + " end else begin "
                        cSQL += " update phys_exam_additional_details set pain_level = @pain_level where visit_id = @visit_id and table_name = @table_name and column_name = @column_name end"

                        dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, cSQL, _
                            New SqlClient.SqlParameter("@visit_id", gnCurrentVisitId.ToString), _
                            New SqlClient.SqlParameter("@table_name", Me.ZTableName), _
                            New SqlClient.SqlParameter("@column_name", cName), _
                            New SqlClient.SqlParameter("@label_shown", If(cField, "")), _
                            New SqlClient.SqlParameter("@pain_level", cButtonDetails.PainScale))
                    End If
                End If
            End If
        Next
    End Sub

End Class
