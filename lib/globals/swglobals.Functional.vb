Namespace Melralin.Solutions.globals

    Partial Public Module swglobals

        ''' <summary>
        ''' What a row of a check tree (functional limits, duties under duress, loss of enjoyment) stands
        ''' for: the ids and texts of its level, sub-level and item (0 and Nothing above the row's own
        ''' depth), its sequence number, and the values the user gave an item's %1..%3 variables.
        ''' </summary>
        Public Structure NodeData
            Public LevelId As Integer
            Public LevelDesc As String
            Public SubLevelId As Integer
            Public SubLevelDesc As String
            Public ItemLevelId As Integer
            Public ItemLevelDesc As String
            Public SeqNo As Integer
            Public Variable1 As String
            Public Variable2 As String
            Public Variable3 As String
        End Structure

    End Module

End Namespace
