' Defines a typed ADO.NET DataSet holding one table of seven columns: an integer, a Boolean, a
' date and four strings. The outer class builds the table or rebuilds it from serialized schema or
' XML, and keeps a reference to it in a field that InitVars refreshes after cloning,
' deserialization or removal of a table. The nested table class creates and caches its columns,
' hands out typed rows, and re-raises the base row events with a typed argument class. The row
' class reads and writes each column by name through the table's cached column fields. Those
' fields are Nothing until InitClass or InitVars has run, so every construction path calls one of
' them before rows are used.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ComponentModel
Imports System.Runtime.Serialization

'''<summary>
'''CZaiKb2SankiHikakuBsKoseiHeaderData �́A����\���̒l�f�[�^�Z�b�g�ł��B
'''</summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThrough(), _
    System.ComponentModel.DesignerCategory("code"), _
    System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiKb2SankiHikakuBsKoseiHeaderData
    Inherits DataSet

    ''' <summary>
    ''' �^��`�f�[�^�Z�b�gID
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiKb2SankiHikakuBsKoseiHeaderData"
    ''' <summary>
    ''' Cached typed table, set by InitClass or InitVars; it stays Nothing when a deserialized
    ''' schema or XML had no table by this name, and then the typed property returns Nothing.
    ''' </summary>
    Private tableC_ZaiKb2SankiHikakuBsKoseiHeader As C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable

    '<summary>
    '�ȕ������ꂽ�R���X�g���N�^ - CZaiKb2SankiHikakuBsKoseiHeaderData �̃C���X�^���X�����\�z���܂��B
    '</summary>
    Public Sub New()
        MyBase.New()
        ' InitClass runs before the handlers are attached, so adding the default table raises
        ' nothing here; SchemaChanged would ignore an add anyway.
        InitClass()
        ' One handler watches both the table and relation collections; any removal reruns InitVars
        ' so the cached field does not keep pointing at a table that has left the set.
        Dim schemaChangedHandler1 As New CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
    End Sub

    '<summary>
    '�V���A��������ꂽ�R���X�g���N�^ - CZaiKb2SankiHikakuBsKoseiHeaderData �̃C���X�^���X���V���A���������܂��B
    '</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' The schema string is stored under the "XmlSchema" key; when that value is Nothing the
        ' Else branch builds the default schema through InitClass instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is loaded into a scratch DataSet first, so the typed table can be made
            ' from the scratch table and copy its table-level settings.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("C_ZaiKb2SankiHikakuBsKoseiHeader") Is Nothing) Then
                ' The typed table is added with no columns, because its copying constructor takes
                ' only settings; the columns arrive with the Merge below.
                Me.Tables.Add(New C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable(ds.Tables("C_ZaiKb2SankiHikakuBsKoseiHeader")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add the merge adds to this set's same-named table the
            ' columns it lacks, and any other tables as plain DataTables; preserveChanges False
            ' lets the incoming values win.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge: only then do the columns exist, so the cached column
            ' fields can bind to them.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Row data is read from the serialization info only after the schema is complete, so the
        ' values have columns to land in.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, once the rebuilt schema is in place, matching the
        ' parameterless constructor.
        Dim schemaChangedHandler As New CollectionChangeEventHandler(AddressOf SchemaChanged)
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    '<summary>C_ZaiKb2SankiHikakuBsKoseiHeader �e�[�u�����擾���܂��B</summary>
    <Browsable(False), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiKb2SankiHikakuBsKoseiHeader() As C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable
        Get
            Return Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' InitVars rebinds the clone's cached table and column fields to the tables the clone
        ' actually holds, so they do not refer to this instance's objects.
        Dim cln As CZaiKb2SankiHikakuBsKoseiHeaderData = CType(MyBase.Clone, CZaiKb2SankiHikakuBsKoseiHeaderData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False tells the base DataSet that the Tables collection needs no serialization of
    ''' its own; the serialization constructor rebuilds tables from the "XmlSchema" string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: the Relations collection is not serialized on its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reset empties this set, including the table made by the constructor, so everything is
    ''' rebuilt from the XML; the reader's data and any inline schema go into a scratch set first.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Me.Reset()
        Dim ds As New DataSet
        ds.ReadXml(reader)
        ' If the XML has no table by this name, no typed table is added; Merge may still bring in
        ' other tables as plain DataTables, and InitVars then leaves the cached field Nothing.
        If Not (ds.Tables("C_ZaiKb2SankiHikakuBsKoseiHeader") Is Nothing) Then
            Me.Tables.Add(New C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable(ds.Tables("C_ZaiKb2SankiHikakuBsKoseiHeader")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' As in the serialization constructor, the merge supplies the columns of the empty typed
        ' table and copies the rows read from the XML.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' The schema is written to a memory stream and parsed back into an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding to 0 is required: after writing, the stream position sits at the end, and the
        ' reader would find no XML to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        ' CType yields Nothing when no table has this name; a table with the name that is a plain
        ' DataTable would make the cast throw InvalidCastException.
        Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader = CType(Me.Tables("C_ZaiKb2SankiHikakuBsKoseiHeader"), C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable)
        If Not (Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader Is Nothing) Then
            Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema: set name from TypeDataSetId, a fixed en-US locale,
    ''' case-insensitive string comparison and enforced constraints, then creates the typed table
    ''' and adds it.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader = New C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable
        Me.Tables.Add(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader)
    End Sub

    ''' <summary>
    ''' By the designer's ShouldSerialize naming pattern, returning False keeps the typed table
    ''' property out of designer-generated code.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiKb2SankiHikakuBsKoseiHeader() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals rerun InitVars; adds and refreshes are ignored because each construction path
    ''' calls InitClass or InitVars itself.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Delegate type for the four typed row events of the nested table; the argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent)

    '''<summary>
    '''C_ZaiKb2SankiHikakuBsKoseiHeader �e�[�u���p�̕\���B
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields, filled by InitClass for a freshly built table or by InitVars when the
        ''' columns came from a merge or a clone; the row class reads their ColumnName on every
        ''' access.
        ''' </summary>
        Private columnShiteiTsukisu As DataColumn
        Private columnKessanShiwakeKbn As DataColumn
        Private columnHyojiJigyoNendo As DataColumn
        Private columnHyojiHeaderZenzenki As DataColumn
        Private columnHyojiHeaderZenki As DataColumn
        Private columnHyojiHeaderToki As DataColumn
        Private columnHyojiKbnText As DataColumn

        ''' <summary>
        ''' Builds the table with its seven columns; used by the outer InitClass and by
        ''' CreateInstance.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiKb2SankiHikakuBsKoseiHeader")
            InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, no columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the source's DataSet, otherwise the
        ''' table takes them from the set it joins. The source table must belong to a DataSet, or
        ''' the comparisons throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so "en-US" against "ja-JP" copies the table's
            ' locale, while two equal names leave it to the containing set.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are counted too.
        ''' </summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property ShiteiTsukisuColumn() As DataColumn
            Get
                Return Me.columnShiteiTsukisu
            End Get
        End Property

        Friend ReadOnly Property KessanShiwakeKbnColumn() As DataColumn
            Get
                Return Me.columnKessanShiwakeKbn
            End Get
        End Property

        Friend ReadOnly Property HyojiJigyoNendoColumn() As DataColumn
            Get
                Return Me.columnHyojiJigyoNendo
            End Get
        End Property

        Friend ReadOnly Property HyojiHeaderZenzenkiColumn() As DataColumn
            Get
                Return Me.columnHyojiHeaderZenzenki
            End Get
        End Property

        Friend ReadOnly Property HyojiHeaderZenkiColumn() As DataColumn
            Get
                Return Me.columnHyojiHeaderZenki
            End Get
        End Property

        Friend ReadOnly Property HyojiHeaderTokiColumn() As DataColumn
            Get
                Return Me.columnHyojiHeaderToki
            End Get
        End Property

        Friend ReadOnly Property HyojiKbnTextColumn() As DataColumn
            Get
                Return Me.columnHyojiKbnText
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index to the typed row; an index outside 0 to Count - 1 throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKb2SankiHikakuBsKoseiHeaderRow
            Get
                Return CType(Me.Rows(index), C_ZaiKb2SankiHikakuBsKoseiHeaderRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base RowChanged event, from OnRowChanged.
        ''' </summary>
        Public Event C_ZaiKb2SankiHikakuBsKoseiHeaderRowChanged As C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEventHandler

        Public Event C_ZaiKb2SankiHikakuBsKoseiHeaderRowChanging As C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEventHandler

        Public Event C_ZaiKb2SankiHikakuBsKoseiHeaderRowDeleted As C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEventHandler

        Public Event C_ZaiKb2SankiHikakuBsKoseiHeaderRowDeleting As C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow and not be in any table yet; otherwise the
        ''' Rows collection throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddC_ZaiKb2SankiHikakuBsKoseiHeaderRow(ByVal row As C_ZaiKb2SankiHikakuBsKoseiHeaderRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiKb2SankiHikakuBsKoseiHeaderRow(ByVal ShiteiTsukisu As Integer, ByVal KessanShiwakeKbn As Boolean, ByVal HyojiJigyoNendo As Date, ByVal HyojiHeaderZenzenki As String, ByVal HyojiHeaderZenki As String, ByVal HyojiHeaderToki As String, ByVal HyojiKbnText As String) As C_ZaiKb2SankiHikakuBsKoseiHeaderRow
            Dim rowC_ZaiKb2SankiHikakuBsKoseiHeaderRow As C_ZaiKb2SankiHikakuBsKoseiHeaderRow = CType(Me.NewRow, C_ZaiKb2SankiHikakuBsKoseiHeaderRow)
            ' The array order must match the column order in InitClass. For example, (12, True, d,
            ' "a", "b", "c", "x") puts 12 in ShiteiTsukisu, True in KessanShiwakeKbn and "x" in
            ' HyojiKbnText; reordering columns would shift values into other columns or fail
            ' conversion.
            rowC_ZaiKb2SankiHikakuBsKoseiHeaderRow.ItemArray = New Object() {ShiteiTsukisu, KessanShiwakeKbn, HyojiJigyoNendo, HyojiHeaderZenzenki, HyojiHeaderZenki, HyojiHeaderToki, HyojiKbnText}
            Me.Rows.Add(rowC_ZaiKb2SankiHikakuBsKoseiHeaderRow)
            Return rowC_ZaiKb2SankiHikakuBsKoseiHeaderRow
        End Function

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, including rows marked Deleted; callers cast
        ''' each one to the typed row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable = CType(MyBase.Clone, C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable)
            ' Rebinds the clone's cached column fields to its own columns.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base table create instances of this typed class rather than a plain DataTable;
        ''' the new instance runs InitClass and gets the seven columns.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable
        End Function

        Friend Sub InitVars()
            ' Columns(name) returns Nothing for a missing name, so a missing column leaves its
            ' field Nothing, and the typed row accessors for it then fail with
            ' NullReferenceException.
            Me.columnShiteiTsukisu = MyBase.Columns("ShiteiTsukisu")
            Me.columnKessanShiwakeKbn = MyBase.Columns("KessanShiwakeKbn")
            Me.columnHyojiJigyoNendo = MyBase.Columns("HyojiJigyoNendo")
            Me.columnHyojiHeaderZenzenki = MyBase.Columns("HyojiHeaderZenzenki")
            Me.columnHyojiHeaderZenki = MyBase.Columns("HyojiHeaderZenki")
            Me.columnHyojiHeaderToki = MyBase.Columns("HyojiHeaderToki")
            Me.columnHyojiKbnText = MyBase.Columns("HyojiKbnText")
        End Sub

        Private Sub InitClass()
            ' Order here fixes the ItemArray order used by the
            ' AddC_ZaiKb2SankiHikakuBsKoseiHeaderRow overload; MappingType.Element writes each
            ' value as a child element in XML.
            Me.columnShiteiTsukisu = New DataColumn("ShiteiTsukisu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiteiTsukisu)
            Me.columnKessanShiwakeKbn = New DataColumn("KessanShiwakeKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessanShiwakeKbn)
            Me.columnHyojiJigyoNendo = New DataColumn("HyojiJigyoNendo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiJigyoNendo)
            Me.columnHyojiHeaderZenzenki = New DataColumn("HyojiHeaderZenzenki", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiHeaderZenzenki)
            Me.columnHyojiHeaderZenki = New DataColumn("HyojiHeaderZenki", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiHeaderZenki)
            Me.columnHyojiHeaderToki = New DataColumn("HyojiHeaderToki", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiHeaderToki)
            Me.columnHyojiKbnText = New DataColumn("HyojiKbnText", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiKbnText)
        End Sub

        Public Function NewC_ZaiKb2SankiHikakuBsKoseiHeaderRow() As C_ZaiKb2SankiHikakuBsKoseiHeaderRow
            ' NewRow goes through NewRowFromBuilder, so the cast always holds; the row stays
            ' detached until added.
            Return CType(Me.NewRow, C_ZaiKb2SankiHikakuBsKoseiHeaderRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Base hook that makes every row of this table a typed row, which the casts in the
            ' indexer and events depend on.
            Return New C_ZaiKb2SankiHikakuBsKoseiHeaderRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row type to use when it builds row arrays.
            Return GetType(C_ZaiKb2SankiHikakuBsKoseiHeaderRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed subscribers.
            MyBase.OnRowChanged(e)
            ' e.Row is cast to the typed row, which holds because NewRowFromBuilder creates every
            ' row of this table.
            RaiseEvent C_ZaiKb2SankiHikakuBsKoseiHeaderRowChanged(Me, New C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiHeaderRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiKb2SankiHikakuBsKoseiHeaderRowChanging(Me, New C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiHeaderRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiKb2SankiHikakuBsKoseiHeaderRowDeleted(Me, New C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiHeaderRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiKb2SankiHikakuBsKoseiHeaderRowDeleting(Me, New C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent(CType(e.Row, C_ZaiKb2SankiHikakuBsKoseiHeaderRow), e.Action))
        End Sub

        Public Sub RemoveC_ZaiKb2SankiHikakuBsKoseiHeaderRow(ByVal row As C_ZaiKb2SankiHikakuBsKoseiHeaderRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' deletion is left for a later update.
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''C_ZaiKb2SankiHikakuBsKoseiHeader ���̂R�s�ɏ����p�̕\���B
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKb2SankiHikakuBsKoseiHeaderRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, captured once at construction from the builder; each accessor looks
        ''' up its column name through it.
        ''' </summary>
        Private tableC_ZaiKb2SankiHikakuBsKoseiHeader As C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader = CType(Me.Table, C_ZaiKb2SankiHikakuBsKoseiHeaderDataTable)
        End Sub

        ''' <summary>
        ''' N-prefixed properties pass the raw object, DBNull included, with no conversion.
        ''' </summary>
        Public Property NShiteiTsukisu() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.ShiteiTsukisuColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.ShiteiTsukisuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiteiTsukisu() As Integer
            Get
                Try
                    ' The value goes through NullReplace.NInt; an InvalidCastException from it is
                    ' rethrown as StrongTypingException with the original as inner exception.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.ShiteiTsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The setter boxes the value into the column by name; Nothing is never stored
                ' through this typed setter, only through the N-prefixed one or
                ' SetShiteiTsukisuNull.
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.ShiteiTsukisuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKessanShiwakeKbn() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.KessanShiwakeKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.KessanShiwakeKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property KessanShiwakeKbn() As Boolean
            Get
                Try
                    ' Same pattern as ShiteiTsukisu, converting through NullReplace.NBool.
                    Return NullReplace.NBool(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.KessanShiwakeKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.KessanShiwakeKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHyojiJigyoNendo() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiJigyoNendoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiJigyoNendoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property HyojiJigyoNendo() As Date
            Get
                Try
                    ' Unlike the other typed getters, this one casts directly, so a DBNull value
                    ' throws InvalidCastException, which becomes StrongTypingException; check
                    ' IsHyojiJigyoNendoNull first.
                    Return CType(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiJigyoNendoColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiJigyoNendoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHyojiHeaderZenzenki() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenzenkiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenzenkiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property HyojiHeaderZenzenki() As String
            Get
                Try
                    ' Converted through NullReplace.NStr; an InvalidCastException from it is
                    ' rethrown as StrongTypingException.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenzenkiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenzenkiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHyojiHeaderZenki() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenkiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenkiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property HyojiHeaderZenki() As String
            Get
                Try
                    ' Same conversion as HyojiHeaderZenzenki, for the HyojiHeaderZenki column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenkiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenkiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHyojiHeaderToki() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderTokiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderTokiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property HyojiHeaderToki() As String
            Get
                Try
                    ' Same conversion as HyojiHeaderZenzenki, for the HyojiHeaderToki column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderTokiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderTokiColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHyojiKbnText() As System.Object
            Get
                Return Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiKbnTextColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Object)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiKbnTextColumn.ColumnName) = Value
            End Set
        End Property

        Public Property HyojiKbnText() As String
            Get
                Try
                    ' Same conversion as HyojiHeaderZenzenki, for the HyojiKbnText column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiKbnTextColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiKbnTextColumn.ColumnName) = Value
            End Set
        End Property

        Public Function IsShiteiTsukisuNull() As Boolean
            ' True when the column holds DBNull; for HyojiJigyoNendo this check is what keeps its
            ' typed getter from throwing.
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.ShiteiTsukisuColumn.ColumnName)
        End Function

        Public Sub SetShiteiTsukisuNull()
            ' Stores DBNull, after which the N-prefixed getter returns DBNull and the typed getter
            ' goes through NullReplace.NInt.
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.ShiteiTsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.KessanShiwakeKbnColumn.ColumnName)
        End Function

        Public Sub SetKessanShiwakeKbnNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.KessanShiwakeKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiJigyoNendoColumn.ColumnName)
        End Function

        Public Sub SetHyojiJigyoNendoNull()
            ' After this call the typed HyojiJigyoNendo getter throws StrongTypingException until
            ' a date is set again.
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiJigyoNendoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiHeaderZenzenkiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenzenkiColumn.ColumnName)
        End Function

        Public Sub SetHyojiHeaderZenzenkiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenzenkiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiHeaderZenkiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenkiColumn.ColumnName)
        End Function

        Public Sub SetHyojiHeaderZenkiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderZenkiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiHeaderTokiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderTokiColumn.ColumnName)
        End Function

        Public Sub SetHyojiHeaderTokiNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiHeaderTokiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHyojiKbnTextNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiKbnTextColumn.ColumnName)
        End Function

        Public Sub SetHyojiKbnTextNull()
            Me(Me.tableC_ZaiKb2SankiHikakuBsKoseiHeader.HyojiKbnTextColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent �s�Ȃ��x�N�g�Ƀg���K�������f�[�^���
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiKb2SankiHikakuBsKoseiHeaderRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action are set only by the constructor and exposed read-only, so handlers cannot
        ''' change what they were told.
        ''' </summary>
        Private eventRow As C_ZaiKb2SankiHikakuBsKoseiHeaderRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Built by the table's On* overrides from the base event's row, cast to the typed row, and
        ''' its DataRowAction.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiKb2SankiHikakuBsKoseiHeaderRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiKb2SankiHikakuBsKoseiHeaderRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction passed by the base event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
