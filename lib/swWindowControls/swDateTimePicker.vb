Namespace Melralin.Solutions.swWindowControls

    ''' <summary>
    ''' A date picker bound to a column. A NULL date shows as a blank picker (or an unchecked one when
    ''' it has a check box); once the screen has loaded (bInitializing and bStayFalse cleared) a date
    ''' the user picks is shown in OriginalFormat.
    ''' </summary>
    Public Class swDateTimePicker
        Inherits DateTimePicker
        Implements IDataControl

        Public bInitializing As Boolean = True
        Public bStayFalse As Boolean = True
        Public bSkipValueChangedFormating As Boolean
        Public OriginalFormat As DateTimePickerFormat = DateTimePickerFormat.Short
        Private sUncheckedText As String

        Public Property ZColumnName As String Implements IDataControl.ZColumnName
        Public Property ZTableName As String Implements IDataControl.ZTableName
        Public Property ZIsKey As Boolean Implements IDataControl.ZIsKey
        Public Property ZControlId As Integer

        Private ReadOnly Property IsBlank As Boolean
            Get
                Return (Me.Format = DateTimePickerFormat.Custom AndAlso Me.CustomFormat = " ") OrElse (Me.ShowCheckBox AndAlso Not Me.Checked)
            End Get
        End Property

        ''' <summary>
        ''' Setting the text to "" blanks the picker.
        ''' </summary>
        Public Overrides Property Text As String
            Get
                Return If(IsBlank, "", MyBase.Text)
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) Then
                    Me.Format = DateTimePickerFormat.Custom
                    Me.CustomFormat = " "
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            If Not (bInitializing OrElse bStayFalse OrElse bSkipValueChangedFormating) AndAlso Me.Format = DateTimePickerFormat.Custom AndAlso Me.CustomFormat = " " Then
                Me.Format = OriginalFormat
            End If
            ShowCheckedFormat()
            MyBase.OnValueChanged(e)
        End Sub

        ' A click on the check box changes Checked without a ValueChanged.
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            ShowCheckedFormat()
        End Sub

        ''' <summary>
        ''' A picker with a check box whose CustomFormat is a text rather than a date pattern (the
        ''' designers' "No Value") shows that text while unchecked, and its date in OriginalFormat while checked.
        ''' </summary>
        Private Sub ShowCheckedFormat()
            If Not Me.ShowCheckBox Then Exit Sub
            If Me.Format = DateTimePickerFormat.Custom AndAlso If(Me.CustomFormat, "").Trim() <> "" AndAlso
               Me.CustomFormat.IndexOfAny("dMyHhmst".ToCharArray()) < 0 Then sUncheckedText = Me.CustomFormat
            If sUncheckedText Is Nothing Then Exit Sub
            If Me.Checked Then
                Me.Format = OriginalFormat
            Else
                Me.Format = DateTimePickerFormat.Custom
                Me.CustomFormat = sUncheckedText
            End If
        End Sub

        Public Sub SetDatabaseValue(ByVal oValue As Object) Implements IDataControl.SetDatabaseValue
            If IsDBNull(oValue) OrElse oValue Is Nothing OrElse Not IsDate(oValue) Then
                If Me.ShowCheckBox Then Me.Checked = False Else Me.Text = ""
            Else
                If Me.Format = DateTimePickerFormat.Custom AndAlso Me.CustomFormat = " " Then Me.Format = OriginalFormat
                Me.Value = CDate(oValue)
                If Me.ShowCheckBox Then Me.Checked = True
            End If
            ShowCheckedFormat()
        End Sub

        Public Function GetDatabaseValue() As Object Implements IDataControl.GetDatabaseValue
            If IsBlank Then Return DBNull.Value
            Return Me.Value
        End Function
    End Class

End Namespace
