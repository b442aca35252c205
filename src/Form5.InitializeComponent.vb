Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.DataSet21 = New WindowsApplication25.DataSet2
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter5 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter6 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter7 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter8 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter9 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter10 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand10 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter11 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter12 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter13 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand13 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter14 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter15 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter16 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter17 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand17 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter18 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand18 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter19 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand19 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter20 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand20 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter21 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand21 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter22 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand22 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter23 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand23 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter24 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand24 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter25 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand25 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter26 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand26 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter27 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand27 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter28 = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand28 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand28 = New System.Data.OleDb.OleDbCommand
        CType(Me.DataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Inventarier", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Varunamn", "Varunamn"), New System.Data.Common.DataColumnMapping("Transportföretag", "Transportföretag"), New System.Data.Common.DataColumnMapping("Antal", "Antal"), New System.Data.Common.DataColumnMapping("Budets namn", "Budets namn"), New System.Data.Common.DataColumnMapping("Datumankomstgods", "Datumankomstgods"), New System.Data.Common.DataColumnMapping("Datummärkning", "Datummärkning"), New System.Data.Common.DataColumnMapping("Datumplaceringrum", "Datumplaceringrum"), New System.Data.Common.DataColumnMapping("Godsavsändare", "Godsavsändare"), New System.Data.Common.DataColumnMapping("Husbenämning", "Husbenämning"), New System.Data.Common.DataColumnMapping("Husplan", "Husplan"), New System.Data.Common.DataColumnMapping("Inläggningsdatum", "Inläggningsdatum"), New System.Data.Common.DataColumnMapping("Inventeringsdatum", "Inventeringsdatum"), New System.Data.Common.DataColumnMapping("Inventarielokal", "Inventarielokal"), New System.Data.Common.DataColumnMapping("Köptav/säljare", "Köptav/säljare"), New System.Data.Common.DataColumnMapping("Leveransadress", "Leveransadress"), New System.Data.Common.DataColumnMapping("Mottagetav", "Mottagetav"), New System.Data.Common.DataColumnMapping("Märkningsnummer", "Märkningsnummer"), New System.Data.Common.DataColumnMapping("Organisation", "Organisation"), New System.Data.Common.DataColumnMapping("Organisationsdel", "Organisationsdel"), New System.Data.Common.DataColumnMapping("Prishelaleveransen", "Prishelaleveransen"), New System.Data.Common.DataColumnMapping("Prisperstyck", "Prisperstyck"), New System.Data.Common.DataColumnMapping("Rum", "Rum"), New System.Data.Common.DataColumnMapping("Skrot/såld/försvunnen", "Skrot/såld/försvunnen"), New System.Data.Common.DataColumnMapping("Såldtill", "Såldtill")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Inventarier WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS " & _
            "NULL) AND ([Budets namn] = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datum" & _
            "ankomstgods = ? OR ? IS NULL AND Datumankomstgods IS NULL) AND (Datummärkning =" & _
            " ? OR ? IS NULL AND Datummärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS N" & _
            "ULL AND Datumplaceringrum IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsa" & _
            "vsändare IS NULL) AND (Husbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) A" & _
            "ND (Husplan = ? OR ? IS NULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ?" & _
            " IS NULL AND Inläggningsdatum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND" & _
            " Inventarielokal IS NULL) AND (Inventeringsdatum = ? OR ? IS NULL AND Inventerin" & _
            "gsdatum IS NULL) AND ([Köptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS " & _
            "NULL) AND (Leveransadress = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mott" & _
            "agetav = ? OR ? IS NULL AND Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS" & _
            " NULL AND Märkningsnummer IS NULL) AND (Organisation = ? OR ? IS NULL AND Organi" & _
            "sation IS NULL) AND (Organisationsdel = ? OR ? IS NULL AND Organisationsdel IS N" & _
            "ULL) AND (Prishelaleveransen = ? OR ? IS NULL AND Prishelaleveransen IS NULL) AN" & _
            "D (Rum = ? OR ? IS NULL AND Rum IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? I" & _
            "S NULL AND [Skrot/såld/försvunnen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND S" & _
            "åldtill IS NULL) AND (Transportföretag = ? OR ? IS NULL AND Transportföretag IS " & _
            "NULL) AND (Varunamn = ? OR ? IS NULL AND Varunamn IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Varunamn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Varunamn", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=C:\Progra" & _
            "m\Example Crafts\ISTE\ISTE.mdb;Mode=Share Deny None;Extended Properties=""""" & _
            ";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Passw" & _
            "ord="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Glo" & _
            "bal Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Datab" & _
            "ase Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Datab" & _
            "ase=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without" & _
            " Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Inventarier(Varunamn, Transportföretag, Antal, [Budets namn], Datuma" & _
            "nkomstgods, Datummärkning, Datumplaceringrum, Godsavsändare, Husbenämning, Husp" & _
            "lan, Inläggningsdatum, Inventeringsdatum, Inventarielokal, [Köptav/säljare], Le" & _
            "veransadress, Mottagetav, Märkningsnummer, Organisation, Organisationsdel, Prish" & _
            "elaleveransen, Prisperstyck, Rum, [Skrot/såld/försvunnen], Såldtill, ID) VALUES " & _
            "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT Varunamn, Transportföretag, Antal, [Budets namn], Datumankomstgods, Datum" & _
            "märkning, Datumplaceringrum, Godsavsändare, Husbenämning, Husplan, Inläggningsda" & _
            "tum, Inventeringsdatum, Inventarielokal, [Köptav/säljare], Leveransadress, Motta" & _
            "getav, Märkningsnummer, Organisation, Organisationsdel, Prishelaleveransen, Pris" & _
            "perstyck, Rum, [Skrot/såld/försvunnen], Såldtill, ID FROM Inventarier"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Inventarier SET Varunamn = ?, Transportföretag = ?, Antal = ?, [Budets nam" & _
            "n] = ?, Datumankomstgods = ?, Datummärkning = ?, Datumplaceringrum = ?, Godsavsä" & _
            "ndare = ?, Husbenämning = ?, Husplan = ?, Inläggningsdatum = ?, Inventeringsdatu" & _
            "m = ?, Inventarielokal = ?, [Köptav/säljare] = ?, Leveransadress = ?, Mottagetav" & _
            " = ?, Märkningsnummer = ?, Organisation = ?, Organisationsdel = ?, Prishelaleveran" & _
            "sen = ?, Prisperstyck = ?, Rum = ?, [Skrot/såld/försvunnen] = ?, Såldtill = ?, ID" & _
            " = ? WHERE (ID = ?) AND (Antal = ? OR ? IS NULL AND Antal IS NULL) AND ([Budets " & _
            "namn] = ? OR ? IS NULL AND [Budets namn] IS NULL) AND (Datumankomstgods = ? OR ?" & _
            " IS NULL AND Datumankomstgods IS NULL) AND (Datummärkning = ? OR ? IS NULL AND D" & _
            "atummärkning IS NULL) AND (Datumplaceringrum = ? OR ? IS NULL AND Datumplaceringr" & _
            "um IS NULL) AND (Godsavsändare = ? OR ? IS NULL AND Godsavsändare IS NULL) AND (" & _
            "Husbenämning = ? OR ? IS NULL AND Husbenämning IS NULL) AND (Husplan = ? OR ? IS" & _
            " NULL AND Husplan IS NULL) AND (Inläggningsdatum = ? OR ? IS NULL AND Inläggnings" & _
            "datum IS NULL) AND (Inventarielokal = ? OR ? IS NULL AND Inventarielokal IS NULL)" & _
            " AND (Inventeringsdatum = ? OR ? IS NULL AND Inventeringsdatum IS NULL) AND ([Kö" & _
            "ptav/säljare] = ? OR ? IS NULL AND [Köptav/säljare] IS NULL) AND (Leveransadress" & _
            " = ? OR ? IS NULL AND Leveransadress IS NULL) AND (Mottagetav = ? OR ? IS NULL AN" & _
            "D Mottagetav IS NULL) AND (Märkningsnummer = ? OR ? IS NULL AND Märkningsnummer I" & _
            "S NULL) AND (Organisation = ? OR ? IS NULL AND Organisation IS NULL) AND (Organis" & _
            "ationsdel = ? OR ? IS NULL AND Organisationsdel IS NULL) AND (Prishelaleveransen " & _
            "= ? OR ? IS NULL AND Prishelaleveransen IS NULL) AND (Rum = ? OR ? IS NULL AND Ru" & _
            "m IS NULL) AND ([Skrot/såld/försvunnen] = ? OR ? IS NULL AND [Skrot/såld/försvun" & _
            "nen] IS NULL) AND (Såldtill = ? OR ? IS NULL AND Såldtill IS NULL) AND (Transport" & _
            "företag = ? OR ? IS NULL AND Transportföretag IS NULL) AND (Varunamn = ? OR ? IS " & _
            "NULL AND Varunamn IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Varunamn", System.Data.OleDb.OleDbType.VarWChar, 50, "Varunamn"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, "Transportföretag"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Antal", System.Data.OleDb.OleDbType.VarWChar, 50, "Antal"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, "Budets namn"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, "Datumankomstgods"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, "Datummärkning"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, "Datumplaceringrum"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, "Godsavsändare"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, "Husbenämning"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, "Husplan"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inläggningsdatum"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventeringsdatum"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, "Inventarielokal"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, "Köptav/säljare"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, "Leveransadress"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, "Mottagetav"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, "Märkningsnummer"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisation"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, "Organisationsdel"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, "Prishelaleveransen"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Prisperstyck", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "Prisperstyck", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rum", System.Data.OleDb.OleDbType.VarWChar, 50, "Rum"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, "Skrot/såld/försvunnen"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, "Såldtill"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Antal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Antal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Budets_namn1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Budets namn", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumankomstgods1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumankomstgods", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datummärkning1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datummärkning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Datumplaceringrum1", System.Data.OleDb.OleDbType.DBDate, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Datumplaceringrum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Godsavsändare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Godsavsändare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husbenämning1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husbenämning", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Husplan1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Husplan", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inläggningsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inläggningsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventarielokal1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventarielokal", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Inventeringsdatum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Inventeringsdatum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Köptav/säljare1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Köptav/säljare", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Leveransadress1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Leveransadress", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Mottagetav1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mottagetav", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Märkningsnummer1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Märkningsnummer", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisation1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisation", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Organisationsdel1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Organisationsdel", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Prishelaleveransen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Prishelaleveransen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rum1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rum", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Skrot/såld/försvunnen1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Skrot/såld/försvunnen", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Såldtill1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Såldtill", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Transportföretag1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Transportföretag", System.Data.DataRowVersion.Original, Nothing))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()
        InitializeComponentPart22()
    End Sub

#End Region

End Class
