' Lets notes text boxes grow upward while they are being edited and shrink back afterwards, as
' long as gExpandNotesText is set. Each GotFocus handler adds a fixed height (200 or 300 pixels)
' and moves the box up by the same amount, so its bottom edge stays where it was. The matching
' LostFocus handler undoes both changes. Clicks on the tab pages and some labels go through
' OutsideClick, which collapses each listed box the click falls outside and then moves focus to
' SwLabel4.
Imports System.Data.SqlClient
Imports Leszynski.ink
Imports System.Drawing.Printing
Imports Melralin.Solutions.globals

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private Enum GroupType
        Selected = 1
        Prior = 2
        Normal = 3
    End Enum

    ''' <summary>
    ''' Example: a box at Top 400 with Height 120 becomes Top 200 with Height 320, and its bottom
    ''' stays at 520. Because of the Height &lt; 200 test, a box that is already 200 or taller is
    ''' left alone, so focusing it again does not add more growth.
    ''' </summary>
    Private Sub SwTextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox6.GotFocus
        If gExpandNotesText Then
            If SwTextBox6.Height < 200 Then
                SwTextBox6.Location += New Point(0, -200)
                SwTextBox6.Height += 200
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses the GotFocus change. The Height &gt; 200 test means a second call does nothing, for
    ''' example when OutsideClick runs it and then the real LostFocus fires.
    ''' </summary>
    Private Sub SwTextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwTextBox6.LostFocus
        If gExpandNotesText Then
            If SwTextBox6.Height > 200 Then
                SwTextBox6.Location += New Point(0, 200)
                SwTextBox6.Height -= 200
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same scheme with a 300-pixel step: a box at Top 500 with Height 90 becomes Top 200
    ''' with Height 390.
    ''' </summary>
    Private Sub SwTextBox10_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwTextBox10.GotFocus
        If gExpandNotesText Then
            If SwTextBox10.Height < 300 Then
                SwTextBox10.Location += New Point(0, -300)
                SwTextBox10.Height += 300
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other collapse handlers here, this one checks only the height, so it shrinks the
    ''' box whatever gExpandNotesText holds.
    ''' </summary>
    Private Sub SwTextBox10_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwTextBox10.LostFocus
        If SwTextBox10.Height > 300 Then
            SwTextBox10.Location += New Point(0, 300)
            SwTextBox10.Height -= 300
        End If
    End Sub

    ''' <summary>
    ''' Uses the 300-pixel step, and the Height &lt; 300 test prevents repeated growth.
    ''' </summary>
    Private Sub SwTextBox11_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwTextBox11.GotFocus
        If gExpandNotesText Then
            If SwTextBox11.Height < 300 Then
                SwTextBox11.Location += New Point(0, -300)
                SwTextBox11.Height += 300
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restores the position and height set by the GotFocus handler above, and only when the box is
    ''' still expanded.
    ''' </summary>
    Private Sub SwTextBox11_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwTextBox11.LostFocus
        If gExpandNotesText Then
            If SwTextBox11.Height > 300 Then
                SwTextBox11.Location += New Point(0, 300)
                SwTextBox11.Height -= 300
            End If
        End If
    End Sub


    ''' <summary>
    ''' Sends mouse clicks on the sixteen tab pages and three labels to one shared outside-click
    ''' routine.
    ''' </summary>
    Private Sub TabPage1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseClick, TabPage2.MouseClick, TabPage3.MouseClick, TabPage4.MouseClick, TabPage5.MouseClick, TabPage6.MouseClick, TabPage7.MouseClick, TabPage8.MouseClick, TabPage9.MouseClick, TabPage10.MouseClick, TabPage11.MouseClick, TabPage12.MouseClick, TabPage13.MouseClick, TabPage14.MouseClick, TabPage15.MouseClick, TabPage16.MouseClick, SwLabel2.MouseClick, SwLabel10.MouseClick, SwLabel27.MouseClick
        OutsideClick(sender, e)
    End Sub

    ''' <summary>
    ''' Checks the click point against each box's Left, Right, Top and Bottom edges. Because the
    ''' comparisons are strict, a point on the border counts as inside. For each box the click
    ''' misses, that box's LostFocus handler is called directly with EventArgs.Empty. The handler's
    ''' own height guard decides whether anything actually shrinks.
    ''' </summary>
    Private Sub OutsideClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If gExpandNotesText Then

            If e.X < SwTextBox4.Left Or e.X > SwTextBox4.Right Or e.Y < SwTextBox4.Top Or e.Y > SwTextBox4.Bottom Then
                SwTextBox4_LostFocus(SwTextBox4, EventArgs.Empty)
            End If

            If e.X < SwTextBox7.Left Or e.X > SwTextBox7.Right Or e.Y < SwTextBox7.Top Or e.Y > SwTextBox7.Bottom Then
                SwTextBox7_LostFocus(SwTextBox7, EventArgs.Empty)
            End If

            If e.X < SwTextBox2.Left Or e.X > SwTextBox2.Right Or e.Y < SwTextBox2.Top Or e.Y > SwTextBox2.Bottom Then
                SwTextBox2_LostFocus(SwTextBox2, EventArgs.Empty)
            End If

            If e.X < SwTextBox8.Left Or e.X > SwTextBox8.Right Or e.Y < SwTextBox8.Top Or e.Y > SwTextBox8.Bottom Then
                SwTextBox8_LostFocus(SwTextBox8, EventArgs.Empty)
            End If
            If e.X < SwTextBox9.Left Or e.X > SwTextBox9.Right Or e.Y < SwTextBox9.Top Or e.Y > SwTextBox9.Bottom Then
                SwTextBox9_LostFocus(SwTextBox9, EventArgs.Empty)
            End If
            If e.X < SwTextBox12.Left Or e.X > SwTextBox12.Right Or e.Y < SwTextBox12.Top Or e.Y > SwTextBox12.Bottom Then
                SwTextBox12_LostFocus(SwTextBox12, EventArgs.Empty)
            End If

            If e.X < SwTextBox1.Left Or e.X > SwTextBox1.Right Or e.Y < SwTextBox1.Top Or e.Y > SwTextBox1.Bottom Then
                SwTextBox1_LostFocus(SwTextBox1, EventArgs.Empty)
            End If

            If e.X < SwTextBox3.Left Or e.X > SwTextBox3.Right Or e.Y < SwTextBox3.Top Or e.Y > SwTextBox3.Bottom Then
                SwTextBox3_LostFocus(SwTextBox3, EventArgs.Empty)
            End If

            If e.X < SwTextBox5.Left Or e.X > SwTextBox5.Right Or e.Y < SwTextBox5.Top Or e.Y > SwTextBox5.Bottom Then
                SwTextBox5_LostFocus(SwTextBox5, EventArgs.Empty)
            End If
            If e.X < SwTextBox6.Left Or e.X > SwTextBox6.Right Or e.Y < SwTextBox6.Top Or e.Y > SwTextBox6.Bottom Then
                SwTextBox6_LostFocus(SwTextBox6, EventArgs.Empty)
            End If

            If e.X < SwTextBox10.Left Or e.X > SwTextBox10.Right Or e.Y < SwTextBox10.Top Or e.Y > SwTextBox10.Bottom Then
                SwTextBox10_LostFocus(SwTextBox10, EventArgs.Empty)
            End If

            If e.X < SwTextBox11.Left Or e.X > SwTextBox11.Right Or e.Y < SwTextBox11.Top Or e.Y > SwTextBox11.Bottom Then
                SwTextBox11_LostFocus(SwTextBox11, EventArgs.Empty)
            End If

            If e.X < txtFixationNotes.Left Or e.X > txtFixationNotes.Right Or e.Y < txtFixationNotes.Top Or e.Y > txtFixationNotes.Bottom Then
                txtFixationNotes_LostFocus(txtFixationNotes, EventArgs.Empty)
            End If
            ' Moving focus to a label makes a focused text box raise its real LostFocus event. The
            ' height guards turn that into a no-op for a box that was already collapsed above.
            Me.ActiveControl = SwLabel4
        End If
    End Sub

    ''' <summary>
    ''' Gives the fixation notes box the same upward 300-pixel growth as the other notes boxes.
    ''' </summary>
    Private Sub txtFixationNotes_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFixationNotes.GotFocus
        If gExpandNotesText Then
            If txtFixationNotes.Height < 300 Then
                txtFixationNotes.Location += New Point(0, -300)
                txtFixationNotes.Height += 300
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shrinks the box only when gExpandNotesText is set and the height is over 300, so it can be
    ''' called twice safely in a row.
    ''' </summary>
    Private Sub txtFixationNotes_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFixationNotes.LostFocus
        If gExpandNotesText Then
            If txtFixationNotes.Height > 300 Then
                txtFixationNotes.Location += New Point(0, 300)
                txtFixationNotes.Height -= 300
            End If
        End If
    End Sub

End Class
