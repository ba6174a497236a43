Imports Melralin.Solutions.globals

' Global namespace: the screens reach it both as swAdditionalDetails.swButtonDetails and through
' "Imports swAdditionalDetails" from inside Melralin.Solutions.chirowrite.SOAP.
Namespace swAdditionalDetails

    ''' <summary>
    ''' The small pain-scale button beside a body area's choice. A click offers the levels 0 to 10
    ''' (and Clear) for the area named by ZLabelControl; the chosen level is PainScale and shows on
    ''' the button. For ZDetailType Worse the button only works while ZColumnControl (the area's
    ''' Worse choice) is checked. The screen stores PainScale itself.
    ''' </summary>
    Public Class swButtonDetails
        Inherits Button
        Implements System.ComponentModel.ISupportInitialize

        Private cColumnControl As Control
        Private sPainScale As String = ""
        Private WithEvents mnuLevels As New ContextMenuStrip()

        Public Property ZLabelControl As Control
        Public Property ZDetailType As swglobals.AdditionalDetailsType

        Public Sub New()
            Me.Font = New Font("Microsoft Sans Serif", 6.75!)
            For n As Integer = 0 To 10
                mnuLevels.Items.Add(n.ToString())
            Next
            mnuLevels.Items.Add("Clear")
        End Sub

        ''' <summary>The control whose column the pain level belongs to.</summary>
        Public Property ZColumnControl As Control
            Get
                Return cColumnControl
            End Get
            Set(ByVal value As Control)
                If TypeOf cColumnControl Is RadioButton Then RemoveHandler CType(cColumnControl, RadioButton).CheckedChanged, AddressOf ColumnControl_CheckedChanged
                cColumnControl = value
                If TypeOf cColumnControl Is RadioButton Then AddHandler CType(cColumnControl, RadioButton).CheckedChanged, AddressOf ColumnControl_CheckedChanged
                ShowState()
            End Set
        End Property

        ''' <summary>The pain level, "0" to "10"; "" when none is given.</summary>
        Public Property PainScale As String
            Get
                Return sPainScale
            End Get
            Set(ByVal value As String)
                sPainScale = If(value, "")
                ShowState()
            End Set
        End Property

        Private Sub ShowState()
            Me.Invalidate()
            If ZDetailType = swglobals.AdditionalDetailsType.Worse AndAlso TypeOf cColumnControl Is RadioButton Then
                Me.Enabled = CType(cColumnControl, RadioButton).Checked
            End If
        End Sub

        Private Sub ColumnControl_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            ShowState()
        End Sub

        ' The button is too small for a Button's own text margins, so the level is drawn here.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, If(sPainScale = "", "...", sPainScale), Me.Font, Me.ClientRectangle,
                                  If(Me.Enabled, Me.ForeColor, SystemColors.GrayText),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPadding)
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            mnuLevels.Show(Me, New Point(0, Me.Height))
        End Sub

        Private Sub mnuLevels_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles mnuLevels.ItemClicked
            PainScale = If(e.ClickedItem.Text = "Clear", "", e.ClickedItem.Text)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ShowState()
        End Sub

    End Class

End Namespace
