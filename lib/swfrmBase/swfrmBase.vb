Imports System.Data.SqlClient
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmBase

    ''' <summary>
    ''' The data cycle of every screen. On load the row of ZTableName for the screen's key (its ZIsKey
    ''' controls, else the current visit) is read into myDataset and shown in each control by its
    ''' ZColumnName, then LoadComplete runs. Save runs ValidateForm, SaveBegin, writes the row (insert
    ''' when new, update otherwise) unless bManualSave or ZTableName is "XXX", then SaveComplete.
    ''' </summary>
    Public Class swfrmBase
        Inherits Form

        Public Const NO_TABLE As String = "XXX"

        Public myDataset As New DataSet("swfrmBase")
        Public Property ZTableName As String
        Public Property ZScreenId As Integer
        Public Property ShowDetails As swglobals.AdditionalDetailsType
        Public Property ColorCheckedControls As Boolean
        Public bManualSave As Boolean
        Public bNew As Boolean
        Public bDontSaveChanges As Boolean

        Private ErrorMessages As New List(Of String)

        ''' <summary>
        ''' The screens are laid out for the program's 11.25 pt font; they scale from it.
        ''' </summary>
        Public Sub New()
            Me.Font = New Font("Microsoft Sans Serif", 11.25F)
        End Sub

#Region " Overridables"
        Public Overridable Function LoadComplete(ByVal bnew As Boolean) As Boolean
            Return True
        End Function

        Public Overridable Function ValidateForm() As Boolean
            Return True
        End Function

        Public Overridable Function SaveBegin() As Boolean
            Return True
        End Function

        Public Overridable Function SaveComplete() As Boolean
            Return True
        End Function

        Public Overridable Function GetNewKey() As Boolean
            Return True
        End Function

        Public Overridable Function EraseFormData() As Boolean
            Return True
        End Function

        Public Overridable Function FormReset() As Boolean
            Return True
        End Function

        Public Overridable Function ScreenHasDataCustom() As Boolean
            Return False
        End Function
#End Region

        Public Sub AddErrorMessage(ByVal sMessage As String)
            ErrorMessages.Add(sMessage)
        End Sub

        ''' <summary>
        ''' The screen's row is read and shown before its own Load handlers run (they may read and change
        ''' it); LoadComplete follows them.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            ReadScreen()
            MyBase.OnLoad(e)
            CompleteLoad()
        End Sub

        ''' <summary>
        ''' Mono lays a tab control's pages out only once it has a handle, taking the tab strip off them
        ''' then, and scaling resizes the pages before it scales their controls: either would move the
        ''' pages' anchored controls off their places. So the pages first follow their tab control as it
        ''' stands; then the tab controls get their handles (reading Handle makes one), and the screen is
        ''' scaled, with the pages' layout held, after which they anchor their controls where they are.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            TabPages(Me).ForEach(Sub(p) p.Bounds = p.Parent.DisplayRectangle)
            HoldTabPages(Sub() TabPages(Me).ForEach(Sub(p) p.Parent.Handle.ToString()))
        End Sub

        Protected Overrides Sub ScaleCore(ByVal dx As Single, ByVal dy As Single)
            HoldTabPages(Sub() MyBase.ScaleCore(dx, dy))
        End Sub

        Private Sub HoldTabPages(ByVal oLayOut As Action)
            Dim aPages As List(Of Control) = TabPages(Me)
            aPages.ForEach(Sub(p) p.SuspendLayout())
            oLayOut()
            aPages.ForEach(Sub(p) p.ResumeLayout(False))
        End Sub

        Private Shared Function TabPages(ByVal oParent As Control) As List(Of Control)
            Dim aPages As New List(Of Control)
            For Each oChild As Control In oParent.Controls
                If TypeOf oChild Is TabPage Then aPages.Add(oChild)
                aPages.AddRange(TabPages(oChild))
            Next
            Return aPages
        End Function

        Private ReadOnly Property HasTable As Boolean
            Get
                Return Not String.IsNullOrEmpty(ZTableName) AndAlso ZTableName <> NO_TABLE
            End Get
        End Property

        ''' <summary>
        ''' Reads the screen's row and shows it.
        ''' </summary>
        Private Sub ReadScreen()
            bNew = True
            If HasTable Then
                Dim oTable As DataTable = myDataset.Tables(ZTableName)
                If oTable Is Nothing Then oTable = myDataset.Tables.Add(ZTableName)
                oTable.Clear()
                Dim cmd As New SqlCommand("", gDBConnection1)
                Dim sWhere As String = KeyWhere(cmd, Nothing)
                cmd.CommandText = "select * from " & ZTableName & " where " & If(sWhere = "", "1 = 0", sWhere)
                Dim oAdapter As New SqlDataAdapter(cmd)
                oAdapter.Fill(myDataset, ZTableName)
                If oTable.Rows.Count > 0 Then
                    bNew = False
                Else
                    NewRow(oTable)
                End If
                ShowRow(oTable.Rows(0))
            End If
        End Sub

        Private Sub CompleteLoad()
            If ColorCheckedControls Then ColorControls(Me)
            LoadComplete(bNew)
        End Sub

        ''' <summary>
        ''' Runs the save path. Returns False when validation stops it.
        ''' </summary>
        Public Function Save() As Boolean
            ErrorMessages.Clear()
            If Not ValidateForm() OrElse ErrorMessages.Count > 0 Then
                MessageBox.Show(String.Join(Environment.NewLine, ErrorMessages.ToArray()), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            If HasTable Then ReadControls(myDataset.Tables(ZTableName).Rows(0))
            If Not SaveBegin() Then Return False
            If Not bManualSave AndAlso HasTable Then WriteRow()
            SaveComplete()
            Return True
        End Function

        ''' <summary>
        ''' Clears every bound control, then the screen's own data.
        ''' </summary>
        Public Sub EraseScreen()
            For Each oControl As IDataControl In DataControls(Me)
                If Not oControl.ZIsKey Then oControl.SetDatabaseValue(DBNull.Value)
            Next
            EraseFormData()
        End Sub

        ''' <summary>
        ''' Shows the stored row again, dropping unsaved changes.
        ''' </summary>
        Public Sub ResetScreen()
            If HasTable Then
                Dim oTable As DataTable = myDataset.Tables(ZTableName)
                oTable.RejectChanges()
                If oTable.Rows.Count = 0 Then NewRow(oTable)
                ShowRow(oTable.Rows(0))
            End If
            FormReset()
        End Sub

#Region " Row and controls"
        Private Function DataControls(ByVal oParent As Control) As List(Of IDataControl)
            Dim oList As New List(Of IDataControl)
            For Each oChild As Control In oParent.Controls
                Dim oData = TryCast(oChild, IDataControl)
                If oData IsNot Nothing AndAlso Not String.IsNullOrEmpty(oData.ZColumnName) AndAlso
                   (String.IsNullOrEmpty(oData.ZTableName) OrElse String.Equals(oData.ZTableName, ZTableName, StringComparison.OrdinalIgnoreCase)) Then
                    oList.Add(oData)
                End If
                oList.AddRange(DataControls(oChild))
            Next
            Return oList
        End Function

        ''' <summary>
        ''' The where clause for the screen's key: its key controls, else the current visit. Values are
        ''' taken from oRow when given, else from the key controls; an empty key gives "".
        ''' </summary>
        Private Function KeyWhere(ByVal cmd As SqlCommand, ByVal oRow As DataRow) As String
            Dim aParts As New List(Of String)
            For Each oControl As IDataControl In DataControls(Me)
                If oControl.ZIsKey Then
                    Dim oValue = If(oRow Is Nothing, oControl.GetDatabaseValue(), oRow(oControl.ZColumnName))
                    If IsDBNull(oValue) OrElse oValue Is Nothing Then Return ""
                    aParts.Add(oControl.ZColumnName & " = @key" & aParts.Count)
                    cmd.Parameters.AddWithValue("@key" & (aParts.Count - 1), oValue)
                End If
            Next
            If aParts.Count = 0 Then
                aParts.Add("visit_id = @key0")
                cmd.Parameters.AddWithValue("@key0", gnCurrentVisitId)
            End If
            Return String.Join(" and ", aParts.ToArray())
        End Function

        Private Sub NewRow(ByVal oTable As DataTable)
            Dim oRow As DataRow = oTable.NewRow()
            SetIfColumn(oRow, "visit_id", gnCurrentVisitId)
            SetIfColumn(oRow, "patient_id", gnCurrentPatientId)
            SetIfColumn(oRow, "case_id", gnCurrentCaseId)
            oTable.Rows.Add(oRow)
        End Sub

        Private Shared Sub SetIfColumn(ByVal oRow As DataRow, ByVal sColumn As String, ByVal nValue As Integer)
            If oRow.Table.Columns.Contains(sColumn) Then oRow(sColumn) = nValue
        End Sub

        Private Sub ShowRow(ByVal oRow As DataRow)
            For Each oControl As IDataControl In DataControls(Me)
                If oRow.Table.Columns.Contains(oControl.ZColumnName) Then
                    oControl.SetDatabaseValue(oRow(oControl.ZColumnName))
                End If
            Next
        End Sub

        Private Sub ReadControls(ByVal oRow As DataRow)
            Me.BindingContext(myDataset, ZTableName).EndCurrentEdit()
            Dim oValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each oControl As IDataControl In DataControls(Me)
                If oRow.Table.Columns.Contains(oControl.ZColumnName) Then
                    Dim oValue = oControl.GetDatabaseValue()
                    If Not oValues.ContainsKey(oControl.ZColumnName) Then oValues(oControl.ZColumnName) = DBNull.Value
                    If oValue IsNot Nothing AndAlso IsDBNull(oValues(oControl.ZColumnName)) Then oValues(oControl.ZColumnName) = oValue
                End If
            Next
            For Each sColumn As String In oValues.Keys
                If Not Object.Equals(oRow(sColumn), oValues(sColumn)) Then oRow(sColumn) = oValues(sColumn)
            Next
        End Sub

        ''' <summary>
        ''' Inserts the row when it is new, else updates its changed columns.
        ''' </summary>
        Private Sub WriteRow()
            Me.BindingContext(myDataset, ZTableName).EndCurrentEdit()
            Dim oRow As DataRow = myDataset.Tables(ZTableName).Rows(0)
            Dim cmd As New SqlCommand("", gDBConnection1)
            If bNew Then
                If KeyWhere(New SqlCommand(), oRow) = "" Then GetNewKey()
                Me.BindingContext(myDataset, ZTableName).EndCurrentEdit()
                Dim aColumns As New List(Of String)
                For Each oColumn As DataColumn In oRow.Table.Columns
                    If Not IsDBNull(oRow(oColumn)) Then
                        aColumns.Add(oColumn.ColumnName)
                        cmd.Parameters.AddWithValue("@p" & (aColumns.Count - 1), oRow(oColumn))
                    End If
                Next
                Dim aNames = aColumns.Select(Function(s, i) "@p" & i).ToArray()
                cmd.CommandText = "insert into " & ZTableName & " (" & String.Join(", ", aColumns.ToArray()) & ") values (" & String.Join(", ", aNames) & ")"
            Else
                If oRow.RowState = DataRowState.Unchanged Then Exit Sub
                Dim aSets As New List(Of String)
                For Each oColumn As DataColumn In oRow.Table.Columns
                    If Not Object.Equals(oRow(oColumn, DataRowVersion.Original), oRow(oColumn, DataRowVersion.Current)) Then
                        aSets.Add(oColumn.ColumnName & " = @p" & aSets.Count)
                        cmd.Parameters.AddWithValue("@p" & (aSets.Count - 1), oRow(oColumn))
                    End If
                Next
                If aSets.Count = 0 Then Exit Sub
                cmd.CommandText = "update " & ZTableName & " set " & String.Join(", ", aSets.ToArray()) & " where " & KeyWhere(cmd, oRow)
            End If
            cmd.ExecuteNonQuery()
            oRow.AcceptChanges()
            bNew = False
        End Sub

        ''' <summary>
        ''' Gives every check box and radio button the colour it takes when checked: its own
        ''' ZCheckedColor, else the program's check colour.
        ''' </summary>
        Private Sub ColorControls(ByVal oParent As Control)
            For Each oChild As Control In oParent.Controls
                If TypeOf oChild Is swCheckBox Then
                    Dim cb = DirectCast(oChild, swCheckBox)
                    cb.ChangeColorWhenChecked = If(cb.ZCheckedColor > 0, cb.ZCheckedColor, CheckedColors.ChiroWriteCheck)
                    If cb.Checked Then cb.BackColor = Helpers.BackColorFor(cb.ChangeColorWhenChecked)
                ElseIf TypeOf oChild Is swRadioButton Then
                    Dim rb = DirectCast(oChild, swRadioButton)
                    rb.ChangeColorWhenChecked = If(rb.ZCheckedColor > 0, rb.ZCheckedColor, CheckedColors.ChiroWriteCheck)
                    If rb.Checked Then rb.BackColor = Helpers.BackColorFor(rb.ChangeColorWhenChecked)
                End If
                ColorControls(oChild)
            Next
        End Sub
#End Region

    End Class

End Namespace
