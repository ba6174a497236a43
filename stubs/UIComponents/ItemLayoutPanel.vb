' Stands in for the UIComponents XP panel library (third-party), written from this program's callers:
' the panel inside an XPPanel that lays out its items and paints its background.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.Layout

Namespace UIComponents

    ''' <summary>
    ''' Lays out its controls in rows: the rows and their order come from where the designer put the controls
    ''' (a control starts a new row when it lies below the first one of the current row). Rows start BorderMargin
    ''' from the top left and lie ItemSpacing apart; in a row each control keeps its designed left edge unless
    ''' that would overlap the one before (then it goes ItemSpacing after it), and is centred on the row's height.
    ''' The background is painted as BackgroundStyle says, from PanelGradient.
    ''' </summary>
    Public Class ItemLayoutPanel
        Inherits Panel
        Implements ISupportInitialize

        Private eStyle As BackgroundStyle = BackgroundStyle.Normal
        Private szBorderMargin As New Size(8, 4)
        Private nItemSpacing As Integer = 4
        Private gcPanel As GradientColor
        Private bInit As Boolean
        Private ReadOnly oRows As New RowLayout()

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property BackgroundStyle As BackgroundStyle
            Get
                Return eStyle
            End Get
            Set(ByVal value As BackgroundStyle)
                eStyle = value
                Invalidate()
            End Set
        End Property

        Public Property BorderMargin As Size
            Get
                Return szBorderMargin
            End Get
            Set(ByVal value As Size)
                szBorderMargin = value
                PerformLayout()
            End Set
        End Property

        Public Property ItemSpacing As Integer
            Get
                Return nItemSpacing
            End Get
            Set(ByVal value As Integer)
                nItemSpacing = value
                PerformLayout()
            End Set
        End Property

        Public Property PanelGradient As GradientColor
            Get
                Return gcPanel
            End Get
            Set(ByVal value As GradientColor)
                gcPanel = value
                Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            bInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            bInit = False
            PerformLayout()
        End Sub

        Public Overrides ReadOnly Property LayoutEngine As LayoutEngine
            Get
                Return oRows
            End Get
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If gcPanel Is Nothing Then Return
            Select Case eStyle
                Case BackgroundStyle.Normal
                    gcPanel.Fill(e.Graphics, ClientRectangle, LinearGradientMode.Vertical)
                Case BackgroundStyle.HorizontalCaption
                    gcPanel.Fill(e.Graphics, ClientRectangle, LinearGradientMode.Horizontal)
                Case BackgroundStyle.Flat
                    Using br As New SolidBrush(gcPanel.Start)
                        e.Graphics.FillRectangle(br, ClientRectangle)
                    End Using
            End Select
        End Sub

        Private Class RowLayout
            Inherits LayoutEngine

            Private bBusy As Boolean

            Public Overrides Function Layout(ByVal container As Object, ByVal args As LayoutEventArgs) As Boolean
                Dim ilp As ItemLayoutPanel = CType(container, ItemLayoutPanel)
                If ilp.bInit OrElse bBusy OrElse ilp.Controls.Count = 0 Then Return False
                bBusy = True
                Try
                    ' Designed order: top to bottom, then left to right (the index keeps equal places in order).
                    Dim items As New List(Of Control)
                    For Each c As Control In ilp.Controls
                        items.Add(c)
                    Next
                    Dim order = items.OrderBy(Function(c) c.Top).ThenBy(Function(c) c.Left).ToList()
                    Dim y As Integer = ilp.szBorderMargin.Height
                    Dim nStart As Integer = 0
                    While nStart < order.Count
                        Dim first As Control = order(nStart)
                        Dim nEnd As Integer = nStart + 1
                        While nEnd < order.Count AndAlso order(nEnd).Top < first.Bottom
                            nEnd += 1
                        End While
                        Dim row = order.GetRange(nStart, nEnd - nStart).OrderBy(Function(c) c.Left).ToList()
                        Dim nRowHeight As Integer = row.Max(Function(c) c.Height)
                        Dim x As Integer = ilp.szBorderMargin.Width
                        For Each c As Control In row
                            Dim nLeft As Integer = If(c Is row(0), Math.Max(c.Left, x), Math.Max(c.Left, x + ilp.nItemSpacing))
                            c.Location = New Point(nLeft, y + (nRowHeight - c.Height) \ 2)
                            x = nLeft + c.Width
                        Next
                        y += nRowHeight + ilp.nItemSpacing
                        nStart = nEnd
                    End While
                Finally
                    bBusy = False
                End Try
                Return False
            End Function
        End Class

    End Class

End Namespace
