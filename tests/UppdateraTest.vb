''' <summary>
''' Tests Form5, the update window of the main window that each test instance starts; Spara opens
''' Form5, loads with Button1, adds rows and saves with Button3. The first test changes, deletes and
''' adds rows after a save, and a freshly loaded window must show only the surviving names, the new
''' date and price and the kept organisation. The second sets one search box per case and presses
''' its button, expecting the matching names sorted, a trailing % to widen the match and none when
''' nothing fits. The third saves a row another window had loaded, so that window's save must throw
''' DBConcurrencyException.
''' </summary>
Public Class UppdateraTest
    Inherits Fönstertest

    Private ReadOnly huvud As Form2 = Starta()

    ''' <summary>Opens Uppdatera/sök, fetches, adds the rows and saves them.</summary>
    Private Function Spara(ByVal ParamArray rader As Object()()) As Form5
        Dim uppdatera As Form5 = Klicka(Of Form5)(huvud.Button2)
        uppdatera.Button1.PerformClick()
        For Each värden As Object() In rader
            Dim rad As DataSet2.InventarierRow = uppdatera.DataSet21.Inventarier.NewInventarierRow()
            rad.Varunamn = CStr(värden(0))
            rad.Organisation = CStr(värden(1))
            rad.Datumankomstgods = CDate(värden(2))
            rad.Prisperstyck = CInt(värden(3))
            rad._Köptav_säljare = CStr(värden(4))
            uppdatera.DataSet21.Inventarier.AddInventarierRow(rad)
        Next
        uppdatera.Button3.PerformClick()
        Return uppdatera
    End Function

    Private Shared Function Visade(ByVal uppdatera As Form5) As String()
        Return uppdatera.DataSet21.Inventarier.Cast(Of DataSet2.InventarierRow)().Select(Function(rad) rad.Varunamn).OrderBy(Function(namn) namn).ToArray()
    End Function

    <Fact>
    Public Sub RaderSomLäggsTillÄndrasOchTasBortSparasOchHämtasIgen()
        Dim första As Form5 = Spara(New Object() {"Stol", "Skolan", #1/15/2024#, 250, "Ikea"}, New Object() {"Bord", "Skolan", #2/1/2024#, 900, "Ikea"})
        Dim inventarier As DataSet2.InventarierDataTable = första.DataSet21.Inventarier
        inventarier(0).Datumankomstgods = #3/5/2024#
        inventarier(0).Prisperstyck = 199
        inventarier(1).Delete()
        Dim lampa As DataSet2.InventarierRow = inventarier.NewInventarierRow()
        lampa.Varunamn = "Lampa"
        inventarier.AddInventarierRow(lampa)
        första.Button3.PerformClick()

        Dim andra As Form5 = Klicka(Of Form5)(huvud.Button2)
        andra.Button1.PerformClick()
        Assert.Equal({"Lampa", "Stol"}, Visade(andra))
        Dim stol As DataSet2.InventarierRow = andra.DataSet21.Inventarier.Cast(Of DataSet2.InventarierRow)().Single(Function(rad) rad.Varunamn = "Stol")
        Assert.Equal(#3/5/2024#, stol.Datumankomstgods)
        Assert.Equal(199, stol.Prisperstyck)
        Assert.Equal("Skolan", stol.Organisation)
    End Sub

    <Fact>
    Public Sub SökVisarRadernaVarsFältPassarTexten()
        Dim uppdatera As Form5 = Spara(New Object() {"Stol", "Skolan", #1/15/2024#, 250, "Ikea"}, New Object() {"Stolpe", "Kommunen", #2/1/2024#, 900, "Byggmax"}, New Object() {"Bord", "Skolan", #2/1/2024#, 900, "Ikea"})
        Dim fall As New List(Of Tuple(Of TextBox, Button, String, String()))
        fall.Add(Tuple.Create(uppdatera.TextBox24, uppdatera.Button2, "Stol", {"Stol"}))
        fall.Add(Tuple.Create(uppdatera.TextBox24, uppdatera.Button2, "Stol%", {"Stol", "Stolpe"}))
        fall.Add(Tuple.Create(uppdatera.TextBox5, uppdatera.Button7, "2024-02-01", {"Bord", "Stolpe"}))
        fall.Add(Tuple.Create(uppdatera.TextBox23, uppdatera.Button26, "1", {"Stolpe"}))
        fall.Add(Tuple.Create(uppdatera.TextBox13, uppdatera.Button16, "Byggmax", {"Stolpe"}))
        fall.Add(Tuple.Create(uppdatera.TextBox19, uppdatera.Button22, "900", {"Bord", "Stolpe"}))
        fall.Add(Tuple.Create(uppdatera.TextBox17, uppdatera.Button20, "Finns inte", New String() {}))
        For Each sökning As Tuple(Of TextBox, Button, String, String()) In fall
            sökning.Item1.Text = sökning.Item3
            sökning.Item2.PerformClick()
            Assert.Equal(sökning.Item4, Visade(uppdatera))
        Next
    End Sub

    <Fact>
    Public Sub SparaVägrarEnRadSomÄndratsIDatabasenSedanDenHämtades()
        Dim första As Form5 = Spara(New Object() {"Stol", "Skolan", #1/15/2024#, 250, "Ikea"})
        Dim andra As Form5 = Klicka(Of Form5)(huvud.Button2)
        andra.Button1.PerformClick()
        första.DataSet21.Inventarier(0).Organisation = "Kommunen"
        första.Button3.PerformClick()

        andra.DataSet21.Inventarier(0).Organisation = "Biblioteket"
        Assert.Throws(Of DBConcurrencyException)(Sub() andra.Button3.PerformClick())
    End Sub
End Class
