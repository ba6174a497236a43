Imports Melralin.Solutions.globals

Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A combo box bound to a column by its selected value. LoadComboBox fills it with the rows of the
    ''' query that combo_boxes holds for ZComboBoxId: first column the value, second the text.
    ''' </summary>
    Public Class swComboBox
        Inherits ComboBox
        Implements IDataControl

        Private oItems As DataTable
        Private bLoading As Boolean

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey
        Public Property ZControlId As Integer
        Public Property ZDataType As String
        Public Property ZComboBoxId As Integer

        Public Sub LoadComboBox()
            Dim cmd As New SqlCommand("select query_text from combo_boxes where combo_box_id = @combo_box_id", gDBConnection1)
            cmd.Parameters.AddWithValue("@combo_box_id", ZComboBoxId)
            Dim sQuery As String = sNullToEmpty(cmd.ExecuteScalar())
            Dim oTable As New DataTable()
            If sQuery <> "" Then
                Dim oLoaded As New DataTable()
                Using dr As SqlDataReader = New SqlCommand(sQuery, gDBConnection1).ExecuteReader()
                    oLoaded.Load(dr)
                End Using
                oTable.Columns.Add("value", GetType(Object))
                oTable.Columns.Add("text", GetType(String))
                For Each r As DataRow In oLoaded.Rows
                    oTable.Rows.Add(r(0), sNullToEmpty(r(1)))
                Next
            End If
            SetItems(oTable)
        End Sub

        ''' <summary>
        ''' Adds one item, as LoadComboBox's rows are.
        ''' </summary>
        Public Sub AddItem(ByVal oValue As Object, ByVal sText As String)
            If oItems Is Nothing Then
                Dim oTable As New DataTable()
                oTable.Columns.Add("value", GetType(Object))
                oTable.Columns.Add("text", GetType(String))
                SetItems(oTable)
            End If
            oItems.Rows.Add(oValue, sText)
        End Sub

        ''' <summary>
        ''' Loads the list with nothing selected. Binding the list selects its first row for a moment;
        ''' that is no choice, so it raises no SelectedIndexChanged.
        ''' </summary>
        Private Sub SetItems(ByVal oTable As DataTable)
            bLoading = True
            oItems = oTable
            Me.DataSource = Nothing
            Me.DisplayMember = "text"
            Me.ValueMember = "value"
            Me.DataSource = oItems
            Me.SelectedIndex = -1
            bLoading = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not bLoading Then MyBase.OnSelectedIndexChanged(e)
        End Sub

        ''' <summary>
        ''' The list's position chooses no entry: Mono would put a list cleared by SelectedIndex = -1
        ''' back on its first row.
        ''' </summary>
        Protected Overrides ReadOnly Property AllowSelection As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Setting the text to "" clears the choice, as Nothing does (Mono keeps a drop-down list's).
        ''' </summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = If(value = "", Nothing, value)
            End Set
        End Property

        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            Me.SelectedIndex = -1
            If IsDBNull(oValue) OrElse oValue Is Nothing OrElse oItems Is Nothing Then Exit Sub
            For i As Integer = 0 To oItems.Rows.Count - 1
                If String.Equals(sNullToEmpty(oItems.Rows(i)(0)), oValue.ToString(), StringComparison.OrdinalIgnoreCase) Then
                    Me.SelectedIndex = i
                    Exit Sub
                End If
            Next
        End Sub

        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If Me.SelectedIndex < 0 OrElse Me.SelectedValue Is Nothing Then Return DBNull.Value
            Return Me.SelectedValue
        End Function
    End Class

End Namespace
