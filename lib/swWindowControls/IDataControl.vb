Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A control that the base forms load from and save to a column of the screen's row.
    ''' </summary>
    Public Interface IDataControl
        Property ZColumnName() As String
        Property ZTableName() As String
        Property ZIsKey() As Boolean
        ''' <summary>Shows the column's stored value.</summary>
        Sub SetDatabaseValue(ByVal oValue As Object)
        ''' <summary>The value to store: DBNull for empty, Nothing when this control has no say (an unchecked radio button).</summary>
        Function GetDatabaseValue() As Object
    End Interface

End Namespace
