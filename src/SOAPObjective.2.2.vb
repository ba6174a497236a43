' Builds the objective form: sets display options, loads subluxation and selected areas, relabels
' one tab when a global option is on, and disposes its designer components.
Option Strict Off
Option Explicit On

Imports Melralin.ChiroWrite
Imports System.Xml.XPath
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swkeyinbase
Imports Microsoft.Ink
Imports Melralin.Solutions.globals.SelectedImages

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

    Private bSubluxationsFound As Boolean = False
    Private OriginalSubluxations As String = ""
    Private CurrentSubluxations As String = ""

    Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

        ShowDetails = AdditionalDetailsType.None
        ColorCheckedControls = True
        ' Runs after InitializeComponent, so designer-created controls already exist when areas
        ' load.
        LoadSubluxationAreas()
        LoadSelectedAreas()
        If gUseJointDysfunction = True Then
            ' Only the caption changes; otherwise the designer's text stays.
            TabPage11.Text = "Joint Dysfunction"
        End If

    End Sub
#Region " Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Skipped when components was never created; the base Dispose still runs.
            If Not (components Is Nothing) Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
