Imports System.Data.OleDb
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart16()
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand20
        '
        Me.OleDbInsertCommand20.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Dat" & _
        "umplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Inventar" & _
        "ielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkni" & _
        "ngsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum" & _
        ", [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand20.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        '
        'OleDbSelectCommand20
        '
        Me.OleDbSelectCommand20.CommandText = "SELECT Antal, [Budets namn], Datumankomstgods, Datummärkning, Datumplaceringrum, " & _
        "Godsavsändare, Husbenämning, Husplan, ID, Inläggningsdatum, Inventarielokal, Inv" & _
        "enteringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkningsnummer, O" & _
        "rganisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, [Skrot/sål" & _
        "d/försvunnen], Såldtill, Transportföretag, Varunamn FROM Inventarier WHERE (Orga" & _
        "nisation LIKE ?)"
        Me.OleDbSelectCommand20.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        '
        'OleDbUpdateCommand20
        '
        Me.OleDbUpdateCommand20.CommandText = "UPDATE Inventarier SET Antal = ?, [Budets namn] = ?, Datumankomstgods = ?, Datumm" & _
        "ärkning = ?, Datumplaceringrum = ?, Godsavsändare = ?, Husbenämning = ?, Husplan" & _
        " = ?, Inläggningsdatum = ?, Inventarielokal = ?, Inventeringsdatum = ?, [Köptav/" & _
        "säljare] = ?, Leveransadress = ?, Mottagetav = ?, Märkningsnummer = ?, Organisat" & _
        "ion = ?, Organisationsdel = ?, Prishelaleveransen = ?, Prisperstyck = ?, Rum = ?," & _
        " [Skrot/såld/försvunnen] = ?, Såldtill = ?, Transportföretag = ?, Varunamn = ? W" & _
        "HERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets namn] " & _
        "= ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS NU" & _
        "LL AND Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND Datumm" & _
        "ärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum I" & _
        "S NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Husb" & _
        "enämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS NUL" & _
        "L AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsdat" & _
        "um IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL) A" & _
        "ND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Köpt" & _
        "av/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress =" & _
        " ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL AND" & _
        " Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer I" & _
        "S NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Organi" & _
        "sationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveransen" & _
        " = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL AND " & _
        "Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/försv" & _
        "unnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Transp" & _
        "ortföretag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? OR ?" & _
        " IS NULL AND Varunamn IS NULL)"
        Me.OleDbUpdateCommand20.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand20.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDataAdapter21
        '
        Me.OleDbDataAdapter21.DeleteCommand = Me.OleDbDeleteCommand21
        Me.OleDbDataAdapter21.InsertCommand = Me.OleDbInsertCommand21
        Me.OleDbDataAdapter21.SelectCommand = Me.OleDbSelectCommand21
        Me.OleDbDataAdapter21.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Inventarier", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Varunamn", "Varunamn"), New System.Data.Common.DataColumnMapping("Prisperstyck", "Prisperstyck"), New System.Data.Common.DataColumnMapping("Prishelaleveransen", "Prishelaleveransen"), New System.Data.Common.DataColumnMapping("Rum", "Rum"), New System.Data.Common.DataColumnMapping("Köptav/säljare", "Köptav/säljare"), New System.Data.Common.DataColumnMapping("Inläggningsdatum", "Inläggningsdatum"), New System.Data.Common.DataColumnMapping("Inventeringsdatum", "Inventeringsdatum"), New System.Data.Common.DataColumnMapping("Skrot/såld/försvunnen", "Skrot/såld/försvunnen"), New System.Data.Common.DataColumnMapping("Såldtill", "Såldtill"), New System.Data.Common.DataColumnMapping("Inventarielokal", "Inventarielokal"), New System.Data.Common.DataColumnMapping("Antal", "Antal"), New System.Data.Common.DataColumnMapping("Märkningsnummer", "Märkningsnummer"), New System.Data.Common.DataColumnMapping("Datumankomstgods", "Datumankomstgods"), New System.Data.Common.DataColumnMapping("Datummärkning", "Datummärkning"), New System.Data.Common.DataColumnMapping("Datumplaceringrum", "Datumplaceringrum"), New System.Data.Common.DataColumnMapping("Organisation", "Organisation"), New System.Data.Common.DataColumnMapping("Organisationsdel", "Organisationsdel"), New System.Data.Common.DataColumnMapping("Transportföretag", "Transportföretag"), New System.Data.Common.DataColumnMapping("Leveransadress", "Leveransadress"), New System.Data.Common.DataColumnMapping("Budets namn", "Budets namn"), New System.Data.Common.DataColumnMapping("Mottagetav", "Mottagetav"), New System.Data.Common.DataColumnMapping("Husbenämning", "Husbenämning"), New System.Data.Common.DataColumnMapping("Husplan", "Husplan"), New System.Data.Common.DataColumnMapping("Godsavsändare", "Godsavsändare")})})
        Me.OleDbDataAdapter21.UpdateCommand = Me.OleDbUpdateCommand21
        '
        'OleDbDeleteCommand21
        '
        Me.OleDbDeleteCommand21.CommandText = "DELETE FROM Inventarier WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS N" & _
        "ULL) AND ([Budets namn] = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS NULL AND Datumankomstgods IS NULL) AND " & _
        "(Datummärkning = ? OR ? IS NULL AND Datummärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum IS NULL) AND (Godsavsändare =" & _
        " ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Husbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS NULL AND Husplan I" & _
        "S NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsdatum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL) AND" & _
        " (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Köptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leve" & _
        "ransadress = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL AND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS" & _
        " NULL AND Märkningsnummer IS NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Organisationsdel = ? OR ? IS NULL AND Organisa" & _
        "tionsdel IS NULL) AND (Prishelaleveransen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL AND Rum IS NULL) AND ([Skrot/s" & _
        "åld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/försvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Transportföretag = " & _
        "? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? OR ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbDeleteCommand21.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand21
        '
        Me.OleDbInsertCommand21.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Dat" & _
        "umplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Inventar" & _
        "ielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkni" & _
        "ngsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum" & _
        ", [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, ?, ?" & _
        ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand21.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.Integer, 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand21.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
    End Sub

#End Region

End Class
