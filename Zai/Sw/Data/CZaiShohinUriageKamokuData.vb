' Wraps a single table named "C_ZaiShohinUriageKamoku" with two Int32 columns and two String
' columns in a strongly typed DataSet. The outer class builds or rebuilds that table from scratch,
' from a serialized schema, or from XML, and caches a reference to it. The nested table class
' creates the four columns and caches them in fields, and every accessor of the nested row class
' reaches its value through those cached columns. Whenever tables are rebuilt (deserialization,
' Clone, XML read, table removal), InitVars must run afterwards so the cached table and column
' fields point at the live objects.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

<System.Serializable(),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategory("code"),
 System.ComponentModel.ToolboxItem(True)>
Public Class CZaiShohinUriageKamokuData
    Inherits System.Data.DataSet

    '**********************************************************************
    '*　�����Ă���\�^�t����DataSet��TypeDataSetId���A�����I�Ɏ��R�Ɏg����
    '**********************************************************************
    Public Const TypeDataSetId As String = "CZaiShohinUriageKamokuData"


    ''' <summary>
    ''' Builds the default schema through InitClass, then subscribes SchemaChanged so that later
    ''' table or relation removals re-run InitVars.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()

        ' EndInit() ���Ăяo���Ȃ��ŉ������B
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        ' A single delegate instance serves both collections, so a removal from either Tables or
        ' Relations triggers the same refresh of the cached table field.
        AddHandler Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub


    ''' <summary>
    ''' Deserialization path: if a schema string was stored under "XmlSchema", the typed table and
    ''' dataset settings are rebuilt from it; if not, the default schema from InitClass is used.
    ''' Either way the serialized data is loaded only after the schema is in place.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("C_ZaiShohinUriageKamoku") Is Nothing) Then
                ' The copy constructor takes only table-level settings from the parsed table, not
                ' its columns, so the table starts empty here.
                Tables.Add(New C_ZaiShohinUriageKamokuDataTable(ds.Tables("C_ZaiShohinUriageKamoku")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds the columns (and any other tables) that the
            ' parsed schema has but this set lacks; this is the step that gives the typed table
            ' its four columns on this path.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to follow the Merge, because only now do the columns exist; before this
            ' point the cached column fields would be Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs after the schema is built, so the serialized rows are loaded into columns that
        ' already exist.
        Me.GetSerializationData(info, context)

        ' EndInit() ���Ăяo���Ȃ��ŉ������B
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Relations.CollectionChanged, schemaChangedDelegate
    End Sub


    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
                       Public ReadOnly Property C_ZaiShohinUriageKamoku() As C_ZaiShohinUriageKamokuDataTable
        Get
            ' Returns the cached field, which InitVars sets to Nothing when no table by that name
            ' is present.
            Return Me.tableC_ZaiShohinUriageKamoku
        End Get
    End Property


    ''' <summary>
    ''' The base Clone copies the schema into a new instance, and InitVars then re-binds that
    ''' clone's cached table and column fields to its own tables.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As CZaiShohinUriageKamokuData = CType(MyBase.Clone, CZaiShohinUriageKamokuData)
        cln.InitVars()
        Return cln
    End Function


    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection out of designer-generated code, because
        ' InitClass recreates the table.
        Return False
    End Function


    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are kept out of designer serialization for the same reason as Tables.
        Return False
    End Function


    ''' <summary>
    ''' Same rebuild sequence as the deserialization constructor, except the XML carries the data as
    ''' well, so the Merge brings in rows as well as columns.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Reset empties the set first; otherwise Tables.Add below would fail on a second table
        ' with the same name.
        Me.Reset()
        Dim ds As System.Data.DataSet = New System.Data.DataSet()
        ds.ReadXml(reader)
        ' When the XML has no table by this name, no typed table is added; Merge then adds the
        ' XML's tables as plain DataTables, and InitVars leaves the cached field Nothing.
        If Not (ds.Tables("C_ZaiShohinUriageKamoku") Is Nothing) Then
            Tables.Add(New C_ZaiShohinUriageKamokuDataTable(ds.Tables("C_ZaiShohinUriageKamoku")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        InitVars()
    End Sub


    ''' <summary>
    ''' Writes the current schema into a memory stream and parses it back into an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream so the reader starts at the beginning of the text that was just
        ' written instead of at its end.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function


    ''' <summary>
    ''' Looks the table up by name and re-caches it, then lets the table re-cache its columns; any
    ''' table with this name that is not of the typed class fails the cast.
    ''' </summary>
    Friend Sub InitVars()
        Me.tableC_ZaiShohinUriageKamoku = CType(Tables("C_ZaiShohinUriageKamoku"), C_ZaiShohinUriageKamokuDataTable)
        ' Guards against a missing table, in which case the column caches are left untouched
        ' instead of raising a NullReferenceException.
        If (Not (Me.tableC_ZaiShohinUriageKamoku) Is Nothing) Then
            Me.tableC_ZaiShohinUriageKamoku.InitVars()
        End If
    End Sub


    ''' <summary>
    ''' Fixed dataset settings: culture en-US, case-insensitive comparisons and enforced
    ''' constraints, followed by the one typed table with its four columns.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "CZaiShohinUriageKamokuData"
        Prefix = ""
        Locale = New System.Globalization.CultureInfo("en-US")
        CaseSensitive = False
        EnforceConstraints = True

        Me.tableC_ZaiShohinUriageKamoku = New C_ZaiShohinUriageKamokuDataTable()
        Tables.Add(Me.tableC_ZaiShohinUriageKamoku)
    End Sub


    Private Function ShouldSerializeC_ZaiShohinUriageKamoku() As Boolean
        ' By the designer's ShouldSerialize naming convention, returning False keeps the table
        ' property out of generated code.
        Return False
    End Function


    ''' <summary>
    ''' Acts only on Remove; additions and other collection changes leave the cached fields as they
    ''' are.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Cached typed table, set by InitClass and InitVars and returned by the
    ''' C_ZaiShohinUriageKamoku property.
    ''' </summary>
    Private tableC_ZaiShohinUriageKamoku As C_ZaiShohinUriageKamokuDataTable

    ''' <summary>
    ''' Signature shared by the table's four typed row events.
    ''' </summary>
    Public Delegate Sub C_ZaiShohinUriageKamokuRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiShohinUriageKamokuRowChangeEvent)

    ''' <summary>
    ''' Typed table: defines the columns, produces typed rows, and re-raises the base row events
    ''' with typed arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShohinUriageKamokuDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references read by every row accessor; InitClass creates them and InitVars
        ''' re-finds them by name, so a stale or Nothing field breaks all accessors for that column.
        ''' </summary>
        Private columnShohinUriageKamokuNaibuID As System.Data.DataColumn
        Private columnShohinUriageKamokuCode As System.Data.DataColumn
        Private columnShohinUriageKamokuCodeChar As System.Data.DataColumn
        Private columnShohinUriageHyojiName As System.Data.DataColumn

        Friend Sub New()
            ' This name must match the string the outer class uses in Tables(...) lookups, or
            ' InitVars will not find the table.
            MyBase.New("C_ZaiShohinUriageKamoku")
            InitClass()
        End Sub


        ''' <summary>
        ''' Copies settings only, never columns or rows. CaseSensitive, Locale and Namespace are
        ''' taken over only where the source table differs from its own DataSet, so otherwise they
        ''' follow the set this table joins. The source table must belong to a DataSet, because
        ''' table.DataSet is read unguarded.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so for example a table in en-US within a set
            ' in en-US keeps the default locale.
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


        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count and includes rows marked as deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property ShohinUriageKamokuNaibuIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnShohinUriageKamokuNaibuID
            End Get
        End Property


        Friend ReadOnly Property ShohinUriageKamokuCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnShohinUriageKamokuCode
            End Get
        End Property

        Friend ReadOnly Property ShohinUriageKamokuCodeCharColumn() As System.Data.DataColumn
            Get
                Return Me.columnShohinUriageKamokuCodeChar
            End Get
        End Property

        Friend ReadOnly Property ShohinUriageHyojiNameColumn() As System.Data.DataColumn
            Get
                Return Me.columnShohinUriageHyojiName
            End Get
        End Property


        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiShohinUriageKamokuRow
            Get
                ' The cast relies on every row having been made by NewRowFromBuilder; an index
                ' outside the row range throws from the Rows indexer.
                Return CType(Me.Rows(index), C_ZaiShohinUriageKamokuRow)
            End Get
        End Property


        ''' <summary>
        ''' These four events are raised from the OnRow* overrides below, and only when they have
        ''' subscribers.
        ''' </summary>
        Public Event C_ZaiShohinUriageKamokuRowChanged As C_ZaiShohinUriageKamokuRowChangeEventHandler


        Public Event C_ZaiShohinUriageKamokuRowChanging As C_ZaiShohinUriageKamokuRowChangeEventHandler


        Public Event C_ZaiShohinUriageKamokuRowDeleted As C_ZaiShohinUriageKamokuRowChangeEventHandler


        Public Event C_ZaiShohinUriageKamokuRowDeleting As C_ZaiShohinUriageKamokuRowChangeEventHandler


        Public Overloads Sub AddC_ZaiShohinUriageKamokuRow(ByVal row As C_ZaiShohinUriageKamokuRow)
            Me.Rows.Add(row)
        End Sub


        Public Overloads Function AddC_ZaiShohinUriageKamokuRow(ByVal ShohinUriageKamokuNaibuID As Integer, ByVal ShohinUriageKamokuCode As Integer, ByVal ShohinUriageKamokuCodeChar As String, ByVal ShohinUriageHyojiName As String) As C_ZaiShohinUriageKamokuRow
            Dim rowC_ZaiShohinUriageKamokuRow As C_ZaiShohinUriageKamokuRow = CType(Me.NewRow, C_ZaiShohinUriageKamokuRow)
            ' Values are assigned by position in the column order set by InitClass, so the third
            ' argument lands in ShohinUriageKamokuCodeChar; reordering the columns in InitClass
            ' would silently shift values.
            rowC_ZaiShohinUriageKamokuRow.ItemArray = New Object() {ShohinUriageKamokuNaibuID, ShohinUriageKamokuCode, ShohinUriageKamokuCodeChar, ShohinUriageHyojiName}
            Me.Rows.Add(rowC_ZaiShohinUriageKamokuRow)
            Return rowC_ZaiShohinUriageKamokuRow
        End Function


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object; each item is a C_ZaiShohinUriageKamokuRow because rows
            ' are created by NewRowFromBuilder.
            Return Me.Rows.GetEnumerator
        End Function


        Public Overrides Function Clone() As System.Data.DataTable
            ' Re-binds the clone's column fields to the clone's own columns rather than to this
            ' table's columns.
            Dim cln As C_ZaiShohinUriageKamokuDataTable = CType(MyBase.Clone, C_ZaiShohinUriageKamokuDataTable)
            cln.InitVars()
            Return cln
        End Function


        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base class uses this when cloning or copying, so copies are of the typed class
            ' and still produce typed rows.
            Return New C_ZaiShohinUriageKamokuDataTable()
        End Function


        Friend Sub InitVars()
            ' Each lookup is by column name; a column missing from the schema leaves its field
            ' Nothing.
            Me.columnShohinUriageKamokuNaibuID = MyBase.Columns("ShohinUriageKamokuNaibuID")
            Me.columnShohinUriageKamokuCode = MyBase.Columns("ShohinUriageKamokuCode")
            Me.columnShohinUriageKamokuCodeChar = MyBase.Columns("ShohinUriageKamokuCodeChar")
            Me.columnShohinUriageHyojiName = MyBase.Columns("ShohinUriageHyojiName")
        End Sub


        Private Sub InitClass()

            ' Each column has no expression and maps to an XML element; the order in which the
            ' columns are added here fixes the ItemArray order used by
            ' AddC_ZaiShohinUriageKamokuRow.
            Me.columnShohinUriageKamokuNaibuID = New System.Data.DataColumn("ShohinUriageKamokuNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohinUriageKamokuNaibuID)

            Me.columnShohinUriageKamokuCode = New System.Data.DataColumn("ShohinUriageKamokuCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohinUriageKamokuCode)

            Me.columnShohinUriageKamokuCodeChar = New System.Data.DataColumn("ShohinUriageKamokuCodeChar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohinUriageKamokuCodeChar)

            Me.columnShohinUriageHyojiName = New System.Data.DataColumn("ShohinUriageHyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohinUriageHyojiName)

        End Sub


        Public Function NewC_ZaiShohinUriageKamokuRow() As C_ZaiShohinUriageKamokuRow
            ' The new row is detached until it is passed to AddC_ZaiShohinUriageKamokuRow or
            ' Rows.Add.
            Return CType(Me.NewRow, C_ZaiShohinUriageKamokuRow)
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Makes every row created by NewRow a typed row, which the casts throughout this class
            ' rely on.
            Return New C_ZaiShohinUriageKamokuRow(builder)
        End Function


        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to expect, matching NewRowFromBuilder.
            Return GetType(C_ZaiShohinUriageKamokuRow)
        End Function


        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged listeners are notified before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is checked so that no typed argument object is
            ' built when nobody is listening.
            If Not (Me.C_ZaiShohinUriageKamokuRowChangedEvent Is Nothing) Then
                RaiseEvent C_ZaiShohinUriageKamokuRowChanged(Me, New C_ZaiShohinUriageKamokuRowChangeEvent(CType(e.Row, C_ZaiShohinUriageKamokuRow), e.Action))
            End If
        End Sub


        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, with the same row and action as the base
            ' event.
            MyBase.OnRowChanging(e)
            If Not (Me.C_ZaiShohinUriageKamokuRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiShohinUriageKamokuRowChanging(Me, New C_ZaiShohinUriageKamokuRowChangeEvent(CType(e.Row, C_ZaiShohinUriageKamokuRow), e.Action))
            End If
        End Sub


        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been marked deleted; the row passed in is still the typed
            ' instance.
            MyBase.OnRowDeleted(e)
            If Not (Me.C_ZaiShohinUriageKamokuRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiShohinUriageKamokuRowDeleted(Me, New C_ZaiShohinUriageKamokuRowChangeEvent(CType(e.Row, C_ZaiShohinUriageKamokuRow), e.Action))
            End If
        End Sub


        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted.
            MyBase.OnRowDeleting(e)
            If Not (Me.C_ZaiShohinUriageKamokuRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiShohinUriageKamokuRowDeleting(Me, New C_ZaiShohinUriageKamokuRowChangeEvent(CType(e.Row, C_ZaiShohinUriageKamokuRow), e.Action))
            End If
        End Sub


        Public Sub RemoveC_ZaiShohinUriageKamokuRow(ByVal row As C_ZaiShohinUriageKamokuRow)
            ' Rows.Remove takes the row out of the table at once, unlike DataRow.Delete, which
            ' only marks it for deletion until changes are accepted.
            Me.Rows.Remove(row)
        End Sub

    End Class


    ''' <summary>
    ''' Typed row: each column has an Object property with an N prefix, a typed property, and
    ''' IsNull/SetNull helpers, all addressing the column by name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShohinUriageKamokuRow
        Inherits System.Data.DataRow

        Private tableC_ZaiShohinUriageKamoku As C_ZaiShohinUriageKamokuDataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, so the accessors can reach its column properties.
            Me.tableC_ZaiShohinUriageKamoku = CType(Me.Table, C_ZaiShohinUriageKamokuDataTable)
        End Sub

        ''' <summary>
        ''' Raw access: DBNull passes through the getter unchanged, and the setter stores any value,
        ''' leaving type conversion to the DataRow.
        ''' </summary>
        Public Property NShohinUriageKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ShohinUriageKamokuNaibuID() As Integer
            Get
                Try
                    ' The raw value goes through NullReplace.NInt and is converted to Integer; an
                    ' InvalidCastException from this is rethrown as StrongTypingException with the
                    ' original exception as its inner exception.
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuNaibuIDColumn.ColumnName)), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' Raw Object access for ShohinUriageKamokuCode; DBNull is returned as is.
        ''' </summary>
        Public Property NShohinUriageKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ShohinUriageKamokuCode() As Integer
            Get
                Try
                    ' Same conversion path as ShohinUriageKamokuNaibuID, applied to the code
                    ' column.
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeColumn.ColumnName)), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' Raw Object access for the character code column; DBNull is returned as is.
        ''' </summary>
        Public Property NShohinUriageKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeCharColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeCharColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ShohinUriageKamokuCodeChar() As String
            Get
                Try
                    ' String columns go through NullReplace.NStr instead of NInt; an
                    ' InvalidCastException is rewrapped in the same way as for the integer
                    ' columns.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeCharColumn.ColumnName)), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeCharColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' Raw Object access for the display-name column.
        ''' </summary>
        Public Property NShohinUriageHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageHyojiNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ShohinUriageHyojiName() As String
            Get
                Try
                    ' Same path as ShohinUriageKamokuCodeChar, applied to the display-name column.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageHyojiNameColumn.ColumnName)), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageHyojiNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Function IsShohinUriageKamokuNaibuIDNull() As Boolean
            ' Checks the stored value by column name; use this before the typed getter when DBNull
            ' must be told apart from a replaced value.
            Return Me.IsNull(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuNaibuIDColumn.ColumnName)
        End Function


        Public Sub SetShohinUriageKamokuNaibuIDNull()
            ' After this call the matching N-prefixed property returns DBNull.
            Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsShohinUriageKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeColumn.ColumnName)
        End Function


        Public Sub SetShohinUriageKamokuCodeNull()
            Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsShohinUriageKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeCharColumn.ColumnName)
        End Function


        Public Sub SetShohinUriageKamokuCodeCharNull()
            Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageKamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsShohinUriageHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageHyojiNameColumn.ColumnName)
        End Function


        Public Sub SetShohinUriageHyojiNameNull()
            Me(Me.tableC_ZaiShohinUriageKamoku.ShohinUriageHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class


    ''' <summary>
    ''' Event arguments holding the typed row and the DataRowAction of the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiShohinUriageKamokuRowChangeEvent
        Inherits System.EventArgs

        ''' <summary>
        ''' Set only in the constructor and exposed through read-only properties, so they do not
        ''' change after creation.
        ''' </summary>
        Private eventRow As C_ZaiShohinUriageKamokuRow
        Private eventAction As System.Data.DataRowAction

        Public Sub New(ByVal row As C_ZaiShohinUriageKamokuRow, ByVal action As System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub


        Public ReadOnly Property Row() As C_ZaiShohinUriageKamokuRow
            Get
                Return Me.eventRow
            End Get
        End Property


        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

End Class
