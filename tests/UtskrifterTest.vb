''' <summary>
''' Opens the report (Form3) through Form10 before any inventory is stored and expects its viewer to
''' show an empty table. It then saves three rows through Form5 and opens the report again: the rows
''' must come sorted by organisation, although they were added in another order.
''' </summary>
Public Class UtskrifterTest
    Inherits Fönstertest

    <Fact>
    Public Sub RapportenVisarInventariernaIOrganisationsordning()
        Dim huvud As Form2 = Starta()
        Dim utskrifter As Form10 = Klicka(Of Form10)(huvud.Button3)
        Dim tom As Form3 = Klicka(Of Form3)(utskrifter.Button1)
        Assert.Equal(0, CType(tom.CrystalReportViewer1.DataSource, DataTable).Rows.Count)

        Dim uppdatera As Form5 = Klicka(Of Form5)(huvud.Button2)
        For Each organisation As String In {"Skolan", "Biblioteket", "Kommunen"}
            Dim rad As DataSet2.InventarierRow = uppdatera.DataSet21.Inventarier.NewInventarierRow()
            rad.Organisation = organisation
            rad.Varunamn = "Stol"
            uppdatera.DataSet21.Inventarier.AddInventarierRow(rad)
        Next
        uppdatera.Button3.PerformClick()

        Dim rapport As Form3 = Klicka(Of Form3)(utskrifter.Button1)
        Dim visat As DataTable = CType(rapport.CrystalReportViewer1.DataSource, DataTable)
        Assert.Equal({"Biblioteket", "Kommunen", "Skolan"}, visat.Rows.Cast(Of DataRow)().Select(Function(rad) CStr(rad("Organisation"))))
    End Sub
End Class
