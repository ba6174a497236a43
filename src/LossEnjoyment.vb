Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swdbhelper
Imports C1.Win.C1FlexGrid
Public Class LossEnjoyment

    ''' <summary>
    ''' Prev_Audit holds the item ids present at load or the last save, and Plan_Audit holds the ids
    ''' written at save. aPlanAudit holds one entry per add or remove made since then.
    ''' </summary>
    Private aCollapsedRows As New ArrayList
    Private bLoadComplete As Boolean
    Private Prev_Audit As String 'used for auditing purposes
    Private Plan_Audit As String 'used for auditing purposes
    Private aPlanAudit As New ArrayList 'used for auditing purposes
    Private bSaveOk As Boolean

    ''' <summary>
    ''' cs is the root row and cs2 is a selected tree item. cs3 is an unselected item or a fully
    ''' filled selected row. cs4 is a selected row that still shows a placeholder.
    ''' </summary>
    Private cs As CellStyle
    Private cs2 As CellStyle
    Private cs3 As CellStyle
    Private cs4 As CellStyle

    ''' <summary>
    ''' The tree is built here from the lookup tables. The visit's own selections are only applied
    ''' later in LoadComplete.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ShowDetails = AdditionalDetailsType.None
        aPlanAudit.Clear()
        PopulateTree(Nothing)
    End Sub

    ''' <summary>
    ''' Selections are loaded before bLoadComplete is set, so re-adding them is not audited.
    ''' </summary>
    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean
        PopulateSelectedItems()
        bLoadComplete = True
    End Function

    ''' <summary>
    ''' The rows are written here, and the audit follows in SaveComplete once the save has finished.
    ''' </summary>
    Public Overrides Function SaveBegin() As Boolean
        SaveSelections()
        Return bSaveOk
    End Function

    Public Overrides Function SaveComplete() As Boolean
        PerformAudit()
        aPlanAudit.Clear()
        Prev_Audit = Plan_Audit
        Return True
    End Function

    Public Overrides Function ScreenHasDataCustom() As Boolean
        For Each cr As Row In fgSelectedItems.Rows
            ' Row 0 is the fixed header. Every other row is one selected item, so a single row is
            ' enough to count as data.
            If cr.Index <= 0 Then Continue For
            'node found, so return true if some data exists
            Return True
        Next

        'at this point, no notes exist
        Return False
    End Function

    Public Overrides Function ValidateForm() As Boolean

        For Each cr As Row In fgSelectedItems.Rows
            If cr.Index <= 0 Then Continue For

            Dim bHasVariables As Boolean = False
            Dim bHasNoVariables As Boolean = False

            'look for % signs and ensure that the variables for each specified % exists
            'if the variables are not populated, that means the form is not valid because
            'an empty value will be the result
            Dim sData As String = CType(cr.UserData, NodeData).ItemLevelDesc
            Dim ndData As NodeData = CType(cr.UserData, NodeData)

            ' Only placeholders that appear in the description are checked. Text with "%1" and
            ' "%3" needs Variable1 and Variable3, and Variable2 is ignored. Null and
            ' whitespace-only values both count as missing.
            If sData IsNot Nothing AndAlso sData.Contains("%1") Then
                bHasVariables = True
                If ndData.Variable1 Is Nothing Then
                    'item is not populated
                    bHasNoVariables = True
                Else
                    If ndData.Variable1.Trim = "" Then
                        'item is not populated
                        bHasNoVariables = True
                    End If
                End If
            End If
            If sData IsNot Nothing AndAlso sData.Contains("%2") Then
                bHasVariables = True
                If ndData.Variable2 Is Nothing Then
                    'item is not populated
                    bHasNoVariables = True
                Else
                    If ndData.Variable2.Trim = "" Then
                        'item is not populated
                        bHasNoVariables = True
                    End If
                End If

            End If
            If sData IsNot Nothing AndAlso sData.Contains("%3") Then

                bHasVariables = True
                If ndData.Variable3 Is Nothing Then
                    'item is not populated
                    bHasNoVariables = True
                Else
                    If ndData.Variable3.Trim = "" Then
                        'item is not populated
                        bHasNoVariables = True
                    End If
                End If
            End If

            ' The loop stops at the first incomplete row, so only one message is added however
            ' many rows are incomplete.
            If bHasVariables And bHasNoVariables Then
                'form is not valid
                AddErrorMessage("There are selected items that do not have variables set. Please set variables or remove these selected items before proceeding.")
                Exit For
            End If
        Next

        Return True 'default to acceptable
    End Function
    ''' <summary>
    ''' populate the tree with the main node, its level nodes and their item nodes
    '''     main node - main node
    '''         level node - level nodes
    '''             item node - item nodes
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PopulateTree(ByVal SelectedNodeData As NodeData)

        'build the tree and populate tree nodes
        Dim l1Index As Integer = 0
        Dim sDataText As String = String.Empty

        'must set the columns = 1 here as flexGrid initially has 2 Columns (0 and 1) and tree is set for column 0. Column 0 and 1 width is same, so col 1 appear after collapsing nodes completely
        'also have to set MouseEvent to false in the properties for fgFunctionalLimits

        fgLossEnjoyment.Rows.RemoveRange(1, fgLossEnjoyment.Rows.Count - 1)

        fgLossEnjoyment.Cols.Fixed = 0 ' set number of fixed cols to 0
        fgLossEnjoyment.Cols.Count = 1 ' Needed to be able to see  the Node toggle 
        fgLossEnjoyment.Rows.Count = 1 ' Needed to be able to see  the Node toggle 
        fgLossEnjoyment.ExtendLastCol = True
        fgLossEnjoyment.Styles.Normal.TextAlign = TextAlignEnum.LeftCenter ' make the cells left-aligned so the tree shows properly.
        fgLossEnjoyment.Styles.Normal.Border.Style = C1.Win.C1FlexGrid.BorderStyleEnum.None
        'set to owner draw so keyPressEvent is promptly executed (insted of after the grid auto scrolls to the appropriate row
        fgLossEnjoyment.DrawMode = DrawModeEnum.OwnerDraw
        'Add styles to the grid in code            
        cs = fgLossEnjoyment.Styles.Add("Node")
        cs.Font = New Font(Me.Font, FontStyle.Bold Or FontStyle.Italic)
        cs.ForeColor = Color.Black

        cs2 = fgLossEnjoyment.Styles.Add("DetailNode")
        cs2.Font = New Font(Me.Font, FontStyle.Bold)
        cs2.ForeColor = Color.DarkGreen

        cs3 = fgLossEnjoyment.Styles.Add("HeaderNode")
        cs3.Font = New Font(Me.Font, FontStyle.Bold)
        cs3.ForeColor = Color.Black

        cs4 = fgLossEnjoyment.Styles.Add("MissingDetailNode")
        cs4.Font = New Font(Me.Font, FontStyle.Bold)
        cs4.ForeColor = Color.Red

        'select the colored cells
        fgLossEnjoyment.Tree.Column = 0
        fgLossEnjoyment.Tree.Style = TreeStyleFlags.Lines Or TreeStyleFlags.Symbols Or TreeStyleFlags.Leaf
        fgLossEnjoyment.Tree.LineColor = Color.DarkBlue

        'add the losses
        fgLossEnjoyment.AddItem("Loss of Enjoyment")
        fgLossEnjoyment.SetCellCheck(fgLossEnjoyment.Rows.Count - 1, 0, CheckEnum.Unchecked)
        Dim r As Row = fgLossEnjoyment.Rows(fgLossEnjoyment.Rows.Count - 1)
        r.IsNode = True
        r.Style = fgLossEnjoyment.Styles("Node")
        Dim n As Node = r.Node
        n.Level = l1Index

        Dim sSql As String
        ' Only levels whose status is Active or null are listed, in sequence_no order.
        sSql = "select description, duress_loss_item_id, sequence_no " & _
            " from duress_loss_levels " & _
            " where duress_loss_type_id=2 and (status='Active' or status is null)  order by sequence_no "
        Dim dr As SqlClient.SqlDataReader
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
        Dim nd2 As NodeData
        Dim levelId As Integer
        Dim sDescr As String
        While dr.Read
            nd2 = New NodeData 'always need a new nodedata so we don't overwrite old data in the grid
            levelId = intNullToEmpty(dr("duress_loss_item_id"))
            sDescr = sNullToEmpty(dr("description"))


            fgLossEnjoyment.AddItem(sNullToEmpty(dr("description")))
            fgLossEnjoyment.SetCellCheck(fgLossEnjoyment.Rows.Count - 1, 0, CheckEnum.Unchecked)
            r = fgLossEnjoyment.Rows(fgLossEnjoyment.Rows.Count - 1)
            r.IsNode = True
            r.Style = fgLossEnjoyment.Styles("HeaderNode")
            n = r.Node
            n.Level = 1
            nd2.LevelId = levelId
            nd2.LevelDesc = sDescr
            nd2.SeqNo = intNullToEmpty(dr("sequence_no"))
            r.UserData = nd2

            Dim sSql2 As String
            sSql2 = "select description, duress_loss_item_id, sequence_no "
            sSql2 = sSql2 & " from duress_loss_items "
            ' levelId is an Integer, so only digits are concatenated into the query.
            sSql2 = sSql2 & " where duress_loss_level_id=" & levelId.ToString & " and  (status='Active' or status is null) "
            sSql2 = sSql2 & " order by sequence_no "
            Dim dr2 As SqlClient.SqlDataReader
            Dim nd3 As NodeData
            Dim nItem As Node

            ' The outer reader is still open on gDBConnection1 during this loop, so the item query
            ' runs on gDBConnection2.
            dr2 = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, sSql2)
            While dr2.Read
                nd3 = New NodeData 'always need a new nodedata so we don't overwrite old data in the grid
                l1Index = intNullToEmpty(dr2("duress_loss_item_id"))
                sDataText = sNullToEmpty(dr2("description"))

                fgLossEnjoyment.AddItem(sNullToEmpty(dr2("description")))
                fgLossEnjoyment.SetCellCheck(fgLossEnjoyment.Rows.Count - 1, 0, CheckEnum.Unchecked)
                r = fgLossEnjoyment.Rows(fgLossEnjoyment.Rows.Count - 1)
                r.IsNode = True
                nItem = r.Node
                nItem.Level = 2 'item nodes are always on the third level

                nd3.LevelId = levelId
                nd3.LevelDesc = sDescr
                nd3.ItemLevelId = l1Index
                nd3.ItemLevelDesc = sDataText
                nd3.SeqNo = intNullToEmpty(dr2("sequence_no"))
                r.UserData = nd3 'need to have the nodedata assigned to the row OTHERWISE THERE WILL BE NO SEQUENCE_NO during a save.
                r.Style = fgLossEnjoyment.Styles("HeaderNode")

                nItem.Collapsed = True
            End While 'dr2
            dr2.Close()

            ' Each level starts collapsed after its items have been added under it.
            n.Collapsed = True

        End While 'dr
        dr.Close()

        Dim nRowIndex As Integer

        Dim nd As NodeData

        'expand previously expanded nodes and select the row of the selected node
        For Each rr As Row In fgLossEnjoyment.Rows
            If rr.Index <= 0 Then Continue For

            'look through the array list to see if this subnode's parent node was previously collapsed
            If aCollapsedRows.Contains(CType(rr.UserData, NodeData)) Then
                'row is in previously collapsed, expand them
                If rr.Node.Level > 0 Then
                    'only change status if it is anything but parent groups
                    rr.Node.Collapsed = False
                End If
            End If

            nd = CType(rr.UserData, NodeData)
            If nd.LevelId = SelectedNodeData.LevelId And nd.SubLevelId = SelectedNodeData.SubLevelId And nd.ItemLevelId = SelectedNodeData.ItemLevelId Then
                nRowIndex = rr.Index
                fgLossEnjoyment.Row = nRowIndex
            End If
        Next rr

        'clear out the selected node data as we are now done with it
        SelectedNodeData = Nothing

        fgLossEnjoyment.Tree.Show(3) ' show the tree = levels

    End Sub


    ''' <summary>
    ''' set the selected items
    ''' </summary>
    Private Sub PopulateSelectedItems()

        Dim alItems As New ArrayList
        alItems.Clear()

        'clear the item rows
        fgSelectedItems.Rows.RemoveRange(1, fgSelectedItems.Rows.Count - 1)
        Prev_Audit = ""

        Dim sSql As String
        sSql = "select b.duress_loss_level_id, " & _
                " a.duress_loss_item_id, a.variable1, a.variable2, a.variable3 " & _
            " from phys_exam_loss_enjoyment a, duress_loss_items b " & _
            " where a.visit_id= " & gnCurrentVisitId.ToString & _
            " and a.duress_loss_item_id=b.duress_loss_item_id "
        Dim dr As SqlClient.SqlDataReader
        dr = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, sSql)
        Dim nd As NodeData
        While dr.Read
            nd = New NodeData 'always need a new nodedata so we don't overwrite old data in the grid
            nd.LevelId = intNullToEmpty(dr("duress_loss_level_id"))
            nd.ItemLevelId = intNullToEmpty(dr("duress_loss_item_id"))
            nd.Variable1 = sNullToEmpty(dr("variable1"))
            nd.Variable2 = sNullToEmpty(dr("variable2"))
            nd.Variable3 = sNullToEmpty(dr("variable3"))
            alItems.Add(nd)

            ' The ids loaded for the visit are kept as "12;15;" to compare against the list
            ' written at save.
            Prev_Audit = Prev_Audit + nd.ItemLevelId.ToString & ";"

        End While 'dr
        dr.Close()
        Dim n As NodeData
        If alItems.Count > 0 Then
            ' Get an enumerator.
            Dim myEnumerator As IEnumerator = alItems.GetEnumerator()
            While myEnumerator.MoveNext()

                n = CType(myEnumerator.Current, NodeData)

                For Each cr As Row In fgLossEnjoyment.Rows
                    If cr.Index <= 0 Then Continue For

                    nd = CType(cr.UserData, NodeData)
                    ' Saved rows are matched to tree items on LevelId, SubLevelId and ItemLevelId.
                    ' LevelId comes from the item's duress_loss_level_id, so it has to equal the
                    ' id the tree stored for that level row.
                    If nd.LevelId = n.LevelId And nd.SubLevelId = n.SubLevelId And nd.ItemLevelId = n.ItemLevelId Then
                        cr.Node.Checked = CheckEnum.Checked
                        nd.Variable1 = n.Variable1
                        nd.Variable2 = n.Variable2
                        nd.Variable3 = n.Variable3
                        cr.UserData = nd
                        ' This also puts the item into the selected grid with its saved variables
                        ' substituted into the text.
                        AddFunctionalLimit(cr.Node)
                    End If
                Next cr
            End While
        End If


    End Sub
    Private Sub SaveSelections()
        Dim sSql As String = "null"
        Dim nd As NodeData
        Dim s As String
        Dim levelId As String = "null"
        Dim variable1 As String = "null"
        Dim variable2 As String = "null"
        Dim variable3 As String = "null"
        Dim sBatch As String

        bSaveOk = True
        Try
            Plan_Audit = ""
            ' Saving replaces every row for the visit. If the selected grid is empty, the visit is
            ' left with no rows. Delete and inserts run as one transaction: if an insert fails, the
            ' delete is undone too, GlobalErrorHandler gets the error and SaveBegin returns False.
            s = "delete from phys_exam_loss_enjoyment where visit_id = " & gnCurrentVisitId.ToString
            sBatch = "set xact_abort on; begin tran; " & s & "; "
            For Each cr As Row In fgSelectedItems.Rows
                If cr.Index <= 0 Then Continue For

                nd = CType(cr.UserData, NodeData)
                levelId = "null"
                variable1 = "null"
                variable2 = "null"
                variable3 = "null"

                ' levelId holds the item id here. An ItemLevelId of zero or less is written as
                ' null.
                If nd.ItemLevelId > 0 Then levelId = CStr(nd.ItemLevelId)
                If nd.Variable1 IsNot Nothing Then
                    ' Blank or whitespace values are stored as SQL null, not as an empty string.
                    ' Quotes go through FixQuotesForSql before being placed in the literal.
                    If nd.Variable1.Trim <> "" Then variable1 = "'" & FixQuotesForSql(nd.Variable1) & "'"
                End If
                If nd.Variable2 IsNot Nothing Then
                    If nd.Variable2.Trim <> "" Then variable2 = "'" & FixQuotesForSql(nd.Variable2) & "'"
                End If
                If nd.Variable3 IsNot Nothing Then
                    If nd.Variable3.Trim <> "" Then variable3 = "'" & FixQuotesForSql(nd.Variable3) & "'"
                End If

                s = "insert into phys_exam_loss_enjoyment " & _
                    "(visit_id, duress_loss_item_id, row_version, create_dt, variable1, variable2, variable3) values " & _
                    " (" & gnCurrentVisitId.ToString & "," & levelId & _
                        ",1, dbo.offsetdate(" & gTimeOffset.ToString & ")," & variable1 & "," & variable2 & "," & variable3 & ") "
                sBatch = sBatch & s & "; "
                ' This builds the same "id;" format as Prev_Audit, so PerformAudit can compare the
                ' two strings.
                Plan_Audit = Plan_Audit & levelId.ToString & ";"
            Next cr
            dbHelper.ExecuteNonQuery(gDBConnection1, CommandType.Text, sBatch & "commit tran")
        Catch ex As Exception
            bSaveOk = False
            GlobalErrorHandler(ex)
        End Try
    End Sub
    ''' <summary>
    ''' if the node is unchecked, add it to the selected items and show its variables
    ''' otherwise remove it from the selected items and clear the variables
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub fgLossEnjoyment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgLossEnjoyment.Click
        ' This ignores the header row and clicks outside any row. The toggle then acts on the
        ' current Row.
        If fgLossEnjoyment.MouseRow <= 0 Then Exit Sub
        Dim nRowIndex As Integer = fgLossEnjoyment.Row
        Dim nd As NodeData
        ' An unchecked node is being selected. Any other state means it is being deselected.
        If fgLossEnjoyment.Rows(nRowIndex).Node.Checked = CheckEnum.Unchecked Then
            AddFunctionalLimit(fgLossEnjoyment.Rows(nRowIndex).Node)
            PopulateVariablesTextBoxes(CType(fgLossEnjoyment.Rows(nRowIndex).UserData, NodeData))
        Else
            RemoveFunctionalLimit(fgLossEnjoyment.Rows(nRowIndex).Node)
            txtBox1.Text = ""
            txtBox2.Text = ""
            txtBox3.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Clicking a checkbox goes through the same add or remove toggle as clicking the row.
    ''' </summary>
    Private Sub fgLossEnjoyment_CellChecked(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgLossEnjoyment.CellChecked
        fgLossEnjoyment_Click(fgLossEnjoyment, EventArgs.Empty)
    End Sub


#Region " Checkboxes "
    Private Sub AddFunctionalLimit(ByVal node As C1.Win.C1FlexGrid.Node)
        Dim sRowText As String
        Dim snData As NodeData
        Dim nData As NodeData
        Dim l As StructAudits
        ' Recursing first means checking the root or a level node selects every item under it.
        ' Items already in the selected grid are skipped by the duplicate check below.
        For Each n As Node In node.Nodes
            AddFunctionalLimit(n)
        Next
        node.Checked = CheckEnum.Checked

        ' Only item nodes at level 2 have entries in the selected grid. The root is level 0 and
        ' levels are level 1.
        If node.Level >= 2 Then

            snData = CType(node.Row.UserData, NodeData)

            'exit if the item is already in the selected items grid
            For Each cr As Row In fgSelectedItems.Rows
                If cr.Index <= 0 Then Continue For

                nData = CType(cr.UserData, NodeData)
                If snData.LevelId = nData.LevelId And snData.SubLevelId = nData.SubLevelId And snData.ItemLevelId = nData.ItemLevelId Then
                    Exit Sub
                End If
            Next

            'Refine the text in row
            sRowText = fgLossEnjoyment.Rows(node.Row.Index).Item(0).ToString
            snData = CType(fgLossEnjoyment.Rows(node.Row.Index).UserData, NodeData)
            If snData.Variable1 IsNot Nothing Then
                If snData.Variable1.Trim <> "" Then
                    sRowText = sRowText.Replace("%1", snData.Variable1)
                End If
            End If

            If snData.Variable2 IsNot Nothing Then
                If snData.Variable2.Trim <> "" Then
                    sRowText = sRowText.Replace("%2", snData.Variable2)
                End If
            End If

            If snData.Variable3 IsNot Nothing Then
                If snData.Variable3.Trim <> "" Then
                    sRowText = sRowText.Replace("%3", snData.Variable3)
                End If
            End If

            Dim r As Row = fgSelectedItems.Rows.Add
            r.Item("description") = sRowText
            r.UserData = snData
            If r.Item("description").ToString.Contains("%1") Or r.Item("description").ToString.Contains("%2") Or r.Item("description").ToString.Contains("%3") Then
                r.Style = Me.cs4
            Else
                r.Style = Me.cs3
            End If
            ' DetailNode (green) marks the tree item as selected. RemoveFunctionalLimit sets it
            ' back to HeaderNode.
            node.Row.Style = cs2
            fgSelectedItems.Row = r.Index
            ' Add audit record when function limit is added.
            If bLoadComplete = True Then
                l = New StructAudits
                l.CurrentValue = snData.ItemLevelId.ToString & " - " & r.Item("description").ToString
                l.OriginalValue = ""
                l.Column = "Add Loss of Enjoyment"
                aPlanAudit.Add(l)
            End If
        End If
    End Sub

    Private Sub RemoveFunctionalLimit(ByVal node As C1.Win.C1FlexGrid.Node)
        Dim snData As NodeData
        Dim nData As NodeData
        Dim l As StructAudits

        For Each n As Node In node.Nodes
            RemoveFunctionalLimit(n)
        Next

        node.Checked = CheckEnum.Unchecked

        Dim inItem As String
        'DELETE FROM SELECTED ITEMS GRID
        If node.Level >= 2 Then
            Dim rr2 As Row = fgLossEnjoyment.Rows(node.Row.Index)
            snData = CType(rr2.UserData, NodeData)

            inItem = Nothing
            ' find row in item grid, remove it and exit loop 
            For Each r As Row In fgSelectedItems.Rows

                If r.Index <= 0 Then Continue For

                nData = CType(r.UserData, NodeData)
                If snData.LevelId = nData.LevelId And snData.SubLevelId = nData.SubLevelId And snData.ItemLevelId = nData.ItemLevelId Then
                    ' The description is kept so the removal audit can record the text that was
                    ' shown.
                    inItem = r.Item("description").ToString
                    fgSelectedItems.Rows.Remove(r)

                    Exit For 'exit from for loop
                End If
            Next
            ' Add audit record when functinal limit is removed
            If bLoadComplete = True AndAlso inItem IsNot Nothing Then
                l = New StructAudits
                l.CurrentValue = ""
                l.OriginalValue = snData.ItemLevelId.ToString & " - " & inItem
                l.Column = "Remove Loss of Enjoyment"
                aPlanAudit.Add(l)
            End If

            node.Row.Style = cs3
        End If
    End Sub
#End Region

    Private Sub PerformAudit()
        Dim l As StructAudits
        ' The audit runs only when the two id lists differ as strings. For example, "12;15;" at
        ' load and "12;15;" at save writes nothing. The same ids in another order still count as a
        ' change, because Prev_Audit follows reader order and Plan_Audit follows the selected
        ' grid's row order.
        If Prev_Audit = Plan_Audit Then Exit Sub
        For Each l In aPlanAudit
            ' Every recorded add and remove is written, including one that was later undone in the
            ' same session.
            AuditInsert(ZScreenId, gnCurrentPatientId, gnCurrentCaseId, gnCurrentVisitId, l.OriginalValue, l.CurrentValue, "phys_exam_loss_enjoyment", l.Column, "M")
        Next l
    End Sub
    Private Sub fgSelectedItems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgSelectedItems.Click
        'users select a selected item in the purple grid
        If fgSelectedItems.MouseRow <= 0 Then Exit Sub

        Dim nd As NodeData = CType(fgSelectedItems.Rows(fgSelectedItems.MouseRow).UserData, NodeData)

        Dim rr As NodeData

        'expand the nodes that correspond to this selection in the loss of enjoyment grid
        For Each r2 As Row In Me.fgLossEnjoyment.Rows

            If r2.Index <= 0 Then Continue For

            rr = CType(r2.UserData, NodeData)
            If nd.LevelId = rr.LevelId And nd.SubLevelId = rr.SubLevelId And nd.ItemLevelId = rr.ItemLevelId Then
                'User has selected a node (sub node or item node) and must 
                'expand the nodes so selected node can be seen
                ExpandParentNodes(r2.Node)
                fgLossEnjoyment.ShowCell(r2.Index, 0)
                Me.fgLossEnjoyment.Row = r2.Index

            End If
        Next
        PopulateVariablesTextBoxes(nd)

    End Sub
    'used for edit variables and removing of selected item
    Private Sub ExpandParentNodes(ByVal nNode As C1.Win.C1FlexGrid.Node)
        'all the parent nodes need to be expanded regardless if they are alrady expanded so a collaps and then expanding them will auto expand all the sub nodes
        If nNode Is Nothing Then Exit Sub
        If Not (nNode.Parent Is Nothing) Then ExpandParentNodes(nNode.Parent)
        ' Collapsing and then expanding forces the node open even if it was already expanded. The
        ' recursion above opens the outermost parent first.
        nNode.Collapsed = True
        nNode.Collapsed = False
    End Sub
#Region " Variables "
    Private Sub pbApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbApply.Click
        ' Row 0 is the header, so nothing is applied unless a selected item row is current.
        If fgSelectedItems.Row <= 0 Then Exit Sub

        Dim sVariable1 As String = txtBox1.Text
        Dim sVariable2 As String = txtBox2.Text
        Dim sVariable3 As String = txtBox3.Text
        Dim nRowIndex As Integer = fgSelectedItems.Row
        Dim snData As NodeData = CType(fgSelectedItems.Rows(nRowIndex).UserData, NodeData)

        ' The text is rebuilt from ItemLevelDesc rather than the current row text, so applying
        ' again replaces earlier values instead of finding no placeholders left. A blank box
        ' leaves that stored variable as it was.
        Dim sRowText As String = snData.ItemLevelDesc
        'assign 
        If sVariable1.Trim <> "" Then
            snData.Variable1 = sVariable1
            sRowText = sRowText.Replace("%1", sVariable1)
        End If
        If sVariable2.Trim <> "" Then
            snData.Variable2 = sVariable2
            sRowText = sRowText.Replace("%2", sVariable2)
        End If
        If sVariable3.Trim <> "" Then
            snData.Variable3 = sVariable3
            sRowText = sRowText.Replace("%3", sVariable3)
        End If
        fgSelectedItems.Item(nRowIndex, "description") = sRowText
        fgSelectedItems.Rows(nRowIndex).UserData = snData

        If sRowText.Contains("%1") Or sRowText.Contains("%2") Or sRowText.Contains("%3") Then
            fgSelectedItems.Rows(nRowIndex).Style = cs4
        Else
            fgSelectedItems.Rows(nRowIndex).Style = cs3

        End If

    End Sub
    Private Sub PopulateVariablesTextBoxes(ByVal nData As NodeData)
        txtBox1.Text = ""
        txtBox2.Text = ""
        txtBox3.Text = ""
        txtBox1.Text = nData.Variable1
        txtBox2.Text = nData.Variable2
        txtBox3.Text = nData.Variable3

    End Sub
    ''' <summary>
    ''' This is one audit entry. OriginalValue is empty for an add, and CurrentValue is empty for a
    ''' remove.
    ''' </summary>
    Private Structure StructAudits
        Dim OriginalValue As String
        Dim CurrentValue As String
        Dim Column As String
    End Structure
#End Region

End Class
