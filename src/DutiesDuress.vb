' Keeps a visit's list of duties-under-duress items, using two grids: a checkable tree of levels
' and items read from the code tables, and a grid of the items chosen for this visit. Checking a
' tree node adds its level-2 items to the selected grid, and unchecking removes them. Placeholders
' %1, %2 and %3 in an item's text are filled from three text boxes through the Apply button. On
' load the visit's saved rows check their tree nodes, and each row's UserData carries the ids that
' link a tree row to a selected row. On save every row of the visit is deleted and rebuilt from
' the selected grid in one batch, then the add and remove entries gathered since load are audited
' if the set of item ids changed.
Imports Melralin.Solutions
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swWindowControls
Imports Melralin.Solutions.swfrmstandard
Imports Melralin.Solutions.swfrmStandardMessages
Imports Melralin.Solutions.swdbhelper
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid


Partial Public Class DutiesDuress

    ''' <summary>
    ''' Rows whose NodeData appears in this list are expanded again after PopulateTree rebuilds the
    ''' tree.
    ''' </summary>
    Private aCollapsedRows As New ArrayList
    ''' <summary>
    ''' Set only after LoadComplete has checked the saved items, so the adds made during loading
    ''' write no audit entries.
    ''' </summary>
    Private bLoadComplete As Boolean
    ''' <summary>
    ''' Semicolon-joined item ids, such as "12;15;", taken from the loaded rows and from the last
    ''' save. PerformAudit writes nothing when the two strings are equal.
    ''' </summary>
    Private Prev_Audit, Plan_Audit As String
    ''' <summary>
    ''' Pending add and remove audit entries since load or the last save. SaveComplete clears it.
    ''' </summary>
    Private aPlanAudit As New ArrayList
    ''' <summary>
    ''' Outcome of SaveSelections, which SaveBegin hands back.
    ''' </summary>
    Private bSaveOk As Boolean
    ''' <summary>
    ''' Grid styles built in PopulateTree: cs for the root, cs2 for a chosen tree item, cs3 for
    ''' headers and completed selected items, and cs4 for selected items with a placeholder still
    ''' unfilled.
    ''' </summary>
    Private cs, cs2, cs3, cs4 As CellStyle

    Public Sub New()
        MyBase.new()
        InitializeComponent()
        ' NOTES: The Details Window is for additional narrative and therefore should be text values only
        '        For referential data a lookup should be done on the code table
        ShowDetails = AdditionalDetailsType.TextEdit


        aPlanAudit.Clear()
        ' The tree is built at construction so that LoadComplete can find tree rows for the saved
        ' items.
        PopulateTree(Nothing)

    End Sub


    ''' <summary>
    ''' Fills the saved selections before raising bLoadComplete, so those additions are not audited
    ''' as user changes.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        PopulateSelectedItems()
        bLoadComplete = True
    End Function


    ''' <summary>
    ''' Returns False when the save batch threw.
    ''' </summary>
    Public Overrides Function SaveBegin() As Boolean
        SaveSelections()
        Return bSaveOk
    End Function


    ''' <summary>
    ''' After auditing, the saved id string becomes the new baseline, so a later save with no
    ''' changes writes no audit.
    ''' </summary>
    Public Overrides Function SaveComplete() As Boolean
        PerformAudit()
        aPlanAudit.Clear()
        Prev_Audit = Plan_Audit
        Return True
    End Function

    ''' <summary>
    ''' Row 0 is the header, so any row above it is a selected item.
    ''' </summary>
    Public Overrides Function ScreenHasDataCustom() As Boolean
        For Each r As Row In fgSelectedItems.Rows
            If r.Index > 0 Then
                Return True

            End If
        Next
        Return False

    End Function

    ''' <summary>
    ''' For each selected row whose item text holds %1, %2 or %3, checks that the matching variable
    ''' is non-blank. For example, "Carry %1 kg" with Variable1 empty fails. The first failing row
    ''' adds one error message and ends the loop. The function itself returns True, and the failure
    ''' is reported through AddErrorMessage.
    ''' </summary>
    Public Overrides Function ValidateForm() As Boolean

        Dim bThereAreAddedRows, bThereAreAddedDetails As Boolean
        Dim sUserDetails As String
        Dim NodeData As New NodeData
        For Each r As Row In fgSelectedItems.Rows
            If r.Index > 0 Then

                ' Flags are reset for every row so that one row's result does not carry into the
                ' next.
                bThereAreAddedRows = False
                bThereAreAddedDetails = False
                NodeData = CType(r.UserData, NodeData)
                sUserDetails = NodeData.ItemLevelDesc

                If Not sUserDetails Is Nothing Then
                    If sUserDetails.Contains("%1") Then
                        bThereAreAddedRows = True
                        If NodeData.Variable1 Is Nothing Then
                            bThereAreAddedDetails = True
                        ElseIf NodeData.Variable1.Trim = "" Then
                            bThereAreAddedDetails = True
                        End If
                    End If
                End If

                If Not sUserDetails Is Nothing Then
                    If sUserDetails.Contains("%2") Then
                        bThereAreAddedRows = True
                        If NodeData.Variable2 Is Nothing Then
                            bThereAreAddedDetails = True
                        ElseIf NodeData.Variable2.Trim = "" Then
                            bThereAreAddedDetails = True
                        End If
                    End If
                End If

                If Not sUserDetails Is Nothing Then
                    If sUserDetails.Contains("%3") Then
                        bThereAreAddedRows = True
                        If NodeData.Variable3 Is Nothing Then
                            bThereAreAddedDetails = True
                        ElseIf NodeData.Variable3.Trim = "" Then
                            bThereAreAddedDetails = True
                        End If
                    End If
                End If

                ' The details flag is only raised inside a placeholder branch, so a row without
                ' placeholders never fails here.
                If bThereAreAddedRows And bThereAreAddedDetails Then
                    AddErrorMessage("There are selected items that do not have variables set. Please set variables or remove these selected items before proceeding.")
                    Exit For
                End If

            End If
        Next
        Return True

    End Function


    ''' <summary>
    ''' Rebuilds the tree from scratch. It has a level-0 root, one level-1 header for each active
    ''' level of type 1, and that level's active level-2 items beneath it, each ordered by
    ''' sequence_no. The NodeData stored on each row is what every other method matches on.
    ''' </summary>
    Private Sub PopulateTree(ByVal SelectedNodeData As NodeData)
        Dim nLevel As Integer = 0
        Dim r, r2 As SqlDataReader
        Dim sSql, sLevelDescription, sSubLevelDescription As String
        Dim nDuressLevelId As Integer
        Dim nDuressLevelItemId As Integer = 0

        sSubLevelDescription = String.Empty

        ' Keeps only the header row before adding nodes.
        fgDuressLevels.Rows.RemoveRange(1, fgDuressLevels.Rows.Count - 1)
        fgDuressLevels.Cols.Fixed = 0
        fgDuressLevels.Cols.Count = 1
        fgDuressLevels.Rows.Count = 1
        fgDuressLevels.ExtendLastCol = True

        ' set the root node display properties
        fgDuressLevels.Styles.Normal.TextAlign = TextAlignEnum.LeftCenter
        fgDuressLevels.Styles.Normal.Border.Style = BorderStyleEnum.None
        fgDuressLevels.DrawMode = DrawModeEnum.OwnerDraw


        cs = fgDuressLevels.Styles.Add("Node")
        cs.Font = New Font(Me.Font, FontStyle.Bold Or FontStyle.Italic)
        cs.ForeColor = Color.Black

        cs2 = fgDuressLevels.Styles.Add("DetailNode")
        cs2.Font = New Font(Me.Font, FontStyle.Bold)
        cs2.ForeColor = Color.DarkGreen

        cs3 = fgDuressLevels.Styles.Add("HeaderNode")
        cs3.Font = New Font(Me.Font, FontStyle.Bold)
        cs3.ForeColor = Color.Black

        cs4 = fgDuressLevels.Styles.Add("MissingDetailNode")
        cs4.Font = New Font(Me.Font, FontStyle.Bold)
        cs4.ForeColor = Color.Red


        '' add tree to column 0
        fgDuressLevels.Tree.Column = 0
        ' The tree and its check boxes live in column 0, the only column.
        fgDuressLevels.Tree.Style = TreeStyleFlags.Complete
        fgDuressLevels.Tree.LineColor = Color.DarkBlue

        ' add top node
        fgDuressLevels.AddItem("Duties Under Duress")
        fgDuressLevels.SetCellCheck(fgDuressLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)


        Dim RootNode As Node

        ' set style for root node 
        With fgDuressLevels.Rows(fgDuressLevels.Rows.Count - 1)
            .IsNode = True
            .Style = fgDuressLevels.Styles("Node")
            RootNode = .Node
            RootNode.Level = nLevel
        End With

        ' add level group nodes
        sSql = "select description, duress_loss_item_id, sequence_no " & _
         " from duress_loss_levels " & _
         " where duress_loss_type_id=1 and (status='Active' or status is null) " & _
         " order by sequence_no "

        r = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)

        Dim ndGroup, ndSubGroup As New NodeData
        Dim nodeGroup, NodeSubGroup As Node
        Dim r1 As Row

        Do While r.Read

            ' Reset on each pass, so values from the previous level cannot leak into this row.
            ndGroup = Nothing
            nDuressLevelId = intNullToEmpty(r.Item("duress_loss_item_id"))
            sLevelDescription = sNullToEmpty(r.Item("description"))
            fgDuressLevels.AddItem(sNullToEmpty(r.Item("description")))
            fgDuressLevels.SetCellCheck(fgDuressLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)
            r1 = fgDuressLevels.Rows(fgDuressLevels.Rows.Count - 1)
            r1.IsNode = True
            r1.Style = fgDuressLevels.Styles("HeaderNode")
            nodeGroup = r1.Node
            nodeGroup.Level = 1
            ndGroup.LevelId = nDuressLevelId
            ndGroup.LevelDesc = sLevelDescription
            ndGroup.SeqNo = intNullToEmpty(r.Item("sequence_no"))

            r1.UserData = ndGroup

            ' add  nodes
            sSql = "select description, duress_loss_item_id, sequence_no "
            sSql = sSql & " from duress_loss_items "
            sSql = sSql & " where duress_loss_level_id=" & nDuressLevelId.ToString & " and  (status='Active' or status is null) "
            sSql = sSql & " order by sequence_no "


            ' Uses the second connection because the outer reader is still open on the first, and
            ' an open SqlDataReader keeps its connection busy.
            r2 = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sSql)


            Do While r2.Read

                ' Reset for each item, so variables and ids from the previous item do not carry
                ' over.
                ndSubGroup = Nothing
                nDuressLevelItemId = intNullToEmpty(r2.Item("duress_loss_item_id"))
                sSubLevelDescription = sNullToEmpty(r2.Item("description"))
                fgDuressLevels.AddItem(sNullToEmpty(r2.Item("description")))
                fgDuressLevels.SetCellCheck(fgDuressLevels.Rows.Count - 1, 0, CheckEnum.Unchecked)
                r1 = fgDuressLevels.Rows(fgDuressLevels.Rows.Count - 1)
                r1.IsNode = True

                NodeSubGroup = r1.Node
                NodeSubGroup.Level = 2
                ' Item rows repeat their parent's level id and text, plus their own id and text.
                ' That text is the placeholder template used by ValidateForm, AddFunctionalLimit
                ' and pbApply.
                ndSubGroup.LevelId = nDuressLevelId
                ndSubGroup.LevelDesc = sLevelDescription
                ndSubGroup.ItemLevelId = nDuressLevelItemId
                ndSubGroup.ItemLevelDesc = sSubLevelDescription
                ndSubGroup.SeqNo = intNullToEmpty(r2.Item("sequence_no"))

                r1.UserData = ndSubGroup
                r1.Style = fgDuressLevels.Styles("HeaderNode")

                ' A level with at least one item starts collapsed.
                nodeGroup.Collapsed = True

            Loop

            r2.Close()

            ' The root is collapsed once a level is read, so with no levels it stays open.
            RootNode.Collapsed = True

        Loop

        r.Close()

        ' After the rebuild, remembered rows are expanded again and the row whose three ids match
        ' SelectedNodeData becomes current.
        For Each r1 In fgDuressLevels.Rows
            If r1.Index > 0 Then
                If aCollapsedRows.Contains(CType(r1.UserData, NodeData)) Then
                    If r1.Node.Level > 0 Then
                        r1.Node.Collapsed = False
                    End If
                End If
                With CType(r1.UserData, NodeData)
                    If .LevelId = SelectedNodeData.LevelId And .SubLevelId = SelectedNodeData.SubLevelId And .ItemLevelId = SelectedNodeData.ItemLevelId Then
                        fgDuressLevels.Row = r1.Index
                    End If
                End With
            End If
        Next

        SelectedNodeData = Nothing

        fgDuressLevels.Tree.Show(3)
    End Sub


    ''' <summary>
    ''' Reads the visit's saved rows, joined to the items table for their level id. For each saved
    ''' row it finds the tree row with matching ids, checks it, copies the saved variables onto it
    ''' and adds it to the selected grid. Prev_Audit records the loaded ids.
    ''' </summary>
    Private Sub PopulateSelectedItems()
        Dim aCollectionOfNodes As New ArrayList
        aCollectionOfNodes.Clear()
        fgSelectedItems.Rows.RemoveRange(1, fgSelectedItems.Rows.Count - 1)
        Prev_Audit = ""

        Dim sSql As String = "select b.duress_loss_level_id, a.duress_loss_item_id, a.variable1, a.variable2, a.variable3, b.description " & _
        " from phys_exam_duties_duress a, duress_loss_items b " & _
        " where a.visit_id= " & gnCurrentVisitId.ToString & " and a.duress_loss_item_id=b.duress_loss_item_id "


        Dim r1 As SqlDataReader = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)

        Dim NewNodeData As NodeData
        Do While r1.Read

            NewNodeData = Nothing
            NewNodeData.LevelId = intNullToEmpty(r1.Item("duress_loss_level_id"))
            NewNodeData.ItemLevelId = intNullToEmpty(r1.Item("duress_loss_item_id"))
            NewNodeData.Variable1 = sNullToEmpty(r1.Item("variable1"))
            NewNodeData.Variable2 = sNullToEmpty(r1.Item("variable2"))
            NewNodeData.Variable3 = sNullToEmpty(r1.Item("variable3"))

            aCollectionOfNodes.Add(NewNodeData)
            ' Items 12 and 15 give "12;15;", the same form SaveSelections builds, so an unchanged
            ' save compares equal when the order is the same.
            Prev_Audit = Prev_Audit & NewNodeData.ItemLevelId.ToString & ";"

        Loop

        r1.Close()

        If aCollectionOfNodes.Count > 0 Then
            For Each ndGroup As NodeData In aCollectionOfNodes
                For Each r As Row In fgDuressLevels.Rows
                    If r.Index > 0 Then
                        NewNodeData = CType(r.UserData, NodeData)
                        If NewNodeData.LevelId = ndGroup.LevelId And NewNodeData.SubLevelId = ndGroup.SubLevelId And NewNodeData.ItemLevelId = ndGroup.ItemLevelId Then
                            r.Node.Checked = CheckEnum.Checked
                            NewNodeData.Variable1 = ndGroup.Variable1
                            NewNodeData.Variable2 = ndGroup.Variable2
                            NewNodeData.Variable3 = ndGroup.Variable3
                            ' Stored back on the row because AddFunctionalLimit reads the
                            ' variables from the tree row's UserData to fill the placeholders.
                            r.UserData = NewNodeData
                            ' Runs while bLoadComplete is False, so no audit entry is queued.
                            AddFunctionalLimit(r.Node)
                        End If
                    End If
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Builds a single SQL batch that deletes the visit's rows and then inserts one row for each
    ''' selected grid row. Blank or Nothing variables are sent as null, and other text is quoted
    ''' through FixQuotesForSql. For example, item 12 with Variable1 "5" inserts 12, row_version 1,
    ''' an offset create date, '5', null, null.
    ''' </summary>
    Private Sub SaveSelections()
        Dim sSql As String
        Dim oNodeData As NodeData
        Dim sLevelId As String = "null"
        Dim sVariable1 As String = "null"
        Dim sVariable2 As String = "null"
        Dim sVariable3 As String = "null"
        Dim sBatch As String

        bSaveOk = True
        Try

            Plan_Audit = ""
            ' The visit's rows are deleted and rebuilt from the grid, so a row removed on screen
            ' disappears from the table. Delete and inserts run as one transaction, so a failed
            ' insert keeps the saved rows.
            sSql = "delete from phys_exam_duties_duress where visit_id = " & gnCurrentVisitId.ToString
            sBatch = "set xact_abort on; begin tran; " & sSql & "; "

            For Each r As Row In fgSelectedItems.Rows
                If r.Index > 0 Then
                    oNodeData = CType(r.UserData, NodeData)
                    ' Every value is reset to null for each row, so nothing carries over from the
                    ' previous row.
                    sLevelId = "null" : sVariable1 = "null" : sVariable2 = "null" : sVariable3 = "null"

                    ' An item id of zero or less is stored as null.
                    If oNodeData.ItemLevelId > 0 Then sLevelId = oNodeData.ItemLevelId

                    If Not oNodeData.Variable1 Is Nothing Then
                        If oNodeData.Variable1.Trim <> "" Then sVariable1 = "'" & FixQuotesForSql(oNodeData.Variable1) & "'"
                    End If

                    If Not oNodeData.Variable2 Is Nothing Then
                        If oNodeData.Variable2.Trim <> "" Then sVariable2 = "'" & FixQuotesForSql(oNodeData.Variable2) & "'"
                    End If

                    If Not oNodeData.Variable3 Is Nothing Then
                        If oNodeData.Variable3.Trim <> "" Then sVariable3 = "'" & FixQuotesForSql(oNodeData.Variable3) & "'"
                    End If

                    sSql = "insert into phys_exam_duties_duress (visit_id, duress_loss_item_id, row_version, create_dt, variable1, variable2, variable3) values  (" _
                     & gnCurrentVisitId.ToString _
                     & "," & sLevelId _
                     & ",1, dbo.offsetdate(" & gTimeOffset.ToString & ")," & sVariable1 & "," & sVariable2 & "," & sVariable3 & ") "

                    sBatch = sBatch & sSql & "; "

                    ' Builds the string compared with Prev_Audit in PerformAudit.
                    Plan_Audit = Plan_Audit & sLevelId.ToString & ";"
                End If
            Next
            ' The commit comes last, and xact_abort makes any failing statement roll back the
            ' delete as well.
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")

        Catch ex As Exception
            ' The error is reported here and SaveBegin returns False.
            bSaveOk = False
            GlobalErrorHandler(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Clicks on the header or outside the rows are ignored. The check state of the current row
    ''' decides the action: an unchecked node is added with its subtree and its variables shown,
    ''' while a checked node is removed and the text boxes cleared.
    ''' </summary>
    Private Sub fgDuressLevels_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fgDuressLevels.Click
        If fgDuressLevels.MouseRow <= 0 Then Exit Sub

        Dim r As Integer = fgDuressLevels.Row
        If fgDuressLevels.Rows(r).Node.Checked = CheckEnum.Unchecked Then
            AddFunctionalLimit(fgDuressLevels.Rows(r).Node)
            PopulateVariablesTextBoxes(CType(fgDuressLevels.Rows(r).UserData, NodeData))
        Else
            RemoveFunctionalLimit(fgDuressLevels.Rows(r).Node)
            txtBox1.Text = ""
            txtBox2.Text = ""
            txtBox3.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Check-box toggles take the same path as a click.
    ''' </summary>
    Private Sub fgDuressLevels_CellChecked(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgDuressLevels.CellChecked
        fgDuressLevels_Click(fgDuressLevels, EventArgs.Empty)
    End Sub


    ''' <summary>
    ''' Works depth first: children are handled before the node itself is checked. Only level-2
    ''' items reach the selected grid, and each set of ids is added once. Placeholders are replaced
    ''' by non-blank variables, so "Carry %1 kg" with Variable1 "10" becomes "Carry 10 kg" with
    ''' style cs3, and a blank Variable1 leaves it red with cs4.
    ''' </summary>
    Private Sub AddFunctionalLimit(ByVal node As Node)
        Dim sFunctionalLimit As String
        Dim ndNode As NodeData
        Dim ndSelected As NodeData
        Dim rAdd As Row

        For Each n As Node In node.Nodes
            AddFunctionalLimit(n)
        Next

        ' only add leaves to the audit list
        node.Checked = CheckEnum.Checked

        ' Root and level headers only pass the call on to their children.
        If node.Level < 2 Then Exit Sub

        ndNode = CType(node.Row.UserData, NodeData)
        ' An item that is already selected is not added a second time.
        For Each r As Row In fgSelectedItems.Rows
            If r.Index > 0 Then
                ndSelected = CType(r.UserData, NodeData)
                If ndNode.LevelId = ndSelected.LevelId And ndNode.SubLevelId = ndSelected.SubLevelId And ndNode.ItemLevelId = ndSelected.ItemLevelId Then
                    Exit Sub
                End If
            End If
        Next

        ' not found so add it
        sFunctionalLimit = fgDuressLevels.Rows(node.Row.Index).Item(0).ToString

        ndNode = CType(fgDuressLevels.Rows(node.Row.Index).UserData, NodeData)
        If Not ndNode.Variable1 Is Nothing Then
            If ndNode.Variable1.Trim <> "" Then
                sFunctionalLimit = sFunctionalLimit.Replace("%1", ndNode.Variable1)
            End If
        End If
        If Not ndNode.Variable2 Is Nothing Then
            If ndNode.Variable2.Trim <> "" Then
                sFunctionalLimit = sFunctionalLimit.Replace("%2", ndNode.Variable2)
            End If
        End If
        If Not ndNode.Variable3 Is Nothing Then
            If ndNode.Variable3.Trim <> "" Then
                sFunctionalLimit = sFunctionalLimit.Replace("%3", ndNode.Variable3)
            End If
        End If

        rAdd = fgSelectedItems.Rows.Add
        rAdd.Item("description") = sFunctionalLimit

        ' The stored data keeps the template text in ItemLevelDesc, which pbApply fills again
        ' later.
        rAdd.UserData = ndNode

        If rAdd.Item("description").ToString.Contains("%1") Or rAdd.Item("description").ToString.Contains("%2") Or rAdd.Item("description").ToString.Contains("%3") Then
            rAdd.Style = cs4
        Else
            rAdd.Style = cs3
        End If

        node.Row.Style = cs2

        ' The new row becomes current, so Apply acts on it.
        fgSelectedItems.Row = rAdd.Index

        ' An audit entry is queued only for user changes made after loading.
        If bLoadComplete Then
            Dim Audit As StructAudits
            Audit = New StructAudits
            Audit.CurrentValue = ndNode.ItemLevelId.ToString & " - " & rAdd.Item("description").ToString
            Audit.OriginalValue = ""
            Audit.Column = "Add Duties Under Duress"
            aPlanAudit.Add(Audit)
        End If

    End Sub

    ''' <summary>
    ''' Reverses AddFunctionalLimit: children are unchecked first, then a level-2 item's selected
    ''' row is removed. An audit entry is queued only when a row was actually removed after loading.
    ''' The tree row goes back to the plain style.
    ''' </summary>
    Private Sub RemoveFunctionalLimit(ByVal node As Node)

        For Each n As Node In node.Nodes
            RemoveFunctionalLimit(n)
        Next

        node.Checked = CheckEnum.Unchecked

        If node.Level < 2 Then Exit Sub
        Dim sDesc As String
        Dim ndNode As NodeData
        ndNode = CType(node.Row.UserData, NodeData)
        sDesc = Nothing
        For Each r As Row In fgSelectedItems.Rows
            If r.Index > 0 Then
                With CType(r.UserData, NodeData)
                    If ndNode.LevelId = .LevelId And ndNode.SubLevelId = .SubLevelId And ndNode.ItemLevelId = .ItemLevelId Then
                        sDesc = r.Item("description").ToString
                        ' The loop exits right after the removal, so it does not keep walking a
                        ' changed collection.
                        fgSelectedItems.Rows.Remove(r)
                        Exit For
                    End If
                End With
            End If
        Next


        If bLoadComplete AndAlso sDesc IsNot Nothing Then
            Dim Audit As StructAudits
            Audit = New StructAudits
            Audit.CurrentValue = ""
            Audit.OriginalValue = ndNode.ItemLevelId.ToString & " - " & sDesc
            Audit.Column = "Remove Duties Under Duress"
            aPlanAudit.Add(Audit)

        End If


        node.Row.Style = cs3

    End Sub


    ''' <summary>
    ''' Writes each pending entry through AuditInsert. The step is skipped when the id strings
    ''' match: adding and then removing the same item leaves two pending entries, but nothing is
    ''' written and SaveComplete discards them.
    ''' </summary>
    Private Sub PerformAudit()
        If Prev_Audit = Plan_Audit Then Exit Sub
        For Each Audit As StructAudits In aPlanAudit
            AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, Audit.OriginalValue, Audit.CurrentValue, "phys_exam_duties_duress", Audit.Column, "M")
        Next
    End Sub

    ''' <summary>
    ''' Uses the clicked row to find the matching tree row, opens its ancestors, scrolls to it and
    ''' makes it current. Then fills the text boxes from the selected row's data.
    ''' </summary>
    Private Sub fgSelectedItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgSelectedItems.Click
        If fgSelectedItems.MouseRow <= 0 Then Exit Sub
        Dim ndSource As NodeData

        ndSource = CType(fgSelectedItems.Rows(fgSelectedItems.MouseRow).UserData, NodeData)

        For Each r As Row In fgDuressLevels.Rows
            If r.Index > 0 Then
                With CType(r.UserData, NodeData)
                    If ndSource.LevelId = .LevelId And ndSource.SubLevelId = .SubLevelId And ndSource.ItemLevelId = .ItemLevelId Then
                        ExpandParentNodes(r.Node)
                        fgDuressLevels.ShowCell(r.Index, 0)
                        fgDuressLevels.Row = r.Index
                    End If
                End With
            End If
        Next
        PopulateVariablesTextBoxes(ndSource)
    End Sub

    ''' <summary>
    ''' Recurses to the root first, so each ancestor and the node itself end up expanded, from the
    ''' top down.
    ''' </summary>
    Private Sub ExpandParentNodes(ByVal nNode As Node)


        If nNode Is Nothing Then
            Exit Sub
        End If

        If Not nNode.Parent Is Nothing Then
            ExpandParentNodes(nNode.Parent)
        End If

        nNode.Collapsed = True
        nNode.Collapsed = False
    End Sub


    ''' <summary>
    ''' Applies the text boxes to the current selected row. A non-blank box replaces the stored
    ''' variable and its placeholder in the template text. A blank box leaves both unchanged. For
    ''' example, "Carry %1 kg for %2 min" with boxes "10" and "" becomes "Carry 10 kg for %2 min"
    ''' and is styled cs4.
    ''' </summary>
    Private Sub pbApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbApply.Click
        If fgSelectedItems.Row <= 0 Then Exit Sub

        Dim ndSelected As NodeData
        Dim Current_Row As Integer
        Dim sVar1, sVar2, sVar3 As String
        sVar1 = txtBox1.Text
        sVar2 = txtBox2.Text
        sVar3 = txtBox3.Text
        Current_Row = fgSelectedItems.Row
        ndSelected = CType(fgSelectedItems.Rows(Current_Row).UserData, NodeData)

        Dim sDesc As String
        sDesc = ndSelected.ItemLevelDesc

        If sVar1.Trim <> "" Then
            ndSelected.Variable1 = sVar1
            sDesc = sDesc.Replace("%1", sVar1)
        End If
        If sVar2.Trim <> "" Then
            ndSelected.Variable2 = sVar2
            sDesc = sDesc.Replace("%2", sVar2)
        End If
        If sVar3.Trim <> "" Then
            ndSelected.Variable3 = sVar3
            sDesc = sDesc.Replace("%3", sVar3)
        End If

        fgSelectedItems.Item(Current_Row, "description") = sDesc
        ' Stored back because SaveSelections and ValidateForm read the variables from this row's
        ' UserData.
        fgSelectedItems.Rows(Current_Row).UserData = ndSelected

        If sDesc.Contains("%1") Or sDesc.Contains("%2") Or sDesc.Contains("%3") Then
            fgSelectedItems.Rows(Current_Row).Style = cs4
        Else
            fgSelectedItems.Rows(Current_Row).Style = cs3
        End If

    End Sub

    ''' <summary>
    ''' A Nothing variable leaves its text box empty.
    ''' </summary>
    Private Sub PopulateVariablesTextBoxes(ByVal nData As NodeData)
        txtBox1.Text = ""
        txtBox2.Text = ""
        txtBox3.Text = ""
        txtBox1.Text = nData.Variable1
        txtBox2.Text = nData.Variable2
        txtBox3.Text = nData.Variable3
    End Sub

    ''' <summary>
    ''' One pending audit entry; Column names the action, either add or remove.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure

End Class
