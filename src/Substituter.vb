' A dialog that fills one placeholder tag in a phrase with a value from the user. A tag starting
' with "##" asks for free text typed on the on-screen keypad; any other tag holds a "^^"-wrapped,
' "^"-separated list whose first entry labels the tag and whose other entries become selectable
' grid rows. On Finished, the phrase with the tag replaced is written to gTempString1 and the
' dialog returns OK. Load sets bListItems, which decides the mode that Start Over and Finished
' use.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports melralin.solutions.globals
Imports C1.Win.C1FlexGrid
Public Class Substituter
    Inherits System.Windows.Forms.Form
    Dim _Phrase As String
    Dim _Tag As String

    ''' <summary>
    ''' The form only reads Phrase; the result goes out through gTempString1, not through this
    ''' parameter.
    ''' </summary>
    Public Sub New(ByVal SubTag As String, ByRef Phrase As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _Tag = SubTag
        _Phrase = Phrase

    End Sub

    Private Sub ObdatorPhraseSubstituter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ListItem As Row
        Dim i As Integer
        Dim Items() As String
        Dim cDecodeDelim(0) As Char

        Dim StartFlag As Integer
        Dim EndFlag As Integer
        Dim sToParse As String

        cDecodeDelim(0) = Convert.ToChar("^")

        fgItems.Styles.Add("Selected")
        fgItems.Styles("Selected").BackColor = Color.PaleGreen

        fgItems.Styles.EmptyArea.BackColor = Color.White

        ' The tag must be at least two characters long, or Substring throws.
        If _Tag.Substring(0, 2) = "##" Then
            txtTag.Text = _Tag.Replace("##", "")
            fgItems.Visible = False
        Else
            bListItems = True
            fgItems.Visible = True
            fgItems.Rows.RemoveRange(0, fgItems.Rows.Count)

            ' For "^^Colour^red^blue^^", StartFlag is 0 and EndFlag is 17, so sToParse is
            ' "Colour^red^blue". "Colour" becomes the label, and "red" and "blue" become grid
            ' rows.
            StartFlag = _Tag.IndexOf("^^")
            EndFlag = _Tag.IndexOf("^^", StartFlag + 1)
            sToParse = _Tag.Substring(StartFlag + 2, EndFlag - StartFlag - 2)

            Items = sToParse.Split(cDecodeDelim)

            For i = 0 To Items.Length - 1
                If i = 0 Then
                    txtTag.Text = Items(i)
                Else
                    ListItem = fgItems.Rows.Add()
                    ListItem.Style = fgItems.Styles("Normal")
                    ListItem(0) = Items(i)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Every digit button and the decimal button share this handler, which appends the caption of
    ''' the clicked button.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn5.Click, btn4.Click, btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn3.Click, btn2.Click, btn1.Click, btn0.Click, btnDecimal.Click
        Dim b As New Button

        b = CType(sender, Button)

        Populate(b.Text)

    End Sub

    Private Function Populate(ByVal Val As String)
        txtValue.Text += Val
    End Function

    Private Sub btnClearLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLast.Click
        ' Removes only the last character and does nothing when the text is empty.
        If txtValue.Text.Length > 0 Then
            txtValue.Text = txtValue.Text.Substring(0, txtValue.Text.Length - 1)
        End If
    End Sub

    Private Sub btnStartOver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartOver.Click
        Dim row As Row

        ' In list mode, all rows are deselected but typed text is kept; in text mode, only the
        ' text is cleared.
        If bListItems Then
            For Each row In fgItems.Rows
                row.Style = fgItems.Styles("Normal")
            Next
        Else
            txtValue.Text = ""
        End If
    End Sub

    Private Sub btnFinished_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinished.Click
        Dim row As Row
        Dim i As Integer
        Dim textstring As String

        ' Rows whose style is "Selected" are joined in grid order with ", ", and i counts them.
        If bListItems Then
            For Each row In fgItems.Rows
                If row.Style.Name = "Selected" Then
                    If textstring = "" Then
                        textstring = row(0).ToString
                    Else
                        textstring += ", " & row(0).ToString
                    End If
                    i += 1
                End If
            Next

            ' With nothing chosen, the user must confirm before the tag is replaced by nothing.
            If i = 0 Then
                If MessageBox.Show("No value has been entered for this tag.  Do you wish to continue?", "Validation", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If
            End If

            If i > 0 Then
                textstring = ReplaceLastCommaWithAnd(textstring)
            End If
            ' With Start 1 and Count 1, only the first occurrence of the tag is replaced, whereas
            ' the text branch below replaces every occurrence.
            gTempString1 = Replace(_Phrase, _Tag, textstring, 1, 1)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            If txtValue.Text = "" Then
                If MessageBox.Show("No value has been entered for this tag.  Do you wish to continue?", "Validation", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If
            End If

            gTempString1 = _Phrase.Replace(_Tag, txtValue.Text)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub fgItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fgItems.Click
        ' MouseRow is negative when the click is not on a row, so those clicks are ignored; a
        ' click on a row toggles it between "Selected" and "Normal".
        If fgItems.MouseRow >= 0 Then
            If fgItems.Rows(fgItems.MouseRow).Style.Name <> "Selected" Then
                fgItems.Rows(fgItems.MouseRow).Style = fgItems.Styles("Selected")
            Else
                fgItems.Rows(fgItems.MouseRow).Style = fgItems.Styles("Normal")
            End If
        End If
    End Sub

#Region "Member Variables"

    ''' <summary>
    ''' Set to True only in Load, when the tag does not start with "##".
    ''' </summary>
    Dim bListItems As Boolean = False

#End Region

End Class
