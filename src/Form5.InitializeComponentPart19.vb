Imports System.Data.OleDb
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart19()

        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand24
        '
        Me.OleDbInsertCommand24.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Da" & _
        "tumplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Invent" & _
        "arielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Mär" & _
        "kningsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck," & _
        " Rum, [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand24.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        '
        'OleDbSelectCommand24
        '
        Me.OleDbSelectCommand24.CommandText = "SELECT Antal, [Budets namn], Datumankomstgods, Datummärkning, Datumplaceringrum," & _
        " Godsavsändare, Husbenämning, Husplan, ID, Inläggningsdatum, Inventarielokal, In" & _
        "venteringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkningsnummer," & _
        " Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, [Skrot/s" & _
        "ål" & _
        "d/försvunnen], Såldtill, Transportföretag, Varunamn FROM Inventarier WHERE ([Skr" & _
        "ot/såld/försvunnen] LIKE ?)"
        Me.OleDbSelectCommand24.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        '
        'OleDbUpdateCommand24
        '
        Me.OleDbUpdateCommand24.CommandText = "UPDATE Inventarier SET Antal = ?, [Budets namn] = ?, Datumankomstgods = ?, Datum" & _
        "märkning = ?, Datumplaceringrum = ?, Godsavsändare = ?, Husbenämning = ?, Husplan" & _
        " = ?, Inläggningsdatum = ?, Inventarielokal = ?, Inventeringsdatum = ?, [Köptav/" & _
        "säljare] = ?, Leveransadress = ?, Mottagetav = ?, Märkningsnummer = ?, Organisat" & _
        "ion = ?, Organisationsdel = ?, Prishelaleveransen = ?, Prisperstyck = ?, Rum = ?" & _
        ", [Skrot/såld/försvunnen] = ?, Såldtill = ?, Transportföretag = ?, Varunamn = ? " & _
        "WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets namn]" & _
        " = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS N" & _
        "ULL AND Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND Datumm" & _
        "ärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum I" & _
        "S NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Husb" & _
        "enämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS NULL" & _
        " AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsdatu" & _
        "m IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL) AN" & _
        "D (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Köpta" & _
        "v/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress = " & _
        "? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL AND " & _
        "Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer IS" & _
        " NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Organis" & _
        "ationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveransen" & _
        " = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL AND " & _
        "Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/försv" & _
        "unnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Transp" & _
        "ortföretag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? OR ?" & _
        " IS NULL AND Varunamn IS NULL)"
        Me.OleDbUpdateCommand24.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand24.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDataAdapter25
        '
        Me.OleDbDataAdapter25.DeleteCommand = Me.OleDbDeleteCommand25
        Me.OleDbDataAdapter25.InsertCommand = Me.OleDbInsertCommand25
        Me.OleDbDataAdapter25.SelectCommand = Me.OleDbSelectCommand25
        Me.OleDbDataAdapter25.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Inventarier", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Antal", "Antal"), New System.Data.Common.DataColumnMapping("Budets namn", "Budets namn"), New System.Data.Common.DataColumnMapping("Datumankomstgods", "Datumankomstgods"), New System.Data.Common.DataColumnMapping("Datummärkning", "Datummärkning"), New System.Data.Common.DataColumnMapping("Datumplaceringrum", "Datumplaceringrum"), New System.Data.Common.DataColumnMapping("Godsavsändare", "Godsavsändare"), New System.Data.Common.DataColumnMapping("Husbenämning", "Husbenämning"), New System.Data.Common.DataColumnMapping("Husplan", "Husplan"), New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Inläggningsdatum", "Inläggningsdatum"), New System.Data.Common.DataColumnMapping("Inventarielokal", "Inventarielokal"), New System.Data.Common.DataColumnMapping("Inventeringsdatum", "Inventeringsdatum"), New System.Data.Common.DataColumnMapping("Köptav/säljare", "Köptav/säljare"), New System.Data.Common.DataColumnMapping("Leveransadress", "Leveransadress"), New System.Data.Common.DataColumnMapping("Mottagetav", "Mottagetav"), New System.Data.Common.DataColumnMapping("Märkningsnummer", "Märkningsnummer"), New System.Data.Common.DataColumnMapping("Organisation", "Organisation"), New System.Data.Common.DataColumnMapping("Organisationsdel", "Organisationsdel"), New System.Data.Common.DataColumnMapping("Prishelaleveransen", "Prishelaleveransen"), New System.Data.Common.DataColumnMapping("Prisperstyck", "Prisperstyck"), New System.Data.Common.DataColumnMapping("Rum", "Rum"), New System.Data.Common.DataColumnMapping("Skrot/såld/försvunnen", "Skrot/såld/försvunnen"), New System.Data.Common.DataColumnMapping("Såldtill", "Såldtill"), New System.Data.Common.DataColumnMapping("Transportföretag", "Transportföretag"), New System.Data.Common.DataColumnMapping("Varunamn", "Varunamn")})})
        Me.OleDbDataAdapter25.UpdateCommand = Me.OleDbUpdateCommand25
        '
        'OleDbDeleteCommand25
        '
        Me.OleDbDeleteCommand25.CommandText = "DELETE FROM Inventarier WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS N" & _
        "ULL) AND ([Budets namn] = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumank" & _
        "omstgods = ? OR ? IS NULL AND Datumankomstgods IS NULL) AND (Datummärkning = ? O" & _
        "R ? IS NULL AND Datummärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AN" & _
        "D Datumplaceringrum IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändar" & _
        "e IS NULL) AND (Husbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husp" & _
        "lan = ? OR ? IS NULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL " & _
        "AND Inläggningsdatum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventari" & _
        "elokal IS NULL) AND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS " & _
        "NULL) AND ([Köptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (L" & _
        "everansadress = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR" & _
        " ? IS NULL AND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märk" & _
        "ningsnummer IS NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL)" & _
        " AND (Organisationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishe" & _
        "laleveransen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS " & _
        "NULL AND Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/så" & _
        "ld/försvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND " & _
        "(Transportföretag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn =" & _
        " ? OR ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbDeleteCommand25.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand25
        '
        Me.OleDbInsertCommand25.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Da" & _
        "tumplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Invent" & _
        "arielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Mär" & _
        "kningsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck," & _
        " Rum, [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand25.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand25.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))

    End Sub

#End Region

End Class
