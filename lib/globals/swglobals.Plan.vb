Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals

    ' What the Plan screen (SOAPPlan2) uses: its settings, the plan rows copied from one visit to paste
    ' into another, and a text helper.
    Partial Public Module swglobals

#Region " Plan settings"
        ''' <summary>"Key": plan rows are listed in their plan_order; otherwise by description.</summary>
        Public gPlanSortOrder As String = ""
        ''' <summary>The Plan screen counts the visits of a plan from its start date ("#n of N").</summary>
        Public gEnablePlanCounter As Boolean
        ''' <summary>Screens show plain text boxes in place of the pen number boxes.</summary>
        Public gHideInkEditFields As Boolean

        ''' <summary>
        ''' Reads the plan settings from system_settings ('Y' turns a switch on).
        ''' </summary>
        Public Sub LoadPlanSettings()
            Dim cmd As New SqlCommand("select plan_sort_order, enable_plan_counter, hide_ink_edit_fields from system_settings", gDBConnection2)
            Using dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    gPlanSortOrder = sNullToEmpty(dr("plan_sort_order")).Trim()
                    gEnablePlanCounter = sNullToEmpty(dr("enable_plan_counter")) = "Y"
                    gHideInkEditFields = sNullToEmpty(dr("hide_ink_edit_fields")) = "Y"
                End If
            End Using
        End Sub
#End Region

#Region " Plan copy"
        ''' <summary>
        ''' One copied row of a visit's plan: the treatment, its frequency, diagnosis and purpose, the
        ''' text the grid shows and the row's height.
        ''' </summary>
        Public Structure PlanCopy
            Dim TreatmentId As String
            Dim DisplayText As String
            Dim FreqCount As String
            Dim Freq As String
            Dim FreqTime As String
            Dim FreqDuration As String
            Dim FreqDurationSpan As String
            Dim DiagnosticId As String
            Dim Purpose As String
            Dim RowHeight As Integer
        End Structure

        ''' <summary>The plan rows last copied, for pasting into another visit's plan.</summary>
        Public gPlanCopyList As New List(Of PlanCopy)
#End Region

        ''' <summary>
        ''' How many times sFind occurs in sText, counting occurrences that do not overlap.
        ''' </summary>
        Public Function CountDistinctIndexesOf(ByVal sFind As String, ByVal sText As String) As Integer
            Dim nCount As Integer = 0
            If String.IsNullOrEmpty(sFind) OrElse String.IsNullOrEmpty(sText) Then Return 0
            Dim nIndex As Integer = sText.IndexOf(sFind, StringComparison.Ordinal)
            While nIndex >= 0
                nCount += 1
                nIndex = sText.IndexOf(sFind, nIndex + sFind.Length, StringComparison.Ordinal)
            End While
            Return nCount
        End Function

    End Module

End Namespace
