Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form constructor has to run before InitializeComponent sets any inherited
        ' property or adds controls.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True. From a finalizer, other
        ' managed objects may already be finalized, so only the base call runs then.
        If disposing Then
            ' components stays Nothing when the designer creates no component that needs a
            ' container, so this check keeps Dispose from throwing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, so the form's window and its
        ' child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
