Imports System.IO

''' <summary>
''' Each test starts in a folder of its own, so the program makes its database there anew, and ends
''' with every window it opened closed.
''' </summary>
Public MustInherit Class Fönstertest
    Implements IDisposable

    Private ReadOnly förra As String = Environment.CurrentDirectory
    Private ReadOnly mapp As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(mapp)
        Environment.CurrentDirectory = mapp
    End Sub

    ''' <summary>Clicks the button and returns the window of type T that it opened.</summary>
    Protected Shared Function Klicka(Of T As Form)(ByVal knapp As Button) As T
        Dim innan As Integer = Application.OpenForms.OfType(Of T)().Count()
        knapp.PerformClick()
        Dim öppna As T() = Application.OpenForms.OfType(Of T)().ToArray()
        Assert.Equal(innan + 1, öppna.Length)
        Return öppna(öppna.Length - 1)
    End Function

    ''' <summary>The program's main window, shown as the program starts it.</summary>
    Protected Shared Function Starta() As Form2
        Dim huvud As New Form2
        huvud.Show()
        Return huvud
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each fönster As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            fönster.Close()
            fönster.Dispose()
        Next
        Environment.CurrentDirectory = förra
        Directory.Delete(mapp, True)
    End Sub
End Class
