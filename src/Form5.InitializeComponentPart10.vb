Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand12
        '
        Me.OleDbInsertCommand12.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Da" & _
        "tumplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Inventa" & _
        "rielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkn" & _
        "ingsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Ru" & _
        "m, [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand12.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.[Current], Nothing))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        '
        'OleDbSelectCommand12
        '
        Me.OleDbSelectCommand12.CommandText = "SELECT Antal, [Budets namn], Datumankomstgods, Datummärkning, Datumplaceringrum, " & _
        "Godsavsändare, Husbenämning, Husplan, ID, Inläggningsdatum, Inventarielokal, Inv" & _
        "enteringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkningsnummer, " & _
        "Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, [Skrot/så" & _
        "ld/försvunnen], Såldtill, Transportföretag, Varunamn FROM Inventarier WHERE (Hus" & _
        "plan LIKE ?)"
        Me.OleDbSelectCommand12.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        '
        'OleDbUpdateCommand12
        '
        Me.OleDbUpdateCommand12.CommandText = "UPDATE Inventarier SET Antal = ?, [Budets namn] = ?, Datumankomstgods = ?, Datumm" & _
        "ärkning = ?, Datumplaceringrum = ?, Godsavsändare = ?, Husbenämning = ?, Husplan" & _
        " = ?, Inläggningsdatum = ?, Inventarielokal = ?, Inventeringsdatum = ?, [Köptav/" & _
        "säljare] = ?, Leveransadress = ?, Mottagetav = ?, Märkningsnummer = ?, Organisat" & _
        "ion = ?, Organisationsdel = ?, Prishelaleveransen = ?, Prisperstyck = ?, Rum = ?" & _
        ", [Skrot/såld/försvunnen] = ?, Såldtill = ?, Transportföretag = ?, Varunamn = ? " & _
        "WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets namn]" & _
        " = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS " & _
        "NULL AND Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND Datu" & _
        "mmärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum" & _
        " IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Hu" & _
        "sbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS N" & _
        "ULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsd" & _
        "atum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL)" & _
        " AND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Kö" & _
        "ptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress" & _
        " = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL A" & _
        "ND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer" & _
        " IS NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Orga" & _
        "nisationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveran" & _
        "sen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL A" & _
        "ND Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/fö" & _
        "rsvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Tra" & _
        "nsportföretag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? O" & _
        "R ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbUpdateCommand12.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.[Current], Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand12.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDataAdapter13
        '
        Me.OleDbDataAdapter13.DeleteCommand = Me.OleDbDeleteCommand13
        Me.OleDbDataAdapter13.InsertCommand = Me.OleDbInsertCommand13
        Me.OleDbDataAdapter13.SelectCommand = Me.OleDbSelectCommand13
        Me.OleDbDataAdapter13.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Inventarier", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("Varunamn", "Varunamn"), New System.Data.Common.DataColumnMapping("Prisperstyck", "Prisperstyck"), New System.Data.Common.DataColumnMapping("Prishelaleveransen", "Prishelaleveransen"), New System.Data.Common.DataColumnMapping("Rum", "Rum"), New System.Data.Common.DataColumnMapping("Köptav/säljare", "Köptav/säljare"), New System.Data.Common.DataColumnMapping("Inläggningsdatum", "Inläggningsdatum"), New System.Data.Common.DataColumnMapping("Inventeringsdatum", "Inventeringsdatum"), New System.Data.Common.DataColumnMapping("Skrot/såld/försvunnen", "Skrot/såld/försvunnen"), New System.Data.Common.DataColumnMapping("Såldtill", "Såldtill"), New System.Data.Common.DataColumnMapping("Inventarielokal", "Inventarielokal"), New System.Data.Common.DataColumnMapping("Antal", "Antal"), New System.Data.Common.DataColumnMapping("Märkningsnummer", "Märkningsnummer"), New System.Data.Common.DataColumnMapping("Datumankomstgods", "Datumankomstgods"), New System.Data.Common.DataColumnMapping("Datummärkning", "Datummärkning"), New System.Data.Common.DataColumnMapping("Datumplaceringrum", "Datumplaceringrum"), New System.Data.Common.DataColumnMapping("Organisation", "Organisation"), New System.Data.Common.DataColumnMapping("Organisationsdel", "Organisationsdel"), New System.Data.Common.DataColumnMapping("Transportföretag", "Transportföretag"), New System.Data.Common.DataColumnMapping("Leveransadress", "Leveransadress"), New System.Data.Common.DataColumnMapping("Budets namn", "Budets namn"), New System.Data.Common.DataColumnMapping("Mottagetav", "Mottagetav"), New System.Data.Common.DataColumnMapping("Husbenämning", "Husbenämning"), New System.Data.Common.DataColumnMapping("Husplan", "Husplan"), New System.Data.Common.DataColumnMapping("Godsavsändare", "Godsavsändare")})})
        Me.OleDbDataAdapter13.UpdateCommand = Me.OleDbUpdateCommand13
        '
        'OleDbDeleteCommand13
        '
        Me.OleDbDeleteCommand13.CommandText = "DELETE FROM Inventarier WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS " & _
        "NULL) AND ([Budets namn] = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datuma" & _
        "nkomstgods = ? OR ? IS NULL AND Datumankomstgods IS NULL) AND (Datummärkning = ?" & _
        " OR ? IS NULL AND Datummärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL" & _
        " AND Datumplaceringrum IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsä" & _
        "ndare IS NULL) AND (Husbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND " & _
        "(Husplan = ? OR ? IS NULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS" & _
        " NULL AND Inläggningsdatum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inv" & _
        "entarielokal IS NULL) AND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsda" & _
        "tum IS NULL) AND ([Köptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL" & _
        ") AND (Leveransadress = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottaget" & _
        "av = ? OR ? IS NULL AND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? I" & _
        "S NULL AND Märkningsnummer IS NULL) AND (Organisation = ? OR ? IS NULL AND Organ" & _
        "isation IS NULL) AND (Organisationsdel = ? OR ? IS NULL AND Organisationsdel IS " & _
        "NULL) AND (Prishelaleveransen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AN" & _
        "D (Rum = ? OR ? IS NULL AND Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS" & _
        " NULL AND [Skrot/såld/försvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Sål" & _
        "dtill IS NULL) AND (Transportföretag = ? OR ? IS NULL AND Transportföretag IS NUL" & _
        "L) AND (Varunamn = ? OR ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbDeleteCommand13.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand13
        '
        Me.OleDbInsertCommand13.CommandText = "INSERT INTO Inventarier(Antal, [Budets namn], Datumankomstgods, Datummärkning, Da" & _
        "tumplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsdatum, Inventa" & _
        "rielokal, Inventeringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkn" & _
        "ingsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Ru" & _
        "m, [Skrot/såld/försvunnen], Såldtill, Transportföretag, Varunamn) VALUES (?, ?, " & _
        "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand13.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.[Current], Nothing))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        '
        'OleDbSelectCommand13
        '
        Me.OleDbSelectCommand13.CommandText = "SELECT Antal, [Budets namn], Datumankomstgods, Datummärkning, Datumplaceringrum, " & _
        "Godsavsändare, Husbenämning, Husplan, ID, Inläggningsdatum, Inventarielokal, Inv" & _
        "enteringsdatum, [Köptav/säljare], Leveransadress, Mottagetav, Märkningsnummer, " & _
        "Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, [Skrot/så" & _
        "ld/försvunnen], Såldtill, Transportföretag, Varunamn FROM Inventarier WHERE (Inl" & _
        "äggningsdatum LIKE ?)"
        Me.OleDbSelectCommand13.Connection = Me.OleDbConnection1
        Me.OleDbSelectCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        '
        'OleDbUpdateCommand13
        '
        Me.OleDbUpdateCommand13.CommandText = "UPDATE Inventarier SET Antal = ?, [Budets namn] = ?, Datumankomstgods = ?, Datumm" & _
        "ärkning = ?, Datumplaceringrum = ?, Godsavsändare = ?, Husbenämning = ?, Husplan" & _
        " = ?, Inläggningsdatum = ?, Inventarielokal = ?, Inventeringsdatum = ?, [Köptav/" & _
        "säljare] = ?, Leveransadress = ?, Mottagetav = ?, Märkningsnummer = ?, Organisat" & _
        "ion = ?, Organisationsdel = ?, Prishelaleveransen = ?, Prisperstyck = ?, Rum = ?" & _
        ", [Skrot/såld/försvunnen] = ?, Såldtill = ?, Transportföretag = ?, Varunamn = ? " & _
        "WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets namn]" & _
        " = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ? IS " & _
        "NULL AND Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND Datu" & _
        "mmärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringrum" & _
        " IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (Hu" & _
        "sbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS N" & _
        "ULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggningsd" & _
        "atum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL)" & _
        " AND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Kö" & _
        "ptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress" & _
        " = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL A" & _
        "ND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer" & _
        " IS NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Orga" & _
        "nisationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveran" & _
        "sen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL A" & _
        "ND Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/fö" & _
        "rsvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Tra" & _
        "nsportföretag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? O" & _
        "R ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbUpdateCommand13.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand13.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
    End Sub

#End Region

End Class
