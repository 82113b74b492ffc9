' Defines a typed, serializable DataSet that holds one table of thirteen fixed columns, with a row
' class that exposes each column as a raw Object property and as a typed property. The table is
' built in code by InitClass, or rebuilt from an XML schema or XML data: an empty typed table is
' added first, Merge then fills in its columns and rows, and InitVars finally re-reads the cached
' table and column references. The row accessors resolve columns through those cached fields, so
' the field binding must be current before rows are read. A CollectionChanged handler repeats
' InitVars whenever a table or relation is removed, and the table raises typed row events after
' the standard DataTable ones.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' The DataSet subclass owns the single typed table, keeps a field pointing at it, and handles
''' binary and XML serialization by rebuilding that table before data is loaded.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiKessanshoRiekikinShobunData
	Inherits DataSet

	''' <summary>
	''' Used as the DataSetName only by InitClass; the deserializing constructor and
	''' ReadXmlSerializable overwrite DataSetName with the name found in the loaded schema, so a
	''' loaded instance can carry a different name.
	''' </summary>
	Public Const TypeDataSetId As String = "CZaiKessanshoRiekikinShobunData"

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars; it is Nothing when loaded
    ''' data has no table of that name or after the table is removed.
    ''' </summary>
    Private tableC_ZaiKessanshoRiekikinShobun As C_ZaiKessanshoRiekikinShobunDataTable

	Public Sub New()
		MyBase.New()
		Me.InitClass()
		' The handler is attached only after InitClass has added the table, and SchemaChanged
		' reacts only to Remove actions, so the initial Tables.Add does not rebind anything.
		Dim schemaChangedHandler As CollectionChangeEventHandler = New CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
		AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema from the "XmlSchema" entry, then loads
    ''' rows with GetSerializationData; the schema has to exist first so the rows have columns to
    ''' land in.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The temporary set is made case-sensitive like this class; its final CaseSensitive
            ' value is copied over below.
            ds.CaseSensitive = True
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Adding an empty typed table under the same name first means Merge fills this typed
            ' instance rather than adding a plain DataTable; if the schema lacks the name, Merge
            ' adds its tables as plain DataTables and the typed field stays Nothing.
            If Not (ds.Tables("C_ZaiKessanshoRiekikinShobun") Is Nothing) Then
                Me.Tables.Add(New C_ZaiKessanshoRiekikinShobunDataTable(ds.Tables("C_ZaiKessanshoRiekikinShobun")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False with MissingSchemaAction.Add copies the columns from the
            ' schema-only set into the typed table; no rows come from here, because the temporary
            ' set only read a schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Merge created the columns after the typed table was constructed, so the column
            ' fields are bound here; without this the row accessors would find no cached columns.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized rows from info into the structure built above, in both the schema
        ' and the no-schema branches.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As CollectionChangeEventHandler = New CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Content visibility lets the designer serializer persist the table's contents rather than the
    ''' reference, and Browsable False hides it from property grids.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiKessanshoRiekikinShobun() As C_ZaiKessanshoRiekikinShobunDataTable
        Get
            Return Me.tableC_ZaiKessanshoRiekikinShobun
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this runtime type, so the cast
    ''' holds; InitVars then binds the clone's field to the clone's own table, found by name.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiKessanshoRiekikinShobunData
        cln = CType(MyBase.Clone, CZaiKessanshoRiekikinShobunData)
        cln.InitVars()
        Return cln
    End Function

	''' <summary>
	''' Returning False keeps the design-time serializer from writing the Tables collection; the
	''' table is recreated by InitClass instead.
	''' </summary>
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' XML load path: Reset first empties this set, which raises a Remove on Tables and so runs
	''' SchemaChanged, leaving the typed field Nothing until InitVars at the end.
	''' </summary>
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
		Me.Reset()
		Dim ds As DataSet = New DataSet
		ds.CaseSensitive = True
		' ReadXml on an untyped set reads both the inline schema and the data; if the XML has no
		' schema, the structure is inferred from the elements.
		ds.ReadXml(reader)
        ' Same ordering as the deserializing constructor: the typed table is added empty so that
        ' Merge below fills it with the columns and rows read from the XML.
        If Not (ds.Tables("C_ZaiKessanshoRiekikinShobun") Is Nothing) Then
            Me.Tables.Add(New C_ZaiKessanshoRiekikinShobunDataTable(ds.Tables("C_ZaiKessanshoRiekikinShobun")))
        End If
        Me.DataSetName = ds.DataSetName
		Me.Prefix = ds.Prefix
		Me.Namespace = ds.Namespace
		Me.Locale = ds.Locale
		Me.CaseSensitive = ds.CaseSensitive
		Me.EnforceConstraints = ds.EnforceConstraints
		' Unlike the constructor path, this Merge brings rows as well as columns, because ds holds
		' the full XML content.
		Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
		Me.InitVars()
	End Sub

	''' <summary>
	''' Produces the schema by writing it into memory and parsing it back; the Position reset to 0
	''' is needed, otherwise the reader would start at the end of the stream and find nothing.
	''' </summary>
	Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
		Dim stream As MemoryStream = New MemoryStream
		Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
	End Function

	''' <summary>
	''' Rebinds the typed field by table name and then rebinds the table's column fields; CType
	''' throws if a table with this name exists but is not the typed class.
	''' </summary>
	Friend Sub InitVars()
		Me.tableC_ZaiKessanshoRiekikinShobun = CType(Me.Tables("C_ZaiKessanshoRiekikinShobun"), C_ZaiKessanshoRiekikinShobunDataTable)
		If Not (Me.tableC_ZaiKessanshoRiekikinShobun) Is Nothing Then
            Me.tableC_ZaiKessanshoRiekikinShobun.InitVars()
		End If
	End Sub

	''' <summary>
	''' Builds the default structure: en-US locale and case-sensitive comparison for string sorting
	''' and filtering, then one new typed table whose own InitClass creates the columns.
	''' </summary>
	Private Sub InitClass()
		Me.DataSetName = TypeDataSetId
		Me.Prefix = ""
		Me.Locale = New System.Globalization.CultureInfo("en-US")
		Me.CaseSensitive = True
		Me.EnforceConstraints = True
        Me.tableC_ZaiKessanshoRiekikinShobun = New C_ZaiKessanshoRiekikinShobunDataTable
		Me.Tables.Add(Me.tableC_ZaiKessanshoRiekikinShobun)
	End Sub

    ''' <summary>
    ''' Matches the ShouldSerialize&lt;Property&gt; naming pattern for the
    ''' C_ZaiKessanshoRiekikinShobun property and returns False, so that property's value is not
    ''' written by the design-time serializer.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiKessanshoRiekikinShobun() As Boolean
		Return False
	End Function

	''' <summary>
	''' Only Remove actions matter: once a table is gone, InitVars sets the field to Nothing, or
	''' rebinds it if a table of the same name is still present.
	''' </summary>
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = CollectionChangeAction.Remove) Then
			Me.InitVars()
		End If
	End Sub

	''' <summary>
	''' Typed DataTable that caches its thirteen DataColumn objects in fields, gives a typed row
	''' indexer and Add overloads, and creates rows of the typed row class.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKessanshoRiekikinShobunDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references cached by InitClass or InitVars; the row class reads each one's
        ''' ColumnName to index into the row, so a Nothing field makes that accessor fail.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnKomokuID As DataColumn
        Private columnLineItemName As DataColumn
        Private columnKingaku1 As DataColumn
        Private columnKingaku2 As DataColumn
        Private columnZenkiKingaku As DataColumn
        Private columnZenkihiZogengaku As DataColumn
        Private columnZenkihi As DataColumn
        Private columnKasenKbnL As DataColumn
        Private columnKasenKbnC As DataColumn
        Private columnKasenKbnR As DataColumn
        Private columnMeisaiKbn As DataColumn

        ''' <summary>
        ''' Used for a fresh table and by CreateInstance; it always names the table
        ''' "C_ZaiKessanshoRiekikinShobun" and creates all columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiKessanshoRiekikinShobun")
            Me.InitClass()
        End Sub
        ''' <summary>
        ''' Copies only table-level settings from a loaded table; columns and rows are not copied
        ''' here but arrive later through Merge. The source table must belong to a DataSet, because
        ''' its DataSet's settings are read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            ' A setting is copied only when the source table overrode its DataSet's value;
            ' otherwise this table keeps inheriting from whatever DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so a table in "ja-JP" inside an "en-US" set
            ' keeps its own "ja-JP" locale here.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If

            ' Prefix, MinimumCapacity and DisplayExpression are copied unconditionally, whatever
            ' the DataSet's values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so this can
        ''' exceed the number of live rows.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Column accessors are Friend, so only code in the same assembly, such as the row class,
        ''' reaches the DataColumn objects.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property KomokuIDColumn() As DataColumn
            Get
                Return Me.columnKomokuID
            End Get
        End Property

        Friend ReadOnly Property LineItemNameColumn() As DataColumn
            Get
                Return Me.columnLineItemName
            End Get
        End Property

        Friend ReadOnly Property Kingaku1Column() As DataColumn
            Get
                Return Me.columnKingaku1
            End Get
        End Property

        Friend ReadOnly Property Kingaku2Column() As DataColumn
            Get
                Return Me.columnKingaku2
            End Get
        End Property

        Friend ReadOnly Property ZenkiKingakuColumn() As DataColumn
            Get
                Return Me.columnZenkiKingaku
            End Get
        End Property

        Friend ReadOnly Property ZenkihiZogengakuColumn() As DataColumn
            Get
                Return Me.columnZenkihiZogengaku
            End Get
        End Property

        Friend ReadOnly Property ZenkihiColumn() As DataColumn
            Get
                Return Me.columnZenkihi
            End Get
        End Property

        Friend ReadOnly Property KasenKbnLColumn() As DataColumn
            Get
                Return Me.columnKasenKbnL
            End Get
        End Property

        Friend ReadOnly Property KasenKbnCColumn() As DataColumn
            Get
                Return Me.columnKasenKbnC
            End Get
        End Property

        Friend ReadOnly Property KasenKbnRColumn() As DataColumn
            Get
                Return Me.columnKasenKbnR
            End Get
        End Property

        Friend ReadOnly Property MeisaiKbnColumn() As DataColumn
            Get
                Return Me.columnMeisaiKbn
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiKessanshoRiekikinShobunRow
            Get
                Return CType(Me.Rows(index), C_ZaiKessanshoRiekikinShobunRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised by the On... overrides below
        ''' after the base events.
        ''' </summary>
        Public Event C_ZaiKessanshoRiekikinShobunRowChanged As C_ZaiKessanshoRiekikinShobunRowChangeEventHandler

        Public Event C_ZaiKessanshoRiekikinShobunRowChanging As C_ZaiKessanshoRiekikinShobunRowChangeEventHandler

        Public Event C_ZaiKessanshoRiekikinShobunRowDeleted As C_ZaiKessanshoRiekikinShobunRowChangeEventHandler

        Public Event C_ZaiKessanshoRiekikinShobunRowDeleting As C_ZaiKessanshoRiekikinShobunRowChangeEventHandler

        ''' <summary>
        ''' The row has to be unattached and created by this table, for example through
        ''' NewC_ZaiKessanshoRiekikinShobunRow; a row already in a table is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddC_ZaiKessanshoRiekikinShobunRow(ByVal row As C_ZaiKessanshoRiekikinShobunRow)
            Me.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Builds and appends a row from values given in column order. For example, Kingaku1 = 1500
        ''' and Kingaku2 = 200 land in the fifth and sixth columns, and MeisaiKbn = True in the
        ''' thirteenth.
        ''' </summary>
        Public Overloads Function AddC_ZaiKessanshoRiekikinShobunRow(ByVal JimushoID As String, _
                                                                     ByVal NaibuID As Integer, _
                                                                     ByVal KomokuID As Integer, _
                                                                     ByVal LineItemName As String, _
                                                                     ByVal Kingaku1 As Decimal, _
                                                                     ByVal Kingaku2 As Decimal, _
                                                                     ByVal ZenkiKingaku As Decimal, _
                                                                     ByVal ZenkihiZogengaku As Decimal, _
                                                                     ByVal Zenkihi As String, _
                                                                     ByVal KasenKbnL As String, _
                                                                     ByVal KasenKbnC As String, _
                                                                     ByVal KasenKbnR As String, _
                                                                     ByVal MeisaiKbn As Boolean) As C_ZaiKessanshoRiekikinShobunRow

            Dim rowC_ZaiKessanshoRiekikinShobunRow As C_ZaiKessanshoRiekikinShobunRow = CType(Me.NewRow, C_ZaiKessanshoRiekikinShobunRow)

            With rowC_ZaiKessanshoRiekikinShobunRow
                ' ItemArray is positional, so this array order must match the column order in
                ' InitClass; reordering either one silently shifts values into other columns or
                ' fails type conversion.
                .ItemArray = New Object() {JimushoID, _
                                           NaibuID, _
                                           KomokuID, _
                                           LineItemName, _
                                           Kingaku1, _
                                           Kingaku2, _
                                           ZenkiKingaku, _
                                           ZenkihiZogengaku, _
                                           Zenkihi, _
                                           KasenKbnL, _
                                           KasenKbnC, _
                                           KasenKbnR, _
                                           MeisaiKbn}
            End With
            ' Adding the row raises the row-changing and row-changed events with action Add before
            ' the row is returned.
            Me.Rows.Add(rowC_ZaiKessanshoRiekikinShobunRow)
            Return rowC_ZaiKessanshoRiekikinShobunRow
        End Function

        ''' <summary>
        ''' Lets For Each iterate the table directly; items come out as DataRow and need a cast to
        ''' the typed row, and rows in Deleted state are included.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.Clone creates the copy through CreateInstance, so the cast to the typed table
        ''' holds; InitVars then binds the clone's column fields to its own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiKessanshoRiekikinShobunDataTable
            cln = CType(MyBase.Clone, C_ZaiKessanshoRiekikinShobunDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class makes base operations such as Clone produce this table type
        ''' instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiKessanshoRiekikinShobunDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by name; a name missing from the current schema leaves that field
        ''' Nothing rather than throwing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKomokuID = MyBase.Columns("KomokuID")
            Me.columnLineItemName = MyBase.Columns("LineItemName")
            Me.columnKingaku1 = MyBase.Columns("Kingaku1")
            Me.columnKingaku2 = MyBase.Columns("Kingaku2")
            Me.columnZenkiKingaku = MyBase.Columns("ZenkiKingaku")
            Me.columnZenkihiZogengaku = MyBase.Columns("ZenkihiZogengaku")
            Me.columnZenkihi = MyBase.Columns("Zenkihi")
            Me.columnKasenKbnL = MyBase.Columns("KasenKbnL")
            Me.columnKasenKbnC = MyBase.Columns("KasenKbnC")
            Me.columnKasenKbnR = MyBase.Columns("KasenKbnR")
            Me.columnMeisaiKbn = MyBase.Columns("MeisaiKbn")
        End Sub

        ''' <summary>
        ''' Column order here fixes the positional order used by ItemArray in the Add overload; no
        ''' defaults, expressions or constraints are set, so every column accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            ' Each column has no expression and uses Element mapping, so it is written as a child
            ' element in XML output.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKomokuID = New DataColumn("KomokuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomokuID)
            Me.columnLineItemName = New DataColumn("LineItemName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineItemName)
            Me.columnKingaku1 = New DataColumn("Kingaku1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku1)
            Me.columnKingaku2 = New DataColumn("Kingaku2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku2)
            Me.columnZenkiKingaku = New DataColumn("ZenkiKingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKingaku)
            Me.columnZenkihiZogengaku = New DataColumn("ZenkihiZogengaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkihiZogengaku)
            Me.columnZenkihi = New DataColumn("Zenkihi", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkihi)
            Me.columnKasenKbnL = New DataColumn("KasenKbnL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbnL)
            Me.columnKasenKbnC = New DataColumn("KasenKbnC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbnC)
            Me.columnKasenKbnR = New DataColumn("KasenKbnR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasenKbnR)
            Me.columnMeisaiKbn = New DataColumn("MeisaiKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiKbn)
        End Sub

        ''' <summary>
        ''' The returned row is detached, not yet in Rows, until it is passed to an Add method.
        ''' </summary>
        Public Function NewC_ZaiKessanshoRiekikinShobunRow() As C_ZaiKessanshoRiekikinShobunRow
            Return CType(Me.NewRow, C_ZaiKessanshoRiekikinShobunRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, which is why rows from NewRow can be cast to the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiKessanshoRiekikinShobunRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type it creates, so that arrays of rows are built with
        ''' the typed class.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiKessanshoRiekikinShobunRow)
        End Function

        ''' <summary>
        ''' The base call raises the standard RowChanged event first, so untyped handlers always run
        ''' before the typed ones; the typed event is skipped when nobody has subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If Not (Me.C_ZaiKessanshoRiekikinShobunRowChangedEvent Is Nothing) Then
                RaiseEvent C_ZaiKessanshoRiekikinShobunRowChanged(Me, New C_ZaiKessanshoRiekikinShobunRowChangeEvent(CType(e.Row, C_ZaiKessanshoRiekikinShobunRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for RowChanging; an exception thrown by a handler here propagates out of
        ''' the change that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If Not (Me.C_ZaiKessanshoRiekikinShobunRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiKessanshoRiekikinShobunRowChanging(Me, New C_ZaiKessanshoRiekikinShobunRowChangeEvent(CType(e.Row, C_ZaiKessanshoRiekikinShobunRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted; the row is in Deleted state, so reading its current
        ''' values through the typed properties can fail.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If Not (Me.C_ZaiKessanshoRiekikinShobunRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiKessanshoRiekikinShobunRowDeleted(Me, New C_ZaiKessanshoRiekikinShobunRowChangeEvent(CType(e.Row, C_ZaiKessanshoRiekikinShobunRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If Not (Me.C_ZaiKessanshoRiekikinShobunRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiKessanshoRiekikinShobunRowDeleting(Me, New C_ZaiKessanshoRiekikinShobunRowChangeEvent(CType(e.Row, C_ZaiKessanshoRiekikinShobunRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately, unlike DataRow.Delete, so
        ''' no Deleted row stays behind for change tracking.
        ''' </summary>
        Public Sub RemoveC_ZaiKessanshoRiekikinShobunRow(ByVal row As C_ZaiKessanshoRiekikinShobunRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ''' <summary>
    ''' Typed row: each column has an N-prefixed Object property that passes values, DBNull
    ''' included, through unchanged, a typed property that converts through NullReplace, and a pair
    ''' of null helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKessanshoRiekikinShobunRow
        Inherits DataRow

        ''' <summary>
        ''' Cached at construction so each accessor can reach the table's column fields without
        ''' casting Table again.
        ''' </summary>
        Private tableC_ZaiKessanshoRiekikinShobun As C_ZaiKessanshoRiekikinShobunDataTable

        ''' <summary>
        ''' Rows are created only through NewRowFromBuilder, so Me.Table is the typed table here and
        ''' the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKessanshoRiekikinShobun = CType(Me.Table, C_ZaiKessanshoRiekikinShobunDataTable)
        End Sub

        ''' <summary>
        ''' Raw access to the column value; DBNull is returned as is, which lets callers test for
        ''' null without any conversion.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The read goes through NullReplace.NStr; if that conversion throws InvalidCastException,
        ''' it is rethrown as a StrongTypingException wrapping the original.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoRiekikinShobun.JimushoIDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The message text states that the value is DBNull and cannot be retrieved;
                    ' the inner exception keeps the original cast failure.
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor using NullReplace.NInt; the setter boxes the Integer into the Int32
        ''' column.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKessanshoRiekikinShobun.NaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKomokuID() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.KomokuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KomokuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KomokuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKessanshoRiekikinShobun.KomokuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KomokuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLineItemName() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.LineItemNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.LineItemNameColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for LineItemName; assigning a String stores it as is, and
        ''' SetLineItemNameNull is the way to store DBNull.
        ''' </summary>
        Public Property LineItemName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoRiekikinShobun.LineItemNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.LineItemNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku1Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku1Column.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor using NullReplace.NDec; Kingaku2, ZenkiKingaku and ZenkihiZogengaku
        ''' follow the same pattern.
        ''' </summary>
        Public Property Kingaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku1Column.ColumnName) = Value
            End Set
        End Property

        Public Property NKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku2Column.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku2Column.ColumnName) = Value
            End Set
        End Property

        Public Property Kingaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku2Column.ColumnName) = Value
            End Set
        End Property

        Public Property NZenkiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkiKingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkiKingakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ZenkiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkiKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkiKingakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZenkihiZogengaku() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiZogengakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiZogengakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ZenkihiZogengaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiZogengakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiZogengakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZenkihi() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Zenkihi is a String column despite its neighbours being Decimal, so it goes through NStr
        ''' like the identifier columns.
        ''' </summary>
        Public Property Zenkihi() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKasenKbnL() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnLColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnLColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' KasenKbnL, KasenKbnC and KasenKbnR are three separate String columns, each read through
        ''' NStr.
        ''' </summary>
        Public Property KasenKbnL() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnLColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnLColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKasenKbnC() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnCColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnCColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KasenKbnC() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnCColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnCColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKasenKbnR() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnRColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnRColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KasenKbnR() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnRColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnRColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NMeisaiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoRiekikinShobun.MeisaiKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.MeisaiKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean accessor using NullReplace.NBool on the Boolean column.
        ''' </summary>
        Public Property MeisaiKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiKessanshoRiekikinShobun.MeisaiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableC_ZaiKessanshoRiekikinShobun.MeisaiKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Checks the stored value for DBNull directly, without going through NullReplace, so it
        ''' can tell DBNull apart from a converted default.
        ''' </summary>
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.JimushoIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Assigns DBNull, which every column accepts because none was built with AllowDBNull
        ''' turned off; this raises the row-changing and row-changed events like any other
        ''' assignment.
        ''' </summary>
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.JimushoIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.NaibuIDColumn.ColumnName)
        End Function

        Public Sub SetNaibuIDNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.NaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKomokuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.KomokuIDColumn.ColumnName)
        End Function

        Public Sub SetKomokuIDNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.KomokuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLineItemNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.LineItemNameColumn.ColumnName)
        End Function

        Public Sub SetLineItemNameNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.LineItemNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' As with the other Is...Null helpers, this reports the stored value, while Kingaku1 shows
        ''' it only after conversion.
        ''' </summary>
        Public Function IsKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku1Column.ColumnName)
        End Function

        Public Sub SetKingaku1Null()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKingaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku2Column.ColumnName)
        End Function

        Public Sub SetKingaku2Null()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.Kingaku2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZenkiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkiKingakuColumn.ColumnName)
        End Function

        Public Sub SetZenkiKingakuNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZenkihiZogengakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiZogengakuColumn.ColumnName)
        End Function

        Public Sub SetZenkihiZogengakuNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiZogengakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZenkihiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiColumn.ColumnName)
        End Function

        Public Sub SetZenkihiNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.ZenkihiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKasenKbnLNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnLColumn.ColumnName)
        End Function

        Public Sub SetKasenKbnLNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnLColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKasenKbnCNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnCColumn.ColumnName)
        End Function

        Public Sub SetKasenKbnCNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnCColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKasenKbnRNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnRColumn.ColumnName)
        End Function

        Public Sub SetKasenKbnRNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.KasenKbnRColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Gives the only way to tell a null MeisaiKbn apart from whatever NBool returns for it.
        ''' </summary>
        Public Function IsMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKessanshoRiekikinShobun.MeisaiKbnColumn.ColumnName)
        End Function

        Public Sub SetMeisaiKbnNull()
            Me(Me.tableC_ZaiKessanshoRiekikinShobun.MeisaiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the typed row events, carrying the affected typed row and the
    ''' DataRowAction taken from the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKessanshoRiekikinShobunRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiKessanshoRiekikinShobunRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Holds the row and action as passed in; the On... overrides build one of these per event,
        ''' casting the base event's row to the typed row.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiKessanshoRiekikinShobunRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object that is in the table, so changes made through it in a handler change
        ''' the table data.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiKessanshoRiekikinShobunRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' For example, Add for a newly added row, Change for an edited one, Delete for a deleted
        ''' one, as reported by the base event.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature shared by all four typed row events; sender is the typed table raising the
    ''' event.
    ''' </summary>
    Public Delegate Sub C_ZaiKessanshoRiekikinShobunRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKessanshoRiekikinShobunRowChangeEvent)

End Class
