Option Strict Off
Option Explicit On

'Teile des vom TypedDataSetGenerator erzeugten Codes, die in den Designer-Fragmenten fehlen (ohne TableAdapter).

Partial Public Class ImkerDBDataSet

    Partial Public Class MyAdressDataTable
        ''' <summary>
        ''' Each column accessor hands back the DataColumn object held in a private field, which
        ''' InitClass fills when the schema is built and InitVars fills when the schema already
        ''' exists. The typed row properties index rows by these objects rather than by column name,
        ''' so they work only once one of those two methods has run.
        ''' </summary>
        Public ReadOnly Property KontoinhaberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontoinhaber
            End Get
        End Property

        Public ReadOnly Property IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIBAN
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property

        Public ReadOnly Property GeburtsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtsdatum
            End Get
        End Property

        Public ReadOnly Property MWStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMWSt
            End Get
        End Property

        Public ReadOnly Property MWStReduziertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMWStReduziert
            End Get
        End Property

        Public ReadOnly Property StundensatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStundensatz
            End Get
        End Property

        Public ReadOnly Property ZüchterkurzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZüchterkurz
            End Get
        End Property

        Public ReadOnly Property ZüchterNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZüchterNummer
            End Get
        End Property

        Public ReadOnly Property LandesverbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandesverband
            End Get
        End Property

        Public ReadOnly Property LandesverbandNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandesverbandNr
            End Get
        End Property

        Public ReadOnly Property SteuerNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerNr
            End Get
        End Property

        Public ReadOnly Property BioVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBioVerband
            End Get
        End Property

        Public ReadOnly Property ZüchterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZüchter
            End Get
        End Property

        Public ReadOnly Property KleinunternehmerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKleinunternehmer
            End Get
        End Property

        Public ReadOnly Property BioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBio
            End Get
        End Property

        Public ReadOnly Property MWST3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMWST3
            End Get
        End Property

        Public ReadOnly Property ImkerNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImkerNummer
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count. Rows marked Deleted stay in the collection until AcceptChanges, so
        ''' they are still counted here.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based. An index outside 0 to Count-1 fails inside the base Rows
        ''' indexer with an IndexOutOfRangeException before the cast runs. The cast succeeds because
        ''' this table builds its rows through NewRowFromBuilder, which returns MyAdressRow
        ''' instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MyAdressRow
            Get
                Return CType(Me.Rows(index),MyAdressRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a row that already exists, normally one from NewMyAdressRow. The row must be
        ''' detached: adding a row that already belongs to a table makes the base collection throw.
        ''' Adding also enforces the unique primary key on ID and raises the changing and changed
        ''' events with the Add action.
        ''' </summary>
        Public Overloads Sub AddMyAdressRow(ByVal row As MyAdressRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call. Values are matched to columns by position,
        ''' not by name, so the parameter order must follow the column order laid down in InitClass.
        ''' </summary>
        Public Overloads Function AddMyAdressRow(ByVal ID As Integer, ByVal Anrede As String, ByVal Titel As String, ByVal Vorname As String, ByVal Name1 As String, ByVal Name2 As String, ByVal Zusatz As String, ByVal Strasse As String, ByVal Plz As String, ByVal Ort As String, ByVal Land As String, ByVal Landkurz As String, ByVal Telefon As String, ByVal Fax As String, ByVal TelefonMobil As String, ByVal EMail As String, ByVal EMailPW As String, ByVal EMailSMTP As String, ByVal Internet As String, ByVal UID As String, ByVal Bank As String, ByVal Blz As String, ByVal KontoNr As String, ByVal Kontoinhaber As String, ByVal IBAN As String, ByVal BIC As String, ByVal Bemerkung As String, ByVal Geburtsdatum As String, ByVal MWSt As Single, ByVal MWStReduziert As Single, ByVal Stundensatz As Decimal, ByVal Züchterkurz As String, ByVal ZüchterNummer As String, ByVal Landesverband As String, ByVal LandesverbandNr As String, ByVal SteuerNr As String, ByVal BioVerband As String, ByVal Züchter As Boolean, ByVal Kleinunternehmer As Boolean, ByVal Bio As Boolean, ByVal MWST3 As Single, ByVal ImkerNummer As String) As MyAdressRow
            ' NewRow goes through NewRowFromBuilder, so the cast to MyAdressRow holds. The row is
            ' detached until the Add below, and it raises no row events while detached.
            Dim rowMyAdressRow As MyAdressRow = CType(Me.NewRow,MyAdressRow)
            ' Slot i of this array is written to column i of the table. For example, slot 0 goes
            ' to ID, slot 28 to MWSt (Single), slot 30 to Stundensatz (Decimal) and slot 41 to
            ' ImkerNummer. Reordering the columns in InitClass without reordering this array would
            ' route values into the wrong columns or fail on type conversion.
            Dim columnValuesArray() As Object = New Object() {ID, Anrede, Titel, Vorname, Name1, Name2, Zusatz, Strasse, Plz, Ort, Land, Landkurz, Telefon, Fax, TelefonMobil, EMail, EMailPW, EMailSMTP, Internet, UID, Bank, Blz, KontoNr, Kontoinhaber, IBAN, BIC, Bemerkung, Geburtsdatum, MWSt, MWStReduziert, Stundensatz, Züchterkurz, ZüchterNummer, Landesverband, LandesverbandNr, SteuerNr, BioVerband, Züchter, Kleinunternehmer, Bio, MWST3, ImkerNummer}
            ' Assigning ItemArray converts each value to its column's DataType. A String column
            ' also checks the declared length, so an ImkerNummer longer than 20 characters is
            ' rejected.
            rowMyAdressRow.ItemArray = columnValuesArray
            ' Adding checks the primary-key constraint. A second row with an ID already in the
            ' table throws a ConstraintException, and the new row then stays detached. ID cannot
            ' be DBNull here because the parameter is a non-nullable Integer.
            Me.Rows.Add(rowMyAdressRow)
            ' The returned object is the attached row itself, so edits made through it change the
            ' table directly.
            Return rowMyAdressRow
        End Function

        ''' <summary>
        ''' The primary key has exactly one column, ID, so the key is passed as a one-element array.
        ''' Find returns Nothing when no row matches, and the cast passes Nothing through:
        ''' FindByID(7) gives the row whose ID is 7, or Nothing. The lookup depends on the
        ''' primary-key constraint set up in InitClass; without a primary key, Rows.Find throws.
        ''' </summary>
        Public Function FindByID(ByVal ID As Integer) As MyAdressRow
            Return CType(Me.Rows.Find(New Object() {ID}),MyAdressRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance, but
        ''' no rows. InitVars then re-reads the column references by name from the clone's own
        ''' Columns collection. Without it, the typed fields of the clone could refer to columns the
        ''' clone does not hold.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MyAdressDataTable = CType(MyBase.Clone,MyAdressDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same kind, for
        ''' example in Clone. Returning the typed class is what lets the cast in Clone succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MyAdressDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each typed column field to the column of the same name that already sits in the
        ''' collection. It creates and adds nothing, so it fits cases where the schema was built
        ''' elsewhere, such as cloning or deserialization. A name with no matching column leaves its
        ''' field as Nothing, because the name indexer of DataColumnCollection returns Nothing for
        ''' an unknown name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnTitel = MyBase.Columns("Titel")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnName1 = MyBase.Columns("Name1")
            Me.columnName2 = MyBase.Columns("Name2")
            Me.columnZusatz = MyBase.Columns("Zusatz")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPlz = MyBase.Columns("Plz")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnLand = MyBase.Columns("Land")
            Me.columnLandkurz = MyBase.Columns("Landkurz")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnTelefonMobil = MyBase.Columns("TelefonMobil")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnEMailPW = MyBase.Columns("EMailPW")
            Me.columnEMailSMTP = MyBase.Columns("EMailSMTP")
            Me.columnInternet = MyBase.Columns("Internet")
            Me.columnUID = MyBase.Columns("UID")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnBlz = MyBase.Columns("Blz")
            Me.columnKontoNr = MyBase.Columns("KontoNr")
            Me.columnKontoinhaber = MyBase.Columns("Kontoinhaber")
            Me.columnIBAN = MyBase.Columns("IBAN")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnMWSt = MyBase.Columns("MWSt")
            Me.columnMWStReduziert = MyBase.Columns("MWStReduziert")
            Me.columnStundensatz = MyBase.Columns("Stundensatz")
            Me.columnZüchterkurz = MyBase.Columns("Züchterkurz")
            Me.columnZüchterNummer = MyBase.Columns("ZüchterNummer")
            Me.columnLandesverband = MyBase.Columns("Landesverband")
            Me.columnLandesverbandNr = MyBase.Columns("LandesverbandNr")
            Me.columnSteuerNr = MyBase.Columns("SteuerNr")
            Me.columnBioVerband = MyBase.Columns("BioVerband")
            Me.columnZüchter = MyBase.Columns("Züchter")
            Me.columnKleinunternehmer = MyBase.Columns("Kleinunternehmer")
            Me.columnBio = MyBase.Columns("Bio")
            Me.columnMWST3 = MyBase.Columns("MWST3")
            Me.columnImkerNummer = MyBase.Columns("ImkerNummer")
        End Sub

        ''' <summary>
        ''' Creates all 42 columns and adds them in a fixed order. That order fixes the positions
        ''' used by AddMyAdressRow's value array and by ItemArray in general, so the two must change
        ''' together.
        ''' </summary>
        Private Sub InitClass()
            ' The constructor arguments are name, data type, no expression (the value is stored,
            ' not computed) and MappingType.Element, so the column is written as a child element
            ' when the table is serialized to XML.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnTitel = New Global.System.Data.DataColumn("Titel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitel)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnName1 = New Global.System.Data.DataColumn("Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName1)
            Me.columnName2 = New Global.System.Data.DataColumn("Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName2)
            Me.columnZusatz = New Global.System.Data.DataColumn("Zusatz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZusatz)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPlz = New Global.System.Data.DataColumn("Plz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlz)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnLandkurz = New Global.System.Data.DataColumn("Landkurz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandkurz)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnTelefonMobil = New Global.System.Data.DataColumn("TelefonMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonMobil)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnEMailPW = New Global.System.Data.DataColumn("EMailPW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailPW)
            Me.columnEMailSMTP = New Global.System.Data.DataColumn("EMailSMTP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailSMTP)
            Me.columnInternet = New Global.System.Data.DataColumn("Internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet)
            Me.columnUID = New Global.System.Data.DataColumn("UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID)
            Me.columnBank = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank)
            Me.columnBlz = New Global.System.Data.DataColumn("Blz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlz)
            Me.columnKontoNr = New Global.System.Data.DataColumn("KontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNr)
            Me.columnKontoinhaber = New Global.System.Data.DataColumn("Kontoinhaber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoinhaber)
            Me.columnIBAN = New Global.System.Data.DataColumn("IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIBAN)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            ' MWSt, MWStReduziert and MWST3 are binary Single values, so a decimal fraction such
            ' as 0.1 is held only approximately. Stundensatz below uses Decimal, which keeps
            ' base-10 amounts exact.
            Me.columnMWSt = New Global.System.Data.DataColumn("MWSt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWSt)
            Me.columnMWStReduziert = New Global.System.Data.DataColumn("MWStReduziert", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWStReduziert)
            Me.columnStundensatz = New Global.System.Data.DataColumn("Stundensatz", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStundensatz)
            Me.columnZüchterkurz = New Global.System.Data.DataColumn("Züchterkurz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZüchterkurz)
            Me.columnZüchterNummer = New Global.System.Data.DataColumn("ZüchterNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZüchterNummer)
            Me.columnLandesverband = New Global.System.Data.DataColumn("Landesverband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandesverband)
            Me.columnLandesverbandNr = New Global.System.Data.DataColumn("LandesverbandNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandesverbandNr)
            Me.columnSteuerNr = New Global.System.Data.DataColumn("SteuerNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerNr)
            Me.columnBioVerband = New Global.System.Data.DataColumn("BioVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBioVerband)
            ' Züchter, Kleinunternehmer and Bio are Boolean columns with no default value. A new
            ' row holds DBNull for them, not False, until they are set.
            Me.columnZüchter = New Global.System.Data.DataColumn("Züchter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZüchter)
            Me.columnKleinunternehmer = New Global.System.Data.DataColumn("Kleinunternehmer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKleinunternehmer)
            Me.columnBio = New Global.System.Data.DataColumn("Bio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBio)
            Me.columnMWST3 = New Global.System.Data.DataColumn("MWST3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWST3)
            Me.columnImkerNummer = New Global.System.Data.DataColumn("ImkerNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImkerNummer)
            ' The third argument marks this unique constraint as the table's primary key. That is
            ' the key Rows.Find uses in FindByID, and it makes a duplicate ID fail on add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Forbids DBNull in ID, so an attached row must carry an ID. A row from NewMyAdressRow
            ' still holds DBNull in ID until one is assigned.
            Me.columnID.AllowDBNull = false
            ' Marks ID unique as a column property. The primary-key constraint above already
            ' enforces the same rule.
            Me.columnID.Unique = true
            ' Caps ImkerNummer at 20 characters; a 21-character value is rejected. The other
            ' string columns of this table get no limit here and keep the default of no limit.
            Me.columnImkerNummer.MaxLength = 20
        End Sub

        ''' <summary>
        ''' Returns a new detached row with this table's schema. Every column starts as DBNull, so
        ''' the typed property getters throw StrongTypingException until values are assigned. The
        ''' row joins the table only through AddMyAdressRow.
        ''' </summary>
        Public Function NewMyAdressRow() As MyAdressRow
            Return CType(Me.NewRow,MyAdressRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, and so do row imports and loads. Returning MyAdressRow here
        ''' is what makes every cast to MyAdressRow in this table succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MyAdressRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it produces. The base uses this where it needs the
        ''' row type itself, for example to create arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MyAdressRow)
        End Function

        ''' <summary>
        ''' Calls the base method first, so handlers of the untyped RowChanged event run before
        ''' handlers of the typed MyAdressRowChanged event. The event arguments carry the same row,
        ''' cast to MyAdressRow, and the same DataRowAction, such as Add, Change or Commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MyAdressRowChanged(Me, New MyAdressRowChangeEvent(CType(e.Row,MyAdressRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order as in OnRowChanged: the untyped RowChanging handlers run first, then the
        ''' typed MyAdressRowChanging event. Both fire before the change is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MyAdressRowChanging(Me, New MyAdressRowChangeEvent(CType(e.Row,MyAdressRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs after a row has been marked deleted. The row passed on is in Deleted state, so
        ''' reading its current values through the typed properties fails.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MyAdressRowDeleted(Me, New MyAdressRowChangeEvent(CType(e.Row,MyAdressRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a delete takes effect, so handlers can still read the row's current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MyAdressRowDeleting(Me, New MyAdressRowChangeEvent(CType(e.Row,MyAdressRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike DataRow.Delete, it
        ''' leaves no row in Deleted state behind, so nothing remains to mark the deletion for a
        ''' later database update.
        ''' </summary>
        Public Sub RemoveMyAdressRow(ByVal row As MyAdressRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema type that describes this table for XML serialization. It is a
        ''' sequence of two wildcard elements plus two fixed attributes. As a side effect, it adds
        ''' the whole dataset schema to the given schema set.
        ''' </summary>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset is created on every call, only to read its Namespace and its
            ' serializable schema.
            Dim ds As ImkerDBDataSet = New ImkerDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none. MaxOccurs set to Decimal.MaxValue is how XmlSchemaParticle expresses
            ' unbounded occurrence. Lax processing validates those elements only when a schema for
            ' them is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace. MinOccurs is 1
            ' and MaxOccurs keeps its default of 1, so exactly one element is expected.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two attributes have fixed values: the dataset's Namespace and the literal table
            ' type name. Together they record which dataset and which table class the serialized
            ' content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MyAdressDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added only if the schema set does not yet hold its target
            ' namespace. Repeated calls, one per table, therefore do not add the same schema
            ' twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If Not xs.Contains(dsSchema.TargetNamespace) Then
                xs.Add(dsSchema)
            End If
            ' The caller receives only the table's complex type. The dataset schema it refers to
            ' has been placed into the schema set passed in.
            Return type
        End Function
    End Class

    Partial Public Class StandDataTable
        Inherits Global.System.Data.TypedTableBase(Of StandRow)

        ''' <summary>
        ''' One private field per column, 26 in all. Each is set by InitClass or InitVars and read
        ''' through the matching Column property; the row class uses those properties to index its
        ''' values.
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

        ''' <summary>
        ''' Creates a table with its full schema. InitClass runs between BeginInit and EndInit, so
        ''' the columns and constraints are set up while the table is in initialization mode, and
        ''' EndInit completes that setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The table name is how the dataset's table collection and its XML output identify
            ' this table.
            Me.TableName = "Stand"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but creates no columns, so the typed
        ''' column fields stay Nothing until InitVars runs. The source table must belong to a
        ''' DataSet, because its settings are compared with those of table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source table differs from its dataset.
            ' Otherwise this table keeps the setting it has from its own dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names, and the source locale is
            ' copied only when it differs from the dataset's, just like CaseSensitive above.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison to the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor rebuilds the columns from the serialized data. InitVars then binds
        ''' the typed fields to those columns by name; calling InitClass instead would try to add a
        ''' second set of columns with the same names.
        ''' </summary>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Returns the column cached in the field. It is Nothing if the table was built by the
        ''' Friend copy constructor and InitVars has not run.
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

        ''' <summary>
        ''' Counts the rows in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based and passed on to Rows; the cast holds because NewRowFromBuilder
        ''' creates StandRow objects.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StandRow
            Get
                Return CType(Me.Rows(index),StandRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed row events are raised by the On* overrides below, each after the matching base
        ''' event, with a StandRowChangeEvent that carries the typed row and the action.
        ''' </summary>
        Public Event StandRowChanging As StandRowChangeEventHandler
        Public Event StandRowChanged As StandRowChangeEventHandler
        Public Event StandRowDeleting As StandRowChangeEventHandler
        Public Event StandRowDeleted As StandRowChangeEventHandler

        ''' <summary>
        ''' Attaches a detached row, normally one from NewStandRow. Adding checks the primary key on
        ''' StandID, so a StandID already in the table throws a ConstraintException.
        ''' </summary>
        Public Overloads Sub AddStandRow(ByVal row As StandRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Nummer is declared as Byte, so only 0 to 255 fit. With Option Strict Off, an Integer
        ''' argument of 300 is narrowed at the call and throws an OverflowException before this
        ''' method runs.
        ''' </summary>
        Public Overloads Function AddStandRow(ByVal StandID As Integer, ByVal Nummer As Byte, ByVal Adresse1 As String, ByVal Adresse2 As String, ByVal Strasse As String, ByVal Plz As String, ByVal Ort As String, ByVal Bemerkung As String, ByVal Beschreibung As String, ByVal Tracht As String, ByVal Entfernungkm As String, ByVal Anlagedatum As String, ByVal Bild As String, ByVal VetID As String, ByVal Veterinär As String, ByVal Kurzbez As String, ByVal Anfahrt As String, ByVal Gelände As String, ByVal Wasserentfernung As String, ByVal Baumbestand As String, ByVal Blumenbestand As String, ByVal Pollenversorgung As String, ByVal Nektarversorgung As String, ByVal Prämie_je_Volk As Decimal, ByVal VölkerzahlMax As String, ByVal PKW As Boolean) As StandRow
            Dim rowStandRow As StandRow = CType(Me.NewRow,StandRow)
            ' The 26 values follow the column order of InitClass: slot 0 is StandID, slot 1
            ' Nummer, slot 23 Prämie_je_Volk (Decimal) and slot 25 PKW (Boolean). Reordering
            ' either side alone would put values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {StandID, Nummer, Adresse1, Adresse2, Strasse, Plz, Ort, Bemerkung, Beschreibung, Tracht, Entfernungkm, Anlagedatum, Bild, VetID, Veterinär, Kurzbez, Anfahrt, Gelände, Wasserentfernung, Baumbestand, Blumenbestand, Pollenversorgung, Nektarversorgung, Prämie_je_Volk, VölkerzahlMax, PKW}
            rowStandRow.ItemArray = columnValuesArray
            ' Adding enforces the StandID primary key and raises the changing and changed events
            ' with the Add action.
            Me.Rows.Add(rowStandRow)
            Return rowStandRow
        End Function

        ''' <summary>
        ''' Looks up the row by its one-column primary key, StandID. The result is Nothing when no
        ''' row has that key, and the method depends on the primary-key constraint set up in
        ''' InitClass.
        ''' </summary>
        Public Function FindByStandID(ByVal StandID As Integer) As StandRow
            Return CType(Me.Rows.Find(New Object() {StandID}),StandRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but no rows into an instance from CreateInstance.
        ''' InitVars then rebinds the typed fields to the clone's own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StandDataTable = CType(MyBase.Clone,StandDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base table create instances of this typed class, which the cast in Clone needs.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StandDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all 26 typed fields by column name. It adds nothing; a column name that is
        ''' missing leaves its field as Nothing.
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
        End Sub

        ''' <summary>
        ''' Creates the 26 columns in a fixed order, which defines the positions used by AddStandRow
        ''' and ItemArray. It then makes StandID the primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnStandID = New Global.System.Data.DataColumn("StandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandID)
            ' Nummer is stored as a Byte, so values above 255 or below 0 cannot be held. All
            ' address and description fields are plain strings with no length limit set here.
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
            ' Prämie_je_Volk is a Decimal, so currency-like amounts stay exact in base 10.
            ' VölkerzahlMax is a String despite its numeric-sounding name, so no numeric range is
            ' checked on it.
            Me.columnPrämie_je_Volk = New Global.System.Data.DataColumn("Prämie_je_Volk", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrämie_je_Volk)
            Me.columnVölkerzahlMax = New Global.System.Data.DataColumn("VölkerzahlMax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVölkerzahlMax)
            ' PKW is a Boolean column with no default value; a new row holds DBNull there, not
            ' False.
            Me.columnPKW = New Global.System.Data.DataColumn("PKW", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKW)
            ' The third argument makes this unique constraint the primary key. FindByStandID
            ' relies on it, and it rejects a duplicate StandID on add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnStandID}, true))
            ' Forbids DBNull in StandID for attached rows and marks the column unique. Unlike
            ' MyAdress and StandBestandsBewegungen, no column of this table gets a MaxLength.
            Me.columnStandID.AllowDBNull = false
            Me.columnStandID.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached StandRow whose columns all hold DBNull until set. It joins the table
        ''' only through AddStandRow.
        ''' </summary>
        Public Function NewStandRow() As StandRow
            Return CType(Me.NewRow,StandRow)
        End Function

        ''' <summary>
        ''' The base row factory calls this, which is why every cast to StandRow in this table
        ''' succeeds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StandRow(builder)
        End Function

        ''' <summary>
        ''' Reports StandRow as the row type to the base table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StandRow)
        End Function

        ''' <summary>
        ''' The untyped RowChanged handlers run first, then StandRowChanged, with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StandRowChanged(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is applied; the untyped RowChanging handlers run before the
        ''' typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StandRowChanging(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row passed here is already in Deleted state, so reading its current values fails.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StandRowDeleted(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete, while the row's current values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StandRowDeleting(Me, New StandRowChangeEvent(CType(e.Row,StandRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted, so no Deleted-state row remains
        ''' for a later database update.
        ''' </summary>
        Public Sub RemoveStandRow(ByVal row As StandRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StandBestandsBewegungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of StandBestandsBewegungenRow)

        ''' <summary>
        ''' Fourteen private column fields, set by InitClass or InitVars and exposed through the
        ''' Column properties below. The row class indexes its values through those properties.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        Private columnStandID As Global.System.Data.DataColumn
        Private columnStand As Global.System.Data.DataColumn
        Private columnJahr As Global.System.Data.DataColumn
        Private columnDatum As Global.System.Data.DataColumn
        Private columnAnzahl As Global.System.Data.DataColumn
        Private columnZugang As Global.System.Data.DataColumn
        Private columnHerkunft As Global.System.Data.DataColumn
        Private columnAbgang As Global.System.Data.DataColumn
        Private columnZiel As Global.System.Data.DataColumn
        Private columnZielStand As Global.System.Data.DataColumn
        Private columnBeutentyp As Global.System.Data.DataColumn
        Private columnGrund As Global.System.Data.DataColumn
        Private columnUrsache As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name, then builds the 14 columns and the constraints inside the BeginInit
        ''' and EndInit bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "StandBestandsBewegungen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name, case sensitivity, locale and namespace from an existing table. The last
        ''' three are copied only where the source differs from its dataset. No columns are created
        ''' here, and table.DataSet must not be Nothing.
        ''' </summary>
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

        ''' <summary>
        ''' Deserialization rebuilds the columns in the base constructor. InitVars then only looks
        ''' them up by name, so no column is created twice.
        ''' </summary>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Returns the cached ID column; the typed row properties use it to reach the row's values.
        ''' </summary>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property StandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandID
            End Get
        End Property

        Public ReadOnly Property StandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStand
            End Get
        End Property

        Public ReadOnly Property JahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr
            End Get
        End Property

        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property

        Public ReadOnly Property AnzahlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahl
            End Get
        End Property

        Public ReadOnly Property ZugangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZugang
            End Get
        End Property

        Public ReadOnly Property HerkunftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHerkunft
            End Get
        End Property

        Public ReadOnly Property AbgangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbgang
            End Get
        End Property

        Public ReadOnly Property ZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZiel
            End Get
        End Property

        Public ReadOnly Property ZielStandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZielStand
            End Get
        End Property

        Public ReadOnly Property BeutentypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeutentyp
            End Get
        End Property

        Public ReadOnly Property GrundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrund
            End Get
        End Property

        Public ReadOnly Property UrsacheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrsache
            End Get
        End Property

        ''' <summary>
        ''' Includes rows in Deleted state until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based; the cast holds because this table's rows come from NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StandBestandsBewegungenRow
            Get
                Return CType(Me.Rows(index),StandBestandsBewegungenRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events, raised by the On* overrides after the base
        ''' handlers have run.
        ''' </summary>
        Public Event StandBestandsBewegungenRowChanging As StandBestandsBewegungenRowChangeEventHandler
        Public Event StandBestandsBewegungenRowChanged As StandBestandsBewegungenRowChangeEventHandler
        Public Event StandBestandsBewegungenRowDeleting As StandBestandsBewegungenRowChangeEventHandler
        Public Event StandBestandsBewegungenRowDeleted As StandBestandsBewegungenRowChangeEventHandler

        ''' <summary>
        ''' Attaches a detached row. A duplicate ID violates the primary key and throws a
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Sub AddStandBestandsBewegungenRow(ByVal row As StandBestandsBewegungenRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Jahr and Anzahl are Integer parameters, while Datum is passed as a String and checked
        ''' only against its length limit, not parsed as a date.
        ''' </summary>
        Public Overloads Function AddStandBestandsBewegungenRow(ByVal ID As Integer, ByVal StandID As Integer, ByVal Stand As String, ByVal Jahr As Integer, ByVal Datum As String, ByVal Anzahl As Integer, ByVal Zugang As String, ByVal Herkunft As String, ByVal Abgang As String, ByVal Ziel As String, ByVal ZielStand As String, ByVal Beutentyp As String, ByVal Grund As String, ByVal Ursache As String) As StandBestandsBewegungenRow
            Dim rowStandBestandsBewegungenRow As StandBestandsBewegungenRow = CType(Me.NewRow,StandBestandsBewegungenRow)
            ' The 14 values follow the column order of InitClass: slot 0 ID, slot 1 StandID, slot
            ' 3 Jahr, slot 4 Datum, slot 5 Anzahl and slot 13 Ursache.
            Dim columnValuesArray() As Object = New Object() {ID, StandID, Stand, Jahr, Datum, Anzahl, Zugang, Herkunft, Abgang, Ziel, ZielStand, Beutentyp, Grund, Ursache}
            rowStandBestandsBewegungenRow.ItemArray = columnValuesArray
            ' Adding checks the primary key and the length limits set in InitClass. A Datum longer
            ' than 10 characters or a Beutentyp longer than 50 is rejected.
            Me.Rows.Add(rowStandBestandsBewegungenRow)
            Return rowStandBestandsBewegungenRow
        End Function

        ''' <summary>
        ''' Single-column primary-key lookup on ID; the result is Nothing when no row carries that
        ''' ID.
        ''' </summary>
        Public Function FindByID(ByVal ID As Integer) As StandBestandsBewegungenRow
            Return CType(Me.Rows.Find(New Object() {ID}),StandBestandsBewegungenRow)
        End Function

        ''' <summary>
        ''' The clone's typed fields are rebound by name through InitVars, so they refer to the
        ''' clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StandBestandsBewegungenDataTable = CType(MyBase.Clone,StandBestandsBewegungenDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base table create this typed class, as Clone requires.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StandBestandsBewegungenDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the 14 fields by name. A missing name leaves that field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnStandID = MyBase.Columns("StandID")
            Me.columnStand = MyBase.Columns("Stand")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnAnzahl = MyBase.Columns("Anzahl")
            Me.columnZugang = MyBase.Columns("Zugang")
            Me.columnHerkunft = MyBase.Columns("Herkunft")
            Me.columnAbgang = MyBase.Columns("Abgang")
            Me.columnZiel = MyBase.Columns("Ziel")
            Me.columnZielStand = MyBase.Columns("ZielStand")
            Me.columnBeutentyp = MyBase.Columns("Beutentyp")
            Me.columnGrund = MyBase.Columns("Grund")
            Me.columnUrsache = MyBase.Columns("Ursache")
        End Sub

        ''' <summary>
        ''' Builds the 14 columns in positional order. It then sets the primary key on ID and length
        ''' limits on ten of the string columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnStandID = New Global.System.Data.DataColumn("StandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandID)
            Me.columnStand = New Global.System.Data.DataColumn("Stand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStand)
            ' Jahr and Anzahl are Integer columns. Datum and the movement descriptions are
            ' strings, limited below.
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnAnzahl = New Global.System.Data.DataColumn("Anzahl", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahl)
            Me.columnZugang = New Global.System.Data.DataColumn("Zugang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZugang)
            Me.columnHerkunft = New Global.System.Data.DataColumn("Herkunft", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHerkunft)
            Me.columnAbgang = New Global.System.Data.DataColumn("Abgang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbgang)
            Me.columnZiel = New Global.System.Data.DataColumn("Ziel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZiel)
            Me.columnZielStand = New Global.System.Data.DataColumn("ZielStand", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZielStand)
            Me.columnBeutentyp = New Global.System.Data.DataColumn("Beutentyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeutentyp)
            Me.columnGrund = New Global.System.Data.DataColumn("Grund", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrund)
            Me.columnUrsache = New Global.System.Data.DataColumn("Ursache", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrsache)
            ' The third argument makes ID the primary key, which FindByID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' ID may not hold DBNull in an attached row and is marked unique, on top of the
            ' primary-key constraint.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Length limits: 75 characters for Stand, Zugang, Herkunft, Abgang, Ziel, ZielStand
            ' and Ursache; 10 for Datum; 50 for Beutentyp and Grund. For example, a Grund of 51
            ' characters is rejected, while 50 are accepted.
            Me.columnStand.MaxLength = 75
            Me.columnDatum.MaxLength = 10
            Me.columnZugang.MaxLength = 75
            Me.columnHerkunft.MaxLength = 75
            Me.columnAbgang.MaxLength = 75
            Me.columnZiel.MaxLength = 75
            Me.columnZielStand.MaxLength = 75
            Me.columnBeutentyp.MaxLength = 50
            Me.columnGrund.MaxLength = 50
            Me.columnUrsache.MaxLength = 75
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column set to DBNull. It joins the table through
        ''' AddStandBestandsBewegungenRow.
        ''' </summary>
        Public Function NewStandBestandsBewegungenRow() As StandBestandsBewegungenRow
            Return CType(Me.NewRow,StandBestandsBewegungenRow)
        End Function

        ''' <summary>
        ''' The base row factory calls this, so every row of this table is a
        ''' StandBestandsBewegungenRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StandBestandsBewegungenRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StandBestandsBewegungenRow)
        End Function

        ''' <summary>
        ''' The base RowChanged handlers run before the typed StandBestandsBewegungenRowChanged
        ''' handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StandBestandsBewegungenRowChanged(Me, New StandBestandsBewegungenRowChangeEvent(CType(e.Row,StandBestandsBewegungenRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied; the base handlers run first.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StandBestandsBewegungenRowChanging(Me, New StandBestandsBewegungenRowChangeEvent(CType(e.Row,StandBestandsBewegungenRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row passed on is already marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StandBestandsBewegungenRowDeleted(Me, New StandBestandsBewegungenRowChangeEvent(CType(e.Row,StandBestandsBewegungenRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values can still be read, before the delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StandBestandsBewegungenRowDeleting(Me, New StandBestandsBewegungenRowChangeEvent(CType(e.Row,StandBestandsBewegungenRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright; no Deleted-state row is left for a later database update.
        ''' </summary>
        Public Sub RemoveStandBestandsBewegungenRow(ByVal row As StandBestandsBewegungenRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StandBestandskontrolleDataTable
        ''' <summary>
        ''' Names the table, then builds its schema with InitClass between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "StandBestandskontrolle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the source's dataset; no columns are created, so
        ''' the typed fields remain Nothing until InitVars runs.
        ''' </summary>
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

        ''' <summary>
        ''' The base constructor restores the columns from serialized data, and InitVars binds the
        ''' typed fields to them by name.
        ''' </summary>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Returns the cached ID column, through which the typed row reads and writes the row's
        ''' values.
        ''' </summary>
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property StandIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandID
            End Get
        End Property

        ''' <summary>
        ''' VeterinärID and InspektorID are exposed like the other columns; the typed row reads both
        ''' as Integer values.
        ''' </summary>
        Public ReadOnly Property VeterinärIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeterinärID
            End Get
        End Property

        Public ReadOnly Property InspektorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspektorID
            End Get
        End Property

        Public ReadOnly Property JahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr
            End Get
        End Property

        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property

        ''' <summary>
        ''' The Einwinterung and Auswinterung columns come in date-and-count pairs; the typed row
        ''' reads the dates as String and the counts as Integer.
        ''' </summary>
        Public ReadOnly Property Datum_EinwinterungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum_Einwinterung
            End Get
        End Property

        Public ReadOnly Property Anzahl_EinwinterungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahl_Einwinterung
            End Get
        End Property

        Public ReadOnly Property Datum_AuswinterungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum_Auswinterung
            End Get
        End Property

        Public ReadOnly Property Anzahl_AuswinterungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahl_Auswinterung
            End Get
        End Property

        ''' <summary>
        ''' The count includes rows marked Deleted until their changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based index into Rows, cast to StandBestandskontrolleRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StandBestandskontrolleRow
            Get
                Return CType(Me.Rows(index),StandBestandskontrolleRow)
            End Get
        End Property

        ''' <summary>
        ''' Attaches a detached row; adding enforces the table's constraints and raises the Add row
        ''' events.
        ''' </summary>
        Public Overloads Sub AddStandBestandskontrolleRow(ByVal row As StandBestandskontrolleRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Ten values, filled by position: ID, StandID, VeterinärID, InspektorID, Jahr, Datum,
        ''' Datum_Einwinterung, Anzahl_Einwinterung, Datum_Auswinterung, Anzahl_Auswinterung. The
        ''' date values are passed as strings.
        ''' </summary>
        Public Overloads Function AddStandBestandskontrolleRow(ByVal ID As Integer, ByVal StandID As Integer, ByVal VeterinärID As Integer, ByVal InspektorID As Integer, ByVal Jahr As Integer, ByVal Datum As String, ByVal Datum_Einwinterung As String, ByVal Anzahl_Einwinterung As Integer, ByVal Datum_Auswinterung As String, ByVal Anzahl_Auswinterung As Integer) As StandBestandskontrolleRow
            Dim rowStandBestandskontrolleRow As StandBestandskontrolleRow = CType(Me.NewRow,StandBestandskontrolleRow)
            Dim columnValuesArray() As Object = New Object() {ID, StandID, VeterinärID, InspektorID, Jahr, Datum, Datum_Einwinterung, Anzahl_Einwinterung, Datum_Auswinterung, Anzahl_Auswinterung}
            ' ItemArray writes slot i into column i, so this array must match the table's column
            ' order. Each value is converted to its column's type.
            rowStandBestandskontrolleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStandBestandskontrolleRow)
            Return rowStandBestandskontrolleRow
        End Function

        ''' <summary>
        ''' Passes ID as a one-element key to Rows.Find, which needs a primary key on the table. The
        ''' result is Nothing when no row has that ID.
        ''' </summary>
        Public Function FindByID(ByVal ID As Integer) As StandBestandskontrolleRow
            Return CType(Me.Rows.Find(New Object() {ID}),StandBestandskontrolleRow)
        End Function

        ''' <summary>
        ''' The schema is copied by the base Clone, then InitVars points the typed fields at the
        ''' clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StandBestandskontrolleDataTable = CType(MyBase.Clone,StandBestandskontrolleDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the typed instance that the base Clone creates and that the cast above expects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StandBestandskontrolleDataTable()
        End Function

        ''' <summary>
        ''' Looks up the ten columns by name without creating any; a missing name leaves its field
        ''' as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnStandID = MyBase.Columns("StandID")
            Me.columnVeterinärID = MyBase.Columns("VeterinärID")
            Me.columnInspektorID = MyBase.Columns("InspektorID")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnDatum_Einwinterung = MyBase.Columns("Datum_Einwinterung")
            Me.columnAnzahl_Einwinterung = MyBase.Columns("Anzahl_Einwinterung")
            Me.columnDatum_Auswinterung = MyBase.Columns("Datum_Auswinterung")
            Me.columnAnzahl_Auswinterung = MyBase.Columns("Anzahl_Auswinterung")
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MyAdressRow
        ''' <summary>
        ''' The indexer returns DBNull for an unset column, and CType to String throws
        ''' InvalidCastException on DBNull. The getter turns that into a StrongTypingException whose
        ''' German message names the column and keeps the original exception as inner exception. The
        ''' setter writes straight through the indexer and is subject to the column's type.
        ''' </summary>
        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BIC in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.BICColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling: reading Bemerkung on a row where it was never set throws
        ''' StrongTypingException, not an empty string.
        ''' </summary>
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.BemerkungColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Geburtsdatum is held as a String, so no date parsing or date range applies to it.
        ''' </summary>
        Public Property Geburtsdatum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.GeburtsdatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geburtsdatum in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.GeburtsdatumColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' MWSt is a Single. A DBNull value throws here instead of reading as 0, so a new row must
        ''' have MWSt set before it is read.
        ''' </summary>
        Public Property MWSt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.MWStColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MWSt in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.MWStColumn) = value
            End Set
        End Property

        Public Property MWStReduziert() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.MWStReduziertColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MWStReduziert in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.MWStReduziertColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stundensatz is read as Decimal. An unset value throws StrongTypingException rather than
        ''' returning zero.
        ''' </summary>
        Public Property Stundensatz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.StundensatzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stundensatz in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.StundensatzColumn) = value
            End Set
        End Property

        Public Property Züchterkurz() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.ZüchterkurzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Züchterkurz in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.ZüchterkurzColumn) = value
            End Set
        End Property

        Public Property ZüchterNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.ZüchterNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZüchterNummer in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.ZüchterNummerColumn) = value
            End Set
        End Property

        Public Property Landesverband() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.LandesverbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Landesverband in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.LandesverbandColumn) = value
            End Set
        End Property

        Public Property LandesverbandNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.LandesverbandNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LandesverbandNr in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.LandesverbandNrColumn) = value
            End Set
        End Property

        Public Property SteuerNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.SteuerNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerNr in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.SteuerNrColumn) = value
            End Set
        End Property

        Public Property BioVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.BioVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BioVerband in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.BioVerbandColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An unset Boolean column does not read as False: the DBNull value makes the cast fail,
        ''' and the getter throws StrongTypingException.
        ''' </summary>
        Public Property Züchter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.ZüchterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Züchter in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.ZüchterColumn) = value
            End Set
        End Property

        Public Property Kleinunternehmer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.KleinunternehmerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kleinunternehmer in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.KleinunternehmerColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Bio follows the same rule as Züchter and Kleinunternehmer: DBNull raises
        ''' StrongTypingException.
        ''' </summary>
        Public Property Bio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.BioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bio in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.BioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' MWST3 is a Single like MWSt and MWStReduziert, and it throws when the column holds
        ''' DBNull.
        ''' </summary>
        Public Property MWST3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.MWST3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MWST3 in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.MWST3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter is bound by the 20-character limit on ImkerNummer, so a longer value is
        ''' rejected when it is assigned.
        ''' </summary>
        Public Property ImkerNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyAdress.ImkerNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ImkerNummer in Tabelle MyAdress ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyAdress.ImkerNummerColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StandBestandsBewegungenRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Holds the owning table with its typed class, so the properties can reach its typed
        ''' Column accessors without a cast on every access.
        ''' </summary>
        Private tableStandBestandsBewegungen As StandBestandsBewegungenDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRowFromBuilder. The table passed in through
        ''' the builder is therefore a StandBestandsBewegungenDataTable, and the cast in the next
        ''' step holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStandBestandsBewegungen = CType(Me.Table,StandBestandsBewegungenDataTable)
        End Sub

        ''' <summary>
        ''' ID has no Try block. If it is read while still DBNull, as on a fresh detached row, the
        ''' InvalidCastException reaches the caller unwrapped.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableStandBestandsBewegungen.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' StandID is a plain Integer column. Reading it throws StrongTypingException while it is
        ''' DBNull.
        ''' </summary>
        Public Property StandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.StandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StandID in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.StandIDColumn) = value
            End Set
        End Property

        Public Property Stand() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.StandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stand in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.StandColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Jahr is an Integer; an unset value throws rather than reading as 0.
        ''' </summary>
        Public Property Jahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.JahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.JahrColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Datum is stored as text of at most 10 characters, enforced by the column's length limit.
        ''' </summary>
        Public Property Datum() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.DatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.DatumColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Anzahl is an Integer, read with the same DBNull-to-StrongTypingException conversion.
        ''' </summary>
        Public Property Anzahl() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.AnzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.AnzahlColumn) = value
            End Set
        End Property

        Public Property Zugang() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.ZugangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zugang in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.ZugangColumn) = value
            End Set
        End Property

        Public Property Herkunft() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.HerkunftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Herkunft in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.HerkunftColumn) = value
            End Set
        End Property

        Public Property Abgang() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.AbgangColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abgang in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.AbgangColumn) = value
            End Set
        End Property

        Public Property Ziel() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.ZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ziel in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.ZielColumn) = value
            End Set
        End Property

        Public Property ZielStand() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.ZielStandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZielStand in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.ZielStandColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Beutentyp may hold at most 50 characters; the setter passes longer strings to the
        ''' column, which rejects them.
        ''' </summary>
        Public Property Beutentyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.BeutentypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beutentyp in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.BeutentypColumn) = value
            End Set
        End Property

        Public Property Grund() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.GrundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Grund in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.GrundColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ursache allows up to 75 characters and throws StrongTypingException when read as DBNull.
        ''' </summary>
        Public Property Ursache() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandsBewegungen.UrsacheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ursache in Tabelle StandBestandsBewegungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandsBewegungen.UrsacheColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StandBestandskontrolleRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Holds the owning table with its typed class, so the properties can use its typed Column
        ''' accessors.
        ''' </summary>
        Private tableStandBestandskontrolle As StandBestandskontrolleDataTable

        ''' <summary>
        ''' The cast relies on the row being built by the table's row factory, which supplies a
        ''' StandBestandskontrolleDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStandBestandskontrolle = CType(Me.Table,StandBestandskontrolleDataTable)
        End Sub

        ''' <summary>
        ''' ID is read without the DBNull wrapper, so a DBNull ID surfaces as a plain
        ''' InvalidCastException.
        ''' </summary>
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableStandBestandskontrolle.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' StandID, VeterinärID and InspektorID are all Integer columns; each throws
        ''' StrongTypingException while unset.
        ''' </summary>
        Public Property StandID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.StandIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StandID in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.StandIDColumn) = value
            End Set
        End Property

        Public Property VeterinärID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.VeterinärIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VeterinärID in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.VeterinärIDColumn) = value
            End Set
        End Property

        Public Property InspektorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.InspektorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InspektorID in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.InspektorIDColumn) = value
            End Set
        End Property

        Public Property Jahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.JahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.JahrColumn) = value
            End Set
        End Property

        Public Property Datum() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.DatumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.DatumColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Datum_Einwinterung is text. No format or date check is applied when it is read or
        ''' written.
        ''' </summary>
        Public Property Datum_Einwinterung() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.Datum_EinwinterungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum_Einwinterung in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.Datum_EinwinterungColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Anzahl_Einwinterung is an Integer; DBNull does not read as 0 but throws.
        ''' </summary>
        Public Property Anzahl_Einwinterung() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.Anzahl_EinwinterungColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl_Einwinterung in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.Anzahl_EinwinterungColumn) = value
            End Set
        End Property

        Public Property Datum_Auswinterung() As String
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.Datum_AuswinterungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum_Auswinterung in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.Datum_AuswinterungColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Anzahl_Auswinterung follows the same rule: the getter throws StrongTypingException while
        ''' the column holds DBNull.
        ''' </summary>
        Public Property Anzahl_Auswinterung() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableStandBestandskontrolle.Anzahl_AuswinterungColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl_Auswinterung in Tabelle StandBestandskontrolle ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStandBestandskontrolle.Anzahl_AuswinterungColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class MyAdressRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row the event refers to. It is set once in the constructor and exposed read-only.
        ''' </summary>
        Private eventRow As MyAdressRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Captures the typed row and the DataRowAction passed on from the base event. OnRowChanged
        ''' and the other overrides build one of these per event.
        ''' </summary>
        Public Sub New(ByVal row As MyAdressRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object as the base event's e.Row, already cast to MyAdressRow.
        ''' </summary>
        Public ReadOnly Property Row() As MyAdressRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action reported by the base event, for example Add, Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class StandRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row reported by the Stand table's events, fixed at construction.
        ''' </summary>
        Private eventRow As StandRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the Stand table's On* overrides with the cast row and the base event's action.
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
    Public Class StandBestandsBewegungenRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row reported by the StandBestandsBewegungen events, fixed at construction.
        ''' </summary>
        Private eventRow As StandBestandsBewegungenRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the StandBestandsBewegungen table's On* overrides from the base event
        ''' arguments.
        ''' </summary>
        Public Sub New(ByVal row As StandBestandsBewegungenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As StandBestandsBewegungenRow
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
    Public Class StandBestandskontrolleRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The typed row for StandBestandskontrolle events, set once in the constructor.
        ''' </summary>
        Private eventRow As StandBestandskontrolleRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and the action. Neither can be changed afterwards, as the class has
        ''' read-only properties only.
        ''' </summary>
        Public Sub New(ByVal row As StandBestandskontrolleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the row exactly as passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Row() As StandBestandskontrolleRow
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
    ''' Handler signatures for the typed row events. The sender is the table that raised the event,
    ''' and the second argument carries the typed row and its action.
    ''' </summary>
    Public Delegate Sub MyAdressRowChangeEventHandler(ByVal sender As Object, ByVal e As MyAdressRowChangeEvent)
    Public Delegate Sub StandRowChangeEventHandler(ByVal sender As Object, ByVal e As StandRowChangeEvent)
    Public Delegate Sub StandBestandsBewegungenRowChangeEventHandler(ByVal sender As Object, ByVal e As StandBestandsBewegungenRowChangeEvent)
    Public Delegate Sub StandBestandskontrolleRowChangeEventHandler(ByVal sender As Object, ByVal e As StandBestandskontrolleRowChangeEvent)

End Class
