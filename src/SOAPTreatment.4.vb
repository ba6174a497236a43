' Handles the start of an edit in the fgArea2 grid by deciding what kind of input the target cell
' gets. Columns 0 and 3 stay free text and cannot be edited; every other column gets a dropdown
' built from the spinal segment stored in column 1 of the same row. The dropdown offers only
' segments below that start segment within the same region, matched against CList, TList, LList or
' SList. Two global switches then adjust the result: one clears the list and the other appends
' listings. With Option Strict Off, the cell values (typed as Object) can be compared directly
' with string literals.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports melralin.SchedulerShared.classes
Imports melralin.SchedulerShared.classes.Patient
Imports melralin.userControls.InkEnabler
Imports Leszynski.Windows.UI
Imports System.Drawing.Drawing2D
Imports C1.Win.C1FlexGrid
Imports melralin.solutions.globals.swglobals
Partial Public Class SOAPTreatment
    Inherits Global.melralin.solutions.swfrmWfStandard.swfrmWfStandard

#Region " Form Region "

#End Region

#Region " Events Region "


    ''' <summary>
    ''' The ComboList is set on the grid itself, not on one cell, so it is reassigned on every edit;
    ''' otherwise a list built for an earlier row would carry over into this one.
    ''' </summary>
    Private Sub fgArea2_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgArea2.BeforeEdit
        ' Or evaluates both comparisons, which is harmless here because each one only compares an
        ' integer.
        If e.Col = 0 Or e.Col = 3 Then  'no comobs here...free text only
            ' Cancelling stops the editor from opening, so these columns can only be filled in
            ' code.
            e.Cancel = True  'don't allow edit...
        Else
            'make sure column has proper combolist based on standards if any

            If CList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                'cervical traces
                If fgArea2.Item(e.Row, 1) = "C0" Then
                    ' Each branch lists only the segments after the starting one, so a trace can
                    ' only run downward. For example, "C3" in column 1 gives the choices C4
                    ' through C7.
                    fgArea2.ComboList = "C1|C2|C3|C4|C5|C6|C7|"
                ElseIf fgArea2.Item(e.Row, 1) = "C1" Then
                    fgArea2.ComboList = "C2|C3|C4|C5|C6|C7|"
                ElseIf fgArea2.Item(e.Row, 1) = "C2" Then
                    fgArea2.ComboList = "C3|C4|C5|C6|C7|"
                ElseIf fgArea2.Item(e.Row, 1) = "C3" Then
                    fgArea2.ComboList = "C4|C5|C6|C7|"
                ElseIf fgArea2.Item(e.Row, 1) = "C4" Then
                    fgArea2.ComboList = "C5|C6|C7|"
                ElseIf fgArea2.Item(e.Row, 1) = "C5" Then
                    fgArea2.ComboList = "C6|C7|"
                ElseIf fgArea2.Item(e.Row, 1) = "C6" Then
                    fgArea2.ComboList = "C7|"
                Else
                    ' This covers values that are in CList but have no entry here, such as C7,
                    ' which has no lower cervical segment to offer.
                    fgArea2.ComboList = Nothing
                End If

            ElseIf TList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                'thoracic traces
                If fgArea2.Item(e.Row, 1) = "T1" Then
                    ' The thoracic chain follows the same rule: "T9" offers T10, T11 and T12.
                    fgArea2.ComboList = "T2|T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T2" Then
                    fgArea2.ComboList = "T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T3" Then
                    fgArea2.ComboList = "T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T4" Then
                    fgArea2.ComboList = "T5|T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T5" Then
                    fgArea2.ComboList = "T6|T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T6" Then
                    fgArea2.ComboList = "T7|T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T7" Then
                    fgArea2.ComboList = "T8|T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T8" Then
                    fgArea2.ComboList = "T9|T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T9" Then
                    fgArea2.ComboList = "T10|T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T10" Then
                    fgArea2.ComboList = "T11|T12|"
                ElseIf fgArea2.Item(e.Row, 1) = "T11" Then
                    fgArea2.ComboList = "T12|"
                Else
                    ' T12 and any other TList value not matched above fall through to this branch,
                    ' which leaves no dropdown.
                    fgArea2.ComboList = Nothing
                End If

            ElseIf LList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                'Lumbar traces
                If fgArea2.Item(e.Row, 1) = "L1" Then
                    ' For example, "L3" offers L4 and L5 only.
                    fgArea2.ComboList = "L2|L3|L4|L5|"
                ElseIf fgArea2.Item(e.Row, 1) = "L2" Then
                    fgArea2.ComboList = "L3|L4|L5|"
                ElseIf fgArea2.Item(e.Row, 1) = "L3" Then
                    fgArea2.ComboList = "L4|L5|"
                ElseIf fgArea2.Item(e.Row, 1) = "L4" Then
                    fgArea2.ComboList = "L5|"
                Else
                    fgArea2.ComboList = Nothing
                End If

            ElseIf SList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                'sacrum traces
                If fgArea2.Item(e.Row, 1) = "S1" Then
                    ' S1 is the only sacral segment with a successor, which is S2.
                    fgArea2.ComboList = "S2|"
                Else
                    fgArea2.ComboList = Nothing
                End If
            Else
                ' If the column 1 value is in none of the four lists, there is no region to trace,
                ' so the cell stays free text.
                fgArea2.ComboList = Nothing  'no combolist...so freetext only!...
            End If

            ' This check runs after the region lists are built, so it overrides whatever dropdown
            ' was just chosen.
            If ShowListingsOnly Then
                'only listings, suppress sublux names
                fgArea2.ComboList = Nothing  'make free text
            End If

            ' In VB, & treats Nothing as an empty string, so the listings still form a usable list
            ' when the branches above left ComboList as Nothing.
            If gEnableListingsOnTreatment Then
                'add in listings
                fgArea2.ComboList = fgArea2.ComboList & GetListings(fgArea2.Item(e.Row, 1))
            End If

        End If

    End Sub

#End Region


End Class
