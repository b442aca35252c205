Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        '
        'OleDbInsertCommand21
        '
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        '
        'OleDbSelectCommand21
        '
        Me.OleDbSelectCommand21.CommandText = "SELECT Antal, [Budets namn], Datumankomstgods, Datummärkning, Datumplaceringrum, " & _
        "Godsavsändare, Husbenämning, Husplan, ID, Inläggningsdatum, Inventarielokal, Inv" & _
        "enteringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkningsnummer, O" & _
        "rganisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, [Skrot/sål" & _
        "d/försvunnen], Såldtill, Transportföretag, Varunamn FROM Inventarier WHERE (Pris" & _
        "helaleveransen LIKE ?)"
        Me.OleDbSelectCommand21.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        '
        'OleDbUpdateCommand21
        '
        Me.OleDbUpdateCommand21.CommandText = "UPDATE Inventarier SET Antal = ?, [Budets namn] = ?, Datumankomstgods = ?, Datummärk" & _
        "ning = ?, Datumplaceringrum = ?, Godsavsändare = ?, Husbenämning = ?, Husplan = ?" & _
        ", Inläggningsdatum = ?, Inventarielokal = ?, Inventeringsdatum = ?, [Köptav/sälj" & _
        "are] = ?, Leveransadress = ?, Mottagetav = ?, Märkningsnummer = ?, Organisation " & _
        "= ?, Organisationsdel = ?, Prishelaleveransen = ?, Prisperstyck = ?, Rum = ?, [Sk" & _
        "rot/såld/försvunnen] = ?, Såldtill = ?, Transportföretag = ?, Varunamn = ? WHERE " & _
        "(ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets namn] = ? O" & _
        "R ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS NULL AN" & _
        "D Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND Datummärknin" & _
        "g IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum IS NULL" & _
        ") AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Husbenämni" & _
        "ng = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS NULL AND " & _
        "Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsdatum IS " & _
        "NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL) AND (Inv" & _
        "enteringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Köptav/säljare]" & _
        " = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress = ? OR ? IS " & _
        "NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL AND Mottagetav" & _
        " IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer IS NULL) AND " & _
        "(Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Organisationsdel = " & _
        "? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveransen = ? OR ? IS " & _
        "NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL AND Rum IS NULL) " & _
        "AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/försvunnen] IS NUL" & _
        "L) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Transportföretag = " & _
        "? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? OR ? IS NULL AND " & _
        "Varunamn IS NULL)"
        Me.OleDbUpdateCommand21.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDataAdapter22
        '
        Me.OleDbDataAdapter22.DeleteCommand = Me.OleDbDeleteCommand22
        Me.OleDbDataAdapter22.InsertCommand = Me.OleDbInsertCommand22
        Me.OleDbDataAdapter22.SelectCommand = Me.OleDbSelectCommand22
        Me.OleDbDataAdapter22.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Inventarier", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Varunamn", "Varunamn"), New System.Data.Common.DataColumnMapping("Prisperstyck", "Prisperstyck"), New System.Data.Common.DataColumnMapping("Prishelaleveransen", "Prishelaleveransen"), New System.Data.Common.DataColumnMapping("Rum", "Rum"), New System.Data.Common.DataColumnMapping("Köptav/säljare", "Köptav/säljare"), New System.Data.Common.DataColumnMapping("Inläggningsdatum", "Inläggningsdatum"), New System.Data.Common.DataColumnMapping("Inventeringsdatum", "Inventeringsdatum"), New System.Data.Common.DataColumnMapping("Skrot/såld/försvunnen", "Skrot/såld/försvunnen"), New System.Data.Common.DataColumnMapping("Såldtill", "Såldtill"), New System.Data.Common.DataColumnMapping("Inventarielokal", "Inventarielokal"), New System.Data.Common.DataColumnMapping("Antal", "Antal"), New System.Data.Common.DataColumnMapping("Märkningsnummer", "Märkningsnummer"), New System.Data.Common.DataColumnMapping("Datumankomstgods", "Datumankomstgods"), New System.Data.Common.DataColumnMapping("Datummärkning", "Datummärkning"), New System.Data.Common.DataColumnMapping("Datumplaceringrum", "Datumplaceringrum"), New System.Data.Common.DataColumnMapping("Organisation", "Organisation"), New System.Data.Common.DataColumnMapping("Organisationsdel", "Organisationsdel"), New System.Data.Common.DataColumnMapping("Transportföretag", "Transportföretag"), New System.Data.Common.DataColumnMapping("Leveransadress", "Leveransadress"), New System.Data.Common.DataColumnMapping("Budets namn", "Budets namn"), New System.Data.Common.DataColumnMapping("Mottagetav", "Mottagetav"), New System.Data.Common.DataColumnMapping("Husbenämning", "Husbenämning"), New System.Data.Common.DataColumnMapping("Husplan", "Husplan"), New System.Data.Common.DataColumnMapping("Godsavsändare", "Godsavsändare")})})
        Me.OleDbDataAdapter22.UpdateCommand = Me.OleDbUpdateCommand22
        '
        'OleDbDeleteCommand22
        '
        Me.OleDbDeleteCommand22.CommandText = "DELETE FROM Inventarier WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL" & _
        ") AND ([Budets namn] = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumanko" & _
        "mstgods = ? OR ? IS NULL AND Datumankomstgods IS NULL) AND (Datummärkning = ? OR" & _
        " ? IS NULL AND Datummärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AN" & _
        "D Datumplaceringrum IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsända" & _
        "re IS NULL) AND (Husbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Hu" & _
        "splan = ? OR ? IS NULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NUL" & _
        "L AND Inläggningsdatum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventa" & _
        "rielokal IS NULL) AND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum I" & _
        "S NULL) AND ([Köptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND " & _
        "(Leveransadress = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? " & _
        "OR ? IS NULL AND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Mä" & _
        "rkningsnummer IS NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NUL" & _
        "L) AND (Organisationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Pris" & _
        "helaleveransen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ?" & _
        " IS NULL AND Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot" & _
        "/såld/försvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AN" & _
        "D (Transportföretag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn " & _
        "= ? OR ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbDeleteCommand22.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand22
        '
        Me.OleDbInsertCommand22.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Da" & _
        "tumplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Inventa" & _
        "rielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkn" & _
        "ingsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum" & _
        ", [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, ?, ?," & _
        " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand22.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        '
        'OleDbSelectCommand22
        '
        Me.OleDbSelectCommand22.CommandText = "SELECT Antal, [Budets namn], Datumankomstgods, Datummärkning, Datumplaceringrum, " & _
        "Godsavsändare, Husbenämning, Husplan, ID, Inläggningsdatum, Inventarielokal, Inv" & _
        "enteringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkningsnummer, O" & _
        "rganisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, [Skrot/sål" & _
        "d/försvunnen], Såldtill, Transportföretag, Varunamn FROM Inventarier WHERE (Pris" & _
        "perstyck LIKE ?)"
        Me.OleDbSelectCommand22.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbUpdateCommand22
        '
        Me.OleDbUpdateCommand22.CommandText = "UPDATE Inventarier SET Antal = ?, [Budets namn] = ?, Datumankomstgods = ?, Datummär" & _
        "kning = ?, Datumplaceringrum = ?, Godsavsändare = ?, Husbenämning = ?, Husplan = " & _
        "?, Inläggningsdatum = ?, Inventarielokal = ?, Inventeringsdatum = ?, [Köptav/säl" & _
        "jare] = ?, Leveransadress = ?, Mottagetav = ?, Märkningsnummer = ?, Organisation" & _
        " = ?, Organisationsdel = ?, Prishelaleveransen = ?, Prisperstyck = ?, Rum = ?, [S" & _
        "krot/såld/försvunnen] = ?, Såldtill = ?, Transportföretag = ?, Varunamn = ? WHER" & _
        "E (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets namn] = ?" & _
        " OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS NULL A" & _
        "ND Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND Datummärkni" & _
        "ng IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum IS NUL" & _
        "L) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Husbenämn" & _
        "ing = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS NULL AND " & _
        "Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsdatum IS " & _
        "NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL) AND (Inv" & _
        "enteringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Köptav/säljare]" & _
        " = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress = ? OR ? IS " & _
        "NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL AND Mottagetav" & _
        " IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer IS NULL) AND " & _
        "(Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Organisationsdel = " & _
        "? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveransen = ? OR ? IS " & _
        "NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL AND Rum IS NULL) " & _
        "AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/försvunnen] IS NUL" & _
        "L) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Transportföretag = " & _
        "? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? OR ? IS NULL AND " & _
        "Varunamn IS NULL)"
        Me.OleDbUpdateCommand22.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand22.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
    End Sub

#End Region

End Class
