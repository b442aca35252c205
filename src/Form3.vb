' Builds the form's designer-defined controls in its constructor and adds no behavior of its own.
Imports CrystalDecisions.CrystalReports.Engine

Public Class Form3

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
