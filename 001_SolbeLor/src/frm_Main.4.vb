Imports System.Data.Odbc
Imports Microsoft.VisualBasic.FileIO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Security.Principal

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form




#Region " Windows Form Designer generated code "

#End Region

End Class
