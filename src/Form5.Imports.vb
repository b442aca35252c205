Imports vb = Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


End Class
