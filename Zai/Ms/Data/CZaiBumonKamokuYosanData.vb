' Defines a typed DataSet with one table, C_ZaiBumonKamokuYosan, holding 23 columns: two Int32 IDs
' that form a composite primary key, codes, a display name, three Kbn columns, ShukeisakiNaibuID,
' NenYosanGaku and twelve Decimal YosanGaku columns. Three layers of references are kept. The
' DataSet caches its table, the table caches its DataColumn objects, and each row caches its table
' and reaches every cell by the cached column's name. InitClass fills these caches when an
' instance is built from code. InitVars fills them again after schema arrives through binary or
' XML deserialization, through Clone, or after a table or relation is removed. The table re-raises
' DataTable row notifications as typed events that carry the typed row.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiBumonKamokuYosanData
	Inherits System.Data.DataSet
	
	''' <summary>
	''' InitClass uses this as the DataSetName of a freshly built instance. Both deserialization
	''' paths overwrite DataSetName with the incoming value, so a loaded instance can carry a
	''' different name.
	''' </summary>
	Public Const TypeDataSetId As String = "CZaiBumonKamokuYosanData"
	
	''' <summary>
	''' Cached reference to the single typed table, filled by InitClass or re-read by name in
	''' InitVars. It is Nothing whenever Tables holds no table named C_ZaiBumonKamokuYosan, for
	''' example after that table is removed or when incoming XML lacked it. The public table
	''' property then returns Nothing.
	''' </summary>
	Private tableC_ZaiBumonKamokuYosan As C_ZaiBumonKamokuYosanDataTable
	
    ''' <summary>
    ''' Builds the schema in code, then subscribes to the Tables and Relations collections so that a
    ''' later removal re-binds the cached table field through SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One delegate instance serves both collections, and SchemaChanged does not look at which
        ' collection raised the event.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Binary deserialization constructor. If the stream carries an XmlSchema entry, the schema is
    ''' rebuilt from that text rather than from code, and the named table is wrapped in the typed
    ''' table class; otherwise InitClass builds it. Either way GetSerializationData then loads row
    ''' data into the tables already in place, so schema setup has to come first.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws if no entry named XmlSchema exists, so the Nothing
        ' test below only covers an entry whose stored value is Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New DataSet
            ' Only schema is read here, so the temporary DataSet holds untyped tables and no rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If ds.Tables("C_ZaiBumonKamokuYosan") IsNot Nothing Then
                ' The typed wrapper copies table-level settings but no columns, so it joins Tables
                ' empty. Its columns, key and constraints arrive only through the Merge below, and
                ' any other table in the schema is added by that Merge as a plain DataTable.
                Me.Tables.Add(New C_ZaiBumonKamokuYosanDataTable(ds.Tables("C_ZaiBumonKamokuYosan")))
            End If
            ' DataSet-level settings come from the stream rather than from InitClass. A loaded
            ' instance therefore keeps the sender's name, prefix, namespace, locale, case
            ' sensitivity and constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the incoming columns and constraints go into the
            ' typed wrapper already in Tables. MissingSchemaAction.Add is what allows those
            ' columns and constraints to be created in it.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the cached table and its column fields now that the merged columns exist;
            ' without this the row accessors would have no column names to use.
            InitVars()
        Else
            ' With no schema text, the schema is built from code exactly as in the parameterless
            ' constructor.
            InitClass()
        End If
        ' Loads the serialized rows into the tables prepared above.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only after loading, so the Tables changes made during setup
        ' never reach SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than a fresh lookup in Tables, so it is only as current as
    ''' the last InitClass or InitVars call.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiBumonKamokuYosan() As C_ZaiBumonKamokuYosanDataTable
        Get
            Return Me.tableC_ZaiBumonKamokuYosan
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema, but no rows, into a new instance of this type. InitVars
    ''' then re-reads the cached field by name so that it points at the table now in the clone's own
    ''' Tables collection, not at one created before the schema copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiBumonKamokuYosanData = CType(MyBase.Clone, CZaiBumonKamokuYosanData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps design-time code serialization from persisting the Tables collection;
    ''' the class rebuilds its table itself in InitClass.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

	''' <summary>
	''' As with Tables, relations are left out of design-time persistence.
	''' </summary>
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function
	
    ''' <summary>
    ''' Entry point for XML deserialization. Unlike the binary constructor, the incoming XML
    ''' supplies rows as well as schema, and everything already in this instance is discarded first.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset empties Tables, so the cached field refers to a table no longer in this DataSet
        ' until InitVars runs at the end.
        Me.Reset()
        Dim ds As New System.Data.DataSet
        ' ReadXml uses an inline schema when one is present and otherwise infers one. If the
        ' result has no C_ZaiBumonKamokuYosan table, no typed table is added and the cached field
        ' ends as Nothing.
        ds.ReadXml(reader)
        If ds.Tables("C_ZaiBumonKamokuYosan") IsNot Nothing Then
            ' As in the binary constructor, the wrapper starts with no columns and receives them,
            ' together with the rows, from the Merge below.
            Me.Tables.Add(New C_ZaiBumonKamokuYosanDataTable(ds.Tables("C_ZaiBumonKamokuYosan")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Re-binds the cached table and its column fields after the merge has created them.
        InitVars()
    End Sub

    ''' <summary>
    ''' Produces the current schema as an XmlSchema by writing it to an in-memory stream and parsing
    ''' it back. The result reflects whatever schema is present now, including one merged in from a
    ''' stream.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' WriteXmlSchema leaves the stream positioned at its end. Without rewinding,
        ' XmlSchema.Read would start at the end and find no document.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-binds the cached table by name and, if one is found, has the table re-bind its column
    ''' fields. It runs after Clone, after both deserialization paths and on collection removals
    ''' through SchemaChanged. Any code that replaces the contents of Tables must call it too, or
    ''' the typed accessors keep stale references.
    ''' </summary>
    Friend Sub InitVars()
        ' The name lookup returns Nothing when no table of that name exists, and CType then leaves
        ' the field Nothing without throwing. A plain DataTable under this name would make the
        ' cast throw InvalidCastException.
        Me.tableC_ZaiBumonKamokuYosan = CType(Me.Tables("C_ZaiBumonKamokuYosan"), C_ZaiBumonKamokuYosanDataTable)
        If (Not Me.tableC_ZaiBumonKamokuYosan Is Nothing) Then
            Me.tableC_ZaiBumonKamokuYosan.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the schema from code for a new instance. The settings fix behaviour regardless of the
    ''' machine. With CaseSensitive False, a Select filter such as BumonCode = 'a01' also matches a
    ''' row holding A01. With EnforceConstraints True, the table's key and non-null rules are
    ''' checked on each Add.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed en-US culture keeps comparisons and sorting the same on every machine, whatever
        ' the current culture is.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        ' The table's constructor supplies the name C_ZaiBumonKamokuYosan, the same string that
        ' InitVars and the deserialization paths look up.
        Me.tableC_ZaiBumonKamokuYosan = New C_ZaiBumonKamokuYosanDataTable
        Me.Tables.Add(Me.tableC_ZaiBumonKamokuYosan)
    End Sub

    ''' <summary>
    ''' False keeps designers from persisting the typed table property, consistent with
    ''' ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiBumonKamokuYosan() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals matter, because an added table or relation leaves the cached field valid.
    ''' Example: after Tables.Remove of the typed table, InitVars finds no table of that name and
    ''' the C_ZaiBumonKamokuYosan property returns Nothing. Removing a relation also runs InitVars,
    ''' which simply re-binds the same table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

	''' <summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class C_ZaiBumonKamokuYosanDataTable
		Inherits System.Data.DataTable
		Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Cached columns, one per table column; InitClass creates them and InitVars re-reads them
        ''' by name. The row class reaches each cell through their ColumnName. A field left Nothing,
        ''' as when a merged schema lacks that column, makes the matching row accessor throw
        ''' NullReferenceException.
        ''' </summary>
        Private columnBumonNaibuID As System.Data.DataColumn
        Private columnBumonCode As System.Data.DataColumn
        Private columnKamokuNaibuID As System.Data.DataColumn
        Private columnKamokuCode As System.Data.DataColumn
        Private columnKamokuCodeChar As System.Data.DataColumn
        Private columnHyojiName As System.Data.DataColumn
        Private columnTotalHyoKbn As System.Data.DataColumn
        Private columnTotalLevelKbn As System.Data.DataColumn
        Private columnTotalSeifuKbn As System.Data.DataColumn
        Private columnShukeisakiNaibuID As System.Data.DataColumn
        Private columnNenYosanGaku As System.Data.DataColumn
        Private columnYosanGaku1 As System.Data.DataColumn
        Private columnYosanGaku2 As System.Data.DataColumn
        Private columnYosanGaku3 As System.Data.DataColumn
        Private columnYosanGaku4 As System.Data.DataColumn
        Private columnYosanGaku5 As System.Data.DataColumn
        Private columnYosanGaku6 As System.Data.DataColumn
        Private columnYosanGaku7 As System.Data.DataColumn
        Private columnYosanGaku8 As System.Data.DataColumn
        Private columnYosanGaku9 As System.Data.DataColumn
        Private columnYosanGaku10 As System.Data.DataColumn
        Private columnYosanGaku11 As System.Data.DataColumn
        Private columnYosanGaku12 As System.Data.DataColumn

		''' <summary>
		''' Creates the table named C_ZaiBumonKamokuYosan with its full column set and primary key.
		''' The DataSet's InitClass and CreateInstance both use it.
		''' </summary>
		Friend Sub New()
			MyBase.New("C_ZaiBumonKamokuYosan")
			Me.InitClass
		End Sub
		
		''' <summary>
		''' Wraps the name and table-level settings of an existing table without copying its columns
		''' or rows; callers fill in the columns afterwards through Merge. The source table must
		''' belong to a DataSet, since its settings are compared with that DataSet's, and both
		''' callers pass a table taken from a DataSet's Tables.
		''' </summary>
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New(table.TableName)
            ' A setting equal to the source DataSet's is left unset, so the wrapper inherits it
            ' from the DataSet it joins. Example: if the source table and its DataSet are both
            ' case-insensitive, CaseSensitive is not assigned and the wrapper follows the value
            ' copied onto this DataSet.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their string names, so two CultureInfo objects with the
            ' same name count as equal here.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied whether or not they match
            ' the DataSet's.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted but not yet accepted. It can
        ''' therefore exceed the number of rows whose values can be read.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend column accessors give the row class its column names. Each returns the cached
        ''' field, so it is Nothing if InitVars found no column of that name.
        ''' </summary>
        Friend ReadOnly Property BumonNaibuIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnBumonNaibuID
            End Get
        End Property

        Friend ReadOnly Property BumonCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnBumonCode
            End Get
        End Property

        ''' <summary>
        ''' KamokuNaibuID is the second column of the primary key, after BumonNaibuID.
        ''' </summary>
        Friend ReadOnly Property KamokuNaibuIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeCharColumn() As System.Data.DataColumn
            Get
                Return Me.columnKamokuCodeChar
            End Get
        End Property

        Friend ReadOnly Property HyojiNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnHyojiName
            End Get
        End Property

        Friend ReadOnly Property TotalHyoKbnColumn() As System.Data.DataColumn
            Get
                Return Me.columnTotalHyoKbn
            End Get
        End Property

        Friend ReadOnly Property TotalLevelKbnColumn() As System.Data.DataColumn
            Get
                Return Me.columnTotalLevelKbn
            End Get
        End Property

        Friend ReadOnly Property TotalSeifuKbnColumn() As System.Data.DataColumn
            Get
                Return Me.columnTotalSeifuKbn
            End Get
        End Property

        Friend ReadOnly Property ShukeisakiNaibuIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnShukeisakiNaibuID
            End Get
        End Property

        ''' <summary>
        ''' NenYosanGaku and the twelve YosanGaku columns are Decimal, so amounts are stored in
        ''' Decimal rather than floating point.
        ''' </summary>
        Friend ReadOnly Property NenYosanGakuColumn() As System.Data.DataColumn
            Get
                Return Me.columnNenYosanGaku
            End Get
        End Property

        Friend ReadOnly Property YosanGaku1Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku1
            End Get
        End Property

        Friend ReadOnly Property YosanGaku2Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku2
            End Get
        End Property

        Friend ReadOnly Property YosanGaku3Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku3
            End Get
        End Property

        Friend ReadOnly Property YosanGaku4Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku4
            End Get
        End Property

        Friend ReadOnly Property YosanGaku5Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku5
            End Get
        End Property

        Friend ReadOnly Property YosanGaku6Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku6
            End Get
        End Property

        Friend ReadOnly Property YosanGaku7Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku7
            End Get
        End Property

        Friend ReadOnly Property YosanGaku8Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku8
            End Get
        End Property

        Friend ReadOnly Property YosanGaku9Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku9
            End Get
        End Property

        Friend ReadOnly Property YosanGaku10Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku10
            End Get
        End Property

        Friend ReadOnly Property YosanGaku11Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku11
            End Get
        End Property

        Friend ReadOnly Property YosanGaku12Column() As System.Data.DataColumn
            Get
                Return Me.columnYosanGaku12
            End Get
        End Property

        ''' <summary>
        ''' Positional access into Rows; an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes the rows this
        ''' table creates typed.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonKamokuYosanRow
            Get
                Return CType(Me.Rows(index), C_ZaiBumonKamokuYosanRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of DataTable.RowChanged and RowChanging. They are raised from the
        ''' OnRowChanged and OnRowChanging overrides, after the untyped events.
        ''' </summary>
        Public Event C_ZaiBumonKamokuYosanRowChanged As C_ZaiBumonKamokuYosanRowChangeEventHandler
		
        Public Event C_ZaiBumonKamokuYosanRowChanging As C_ZaiBumonKamokuYosanRowChangeEventHandler

        ''' <summary>
        ''' Typed counterparts of RowDeleted and RowDeleting, raised the same way from their
        ''' overrides.
        ''' </summary>
        Public Event C_ZaiBumonKamokuYosanRowDeleted As C_ZaiBumonKamokuYosanRowChangeEventHandler
		
        Public Event C_ZaiBumonKamokuYosanRowDeleting As C_ZaiBumonKamokuYosanRowChangeEventHandler

		''' <summary>
		''' Adds a row made by NewC_ZaiBumonKamokuYosanRow. A DBNull key throws
		''' NoNullAllowedException and a key pair already present throws ConstraintException; in
		''' either case the row stays detached. A row created by a different table throws
		''' ArgumentException.
		''' </summary>
		Public Overloads Sub AddC_ZaiBumonKamokuYosanRow(ByVal row As C_ZaiBumonKamokuYosanRow)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Creates, fills and adds a row in one call and returns it. Every parameter is a typed
		''' value, so no cell can be left DBNull this way. To leave a non-key cell empty, build the
		''' row with NewC_ZaiBumonKamokuYosanRow and call its Set...Null methods.
		''' </summary>
		Public Overloads Function AddC_ZaiBumonKamokuYosanRow( _
					ByVal BumonNaibuID As Integer,  _
					ByVal BumonCode As String,  _
					ByVal KamokuNaibuID As Integer,  _
					ByVal KamokuCode As Integer,  _
					ByVal KamokuCodeChar As String,  _
					ByVal HyojiName As String,  _
					ByVal TotalHyoKbn As String,  _
					ByVal TotalLevelKbn As Integer,  _
					ByVal TotalSeifuKbn As String,  _
					ByVal ShukeisakiNaibuID As Integer,  _
					ByVal NenYosanGaku As Decimal,  _
					ByVal YosanGaku1 As Decimal,  _
                    ByVal YosanGaku2 As Decimal, _
                    ByVal YosanGaku3 As Decimal, _
                    ByVal YosanGaku4 As Decimal, _
                    ByVal YosanGaku5 As Decimal, _
                    ByVal YosanGaku6 As Decimal, _
                    ByVal YosanGaku7 As Decimal, _
                    ByVal YosanGaku8 As Decimal, _
                    ByVal YosanGaku9 As Decimal, _
                    ByVal YosanGaku10 As Decimal, _
                    ByVal YosanGaku11 As Decimal, _
                    ByVal YosanGaku12 As Decimal _
                    ) As C_ZaiBumonKamokuYosanRow
            ' NewRow returns a detached typed row whose cells hold the column defaults, which is
            ' DBNull for every column here.
            Dim rowC_ZaiBumonKamokuYosanRow As C_ZaiBumonKamokuYosanRow = CType(Me.NewRow, C_ZaiBumonKamokuYosanRow)
            With rowC_ZaiBumonKamokuYosanRow
                ' ItemArray assigns by position, so the array order must match the column order
                ' created in InitClass: BumonNaibuID at 0, KamokuNaibuID at 2, NenYosanGaku at 10,
                ' and YosanGaku1 to YosanGaku12 at 11 to 22. A table whose columns came from a
                ' merged schema in another order receives the values in that other order.
                .ItemArray = New Object() _
				            {BumonNaibuID, _
                    BumonCode, _
                    KamokuNaibuID, _
                    KamokuCode, _
                    KamokuCodeChar, _
                    HyojiName, _
                    TotalHyoKbn, _
                    TotalLevelKbn, _
                    TotalSeifuKbn, _
                    ShukeisakiNaibuID, _
                    NenYosanGaku, _
                    YosanGaku1, _
                    YosanGaku2, _
                    YosanGaku3, _
                    YosanGaku4, _
                    YosanGaku5, _
                    YosanGaku6, _
                    YosanGaku7, _
                    YosanGaku8, _
                    YosanGaku9, _
                    YosanGaku10, _
                    YosanGaku11, _
                    YosanGaku12}
            End With
            ' Constraints are checked here. Example: once a row with BumonNaibuID 1 and
            ' KamokuNaibuID 10 is in the table, a second call with the same pair throws
            ' ConstraintException and adds nothing, while a call with 1 and 11 succeeds.
            Me.Rows.Add(rowC_ZaiBumonKamokuYosanRow)
            Return rowC_ZaiBumonKamokuYosanRow
        End Function

        ''' <summary>
        ''' Looks up by the primary key set in InitClass, with values in key column order. Find(3,
        ''' 7) returns the row with BumonNaibuID 3 and KamokuNaibuID 7, or Nothing if there is none.
        ''' Rows.Find throws MissingPrimaryKeyException on a table with no primary key, which
        ''' happens when the schema came from a stream without one.
        ''' </summary>
        Public Function FindByBumonNaibuIDKamokuNaibuID(ByVal BumonNaibuID As Integer, ByVal KamokuNaibuID As Integer) As C_ZaiBumonKamokuYosanRow
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, KamokuNaibuID}), C_ZaiBumonKamokuYosanRow)
        End Function

		''' <summary>
		''' Lets For Each run over the table directly. It yields the same rows as Rows, including
		''' rows marked Deleted, whose current values cannot be read.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone copies the schema, but no rows, into an instance made by CreateInstance,
        ''' so the clone is typed. InitVars then re-reads its column fields by name so they refer to
        ''' the columns in the clone's own Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiBumonKamokuYosanDataTable = CType(MyBase.Clone, C_ZaiBumonKamokuYosanDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new table of this kind, as in Clone; returning
        ''' the typed class keeps such copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New C_ZaiBumonKamokuYosanDataTable
        End Function

        ''' <summary>
        ''' Re-reads each column field by name. A name missing from Columns leaves its field
        ''' Nothing, and no error appears until a row accessor uses that field.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnKamokuNaibuID = MyBase.Columns("KamokuNaibuID")
            Me.columnKamokuCode = MyBase.Columns("KamokuCode")
            Me.columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnTotalHyoKbn = MyBase.Columns("TotalHyoKbn")
            Me.columnTotalLevelKbn = MyBase.Columns("TotalLevelKbn")
            Me.columnTotalSeifuKbn = MyBase.Columns("TotalSeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            Me.columnNenYosanGaku = MyBase.Columns("NenYosanGaku")
            Me.columnYosanGaku1 = MyBase.Columns("YosanGaku1")
            Me.columnYosanGaku2 = MyBase.Columns("YosanGaku2")
            Me.columnYosanGaku3 = MyBase.Columns("YosanGaku3")
            Me.columnYosanGaku4 = MyBase.Columns("YosanGaku4")
            Me.columnYosanGaku5 = MyBase.Columns("YosanGaku5")
            Me.columnYosanGaku6 = MyBase.Columns("YosanGaku6")
            Me.columnYosanGaku7 = MyBase.Columns("YosanGaku7")
            Me.columnYosanGaku8 = MyBase.Columns("YosanGaku8")
            Me.columnYosanGaku9 = MyBase.Columns("YosanGaku9")
            Me.columnYosanGaku10 = MyBase.Columns("YosanGaku10")
            Me.columnYosanGaku11 = MyBase.Columns("YosanGaku11")
            Me.columnYosanGaku12 = MyBase.Columns("YosanGaku12")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order that sets each one's ordinal, which
        ''' AddC_ZaiBumonKamokuYosanRow relies on. No column has an expression, and each maps to an
        ''' XML element. The key and non-null rules come last, once both key columns exist.
        ''' </summary>
        Private Sub InitClass()
            Me.columnBumonNaibuID = New System.Data.DataColumn("BumonNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New System.Data.DataColumn("BumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnKamokuNaibuID = New System.Data.DataColumn("KamokuNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnKamokuCode = New System.Data.DataColumn("KamokuCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuCodeChar = New System.Data.DataColumn("KamokuCodeChar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCodeChar)
            Me.columnHyojiName = New System.Data.DataColumn("HyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            Me.columnTotalHyoKbn = New System.Data.DataColumn("TotalHyoKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalHyoKbn)
            Me.columnTotalLevelKbn = New System.Data.DataColumn("TotalLevelKbn", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLevelKbn)
            Me.columnTotalSeifuKbn = New System.Data.DataColumn("TotalSeifuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSeifuKbn)
            Me.columnShukeisakiNaibuID = New System.Data.DataColumn("ShukeisakiNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeisakiNaibuID)
            Me.columnNenYosanGaku = New System.Data.DataColumn("NenYosanGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNenYosanGaku)
            Me.columnYosanGaku1 = New System.Data.DataColumn("YosanGaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku1)
            Me.columnYosanGaku2 = New System.Data.DataColumn("YosanGaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku2)
            Me.columnYosanGaku3 = New System.Data.DataColumn("YosanGaku3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku3)
            Me.columnYosanGaku4 = New System.Data.DataColumn("YosanGaku4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku4)
            Me.columnYosanGaku5 = New System.Data.DataColumn("YosanGaku5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku5)
            Me.columnYosanGaku6 = New System.Data.DataColumn("YosanGaku6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku6)
            Me.columnYosanGaku7 = New System.Data.DataColumn("YosanGaku7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku7)
            Me.columnYosanGaku8 = New System.Data.DataColumn("YosanGaku8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku8)
            Me.columnYosanGaku9 = New System.Data.DataColumn("YosanGaku9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku9)
            Me.columnYosanGaku10 = New System.Data.DataColumn("YosanGaku10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku10)
            Me.columnYosanGaku11 = New System.Data.DataColumn("YosanGaku11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku11)
            Me.columnYosanGaku12 = New System.Data.DataColumn("YosanGaku12", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosanGaku12)
            ' The True argument makes this unique constraint the primary key, which Rows.Find
            ' requires. Uniqueness applies to the pair: rows (1, 10) and (1, 11) may coexist, but
            ' two rows (1, 10) may not.
            Me.Constraints.Add(New System.Data.UniqueConstraint("CZaiBumonKamokuYosanDataKey1", New System.Data.DataColumn() {Me.columnBumonNaibuID, Me.columnKamokuNaibuID}, True))
            ' Both key columns reject DBNull. New rows start with every cell DBNull, so both IDs
            ' must be assigned before Add.
            Me.columnBumonNaibuID.AllowDBNull = False
            Me.columnKamokuNaibuID.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it joins the table only when passed to
        ''' AddC_ZaiBumonKamokuYosanRow.
        ''' </summary>
        Public Function NewC_ZaiBumonKamokuYosanRow() As C_ZaiBumonKamokuYosanRow
            Return CType(Me.NewRow, C_ZaiBumonKamokuYosanRow)
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it builds a row, so rows from NewRow are
        ''' C_ZaiBumonKamokuYosanRow instances. The casts in Item, Find and the event overrides
        ''' depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiBumonKamokuYosanRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class the row type it uses when creating row arrays, so arrays such as
        ''' those returned by Select have C_ZaiBumonKamokuYosanRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiBumonKamokuYosanRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before typed
        ''' ones. The Event field that VB creates for each event stays Nothing until a handler is
        ''' attached, so no argument object is built when nobody listens. e.Action tells what
        ''' happened, such as Add, Change or Commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not Me.C_ZaiBumonKamokuYosanRowChangedEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonKamokuYosanRowChanged(Me, New C_ZaiBumonKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonKamokuYosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is applied; an exception thrown by a handler propagates to the
        ''' code making the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not Me.C_ZaiBumonKamokuYosanRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonKamokuYosanRowChanging(Me, New C_ZaiBumonKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonKamokuYosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted. Its state is then Deleted, so reading its current values
        ''' throws.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not Me.C_ZaiBumonKamokuYosanRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonKamokuYosanRowDeleted(Me, New C_ZaiBumonKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonKamokuYosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a row is deleted, while its values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not Me.C_ZaiBumonKamokuYosanRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiBumonKamokuYosanRowDeleting(Me, New C_ZaiBumonKamokuYosanRowChangeEvent(CType(e.Row, C_ZaiBumonKamokuYosanRow), e.Action))
            End If
        End Sub

		''' <summary>
		''' Rows.Remove deletes the row and accepts the deletion at once, so the row leaves the
		''' collection and no Deleted row remains for a later update to act on. DataRow.Delete, by
		''' contrast, keeps the row in the table marked as Deleted.
		''' </summary>
		Public Sub RemoveC_ZaiBumonKamokuYosanRow(ByVal row As C_ZaiBumonKamokuYosanRow)
			Me.Rows.Remove(row)
		End Sub
		
	End Class
	
	''' <summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class C_ZaiBumonKamokuYosanRow
		Inherits System.Data.DataRow
		
        ''' <summary>
        ''' Set once in the constructor; every accessor below goes through it to reach the cached
        ''' column fields.
        ''' </summary>
        Private tableC_ZaiBumonKamokuYosan As C_ZaiBumonKamokuYosanDataTable

        ''' <summary>
        ''' Called only through NewRowFromBuilder. The builder has already linked the row to its
        ''' table, so Me.Table is available here and is cast to the typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonKamokuYosan = CType(Me.Table, C_ZaiBumonKamokuYosanDataTable)
        End Sub

        ''' <summary>
        ''' N-prefixed properties pass the raw cell value through, DBNull included, and accept any
        ''' object, which the column converts to its type. Example: assigning the string "5" stores
        ''' 5, while "x" throws ArgumentException. Because this key column rejects DBNull, assigning
        ''' DBNull throws.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts through NullReplace.NInt with no try block, so any exception from that helper
        ''' reaches the caller unchanged, unlike most typed getters below.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonKamokuYosan.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonKamokuYosan.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw BumonCode value; together with IsBumonCodeNull it lets callers tell DBNull apart
        ''' from a stored string.
        ''' </summary>
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts through NullReplace.NStr inside a try. An InvalidCastException raised there is
        ''' rethrown as StrongTypingException with the fixed message and the original exception as
        ''' inner exception. Every later typed getter except KamokuNaibuID uses this same pattern.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonKamokuYosan.BumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonKamokuYosan.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw value of the second key column; as with NBumonNaibuID, assigning DBNull throws.
        ''' </summary>
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Second key column, read through NInt without a try block, as for BumonNaibuID.
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonKamokuYosan.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonKamokuYosan.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Int32 KamokuCode value; this column allows DBNull, so the object returned may be
        ''' DBNull.
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts with NInt to Integer under the StrongTypingException wrapping.
        ''' </summary>
        Public Property KamokuCode() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw string value of KamokuCodeChar, a String column separate from the Int32 KamokuCode
        ''' column.
        ''' </summary>
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String counterpart of the KamokuCode getter, converting with NStr.
        ''' </summary>
        Public Property KamokuCodeChar() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeCharColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw HyojiName value, possibly DBNull.
        ''' </summary>
        Public Property NHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.HyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.HyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed HyojiName, converted with NStr under the same exception wrapping.
        ''' </summary>
        Public Property HyojiName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonKamokuYosan.HyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonKamokuYosan.HyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalHyoKbn value; a String column that allows DBNull.
        ''' </summary>
        Public Property NTotalHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.TotalHyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.TotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads TotalHyoKbn as String through NStr.
        ''' </summary>
        Public Property TotalHyoKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonKamokuYosan.TotalHyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonKamokuYosan.TotalHyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalLevelKbn value; unlike the other two Kbn columns, this one is Int32.
        ''' </summary>
        Public Property NTotalLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.TotalLevelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.TotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads TotalLevelKbn as Integer through NInt.
        ''' </summary>
        Public Property TotalLevelKbn() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonKamokuYosan.TotalLevelKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonKamokuYosan.TotalLevelKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw TotalSeifuKbn value; a String column that allows DBNull.
        ''' </summary>
        Public Property NTotalSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.TotalSeifuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.TotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads TotalSeifuKbn as String through NStr.
        ''' </summary>
        Public Property TotalSeifuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonKamokuYosan.TotalSeifuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonKamokuYosan.TotalSeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw ShukeisakiNaibuID value. This Int32 ID is not part of the key, so it can hold
        ''' DBNull.
        ''' </summary>
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads ShukeisakiNaibuID as Integer through NInt with the exception wrapping.
        ''' </summary>
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiBumonKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw NenYosanGaku value. The setter converts what it receives, so an Integer such as 1200
        ''' is stored as Decimal 1200.
        ''' </summary>
        Public Property NNenYosanGaku() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.NenYosanGakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.NenYosanGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts with NDec to Decimal, wrapped like the other typed getters.
        ''' </summary>
        Public Property NenYosanGaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.NenYosanGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.NenYosanGakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NYosanGaku1 through NYosanGaku12 follow one raw pattern for the twelve Decimal YosanGaku
        ''' columns, each able to hold DBNull.
        ''' </summary>
        Public Property NYosanGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' YosanGaku1 through YosanGaku12 read through NDec with the StrongTypingException
        ''' wrapping. Their setters take a Decimal, so they cannot store DBNull; SetYosanGaku1Null
        ''' and its siblings do that.
        ''' </summary>
        Public Property YosanGaku1() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku1Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku2() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku2Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku3Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku3() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku3Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku4() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku5() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku6() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku7() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku8() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku9() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku10Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku10() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku10Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku11Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property YosanGaku11() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku11Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the twelve; its column sits at ordinal 22 in the InitClass order.
        ''' </summary>
        Public Property YosanGaku12() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the row's current version of the cell for DBNull, and throws on a row
        ''' marked Deleted. Such Is/Set pairs exist for the 21 non-key columns and for neither key
        ''' column, since those cannot hold DBNull.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.BumonCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull, the value IsBumonCodeNull tests for.
        ''' </summary>
        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeCharColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.HyojiNameColumn.ColumnName)
        End Function

        Public Sub SetHyojiNameNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.HyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTotalHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.TotalHyoKbnColumn.ColumnName)
        End Function

        Public Sub SetTotalHyoKbnNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.TotalHyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTotalLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.TotalLevelKbnColumn.ColumnName)
        End Function

        Public Sub SetTotalLevelKbnNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.TotalLevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.TotalSeifuKbnColumn.ColumnName)
        End Function

        Public Sub SetTotalSeifuKbnNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.TotalSeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: after SetNenYosanGakuNull, IsNenYosanGakuNull returns True and NNenYosanGaku
        ''' returns DBNull.
        ''' </summary>
        Public Function IsNenYosanGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.NenYosanGakuColumn.ColumnName)
        End Function

        Public Sub SetNenYosanGakuNull()
            Me(Me.tableC_ZaiBumonKamokuYosan.NenYosanGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku1Column.ColumnName)
        End Function

        Public Sub SetYosanGaku1Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku2Column.ColumnName)
        End Function

        Public Sub SetYosanGaku2Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku3Column.ColumnName)
        End Function

        Public Sub SetYosanGaku3Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku4Column.ColumnName)
        End Function

        Public Sub SetYosanGaku4Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku5Column.ColumnName)
        End Function

        Public Sub SetYosanGaku5Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku6Column.ColumnName)
        End Function

        Public Sub SetYosanGaku6Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku7Column.ColumnName)
        End Function

        Public Sub SetYosanGaku7Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku8Column.ColumnName)
        End Function

        Public Sub SetYosanGaku8Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku9Column.ColumnName)
        End Function

        Public Sub SetYosanGaku9Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku10Column.ColumnName)
        End Function

        Public Sub SetYosanGaku10Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku11Column.ColumnName)
        End Function

        Public Sub SetYosanGaku11Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the last YosanGaku column, matching the pattern of the others.
        ''' </summary>
        Public Function IsYosanGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKamokuYosan.YosanGaku12Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears YosanGaku12 to DBNull; the key stays untouched, so the row keeps its place in
        ''' Find lookups.
        ''' </summary>
        Public Sub SetYosanGaku12Null()
            Me(Me.tableC_ZaiBumonKamokuYosan.YosanGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
	
	''' <summary>
	'''Row event argument class
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Class C_ZaiBumonKamokuYosanRowChangeEvent
		Inherits System.EventArgs
		
        ''' <summary>
        ''' Row the event refers to, fixed at construction.
        ''' </summary>
        Private eventRow As C_ZaiBumonKamokuYosanRow

        ''' <summary>
        ''' What happened to the row, copied from the DataTable's event arguments.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's On... overrides from the untyped DataRowChangeEventArgs; the row is
        ''' the same object, cast to the typed row class.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiBumonKamokuYosanRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiBumonKamokuYosanRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
	
    ''' <summary>
    ''' Signature shared by the four typed row events; the sender is the table that raises them.
    ''' </summary>
    Public Delegate Sub C_ZaiBumonKamokuYosanRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonKamokuYosanRowChangeEvent)
	
End Class
