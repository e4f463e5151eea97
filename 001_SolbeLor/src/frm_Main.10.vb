Imports System
Imports System.Data.OleDb
Imports ADODB
Imports MultiChart
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports RensaNix
Imports Microsoft.Data.Odbc
Imports ARINIMANAGERLib
Imports Billing2Lib

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

End Class
