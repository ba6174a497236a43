' Lets the user pick prior functional items for the current visit from a checkbox tree and keeps
' the picks as a flat list that is saved per visit. The constructor builds the tree (root, levels,
' sub-levels, items) from the functional tables and tags each row with a NodeData carrying its own
' and its ancestors' ids. LoadComplete then checks the items already stored for the visit and
' copies them into the selected-items grid. Checking or clicking a tree node cascades to its
' descendants, and once loading is done each item added to or removed from the selected grid
' queues an audit entry. On save, SaveBegin rewrites the visit's rows from the selected grid, and
' SaveComplete writes the queued audits only when the saved id list differs from the previous one.
Imports C1.Win.C1FlexGrid
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swDBHelper
Imports Melralin.Solutions.swWindowControls.swTextBox
Imports Melralin.Solutions.swWindowControls.swComboBox

Public Class FunctionPrior
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Only read in PopulateTree, where a row whose NodeData it contains is expanded.
    ''' </summary>
    Dim aCollapsedRows As New ArrayList
    ''' <summary>
    ''' Stays False until PopulateSelectedItems has run, so the checks made while restoring stored
    ''' items queue no audit entries.
    ''' </summary>
    Dim bLoadComplete As Boolean
    ''' <summary>
    ''' Semicolon-joined item ids as loaded or last saved, e.g. "12;7;". PerformAudit compares it
    ''' with Plan_Audit as a string, so the same ids in a different order count as different.
    ''' </summary>
    Dim Prev_Audit As String
    ''' <summary>
    ''' Built by SaveSelections in selected-grid row order, in the same "id;" form as Prev_Audit.
    ''' </summary>
    Dim Plan_Audit As String
    ''' <summary>
    ''' Queue of StructAudits entries filled by AddFunctionalLimit and RemoveFunctionalLimit and
    ''' emptied after each SaveComplete.
    ''' </summary>
    Dim aPlanAudit As New ArrayList
    Dim bSaveOk As Boolean
    Dim cs As CellStyle
    Dim cs2 As CellStyle
    Dim cs3 As CellStyle
    ''' <summary>
    ''' One pending audit entry. Column holds the action label, and the side that changed holds "id
    ''' - description" while the other side is empty.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ShowDetails = AdditionalDetailsType.None
        aPlanAudit.Clear()
        Dim nd As Melralin.Solutions.globals.swglobals.NodeData
        ' The tree is built once here, before LoadComplete restores the visit's selections into
        ' it. nd only decides which row becomes current.
        PopulateTree(nd)

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        'Called from LoadScreen
        PopulateSelectedItems()
        ' Set only after PopulateSelectedItems has run, so the restored items are not audited as
        ' user additions.
        bLoadComplete = True
    End Function

    Public Overrides Function SaveBegin() As Boolean
        'Called from SaveData
        SaveBegin = True
        SaveSelections()
        ' Reports the outcome of SaveSelections: False when building or running the batch threw.
        SaveBegin = bSaveOk
    End Function
    Public Overrides Function SaveComplete() As Boolean
        'Called from SaveData
        SaveComplete = True
        PerformAudit()
        aPlanAudit.Clear()
        ' Taking the just-saved list means a later save with no further change writes no audit.
        Prev_Audit = Plan_Audit
    End Function
    Public Overrides Function ScreenHasDataCustom() As Boolean
        'called from NoteHasData
        For Each rw As Row In fgSelectedItems.Rows
            ' Row 0 is the header, so any row beyond it means at least one item is selected.
            If rw.Index > 0 Then Return True
        Next
        Return False
    End Function

    Private Sub PopulateTree(ByVal SelectedNodeData As swglobals.NodeData)
        'populate the tree view - call on load
        Dim n As Node
        ' Removes every row after the header before the grid is reset to a single column holding
        ' the tree.
        fgFunctionalPrior.Rows.RemoveRange(1, fgFunctionalPrior.Rows.Count - 1)
        fgFunctionalPrior.Cols.Fixed = 0
        fgFunctionalPrior.Cols.Count = 1
        fgFunctionalPrior.Rows.Count = 1
        fgFunctionalPrior.ExtendLastCol = True
        fgFunctionalPrior.Styles.Normal.TextAlign = TextAlignEnum.LeftCenter
        fgFunctionalPrior.Styles.Normal.Border.Style = BorderStyleEnum.None
        fgFunctionalPrior.DrawMode = DrawModeEnum.OwnerDraw

        ' Node styles the root. HeaderNode styles every level, sub-level and item row as built.
        ' AddFunctionalLimit switches selected item rows to DetailNode, and RemoveFunctionalLimit
        ' switches them back to HeaderNode.
        cs = fgFunctionalPrior.Styles.Add("Node")
        cs.Font = New System.Drawing.Font(Me.Font, FontStyle.Bold Or FontStyle.Italic)
        cs.ForeColor = Color.Black

        cs2 = fgFunctionalPrior.Styles.Add("DetailNode")
        cs2.Font = New System.Drawing.Font(Me.Font, FontStyle.Bold)
        cs2.ForeColor = Color.DarkGreen

        cs3 = fgFunctionalPrior.Styles.Add("HeaderNode")
        cs3.Font = New System.Drawing.Font(Me.Font, FontStyle.Bold)
        cs3.ForeColor = Color.Black

        fgFunctionalPrior.Tree.Column = 0
        fgFunctionalPrior.Tree.Style = TreeStyleFlags.CompleteLeaf
        fgFunctionalPrior.Tree.LineColor = Color.DarkBlue
        ' The root row is tree level 0. Levels, sub-levels and items below it are levels 1, 2 and
        ' 3.
        fgFunctionalPrior.AddItem("Prior Functional Levels")
        fgFunctionalPrior.SetCellCheck(fgFunctionalPrior.Rows.Count - 1, 0, CheckEnum.Unchecked)

        fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).IsNode = True

        fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Style = fgFunctionalPrior.Styles("Node")
        n = fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Node
        n.Level = 0

        Dim drLevel As SqlClient.SqlDataReader
        Dim drSubLevel As SqlClient.SqlDataReader
        Dim drItem As SqlClient.SqlDataReader
        Dim sSql As String
        Dim sItemDesc As String
        Dim nItemid As Integer
        Dim sLevelDesc As String
        Dim nLevelId As Integer
        Dim sSubLevelDesc As String
        Dim nSubLevelId As Integer
        Dim nparent1 As Node
        Dim nChild As Node
        Dim ndLevel As swglobals.NodeData
        Dim ndSubLevel As swglobals.NodeData
        Dim ndItemLevel As swglobals.NodeData
        'lets get the groups and subgroups
        sSql = "select description, functional_level_id, sequence_no " & _
                " from functional_levels " & _
                " where (status='Active' or status is null) " & _
                " order by sequence_no "
        ' The three readers are nested and stay open together, so each depth runs on its own
        ' connection. Each query reads only rows that are active or have no status, ordered by
        ' sequence_no.
        drLevel = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
        Do While drLevel.Read
            ndLevel = New swglobals.NodeData
            nLevelId = intNullToEmpty(drLevel("functional_level_id"))
            sLevelDesc = sNullToEmpty(drLevel("description"))
            fgFunctionalPrior.AddItem(sNullToEmpty(drLevel("description")))
            fgFunctionalPrior.SetCellCheck(fgFunctionalPrior.Rows.Count - 1, 0, CheckEnum.Unchecked)

            fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).IsNode = True
            fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Style = fgFunctionalPrior.Styles("HeaderNode")
            nparent1 = fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Node
            nparent1.Level = 1
            ' Each row's NodeData repeats its ancestors' ids so any row can be matched on LevelId,
            ' SubLevelId and ItemLevelId together. A level row sets only the level fields, and a
            ' sub-level row leaves the item fields unset.
            ndLevel.LevelId = nLevelId
            ndLevel.LevelDesc = sLevelDesc
            ndLevel.SeqNo = intNullToEmpty(drLevel("sequence_no"))
            fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).UserData = ndLevel

            sSql = "select description, functional_sub_level_id, sequence_no "
            sSql &= " from functional_sub_levels "
            ' The filter is built by concatenating the integer level id into the SQL text.
            sSql &= " where (status='Active' or status is null) and functional_level_id=" & nLevelId.ToString & " "
            sSql &= " order by sequence_no "
            drSubLevel = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sSql)
            Do While drSubLevel.Read
                ndSubLevel = New swglobals.NodeData
                nSubLevelId = intNullToEmpty(drSubLevel("functional_sub_level_id"))
                sSubLevelDesc = sNullToEmpty(drSubLevel("description"))
                fgFunctionalPrior.AddItem(sNullToEmpty(drSubLevel("description")))
                fgFunctionalPrior.SetCellCheck(fgFunctionalPrior.Rows.Count - 1, 0, CheckEnum.Unchecked)
                fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).IsNode = True

                nChild = fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Node
                nChild.Level = 2
                ndSubLevel.LevelId = nLevelId
                ndSubLevel.LevelDesc = sLevelDesc
                ndSubLevel.SubLevelId = nSubLevelId
                ndSubLevel.SubLevelDesc = sSubLevelDesc
                ndSubLevel.SeqNo = intNullToEmpty(drSubLevel("sequence_no"))
                fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).UserData = ndSubLevel
                fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Style = fgFunctionalPrior.Styles("HeaderNode")

                sSql = "select description, functional_item_id, sequence_no "
                sSql &= " from functional_items "
                sSql &= " where (status='Active' or status is null) and functional_level_id=" & nLevelId.ToString & " and functional_sub_level_id= " & nSubLevelId.ToString
                sSql &= " order by sequence_no "
                drItem = dbHelper.ExecuteReader(gDBConnection3, CommandType.Text, sSql)
                Do While drItem.Read
                    ndItemLevel = New swglobals.NodeData
                    nItemid = intNullToEmpty(drItem("functional_item_id"))
                    sItemDesc = sNullToEmpty(drItem("description"))
                    fgFunctionalPrior.AddItem(sNullToEmpty(drItem("description")))
                    fgFunctionalPrior.SetCellCheck(fgFunctionalPrior.Rows.Count - 1, 0, CheckEnum.Unchecked)
                    ' Items are also marked as nodes so they appear in the tree as level-3 leaves.
                    fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).IsNode = True

                    n = fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Node
                    n.Level = 3

                    ndItemLevel.LevelId = nLevelId
                    ndItemLevel.LevelDesc = sLevelDesc
                    ndItemLevel.SubLevelId = nSubLevelId
                    ndItemLevel.SubLevelDesc = sSubLevelDesc
                    ndItemLevel.ItemLevelId = nItemid
                    ndItemLevel.ItemLevelDesc = sItemDesc
                    ndItemLevel.SeqNo = intNullToEmpty(drItem("sequence_no"))
                    fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).UserData = ndItemLevel
                    fgFunctionalPrior.Rows(fgFunctionalPrior.Rows.Count - 1).Style = fgFunctionalPrior.Styles("HeaderNode")
                Loop
                drItem.Close()
                ' Each sub-level, and below each level, starts collapsed once all its children are
                ' added.
                nChild.Collapsed = True
            Loop
            drSubLevel.Close()
            nparent1.Collapsed = True
        Loop
        drLevel.Close()
        For Each r As Row In fgFunctionalPrior.Rows
            If r.Index <= 0 Then Continue For
            ' Rows whose NodeData is listed in aCollapsedRows are expanded again, except the root.
            If aCollapsedRows.Contains(CType(r.UserData, swglobals.NodeData)) Then
                If r.Node.Level > 0 Then
                    r.Node.Collapsed = False
                End If
            End If

            Dim nd As swglobals.NodeData = r.UserData
            ' The row whose three ids all equal SelectedNodeData's becomes the current row.
            If nd.LevelId = SelectedNodeData.LevelId And nd.SubLevelId = SelectedNodeData.SubLevelId And nd.ItemLevelId = SelectedNodeData.ItemLevelId Then
                fgFunctionalPrior.Row = r.Index
            End If
        Next

        SelectedNodeData = Nothing
        ' Runs after the collapse settings above, so its display of the tree comes last.
        fgFunctionalPrior.Tree.Show(3)
    End Sub
    Private Sub PopulateSelectedItems()
        'initialize the selected items grid - call on load
        Dim aTempList As New ArrayList
        Dim ndpf As swglobals.NodeData
        aTempList.Clear()
        fgSelectedItems.Rows.RemoveRange(1, fgSelectedItems.Rows.Count - 1)
        Prev_Audit = ""
        Dim sSql As String
        Dim dr As SqlClient.SqlDataReader
        Dim nd As swglobals.NodeData
        ' The join to functional_items recovers the level and sub-level ids, which
        ' phys_exam_function_prior does not hold.
        sSql = "select b.functional_level_id, b.functional_sub_level_id, a.functional_item_id " & _
                " from phys_exam_function_prior a, functional_items b " & _
                " where a.visit_id= " & gnCurrentVisitId.ToString & " and a.functional_item_id=b.functional_item_id "
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
        Do While dr.Read
            nd = New swglobals.NodeData
            nd.LevelId = intNullToEmpty(dr("functional_level_id"))
            nd.SubLevelId = intNullToEmpty(dr("functional_sub_level_id"))
            nd.ItemLevelId = intNullToEmpty(dr("functional_item_id"))
            aTempList.Add(nd)
            ' The ids are joined in query order, e.g. items 12 then 7 give "12;7;".
            Prev_Audit &= nd.ItemLevelId.ToString & ";"
        Loop
        dr.Close()

        If aTempList.Count > 0 Then
            For Each ndpf In aTempList
                For Each r As Row In fgFunctionalPrior.Rows
                    If r.Index <= 0 Then Continue For
                    nd = r.UserData
                    If nd.LevelId = ndpf.LevelId And nd.SubLevelId = ndpf.SubLevelId And nd.ItemLevelId = ndpf.ItemLevelId Then
                        ' AddFunctionalLimit checks the row and copies it into the selected grid.
                        ' bLoadComplete is still False at this point, so no audit entry is queued.
                        r.Node.Checked = CheckEnum.Checked
                        AddFunctionalLimit(r.Node)
                    Else
                        Continue For
                    End If

                Next
            Next
        End If

    End Sub

    Private Sub SaveSelections()
        'called on save to enter the data into the database
        Dim r As Row
        Dim nd As swglobals.NodeData
        Dim sSql As String
        ' sItem is replaced only when a row's ItemLevelId is above zero.
        Dim sItem As String = "null"
        Dim sBatch As String
        bSaveOk = True
        Try

            'delete the existing selected items
            Plan_Audit = ""
            ' The visit's stored items are replaced as a whole: all are deleted, then one row is
            ' inserted per listed item, in one transaction, so a failed insert keeps the saved rows.
            sSql = "delete from phys_exam_function_prior where visit_id = " & gnCurrentVisitId.ToString
            ' For visit 55 with items 12 and 7, the batch becomes "set xact_abort on; begin tran;
            ' delete … where visit_id = 55; insert … (55,12,1, …); insert … (55,7,1, …); commit
            ' tran", and Plan_Audit becomes "12;7;".
            sBatch = "set xact_abort on; begin tran; " & sSql & "; "

            For Each r In fgSelectedItems.Rows
                If r.Index <= 0 Then Continue For
                nd = r.UserData
                If nd.ItemLevelId > 0 Then sItem = nd.ItemLevelId

                'insert the stuff back.......
                sSql = "insert into phys_exam_function_prior (visit_id, functional_item_id, row_version, create_dt) values (" & _
                        gnCurrentVisitId.ToString & "," & _
                        sItem & ",1, dbo.offsetdate(" & gTimeOffset.ToString() & ")) "
                sBatch = sBatch & sSql & "; "
                Plan_Audit &= sItem.ToString & ";"
            Next
            ' The whole batch goes to the server in one call.
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")
        Catch x As Exception
            ' Any exception marks the save as failed so SaveBegin returns False, and the error is
            ' passed to the global handler.
            bSaveOk = False
            GlobalErrorHandler(x)
        End Try
    End Sub


    Private Sub fgFunctionalPrior_CellChecked(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgFunctionalPrior.CellChecked
        ' A checkbox toggle is handled exactly like a click on the tree.
        fgFunctionalPrior_Click(fgFunctionalPrior, EventArgs.Empty)
    End Sub

    Private Sub fgFunctionalPrior_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgFunctionalPrior.Click
        Dim nRow As Integer
        ' A MouseRow of 0 or less means the header or no row, so nothing changes.
        If fgFunctionalPrior.MouseRow <= 0 Then Exit Sub
        nRow = fgFunctionalPrior.Row

        ' The current row's check state chooses the direction: an unchecked node is added with its
        ' subtree, and any other state removes it.
        If fgFunctionalPrior.Rows(nRow).Node.Checked = C1.Win.C1FlexGrid.CheckEnum.Unchecked Then
            AddFunctionalLimit(fgFunctionalPrior.Rows(nRow).Node)
        Else
            RemoveFunctionalLimit(fgFunctionalPrior.Rows(nRow).Node)
        End If

    End Sub

    ''' <summary>
    ''' Descendants are handled before the node itself, so checking a level checks and lists every
    ''' item beneath it.
    ''' </summary>
    Private Sub AddFunctionalLimit(ByVal node As Node)
        'recursively add and check children

        For Each n As Node In node.Nodes
            AddFunctionalLimit(n)
        Next

        Dim nr As Row
        Dim ndSel As swglobals.NodeData
        Dim nd As swglobals.NodeData

        node.Checked = C1.Win.C1FlexGrid.CheckEnum.Checked
        ' Only level-3 item rows enter the selected grid. Root, level and sub-level rows are just
        ' checked.
        If node.Level < 3 Then Exit Sub

        nd = node.Row.UserData
        For Each r As Row In fgSelectedItems.Rows
            If r.Index <= 0 Then Continue For
            ndSel = r.UserData
            ' An item already in the selected grid is not added, audited or restyled again.
            If nd.LevelId = ndSel.LevelId And nd.SubLevelId = ndSel.SubLevelId And nd.ItemLevelId = ndSel.ItemLevelId Then Exit Sub
        Next

        nr = fgSelectedItems.Rows.Add()
        ' The description comes from the tree's only column. The row gets the tree row's NodeData,
        ' so later matches compare the same ids.
        nr("description") = fgFunctionalPrior.Rows(node.Row.Index)(0).ToString()
        nr.UserData = fgFunctionalPrior.Rows(node.Row.Index).UserData
        If bLoadComplete = True Then
            Dim s As New StructAudits
            ' For item 12 described "Walking", CurrentValue becomes "12 - Walking".
            s.CurrentValue = nd.ItemLevelId.ToString & " - " & nr("description").ToString
            s.OriginalValue = ""
            s.Column = "Add Prior Functional Level"
            aPlanAudit.Add(s)

        End If
        ' The DetailNode style marks the tree item as selected.
        node.Row.Style = cs2
    End Sub

    ''' <summary>
    ''' Mirrors AddFunctionalLimit: descendants are cleared first, and only level-3 rows touch the
    ''' selected grid.
    ''' </summary>
    Private Sub RemoveFunctionalLimit(ByVal node As Node)
        'recursively uncheck and remove children

        For Each n As Node In node.Nodes
            RemoveFunctionalLimit(n)
        Next

        'uncheck the node
        node.Checked = C1.Win.C1FlexGrid.CheckEnum.Unchecked
        If node.Level < 3 Then Exit Sub

        Dim nd As swglobals.NodeData
        Dim ndSel As swglobals.NodeData
        Dim sDesc As String
        nd = node.Row.UserData
        sDesc = Nothing
        For Each r As Row In fgSelectedItems.Rows
            If r.Index <= 0 Then Continue For
            ndSel = r.UserData
            If nd.LevelId = ndSel.LevelId And nd.SubLevelId = ndSel.SubLevelId And nd.ItemLevelId = ndSel.ItemLevelId Then
                sDesc = r("description").ToString
                fgSelectedItems.Rows.Remove(r)
                ' The loop stops at the first match, so at most one row is removed and the rows
                ' are not enumerated after the removal.
                Exit For
            End If
        Next

        ' An audit entry is queued only when a row was actually removed and loading has finished.
        If bLoadComplete = True AndAlso sDesc IsNot Nothing Then
            Dim s As New StructAudits
            s.CurrentValue = ""
            s.OriginalValue = nd.ItemLevelId.ToString & " - " & sDesc
            s.Column = "Remove Prior Functional Level"
            aPlanAudit.Add(s)

        End If
        ' The HeaderNode style marks the tree item as not selected.
        node.Row.Style = cs3
    End Sub

    Private Sub PerformAudit()
        ' Nothing is written unless the saved set differs from the one loaded or last saved.
        ' When it does differ, every queued add and remove entry is written.
        If Prev_Audit = Plan_Audit Then Exit Sub

        Dim ps As StructAudits
        For Each ps In aPlanAudit
            ' Each queued entry is written with the current patient, case and visit ids, the table
            ' name and its action label.
            AuditInsert(Me.ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, ps.OriginalValue, ps.CurrentValue, "phys_exam_function_prior", ps.Column, "M")
        Next
    End Sub

    Private Sub fgSelectedItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgSelectedItems.Click
        Dim nSelected As swglobals.NodeData
        Dim nSelectedSecond As swglobals.NodeData
        If fgSelectedItems.MouseRow <= 0 Then Exit Sub
        ' The clicked row's NodeData is used to find the matching row in the tree.
        nSelected = fgSelectedItems.Rows(fgSelectedItems.MouseRow).UserData
        For Each r As Row In fgFunctionalPrior.Rows
            If r.Index <= 0 Then Continue For
            nSelectedSecond = r.UserData
            If nSelected.LevelId = nSelectedSecond.LevelId And nSelected.SubLevelId = nSelectedSecond.SubLevelId And nSelected.ItemLevelId = nSelectedSecond.ItemLevelId Then
                ' Every matching tree row has its ancestors expanded, is scrolled into view and is
                ' made current.
                ExpandParentNodes(r.Node)
                fgFunctionalPrior.ShowCell(r.Index, 0)
                fgFunctionalPrior.Row = r.Index
            End If
        Next
    End Sub

    Private Sub ExpandParentNodes(ByVal nNode As Node)
        If nNode Is Nothing Then Exit Sub
        ' The recursion reaches the root first, so each ancestor is expanded before its children.
        If Not nNode.Parent Is Nothing Then
            ExpandParentNodes(nNode.Parent)
        End If

        ' Collapsing and then expanding leaves the node expanded, whatever its earlier state.
        nNode.Collapsed = True
        nNode.Collapsed = False
    End Sub
End Class
