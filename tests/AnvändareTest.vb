''' <summary>
''' Drives the user window (Form4): after Button1 loads, two rows are added and saved with Button2,
''' then one is changed, one deleted and one added before a second save. A fresh Form4 loaded the
''' same way must hold just the surviving rows, compared sorted so their order does not matter.
''' </summary>
Public Class AnvändareTest
    Inherits Fönstertest

    <Fact>
    Public Sub AnvändareSomSparasKommerTillbakaMedHämtaIEttNyttFönster()
        Dim huvud As Form2 = Starta()
        Dim första As Form4 = Klicka(Of Form4)(huvud.Button1)
        första.Button1.PerformClick()
        Dim användare As DataSet1.AnvändareDataTable = första.DataSet11.Användare
        Dim anna As DataSet1.AnvändareRow = användare.AddAnvändareRow("anna", "hemligt")
        Dim bo As DataSet1.AnvändareRow = användare.AddAnvändareRow("bo", "1234")
        första.Button2.PerformClick()
        anna.Lösen = "nytt"
        bo.Delete()
        användare.AddAnvändareRow("cecilia", "abc")
        första.Button2.PerformClick()

        Dim andra As Form4 = Klicka(Of Form4)(huvud.Button1)
        andra.Button1.PerformClick()
        Assert.Equal({"anna nytt", "cecilia abc"}, andra.DataSet11.Användare.Cast(Of DataSet1.AnvändareRow)().Select(Function(rad) rad.Anv & " " & rad.Lösen).OrderBy(Function(text) text))
    End Sub
End Class
