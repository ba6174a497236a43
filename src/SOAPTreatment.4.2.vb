' Runs when a cell of the fgArea2 grid is about to be edited. Columns 0 and 3 can never be edited.
' For every other column, it fills the cell's drop-down with the labels that come after the label
' in column 1 of the same row. That list is then cleared when ShowListingsOnly is True. When the
' global listings flag is set, the output of GetListings is appended to it.
Imports ChiroNotes.melralin.solutions.swfunctions
Imports Melralin.Ink
Imports Microsoft.Ink
Imports Melralin.Solutions.chirowrite.melralin.solutions
Imports Melralin.Solutions.chirowrite.ComplaintsBuilder

Partial Public Class SOAPTreatment
    Inherits Global.Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' The ComboList is rebuilt on every edit, so each row gets a list that depends on its own
    ''' column 1 value. This includes edits to column 1 itself.
    ''' </summary>
    Private Sub fgArea2_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles fgArea2.BeforeEdit
        Select Case e.Col
            Case 0, 3 ' DO NOT ALLOW!
                ' Cancelling here stops the edit, so the user cannot change these columns through
                ' the grid.
                e.Cancel = True
            Case Else

                ' Column 1 is matched against CList, TList, LList and SList in that order. A value
                ' that appears in none of them gets no drop-down.
                If CList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                    If fgArea2(e.Row, 1) = "C0" Then
                        ' Only labels after the start one are offered. For example, "C5" in column
                        ' 1 gives "C6|C7|". Each list keeps a trailing "|" so later text can be
                        ' added to the end.
                        fgArea2.ComboList = "C1|C2|C3|C4|C5|C6|C7|"
                    ElseIf fgArea2(e.Row, 1) = "C1" Then
                        fgArea2.ComboList = "C2|C3|C4|C5|C6|C7|"
                    ElseIf fgArea2(e.Row, 1) = "C2" Then
                        fgArea2.ComboList = "C3|C4|C5|C6|C7|"
                    ElseIf fgArea2(e.Row, 1) = "C3" Then
                        fgArea2.ComboList = "C4|C5|C6|C7|"
                    ElseIf fgArea2(e.Row, 1) = "C4" Then
                        fgArea2.ComboList = "C5|C6|C7|"
                    ElseIf fgArea2(e.Row, 1) = "C5" Then
                        fgArea2.ComboList = "C6|C7|"
                    ElseIf fgArea2(e.Row, 1) = "C6" Then
                        fgArea2.ComboList = "C7|"
                    Else
                        ' A value that is in CList but has no branch here, such as "C7", gets no
                        ' drop-down.
                        fgArea2.ComboList = Nothing
                    End If
                Else
                    ' Here "T11" gives only "T12|", and "T1" gives all eleven labels from "T2" to
                    ' "T12".
                    If TList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                        If fgArea2(e.Row, 1) = "T1" Then
                            fgArea2.ComboList = "T2|T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T2" Then
                            fgArea2.ComboList = "T3|T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T3" Then
                            fgArea2.ComboList = "T4|T5|T6|T7|T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T4" Then
                            fgArea2.ComboList = "T5|T6|T7|T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T5" Then
                            fgArea2.ComboList = "T6|T7|T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T6" Then
                            fgArea2.ComboList = "T7|T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T7" Then
                            fgArea2.ComboList = "T8|T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T8" Then
                            fgArea2.ComboList = "T9|T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T9" Then
                            fgArea2.ComboList = "T10|T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T10" Then
                            fgArea2.ComboList = "T11|T12|"
                        ElseIf fgArea2(e.Row, 1) = "T11" Then
                            fgArea2.ComboList = "T12|"
                        Else
                            fgArea2.ComboList = Nothing
                        End If
                    Else
                        ' Here "L4" gives "L5|". Any other LList value with no branch, such as
                        ' "L5", clears the list.
                        If LList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                            If fgArea2(e.Row, 1) = "L1" Then
                                fgArea2.ComboList = "L2|L3|L4|L5|"
                            ElseIf fgArea2(e.Row, 1) = "L2" Then
                                fgArea2.ComboList = "L3|L4|L5|"
                            ElseIf fgArea2(e.Row, 1) = "L3" Then
                                fgArea2.ComboList = "L4|L5|"
                            ElseIf fgArea2(e.Row, 1) = "L4" Then
                                fgArea2.ComboList = "L5|"
                            Else
                                fgArea2.ComboList = Nothing
                            End If
                        Else
                            ' "S1" is the only SList value with a following label, so it gets just
                            ' "S2|".
                            If SList.IndexOf(fgArea2(e.Row, 1)) <> -1 Then
                                If fgArea2(e.Row, 1) = "S1" Then
                                    fgArea2.ComboList = "S2|"
                                Else
                                    fgArea2.ComboList = Nothing
                                End If
                            Else
                                fgArea2.ComboList = Nothing
                            End If
                        End If
                    End If
                End If

                ' This check overrides whatever list was chosen above, so only the listings added
                ' below can appear.
                If ShowListingsOnly = True Then
                    fgArea2.ComboList = Nothing
                End If

                ' When the flag is set, the GetListings text is added to the chosen list. If the
                ' list is Nothing, VB treats it as an empty string, so the listings become the
                ' whole list.
                If chirowrite.melralin.solutions.globals.swglobals.gEnableListingsOnTreatment = True Then

                    ' GetListings is passed the column 1 value, the same key that chose the list
                    ' above.
                    fgArea2.ComboList = fgArea2.ComboList & GetListings(fgArea2(e.Row, 1))

                End If
        End Select
    End Sub

End Class
