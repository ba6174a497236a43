' Builds the objective form by loading subluxation and fixation areas, then their selections, then
' applying global display options.
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Schedule

Imports patient
Imports dbhelper

Imports melralin.solutions.globals
Imports swAdditionalDetails.AdditionalDetailsShared
Imports swAdditionalDetails.SubluxationSelection

Partial Public Class SOAPObjective
    Inherits Melralin.Solutions.swfrmWfStandard.swfrmWfStandard

#Region "Public"

  Sub New()
    MyBase.New()

    InitializeComponent()

    Me.ShowDetails = melralin.solutions.globals.swglobals.AdditionalDetailsType.Objective
    ColorCheckedControls = True

    LoadSubluxationAreas()
    LoadFixationAreas()

    LoadSelectedAreas()
    LoadSelectedAreasFix()

    ' Sorting runs after both selection loads, and only when the global flag is set; otherwise the
    ' loaded order stands.
    If swglobals.gSubluxShowSelectedFirst Then
      SortSubluxations()
    End If

    If swglobals.gUseJointDysfunction Then
      Me.TabPage11.Text = "Joint Dysfunction"
    End If

  End Sub
#End Region

  ''' <summary>
  ''' Releases designer components only on explicit disposal, then always lets the base class
  ''' finish.
  ''' </summary>
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

End Class
