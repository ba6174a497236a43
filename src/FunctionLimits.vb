' Lets the user pick functional limitation items for the current visit from a four-level tree (a
' root row, then levels, sub-levels and items) and shows the picks in a second grid before saving
' them. The constructor builds the tree in fgFunctionalLevels. LoadComplete then checks the items
' already stored for the visit and copies them into fgSelectedItems. Checking or unchecking a tree
' node cascades down to its item rows, which are added to or removed from fgSelectedItems and,
' once loading is done, queued in aPlanAudit. SaveBegin rewrites the visit's rows from
' fgSelectedItems, and SaveComplete writes the queued audits only when the saved item list differs
' from the loaded one.
Imports Melralin.Solutions
Imports melralin.solutions.globals
Imports melralin.solutions.swdbhelper
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class FunctionLimits
    Inherits swfrmWfStandard.swfrmWfStandard

#Region "Class Variables"

    ''' <summary>
    ''' After the tree is rebuilt, any row whose NodeData is found in this list gets its node
    ''' expanded.
    ''' </summary>
    Private aCollapsedRows As New ArrayList
    ''' <summary>
    ''' Stays False until PopulateSelectedItems has copied the stored items in, so those load-time
    ''' AddFunctionalLimit calls are not queued as audit entries.
    ''' </summary>
    Private bLoadComplete As Boolean

    ''' <summary>
    ''' Semicolon-joined item ids as loaded or as last saved, e.g. "12;40;". PerformAudit compares
    ''' this with Plan_Audit to decide whether anything changed.
    ''' </summary>
    Private Prev_Audit As String
    Private Plan_Audit As String
    ''' <summary>
    ''' Holds one StructAudits entry per add or remove made after load. It is written out and
    ''' cleared in SaveComplete.
    ''' </summary>
    Private aPlanAudit As New ArrayList
    Private bSaveOk As Boolean

    ''' <summary>
    ''' cs is bold italic for the root row. cs2 (dark green) marks an item that is in
    ''' fgSelectedItems, and cs3 (plain bold) marks one that is not.
    ''' </summary>
    Private cs As CellStyle
    Private cs2 As CellStyle
    Private cs3 As CellStyle

    ''' <summary>
    ''' One queued audit record. Column carries the action label, which is passed to AuditInsert in
    ''' the column-name position.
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

        'Add any initialization after the InitializeComponent() call.
        ShowDetails = 0
        aPlanAudit.Clear()

        ' The tree must exist before LoadComplete runs, because PopulateSelectedItems finds the
        ' stored items by scanning its rows.
        Call PopulateTree()
    End Sub

    ''' <summary>
    ''' The flag is set only after the stored items are in place, so every later add or remove is
    ''' audited.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        Call PopulateSelectedItems()
        bLoadComplete = True
        Return Nothing
    End Function

    ''' <summary>
    ''' SaveBegin reports whether the delete/insert batch ran without an exception.
    ''' </summary>
    Public Overrides Function SaveBegin() As Boolean
        Call SaveSelections()
        Return bSaveOk
    End Function

    ''' <summary>
    ''' PerformAudit must run before Prev_Audit is overwritten, since it compares the old baseline
    ''' with Plan_Audit. Afterwards the next save is measured against what was just saved.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        Call PerformAudit()
        aPlanAudit.Clear()
        Prev_Audit = Plan_Audit
        Return True
    End Function

    ' ** checks custom rules: if needed by screen
    Public Overrides Function ScreenHasDataCustom() As Boolean
        Dim oRow As Row

        ' Row 0 is the header row, so any row with an index above 0 means at least one item is
        ' selected.
        For Each oRow In fgSelectedItems.Rows
            If oRow.Index > 0 Then
                Return True
            End If
        Next

        Return False
    End Function

#Region "Tree"

    ''' <summary>
    ''' Each row's UserData NodeData holds its own id plus its ancestors' ids. Rows in both grids
    ''' are matched by the triple LevelId, SubLevelId and ItemLevelId. The three queries keep only
    ''' Active or null-status rows, ordered by sequence_no.
    ''' </summary>
    Private Sub PopulateTree(Optional ByVal SelectedNodeData As swglobals.NodeData = Nothing)

        ' ** Setup grid
        fgFunctionalLevels.Rows.RemoveRange(1, fgFunctionalLevels.Rows.Count - 1)
        ' Removing every row but row 0 and then setting one column and one row leaves only the
        ' fixed header, so a rebuild does not duplicate nodes.
        fgFunctionalLevels.Cols.Fixed = 0
        fgFunctionalLevels.Cols.Count = 1
        fgFunctionalLevels.Rows.Count = 1
        fgFunctionalLevels.ExtendLastCol = True

        fgFunctionalLevels.Styles.Normal.TextAlign = TextAlignEnum.LeftCenter
        fgFunctionalLevels.Styles.Normal.Border.Style = BorderStyleEnum.None
        fgFunctionalLevels.DrawMode = DrawModeEnum.OwnerDraw

        ' named styles give more control over appearance of tree rows
        cs = fgFunctionalLevels.Styles.Add("Node")
        cs.Font = New Font(Font, FontStyle.Bold Or FontStyle.Italic)
        cs.ForeColor = Color.Black

        cs2 = fgFunctionalLevels.Styles.Add("DetailNode")
        cs2.Font = New Font(Font, FontStyle.Bold)
        cs2.ForeColor = Color.DarkGreen

        cs3 = fgFunctionalLevels.Styles.Add("HeaderNode")
        cs3.Font = New Font(Font, FontStyle.Bold)
        cs3.ForeColor = Color.Black

        ' ** setup tree
        fgFunctionalLevels.Tree.Column = 0
        fgFunctionalLevels.Tree.Style = TreeStyleFlags.SimpleLeaf
        fgFunctionalLevels.Tree.LineColor = Color.DarkBlue

        ' add a root header
        fgFunctionalLevels.AddItem("Functional Limit Levels")
        ' Every row gets a checkbox in column 0, which is the state read by the click handler and
        ' the Add/Remove routines.
        fgFunctionalLevels.SetCellCheck(fgFunctionalLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)

        ' set the style for this row
        Dim r As Row = fgFunctionalLevels.Rows(fgFunctionalLevels.Rows.Count - 1)

        r.IsNode = True
        r.Style = fgFunctionalLevels.Styles("Node")

        ' set the node's level
        Dim n As Node = r.Node
        n.Level = 0

        ' add functional levels
        Dim sSQL As String = "select description, functional_level_id, sequence_no "
        sSQL += " from functional_levels "
        sSQL += " where (status='Active' or status is null) "
        sSQL += " order by sequence_no "

        ' This reader stays open while the nested sub-level and item queries run, so those use
        ' gDBConnection2 and gDBConnection3 instead of sharing one connection.
        Dim rdr As SqlDataReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSQL)
        Dim rdr2 As SqlDataReader
        Dim rdr3 As SqlDataReader

        While rdr.Read()

            Dim levelNodeData As New swglobals.NodeData

            Dim nLevelID As Integer = swglobals.intNullToEmpty(rdr("functional_level_id"))
            Dim sLevelDesc As String = swglobals.sNullToEmpty(rdr("description"))

            fgFunctionalLevels.AddItem(swglobals.sNullToEmpty(rdr("description")))
            fgFunctionalLevels.SetCellCheck(fgFunctionalLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)
            r = fgFunctionalLevels.Rows(fgFunctionalLevels.Rows.Count - 1)

            r.IsNode = True
            r.Style = fgFunctionalLevels.Styles("HeaderNode")
            n = r.Node
            n.Level = 1
            levelNodeData.LevelId = nLevelID
            levelNodeData.LevelDesc = sLevelDesc
            levelNodeData.SeqNo = swglobals.intNullToEmpty(rdr("sequence_no"))
            r.UserData = levelNodeData
            '   detail rows
            sSQL = "select description, functional_sub_level_id, sequence_no "
            sSQL += " from functional_sub_levels "
            sSQL += " where (status='Active' or status is null) and functional_level_id=" & nLevelID.ToString & " "
            sSQL += " order by sequence_no "

            rdr2 = dbHelper.ExecuteReader(swglobals.gDBConnection2, CommandType.Text, sSQL)
            While rdr2.Read()
                Dim nodeDataSubLevel As New swglobals.NodeData

                Dim nLevelSubId As Integer = swglobals.intNullToEmpty(rdr2("functional_sub_level_id"))
                Dim sLevelSubDesc As String = swglobals.sNullToEmpty(rdr2("description"))

                fgFunctionalLevels.AddItem(swglobals.sNullToEmpty(rdr2("description")))
                fgFunctionalLevels.SetCellCheck(fgFunctionalLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)
                r = fgFunctionalLevels.Rows(fgFunctionalLevels.Rows.Count - 1)
                r.IsNode = True
                Dim n2 As Node = r.Node
                n2.Level = 2
                ' Sub-level rows repeat the parent level's id and description, so the triple match
                ' works at every depth.
                nodeDataSubLevel.LevelId = nLevelID
                nodeDataSubLevel.LevelDesc = sLevelDesc
                nodeDataSubLevel.SubLevelId = nLevelSubId
                nodeDataSubLevel.SubLevelDesc = sLevelSubDesc
                nodeDataSubLevel.SeqNo = swglobals.intNullToEmpty(rdr2("sequence_no"))
                r.UserData = nodeDataSubLevel

                r.Style = fgFunctionalLevels.Styles("HeaderNode")

                ' detail rows
                sSQL = "select description, functional_item_id, sequence_no "
                sSQL += " from functional_items "
                sSQL += " where (status='Active' or status is null) and functional_level_id=" & nLevelID.ToString & " and functional_sub_level_id= " & nLevelSubId.ToString
                sSQL += " order by sequence_no "

                rdr3 = dbHelper.ExecuteReader(swglobals.gDBConnection3, CommandType.Text, sSQL)
                While rdr3.Read()
                    Dim nodeDataItem As New swglobals.NodeData

                    Dim nItemId As Integer = swglobals.intNullToEmpty(rdr3("functional_item_id"))
                    Dim sItemDesc As String = swglobals.sNullToEmpty(rdr3("description"))

                    fgFunctionalLevels.AddItem(swglobals.sNullToEmpty(rdr3("description")))
                    fgFunctionalLevels.SetCellCheck(fgFunctionalLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)
                    r = fgFunctionalLevels.Rows(fgFunctionalLevels.Rows.Count - 1)
                    r.IsNode = True
                    Dim n3 As Node = r.Node
                    n3.Level = 3
                    nodeDataItem.LevelId = nLevelID
                    nodeDataItem.LevelDesc = sLevelDesc
                    nodeDataItem.SubLevelId = nLevelSubId
                    nodeDataItem.SubLevelDesc = sLevelSubDesc
                    nodeDataItem.ItemLevelId = nItemId
                    nodeDataItem.ItemLevelDesc = sItemDesc
                    nodeDataItem.SeqNo = swglobals.intNullToEmpty(rdr3("sequence_no"))
                    r.UserData = nodeDataItem

                    r.Style = fgFunctionalLevels.Styles("HeaderNode")
                End While
                rdr3.Close()

                ' Collapsing each sub-level and level after its children are added makes the tree
                ' start with only the top levels showing.
                n2.Collapsed = True     ' -->> changes the tree representation
            End While
            rdr2.Close()

            n.Collapsed = True  ' -->> changes the tree representation
        End While
        rdr.Close()

        ' The second pass expands rows listed in aCollapsedRows and moves the cursor to the row
        ' whose ids match SelectedNodeData.
        For Each r In fgFunctionalLevels.Rows
            If r.Index > 0 Then
                If aCollapsedRows.Contains(CType(r.UserData, swglobals.NodeData)) Then
                    If r.Node.Level > 0 Then
                        r.Node.Collapsed = False
                    End If
                End If
                Dim nd As swglobals.NodeData = CType(r.UserData, swglobals.NodeData)
                If nd.LevelId = SelectedNodeData.LevelId And _
                   nd.SubLevelId = SelectedNodeData.SubLevelId And _
                   nd.ItemLevelId = SelectedNodeData.ItemLevelId Then
                    fgFunctionalLevels.Row = r.Index
                End If

            End If
        Next
        SelectedNodeData = Nothing
        fgFunctionalLevels.Tree.Show(3)

    End Sub

    ''' <summary>
    ''' Joins the visit's stored item ids with functional_items to recover their level and sub-level
    ''' ids. It then checks each matching tree row and passes it to AddFunctionalLimit. Because
    ''' bLoadComplete is still False here, nothing is queued for audit.
    ''' </summary>
    Private Sub PopulateSelectedItems()
        Dim arrayData As New ArrayList
        arrayData.Clear()
        fgSelectedItems.Rows.RemoveRange(1, fgSelectedItems.Rows.Count - 1)
        Prev_Audit = ""
        Dim nodeD As swglobals.NodeData
        Dim sSQL As String = "select b.functional_level_id, b.functional_sub_level_id, a.functional_item_id "
        sSQL += " from phys_exam_function_limits a, functional_items b "
        sSQL += " where a.visit_id= " & swglobals.gnCurrentVisitId.ToString & " and a.functional_item_id=b.functional_item_id "

        'Visits
        Dim rdr As SqlDataReader = dbHelper.ExecuteReader(swglobals.gDBConnection1, CommandType.Text, sSQL)
        While rdr.Read()
            ' Resetting the structure keeps no field from the previous reader row.
            nodeD = Nothing
            nodeD.LevelId = swglobals.intNullToEmpty(rdr("functional_level_id"))
            nodeD.SubLevelId = swglobals.intNullToEmpty(rdr("functional_sub_level_id"))
            nodeD.ItemLevelId = swglobals.intNullToEmpty(rdr("functional_item_id"))
            arrayData.Add(nodeD)
            ' Builds the baseline in query order, e.g. stored items 12 and 40 give "12;40;".
            Prev_Audit += nodeD.ItemLevelId.ToString & ";"
        End While
        rdr.Close()

        If arrayData.Count > 0 Then
            For Each oTempNodeData As swglobals.NodeData In arrayData

                Dim selNodeData As swglobals.NodeData = oTempNodeData

                For Each r As Row In fgFunctionalLevels.Rows
                    If r.Index > 0 Then
                        Dim nd As swglobals.NodeData = CType(r.UserData, swglobals.NodeData)
                        If nd.LevelId = selNodeData.LevelId And _
                           nd.SubLevelId = selNodeData.SubLevelId And _
                           nd.ItemLevelId = selNodeData.ItemLevelId Then
                            ' A matched level-3 node has no children, so AddFunctionalLimit adds
                            ' just that one item.
                            r.Node.Checked = CheckEnum.Checked
                            Call AddFunctionalLimit(r.Node)
                        End If
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds one SQL batch: a delete of the visit's rows followed by one insert per
    ''' fgSelectedItems row, each with row_version 1 and create_dt from dbo.offsetdate(gTimeOffset).
    ''' Any exception sets bSaveOk to False and goes to GlobalErrorHandler.
    ''' </summary>
    Private Sub SaveSelections()
        Dim FuncLimID As String = "null"
        Dim UserData As swglobals.NodeData
        Dim sBatch As String

        bSaveOk = True
        Try
            Plan_Audit = ""
            ' All rows for the visit are deleted and the list is rewritten, so an empty list
            ' leaves the visit with no rows. Delete and inserts run as one transaction, so a failed
            ' insert keeps the saved rows.
            Dim sSQL As String = "delete from phys_exam_function_limits where visit_id = " & swglobals.gnCurrentVisitId.ToString
            ' "commit tran" is appended only at execution time, after all inserts have been added
            ' to the batch.
            sBatch = "set xact_abort on; begin tran; " & sSQL & "; "

            For Each r As Row In fgSelectedItems.Rows
                If r.Index > 0 Then
                    UserData = CType(r.UserData, swglobals.NodeData)
                    ' Rows enter fgSelectedItems only from level-3 nodes, which carry an item id.
                    If UserData.ItemLevelId > 0 Then
                        FuncLimID = UserData.ItemLevelId
                    End If
                    sSQL = "insert into phys_exam_function_limits (visit_id, functional_item_id, row_version, create_dt) values (" & swglobals.gnCurrentVisitId.ToString & "," & FuncLimID & ",1, dbo.offsetdate(" & swglobals.gTimeOffset.ToString & ")) "
                    sBatch = sBatch & sSQL & "; "
                    ' Plan_Audit uses the same format as Prev_Audit so PerformAudit can compare
                    ' them as plain strings. Because of that, the same items in a different order
                    ' still count as a change.
                    Plan_Audit += FuncLimID.ToString & ";"
                End If
            Next
            dbHelper.ExecuteNonQuery(swglobals.gDBConnection1, CommandType.Text, sBatch & "commit tran")
        Catch ex As Exception
            bSaveOk = False
            swglobals.GlobalErrorHandler(ex)
        End Try
    End Sub

    '*****************************************************************************
    ' Update function limits after user clicks checkbox for functional item level
    '*****************************************************************************
    Private Sub fgFunctionalLevels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgFunctionalLevels.Click
        ' MouseRow is above 0 only for a data row under the mouse. The node's current check state
        ' chooses the action: unchecked adds the node and its subtree, checked removes them.
        If fgFunctionalLevels.MouseRow > 0 Then
            Dim nRow As Integer = fgFunctionalLevels.Row

            If fgFunctionalLevels.Rows(nRow).Node.Checked = CheckEnum.Unchecked Then
                AddFunctionalLimit(fgFunctionalLevels.Rows(nRow).Node)
            Else
                RemoveFunctionalLimit(fgFunctionalLevels.Rows(nRow).Node)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ticking a checkbox goes through the same add/remove logic as a click.
    ''' </summary>
    Private Sub fgFunctionalLevels_CellChecked(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgFunctionalLevels.CellChecked
        Call fgFunctionalLevels_Click(fgFunctionalLevels, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Recursive and depth-first: children are processed before the node itself is checked.
    ''' Checking a level-1 node therefore checks its whole subtree and adds each of its items once.
    ''' Only level-3 nodes add rows.
    ''' </summary>
    Private Sub AddFunctionalLimit(ByVal curNode As C1.Win.C1FlexGrid.Node)

        For Each n As Node In curNode.Nodes
            Call Me.AddFunctionalLimit(n)
        Next

        curNode.Checked = CheckEnum.Checked

        If curNode.Level < 3 Then
            ' nothing, the rest of the code will be handled the recursive call of this function (bottom-up traversal)
        Else
            ' ------- anything to stop the copy?
            Dim myDataRow As C1.Win.C1FlexGrid.Row
            Dim myNodeData As swglobals.NodeData = CType(curNode.Row.UserData, swglobals.NodeData)
            Dim myTempNodeData As swglobals.NodeData

            ' An item already in fgSelectedItems (same triple) makes the routine return early,
            ' skipping the add, the audit entry and the style change.
            For Each myDataRow In fgSelectedItems.Rows
                If myDataRow.Index > 0 Then
                    myTempNodeData = CType(myDataRow.UserData, swglobals.NodeData)
                    If myNodeData.LevelId = myTempNodeData.LevelId And _
                       myNodeData.SubLevelId = myTempNodeData.SubLevelId And _
                       myNodeData.ItemLevelId = myTempNodeData.ItemLevelId Then
                        Exit Sub
                    End If
                End If
            Next

            ' ------- add
            Dim r As Row = fgSelectedItems.Rows.Add()
            r("description") = fgFunctionalLevels.Rows(curNode.Row.Index)(0).ToString   ' -->> code name, but same for all levels so it does not matter
            ' The new row carries the tree row's NodeData, so later removes, saves and clicks can
            ' match it back to the tree.
            r.UserData = CType(fgFunctionalLevels.Rows(curNode.Row.Index), RowCol).UserData

            If bLoadComplete Then
                Dim Audits As New StructAudits
                ' For example, item 40 described as "Lifting" is recorded as "40 - Lifting", with
                ' an empty original value.
                Audits.CurrentValue = myNodeData.ItemLevelId.ToString & " - " & r("description").ToString
                Audits.OriginalValue = ""
                Audits.Column = "Add Functional Limitation"
                Me.aPlanAudit.Add(Audits)
            End If

            ' The dark green style marks the tree row as selected.
            curNode.Row.Style = cs2
        End If
    End Sub
    ''' <summary>
    ''' Mirrors AddFunctionalLimit: it unchecks the whole subtree and, for each level-3 node,
    ''' removes the matching fgSelectedItems row. The first match is removed, and the search then
    ''' stops.
    ''' </summary>
    Private Sub RemoveFunctionalLimit(ByVal curNode As C1.Win.C1FlexGrid.Node)

        For Each n As Node In curNode.Nodes
            Call Me.RemoveFunctionalLimit(n)
        Next

        curNode.Checked = CheckEnum.Unchecked

        If curNode.Level < 3 Then
            ' nothing, the rest of the code will be handled the recursive call of this function (bottom-up traversal)
        Else
            ' ------- find the selected row
            Dim myDataRow As Row
            Dim myNodeData As swglobals.NodeData = CType(curNode.Row.UserData, swglobals.NodeData)
            Dim myTempNodeData As swglobals.NodeData
            Dim DeletedRow As String = Nothing

            For Each myDataRow In fgSelectedItems.Rows
                If myDataRow.Index > 0 Then
                    myTempNodeData = CType(myDataRow.UserData, swglobals.NodeData)
                    If myNodeData.LevelId = myTempNodeData.LevelId And _
                       myNodeData.SubLevelId = myTempNodeData.SubLevelId And _
                       myNodeData.ItemLevelId = myTempNodeData.ItemLevelId Then
                        DeletedRow = myDataRow("description").ToString
                        fgSelectedItems.Rows.Remove(myDataRow)
                        Exit For
                    End If
                End If
            Next

            ' An entry is queued only when a row was actually removed. Unchecking an item that was
            ' never listed, or one unchecked during load, logs nothing.
            If bLoadComplete AndAlso Not DeletedRow Is Nothing Then
                Dim Audits As New StructAudits
                Audits.CurrentValue = ""
                Audits.OriginalValue = myNodeData.ItemLevelId.ToString & " - " & DeletedRow
                Audits.Column = "Remove Functional Limitation"
                Me.aPlanAudit.Add(Audits)
            End If

            ' Restores the plain bold style that marks the item as unselected.
            curNode.Row.Style = cs3
        End If
    End Sub

    Private Sub PerformAudit()
        ' Queued entries are written only if the saved list string differs from the baseline. For
        ' example, adding and then removing item 40 before saving leaves "12;" equal to "12;", so
        ' neither queued entry is written.
        If Not Prev_Audit = Plan_Audit Then
            For Each Audits As StructAudits In aPlanAudit
                swglobals.AuditInsert(Me.ZScreenId, swglobals.gnCurrentPatientId, swglobals.gnCurrentCaseId, swglobals.gnCurrentVisitId, Audits.OriginalValue, Audits.CurrentValue, "phys_exam_function_limits", Audits.Column, "M")
            Next
        End If
    End Sub
    ''' <summary>
    ''' Finds the tree row with the same triple as the clicked selected item, expands its ancestors,
    ''' scrolls to it and makes it the current row.
    ''' </summary>
    Private Sub fgSelectedItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgSelectedItems.Click
        If fgSelectedItems.MouseRow > 0 Then
            Dim mynodedata As swglobals.NodeData = CType(fgSelectedItems.Rows(fgSelectedItems.MouseRow).UserData, swglobals.NodeData)
            Dim tempNodeData As swglobals.NodeData
            For Each r As Row In fgFunctionalLevels.Rows
                If r.Index > 0 Then
                    tempNodeData = CType(r.UserData, swglobals.NodeData)
                    If mynodedata.LevelId = tempNodeData.LevelId And _
                      mynodedata.SubLevelId = tempNodeData.SubLevelId And _
                      mynodedata.ItemLevelId = tempNodeData.ItemLevelId Then
                        Call ExpandParentNodes(r.Node)
                        fgFunctionalLevels.ShowCell(r.Index, 0)
                        fgFunctionalLevels.Row = r.Index
                    End If

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Recurses to the root first, so expansion happens from the top down. Each node on the path is
    ''' set collapsed and then expanded.
    ''' </summary>
    Private Sub ExpandParentNodes(ByVal nNode As C1.Win.C1FlexGrid.Node)
        If Not nNode Is Nothing Then 'Recursive function must stop at root of this node
            'The child node will have a parent.  Recursively call this function...
            If Not nNode.Parent Is Nothing Then
                ExpandParentNodes(nNode.Parent)
            End If
            nNode.Collapsed = True
            nNode.Collapsed = False 'Expand node
        End If
    End Sub
#End Region

#End Region

End Class
