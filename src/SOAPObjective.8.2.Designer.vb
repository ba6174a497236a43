Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New melralin.solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SwCycleButton7 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton5 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton3 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton1 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.cbtnCervReg = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwPanel83 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton288 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton289 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton290 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel131 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox34 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel78 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton265 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton266 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton267 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel121 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel2 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton4 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton5 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton6 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel77 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox16 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox10 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox11 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox12 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox13 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox14 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox15 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwTextBox7 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel43 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton278 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton160 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton161 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton162 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel75 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel76 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel11 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton34 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton35 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton36 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel10 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton31 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton32 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton33 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel9 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton28 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton29 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton30 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel6 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton19 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton20 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton21 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel7 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton22 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton23 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton24 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel8 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton25 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton26 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton27 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel3 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton7 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton8 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton9 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel4 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton13 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton14 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton15 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel5 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton16 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton17 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton18 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel1 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton1 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton2 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton3 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel4 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton10 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton11 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton12 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel9 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel10 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel11 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel12 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel13 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel8 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel7 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel3 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel5 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel6 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel1 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel27 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel25 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel4 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel2 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SwCycleButton9 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton11 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton13 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton15 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwPanel85 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton294 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton295 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton296 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel133 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel84 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton291 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton292 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton293 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel132 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox27 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel66 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton229 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton230 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton231 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel105 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel48 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton175 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton176 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton177 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel82 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel49 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton178 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton179 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton180 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel50 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton181 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton182 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton183 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel51 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton184 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton185 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton186 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel83 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel84 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel85 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel86 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel47 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton172 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton173 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton174 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel81 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox7 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox21 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox22 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox23 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox24 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox25 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox8 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox9 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox17 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox18 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox19 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox20 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwTextBox2 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel38 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton279 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton145 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton146 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton147 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel16 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel28 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel24 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton121 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton122 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton123 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel25 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton124 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton125 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton126 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel26 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton127 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton128 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton129 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel32 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton133 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton134 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton135 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel35 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton136 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton137 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton138 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel57 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel58 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel59 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel60 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel61 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel62 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel63 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel64 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SwCycleButton17 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton19 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton21 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton23 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwPanel87 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton300 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton301 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton302 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel135 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel86 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton297 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton298 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton299 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel134 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox26 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel57 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton202 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton203 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton204 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel93 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel80 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel46 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton169 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton170 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton171 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel45 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton166 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton167 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton168 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel79 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel44 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton163 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton164 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton165 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel78 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox4 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel40 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton280 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton151 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton152 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton153 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel69 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel70 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox4 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox6 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox3 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox2 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox1 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox5 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel37 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel42 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel27 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton82 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton83 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton84 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel28 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton85 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton86 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton87 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel30 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton91 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton92 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton93 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel31 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton94 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton95 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton96 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel33 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton100 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton101 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton102 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel34 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton103 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton104 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton105 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel36 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel39 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel44 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel45 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel46 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel47 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel48 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel43 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.SwCycleButton25 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton27 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton29 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton31 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox28 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel69 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton238 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton239 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton240 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel110 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel54 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton193 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton194 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton195 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel55 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton196 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton197 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton198 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel56 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton199 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton200 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton201 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel90 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel91 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel92 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel65 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton226 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton227 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton228 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel101 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel52 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton187 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton188 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton189 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel87 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox8 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel53 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton281 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton190 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton191 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton192 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel88 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel89 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel60 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton211 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton212 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton213 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel61 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton214 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton215 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton216 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel62 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton217 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton218 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton219 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel63 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton220 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton221 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton222 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel64 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton223 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton224 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton225 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel95 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel97 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel98 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel99 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel100 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel102 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel103 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel104 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.SwCycleButton37 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton39 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox29 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel73 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton250 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton251 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton252 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel115 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel58 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton205 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton206 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton207 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel59 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton208 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton209 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton210 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel94 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel96 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel67 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton232 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton233 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton234 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel106 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox9 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel68 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton282 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton235 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton236 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton237 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel107 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel108 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel70 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton241 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton242 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton243 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel71 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton244 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton245 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton246 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel72 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton247 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton248 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton249 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel109 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel111 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel112 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel113 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel114 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel116 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SwCycleButton53 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton55 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton57 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton45 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton47 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton49 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton51 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton33 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton35 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton41 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton43 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox30 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel74 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton253 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton254 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton255 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel117 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox1 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel37 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton283 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton142 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton143 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton144 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel15 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel14 = New melralin.solutions.swWindowControls.swLabel
        Me.Panel20 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton58 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton59 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton60 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel8 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton73 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton74 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton75 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel30 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel35 = New melralin.solutions.swWindowControls.swLabel
        Me.Panel1 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton76 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton77 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton78 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel2 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton79 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton80 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton81 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel3 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton88 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton89 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton90 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel19 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton97 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton98 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton99 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel5 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton106 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton107 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton108 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel38 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel40 = New melralin.solutions.swWindowControls.swLabel
        Me.Panel6 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton109 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton110 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton111 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel7 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton112 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton113 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton114 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel41 = New melralin.solutions.swWindowControls.swLabel
        Me.Panel21 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton115 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton116 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton117 = New melralin.solutions.swWindowControls.swRadioButton
        Me.Panel9 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton118 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton119 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton120 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel49 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel50 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel51 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel52 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel53 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel54 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel55 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.SwCycleButton59 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton61 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton63 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton65 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox31 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel75 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton256 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton257 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton258 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel118 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox3 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel39 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton284 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton148 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton149 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton150 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel56 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel65 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel13 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton40 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton41 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton42 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel14 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton43 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton44 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton45 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel15 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton46 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton47 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton48 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel16 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton49 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton50 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton51 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel17 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton52 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton53 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton54 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel18 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton55 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton56 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton57 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel17 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel18 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel19 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel20 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel21 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel22 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel23 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel24 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.SwCycleButton71 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton73 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox32 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel76 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton259 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton260 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton261 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel119 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox5 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel41 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton285 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton154 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton155 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton156 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel71 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel72 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel29 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton130 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton131 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton132 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel36 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton139 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton140 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton141 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel66 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel67 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel68 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.SwCycleButton79 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton67 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton69 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton75 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton77 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox33 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel77 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton262 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton263 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton264 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel120 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox6 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel42 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton286 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton157 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton158 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton159 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel73 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel74 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel12 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton37 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton38 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton39 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel26 = New melralin.solutions.swWindowControls.swLabel
        Me.SwPanel20 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton61 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton62 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton63 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel21 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton64 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton65 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton66 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel22 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton67 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton68 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton69 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwPanel23 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton70 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton71 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton72 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel29 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel31 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel32 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel33 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel34 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.SwCycleButton80 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton81 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton82 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwLabel155 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel156 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCycleButton83 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCheckBox36 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox37 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox38 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox39 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox40 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel81 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton274 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton275 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwCheckBox41 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox42 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox43 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox44 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox45 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel82 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton276 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton277 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel125 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox47 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox48 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox49 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox51 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox52 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox53 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel126 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel127 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox54 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox55 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox56 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox57 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox58 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox59 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox60 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox61 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox62 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwCheckBox63 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwLabel128 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel129 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel130 = New melralin.solutions.swWindowControls.swLabel
        Me.SwCheckBox35 = New melralin.solutions.swWindowControls.swCheckBox
        Me.SwPanel79 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton268 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton269 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton270 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel122 = New melralin.solutions.swWindowControls.swLabel
        Me.SwTextBox10 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwPanel80 = New melralin.solutions.swWindowControls.swPanel
        Me.SwRadioButton287 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton271 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton272 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwRadioButton273 = New melralin.solutions.swWindowControls.swRadioButton
        Me.SwLabel123 = New melralin.solutions.swWindowControls.swLabel
        Me.SwLabel124 = New melralin.solutions.swWindowControls.swLabel
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.SwTextBox11 = New melralin.solutions.swWindowControls.swTextBox
        Me.SwLabel136 = New melralin.solutions.swWindowControls.swLabel
        Me.fgSubluxation = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.SwCycleButton2 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton4 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton6 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton84 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton85 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton86 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton87 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton88 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton89 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton8 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton10 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton12 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton14 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton90 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton92 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton93 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton94 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton95 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton91 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton96 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton97 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton98 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton99 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton100 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton101 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton102 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton18 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton20 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton22 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton16 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton103 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton104 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton24 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton26 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton28 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton30 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton32 = New Melralin.Solutions.CycleButton.swCycleButton
        Me.SwCycleButton34 = New Melralin.Solutions.CycleButton.swCycleButton
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SwPanel83.SuspendLayout()
        Me.SwPanel78.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.SwPanel43.SuspendLayout()
        Me.SwPanel11.SuspendLayout()
        Me.SwPanel10.SuspendLayout()
        Me.SwPanel9.SuspendLayout()
        Me.SwPanel6.SuspendLayout()
        Me.SwPanel7.SuspendLayout()
        Me.SwPanel8.SuspendLayout()
        Me.SwPanel3.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        Me.SwPanel5.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SwPanel85.SuspendLayout()
        Me.SwPanel84.SuspendLayout()
        Me.SwPanel66.SuspendLayout()
        Me.SwPanel48.SuspendLayout()
        Me.SwPanel49.SuspendLayout()
        Me.SwPanel50.SuspendLayout()
        Me.SwPanel51.SuspendLayout()
        Me.SwPanel47.SuspendLayout()
        Me.SwPanel38.SuspendLayout()
        Me.SwPanel24.SuspendLayout()
        Me.SwPanel25.SuspendLayout()
        Me.SwPanel26.SuspendLayout()
        Me.SwPanel32.SuspendLayout()
        Me.SwPanel35.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SwPanel87.SuspendLayout()
        Me.SwPanel86.SuspendLayout()
        Me.SwPanel57.SuspendLayout()
        Me.SwPanel46.SuspendLayout()
        Me.SwPanel45.SuspendLayout()
        Me.SwPanel44.SuspendLayout()
        Me.SwPanel40.SuspendLayout()
        Me.SwPanel27.SuspendLayout()
        Me.SwPanel28.SuspendLayout()
        Me.SwPanel30.SuspendLayout()
        Me.SwPanel31.SuspendLayout()
        Me.SwPanel33.SuspendLayout()
        Me.SwPanel34.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SwPanel69.SuspendLayout()
        Me.SwPanel54.SuspendLayout()
        Me.SwPanel55.SuspendLayout()
        Me.SwPanel56.SuspendLayout()
        Me.SwPanel65.SuspendLayout()
        Me.SwPanel52.SuspendLayout()
        Me.SwPanel53.SuspendLayout()
        Me.SwPanel60.SuspendLayout()
        Me.SwPanel61.SuspendLayout()
        Me.SwPanel62.SuspendLayout()
        Me.SwPanel63.SuspendLayout()
        Me.SwPanel64.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.SwPanel73.SuspendLayout()
        Me.SwPanel58.SuspendLayout()
        Me.SwPanel59.SuspendLayout()
        Me.SwPanel67.SuspendLayout()
        Me.SwPanel68.SuspendLayout()
        Me.SwPanel70.SuspendLayout()
        Me.SwPanel71.SuspendLayout()
        Me.SwPanel72.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SwPanel74.SuspendLayout()
        Me.SwPanel37.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SwPanel19.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub
End Class
