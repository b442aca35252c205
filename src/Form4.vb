Option Strict Off
Option Explicit On 
''' <summary>
''' The program's users, table Användare: "Hämta" fills the grid, "Spara" writes its new, changed
''' and deleted rows back.
''' </summary>
Public Class Form4

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OleDbDataAdapter1.Update(DataSet11)
    End Sub
End Class
