' Defines a DataSet holding one table of seven columns (an Integer, two Strings and four Decimals)
' whose rows, events and accessors are typed. Every construction path either builds the table and
' its columns directly through InitClass, or rebuilds them from an XML schema by adding an empty
' table shell and merging the columns into it. That path then calls InitVars so the cached table
' and column fields point at the live objects. Row properties reach column names only through
' those cached fields, so InitVars must run after any schema change; removals from Tables or
' Relations trigger it through SchemaChanged.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class CZaiNikkeihyoOutputMeisaiData
    Inherits DataSet

    ''' <summary>
    ''' Used as DataSetName only by InitClass; the deserialization and ReadXml paths take the name
    ''' from the incoming schema instead, so DataSetName need not equal this value.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiNikkeihyoOutputMeisaiData"

    ''' <summary>
    ''' Cached reference to the single typed table, refreshed by InitVars; it is Nothing when the
    ''' named table is absent from the schema that was read.
    ''' </summary>
    Private tableC_ZaiNikkeihyoOutputMeisai As C_ZaiNikkeihyoOutputMeisaiDataTable

    ''' <summary>
    ''' Builds the schema first and hooks the handler afterwards, so the table added inside
    ''' InitClass never reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        Call MyBase.New()

        Call Me.InitClass()
        ' One handler instance serves both collections because either kind of removal needs the
        ' same InitVars refresh.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when a schema string was stored, it rebuilds the schema from
    ''' it; otherwise it falls back to the fixed schema from InitClass. In both cases the stored
    ''' data is then loaded by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Call MyBase.New()

        ' CStr of a stored Nothing yields Nothing, which selects the InitClass branch below.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (strSchema IsNot Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The table is matched by exact name; a schema that lacks it leaves no typed table,
            ' and InitVars then sets the cached field to Nothing.
            If (ds.Tables("C_ZaiNikkeihyoOutputMeisai") IsNot Nothing) Then
                ' The copy constructor creates only an empty shell with table-level settings and
                ' no columns; the Merge below supplies the columns.
                Me.Tables.Add(New C_ZaiNikkeihyoOutputMeisaiDataTable(ds.Tables("C_ZaiNikkeihyoOutputMeisai")))
            End If

            ' Dataset-level settings are copied from the parsed schema before merging, so the
            ' merge runs under the incoming case sensitivity and locale rather than those set by
            ' InitClass.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add the merge adds every column of the schema table into
            ' the same-named typed shell, and also any tables the shell list did not cover.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Required here because InitClass was skipped, so the column fields are still Nothing
            ' until they are looked up by name.
            Call Me.InitVars()
        Else
            Call Me.InitClass()
        End If
        Call GetSerializationData(info, context)

        ' Hooked last so neither rebuild path above triggers SchemaChanged.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so callers see Nothing if the table was absent
    ''' when InitVars last ran.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiNikkeihyoOutputMeisai() As C_ZaiNikkeihyoOutputMeisaiDataTable
        Get
            Return Me.tableC_ZaiNikkeihyoOutputMeisai
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies structure without rows; InitVars then points the clone's cached fields
    ''' at the clone's own table and columns instead of objects belonging elsewhere.
    ''' </summary>
    Public Overloads Overrides Function Clone() As DataSet
        Dim cln As CZaiNikkeihyoOutputMeisaiData = DirectCast(MyBase.Clone, CZaiNikkeihyoOutputMeisaiData)
        Call cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False tells the base class and designers not to persist the Tables collection as a
    ''' property of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Clears the set, reads the reader's schema and rows into a plain DataSet, then rebuilds the
    ''' typed table with the same shell-then-merge steps as the deserialization constructor, ending
    ''' with InitVars.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Call Reset()
        Dim ds As System.Data.DataSet = New System.Data.DataSet
        ' ReadXml into an untyped set picks up whatever schema and rows the reader carries, so the
        ' columns present depend on the input.
        ds.ReadXml(reader)

        If (ds.Tables("C_ZaiNikkeihyoOutputMeisai") IsNot Nothing) Then
            Me.Tables.Add(New C_ZaiNikkeihyoOutputMeisaiDataTable(ds.Tables("C_ZaiNikkeihyoOutputMeisai")))
        End If

        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Call Me.InitVars()
    End Sub

    ''' <summary>
    ''' Writes the current schema to memory and parses it back into an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        Call Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required; without it the reader would start at the end of the stream and
        ' find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Re-reads the table by name and refreshes its column fields. DirectCast throws
    ''' InvalidCastException if a table of that name exists but is not the typed class. When the
    ''' table is absent, the field becomes Nothing and no column refresh happens.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.tableC_ZaiNikkeihyoOutputMeisai = DirectCast(MyBase.Tables("C_ZaiNikkeihyoOutputMeisai"), 
            C_ZaiNikkeihyoOutputMeisaiDataTable)
        If (Me.tableC_ZaiNikkeihyoOutputMeisai IsNot Nothing) Then
            Me.tableC_ZaiNikkeihyoOutputMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Fixes the defaults for a freshly built set: invariant en-US locale, case-insensitive
    ''' comparisons and enforced constraints. It then creates the typed table, whose own InitClass
    ''' adds all seven columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableC_ZaiNikkeihyoOutputMeisai = New C_ZaiNikkeihyoOutputMeisaiDataTable
        Me.Tables.Add(Me.tableC_ZaiNikkeihyoOutputMeisai)
    End Sub

    ''' <summary>
    ''' Follows the ShouldSerialize&lt;Property&gt; convention that designers find by reflection;
    ''' False keeps the table property from being persisted on its own.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiNikkeihyoOutputMeisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals call InitVars; additions are left alone because the cached fields only go
    ''' stale when a referenced table disappears.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Call Me.InitVars()
        End If
    End Sub

#Region "C_ZaiNikkeihyoOutputMeisaiDataTable �N���X"
    ''' <summary>
    ''' Typed table whose rows are always C_ZaiNikkeihyoOutputMeisaiRow, because NewRowFromBuilder
    ''' creates that class. It raises typed copies of the four row events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiNikkeihyoOutputMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are set either by InitClass (new tables) or by InitVars (tables built by
        ''' the copy constructor and then merged); until one of these runs they are Nothing.
        ''' </summary>
        Private columnKamokuNaibuID As DataColumn
        Private columnKamokuCode As DataColumn
        Private columnKamokuName As DataColumn
        Private columnZenjitsuZandaka As DataColumn
        Private columnKariKingaku As DataColumn
        Private columnKashiKingaku As DataColumn
        Private columnTojitsuZandaka As DataColumn

        ''' <summary>
        ''' Creates a complete table with all seven columns under the fixed name that the DataSet
        ''' looks up.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiNikkeihyoOutputMeisai")
            Call Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, with no columns or rows, so the caller must merge the
        ''' columns in and then call InitVars. The source table must belong to a DataSet, because
        ''' its DataSet's settings are read for comparison.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(CStr(table.TableName))
            ' Case sensitivity, locale and namespace are set only when the source differs from its
            ' own DataSet, so otherwise the table keeps following whatever DataSet it joins.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name, so "en-US" against "ja-JP" differs and copies the
            ' locale, while two equal names copy nothing.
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
        ''' Mirrors Rows.Count, which also counts rows in the Deleted state until changes are
        ''' accepted.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column accessors expose the cached fields; the row class reads each column's
        ''' ColumnName through them.
        ''' </summary>
        Friend ReadOnly Property KamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property KamokuCodeColumn() As DataColumn
            Get
                Return Me.columnKamokuCode
            End Get
        End Property

        Friend ReadOnly Property KamokuNameColumn() As DataColumn
            Get
                Return Me.columnKamokuName
            End Get
        End Property

        Friend ReadOnly Property ZenjitsuZandakaColumn() As DataColumn
            Get
                Return Me.columnZenjitsuZandaka
            End Get
        End Property

        Friend ReadOnly Property KariKingakuColumn() As DataColumn
            Get
                Return Me.columnKariKingaku
            End Get
        End Property

        Friend ReadOnly Property KashiKingakuColumn() As DataColumn
            Get
                Return Me.columnKashiKingaku
            End Get
        End Property

        Friend ReadOnly Property TojitsuZandakaColumn() As DataColumn
            Get
                Return Me.columnTojitsuZandaka
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiNikkeihyoOutputMeisaiRow
            Get
                Return DirectCast(Me.Rows(index), C_ZaiNikkeihyoOutputMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Each typed event is raised after the base DataTable event, from the matching On*
        ''' override below.
        ''' </summary>
        Public Event C_ZaiNikkeihyoOutputMeisaiRowChanged As C_ZaiNikkeihyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiNikkeihyoOutputMeisaiRowChanging As C_ZaiNikkeihyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiNikkeihyoOutputMeisaiRowDeleted As C_ZaiNikkeihyoOutputMeisaiRowChangeEventHandler
        Public Event C_ZaiNikkeihyoOutputMeisaiRowDeleting As C_ZaiNikkeihyoOutputMeisaiRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow; the Rows collection rejects rows belonging
        ''' to another table.
        ''' </summary>
        Public Overloads Sub AddC_ZaiNikkeihyoOutputMeisaiRow(ByVal row As C_ZaiNikkeihyoOutputMeisaiRow)
            Me.Rows.Add(DirectCast(row, DataRow))
        End Sub

        ''' <summary>
        ''' Fills the row through ItemArray, so argument order must match the column order from
        ''' InitClass. For example, calling it with (7, "A1", "N", 500D, 200D, 50D, 650D) stores 500
        ''' in ZenjitsuZandaka, 200 in KariKingaku, 50 in KashiKingaku and 650 in TojitsuZandaka.
        ''' </summary>
        Public Overloads Function AddC_ZaiNikkeihyoOutputMeisaiRow(ByVal KamokuNaibuID As Integer, ByVal KamokuCode As String, ByVal KamokuName As String, ByVal ZenjitsuZandaka As Decimal, ByVal KariKingaku As Decimal, ByVal KashiKingaku As Decimal, ByVal TojitsuZandaka As Decimal) As C_ZaiNikkeihyoOutputMeisaiRow
            Dim row As C_ZaiNikkeihyoOutputMeisaiRow = DirectCast(Me.NewRow, C_ZaiNikkeihyoOutputMeisaiRow)
            row.ItemArray = New Object() {KamokuNaibuID, KamokuCode, KamokuName, ZenjitsuZandaka, KariKingaku, KashiKingaku, TojitsuZandaka}
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Enumerates the Rows collection, so items come back as Object and need a cast to the
        ''' typed row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base clone's columns need not be the objects cached by the new instance's InitClass,
        ''' so InitVars looks them up by name again.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim localDataTable As C_ZaiNikkeihyoOutputMeisaiDataTable = DirectCast(MyBase.Clone, C_ZaiNikkeihyoOutputMeisaiDataTable)
            localDataTable.InitVars()
            Return localDataTable
        End Function

        ''' <summary>
        ''' The base class calls this when it copies the table, which makes clones and copies the
        ''' typed class rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiNikkeihyoOutputMeisaiDataTable
        End Function

        ''' <summary>
        ''' Looks up columns by name; a column missing from a merged schema leaves its field
        ''' Nothing, and the matching row property then fails when it reads ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKamokuNaibuID = Columns("KamokuNaibuID")
            Me.columnKamokuCode = Columns("KamokuCode")
            Me.columnKamokuName = Columns("KamokuName")
            Me.columnZenjitsuZandaka = Columns("ZenjitsuZandaka")
            Me.columnKariKingaku = Columns("KariKingaku")
            Me.columnKashiKingaku = Columns("KashiKingaku")
            Me.columnTojitsuZandaka = Columns("TojitsuZandaka")
        End Sub

        ''' <summary>
        ''' The order of these Add calls fixes the ItemArray positions used by
        ''' AddC_ZaiNikkeihyoOutputMeisaiRow. No column is given a default, and none has AllowDBNull
        ''' changed from the DataColumn default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnKamokuNaibuID = New DataColumn("KamokuNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuNaibuID)
            Me.columnKamokuCode = New DataColumn("KamokuCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuCode)
            Me.columnKamokuName = New DataColumn("KamokuName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuName)
            Me.columnZenjitsuZandaka = New DataColumn("ZenjitsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenjitsuZandaka)
            Me.columnKariKingaku = New DataColumn("KariKingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKingaku)
            Me.columnKashiKingaku = New DataColumn("KashiKingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiKingaku)
            Me.columnTojitsuZandaka = New DataColumn("TojitsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTojitsuZandaka)
        End Sub

        ''' <summary>
        ''' Returns a detached row; it joins the table only when passed to an Add method.
        ''' </summary>
        Public Function NewC_ZaiNikkeihyoOutputMeisaiRow() As C_ZaiNikkeihyoOutputMeisaiRow
            Return DirectCast(Me.NewRow, C_ZaiNikkeihyoOutputMeisaiRow)
        End Function

        ''' <summary>
        ''' Every row the base class creates goes through here, which is what makes the DirectCasts
        ''' in Item and the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiNikkeihyoOutputMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable as this table's row type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiNikkeihyoOutputMeisaiRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event carries the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent C_ZaiNikkeihyoOutputMeisaiRowChanged(Me, New C_ZaiNikkeihyoOutputMeisaiRowChangeEvent(DirectCast(e.Row, C_ZaiNikkeihyoOutputMeisaiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent C_ZaiNikkeihyoOutputMeisaiRowChanging(Me, New C_ZaiNikkeihyoOutputMeisaiRowChangeEvent(DirectCast(e.Row, C_ZaiNikkeihyoOutputMeisaiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent C_ZaiNikkeihyoOutputMeisaiRowDeleted(Me, New C_ZaiNikkeihyoOutputMeisaiRowChangeEvent(DirectCast(e.Row, C_ZaiNikkeihyoOutputMeisaiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent C_ZaiNikkeihyoOutputMeisaiRowDeleting(Me, New C_ZaiNikkeihyoOutputMeisaiRowChangeEvent(DirectCast(e.Row, C_ZaiNikkeihyoOutputMeisaiRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out immediately rather than leaving it marked Deleted as
        ''' DataRow.Delete would, so no pending deletion remains for an update.
        ''' </summary>
        Public Sub RemoveC_ZaiNikkeihyoOutputMeisaiRow(ByVal row As C_ZaiNikkeihyoOutputMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
#End Region

#Region "C_ZaiNikkeihyoOutputMeisaiRow �N���X"
    ''' <summary>
    ''' Typed row whose properties address columns by the names held in the owning table's cached
    ''' column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiNikkeihyoOutputMeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Set once at construction from the row's table; every property reads column names through
        ''' it.
        ''' </summary>
        Private tableC_ZaiNikkeihyoOutputMeisai As C_ZaiNikkeihyoOutputMeisaiDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiNikkeihyoOutputMeisai = DirectCast(Me.Table, C_ZaiNikkeihyoOutputMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties pass the raw Object through, so they can read or store
        ''' DBNull.Value, which the typed property of the same column cannot.
        ''' </summary>
        Public Property NKamokuNaibuID() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter routes the stored value through NullReplace; any InvalidCastException on the
        ''' way is rethrown as StrongTypingException. The setter stores the boxed Integer directly.
        ''' </summary>
        Public Property KamokuNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuCode() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as KamokuNaibuID, with NullReplace.NStr and a String setter.
        ''' </summary>
        Public Property KamokuCode() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKamokuName() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZenjitsuZandaka() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.ZenjitsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.ZenjitsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as KamokuNaibuID, with NullReplace.NDec and a Decimal setter; the three
        ''' Decimal properties below follow it too.
        ''' </summary>
        Public Property ZenjitsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.ZenjitsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.ZenjitsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKariKingaku() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KariKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KariKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KariKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KariKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KariKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashiKingaku() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KashiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashiKingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KashiKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.KashiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTojitsuZandaka() As Object
            Get
                Return MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.TojitsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.TojitsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property TojitsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.TojitsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                MyBase.Item(Me.tableC_ZaiNikkeihyoOutputMeisai.TojitsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks the stored value for DBNull by column name; use this before the typed getter when
        ''' a column may be empty.
        ''' </summary>
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNaibuIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull through the row's default indexer; the other Set...Null methods below do
        ''' the same for their columns.
        ''' </summary>
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuCodeColumn.ColumnName)
        End Function

        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKamokuNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNameColumn.ColumnName)
        End Function

        Public Sub SetKamokuNameNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.KamokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZenjitsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.ZenjitsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetZenjitsuZandakaNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.ZenjitsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKariKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.KariKingakuColumn.ColumnName)
        End Function

        Public Sub SetKariKingakuNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.KariKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.KashiKingakuColumn.ColumnName)
        End Function

        Public Sub SetKashiKingakuNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.KashiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTojitsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiNikkeihyoOutputMeisai.TojitsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetTojitsuZandakaNull()
            Me(Me.tableC_ZaiNikkeihyoOutputMeisai.TojitsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
#End Region

#Region "C_ZaiNikkeihyoOutputMeisaiRowChangeEvent �N���X"
    ''' <summary>
    ''' Event arguments that pair the typed row with the DataRowAction reported by the base event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiNikkeihyoOutputMeisaiRowChangeEvent
        Inherits EventArgs

        Private eventRow As C_ZaiNikkeihyoOutputMeisaiRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As C_ZaiNikkeihyoOutputMeisaiRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiNikkeihyoOutputMeisaiRow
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
#End Region

    ''' <summary>
    ''' Handler signature shared by all four typed row events of the table.
    ''' </summary>
    Public Delegate Sub C_ZaiNikkeihyoOutputMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiNikkeihyoOutputMeisaiRowChangeEvent)
End Class
