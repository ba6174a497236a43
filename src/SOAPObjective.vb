Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    ''' <summary>
    ''' Private Boolean fields start False, so both found flags read False until something sets
    ''' them.
    ''' </summary>
    Private bSubluxationsFound As Boolean
    ''' <summary>
    ''' Being Private, this flag can be set only by members of SOAPObjective, across every Partial
    ''' part of the class; derived forms and other classes cannot reach it.
    ''' </summary>
    Private bFixationsFound As Boolean
    ''' <summary>
    ''' Starts as Nothing, not an empty string. VB's = operator treats Nothing and "" as equal, but
    ''' String.Equals, .Length and .Trim do not. A comparison between this value and
    ''' CurrentSubluxations can therefore give a different result depending on which form is used.
    ''' </summary>
    Private OriginalSubluxations As String
    ''' <summary>
    ''' Like OriginalSubluxations, this holds Nothing until it is assigned. Comparing it with
    ''' CurrentFixations depends on whether Nothing and "" count as equal for the comparison used.
    ''' </summary>
    Private OriginalFixations As String
    ''' <summary>
    ''' Friend WithEvents turns this field into a property. Any method of this class with a Handles
    ''' SwCycleButton36.&lt;event&gt; clause is attached when a control is assigned to it. It is
    ''' detached again when the field is reassigned or set to Nothing, so swapping the instance
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents SwCycleButton36 As Melralin.Solutions.CycleButton.swCycleButton
    ''' <summary>
    ''' Friend makes this button reachable from any code in the same assembly but not from outside
    ''' it. Such code can change its state without going through this form's own methods.
    ''' </summary>
    Friend WithEvents SwCycleButton58 As Melralin.Solutions.CycleButton.swCycleButton
    ''' <summary>
    ''' Like the other cycle buttons here, its type comes from the CycleButton namespace rather than
    ''' swWindowControls, so its members and events are not those of the panels, labels and radio
    ''' buttons around it.
    ''' </summary>
    Friend WithEvents SwCycleButton60 As Melralin.Solutions.CycleButton.swCycleButton
    ''' <summary>
    ''' Windows Forms makes radio buttons mutually exclusive per parent container. If
    ''' SwRadioButton318 to 320 sit inside this panel, checking one clears the other two, and moving
    ''' one to another parent takes it out of that group.
    ''' </summary>
    Friend WithEvents SwPanel93 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton318 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton319 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton320 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Same pattern as SwPanel93. The three radio buttons declared after it form one exclusive
    ''' choice only if they share this panel as their parent, which the field order alone does not
    ''' decide.
    ''' </summary>
    Friend WithEvents SwPanel94 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton321 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton322 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton323 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Field order in a class does not set layout, tab order or z-order. Those come from each
    ''' control's own properties and from the order the controls are added to their parent's
    ''' Controls collection.
    ''' </summary>
    Friend WithEvents SwLabel149 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel150 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel151 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' This is a second swTabControl alongside TabControl1. The TabPage fields are plain
    ''' System.Windows.Forms.TabPage instances, so page selection and visibility follow the
    ''' framework's own rules.
    ''' </summary>
    Friend WithEvents TabControl2 As Melralin.Solutions.swWindowControls.swTabControl
    ''' <summary>
    ''' A TabPage keeps its tab header even when its Visible property is False. A page is taken off
    ''' the strip only by removing it from its tab control's TabPages collection, and adding it back
    ''' places it at the position used.
    ''' </summary>
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The number in this name has no link to the page's index. SelectedIndex and TabPages(i)
    ''' follow the page's position in the collection, so reordering pages changes which index this
    ''' field answers to.
    ''' </summary>
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Which tab control owns this page depends on which TabPages collection it is added to, not on
    ''' where the field is declared.
    ''' </summary>
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents SwLabel152 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel153 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel154 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' The label-and-cycle-button pairs from here on are declared alternately. As above, that
    ''' pairing in the field list does not place or link the two controls.
    ''' </summary>
    Friend WithEvents SwCycleButton64 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel157 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCycleButton66 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel158 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' As a WithEvents field, any Handles clause naming it stays valid only while the field keeps
    ''' its name. Renaming it means renaming every Handles SwCycleButton68 reference as well.
    ''' </summary>
    Friend WithEvents SwCycleButton68 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel159 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCycleButton70 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel160 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCycleButton72 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel161 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCycleButton74 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel162 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCycleButton76 As Melralin.Solutions.CycleButton.swCycleButton
    ''' <summary>
    ''' The three radio buttons that follow form one exclusive group only if this panel is their
    ''' shared parent. Windows Forms clears a checked radio button only among siblings in the same
    ''' container.
    ''' </summary>
    Friend WithEvents SwPanel95 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton324 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton325 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton326 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Declared between two panel groups, this cycle button has no container implied by its
    ''' position here. Its parent is whichever Controls collection it is added to.
    ''' </summary>
    Friend WithEvents SwCycleButton78 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwPanel96 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton327 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton328 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton329 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwCycleButton105 As Melralin.Solutions.CycleButton.swCycleButton
    Friend WithEvents SwLabel163 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwCycleButton106 As Melralin.Solutions.CycleButton.swCycleButton
    ''' <summary>
    ''' Radio button groups from SwPanel98 through SwPanel104 each follow their panel with three
    ''' buttons in the field list. Checked states within one container are kept exclusive by the
    ''' framework, not by code in this class.
    ''' </summary>
    Friend WithEvents SwPanel98 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton333 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton334 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton335 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel99 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton336 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton337 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton338 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel100 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton339 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton340 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton341 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel101 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton342 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton343 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton344 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel102 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton345 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton346 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton347 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel103 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton348 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton349 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton350 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel104 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton351 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton352 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton353 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Declared after SwRadioButton351 to 353 and before SwPanel124, this radio button has no group
    ''' implied by that position. If it shares a parent with those three, it becomes a fourth
    ''' exclusive choice with them.
    ''' </summary>
    Friend WithEvents SwRadioButton411 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Same three-button pattern as the panels above. The exclusivity of SwRadioButton412 to 414
    ''' depends only on their common parent container.
    ''' </summary>
    Friend WithEvents SwPanel124 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton412 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton413 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton414 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel125 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton415 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton416 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton417 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel126 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton418 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton419 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton420 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' These labels are Friend WithEvents like the rest, so any code in the assembly can change
    ''' their text. Any Handles clause on them binds through the field.
    ''' </summary>
    Friend WithEvents SwLabel184 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel185 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel186 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel187 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel188 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel189 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel190 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel191 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' The checkboxes are not declared in numeric order, and that has no effect. Unlike radio
    ''' buttons, checkboxes in one container are independent, so checking one never clears another.
    ''' </summary>
    Friend WithEvents SwCheckBox97 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox96 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox95 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox98 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox99 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox100 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox101 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox102 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox103 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox104 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox105 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox106 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox107 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox108 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox109 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox110 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox111 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox112 As Melralin.Solutions.swWindowControls.swCheckBox
    ''' <summary>
    ''' A checkbox's Checked state is its own. Any rule that ties these boxes together, such as only
    ''' one at a time, has to be enforced by handler code rather than by the container.
    ''' </summary>
    Friend WithEvents SwCheckBox131 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox132 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox133 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox116 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox126 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox127 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox128 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox129 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox130 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox124 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox125 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox115 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox123 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox113 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox114 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox117 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox122 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox121 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox118 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox120 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox119 As Melralin.Solutions.swWindowControls.swCheckBox
    ''' <summary>
    ''' This page is declared apart from TabPage12 to 14. Whether it belongs to TabControl2,
    ''' TabControl1 or another control is settled by which TabPages collection it is added to.
    ''' </summary>
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The type is swTextBox, not the framework TextBox. Its text handling follows that control,
    ''' and any Handles txtFixationNotes clause in the class binds through this field.
    ''' </summary>
    Friend WithEvents txtFixationNotes As Melralin.Solutions.swWindowControls.swTextBox
    ''' <summary>
    ''' This grid is a ComponentOne C1FlexGrid, not a standard Windows Forms grid, so its rows,
    ''' columns and cell access follow that library's API.
    ''' </summary>
    Friend WithEvents fgFixation As C1.Win.C1FlexGrid.C1FlexGrid
    ''' <summary>
    ''' Counterpart of OriginalSubluxations, declared here rather than beside it. It starts as
    ''' Nothing, not "".
    ''' </summary>
    Private CurrentSubluxations As String
    ''' <summary>
    ''' Declared between CurrentSubluxations and CurrentFixations, this label's position among the
    ''' private fields has no effect on the form. Field order in a class affects no runtime
    ''' behaviour shown here.
    ''' </summary>
    Friend WithEvents SwLabel195 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Counterpart of OriginalFixations, declared here rather than beside it. It starts as Nothing,
    ''' not "".
    ''' </summary>
    Private CurrentFixations As String
    ''' <summary>
    ''' Holds Nothing until it is assigned, so calling Dispose through it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' TabControl1 and TabControl2 are separate controls. Each has its own SelectedIndex and
    ''' TabPages collection, so selecting a page on one does not change the other.
    ''' </summary>
    Friend WithEvents TabControl1 As Melralin.Solutions.swWindowControls.swTabControl
    ''' <summary>
    ''' Like TabPage12, this page stays on the tab strip while it is in a TabPages collection,
    ''' whatever its Visible setting. Removing it and adding it back can change its index.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The pages TabPage1 to 7 keep their names however the collection is ordered. Code that picks
    ''' a page by index rather than by field will reach a different page if they are reordered.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These labels are not declared in numeric order, and that order does not set how they are
    ''' drawn or tabbed.
    ''' </summary>
    Friend WithEvents SwLabel2 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel27 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel25 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel4 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel1 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel3 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel6 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel7 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel8 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel13 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel9 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel10 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel11 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel12 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Panel4 and SwPanel4 are two distinct fields, both of type swPanel. A Handles clause or
    ''' assignment that uses one name does not touch the control held by the other.
    ''' </summary>
    Friend WithEvents Panel4 As Melralin.Solutions.swWindowControls.swPanel
    ''' <summary>
    ''' If these three radio buttons are children of Panel4, they form one exclusive choice. A
    ''' checked button in SwPanel4 or any other panel is unaffected.
    ''' </summary>
    Friend WithEvents SwRadioButton10 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton11 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton12 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' SwPanel1 is distinct from Panel1, also an swPanel. Each keeps its own radio button group if
    ''' the buttons declared after it are its children.
    ''' </summary>
    Friend WithEvents SwPanel1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton1 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton2 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton3 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton7 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton8 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton9 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' The counterpart with a similar name is Panel4. Confusing the two in a Handles clause or in
    ''' code attaches logic to the wrong container.
    ''' </summary>
    Friend WithEvents SwPanel4 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton13 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton14 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton15 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton16 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton17 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton18 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel6 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton19 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton20 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton21 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel7 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton22 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton23 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton24 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel8 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton25 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton26 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton27 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton28 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton29 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton30 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel10 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton31 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton32 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton33 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel11 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton34 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton35 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton36 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwPanel13 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton40 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton41 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton42 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Only one radio button is declared after this panel, unlike the three-button pattern around
    ''' it. A radio button alone in its container cannot be cleared by clicking a sibling, because
    ''' it has none.
    ''' </summary>
    Friend WithEvents SwPanel14 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton43 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel36 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel39 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel44 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel45 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel46 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel47 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel48 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel42 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel43 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel37 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Six checkboxes declared out of numeric order. Each holds its own Checked state, independent
    ''' of the others, whatever container they share.
    ''' </summary>
    Friend WithEvents SwCheckBox4 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox6 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox3 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox2 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox1 As Melralin.Solutions.swWindowControls.swCheckBox
    Friend WithEvents SwCheckBox5 As Melralin.Solutions.swWindowControls.swCheckBox
    ''' <summary>
    ''' Panel20 comes before Panel8 and Panel1 here. The numbers in these names set no order of
    ''' layout, tabbing or event handling.
    ''' </summary>
    Friend WithEvents Panel20 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton58 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton59 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton60 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel8 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton73 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton74 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton75 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel30 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel35 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Panel1 is a different field from SwPanel1. The radio buttons declared after it are exclusive
    ''' only among children of whichever of the two is their actual parent.
    ''' </summary>
    Friend WithEvents Panel1 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton76 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton77 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton78 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel2 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton79 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton80 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton81 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' As with the other three-button groups, SwRadioButton88 to 90 are kept exclusive by the
    ''' framework only while they share one parent container.
    ''' </summary>
    Friend WithEvents Panel3 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton88 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton89 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton90 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' This panel uses the Sw prefix while its neighbours Panel3 and Panel5 do not. The prefix does
    ''' not change its type, which is swPanel in every case.
    ''' </summary>
    Friend WithEvents SwPanel19 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton97 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton98 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton99 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel5 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton106 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton107 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton108 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel38 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel40 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents Panel6 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton109 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton110 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton111 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel7 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton112 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton113 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton114 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwLabel41 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' Panel21 sits between Panel7 and Panel9 in the field list. As elsewhere, this placement has
    ''' no effect on where it appears or in which order it is tabbed.
    ''' </summary>
    Friend WithEvents Panel21 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton115 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton116 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton117 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents Panel9 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton118 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton119 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton120 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' Seven consecutive labels with no control declared between them. Which control each one sits
    ''' beside is set by its Location and its parent, not by this order.
    ''' </summary>
    Friend WithEvents SwLabel49 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel50 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel51 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel52 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel53 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel54 As Melralin.Solutions.swWindowControls.swLabel
    Friend WithEvents SwLabel55 As Melralin.Solutions.swWindowControls.swLabel
    ''' <summary>
    ''' The three radio buttons declared after SwPanel24 form a single exclusive group only if this
    ''' panel is their common parent.
    ''' </summary>
    Friend WithEvents SwPanel24 As Melralin.Solutions.swWindowControls.swPanel
    Friend WithEvents SwRadioButton121 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton122 As Melralin.Solutions.swWindowControls.swRadioButton
    Friend WithEvents SwRadioButton123 As Melralin.Solutions.swWindowControls.swRadioButton
    ''' <summary>
    ''' No radio buttons follow this panel in the field list. Its children, if any, are known only
    ''' from what is added to its Controls collection.
    ''' </summary>
    Friend WithEvents SwPanel25 As Melralin.Solutions.swWindowControls.swPanel
    ''' <summary>
    ''' Starts False, like every Boolean field, and any read before it is assigned sees False.
    ''' </summary>
    Private bLoadComplete As Boolean
End Class
