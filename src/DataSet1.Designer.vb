'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableInventarier As InventarierDataTable
    
    Private tableAnvändare As AnvändareDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Inventarier")) Is Nothing) Then
                MyBase.Tables.Add(New InventarierDataTable(ds.Tables("Inventarier")))
            End If
            If (Not (ds.Tables("Användare")) Is Nothing) Then
                MyBase.Tables.Add(New AnvändareDataTable(ds.Tables("Användare")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventarier() As InventarierDataTable
        Get
            Return Me.tableInventarier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Användare() As AnvändareDataTable
        Get
            Return Me.tableAnvändare
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Inventarier")) Is Nothing) Then
                MyBase.Tables.Add(New InventarierDataTable(ds.Tables("Inventarier")))
            End If
            If (Not (ds.Tables("Användare")) Is Nothing) Then
                MyBase.Tables.Add(New AnvändareDataTable(ds.Tables("Användare")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInventarier = CType(MyBase.Tables("Inventarier"),InventarierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventarier) Is Nothing) Then
                Me.tableInventarier.InitVars
            End If
        End If
        Me.tableAnvändare = CType(MyBase.Tables("Användare"),AnvändareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnvändare) Is Nothing) Then
                Me.tableAnvändare.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet1.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("sv-SE")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInventarier = New InventarierDataTable()
        MyBase.Tables.Add(Me.tableInventarier)
        Me.tableAnvändare = New AnvändareDataTable()
        MyBase.Tables.Add(Me.tableAnvändare)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInventarier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnvändare() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub InventarierRowChangeEventHandler(ByVal sender As Object, ByVal e As InventarierRowChangeEvent)
    
    Public Delegate Sub AnvändareRowChangeEventHandler(ByVal sender As Object, ByVal e As AnvändareRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class InventarierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAntal As Global.System.Data.DataColumn
        
        Private columnBudets_namn As Global.System.Data.DataColumn
        
        Private columnDatumankomstgods As Global.System.Data.DataColumn
        
        Private columnDatummärkning As Global.System.Data.DataColumn
        
        Private columnDatumplaceringrum As Global.System.Data.DataColumn
        
        Private columnGodsavsändare As Global.System.Data.DataColumn
        
        Private columnHusbenämning As Global.System.Data.DataColumn
        
        Private columnHusplan As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnInläggningsdatum As Global.System.Data.DataColumn
        
        Private columnInventarielokal As Global.System.Data.DataColumn
        
        Private columnInventeringsdatum As Global.System.Data.DataColumn
        
        Private column_Köptav_säljare As Global.System.Data.DataColumn
        
        Private columnLeveransadress As Global.System.Data.DataColumn
        
        Private columnMottagetav As Global.System.Data.DataColumn
        
        Private columnMärkningsnummer As Global.System.Data.DataColumn
        
        Private columnOrganisation As Global.System.Data.DataColumn
        
        Private columnOrganisationsdel As Global.System.Data.DataColumn
        
        Private columnPrishelaleveransen As Global.System.Data.DataColumn
        
        Private columnPrisperstyck As Global.System.Data.DataColumn
        
        Private columnRum As Global.System.Data.DataColumn
        
        Private column_Skrot_såld_försvunnen As Global.System.Data.DataColumn
        
        Private columnSåldtill As Global.System.Data.DataColumn
        
        Private columnTransportföretag As Global.System.Data.DataColumn
        
        Private columnVarunamn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Inventarier"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Budets_namnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBudets_namn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumankomstgodsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumankomstgods
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatummärkningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatummärkning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumplaceringrumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumplaceringrum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GodsavsändareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGodsavsändare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HusbenämningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHusbenämning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HusplanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHusplan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InläggningsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInläggningsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InventarielokalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventarielokal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InventeringsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventeringsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Köptav_säljareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Köptav_säljare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeveransadressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeveransadress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MottagetavColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMottagetav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MärkningsnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMärkningsnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrganisationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganisation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrganisationsdelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganisationsdel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrishelaleveransenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrishelaleveransen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrisperstyckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrisperstyck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Skrot_såld_försvunnenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_Skrot_såld_försvunnen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SåldtillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSåldtill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransportföretagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransportföretag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarunamnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVarunamn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InventarierRow
            Get
                Return CType(Me.Rows(index),InventarierRow)
            End Get
        End Property
        
        Public Event InventarierRowChanging As InventarierRowChangeEventHandler
        
        Public Event InventarierRowChanged As InventarierRowChangeEventHandler
        
        Public Event InventarierRowDeleting As InventarierRowChangeEventHandler
        
        Public Event InventarierRowDeleted As InventarierRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInventarierRow(ByVal row As InventarierRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInventarierRow( _
                    ByVal Antal As String,  _
                    ByVal Budets_namn As String,  _
                    ByVal Datumankomstgods As Date,  _
                    ByVal Datummärkning As Date,  _
                    ByVal Datumplaceringrum As Date,  _
                    ByVal Godsavsändare As String,  _
                    ByVal Husbenämning As String,  _
                    ByVal Husplan As String,  _
                    ByVal Inläggningsdatum As String,  _
                    ByVal Inventarielokal As String,  _
                    ByVal Inventeringsdatum As String,  _
                    ByVal _Köptav_säljare As String,  _
                    ByVal Leveransadress As String,  _
                    ByVal Mottagetav As String,  _
                    ByVal Märkningsnummer As String,  _
                    ByVal Organisation As String,  _
                    ByVal Organisationsdel As String,  _
                    ByVal Prishelaleveransen As String,  _
                    ByVal Prisperstyck As Integer,  _
                    ByVal Rum As String,  _
                    ByVal _Skrot_såld_försvunnen As String,  _
                    ByVal Såldtill As String,  _
                    ByVal Transportföretag As String,  _
                    ByVal Varunamn As String) As InventarierRow
            Dim rowInventarierRow As InventarierRow = CType(Me.NewRow,InventarierRow)
            Dim columnValuesArray() As Object = New Object() {Antal, Budets_namn, Datumankomstgods, Datummärkning, Datumplaceringrum, Godsavsändare, Husbenämning, Husplan, Nothing, Inläggningsdatum, Inventarielokal, Inventeringsdatum, _Köptav_säljare, Leveransadress, Mottagetav, Märkningsnummer, Organisation, Organisationsdel, Prishelaleveransen, Prisperstyck, Rum, _Skrot_såld_försvunnen, Såldtill, Transportföretag, Varunamn}
            rowInventarierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInventarierRow)
            Return rowInventarierRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As InventarierRow
            Return CType(Me.Rows.Find(New Object() {ID}),InventarierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InventarierDataTable = CType(MyBase.Clone,InventarierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InventarierDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAntal = MyBase.Columns("Antal")
            Me.columnBudets_namn = MyBase.Columns("Budets namn")
            Me.columnDatumankomstgods = MyBase.Columns("Datumankomstgods")
            Me.columnDatummärkning = MyBase.Columns("Datummärkning")
            Me.columnDatumplaceringrum = MyBase.Columns("Datumplaceringrum")
            Me.columnGodsavsändare = MyBase.Columns("Godsavsändare")
            Me.columnHusbenämning = MyBase.Columns("Husbenämning")
            Me.columnHusplan = MyBase.Columns("Husplan")
            Me.columnID = MyBase.Columns("ID")
            Me.columnInläggningsdatum = MyBase.Columns("Inläggningsdatum")
            Me.columnInventarielokal = MyBase.Columns("Inventarielokal")
            Me.columnInventeringsdatum = MyBase.Columns("Inventeringsdatum")
            Me.column_Köptav_säljare = MyBase.Columns("Köptav/säljare")
            Me.columnLeveransadress = MyBase.Columns("Leveransadress")
            Me.columnMottagetav = MyBase.Columns("Mottagetav")
            Me.columnMärkningsnummer = MyBase.Columns("Märkningsnummer")
            Me.columnOrganisation = MyBase.Columns("Organisation")
            Me.columnOrganisationsdel = MyBase.Columns("Organisationsdel")
            Me.columnPrishelaleveransen = MyBase.Columns("Prishelaleveransen")
            Me.columnPrisperstyck = MyBase.Columns("Prisperstyck")
            Me.columnRum = MyBase.Columns("Rum")
            Me.column_Skrot_såld_försvunnen = MyBase.Columns("Skrot/såld/försvunnen")
            Me.columnSåldtill = MyBase.Columns("Såldtill")
            Me.columnTransportföretag = MyBase.Columns("Transportföretag")
            Me.columnVarunamn = MyBase.Columns("Varunamn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAntal = New Global.System.Data.DataColumn("Antal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntal)
            Me.columnBudets_namn = New Global.System.Data.DataColumn("Budets namn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnBudets_namn.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Budets_namn")
            Me.columnBudets_namn.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Budets_namnColumn")
            Me.columnBudets_namn.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnBudets_namn")
            Me.columnBudets_namn.ExtendedProperties.Add("Generator_UserColumnName", "Budets namn")
            MyBase.Columns.Add(Me.columnBudets_namn)
            Me.columnDatumankomstgods = New Global.System.Data.DataColumn("Datumankomstgods", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumankomstgods)
            Me.columnDatummärkning = New Global.System.Data.DataColumn("Datummärkning", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatummärkning)
            Me.columnDatumplaceringrum = New Global.System.Data.DataColumn("Datumplaceringrum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumplaceringrum)
            Me.columnGodsavsändare = New Global.System.Data.DataColumn("Godsavsändare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGodsavsändare)
            Me.columnHusbenämning = New Global.System.Data.DataColumn("Husbenämning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHusbenämning)
            Me.columnHusplan = New Global.System.Data.DataColumn("Husplan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHusplan)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInläggningsdatum = New Global.System.Data.DataColumn("Inläggningsdatum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInläggningsdatum)
            Me.columnInventarielokal = New Global.System.Data.DataColumn("Inventarielokal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventarielokal)
            Me.columnInventeringsdatum = New Global.System.Data.DataColumn("Inventeringsdatum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventeringsdatum)
            Me.column_Köptav_säljare = New Global.System.Data.DataColumn("Köptav/säljare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Köptav_säljare.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Köptav_säljare")
            Me.column_Köptav_säljare.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Köptav_säljareColumn")
            Me.column_Köptav_säljare.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Köptav_säljare")
            Me.column_Köptav_säljare.ExtendedProperties.Add("Generator_UserColumnName", "Köptav/säljare")
            MyBase.Columns.Add(Me.column_Köptav_säljare)
            Me.columnLeveransadress = New Global.System.Data.DataColumn("Leveransadress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeveransadress)
            Me.columnMottagetav = New Global.System.Data.DataColumn("Mottagetav", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMottagetav)
            Me.columnMärkningsnummer = New Global.System.Data.DataColumn("Märkningsnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMärkningsnummer)
            Me.columnOrganisation = New Global.System.Data.DataColumn("Organisation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisation)
            Me.columnOrganisationsdel = New Global.System.Data.DataColumn("Organisationsdel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisationsdel)
            Me.columnPrishelaleveransen = New Global.System.Data.DataColumn("Prishelaleveransen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrishelaleveransen)
            Me.columnPrisperstyck = New Global.System.Data.DataColumn("Prisperstyck", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrisperstyck)
            Me.columnRum = New Global.System.Data.DataColumn("Rum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRum)
            Me.column_Skrot_såld_försvunnen = New Global.System.Data.DataColumn("Skrot/såld/försvunnen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column_Skrot_såld_försvunnen.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_Skrot_såld_försvunnen")
            Me.column_Skrot_såld_försvunnen.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_Skrot_såld_försvunnenColumn")
            Me.column_Skrot_såld_försvunnen.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column_Skrot_såld_försvunnen")
            Me.column_Skrot_såld_försvunnen.ExtendedProperties.Add("Generator_UserColumnName", "Skrot/såld/försvunnen")
            MyBase.Columns.Add(Me.column_Skrot_såld_försvunnen)
            Me.columnSåldtill = New Global.System.Data.DataColumn("Såldtill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSåldtill)
            Me.columnTransportföretag = New Global.System.Data.DataColumn("Transportföretag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportföretag)
            Me.columnVarunamn = New Global.System.Data.DataColumn("Varunamn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVarunamn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInventarierRow() As InventarierRow
            Return CType(Me.NewRow,InventarierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventarierRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventarierRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InventarierRowChanged(Me, New InventarierRowChangeEvent(CType(e.Row,InventarierRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InventarierRowChanging(Me, New InventarierRowChangeEvent(CType(e.Row,InventarierRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InventarierRowDeleted(Me, New InventarierRowChangeEvent(CType(e.Row,InventarierRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InventarierRowDeleting(Me, New InventarierRowChangeEvent(CType(e.Row,InventarierRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInventarierRow(ByVal row As InventarierRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InventarierDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class AnvändareDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnAnv As Global.System.Data.DataColumn
        
        Private columnLösen As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Användare"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LösenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLösen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnvändareRow
            Get
                Return CType(Me.Rows(index),AnvändareRow)
            End Get
        End Property
        
        Public Event AnvändareRowChanging As AnvändareRowChangeEventHandler
        
        Public Event AnvändareRowChanged As AnvändareRowChangeEventHandler
        
        Public Event AnvändareRowDeleting As AnvändareRowChangeEventHandler
        
        Public Event AnvändareRowDeleted As AnvändareRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAnvändareRow(ByVal row As AnvändareRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAnvändareRow(ByVal Anv As String, ByVal Lösen As String) As AnvändareRow
            Dim rowAnvändareRow As AnvändareRow = CType(Me.NewRow,AnvändareRow)
            Dim columnValuesArray() As Object = New Object() {Anv, Lösen, Nothing}
            rowAnvändareRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnvändareRow)
            Return rowAnvändareRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As AnvändareRow
            Return CType(Me.Rows.Find(New Object() {ID}),AnvändareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnvändareDataTable = CType(MyBase.Clone,AnvändareDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnvändareDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAnv = MyBase.Columns("Anv")
            Me.columnLösen = MyBase.Columns("Lösen")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAnv = New Global.System.Data.DataColumn("Anv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnv)
            Me.columnLösen = New Global.System.Data.DataColumn("Lösen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLösen)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAnvändareRow() As AnvändareRow
            Return CType(Me.NewRow,AnvändareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnvändareRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnvändareRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnvändareRowChanged(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnvändareRowChanging(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnvändareRowDeleted(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnvändareRowDeleting(Me, New AnvändareRowChangeEvent(CType(e.Row,AnvändareRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAnvändareRow(ByVal row As AnvändareRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AnvändareDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InventarierRow
        Inherits Global.System.Data.DataRow
        
        Private tableInventarier As InventarierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInventarier = CType(Me.Table,InventarierDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Antal() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.AntalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Antal' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.AntalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Budets_namn() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.Budets_namnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Budets namn' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.Budets_namnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datumankomstgods() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.DatumankomstgodsColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datumankomstgods' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.DatumankomstgodsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datummärkning() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.DatummärkningColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datummärkning' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.DatummärkningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datumplaceringrum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.DatumplaceringrumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datumplaceringrum' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.DatumplaceringrumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Godsavsändare() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.GodsavsändareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Godsavsändare' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.GodsavsändareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Husbenämning() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.HusbenämningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Husbenämning' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.HusbenämningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Husplan() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.HusplanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Husplan' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.HusplanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableInventarier.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableInventarier.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inläggningsdatum() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.InläggningsdatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inläggningsdatum' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.InläggningsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inventarielokal() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.InventarielokalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventarielokal' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.InventarielokalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Inventeringsdatum() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.InventeringsdatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inventeringsdatum' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.InventeringsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Köptav_säljare() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier._Köptav_säljareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Köptav/säljare' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier._Köptav_säljareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leveransadress() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.LeveransadressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leveransadress' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.LeveransadressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mottagetav() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.MottagetavColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mottagetav' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.MottagetavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Märkningsnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.MärkningsnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Märkningsnummer' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.MärkningsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organisation() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.OrganisationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organisation' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.OrganisationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organisationsdel() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.OrganisationsdelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organisationsdel' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.OrganisationsdelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prishelaleveransen() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.PrishelaleveransenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prishelaleveransen' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.PrishelaleveransenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prisperstyck() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.PrisperstyckColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prisperstyck' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.PrisperstyckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rum() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.RumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rum' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.RumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Skrot_såld_försvunnen() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier._Skrot_såld_försvunnenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skrot/såld/försvunnen' in table 'Inventarier' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier._Skrot_såld_försvunnenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Såldtill() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.SåldtillColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Såldtill' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.SåldtillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transportföretag() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.TransportföretagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transportföretag' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.TransportföretagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Varunamn() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventarier.VarunamnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varunamn' in table 'Inventarier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventarier.VarunamnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAntalNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.AntalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAntalNull()
            Me(Me.tableInventarier.AntalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBudets_namnNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.Budets_namnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBudets_namnNull()
            Me(Me.tableInventarier.Budets_namnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumankomstgodsNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.DatumankomstgodsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumankomstgodsNull()
            Me(Me.tableInventarier.DatumankomstgodsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatummärkningNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.DatummärkningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatummärkningNull()
            Me(Me.tableInventarier.DatummärkningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumplaceringrumNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.DatumplaceringrumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumplaceringrumNull()
            Me(Me.tableInventarier.DatumplaceringrumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGodsavsändareNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.GodsavsändareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGodsavsändareNull()
            Me(Me.tableInventarier.GodsavsändareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHusbenämningNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.HusbenämningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHusbenämningNull()
            Me(Me.tableInventarier.HusbenämningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHusplanNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.HusplanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHusplanNull()
            Me(Me.tableInventarier.HusplanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInläggningsdatumNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.InläggningsdatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInläggningsdatumNull()
            Me(Me.tableInventarier.InläggningsdatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInventarielokalNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.InventarielokalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInventarielokalNull()
            Me(Me.tableInventarier.InventarielokalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInventeringsdatumNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.InventeringsdatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInventeringsdatumNull()
            Me(Me.tableInventarier.InventeringsdatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Köptav_säljareNull() As Boolean
            Return Me.IsNull(Me.tableInventarier._Köptav_säljareColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Köptav_säljareNull()
            Me(Me.tableInventarier._Köptav_säljareColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeveransadressNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.LeveransadressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeveransadressNull()
            Me(Me.tableInventarier.LeveransadressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMottagetavNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.MottagetavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMottagetavNull()
            Me(Me.tableInventarier.MottagetavColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMärkningsnummerNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.MärkningsnummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMärkningsnummerNull()
            Me(Me.tableInventarier.MärkningsnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganisationNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.OrganisationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganisationNull()
            Me(Me.tableInventarier.OrganisationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganisationsdelNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.OrganisationsdelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganisationsdelNull()
            Me(Me.tableInventarier.OrganisationsdelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrishelaleveransenNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.PrishelaleveransenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrishelaleveransenNull()
            Me(Me.tableInventarier.PrishelaleveransenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrisperstyckNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.PrisperstyckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrisperstyckNull()
            Me(Me.tableInventarier.PrisperstyckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRumNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.RumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRumNull()
            Me(Me.tableInventarier.RumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Skrot_såld_försvunnenNull() As Boolean
            Return Me.IsNull(Me.tableInventarier._Skrot_såld_försvunnenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Skrot_såld_försvunnenNull()
            Me(Me.tableInventarier._Skrot_såld_försvunnenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSåldtillNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.SåldtillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSåldtillNull()
            Me(Me.tableInventarier.SåldtillColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransportföretagNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.TransportföretagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransportföretagNull()
            Me(Me.tableInventarier.TransportföretagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVarunamnNull() As Boolean
            Return Me.IsNull(Me.tableInventarier.VarunamnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVarunamnNull()
            Me(Me.tableInventarier.VarunamnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnvändareRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnvändare As AnvändareDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnvändare = CType(Me.Table,AnvändareDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Anv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnvändare.AnvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anv' in table 'Användare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnvändare.AnvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lösen() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnvändare.LösenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lösen' in table 'Användare' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnvändare.LösenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAnvändare.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnvändare.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnvNull() As Boolean
            Return Me.IsNull(Me.tableAnvändare.AnvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnvNull()
            Me(Me.tableAnvändare.AnvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLösenNull() As Boolean
            Return Me.IsNull(Me.tableAnvändare.LösenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLösenNull()
            Me(Me.tableAnvändare.LösenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InventarierRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InventarierRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As InventarierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As InventarierRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AnvändareRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AnvändareRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AnvändareRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AnvändareRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
