Option Strict Off
Option Explicit On 
''' <summary>
''' Stays open while the windows it launches run alongside it.
''' </summary>
Public Class Form2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each click opens another modeless window; clearing the variable afterwards does not close
    ''' it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim q1 As New Form5
       q1.Show()
        q1 = Nothing
      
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
