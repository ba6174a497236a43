' Part of the SOAPPlan2 form, built on the standard workflow form: the constructor creates the
' designer controls, fills the frequency combo and sets display options, Dispose releases designer
' components, and the fields hold per-instance lists and a rich-text cell.
Imports Melralin.SWSDK
Imports Melralin.SWSDK.Std
Imports Melralin.SWSDK.StdWinCtls
Imports Melralin.Solutions.swfrmWfStandard
Imports Melralin.Solutions
Imports Microsoft.Win32
Imports System.text.RegularExpressions
Imports Melralin.Solutions.ReportEngine
Imports Melralin.Solutions.chirowrite.UserSurvey
Imports Melralin.Solutions.swSecurity
Imports C1.Win.C1FlexGrid
Imports System.ComponentModel.Design
Imports System.ComponentModel
Imports Melralin.Solutions.Utility
Imports System.Drawing
Imports Melralin.Solutions.globals

Partial Public Class SOAPPlan2
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Friend WithEvents SwLabel5 As Melralin.Solutions.swWindowControls.swLabel

#Region "Constructor"
    Public Sub New()
        Me.InitializeComponent()
        ' This must follow InitializeComponent, because cmbFreqOther is only created by the
        ' designer code.
        Me.cmbFreqOther.LoadComboBox()
        Me.ShowDetails = swglobals.AdditionalDetailsType.NotUsed
        Me.ColorCheckedControls = True
    End Sub
#End Region

#Region "Clean up any resources being used."
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components can be Nothing, so it is checked before being disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs for both values of disposing, so the inherited form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region " Required by the Windows Form Designer "

    'Required by the Windows Form Designer

#End Region
    Private DiagnosticId As New ArrayList
    Dim _rtf As New swWindowControls.RTFCell
    Private PlanAudit As New ArrayList


End Class
