' Typed ADO.NET DataSet holding one table whose rows are keyed by four values (three Integer IDs
' plus a String) and carry twenty nullable Decimal amounts. The outer dataset builds or rebuilds
' that table and caches it in a field, and InitVars re-reads the field after tables are removed,
' cloned, deserialized or read from XML. The nested table class caches its column objects the same
' way. Every row is created through the table's builder override, so rows can always be cast to
' the typed row class. That class reads and writes columns by the name held in the table's cached
' DataColumn objects, and the table re-raises row changes as typed events.
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' Serializable works together with the protected deserialization constructor so the dataset can
''' pass through formatter serialization, and DebuggerStepThrough makes the debugger step over every
''' member of this class.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiBumonHojoNenIkkatsuData
    Inherits DataSet

    ''' <summary>
    ''' Used as DataSetName only by InitClass, so a freshly built instance carries this name. An
    ''' instance that is deserialized or read from XML takes the name from its source instead.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiBumonHojoNenIkkatsuData"

    ''' <summary>
    ''' Cached reference to the single typed table. InitVars refreshes it by table name, so it
    ''' becomes Nothing once that table is removed, and callers of the public property must then
    ''' handle Nothing.
    ''' </summary>
    Private tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable


#Region " Constructor "

    ''' <summary>
    ''' Builds the default schema from scratch, then subscribes to schema collection changes so that
    ''' later removals of tables or relations re-run InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' InitClass sets the dataset-wide settings and adds the table. The handlers are attached
        ' afterwards, so only later schema edits reach SchemaChanged.
        Me.InitClass()

        ' A single delegate serves both collections because SchemaChanged looks only at the
        ' action, never at which collection raised the event.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema arrives as XML text stored under "XmlSchema", and the rows
    ''' are restored separately by GetSerializationData at the end.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        ' When schema text is present the schema is rebuilt from it. Otherwise the default schema
        ' from InitClass is used and only the data is restored.
        If (Not schema Is Nothing) Then
            ' The schema is first read into a plain scratch DataSet so that its table and dataset
            ' settings can be inspected before this typed instance adopts them.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))

            ' The typed table is added while still empty, because its constructor copies only
            ' table-level settings. It must exist before Merge so that Merge adds the columns into
            ' this typed instance. If Merge created a plain DataTable under that name instead, the
            ' cast in InitVars would fail.
            If Not ds.Tables("C_ZaiBumonHojoZeiritsubetsuNenIkkatsu") Is Nothing Then
                Tables.Add(New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable(ds.Tables("C_ZaiBumonHojoZeiritsubetsuNenIkkatsu")))
            End If

            ' Dataset-level settings are copied one by one so this instance matches the stored
            ' schema, including whether constraints such as the four-column key are enforced.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The scratch set holds schema only, so this merge brings no rows. False turns
            ' preserveChanges off, and MissingSchemaAction.Add creates every column the empty
            ' typed table lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This path never ran InitClass, so the table field and all column fields are still
            ' unset. InitVars binds them to the table and columns that Merge just produced.
            InitVars()
        Else
            ' No stored schema means the default schema is built exactly as in the parameterless
            ' constructor.
            InitClass()
        End If

        ' Restores the serialized rows into the schema prepared above. It has to come after the
        ' schema setup so incoming values land in existing columns.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

#End Region



#Region " Tables "

    ''' <summary>
    ''' Returns the cached field, which is Nothing after the table has been removed. Browsable False
    ''' hides the property from property grids, and Content visibility makes designers persist the
    ''' table's contents rather than the reference.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiBumonHojoZeiritsubetsuNenIkkatsu() As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable
        Get
            Return tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Base Clone yields a new instance of this class with a copied schema, but the clone's cached
    ''' field does not yet refer to the clone's own table. InitVars looks that table up by name so
    ''' the property on the clone returns the right object.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiBumonHojoNenIkkatsuData = CType(MyBase.Clone, CZaiBumonHojoNenIkkatsuData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells designers not to emit the Tables
    ''' and Relations collections as properties. The schema is instead exposed through
    ''' GetSchemaSerializable.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reached when XML serialization reads this typed dataset. It rebuilds schema and rows
    ''' together from the reader, following the same steps as the deserialization constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset removes the existing tables. The removal passes through SchemaChanged and clears
        ' the cached field, so reading into the same instance twice does not mix old and new rows.
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ' ReadXml loads schema and data into a scratch set. If the XML contains no table of the
        ' expected name, the check below skips it, and the typed table stays absent with the field
        ' left Nothing.
        ds.ReadXml(reader)
        ' Same ordering rule as in the deserialization constructor: the typed table must exist
        ' before Merge so that merged rows become typed rows created by NewRowFromBuilder.
        If Not ds.Tables("C_ZaiBumonHojoZeiritsubetsuNenIkkatsu") Is Nothing Then
            Tables.Add(New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable(ds.Tables("C_ZaiBumonHojoZeiritsubetsuNenIkkatsu")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Here the scratch set holds rows as well, so this single Merge brings in both the missing
        ' columns and the data. With preserveChanges False, incoming values take precedence.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Binds the cached table and column fields to the objects the merge just filled. Without
        ' this step, the property and every typed row accessor would use stale or Nothing fields.
        InitVars()
    End Sub

    ''' <summary>
    ''' Supplies the schema to XML serialization by writing it into memory, rewinding, and parsing
    ''' it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 into the memory stream.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Without rewinding to position 0, the reader would start at the end of what was just
        ' written and find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Friend so that Clone and the loading paths can call it. A table registered under this name
    ''' must be the typed class, since CType throws InvalidCastException for any other DataTable.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu = CType(Tables("C_ZaiBumonHojoZeiritsubetsuNenIkkatsu"), C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable)
        ' Column fields are refreshed only when the table exists. If the table is absent there is
        ' nothing else to bind.
        If Not (Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu) Is Nothing Then Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.InitVars()
    End Sub

    ''' <summary>
    ''' Default schema, used by the parameterless constructor and by deserialization when no schema
    ''' text arrives.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The fixed en-US locale and CaseSensitive False apply to every table that does not
        ' override them. They govern string comparison, so keys on ZeiritsuKbn ignore case: "ab"
        ' and "AB" count as the same key value.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        ' With constraints enforced, a duplicate four-part key or a missing key value is rejected
        ' as soon as a row is added, not at some later check.
        Me.EnforceConstraints = True

        ' The table is created and cached before it is added, so the public property returns it as
        ' soon as construction ends.
        Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu = New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable()
        Tables.Add(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu)
    End Sub

    ''' <summary>
    ''' Follows the ShouldSerialize-plus-property-name pattern that designers look up by reflection.
    ''' Returning False keeps the table property out of generated designer code.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiBumonHojoZeiritsubetsuNenIkkatsu() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals matter because they leave the cached fields stale. InitVars re-reads the table
    ''' by name, which yields Nothing if it is gone. Adds and refreshes are ignored, so a table
    ''' added later by hand is picked up only when InitVars runs by another path.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then InitVars()
    End Sub

    ''' <summary>
    ''' Signature shared by all four typed row events. The arguments carry the row already cast to
    ''' the typed row class, so handlers need no cast.
    ''' </summary>
    Public Delegate Sub C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEvent)


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, created in InitClass or re-bound by name in InitVars. Row
        ''' properties read each column's current name through these fields.
        ''' </summary>
        Private columnBumonNaibuID As DataColumn
        Private columnKamokuNaibuID As DataColumn
        Private columnHojoNaibuID As DataColumn
        Private columnZeiritsuKbn As DataColumn
        ''' <summary>
        ''' The twenty Decimal amount columns follow one naming scheme: each name with a Karikata
        ''' prefix has a twin with Kashikata, and each group exists with and without the KessanNashi
        ''' suffix. Nothing in this class keeps twins in step.
        ''' </summary>
        Private columnKarikataNenIkkatsuKaribaraiZeikomiKessanNashi As DataColumn
        Private columnKashikataNenIkkatsuKaribaraiZeikomiKessanNashi As DataColumn
        Private columnKarikataNenIkkatsuKaribaraiZeikomi As DataColumn
        Private columnKashikataNenIkkatsuKaribaraiZeikomi As DataColumn
        Private columnKarikataNenIkkatsuKariukeZeikomiKessanNashi As DataColumn
        Private columnKashikataNenIkkatsuKariukeZeikomiKessanNashi As DataColumn
        Private columnKarikataNenIkkatsuKariukeZeikomi As DataColumn
        Private columnKashikataNenIkkatsuKariukeZeikomi As DataColumn
        Private columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi As DataColumn
        Private columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi As DataColumn
        Private columnKarikataNenIkkatsuKaribaraiShohizei As DataColumn
        Private columnKashikataNenIkkatsuKaribaraiShohizei As DataColumn
        Private columnKarikataNenIkkatsuKariukeShohizeiKessanNashi As DataColumn
        Private columnKashikataNenIkkatsuKariukeShohizeiKessanNashi As DataColumn
        Private columnKarikataNenIkkatsuKariukeShohizei As DataColumn
        Private columnKashikataNenIkkatsuKariukeShohizei As DataColumn

        ''' <summary>
        ''' Builds an empty table with the complete schema. It is used by the dataset's InitClass
        ''' and by CreateInstance when cloning.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiBumonHojoZeiritsubetsuNenIkkatsu")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a schema. It copies only table-level settings, not columns,
        ''' rows or constraints, which arrive when the dataset merges the source. The source table
        ''' must belong to a DataSet, because its settings are compared against that dataset's.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Settings are copied only where the source table differs from its own dataset.
            ' Otherwise this table keeps inheriting them from whatever dataset it joins. For
            ' example, a source with CaseSensitive False inside a dataset with CaseSensitive False
            ' sets nothing, and the table follows the typed dataset's own value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Shortcut for Rows.Count, kept out of property grids by Browsable False.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' These Friend accessors expose the DataColumn objects only to code in the same assembly,
        ''' for example for expressions or binding. Each returns Nothing until InitClass or InitVars
        ''' has set its field.
        ''' </summary>
        Friend ReadOnly Property BumonNaibuIDColumn() As DataColumn
            Get
                Return columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property KamokuNaibuIDColumn() As DataColumn
            Get
                Return columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property HojoNaibuIDColumn() As DataColumn
            Get
                Return columnHojoNaibuID
            End Get
        End Property

        Friend ReadOnly Property ZeiritsuKbnColumn() As DataColumn
            Get
                Return columnZeiritsuKbn
            End Get
        End Property

        ''' <summary>
        ''' First of the amount column accessors, whose order matches the field list and the column
        ''' order built in InitClass.
        ''' </summary>
        Friend ReadOnly Property KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKaribaraiZeikomiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKaribaraiZeikomiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKaribaraiZeikomiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKaribaraiZeikomi
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKaribaraiZeikomiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKaribaraiZeikomi
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKariukeZeikomiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKariukeZeikomiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKariukeZeikomiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKariukeZeikomi
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKariukeZeikomiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKariukeZeikomi
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKaribaraiShohizeiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKaribaraiShohizei
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKaribaraiShohizeiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKaribaraiShohizei
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKariukeShohizeiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKariukeShohizeiKessanNashi
            End Get
        End Property

        Friend ReadOnly Property KarikataNenIkkatsuKariukeShohizeiColumn() As DataColumn
            Get
                Return columnKarikataNenIkkatsuKariukeShohizei
            End Get
        End Property

        Friend ReadOnly Property KashikataNenIkkatsuKariukeShohizeiColumn() As DataColumn
            Get
                Return columnKashikataNenIkkatsuKariukeShohizei
            End Get
        End Property

        ''' <summary>
        ''' Default indexer giving a typed view of Rows(index). The cast holds because
        ''' NewRowFromBuilder creates every row as the typed class. An index outside 0 to Count - 1
        ''' raises the row collection's IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
            Get
                Return CType(Me.Rows(index), C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanged event, with the typed row and the same action; see
        ''' OnRowChanged.
        ''' </summary>
        Public Event C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChanged As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEventHandler

        ''' <summary>
        ''' Raised before a change is committed, after the untyped RowChanging event has already
        ''' fired.
        ''' </summary>
        Public Event C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChanging As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEventHandler

        Public Event C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowDeleted As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEventHandler

        Public Event C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowDeleting As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEventHandler

        ''' <summary>
        ''' Adds a row obtained from NewC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow. Adding a row that
        ''' already belongs to a table throws, and so does a duplicate four-part key while
        ''' constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow(ByVal row As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are placed by position into ItemArray, so the argument order must match the
        ''' column order of InitClass. Every amount arrives as a non-null Decimal, so this overload
        ''' never leaves an amount DBNull. For example, calling it with 1, 2, 3, "X" and twenty
        ''' zeros creates a row that FindBy... returns for 1, 2, 3, "X".
        ''' </summary>
        Public Overloads Function AddC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow(ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal ZeiritsuKbn As String, ByVal KarikataNenIkkatsuKaribaraiZeikomiKessanNashi As Decimal, ByVal KashikataNenIkkatsuKaribaraiZeikomiKessanNashi As Decimal, ByVal KarikataNenIkkatsuKaribaraiZeikomi As Decimal, ByVal KashikataNenIkkatsuKaribaraiZeikomi As Decimal, ByVal KarikataNenIkkatsuKariukeZeikomiKessanNashi As Decimal, ByVal KashikataNenIkkatsuKariukeZeikomiKessanNashi As Decimal, ByVal KarikataNenIkkatsuKariukeZeikomi As Decimal, ByVal KashikataNenIkkatsuKariukeZeikomi As Decimal, ByVal KarikataNenIkkatsuKaribaraiShohizeiKessanNashi As Decimal, ByVal KashikataNenIkkatsuKaribaraiShohizeiKessanNashi As Decimal, ByVal KarikataNenIkkatsuKaribaraiShohizei As Decimal, ByVal KashikataNenIkkatsuKaribaraiShohizei As Decimal, ByVal KarikataNenIkkatsuKariukeShohizeiKessanNashi As Decimal, ByVal KashikataNenIkkatsuKariukeShohizeiKessanNashi As Decimal, ByVal KarikataNenIkkatsuKariukeShohizei As Decimal, ByVal KashikataNenIkkatsuKariukeShohizei As Decimal) As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
            Dim rowC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow = CType(Me.NewRow, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
            rowC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow.ItemArray = New Object() {BumonNaibuID, KamokuNaibuID, HojoNaibuID, ZeiritsuKbn, KarikataNenIkkatsuKaribaraiZeikomiKessanNashi, KashikataNenIkkatsuKaribaraiZeikomiKessanNashi, KarikataNenIkkatsuKaribaraiZeikomi, KashikataNenIkkatsuKaribaraiZeikomi, KarikataNenIkkatsuKariukeZeikomiKessanNashi, KashikataNenIkkatsuKariukeZeikomiKessanNashi, KarikataNenIkkatsuKariukeZeikomi, KashikataNenIkkatsuKariukeZeikomi, KarikataNenIkkatsuKaribaraiShohizeiKessanNashi, KashikataNenIkkatsuKaribaraiShohizeiKessanNashi, KarikataNenIkkatsuKaribaraiShohizei, KashikataNenIkkatsuKaribaraiShohizei, KarikataNenIkkatsuKariukeShohizeiKessanNashi, KashikataNenIkkatsuKariukeShohizeiKessanNashi, KarikataNenIkkatsuKariukeShohizei, KashikataNenIkkatsuKariukeShohizei}
            ' Adding validates the key. A second call with the same first four arguments throws
            ' ConstraintException and leaves the table unchanged, although the new row object was
            ' already filled.
            Me.Rows.Add(rowC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
            Return rowC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
        End Function

        ''' <summary>
        ''' Rows.Find depends on the primary key set in InitClass. Values must be given in key
        ''' column order, and Find returns Nothing when no row matches. Because the dataset compares
        ''' case-insensitively, "x" finds a row stored with "X".
        ''' </summary>
        Public Function FindByBumonNaibuIDKamokuNaibuIDHojoNaibuIDZeiritsuKbn(ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal HojoNaibuID As Integer, ByVal ZeiritsuKbn As String) As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, KamokuNaibuID, HojoNaibuID, ZeiritsuKbn}), C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
        End Function

        ''' <summary>
        ''' Enumerates Rows directly, so every item is a typed row, and For Each can use a typed
        ''' loop variable without casts.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Base Clone copies the schema into a table made by CreateInstance, but the clone's column
        ''' fields do not yet point at the columns it actually holds. InitVars re-binds each of them
        ''' by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable = CType(MyBase.Clone, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Ensures that cloning or copying at table or dataset level produces this typed class
        ''' rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by its fixed name. A column that was removed or renamed comes back
        ''' as Nothing, and every row accessor using that field then fails when called.
        ''' </summary>
        Friend Sub InitVars()
            columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            columnKarikataNenIkkatsuKaribaraiZeikomiKessanNashi = MyBase.Columns("KarikataNenIkkatsuKaribaraiZeikomiKessanNashi")
            columnKashikataNenIkkatsuKaribaraiZeikomiKessanNashi = MyBase.Columns("KashikataNenIkkatsuKaribaraiZeikomiKessanNashi")
            columnKarikataNenIkkatsuKaribaraiZeikomi = MyBase.Columns("KarikataNenIkkatsuKaribaraiZeikomi")
            columnKashikataNenIkkatsuKaribaraiZeikomi = MyBase.Columns("KashikataNenIkkatsuKaribaraiZeikomi")
            columnKarikataNenIkkatsuKariukeZeikomiKessanNashi = MyBase.Columns("KarikataNenIkkatsuKariukeZeikomiKessanNashi")
            columnKashikataNenIkkatsuKariukeZeikomiKessanNashi = MyBase.Columns("KashikataNenIkkatsuKariukeZeikomiKessanNashi")
            columnKarikataNenIkkatsuKariukeZeikomi = MyBase.Columns("KarikataNenIkkatsuKariukeZeikomi")
            columnKashikataNenIkkatsuKariukeZeikomi = MyBase.Columns("KashikataNenIkkatsuKariukeZeikomi")
            columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi = MyBase.Columns("KarikataNenIkkatsuKaribaraiShohizeiKessanNashi")
            columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi = MyBase.Columns("KashikataNenIkkatsuKaribaraiShohizeiKessanNashi")
            columnKarikataNenIkkatsuKaribaraiShohizei = MyBase.Columns("KarikataNenIkkatsuKaribaraiShohizei")
            columnKashikataNenIkkatsuKaribaraiShohizei = MyBase.Columns("KashikataNenIkkatsuKaribaraiShohizei")
            columnKarikataNenIkkatsuKariukeShohizeiKessanNashi = MyBase.Columns("KarikataNenIkkatsuKariukeShohizeiKessanNashi")
            columnKashikataNenIkkatsuKariukeShohizeiKessanNashi = MyBase.Columns("KashikataNenIkkatsuKariukeShohizeiKessanNashi")
            columnKarikataNenIkkatsuKariukeShohizei = MyBase.Columns("KarikataNenIkkatsuKariukeShohizei")
            columnKashikataNenIkkatsuKariukeShohizei = MyBase.Columns("KashikataNenIkkatsuKariukeShohizei")
        End Sub

        Private Sub InitClass()
            ' Column order here defines the ItemArray positions used by the AddC_... overload: the
            ' four key columns first, then the twenty amounts in field order.
            columnBumonNaibuID = New DataColumn("BumonNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnBumonNaibuID)
            columnKamokuNaibuID = New DataColumn("KamokuNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKamokuNaibuID)
            columnHojoNaibuID = New DataColumn("HojoNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnHojoNaibuID)
            columnZeiritsuKbn = New DataColumn("ZeiritsuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnZeiritsuKbn)
            ' The amount columns have no default value and allow DBNull, so a row from NewRow
            ' starts with DBNull in every amount until one is set.
            columnKarikataNenIkkatsuKaribaraiZeikomiKessanNashi = New DataColumn("KarikataNenIkkatsuKaribaraiZeikomiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKaribaraiZeikomiKessanNashi)
            columnKashikataNenIkkatsuKaribaraiZeikomiKessanNashi = New DataColumn("KashikataNenIkkatsuKaribaraiZeikomiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKaribaraiZeikomiKessanNashi)
            columnKarikataNenIkkatsuKaribaraiZeikomi = New DataColumn("KarikataNenIkkatsuKaribaraiZeikomi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKaribaraiZeikomi)
            columnKashikataNenIkkatsuKaribaraiZeikomi = New DataColumn("KashikataNenIkkatsuKaribaraiZeikomi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKaribaraiZeikomi)
            columnKarikataNenIkkatsuKariukeZeikomiKessanNashi = New DataColumn("KarikataNenIkkatsuKariukeZeikomiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKariukeZeikomiKessanNashi)
            columnKashikataNenIkkatsuKariukeZeikomiKessanNashi = New DataColumn("KashikataNenIkkatsuKariukeZeikomiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKariukeZeikomiKessanNashi)
            columnKarikataNenIkkatsuKariukeZeikomi = New DataColumn("KarikataNenIkkatsuKariukeZeikomi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKariukeZeikomi)
            columnKashikataNenIkkatsuKariukeZeikomi = New DataColumn("KashikataNenIkkatsuKariukeZeikomi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKariukeZeikomi)
            columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi = New DataColumn("KarikataNenIkkatsuKaribaraiShohizeiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKaribaraiShohizeiKessanNashi)
            columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi = New DataColumn("KashikataNenIkkatsuKaribaraiShohizeiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKaribaraiShohizeiKessanNashi)
            columnKarikataNenIkkatsuKaribaraiShohizei = New DataColumn("KarikataNenIkkatsuKaribaraiShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKaribaraiShohizei)
            columnKashikataNenIkkatsuKaribaraiShohizei = New DataColumn("KashikataNenIkkatsuKaribaraiShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKaribaraiShohizei)
            columnKarikataNenIkkatsuKariukeShohizeiKessanNashi = New DataColumn("KarikataNenIkkatsuKariukeShohizeiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKariukeShohizeiKessanNashi)
            columnKashikataNenIkkatsuKariukeShohizeiKessanNashi = New DataColumn("KashikataNenIkkatsuKariukeShohizeiKessanNashi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKariukeShohizeiKessanNashi)
            columnKarikataNenIkkatsuKariukeShohizei = New DataColumn("KarikataNenIkkatsuKariukeShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKarikataNenIkkatsuKariukeShohizei)
            columnKashikataNenIkkatsuKariukeShohizei = New DataColumn("KashikataNenIkkatsuKariukeShohizei", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(columnKashikataNenIkkatsuKariukeShohizei)
            ' The final True makes this unique constraint the table's primary key over the four
            ' key columns. This enables Rows.Find and rejects duplicate keys while constraints are
            ' enforced.
            Me.Constraints.Add(New UniqueConstraint("CZaiBumonHojoNenIkkatsuDataKey1", New DataColumn() {columnBumonNaibuID, columnKamokuNaibuID, columnHojoNaibuID, columnZeiritsuKbn}, True))
            ' The four key columns reject DBNull, so a new row needs all four key values before it
            ' can be added.
            columnBumonNaibuID.AllowDBNull = False
            columnKamokuNaibuID.AllowDBNull = False
            columnHojoNaibuID.AllowDBNull = False
            columnZeiritsuKbn.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with every column DBNull. Set the four keys before passing
        ''' it to AddC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow.
        ''' </summary>
        Public Function NewC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow() As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
            Return CType(Me.NewRow, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and by loading code for every row created. Returning the typed row here
        ''' is what makes the casts in Item, Find, AddC_... and the event overrides valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when building arrays of
        ''' rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers hear of the change before
        ''' typed ones. The test on the hidden event field skips building the argument object when
        ''' nobody has subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not Me.C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangedEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChanged(Me, New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a change is committed. An exception thrown by a typed handler propagates to
        ''' the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not Me.C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChanging(Me, New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same layout for deletion. The action in the arguments tells handlers which operation
        ''' produced the event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not Me.C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowDeleted(Me, New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not Me.C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowDeleting(Me, New C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEvent(CType(e.Row, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright. Unlike DataRow.Delete, nothing stays
        ''' behind in a Deleted state for change tracking. Passing a row that is not in this table
        ''' throws.
        ''' </summary>
        Public Sub RemoveC_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow(ByVal row As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor. Every accessor in this class reads column names through it.
        ''' </summary>
        Private tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable

        ''' <summary>
        ''' Rows come only from the table's NewRowFromBuilder, so Me.Table is always the typed table
        ''' and this cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu = CType(Me.Table, C_ZaiBumonHojoZeiritsubetsuNenIkkatsuDataTable)
        End Sub

        ''' <summary>
        ''' N-prefixed properties expose the raw stored value, which may be DBNull, and accept any
        ''' object the column can convert. For key columns, DBNull is rejected while the row is in
        ''' the table or when a detached row is added.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                ' Reads by the ColumnName of the cached DataColumn, so renaming the column object
                ' keeps this accessor pointed at it.
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The typed key getter passes the raw value through NullReplace.NInt before converting.
        ''' Unlike the Decimal getters it has no Try block, so any conversion failure surfaces
        ''' unchanged.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.BumonNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' Changing a key column on a row already in the table re-checks the primary key.
                ' Setting it to another row's key throws and keeps the old value.
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KamokuNaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KamokuNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.HojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.HojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property HojoNaibuID() As Integer
            Get
                Return CType(NullReplace.NInt(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.HojoNaibuIDColumn.ColumnName)), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.HojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.ZeiritsuKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.ZeiritsuKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The String key getter goes through NullReplace.NStr, and its result is then cast to
        ''' String.
        ''' </summary>
        Public Property ZeiritsuKbn() As String
            Get
                Return CType(NullReplace.NStr(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.ZeiritsuKbnColumn.ColumnName)), String)
            End Get
            Set(ByVal Value As String)
                ' Case-insensitive comparison applies to this value, so a change from "a" to "A"
                ' still collides with nothing new, while a change to another row's key in
                ' different case collides.
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.ZeiritsuKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns DBNull when SetKarikataNenIkkatsuKaribaraiZeikomiKessanNashiNull was called or
        ''' the row came from NewRow and was never given this amount.
        ''' </summary>
        Public Property NKarikataNenIkkatsuKaribaraiZeikomiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Decimal getters catch only InvalidCastException raised by the helper call or the
        ''' cast. They rethrow it as StrongTypingException with the original as inner exception and
        ''' the stored message text. Any other exception type passes through untouched.
        ''' </summary>
        Public Property KarikataNenIkkatsuKaribaraiZeikomiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal cannot carry DBNull, so this setter always stores a value. Use the
                ' Set...Null method or the N-property to clear the amount.
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the preceding pair for the Kashikata twin. Writing one of the twins
        ''' never touches the other.
        ''' </summary>
        Public Property NKashikataNenIkkatsuKaribaraiZeikomiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKaribaraiZeikomiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Without the KessanNashi suffix this is a separate column with its own value. Reading or
        ''' writing it has no effect on the suffixed column above.
        ''' </summary>
        Public Property NKarikataNenIkkatsuKaribaraiZeikomi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataNenIkkatsuKaribaraiZeikomi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKaribaraiZeikomi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Each write to a row already in the table raises the table's RowChanging and RowChanged
        ''' events, and through them the typed events.
        ''' </summary>
        Public Property KashikataNenIkkatsuKaribaraiZeikomi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataNenIkkatsuKariukeZeikomiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Kariuke columns repeat the layout of the Karibarai group, again as Karikata and
        ''' Kashikata twins with and without KessanNashi.
        ''' </summary>
        Public Property KarikataNenIkkatsuKariukeZeikomiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKariukeZeikomiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKariukeZeikomiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataNenIkkatsuKariukeZeikomi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataNenIkkatsuKariukeZeikomi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKariukeZeikomi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKariukeZeikomi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Shohizei group repeats the Zeikomi layout column for column, and each of its getters
        ''' wraps cast failures the same way.
        ''' </summary>
        Public Property NKarikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKaribaraiShohizeiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataNenIkkatsuKaribaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull amount and a stored zero are distinct here: the N-property returns DBNull for
        ''' the first and 0 for the second. Check Is...Null when the difference matters.
        ''' </summary>
        Public Property KarikataNenIkkatsuKaribaraiShohizei() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKaribaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKaribaraiShohizei() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataNenIkkatsuKariukeShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Last pair of amount groups. Their order in the column list matches the order of the
        ''' final arguments of the AddC_... overload.
        ''' </summary>
        Public Property KarikataNenIkkatsuKariukeShohizeiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKariukeShohizeiKessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKariukeShohizeiKessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKarikataNenIkkatsuKariukeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KarikataNenIkkatsuKariukeShohizei() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashikataNenIkkatsuKariukeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KashikataNenIkkatsuKariukeShohizei() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Uses DataRow.IsNull on the column name and is true only for DBNull. A stored 0 reads as
        ''' not null, so after the AddC_... overload every Is...Null method returns False.
        ''' </summary>
        Public Function IsKarikataNenIkkatsuKaribaraiZeikomiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Once set, the N-property returns it and the Is...Null
        ''' method returns True until a new Decimal is stored.
        ''' </summary>
        Public Sub SetKarikataNenIkkatsuKaribaraiZeikomiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKaribaraiZeikomiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKaribaraiZeikomiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataNenIkkatsuKaribaraiZeikomiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKaribaraiZeikomiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKaribaraiZeikomiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKaribaraiZeikomiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiZeikomiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null checks and null setters exist only for the amount columns. Key columns have none,
        ''' because the key columns reject DBNull.
        ''' </summary>
        Public Function IsKarikataNenIkkatsuKariukeZeikomiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKariukeZeikomiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKariukeZeikomiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKariukeZeikomiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataNenIkkatsuKariukeZeikomiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKariukeZeikomiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeZeikomiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKariukeZeikomiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKariukeZeikomiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeZeikomiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataNenIkkatsuKaribaraiShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKaribaraiShohizeiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKaribaraiShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKaribaraiShohizeiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataNenIkkatsuKaribaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKaribaraiShohizeiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKaribaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKaribaraiShohizeiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKaribaraiShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing an amount on a row already in the table counts as a change, so it raises
        ''' RowChanging and RowChanged and marks the row Modified.
        ''' </summary>
        Public Function IsKarikataNenIkkatsuKariukeShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKariukeShohizeiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataNenIkkatsuKariukeShohizeiKessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKariukeShohizeiKessanNashiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiKessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKarikataNenIkkatsuKariukeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
        End Function

        Public Sub SetKarikataNenIkkatsuKariukeShohizeiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KarikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Last null check, on the final amount column in InitClass order.
        ''' </summary>
        Public Function IsKashikataNenIkkatsuKariukeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName)
        End Function

        Public Sub SetKashikataNenIkkatsuKariukeShohizeiNull()
            Me(Me.tableC_ZaiBumonHojoZeiritsubetsuNenIkkatsu.KashikataNenIkkatsuKariukeShohizeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The row and action are captured at construction and exposed read-only, so handlers
        ''' cannot alter what the event reports.
        ''' </summary>
        Private eventRow As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Built by the table's OnRow... overrides from the untyped arguments: the row is cast to
        ''' the typed class and the action copied unchanged.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiBumonHojoZeiritsubetsuNenIkkatsuRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Same DataRowAction the base event reported, for example Add after an insert or Change
        ''' after a column value was modified.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
