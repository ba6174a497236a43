' Stands in for the UIComponents XP panel library (third-party), written from this program's callers:
' a scrolling group that stacks its XPPanels one under another.
Imports System.Windows.Forms.Layout

Namespace UIComponents

    ''' <summary>
    ''' Stacks its XPPanels from top to bottom, PanelSpacing apart and BorderMargin from its edges, as wide as the
    ''' group; the last one added is the top one, as the designers place them. Hidden panels take no room; the stack
    ''' is redone when a panel collapses, expands, shows or hides. AutoScroll scrolls a stack longer than the group.
    ''' </summary>
    Public Class XPPanelGroup
        Inherits Panel
        Implements ISupportInitialize

        Private nPanelSpacing As Integer = 8
        Private szBorderMargin As New Size(8, 8)
        Private gcPanel As GradientColor
        Private bInit As Boolean
        Private ReadOnly oStack As New StackLayout()

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property PanelSpacing As Integer
            Get
                Return nPanelSpacing
            End Get
            Set(ByVal value As Integer)
                nPanelSpacing = value
                PerformLayout()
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
                Return oStack
            End Get
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If gcPanel IsNot Nothing Then gcPanel.Fill(e.Graphics, ClientRectangle, Drawing2D.LinearGradientMode.Vertical)
        End Sub

        Private Class StackLayout
            Inherits LayoutEngine

            Private bBusy As Boolean

            Public Overrides Function Layout(ByVal container As Object, ByVal args As LayoutEventArgs) As Boolean
                Dim grp As XPPanelGroup = CType(container, XPPanelGroup)
                If grp.bInit OrElse bBusy Then Return False
                bBusy = True
                Try
                    Dim ptScroll As Point = grp.AutoScrollPosition
                    Dim nWidth As Integer = Math.Max(0, grp.ClientSize.Width - 2 * grp.szBorderMargin.Width)
                    Dim y As Integer = grp.szBorderMargin.Height
                    For i As Integer = grp.Controls.Count - 1 To 0 Step -1
                        Dim xp As XPPanel = TryCast(grp.Controls(i), XPPanel)
                        If xp Is Nothing OrElse Not xp.Visible Then Continue For
                        xp.SetBounds(grp.szBorderMargin.Width + ptScroll.X, y + ptScroll.Y, nWidth, 0, BoundsSpecified.Location Or BoundsSpecified.Width)
                        y += xp.Height + grp.nPanelSpacing
                    Next
                Finally
                    bBusy = False
                End Try
                Return False
            End Function
        End Class

    End Class

End Namespace
