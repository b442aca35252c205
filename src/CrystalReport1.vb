' Builds the report's data at construction: the constructor reads every row of table Inventarier
' from an Access database over OLE DB into the typed Inventarier table of a new DataSet1, then
' makes that table the report's source.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report "Inventarier per organisation": every row of table Inventarier, ordered by
''' Organisation, read when the report is made.
''' </summary>
Public Class CrystalReport1
    Inherits ReportDocument

    Public Sub New()
        MyBase.New()
        Dim Anslutning As New System.Data.OleDb.OleDbConnection
        Anslutning.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=C:\Progra" & _
            "m\Example Crafts\ISTE\ISTE.mdb;Mode=Share Deny None;Extended Properties=""""" & _
            ";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Passw" & _
            "ord="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Glo" & _
            "bal Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Datab" & _
            "ase Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Datab" & _
            "ase=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without" & _
            " Replica Repair=False;Jet OLEDB:SFP=False"
        Dim Hämta As New System.Data.OleDb.OleDbCommand
        ' Rows arrive sorted by Organisation, and SELECT * lets Fill match the result's columns to
        ' the typed table's columns by name.
        Hämta.CommandText = "SELECT * FROM Inventarier ORDER BY Organisation"
        Hämta.Connection = Anslutning
        Dim Adapter As New System.Data.OleDb.OleDbDataAdapter
        Adapter.SelectCommand = Hämta
        Dim Data As New DataSet1
        ' Fill opens the still-closed connection and closes it again afterwards. It must run
        ' before SetDataSource so the report receives the rows.
        Adapter.Fill(Data.Inventarier)
        SetDataSource(Data.Inventarier)
    End Sub

End Class
