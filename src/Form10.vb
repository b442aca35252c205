Option Strict Off
Option Explicit On 
''' <summary>
''' The printouts; each button opens its report in a modeless window.
''' </summary>
Public Class Form10

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Rapport As New Form3
        Rapport.Show()
        Rapport = Nothing
    End Sub
End Class
