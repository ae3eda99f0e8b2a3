Option Strict Off
Option Explicit On

'Teile des vom TypedDataSetGenerator erzeugten Codes, die in den Designer-Fragmenten fehlen (ohne TableAdapter).

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ImkerDBDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ImkerDBDataSet2
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle to the "Stand" table. InitClass sets it for a new instance; InitVars looks it
    ''' up again by name after deserialization, cloning or a table removal. It is Nothing whenever
    ''' no table of that name is in Tables at that moment.
    ''' </summary>
    Private tableStand As StandDataTable
    ''' <summary>
    ''' Typed handle to the "StandKoordinaten" table, kept in step with Tables in the same way as
    ''' tableStand.
    ''' </summary>
    Private tableStandKoordinaten As StandKoordinatenDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so a
    ''' new instance embeds its schema when serialized unless a caller changes it. Clone copies it
    ''' across explicitly because it lives only in this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema from code. BeginInit and EndInit wrap InitClass, so the two table
    ''' additions count as a single initialization. The collection handlers are attached only after
    ''' both tables exist, so building the tables never reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' One handler serves both the table and relation collections. SchemaChanged reacts only to
        ' removals and then reruns InitVars, so the cached table fields stop pointing at a table
        ' that has left the set.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Deserialization constructor. Passing false tells the base DataSet not to rebuild schema and
    ''' data from XML-format info itself, so this constructor does that work. In binary format the
    ''' base has already restored the tables through StandDataTable's own serialization constructor,
    ''' which binds its column fields. That is why only the set-level fields are rebound here, with
    ''' InitVars(False).
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML format the schema travels as a string under the key "XmlSchema". It has to be
        ' applied before GetSerializationData can load any rows into matching tables.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the schema is first read into a throwaway untyped DataSet. Each
        ' table found there is wrapped in a typed table that starts with no columns, and Merge
        ' then supplies the columns. A table missing from the schema is skipped, and its cached
        ' field stays Nothing after InitVars.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Stand")) Is Nothing) Then
                MyBase.Tables.Add(New StandDataTable(ds.Tables("Stand")))
            End If
            If (Not (ds.Tables("StandKoordinaten")) Is Nothing) Then
                MyBase.Tables.Add(New StandKoordinatenDataTable(ds.Tables("StandKoordinaten")))
            End If
            ' Set-level settings are copied before Merge so that they apply while the merged
            ' schema and constraints are added. Merge itself leaves these properties unchanged.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False with MissingSchemaAction.Add adds every column, key and
            ' relation from ds to the typed tables of the same name just created. Without this
            ' step those tables would have no columns at all.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload also calls each table's InitVars. That is required here,
            ' because the column fields can only be bound after Merge has created the columns.
            Me.InitVars
        Else
            ' When the schema is excluded, the schema string is read directly into this instance
            ' instead of going through a scratch set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the tables prepared above, so it must run after the
        ' schema is in place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so none of the table additions made during
        ' deserialization trigger SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field without a lookup. It can be Nothing if no table named "Stand"
    ''' existed when InitVars last ran.
    ''' </summary>
    Public ReadOnly Property Stand() As StandDataTable
        Get
            Return Me.tableStand
        End Get
    End Property

    Public ReadOnly Property StandKoordinaten() As StandKoordinatenDataTable
        Get
            Return Me.tableStandKoordinaten
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode is stored per instance in _schemaSerializationMode. Serialization
    ''' reads this value to decide whether the schema is written with the data.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows re-declares the property, but it returns the same base collection. Additions and
    ''' removals made through it still raise the CollectionChanged events wired up in the
    ''' constructors.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same object as MyBase.Relations, exposed under the typed class. Removals through it also
    ''' reach SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds the typed tables from code for a set that is already constructed. The base DataSet
    ''' calls it when the derived class has to supply its own schema, for example when deserializing
    ''' data whose schema was excluded.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone produces an ImkerDBDataSet2, so the cast holds. InitVars then points the
    ''' copy's cached table and column fields at its own tables rather than leaving them empty. The
    ''' serialization mode is copied by hand because it is kept in this class's private field.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ImkerDBDataSet2 = CType(MyBase.Clone,ImkerDBDataSet2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designer code generation from writing out the Tables collection;
    ''' InitClass already creates those tables at run time.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' As with ShouldSerializeTables, the designer writes out no Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Read path used by XML serialization. With an embedded schema, Reset first discards the
    ''' tables InitClass created. The document is then read, schema and rows together, into a
    ''' scratch DataSet, and typed tables are rebuilt from it by the same steps as the
    ''' deserialization constructor. Without an embedded schema, the XML is read straight into the
    ''' existing typed tables.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch set picks up both the inline schema and the rows. The Merge
            ' below therefore brings over data as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("Stand")) Is Nothing) Then
                MyBase.Tables.Add(New StandDataTable(ds.Tables("Stand")))
            End If
            If (Not (ds.Tables("StandKoordinaten")) Is Nothing) Then
                MyBase.Tables.Add(New StandKoordinatenDataTable(ds.Tables("StandKoordinaten")))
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
            ' Even when the existing tables were reused, the column fields are rebound in case
            ' reading the XML changed the columns.
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Serializes the current schema into memory and parses it back as an XmlSchema object for
    ''' GetTypedDataSetSchema.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to the start. Without this the reader would begin at the end of
        ' what WriteXmlSchema wrote and would find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Default form: rebinds the table fields and also each table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' initTable False rebinds only the two table fields. The binary deserialization path uses it
    ''' because those tables have already bound their columns. Tables("Stand") yields Nothing when
    ''' the name is absent. A same-named table of another type makes the CType cast throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStand = CType(MyBase.Tables("Stand"),StandDataTable)
        ' The Nothing checks keep a set without a given table from failing here; the matching
        ' field simply stays Nothing.
        If (initTable = true) Then
            If (Not (Me.tableStand) Is Nothing) Then
                Me.tableStand.InitVars
            End If
        End If
        Me.tableStandKoordinaten = CType(MyBase.Tables("StandKoordinaten"),StandKoordinatenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStandKoordinaten) Is Nothing) Then
                Me.tableStandKoordinaten.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Defines the set's identity and adds Stand before StandKoordinaten, so Tables holds them in
    ''' that order. EnforceConstraints True means the StandID uniqueness constraint is checked as
    ''' soon as a row is added, not deferred.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ImkerDBDataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ImkerDBDataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStand = New StandDataTable()
        MyBase.Tables.Add(Me.tableStand)
        Me.tableStandKoordinaten = New StandKoordinatenDataTable()
        MyBase.Tables.Add(Me.tableStandKoordinaten)
    End Sub

    ''' <summary>
    ''' Per-property designer hook. Returning False keeps the Stand table out of generated designer
    ''' code, since InitClass recreates it.
    ''' </summary>
    Private Function ShouldSerializeStand() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' As with ShouldSerializeStand, for the StandKoordinaten table.
    ''' </summary>
    Private Function ShouldSerializeStandKoordinaten() As Boolean
        Return false
    End Function

    ''' <summary>
    ''' Runs after the collection has changed. Only removals trigger a rebind. The rebind looks the
    ''' tables up by name, so a removed table's field becomes Nothing, or points to another table of
    ''' the same name still in the set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' XML-serializer schema hook named in the class's XmlSchemaProvider attribute. It returns a
    ''' complex type whose content is a single xs:any in this set's namespace, so the element's
    ''' shape is defined by the full set schema. That full schema comes from a fresh instance, and
    ''' xs only receives it if its target namespace is not already present, so repeated calls do not
    ''' add it twice.
    ''' </summary>
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ImkerDBDataSet2 = New ImkerDBDataSet2()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function

    Partial Public Class StandDataTable
        Inherits Global.System.Data.TypedTableBase(Of StandRow)

        ''' <summary>
        ''' Column handles, filled by InitClass for a new table or looked up by name in InitVars.
        ''' Row accessors and callers use them instead of indexing by column name.
        ''' </summary>
        Private columnStandID As Global.System.Data.DataColumn
        Private columnNummer As Global.System.Data.DataColumn
        Private columnAdresse1 As Global.System.Data.DataColumn
        Private columnAdresse2 As Global.System.Data.DataColumn
        Private columnStrasse As Global.System.Data.DataColumn
        Private columnPlz As Global.System.Data.DataColumn
        Private columnOrt As Global.System.Data.DataColumn
        Private columnBemerkung As Global.System.Data.DataColumn
        Private columnBeschreibung As Global.System.Data.DataColumn
        Private columnTracht As Global.System.Data.DataColumn
        Private columnEntfernungkm As Global.System.Data.DataColumn
        Private columnAnlagedatum As Global.System.Data.DataColumn
        Private columnBild As Global.System.Data.DataColumn
        Private columnVetID As Global.System.Data.DataColumn
        Private columnVeterinär As Global.System.Data.DataColumn
        Private columnKurzbez As Global.System.Data.DataColumn
        Private columnAnfahrt As Global.System.Data.DataColumn
        Private columnGelände As Global.System.Data.DataColumn
        Private columnWasserentfernung As Global.System.Data.DataColumn
        Private columnBaumbestand As Global.System.Data.DataColumn
        Private columnBlumenbestand As Global.System.Data.DataColumn
        Private columnPollenversorgung As Global.System.Data.DataColumn
        Private columnNektarversorgung As Global.System.Data.DataColumn
        Private columnPrämie_je_Volk As Global.System.Data.DataColumn
        Private columnVölkerzahlMax As Global.System.Data.DataColumn
        Private columnPKW As Global.System.Data.DataColumn
        Private columnBelegstelle As Global.System.Data.DataColumn
        Private columnBioGeeignet As Global.System.Data.DataColumn
        Private columnWanderstand As Global.System.Data.DataColumn
        Private columnQAnfahrt As Global.System.Data.DataColumn
        Private columnQGelände As Global.System.Data.DataColumn
        Private columnQWasserentfernung As Global.System.Data.DataColumn
        Private columnQBaumbestand As Global.System.Data.DataColumn
        Private columnQBlumenbestand As Global.System.Data.DataColumn
        Private columnQPollenversorgung As Global.System.Data.DataColumn
        Private columnQNektarversorgung As Global.System.Data.DataColumn
        Private columnQPrämie As Global.System.Data.DataColumn
        Private columnQVölkerzahl As Global.System.Data.DataColumn
        Private columnQInsgesamt As Global.System.Data.DataColumn
        Private columnBieneninspektorID As Global.System.Data.DataColumn
        Private columnBieneninspektor As Global.System.Data.DataColumn

        ''' <summary>
        ''' Setting TableName before InitClass gives the table its name before any column is added.
        ''' BeginInit and EndInit wrap the column and constraint setup as one initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Stand"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Wraps an untyped table read from a schema. It copies only table-level settings: no
        ''' columns, constraints or rows, which the owning set adds later by Merge. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the source table's own
        ''' DataSet, so values equal to that set's are left to come from whichever set this table
        ''' joins. The source table must belong to a DataSet, or reading table.DataSet fails.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base restores the columns from info, after which InitVars binds the fields to them.
        ''' </summary>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Each Column property returns the cached field unchanged. It is Nothing if InitVars found
        ''' no column of that name.
        ''' </summary>
        Public ReadOnly Property StandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandID
            End Get
        End Property

        Public ReadOnly Property NummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNummer
            End Get
        End Property

        Public ReadOnly Property Adresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse1
            End Get
        End Property

        Public ReadOnly Property Adresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse2
            End Get
        End Property

        Public ReadOnly Property StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasse
            End Get
        End Property

        Public ReadOnly Property PlzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlz
            End Get
        End Property

        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property

        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property

        Public ReadOnly Property BeschreibungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeschreibung
            End Get
        End Property

        Public ReadOnly Property TrachtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTracht
            End Get
        End Property

        Public ReadOnly Property EntfernungkmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntfernungkm
            End Get
        End Property

        Public ReadOnly Property AnlagedatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnlagedatum
            End Get
        End Property

        Public ReadOnly Property BildColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBild
            End Get
        End Property

        Public ReadOnly Property VetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetID
            End Get
        End Property

        Public ReadOnly Property VeterinärColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeterinär
            End Get
        End Property

        Public ReadOnly Property KurzbezColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurzbez
            End Get
        End Property

        Public ReadOnly Property AnfahrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnfahrt
            End Get
        End Property

        Public ReadOnly Property GeländeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGelände
            End Get
        End Property

        Public ReadOnly Property WasserentfernungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWasserentfernung
            End Get
        End Property

        Public ReadOnly Property BaumbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaumbestand
            End Get
        End Property

        Public ReadOnly Property BlumenbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlumenbestand
            End Get
        End Property

        Public ReadOnly Property PollenversorgungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPollenversorgung
            End Get
        End Property

        Public ReadOnly Property NektarversorgungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNektarversorgung
            End Get
        End Property

        Public ReadOnly Property Prämie_je_VolkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrämie_je_Volk
            End Get
        End Property

        Public ReadOnly Property VölkerzahlMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVölkerzahlMax
            End Get
        End Property

        Public ReadOnly Property PKWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKW
            End Get
        End Property

        Public ReadOnly Property BelegstelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBelegstelle
            End Get
        End Property

        Public ReadOnly Property BioGeeignetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBioGeeignet
            End Get
        End Property

        Public ReadOnly Property WanderstandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWanderstand
            End Get
        End Property

        Public ReadOnly Property QAnfahrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQAnfahrt
            End Get
        End Property

        Public ReadOnly Property QGeländeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQGelände
            End Get
        End Property

        Public ReadOnly Property QWasserentfernungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQWasserentfernung
            End Get
        End Property

        Public ReadOnly Property QBaumbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQBaumbestand
            End Get
        End Property

        Public ReadOnly Property QBlumenbestandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQBlumenbestand
            End Get
        End Property

        Public ReadOnly Property QPollenversorgungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQPollenversorgung
            End Get
        End Property

        Public ReadOnly Property QNektarversorgungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQNektarversorgung
            End Get
        End Property

        Public ReadOnly Property QPrämieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQPrämie
            End Get
        End Property

        Public ReadOnly Property QVölkerzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQVölkerzahl
            End Get
        End Property

        Public ReadOnly Property QInsgesamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQInsgesamt
            End Get
        End Property

        Public ReadOnly Property BieneninspektorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBieneninspektorID
            End Get
        End Property

        Public ReadOnly Property BieneninspektorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBieneninspektor
            End Get
        End Property

        ''' <summary>
        ''' Same number as Rows.Count, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always succeeds because NewRowFromBuilder creates every row of this table as a
        ''' StandRow. An index outside 0 to Count - 1 fails inside Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StandRow
            Get
                Return CType(Me.Rows(index),StandRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed versions of the base row events. The OnRow overrides below raise each one right
        ''' after the base method has raised the untyped event.
        ''' </summary>
        Public Event StandRowChanging As StandRowChangeEventHandler
        Public Event StandRowChanged As StandRowChangeEventHandler
        Public Event StandRowDeleting As StandRowChangeEventHandler
        Public Event StandRowDeleted As StandRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewStandRow. A row that belongs to another table, or that would
        ''' repeat an existing StandID, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddStandRow(ByVal row As StandRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from positional values. ItemArray assigns by column ordinal, so the array
        ''' order must match the order of the Columns.Add calls in InitClass. Moving a column there
        ''' without updating this array would shift values into the wrong columns or fail on a type
        ''' mismatch.
        ''' </summary>
        Public Overloads Function AddStandRow(ByVal StandID As Integer, ByVal Nummer As Byte, ByVal Adresse1 As String, ByVal Adresse2 As String, ByVal Strasse As String, ByVal Plz As String, ByVal Ort As String, ByVal Bemerkung As String, ByVal Beschreibung As String, ByVal Tracht As String, ByVal Entfernungkm As String, ByVal Anlagedatum As String, ByVal Bild As String, ByVal VetID As String, ByVal Veterinär As String, ByVal Kurzbez As String, ByVal Anfahrt As String, ByVal Gelände As String, ByVal Wasserentfernung As String, ByVal Baumbestand As String, ByVal Blumenbestand As String, ByVal Pollenversorgung As String, ByVal Nektarversorgung As String, ByVal Prämie_je_Volk As Decimal, ByVal VölkerzahlMax As String, ByVal PKW As Boolean, ByVal Belegstelle As Boolean, ByVal BioGeeignet As Boolean, ByVal Wanderstand As Boolean, ByVal QAnfahrt As Integer, ByVal QGelände As Integer, ByVal QWasserentfernung As Integer, ByVal QBaumbestand As Integer, ByVal QBlumenbestand As Integer, ByVal QPollenversorgung As Integer, ByVal QNektarversorgung As Integer, ByVal QPrämie As Integer, ByVal QVölkerzahl As Integer, ByVal QInsgesamt As Integer, ByVal BieneninspektorID As Integer, ByVal Bieneninspektor As String) As StandRow
            Dim rowStandRow As StandRow = CType(Me.NewRow,StandRow)
            Dim columnValuesArray() As Object = New Object() {StandID, Nummer, Adresse1, Adresse2, Strasse, Plz, Ort, Bemerkung, Beschreibung, Tracht, Entfernungkm, Anlagedatum, Bild, VetID, Veterinär, Kurzbez, Anfahrt, Gelände, Wasserentfernung, Baumbestand, Blumenbestand, Pollenversorgung, Nektarversorgung, Prämie_je_Volk, VölkerzahlMax, PKW, Belegstelle, BioGeeignet, Wanderstand, QAnfahrt, QGelände, QWasserentfernung, QBaumbestand, QBlumenbestand, QPollenversorgung, QNektarversorgung, QPrämie, QVölkerzahl, QInsgesamt, BieneninspektorID, Bieneninspektor}
            rowStandRow.ItemArray = columnValuesArray
            ' Adding checks Constraint1. A second row with, say, StandID 7 when 7 already exists
            ' throws a ConstraintException, and that row is not added.
            Me.Rows.Add(rowStandRow)
            Return rowStandRow
        End Function

        ''' <summary>
        ''' Rows.Find searches by primary key, which Constraint1 made StandID, and returns Nothing
        ''' when no row has that StandID.
        ''' </summary>
        Public Function FindByStandID(ByVal StandID As Integer) As StandRow
            Return CType(Me.Rows.Find(New Object() {StandID}),StandRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new StandDataTable made by CreateInstance,
        ''' without rows. InitVars then binds the copy's fields to the copy's own columns rather
        ''' than leaving them empty.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StandDataTable = CType(MyBase.Clone,StandDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes copies produced by the base class typed StandDataTable instances, which the casts
        ''' in Clone rely on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StandDataTable()
        End Function

        ''' <summary>
        ''' Looks up each handle by column name, so it works with columns that came from Merge or
        ''' deserialization rather than from InitClass. A name that is not present leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnStandID = MyBase.Columns("StandID")
            Me.columnNummer = MyBase.Columns("Nummer")
            Me.columnAdresse1 = MyBase.Columns("Adresse1")
            Me.columnAdresse2 = MyBase.Columns("Adresse2")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPlz = MyBase.Columns("Plz")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnBeschreibung = MyBase.Columns("Beschreibung")
            Me.columnTracht = MyBase.Columns("Tracht")
            Me.columnEntfernungkm = MyBase.Columns("Entfernungkm")
            Me.columnAnlagedatum = MyBase.Columns("Anlagedatum")
            Me.columnBild = MyBase.Columns("Bild")
            Me.columnVetID = MyBase.Columns("VetID")
            Me.columnVeterinär = MyBase.Columns("Veterinär")
            Me.columnKurzbez = MyBase.Columns("Kurzbez")
            Me.columnAnfahrt = MyBase.Columns("Anfahrt")
            Me.columnGelände = MyBase.Columns("Gelände")
            Me.columnWasserentfernung = MyBase.Columns("Wasserentfernung")
            Me.columnBaumbestand = MyBase.Columns("Baumbestand")
            Me.columnBlumenbestand = MyBase.Columns("Blumenbestand")
            Me.columnPollenversorgung = MyBase.Columns("Pollenversorgung")
            Me.columnNektarversorgung = MyBase.Columns("Nektarversorgung")
            Me.columnPrämie_je_Volk = MyBase.Columns("Prämie_je_Volk")
            Me.columnVölkerzahlMax = MyBase.Columns("VölkerzahlMax")
            Me.columnPKW = MyBase.Columns("PKW")
            Me.columnBelegstelle = MyBase.Columns("Belegstelle")
            Me.columnBioGeeignet = MyBase.Columns("BioGeeignet")
            Me.columnWanderstand = MyBase.Columns("Wanderstand")
            Me.columnQAnfahrt = MyBase.Columns("QAnfahrt")
            Me.columnQGelände = MyBase.Columns("QGelände")
            Me.columnQWasserentfernung = MyBase.Columns("QWasserentfernung")
            Me.columnQBaumbestand = MyBase.Columns("QBaumbestand")
            Me.columnQBlumenbestand = MyBase.Columns("QBlumenbestand")
            Me.columnQPollenversorgung = MyBase.Columns("QPollenversorgung")
            Me.columnQNektarversorgung = MyBase.Columns("QNektarversorgung")
            Me.columnQPrämie = MyBase.Columns("QPrämie")
            Me.columnQVölkerzahl = MyBase.Columns("QVölkerzahl")
            Me.columnQInsgesamt = MyBase.Columns("QInsgesamt")
            Me.columnBieneninspektorID = MyBase.Columns("BieneninspektorID")
            Me.columnBieneninspektor = MyBase.Columns("Bieneninspektor")
        End Sub

        ''' <summary>
        ''' The order of the adds sets the column ordinals that AddStandRow's array depends on.
        ''' StandID and the Q columns are Integer, Nummer is Byte (0 to 255), Prämie_je_Volk is
        ''' Decimal, and PKW, Belegstelle, BioGeeignet and Wanderstand are Boolean. Every other
        ''' column is a String, including Entfernungkm and Anlagedatum, so those hold text with no
        ''' numeric or date checks.
        ''' </summary>
        Private Sub InitClass()
            Me.columnStandID = New Global.System.Data.DataColumn("StandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandID)
            Me.columnNummer = New Global.System.Data.DataColumn("Nummer", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNummer)
            Me.columnAdresse1 = New Global.System.Data.DataColumn("Adresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse1)
            Me.columnAdresse2 = New Global.System.Data.DataColumn("Adresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse2)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPlz = New Global.System.Data.DataColumn("Plz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlz)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnBeschreibung = New Global.System.Data.DataColumn("Beschreibung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeschreibung)
            Me.columnTracht = New Global.System.Data.DataColumn("Tracht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTracht)
            Me.columnEntfernungkm = New Global.System.Data.DataColumn("Entfernungkm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntfernungkm)
            Me.columnAnlagedatum = New Global.System.Data.DataColumn("Anlagedatum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnlagedatum)
            Me.columnBild = New Global.System.Data.DataColumn("Bild", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBild)
            Me.columnVetID = New Global.System.Data.DataColumn("VetID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetID)
            Me.columnVeterinär = New Global.System.Data.DataColumn("Veterinär", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeterinär)
            Me.columnKurzbez = New Global.System.Data.DataColumn("Kurzbez", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurzbez)
            Me.columnAnfahrt = New Global.System.Data.DataColumn("Anfahrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnfahrt)
            Me.columnGelände = New Global.System.Data.DataColumn("Gelände", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGelände)
            Me.columnWasserentfernung = New Global.System.Data.DataColumn("Wasserentfernung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWasserentfernung)
            Me.columnBaumbestand = New Global.System.Data.DataColumn("Baumbestand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaumbestand)
            Me.columnBlumenbestand = New Global.System.Data.DataColumn("Blumenbestand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlumenbestand)
            Me.columnPollenversorgung = New Global.System.Data.DataColumn("Pollenversorgung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPollenversorgung)
            Me.columnNektarversorgung = New Global.System.Data.DataColumn("Nektarversorgung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNektarversorgung)
            Me.columnPrämie_je_Volk = New Global.System.Data.DataColumn("Prämie_je_Volk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrämie_je_Volk)
            Me.columnVölkerzahlMax = New Global.System.Data.DataColumn("VölkerzahlMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVölkerzahlMax)
            Me.columnPKW = New Global.System.Data.DataColumn("PKW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKW)
            Me.columnBelegstelle = New Global.System.Data.DataColumn("Belegstelle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBelegstelle)
            Me.columnBioGeeignet = New Global.System.Data.DataColumn("BioGeeignet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBioGeeignet)
            Me.columnWanderstand = New Global.System.Data.DataColumn("Wanderstand", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWanderstand)
            Me.columnQAnfahrt = New Global.System.Data.DataColumn("QAnfahrt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQAnfahrt)
            Me.columnQGelände = New Global.System.Data.DataColumn("QGelände", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQGelände)
            Me.columnQWasserentfernung = New Global.System.Data.DataColumn("QWasserentfernung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQWasserentfernung)
            Me.columnQBaumbestand = New Global.System.Data.DataColumn("QBaumbestand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQBaumbestand)
            Me.columnQBlumenbestand = New Global.System.Data.DataColumn("QBlumenbestand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQBlumenbestand)
            Me.columnQPollenversorgung = New Global.System.Data.DataColumn("QPollenversorgung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQPollenversorgung)
            Me.columnQNektarversorgung = New Global.System.Data.DataColumn("QNektarversorgung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQNektarversorgung)
            Me.columnQPrämie = New Global.System.Data.DataColumn("QPrämie", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQPrämie)
            Me.columnQVölkerzahl = New Global.System.Data.DataColumn("QVölkerzahl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQVölkerzahl)
            Me.columnQInsgesamt = New Global.System.Data.DataColumn("QInsgesamt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQInsgesamt)
            Me.columnBieneninspektorID = New Global.System.Data.DataColumn("BieneninspektorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBieneninspektorID)
            Me.columnBieneninspektor = New Global.System.Data.DataColumn("Bieneninspektor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBieneninspektor)
            ' Passing True makes Constraint1 the table's primary key on StandID, which
            ' FindByStandID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStandID}, true))
            ' StandID may not be DBNull, so a row added without a StandID is rejected.
            Me.columnStandID.AllowDBNull = false
            Me.columnStandID.Unique = true
            ' Assigning a Bieneninspektor value longer than 35 characters throws an
            ' ArgumentException instead of being truncated.
            Me.columnBieneninspektor.MaxLength = 35
        End Sub

        ''' <summary>
        ''' Returns a detached row that has this table's schema. It joins the table only through
        ''' AddStandRow or Rows.Add.
        ''' </summary>
        Public Function NewStandRow() As StandRow
            Return CType(Me.NewRow,StandRow)
        End Function

        ''' <summary>
        ''' The base calls this for each new row, which guarantees that every row in the table is a
        ''' StandRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StandRow(builder)
        End Function

        ''' <summary>
        ''' Reports StandRow as the row type the base class should use for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StandRow)
        End Function

        ''' <summary>
        ''' Calling the base first means handlers of the untyped RowChanged event run before
        ''' StandRowChanged handlers. The typed event carries the same row, cast to StandRow, and
        ''' the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StandRowChanged(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base first, then the typed StandRowChanging, in the same order as OnRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StandRowChanging(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raises StandRowDeleted after the base RowDeleted event, with the deleted row still
        ''' passed as a StandRow.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StandRowDeleted(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raises StandRowDeleting after the base RowDeleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StandRowDeleting(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely, unlike Delete, which only marks it.
        ''' No deletion is left behind in the row state.
        ''' </summary>
        Public Sub RemoveStandRow(ByVal row As StandRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StandKoordinatenRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cached once in the constructor, so each accessor reaches the column handles
        ''' without casting Me.Table again.
        ''' </summary>
        Private tableStandKoordinaten As StandKoordinatenDataTable

        ''' <summary>
        ''' Reached through the table's row builder. The cast requires the row to be created by a
        ''' StandKoordinatenDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStandKoordinaten = CType(Me.Table,StandKoordinatenDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other accessors, the getter has no Try block. If ID holds DBNull, the
        ''' InvalidCastException from CType reaches the caller unwrapped.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableStandKoordinaten.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStandKoordinaten.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' If the column holds DBNull, CType to Integer throws InvalidCastException. That is
        ''' rethrown as a StrongTypingException, whose German message names the column and table and
        ''' states the value is DBNull, with the original exception kept as the inner one.
        ''' </summary>
        Public Property StandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandKoordinaten.StandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StandID in Tabelle StandKoordinaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandKoordinaten.StandIDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as String, so latitude text is kept as entered with no numeric parsing. A DBNull
        ''' value surfaces as a StrongTypingException through the same wrapping as StandID.
        ''' </summary>
        Public Property Breitengrad() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandKoordinaten.BreitengradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Breitengrad in Tabelle StandKoordinaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandKoordinaten.BreitengradColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Longitude is also kept as String. DBNull is reported as a StrongTypingException naming
        ''' Längengrad.
        ''' </summary>
        Public Property Längengrad() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandKoordinaten.LängengradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Längengrad in Tabelle StandKoordinaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandKoordinaten.LängengradColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Meereshoehe is kept as String and wraps a DBNull read the same way.
        ''' </summary>
        Public Property Meereshoehe() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandKoordinaten.MeereshoeheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Meereshoehe in Tabelle StandKoordinaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandKoordinaten.MeereshoeheColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fluradresse is kept as String and wraps a DBNull read the same way.
        ''' </summary>
        Public Property Fluradresse() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandKoordinaten.FluradresseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fluradresse in Tabelle StandKoordinaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandKoordinaten.FluradresseColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class StandRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row passed to StandRowChangeEvent's constructor. It is the live row, not a snapshot,
        ''' so reading it later returns its current values.
        ''' </summary>
        Private eventRow As StandRow

        ''' <summary>
        ''' The DataRowAction from the base event, such as Add, Change or Delete, kept so handlers
        ''' can tell the cases apart.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Both values are fixed at construction, and the class exposes them only through read-only
        ''' properties.
        ''' </summary>
        Public Sub New(ByVal row As StandRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As StandRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class StandKoordinatenRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The live StandKoordinatenRow passed to the constructor, held by reference like
        ''' StandRowChangeEvent's row.
        ''' </summary>
        Private eventRow As StandKoordinatenRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The row and action are set once here and only exposed read-only afterwards.
        ''' </summary>
        Public Sub New(ByVal row As StandKoordinatenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As StandKoordinatenRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature of the typed Stand row events. The table raises them with itself as sender.
    ''' </summary>
    Public Delegate Sub StandRowChangeEventHandler(ByVal sender As Object, ByVal e As StandRowChangeEvent)
    ''' <summary>
    ''' Matching signature for StandKoordinatenRow events, taking a StandKoordinatenRowChangeEvent.
    ''' </summary>
    Public Delegate Sub StandKoordinatenRowChangeEventHandler(ByVal sender As Object, ByVal e As StandKoordinatenRowChangeEvent)

End Class
