' Defines a strongly typed ADO.NET DataSet that wraps one table of seventeen columns: two Integer
' code columns, two string columns, and thirteen Decimal columns, Zandaka1Gatsu through
' Zandaka13Gatsu. The default constructor builds the schema in code. The serialization constructor
' and ReadXmlSerializable rebuild the schema from XML instead: they add an empty typed table,
' merge the parsed schema and data into it, and then call InitVars to re-cache the table and
' column references. Every typed row property reads those cached DataColumn fields, so they must
' be refreshed whenever the table set changes; SchemaChanged does this on removals. The typed row
' events wrap the base DataTable events and are raised after them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' CZaiInyoKamokuZandakaKusの データセット
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class CZaiInyoKamokuZandakaKusData
    Inherits DataSet

    ''' <summary>
    ''' InitClass uses this as the DataSetName. The serialization paths take the name from the
    ''' incoming schema instead, so after deserialization it can differ.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiInyoKamokuZandakaKusData"

    ''' <summary>
    ''' Cached reference to the typed table. InitClass or InitVars sets it, and it is Nothing when
    ''' Tables holds no table of that name.
    ''' </summary>
    Private tableC_ZaiInyoKamokuZandakaKus As C_ZaiInyoKamokuZandakaKusDataTable

    ''' <summary>
    ''' Builds the fixed schema directly from code, without reading any XML.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
        ' One delegate serves both collections. It is attached after InitClass, so the initial
        ' Tables.Add never reaches SchemaChanged.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It restores the schema from the stored XmlSchema string when
    ''' one is present, otherwise from code, and then loads the serialized contents.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim xmlSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' A Nothing value means no schema string was stored, and the Else branch falls back to the
        ' schema that InitClass builds.
        If xmlSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ' The schema is parsed into a throwaway untyped DataSet so that its table can be
            ' recreated as the typed class before anything is merged.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(xmlSchema)))
            ' The typed table starts with no columns, because this constructor copies only
            ' table-level settings. Its columns arrive with the Merge below.
            If ds.Tables("C_ZaiInyoKamokuZandakaKus") IsNot Nothing Then Tables.Add(New C_ZaiInyoKamokuZandakaKusDataTable(ds.Tables("C_ZaiInyoKamokuZandakaKus")))
            ' DataSet-level settings come from the stored schema rather than from InitClass, so a
            ' stored name or Locale that differs from the defaults survives the round trip.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge copies the columns into the matching typed
            ' table and adds any other tables as plain DataTables.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            ' Must run after Merge. Before it the typed table holds no columns, so every cached
            ' column field would be Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Reads the serialized contents into whichever schema the branches above set up, so it has
        ' to come after both of them.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only now, so the table additions above do not trigger
        ' SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Hidden from the property grid. Returns Nothing when the table is absent, for example after
    ''' it was removed or when deserialized XML did not contain it.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiInyoKamokuZandakaKus() As C_ZaiInyoKamokuZandakaKusDataTable
        Get
            Return Me.tableC_ZaiInyoKamokuZandakaKus
        End Get
    End Property

    ''' <summary>
    ''' The cast holds because the base clone returns an object of this same type, carrying the
    ''' schema but no rows. InitVars then points the cached fields at the clone's own table and
    ''' columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiInyoKamokuZandakaKusData = CType(MyBase.Clone, CZaiInyoKamokuZandakaKusData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps the designer from writing Tables out as code; the schema is rebuilt by
    ''' InitClass instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations; this schema defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Replaces all contents with what the reader supplies. It follows the same steps as the
    ''' serialization constructor, but schema and data are read together.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable( _
                    ByVal reader As XmlReader)
        ' Reset drops the current tables, so the cached table field is stale until InitVars runs
        ' at the end.
        Me.Reset()
        Dim ds As New DataSet
        ' ReadXml reads both schema and data from the reader into the untyped DataSet. When no
        ' inline schema is present, it infers one from the elements.
        ds.ReadXml(reader)
        ' If the XML has no table of this name, no typed table is added. After InitVars, the
        ' C_ZaiInyoKamokuZandakaKus property then returns Nothing.
        If ds.Tables("C_ZaiInyoKamokuZandakaKus") IsNot Nothing Then Tables.Add(New C_ZaiInyoKamokuZandakaKusDataTable(ds.Tables("C_ZaiInyoKamokuZandakaKus")))
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' As in the constructor, columns reach the typed table only through this merge.
        Me.Merge(ds, False, MissingSchemaAction.Add)
        ' Re-caches the table and, through the table's own InitVars, its seventeen column fields
        ' from the merged columns.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Produces the schema by writing this DataSet's own schema to memory and parsing it back, so
    ''' it matches the current columns.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As New System.IO.MemoryStream()
        ' With a Nothing encoding, XmlTextWriter writes UTF-8.
        WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream, which the writer left at its end. Without this the reader would
        ' start past the written schema.
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Refreshes the cached table field from Tables by name and, if the table is found, its column
    ''' fields. It is called after every step that may have replaced or removed the table.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiInyoKamokuZandakaKus = CType(Me.Tables("C_ZaiInyoKamokuZandakaKus"), C_ZaiInyoKamokuZandakaKusDataTable)
        ' A missing table leaves the field Nothing and skips the column refresh.
        If Not tableC_ZaiInyoKamokuZandakaKus Is Nothing Then Me.tableC_ZaiInyoKamokuZandakaKus.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the schema in code: a fixed name, the en-US locale, case-insensitive comparisons and
    ''' one new typed table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' This fixed culture governs string comparison and sorting in this DataSet, whatever the
        ' machine's culture is.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' String comparisons in Select, filters and sorts ignore case.
        Me.CaseSensitive = False
        ' Constraints are checked, although the schema in this file declares none.
        Me.EnforceConstraints = True
        ' The typed table's parameterless constructor creates all seventeen columns, so the cached
        ' column fields are set before the table is added.
        Me.tableC_ZaiInyoKamokuZandakaKus = New C_ZaiInyoKamokuZandakaKusDataTable
        Me.Tables.Add(tableC_ZaiInyoKamokuZandakaKus)
    End Sub

    ''' <summary>
    ''' Keeps the designer from serializing the C_ZaiInyoKamokuZandakaKus property, matching
    ''' ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiInyoKamokuZandakaKus() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Shared handler for changes to both the table and relation collections.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals re-cache; an added table is not picked up until InitVars runs from another
        ' path. Example: Tables.Remove on the typed table runs InitVars, which finds no table and
        ' sets the cached field to Nothing.
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then InitVars()
    End Sub

    '! <summary>
    '! C_ZaiInyoKamokuZandakaKuss の テーブル
    '! </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiInyoKamokuZandakaKusDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, one per column. InitClass sets them when the columns are built
        ''' in code, and InitVars sets them when the columns came from a merge. Every typed row
        ''' accessor reads its column name through these fields.
        ''' </summary>
        Private columnKamokuCode As DataColumn
        Private columnKamokuHyojiName As DataColumn
        Private columnZandaka1Gatsu As DataColumn
        Private columnZandaka2Gatsu As DataColumn
        Private columnZandaka3Gatsu As DataColumn
        Private columnZandaka4Gatsu As DataColumn
        Private columnZandaka5Gatsu As DataColumn
        Private columnZandaka6Gatsu As DataColumn
        Private columnZandaka7Gatsu As DataColumn
        Private columnZandaka8Gatsu As DataColumn
        Private columnZandaka9Gatsu As DataColumn
        Private columnZandaka10Gatsu As DataColumn
        Private columnZandaka11Gatsu As DataColumn
        Private columnZandaka12Gatsu As DataColumn
        Private columnZandaka13Gatsu As DataColumn
        Private columnNaibuCode As DataColumn
        Private columnKamokuCodeChar As DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass and by CreateInstance; it builds all columns at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiInyoKamokuZandakaKus")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an untyped table; columns and rows are not copied
        ''' here and arrive later through Merge. The source table must belong to a DataSet, because
        ''' that DataSet's settings are read.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity, locale and namespace are set only when they differ from the source
            ' DataSet's values. Otherwise the table keeps inheriting them from whichever DataSet
            ' it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then Me.CaseSensitive = table.CaseSensitive
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then Me.Locale = table.Locale
            If table.Namespace <> table.DataSet.Namespace Then Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Hidden from the property grid. It equals Rows.Count, which includes rows marked Deleted
        ''' that have not yet been accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend, so visible only within this assembly. The row properties use these DataColumn
        ''' objects to resolve column names.
        ''' </summary>
        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property KamokuHyojiNameColumn() As DataColumn
            Get
                Return Me.columnKamokuHyojiName
            End Get
        End Property

        Friend ReadOnly Property Zandaka1GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka1Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka2GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka2Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka3GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka3Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka4GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka4Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka5GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka5Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka6GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka6Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka7GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka7Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka8GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka8Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka9GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka9Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka10GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka10Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka11GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka11Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka12GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka12Gatsu
            End Get
        End Property

        Friend ReadOnly Property Zandaka13GatsuColumn() As DataColumn
            Get
                Return Me.columnZandaka13Gatsu
            End Get
        End Property

        Friend ReadOnly Property NaibuCodeColumn() As DataColumn
            Get
                Return Me.columnNaibuCode
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeCharColumn() As DataColumn
            Get
                Return Me.columnKamokuCodeChar
            End Get
        End Property

        ''' <summary>
        ''' Default indexer by position. The cast succeeds for rows made by this table, because
        ''' NewRowFromBuilder always creates the typed row class.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiInyoKamokuZandakaKusRow
            Get
                Return CType(Me.Rows(index), C_ZaiInyoKamokuZandakaKusRow)
            End Get
        End Property


        ''' <summary>
        ''' Typed counterparts of RowChanged, RowChanging, RowDeleted and RowDeleting. The overrides
        ''' below raise them with a C_ZaiInyoKamokuZandakaKusRowChangeEvent argument.
        ''' </summary>
        Public Event C_ZaiInyoKamokuZandakaKusRowChanged As C_ZaiInyoKamokuZandakaKusRowChangeEventHandler
        Public Event C_ZaiInyoKamokuZandakaKusRowChanging As C_ZaiInyoKamokuZandakaKusRowChangeEventHandler
        Public Event C_ZaiInyoKamokuZandakaKusRowDeleted As C_ZaiInyoKamokuZandakaKusRowChangeEventHandler
        Public Event C_ZaiInyoKamokuZandakaKusRowDeleting As C_ZaiInyoKamokuZandakaKusRowChangeEventHandler

        ''' <summary>
        ''' Adds an existing row, which must belong to this table and must not have been added yet.
        ''' Rows.Add raises the row events with the action Add.
        ''' </summary>
        Public Overloads Sub AddC_ZaiInyoKamokuZandakaKusRow(ByVal row As C_ZaiInyoKamokuZandakaKusRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Every argument is required, so this overload
        ''' cannot leave any Integer or Decimal column as DBNull.
        ''' </summary>
        Public Overloads Function AddC_ZaiInyoKamokuZandakaKusRow( _
                        ByVal KamokuCode As Integer, _
                        ByVal KamokuHyojiName As String, _
                        ByVal Zandaka1Gatsu As Decimal, _
                        ByVal Zandaka2Gatsu As Decimal, _
                        ByVal Zandaka3Gatsu As Decimal, _
                        ByVal Zandaka4Gatsu As Decimal, _
                        ByVal Zandaka5Gatsu As Decimal, _
                        ByVal Zandaka6Gatsu As Decimal, _
                        ByVal Zandaka7Gatsu As Decimal, _
                        ByVal Zandaka8Gatsu As Decimal, _
                        ByVal Zandaka9Gatsu As Decimal, _
                        ByVal Zandaka10Gatsu As Decimal, _
                        ByVal Zandaka11Gatsu As Decimal, _
                        ByVal Zandaka12Gatsu As Decimal, _
                        ByVal Zandaka13Gatsu As Decimal, _
                        ByVal NaibuCode As Integer, _
                        ByVal KamokuCodeChar As String) As C_ZaiInyoKamokuZandakaKusRow
            Dim RowC_ZaiInyoKamokuZandakaKusRow As C_ZaiInyoKamokuZandakaKusRow = CType(Me.NewRow, C_ZaiInyoKamokuZandakaKusRow)
            ' The array order must match the column order in InitClass. Element 0 goes to
            ' KamokuCode, elements 2 through 14 to Zandaka1Gatsu through Zandaka13Gatsu, element
            ' 15 to NaibuCode and element 16 to KamokuCodeChar. A schema merged in a different
            ' column order would put the values in the wrong columns.
            RowC_ZaiInyoKamokuZandakaKusRow.ItemArray = New Object() {KamokuCode, KamokuHyojiName, Zandaka1Gatsu, Zandaka2Gatsu, Zandaka3Gatsu, Zandaka4Gatsu, Zandaka5Gatsu, Zandaka6Gatsu, Zandaka7Gatsu, Zandaka8Gatsu, Zandaka9Gatsu, Zandaka10Gatsu, Zandaka11Gatsu, Zandaka12Gatsu, Zandaka13Gatsu, NaibuCode, KamokuCodeChar}
            Me.Rows.Add(RowC_ZaiInyoKamokuZandakaKusRow)
            Return RowC_ZaiInyoKamokuZandakaKusRow
        End Function

        ''' <summary>
        ''' Yields rows from Rows as untyped objects, so callers cast each item to
        ''' C_ZaiInyoKamokuZandakaKusRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base clone copies the schema but no rows. InitVars then re-reads the column fields
        ''' from the clone's Columns collection, so they refer to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiInyoKamokuZandakaKusDataTable = CType(MyBase.Clone, C_ZaiInyoKamokuZandakaKusDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone, so that clones are of this typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiInyoKamokuZandakaKusDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name. A name missing from Columns yields Nothing, and every row
        ''' accessor for that column then fails on the missing reference.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKamokuCode = Me.Columns("KamokuCode")
            Me.columnKamokuHyojiName = Me.Columns("KamokuHyojiName")
            Me.columnZandaka1Gatsu = Me.Columns("Zandaka1Gatsu")
            Me.columnZandaka2Gatsu = Me.Columns("Zandaka2Gatsu")
            Me.columnZandaka3Gatsu = Me.Columns("Zandaka3Gatsu")
            Me.columnZandaka4Gatsu = Me.Columns("Zandaka4Gatsu")
            Me.columnZandaka5Gatsu = Me.Columns("Zandaka5Gatsu")
            Me.columnZandaka6Gatsu = Me.Columns("Zandaka6Gatsu")
            Me.columnZandaka7Gatsu = Me.Columns("Zandaka7Gatsu")
            Me.columnZandaka8Gatsu = Me.Columns("Zandaka8Gatsu")
            Me.columnZandaka9Gatsu = Me.Columns("Zandaka9Gatsu")
            Me.columnZandaka10Gatsu = Me.Columns("Zandaka10Gatsu")
            Me.columnZandaka11Gatsu = Me.Columns("Zandaka11Gatsu")
            Me.columnZandaka12Gatsu = Me.Columns("Zandaka12Gatsu")
            Me.columnZandaka13Gatsu = Me.Columns("Zandaka13Gatsu")
            Me.columnNaibuCode = Me.Columns("NaibuCode")
            Me.columnKamokuCodeChar = Me.Columns("KamokuCodeChar")
        End Sub

        ''' <summary>
        ''' The column order here sets the ItemArray positions used by the 17-argument
        ''' AddC_ZaiInyoKamokuZandakaKusRow. No column sets AllowDBNull, DefaultValue or a key, so a
        ''' new row starts with every value DBNull and duplicate rows are allowed.
        ''' </summary>
        Private Sub InitClass()
            ' A Nothing expression makes each column a stored value rather than a computed one,
            ' and MappingType.Element writes it as a child element in XML.
            Me.columnKamokuCode = New DataColumn("KamokuCode", GetType(Integer), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuHyojiName = New DataColumn("KamokuHyojiName", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnKamokuHyojiName)
            Me.columnZandaka1Gatsu = New DataColumn("Zandaka1Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka1Gatsu)
            Me.columnZandaka2Gatsu = New DataColumn("Zandaka2Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka2Gatsu)
            Me.columnZandaka3Gatsu = New DataColumn("Zandaka3Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka3Gatsu)
            Me.columnZandaka4Gatsu = New DataColumn("Zandaka4Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka4Gatsu)
            Me.columnZandaka5Gatsu = New DataColumn("Zandaka5Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka5Gatsu)
            Me.columnZandaka6Gatsu = New DataColumn("Zandaka6Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka6Gatsu)
            Me.columnZandaka7Gatsu = New DataColumn("Zandaka7Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka7Gatsu)
            Me.columnZandaka8Gatsu = New DataColumn("Zandaka8Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka8Gatsu)
            Me.columnZandaka9Gatsu = New DataColumn("Zandaka9Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka9Gatsu)
            Me.columnZandaka10Gatsu = New DataColumn("Zandaka10Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka10Gatsu)
            Me.columnZandaka11Gatsu = New DataColumn("Zandaka11Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka11Gatsu)
            Me.columnZandaka12Gatsu = New DataColumn("Zandaka12Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka12Gatsu)
            Me.columnZandaka13Gatsu = New DataColumn("Zandaka13Gatsu", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnZandaka13Gatsu)
            Me.columnNaibuCode = New DataColumn("NaibuCode", GetType(Integer), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnNaibuCode)
            Me.columnKamokuCodeChar = New DataColumn("KamokuCodeChar", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnKamokuCodeChar)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. It joins the table only after
        ''' AddC_ZaiInyoKamokuZandakaKusRow or Rows.Add.
        ''' </summary>
        Public Function NewC_ZaiInyoKamokuZandakaKusRow() As C_ZaiInyoKamokuZandakaKusRow
            Return CType(Me.NewRow, C_ZaiInyoKamokuZandakaKusRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row this table creates is a C_ZaiInyoKamokuZandakaKusRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiInyoKamokuZandakaKusRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to use when it builds arrays of rows, such as those
        ''' returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiInyoKamokuZandakaKusRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so plain RowChanged handlers run before the typed event. The
        ''' check reads the hidden backing field that VB creates for the event, so no argument
        ''' object is built when nobody has subscribed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If Not Me.C_ZaiInyoKamokuZandakaKusRowChangedEvent Is Nothing Then
                RaiseEvent C_ZaiInyoKamokuZandakaKusRowChanged(Me, New C_ZaiInyoKamokuZandakaKusRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuZandakaKusRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is applied, in the same order: base event first, then the typed
        ''' event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If Not Me.C_ZaiInyoKamokuZandakaKusRowChangingEvent Is Nothing Then
                RaiseEvent C_ZaiInyoKamokuZandakaKusRowChanging(Me, New C_ZaiInyoKamokuZandakaKusRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuZandakaKusRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion. By then the row is Deleted and its current values can no longer
        ''' be read, so handlers should not call the typed getters on it.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If Not Me.C_ZaiInyoKamokuZandakaKusRowDeletedEvent Is Nothing Then
                RaiseEvent C_ZaiInyoKamokuZandakaKusRowDeleted(Me, New C_ZaiInyoKamokuZandakaKusRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuZandakaKusRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If Not Me.C_ZaiInyoKamokuZandakaKusRowDeletingEvent Is Nothing Then
                RaiseEvent C_ZaiInyoKamokuZandakaKusRowDeleting(Me, New C_ZaiInyoKamokuZandakaKusRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuZandakaKusRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Removes the row from the collection at once rather than marking it Deleted, so the
        ''' removal is not kept as a pending change.
        ''' </summary>
        Public Sub RemoveC_ZaiInyoKamokuZandakaKusRow(ByVal row As C_ZaiInyoKamokuZandakaKusRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row. Each column has an N-prefixed Object property that gives the raw value including
    ''' DBNull, a typed property that converts through NullReplace, and IsXxxNull and SetXxxNull
    ''' helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiInyoKamokuZandakaKusRow
        Inherits DataRow

        ''' <summary>
        ''' The owning table, cached once so that each accessor can reach the column fields.
        ''' </summary>
        Private tableC_ZaiInyoKamokuZandakaKus As C_ZaiInyoKamokuZandakaKusDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder sets Me.Table. The cast holds because only
            ' C_ZaiInyoKamokuZandakaKusDataTable creates these rows, through NewRowFromBuilder.
            Me.tableC_ZaiInyoKamokuZandakaKus = CType(Me.Table, C_ZaiInyoKamokuZandakaKusDataTable)
        End Sub

        ''' <summary>
        ''' The column name is read from the cached DataColumn on each call, so renaming the column
        ''' does not break the lookup. The getter returns DBNull.Value for an empty column, and the
        ''' setter passes any object on for the column to convert or reject.
        ''' </summary>
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' An InvalidCastException raised while NullReplace.NInt converts the raw value is
        ''' rewrapped as a StrongTypingException, with the original kept as the inner exception.
        ''' Every typed getter uses the same fixed message.
        ''' </summary>
        Public Property KamokuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Writes a boxed Integer. To store DBNull, use SetKamokuCodeNull or NKamokuCode
                ' instead.
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String counterpart that converts through NullReplace.NStr; the same catch and message
        ''' apply.
        ''' </summary>
        Public Property KamokuHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka1Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka1GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka1GatsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal variant that converts through NullReplace.NDec. Zandaka2Gatsu through
        ''' Zandaka13Gatsu repeat this pattern exactly, each on its own column.
        ''' </summary>
        Public Property Zandaka1Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka1GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka1GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka2Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka2GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka2GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka2Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka2GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka2GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka3Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka3GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka3GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka3Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka3GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka3GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka4Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka4GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka4GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka4Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka4GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka4GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka5Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka5GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka5GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka5Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka5GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka5GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka6Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka6GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka6GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka6Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka6GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka6GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka7Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka7GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka7GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka7Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka7GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka7GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka8Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka8GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka8GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka8Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka8GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka8GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka9Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka9GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka9GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka9Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka9GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka9GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka10Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka10GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka10GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka10Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka10GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka10GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka11Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka11GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka11GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka11Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka11GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka11GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka12Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka12GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka12GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka12Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka12GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka12GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka13Gatsu() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka13GatsuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka13GatsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The last of the thirteen Decimal columns; it reads and writes only Zandaka13GatsuColumn.
        ''' </summary>
        Public Property Zandaka13Gatsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka13GatsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka13GatsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNaibuCode() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.NaibuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.NaibuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer column like KamokuCode, converted through NullReplace.NInt.
        ''' </summary>
        Public Property NaibuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiInyoKamokuZandakaKus.NaibuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.NaibuCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The second string column, read through NullReplace.NStr.
        ''' </summary>
        Public Property KamokuCodeChar() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeCharColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the stored value is DBNull. Call this before a typed getter to tell an empty
        ''' column apart from whatever NullReplace returns for it.
        ''' </summary>
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' System.Convert.DBNull is DBNull.Value, so this leaves the column in the same state as in
        ''' a freshly created row.
        ''' </summary>
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The same pair exists for each Zandaka column, down to Zandaka13Gatsu below.
        ''' </summary>
        Public Function IsZandaka1GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka1GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka1GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka1GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka2GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka2GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka2GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka2GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka3GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka3GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka3GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka3GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka4GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka4GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka4GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka4GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka5GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka5GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka5GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka5GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka6GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka6GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka6GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka6GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka7GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka7GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka7GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka7GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka8GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka8GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka8GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka8GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka9GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka9GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka9GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka9GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka10GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka10GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka10GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka10GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka11GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka11GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka11GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka11GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka12GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka12GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka12GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka12GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka13GatsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka13GatsuColumn.ColumnName)
        End Function

        Public Sub SetZandaka13GatsuNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.Zandaka13GatsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsNaibuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.NaibuCodeColumn.ColumnName)
        End Function

        Public Sub SetNaibuCodeNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.NaibuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeCharColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the last column. After every Set...Null call, a row holds the same values as one
        ''' straight from NewC_ZaiInyoKamokuZandakaKusRow.
        ''' </summary>
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiInyoKamokuZandakaKus.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the four typed row events. It pairs the affected row with the
    ''' DataRowAction taken from the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiInyoKamokuZandakaKusRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Set only in the constructor. There are no setters, so handlers cannot change them.
        ''' </summary>
        Private eventRow As C_ZaiInyoKamokuZandakaKusRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The table passes e.Row cast to the typed class as row; it is stored as given.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiInyoKamokuZandakaKusRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row the action applied to. For deletions, its current values may no longer be
        ''' readable.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiInyoKamokuZandakaKusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' For example Add on an insert, Change on an update and Delete for a deletion, as reported
        ''' by the base event.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature shared by all four typed events; the sender is the table that raises the event.
    ''' </summary>
    Public Delegate Sub C_ZaiInyoKamokuZandakaKusRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiInyoKamokuZandakaKusRowChangeEvent)

End Class
