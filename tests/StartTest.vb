''' <summary>
''' Checks the main window's caption and the text and visibility of its three buttons, then that
''' Button3 opens exactly one new, visible Form10 whose Button1 reads "Inventarier per
''' organisation".
''' </summary>
Public Class StartTest
    Inherits Fönstertest

    <Fact>
    Public Sub HuvudfönstretVisarSinaKnapparOchUtskrifterÖppnarForm10()
        Dim huvud As Form2 = Starta()
        Assert.Equal("Input data", huvud.Text)
        Assert.Equal({"Användare", "Uppdatera", "Utskrifter"}, {huvud.Button1.Text, huvud.Button2.Text, huvud.Button3.Text})
        Assert.True(huvud.Button1.Visible AndAlso huvud.Button2.Visible AndAlso huvud.Button3.Visible)

        Dim utskrifter As Form10 = Klicka(Of Form10)(huvud.Button3)
        Assert.True(utskrifter.Visible)
        Assert.Equal("Inventarier per organisation", utskrifter.Button1.Text)
    End Sub
End Class
