Option Explicit On
Imports System
Imports System.Data.OleDb
Imports ADODB
Imports MultiChart
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports RensaNix
Imports Microsoft.Data.Odbc
Imports ARINIMANAGERLib
Imports Billing2Lib
Imports System.Data.Odbc
Imports Microsoft.VisualBasic.FileIO
Imports System.Security.Principal

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
