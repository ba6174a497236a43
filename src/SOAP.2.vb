Option Strict Off
Option Explicit On

#Region "Imports"

Imports melralin.SchedulerGlobals
Imports Melralin.SchedulerShared
Imports Melralin.SchedulerShared.Printing
Imports Melralin.SchedulerGlobals.Globals
Imports Melralin.Scheduler.Components
Imports System.ComponentModel
Imports ComplaintsBuilder
Imports C1.C1Schedule
Imports C1.Win.C1Schedule

#End Region

Partial Public Class SOAP
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

#Region "Windows Form Designer generated code "
#End Region

End Class
