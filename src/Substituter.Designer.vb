Imports Melralin.Solutions.swWindowControls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Substituter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btn1 As swButton
    Friend WithEvents btn2 As swButton
    Friend WithEvents SwLabel1 As swLabel
    Friend WithEvents SwLabel2 As swLabel
    Friend WithEvents btn3 As swButton
    Friend WithEvents btn6 As swButton
    Friend WithEvents btn5 As swButton
    Friend WithEvents btn4 As swButton
    Friend WithEvents btn9 As swButton
    Friend WithEvents btn8 As swButton
    Friend WithEvents btn7 As swButton
    Friend WithEvents btn0 As swButton
    Friend WithEvents btnDecimal As swButton
    Friend WithEvents btnFinished As swButton
    Friend WithEvents btnClearLast As swButton
    Friend WithEvents btnStartOver As swButton
    Friend WithEvents txtTag As swTextBox
    Friend WithEvents txtValue As swTextBox
    Friend WithEvents fgItems As C1.Win.C1FlexGrid.C1FlexGrid

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn1 = New melralin.solutions.swWindowControls.swButton
        Me.btn2 = New melralin.solutions.swWindowControls.swButton
        Me.btn3 = New melralin.solutions.swWindowControls.swButton
        Me.btn6 = New melralin.solutions.swWindowControls.swButton
        Me.btn5 = New melralin.solutions.swWindowControls.swButton
        Me.btn4 = New melralin.solutions.swWindowControls.swButton
        Me.btn9 = New melralin.solutions.swWindowControls.swButton
        Me.btn8 = New melralin.solutions.swWindowControls.swButton
        Me.btn7 = New melralin.solutions.swWindowControls.swButton
        Me.btn0 = New melralin.solutions.swWindowControls.swButton
        Me.btnDecimal = New melralin.solutions.swWindowControls.swButton
        Me.txtTag = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.btnFinished = New melralin.solutions.swWindowControls.swButton
        Me.btnClearLast = New melralin.solutions.swWindowControls.swButton
        Me.btnStartOver = New melralin.solutions.swWindowControls.swButton
        Me.txtValue = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel
        Me.fgItems = New C1.Win.C1FlexGrid.C1FlexGrid
        CType(Me.fgItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn1
        '
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Location = New System.Drawing.Point(8, 112)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(72, 56)
        Me.btn1.TabIndex = 2
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Location = New System.Drawing.Point(104, 112)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(72, 56)
        Me.btn2.TabIndex = 3
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Location = New System.Drawing.Point(200, 112)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(72, 56)
        Me.btn3.TabIndex = 4
        Me.btn3.Text = "3"
        '
        'btn6
        '
        Me.btn6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Location = New System.Drawing.Point(200, 184)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(72, 56)
        Me.btn6.TabIndex = 7
        Me.btn6.Text = "6"
        '
        'btn5
        '
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Location = New System.Drawing.Point(104, 184)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(72, 56)
        Me.btn5.TabIndex = 6
        Me.btn5.Text = "5"
        '
        'btn4
        '
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Location = New System.Drawing.Point(8, 184)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(72, 56)
        Me.btn4.TabIndex = 5
        Me.btn4.Text = "4"
        '
        'btn9
        '
        Me.btn9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Location = New System.Drawing.Point(200, 256)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(72, 56)
        Me.btn9.TabIndex = 10
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Location = New System.Drawing.Point(104, 256)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(72, 56)
        Me.btn8.TabIndex = 9
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Location = New System.Drawing.Point(8, 256)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(72, 56)
        Me.btn7.TabIndex = 8
        Me.btn7.Text = "7"
        '
        'btn0
        '
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Location = New System.Drawing.Point(104, 328)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(72, 56)
        Me.btn0.TabIndex = 11
        Me.btn0.Text = "0"
        '
        'btnDecimal
        '
        Me.btnDecimal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDecimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecimal.Location = New System.Drawing.Point(200, 328)
        Me.btnDecimal.Name = "btnDecimal"
        Me.btnDecimal.Size = New System.Drawing.Size(72, 56)
        Me.btnDecimal.TabIndex = 12
        Me.btnDecimal.Text = "."
        '
        'txtTag
        '
        Me.txtTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTag.Location = New System.Drawing.Point(88, 8)
        Me.txtTag.MaxLength = 30
        Me.txtTag.Name = "txtTag"
        Me.txtTag.ReadOnly = True
        Me.txtTag.Size = New System.Drawing.Size(184, 26)
        Me.txtTag.TabIndex = 1
        Me.txtTag.Text = ""
        Me.txtTag.Z_Val_FieldReference = Nothing
        Me.txtTag.Z_Val_MaskEdit = ""
        Me.txtTag.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.PureNumber
        Me.txtTag.Z_Val_Required = False
        Me.txtTag.Z_Val_ShowErrorIcon = False
        Me.txtTag.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Regular
        Me.txtTag.Z_Val_ValidText = Nothing
        Me.txtTag.ZColumnName = "first_name"
        Me.txtTag.ZControlId = 1
        Me.txtTag.ZDataType = Nothing
        Me.txtTag.ZIsKey = False
        Me.txtTag.ZNotesMiscKey = False
        Me.txtTag.ZScreenPartId = 0
        Me.txtTag.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel1.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(64, 31)
        Me.SwLabel1.TabIndex = 0
        Me.SwLabel1.Text = "Tag:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFinished
        '
        Me.btnFinished.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFinished.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinished.Location = New System.Drawing.Point(144, 392)
        Me.btnFinished.Name = "btnFinished"
        Me.btnFinished.Size = New System.Drawing.Size(128, 64)
        Me.btnFinished.TabIndex = 14
        Me.btnFinished.Text = "Finished"
        '
        'btnClearLast
        '
        Me.btnClearLast.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClearLast.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearLast.Location = New System.Drawing.Point(8, 328)
        Me.btnClearLast.Name = "btnClearLast"
        Me.btnClearLast.Size = New System.Drawing.Size(72, 56)
        Me.btnClearLast.TabIndex = 13
        Me.btnClearLast.Text = "Clear Last"
        '
        'btnStartOver
        '
        Me.btnStartOver.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStartOver.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartOver.Location = New System.Drawing.Point(8, 392)
        Me.btnStartOver.Name = "btnStartOver"
        Me.btnStartOver.Size = New System.Drawing.Size(128, 64)
        Me.btnStartOver.TabIndex = 15
        Me.btnStartOver.Text = "Start Over"
        '
        'txtValue
        '
        Me.txtValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Location = New System.Drawing.Point(88, 56)
        Me.txtValue.MaxLength = 30
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(184, 26)
        Me.txtValue.TabIndex = 16
        Me.txtValue.Text = ""
        Me.txtValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtValue.Z_Val_FieldReference = Nothing
        Me.txtValue.Z_Val_MaskEdit = ""
        Me.txtValue.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.PureNumber
        Me.txtValue.Z_Val_Required = False
        Me.txtValue.Z_Val_ShowErrorIcon = False
        Me.txtValue.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Regular
        Me.txtValue.Z_Val_ValidText = Nothing
        Me.txtValue.ZColumnName = "first_name"
        Me.txtValue.ZControlId = 1
        Me.txtValue.ZDataType = Nothing
        Me.txtValue.ZIsKey = False
        Me.txtValue.ZNotesMiscKey = False
        Me.txtValue.ZScreenPartId = 0
        Me.txtValue.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel2.Location = New System.Drawing.Point(8, 56)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(64, 31)
        Me.SwLabel2.TabIndex = 17
        Me.SwLabel2.Text = "Value:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fgItems
        '
        Me.fgItems.AllowEditing = False
        Me.fgItems.BackColor = System.Drawing.SystemColors.Window
        Me.fgItems.ColumnInfo = "1,0,0,0,0,115,Columns:0{DataType:System.String;TextAlign:LeftCenter;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.fgItems.ExtendLastCol = True
        Me.fgItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgItems.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fgItems.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgItems.Location = New System.Drawing.Point(8, 40)
        Me.fgItems.Name = "fgItems"
        Me.fgItems.Rows.Fixed = 0
        Me.fgItems.Size = New System.Drawing.Size(264, 344)
        Me.fgItems.Styles = New C1.Win.C1FlexGrid.CellStyleCollection("Normal{Font:Microsoft Sans Serif, 12pt;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Fixed{BackColor:Control;ForeColor:ControlText;Border:Flat,1,Control" & _
                "Dark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Highlight{BackColor:Highlight;ForeColor:HighlightText;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Search{BackColor:Highlight;ForeColor:HighlightT" & _
                "ext;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Frozen{BackColor:Beige;}" & Global.Microsoft.VisualBasic.ChrW(9) & "EmptyArea{BackColor:AppWorkspace;Border:Flat,1,ControlDa" & _
                "rkDark,Both;}" & Global.Microsoft.VisualBasic.ChrW(9) & "GrandTotal{BackColor:Black;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal0{BackColor:ControlDarkDark;ForeColor" & _
                ":White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal1{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal2{BackColor:ControlDarkD" & _
                "ark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal3{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal4{Back" & _
                "Color:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9) & "Subtotal5{BackColor:ControlDarkDark;ForeColor:White;}" & Global.Microsoft.VisualBasic.ChrW(9))
        Me.fgItems.TabIndex = 21
        Me.fgItems.Visible = False
        '
        'Substituter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 478)
        Me.Controls.Add(Me.fgItems)
        Me.Controls.Add(Me.SwLabel2)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.txtTag)
        Me.Controls.Add(Me.btnStartOver)
        Me.Controls.Add(Me.btnClearLast)
        Me.Controls.Add(Me.btnFinished)
        Me.Controls.Add(Me.SwLabel1)
        Me.Controls.Add(Me.btnDecimal)
        Me.Controls.Add(Me.btn0)
        Me.Controls.Add(Me.btn9)
        Me.Controls.Add(Me.btn8)
        Me.Controls.Add(Me.btn7)
        Me.Controls.Add(Me.btn6)
        Me.Controls.Add(Me.btn5)
        Me.Controls.Add(Me.btn4)
        Me.Controls.Add(Me.btn3)
        Me.Controls.Add(Me.btn2)
        Me.Controls.Add(Me.btn1)
        Me.Name = "Substituter"
        Me.Text = "Substituter"
        CType(Me.fgItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
