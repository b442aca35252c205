' Works as a menu form: each of its three buttons creates a new instance of another form and shows
' it modelessly, so repeated clicks open further windows while this one stays usable.
Option Strict Off
Option Explicit On 
Public Class Form2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Uppdatera As New Form5
       Uppdatera.Show()
        ' Clearing the local only drops this reference; the shown form stays open on its own.
        Uppdatera = Nothing
      
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim User As New Form4
        User.Show()
        User = Nothing


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Utskrift As New Form10
        Utskrift.Show()
        Utskrift = Nothing
    End Sub
End Class
