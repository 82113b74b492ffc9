' Defines a DataSet that holds one table, C_ZaiInyoKamokuInfo, of eleven columns, with a typed
' table, a typed row and a row-change event type nested inside it. The outer class builds the
' table in InitClass. After a clone, an XML read or deserialization it calls InitVars, so that its
' cached table field, and through the table's own InitVars the eleven cached column fields, refer
' to the objects the set actually holds. Rows reach their values only through those cached
' columns, so any path that rebuilds the schema ends with InitVars before row properties are used.
' The table re-raises its base row events as typed events that carry the row and its action.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' CZaiInyoKamokuInfoData
''' </summary>
<Serializable(), _
DesignerCategory("code"), _
System.Diagnostics.DebuggerStepThrough(), _
ToolboxItem(True)> _
Public Class CZaiInyoKamokuInfoData
   Inherits DataSet

   ''' <summary>
   ''' InitClass uses this as the DataSetName, so it names the set, and the root element of its XML,
   ''' when the set is built with the parameterless constructor; a schema read during
   ''' deserialization or ReadXmlSerializable replaces it.
   ''' </summary>
   Public Const TypeDataSetId As String = "CZaiInyoKamokuInfoData"

#Region " TableC_ZaiInyoKamokuInfo "

   ''' <summary>
   ''' CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoDataTable
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class C_ZaiInyoKamokuInfoDataTable
      Inherits DataTable
      Implements IEnumerable

      ''' <summary>
      ''' Cached references to the eleven columns: InitClass creates them, and InitVars re-reads
      ''' them by name. Every typed row accessor goes through them, so a field left Nothing makes
      ''' the matching row accessors throw a NullReferenceException.
      ''' </summary>
      Private columnShiyoKbn As DataColumn
      Private columnKamokuCode As DataColumn
      Private columnKamokuHyojiName As DataColumn
      Private columnKariKashiKbn As DataColumn
      Private columnBSPLKbn As DataColumn
      Private columnSeifuKbn As DataColumn
      Private columnKijunCode As DataColumn
      Private columnNaibuCode As DataColumn
      Private columnShukeiCode As DataColumn
      Private columnZandaka As DataColumn
      Private columnKamokuCodeChar As DataColumn

      ''' <summary>
      ''' Used by the outer set's InitClass and by CreateInstance; the table name given here is the
      ''' key that the outer InitVars and both XML rebuild paths use to find the table.
      ''' </summary>
      Friend Sub New()
         MyBase.New("C_ZaiInyoKamokuInfo")
         InitClass()
      End Sub

      ''' <summary>
      ''' Copies only table-level settings from a table read out of a schema or XML. It adds no
      ''' columns, so the caller must Merge the source set afterwards to bring in columns and rows,
      ''' and then call InitVars. The source table must belong to a DataSet, because its settings
      ''' are compared with that set's. CaseSensitive, Locale and Namespace are set only where the
      ''' source table differs from its set, and otherwise stay inherited from whichever set this
      ''' table joins.
      ''' </summary>
      Friend Sub New(ByVal table As DataTable)
         MyBase.New(table.TableName)
         If table.CaseSensitive <> table.DataSet.CaseSensitive Then
            Me.CaseSensitive = table.CaseSensitive
         End If
         ' Locales are compared by culture name, so en-US against en-US counts as equal and leaves
         ' Locale inherited.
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
      ''' Counts every entry in Rows, including rows marked deleted but not yet accepted;
      ''' Browsable(False) keeps the property out of property grids.
      ''' </summary>
      <Browsable(False)> _
      Public ReadOnly Property Count() As Integer
         Get
            Return Me.Rows.Count
         End Get
      End Property

      ''' <summary>
      ''' Friend accessors for the cached columns; the row class reads each value's column name
      ''' through them.
      ''' </summary>
      Friend ReadOnly Property ShiyoKbnColumn() As DataColumn
         Get
            Return columnShiyoKbn
         End Get
      End Property

      Friend ReadOnly Property KamokuCodeColumn() As DataColumn
         Get
            Return columnKamokuCode
         End Get
      End Property

      Friend ReadOnly Property KamokuHyojiNameColumn() As DataColumn
         Get
            Return columnKamokuHyojiName
         End Get
      End Property

      Friend ReadOnly Property KariKashiKbnColumn() As DataColumn
         Get
            Return columnKariKashiKbn
         End Get
      End Property

      Friend ReadOnly Property BSPLKbnColumn() As DataColumn
         Get
            Return columnBSPLKbn
         End Get
      End Property

      Friend ReadOnly Property SeifuKbnColumn() As DataColumn
         Get
            Return columnSeifuKbn
         End Get
      End Property

      Friend ReadOnly Property KijunCodeColumn() As DataColumn
         Get
            Return columnKijunCode
         End Get
      End Property

      Friend ReadOnly Property NaibuCodeColumn() As DataColumn
         Get
            Return columnNaibuCode
         End Get
      End Property

      Friend ReadOnly Property ShukeiCodeColumn() As DataColumn
         Get
            Return columnShukeiCode
         End Get
      End Property

      Friend ReadOnly Property ZandakaColumn() As DataColumn
         Get
            Return columnZandaka
         End Get
      End Property

      Friend ReadOnly Property KamokuCodeCharColumn() As DataColumn
         Get
            Return columnKamokuCodeChar
         End Get
      End Property

      ''' <summary>
      ''' The cast holds because NewRowFromBuilder makes every row this table creates a
      ''' C_ZaiInyoKamokuInfoRow. An index outside 0 to Count - 1 throws from the Rows collection.
      ''' </summary>
      Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiInyoKamokuInfoRow
         Get
            Return CType(Me.Rows(index), C_ZaiInyoKamokuInfoRow)
         End Get
      End Property

      ''' <summary>
      ''' Typed counterparts of the base row events, raised by the On... overrides below after the
      ''' base events have fired.
      ''' </summary>
      Public Event C_ZaiInyoKamokuInfoRowChanged As C_ZaiInyoKamokuInfoRowChangeEventHandler
      Public Event C_ZaiInyoKamokuInfoRowChanging As C_ZaiInyoKamokuInfoRowChangeEventHandler
      Public Event C_ZaiInyoKamokuInfoRowDeleted As C_ZaiInyoKamokuInfoRowChangeEventHandler
      Public Event C_ZaiInyoKamokuInfoRowDeleting As C_ZaiInyoKamokuInfoRowChangeEventHandler

      ''' <summary>
      ''' Takes a row from NewC_ZaiInyoKamokuInfoRow; the Rows collection throws if the row already
      ''' belongs to a table.
      ''' </summary>
      Public Overloads Sub AddC_ZaiInyoKamokuInfoRow(ByVal row As C_ZaiInyoKamokuInfoRow)
         Me.Rows.Add(row)
      End Sub

      ''' <summary>
      ''' Creates, fills and adds a row in one step. Values are assigned by position, so the
      ''' argument order must match the column order in InitClass: the tenth value lands in Zandaka
      ''' (Decimal) and the eleventh in KamokuCodeChar. Reordering columns in InitClass without
      ''' changing this array would put values in the wrong columns or fail type conversion.
      ''' </summary>
      Public Overloads Function AddC_ZaiInyoKamokuInfoRow(ByVal ShiyoKbn As String, ByVal KamokuCode As Integer, ByVal KamokuHyojiName As String, ByVal KariKashiKbn As String, ByVal BSPLKbn As String, ByVal SeifuKbn As String, ByVal KijunCode As Integer, ByVal NaibuCode As Integer, ByVal ShukeiCode As Integer, ByVal Zandaka As Decimal, ByVal KamokuCodeChar As String) As C_ZaiInyoKamokuInfoRow
         Dim rowC_ZaiInyoKamokuInfoRow As C_ZaiInyoKamokuInfoRow = CType(Me.NewRow, C_ZaiInyoKamokuInfoRow)
         rowC_ZaiInyoKamokuInfoRow.ItemArray = New Object() {ShiyoKbn, KamokuCode, KamokuHyojiName, KariKashiKbn, BSPLKbn, SeifuKbn, KijunCode, NaibuCode, ShukeiCode, Zandaka, KamokuCodeChar}
         Me.Rows.Add(rowC_ZaiInyoKamokuInfoRow)
         Return rowC_ZaiInyoKamokuInfoRow
      End Function

      ''' <summary>
      ''' Yields the base rows typed as Object, so For Each callers must cast each item to
      ''' C_ZaiInyoKamokuInfoRow.
      ''' </summary>
      Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator()
      End Function

      ''' <summary>
      ''' The base Clone builds the copy through CreateInstance, and InitVars then re-reads the
      ''' column fields by name, so that they refer to the copy's columns and not to this table's.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim cln As C_ZaiInyoKamokuInfoDataTable = CType(MyBase.Clone, C_ZaiInyoKamokuInfoDataTable)
         cln.InitVars()
         Return cln
      End Function

      ''' <summary>
      ''' Returning the typed table here is what makes the base Clone produce a
      ''' C_ZaiInyoKamokuInfoDataTable, and the cast in Clone depends on it.
      ''' </summary>
      Protected Overrides Function CreateInstance() As DataTable
         Return New C_ZaiInyoKamokuInfoDataTable()
      End Function

      ''' <summary>
      ''' Re-binds each column field by name. A name that is not in Columns leaves its field
      ''' Nothing, so after a schema read that lacks a column, that column's row accessors fail.
      ''' </summary>
      Friend Sub InitVars()
         columnShiyoKbn = MyBase.Columns("ShiyoKbn")
         columnKamokuCode = MyBase.Columns("KamokuCode")
         columnKamokuHyojiName = MyBase.Columns("KamokuHyojiName")
         columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
         columnBSPLKbn = MyBase.Columns("BSPLKbn")
         columnSeifuKbn = MyBase.Columns("SeifuKbn")
         columnKijunCode = MyBase.Columns("KijunCode")
         columnNaibuCode = MyBase.Columns("NaibuCode")
         columnShukeiCode = MyBase.Columns("ShukeiCode")
         columnZandaka = MyBase.Columns("Zandaka")
         columnKamokuCodeChar = MyBase.Columns("KamokuCodeChar")
      End Sub

      ''' <summary>
      ''' Creates the eleven columns as plain element columns with no expression. The order of the
      ''' Add calls fixes each column's ordinal, and the ItemArray in AddC_ZaiInyoKamokuInfoRow
      ''' relies on that order.
      ''' </summary>
      Private Sub InitClass()
         columnShiyoKbn = New DataColumn("ShiyoKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnShiyoKbn)
         columnKamokuCode = New DataColumn("KamokuCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnKamokuCode)
         columnKamokuHyojiName = New DataColumn("KamokuHyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnKamokuHyojiName)
         columnKariKashiKbn = New DataColumn("KariKashiKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnKariKashiKbn)
         columnBSPLKbn = New DataColumn("BSPLKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnBSPLKbn)
         columnSeifuKbn = New DataColumn("SeifuKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnSeifuKbn)
         columnKijunCode = New DataColumn("KijunCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnKijunCode)
         columnNaibuCode = New DataColumn("NaibuCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnNaibuCode)
         columnShukeiCode = New DataColumn("ShukeiCode", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnShukeiCode)
         columnZandaka = New DataColumn("Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnZandaka)
         columnKamokuCodeChar = New DataColumn("KamokuCodeChar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         MyBase.Columns.Add(columnKamokuCodeChar)
      End Sub

      ''' <summary>
      ''' Returns a detached row with this table's schema; it joins the table only when it is passed
      ''' to AddC_ZaiInyoKamokuInfoRow or Rows.Add.
      ''' </summary>
      Public Function NewC_ZaiInyoKamokuInfoRow() As C_ZaiInyoKamokuInfoRow
         Return CType(Me.NewRow, C_ZaiInyoKamokuInfoRow)
      End Function

      ''' <summary>
      ''' The base NewRow calls this. Building every row as a C_ZaiInyoKamokuInfoRow is what lets
      ''' Item, NewC_ZaiInyoKamokuInfoRow and the event overrides cast without failing.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         Dim rowC_ZaiInyoKamokuInfoRow As DataRow = New C_ZaiInyoKamokuInfoRow(builder)
         Return rowC_ZaiInyoKamokuInfoRow
      End Function

      ''' <summary>
      ''' Tells the base table which row type to use for the row arrays it creates, such as the
      ''' results of Select.
      ''' </summary>
      Protected Overrides Function GetRowType() As System.Type
         Return GetType(C_ZaiInyoKamokuInfoRow)
      End Function

      ''' <summary>
      ''' Base handlers run first and the typed event follows; an exception from a base handler
      ''' stops the typed event from being raised.
      ''' </summary>
      Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
         MyBase.OnRowChanged(e)
         RaiseEvent C_ZaiInyoKamokuInfoRowChanged(Me, New C_ZaiInyoKamokuInfoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuInfoRow), e.Action))
      End Sub

      ''' <summary>
      ''' Fires before the change is applied; an exception from a handler of either event propagates
      ''' and the change is not made.
      ''' </summary>
      Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
         MyBase.OnRowChanging(e)
         RaiseEvent C_ZaiInyoKamokuInfoRowChanging(Me, New C_ZaiInyoKamokuInfoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuInfoRow), e.Action))
      End Sub

      Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
         MyBase.OnRowDeleted(e)
         RaiseEvent C_ZaiInyoKamokuInfoRowDeleted(Me, New C_ZaiInyoKamokuInfoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuInfoRow), e.Action))
      End Sub

      ''' <summary>
      ''' Fires while the row still holds its current values, before it is marked deleted.
      ''' </summary>
      Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
         MyBase.OnRowDeleting(e)
         RaiseEvent C_ZaiInyoKamokuInfoRowDeleting(Me, New C_ZaiInyoKamokuInfoRowChangeEvent(CType(e.Row, C_ZaiInyoKamokuInfoRow), e.Action))
      End Sub

      ''' <summary>
      ''' Removes the row from the collection outright, unlike Delete, so no deleted version remains
      ''' for a later update to see.
      ''' </summary>
      Public Sub RemoveC_ZaiInyoKamokuInfoRow(ByVal row As C_ZaiInyoKamokuInfoRow)
         Me.Rows.Remove(row)
      End Sub

   End Class

   ''' <summary>
   ''' CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoRow
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class C_ZaiInyoKamokuInfoRow
      Inherits DataRow

      ''' <summary>
      ''' Typed owner table, set once in the constructor. Every accessor below reads its column
      ''' fields, so the table's InitVars must have run before any value is read or written.
      ''' </summary>
      Private tableC_ZaiInyoKamokuInfo As C_ZaiInyoKamokuInfoDataTable

      ''' <summary>
      ''' Reached only through the table's NewRowFromBuilder; the base constructor has already set
      ''' Me.Table, so the cast to the typed table succeeds.
      ''' </summary>
      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)
         Me.tableC_ZaiInyoKamokuInfo = CType(Me.Table, C_ZaiInyoKamokuInfoDataTable)
      End Sub

      ''' <summary>
      ''' The N-prefixed properties pass the raw cell through, DBNull included, and accept any
      ''' Object; the column's data type decides whether a value being set converts.
      ''' </summary>
      Public Property NShiyoKbn() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.ShiyoKbnColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.ShiyoKbnColumn.ColumnName) = Value
         End Set
      End Property

      ''' <summary>
      ''' Passes the raw cell, which may be DBNull, to NullReplace.NStr; an InvalidCastException
      ''' from that read is rethrown as a StrongTypingException, with the original as the inner
      ''' exception.
      ''' </summary>
      Public Property ShiyoKbn() As String
         Get
            Try
               Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuInfo.ShiyoKbnColumn.ColumnName))
            Catch e As InvalidCastException
               ' The message says that the value is DBNull and cannot be retrieved; the same
               ' wrapper appears in each typed getter below.
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As String)
            Me(Me.tableC_ZaiInyoKamokuInfo.ShiyoKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NKamokuCode() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeColumn.ColumnName) = Value
         End Set
      End Property

      ''' <summary>
      ''' Same pattern as ShiyoKbn, with NullReplace.NInt producing the Integer read from the Int32
      ''' column.
      ''' </summary>
      Public Property KamokuCode() As Integer
         Get
            Try
               Return NullReplace.NInt(Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As Integer)
            Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NKamokuHyojiName() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.KamokuHyojiNameColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.KamokuHyojiNameColumn.ColumnName) = Value
         End Set
      End Property

      Public Property KamokuHyojiName() As String
         Get
            Try
               Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuInfo.KamokuHyojiNameColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As String)
            Me(Me.tableC_ZaiInyoKamokuInfo.KamokuHyojiNameColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NKariKashiKbn() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.KariKashiKbnColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.KariKashiKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property KariKashiKbn() As String
         Get
            Try
               Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuInfo.KariKashiKbnColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As String)
            Me(Me.tableC_ZaiInyoKamokuInfo.KariKashiKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NBSPLKbn() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.BSPLKbnColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.BSPLKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property BSPLKbn() As String
         Get
            Try
               Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuInfo.BSPLKbnColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As String)
            Me(Me.tableC_ZaiInyoKamokuInfo.BSPLKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NSeifuKbn() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.SeifuKbnColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.SeifuKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property SeifuKbn() As String
         Get
            Try
               Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuInfo.SeifuKbnColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As String)
            Me(Me.tableC_ZaiInyoKamokuInfo.SeifuKbnColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NKijunCode() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.KijunCodeColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.KijunCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property KijunCode() As Integer
         Get
            Try
               Return NullReplace.NInt(Me(Me.tableC_ZaiInyoKamokuInfo.KijunCodeColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As Integer)
            Me(Me.tableC_ZaiInyoKamokuInfo.KijunCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NNaibuCode() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.NaibuCodeColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.NaibuCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NaibuCode() As Integer
         Get
            Try
               Return NullReplace.NInt(Me(Me.tableC_ZaiInyoKamokuInfo.NaibuCodeColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As Integer)
            Me(Me.tableC_ZaiInyoKamokuInfo.NaibuCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NShukeiCode() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.ShukeiCodeColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.ShukeiCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property ShukeiCode() As Integer
         Get
            Try
               Return NullReplace.NInt(Me(Me.tableC_ZaiInyoKamokuInfo.ShukeiCodeColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As Integer)
            Me(Me.tableC_ZaiInyoKamokuInfo.ShukeiCodeColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NZandaka() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.ZandakaColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.ZandakaColumn.ColumnName) = Value
         End Set
      End Property

      ''' <summary>
      ''' Uses NullReplace.NDec to match the Decimal column; the setter stores the Decimal
      ''' unchanged.
      ''' </summary>
      Public Property Zandaka() As Decimal
         Get
            Try
               Return NullReplace.NDec(Me(Me.tableC_ZaiInyoKamokuInfo.ZandakaColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As Decimal)
            Me(Me.tableC_ZaiInyoKamokuInfo.ZandakaColumn.ColumnName) = Value
         End Set
      End Property

      Public Property NKamokuCodeChar() As Object
         Get
            Return Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeCharColumn.ColumnName)
         End Get
         Set(ByVal Value As Object)
            Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeCharColumn.ColumnName) = Value
         End Set
      End Property

      Public Property KamokuCodeChar() As String
         Get
            Try
               Return NullReplace.NStr(Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeCharColumn.ColumnName))
            Catch e As InvalidCastException
               Throw New StrongTypingException("値は DBNull であるため、取得できません。", e)
            End Try
         End Get
         Set(ByVal Value As String)
            Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeCharColumn.ColumnName) = Value
         End Set
      End Property

      ''' <summary>
      ''' IsNull reports whether the cell holds DBNull. Each Set...Null below assigns
      ''' System.Convert.DBNull, the same object as DBNull.Value, after which the N-prefixed getter
      ''' returns DBNull.
      ''' </summary>
      Public Function IsShiyoKbnNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.ShiyoKbnColumn.ColumnName)
      End Function

      Public Sub SetShiyoKbnNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.ShiyoKbnColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsKamokuCodeNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeColumn.ColumnName)
      End Function

      Public Sub SetKamokuCodeNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsKamokuHyojiNameNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.KamokuHyojiNameColumn.ColumnName)
      End Function

      Public Sub SetKamokuHyojiNameNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.KamokuHyojiNameColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsKariKashiKbnNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.KariKashiKbnColumn.ColumnName)
      End Function

      Public Sub SetKariKashiKbnNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.KariKashiKbnColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsBSPLKbnNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.BSPLKbnColumn.ColumnName)
      End Function

      Public Sub SetBSPLKbnNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.BSPLKbnColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsSeifuKbnNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.SeifuKbnColumn.ColumnName)
      End Function

      Public Sub SetSeifuKbnNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsKijunCodeNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.KijunCodeColumn.ColumnName)
      End Function

      Public Sub SetKijunCodeNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.KijunCodeColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsNaibuCodeNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.NaibuCodeColumn.ColumnName)
      End Function

      Public Sub SetNaibuCodeNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.NaibuCodeColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsShukeiCodeNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.ShukeiCodeColumn.ColumnName)
      End Function

      Public Sub SetShukeiCodeNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.ShukeiCodeColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsZandakaNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.ZandakaColumn.ColumnName)
      End Function

      Public Sub SetZandakaNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.ZandakaColumn.ColumnName) = System.Convert.DBNull
      End Sub

      Public Function IsKamokuCodeCharNull() As Boolean
         Return Me.IsNull(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeCharColumn.ColumnName)
      End Function

      Public Sub SetKamokuCodeCharNull()
         Me(Me.tableC_ZaiInyoKamokuInfo.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
      End Sub
   End Class

   ''' <summary>
   ''' CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoRowChangeEvent
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class C_ZaiInyoKamokuInfoRowChangeEvent
      Inherits EventArgs

      ''' <summary>
      ''' Both values are captured when the event is raised and never change. The row is the live
      ''' row, so in a Deleted handler its current values can no longer be read.
      ''' </summary>
      Private eventRow As C_ZaiInyoKamokuInfoRow
      Private eventAction As DataRowAction

      Public Sub New(ByVal row As C_ZaiInyoKamokuInfoRow, ByVal action As DataRowAction)
         MyBase.New()
         Me.eventRow = row
         Me.eventAction = action
      End Sub

      Public ReadOnly Property Row() As C_ZaiInyoKamokuInfoRow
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
   ''' Refers to the set's table: InitClass sets it, InitVars refreshes it, and SchemaChanged
   ''' re-reads it when a table is removed.
   ''' </summary>
   Private tableC_ZaiInyoKamokuInfo As C_ZaiInyoKamokuInfoDataTable

   ''' <summary>
   ''' Builds the table before hooking the collection events, so adding it in InitClass does not
   ''' reach SchemaChanged; later removals of tables or relations do.
   ''' </summary>
   Public Sub New()
      MyBase.New()
      InitClass()
      Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf SchemaChanged
      AddHandler Tables.CollectionChanged, schemaChangedHandler
      AddHandler Relations.CollectionChanged, schemaChangedHandler
   End Sub

   ''' <summary>
   ''' When the stored XmlSchema string is present, the schema is read into a scratch DataSet and an
   ''' empty typed table is added under the same name. Set-level settings are then copied, and Merge
   ''' with MissingSchemaAction.Add brings the columns into that table. Without a schema string it
   ''' falls back to InitClass. GetSerializationData then loads the stored data into whichever table
   ''' now exists.
   ''' </summary>
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
      If Not (strSchema Is Nothing) Then
         Dim ds As DataSet = New DataSet()
         ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
         If Not (ds.Tables("C_ZaiInyoKamokuInfo") Is Nothing) Then
            Me.Tables.Add(New C_ZaiInyoKamokuInfoDataTable(ds.Tables("C_ZaiInyoKamokuInfo")))
         End If
         Me.DataSetName = ds.DataSetName
         Me.Prefix = ds.Prefix
         Me.Namespace = ds.Namespace
         Me.Locale = ds.Locale
         Me.CaseSensitive = ds.CaseSensitive
         Me.EnforceConstraints = ds.EnforceConstraints
         ' Merge must come before InitVars: the typed table starts with no columns, so binding any
         ' earlier would leave every column field Nothing.
         Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
         InitVars()
      Else
         InitClass()
      End If
      GetSerializationData(info, context)
      ' Hooked last, so the table additions above never trigger SchemaChanged.
      Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf SchemaChanged
      AddHandler Tables.CollectionChanged, schemaChangedHandler
      AddHandler Relations.CollectionChanged, schemaChangedHandler
   End Sub

   ''' <summary>
   ''' Hidden from property grids; ShouldSerializeC_ZaiInyoKamokuInfo keeps designer serialization
   ''' from writing this property.
   ''' </summary>
   <Browsable(False), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
   Public ReadOnly Property C_ZaiInyoKamokuInfo() As C_ZaiInyoKamokuInfoDataTable
      Get
         Return Me.tableC_ZaiInyoKamokuInfo
      End Get
   End Property

   ''' <summary>
   ''' The base Clone creates the copy, and InitVars makes the copy's table field refer to the table
   ''' the copy actually holds.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
      Dim cln As CZaiInyoKamokuInfoData = CType(MyBase.Clone, CZaiInyoKamokuInfoData)
      cln.InitVars()
      Return cln
   End Function

   ''' <summary>
   ''' Returning False keeps designer serialization from writing the Tables collection; the
   ''' Relations override below does the same for relations.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function

   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function

   ''' <summary>
   ''' Reset clears the set before it is rebuilt from XML, following the same sequence as the
   ''' deserialization constructor. If the XML has no C_ZaiInyoKamokuInfo table, no typed table is
   ''' added, Merge adds whatever tables the XML does contain as plain DataTables, and InitVars
   ''' leaves the field Nothing.
   ''' </summary>
   Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
      Reset()
      Dim ds As DataSet = New DataSet()
      ds.ReadXml(reader)
      If Not (ds.Tables("C_ZaiInyoKamokuInfo") Is Nothing) Then
         Me.Tables.Add(New C_ZaiInyoKamokuInfoDataTable(ds.Tables("C_ZaiInyoKamokuInfo")))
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
   ''' Writes the current schema into memory and reads it back as an XmlSchema; resetting Position
   ''' to 0 makes the reader start at the beginning of the schema and not at the end of the written
   ''' data.
   ''' </summary>
   Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
      Dim stream As MemoryStream = New MemoryStream()
      WriteXmlSchema(New XmlTextWriter(stream, Nothing))
      stream.Position = 0
      Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
   End Function

   ''' <summary>
   ''' Looks the table up by name. The cast throws if a table of that name exists but is not the
   ''' typed table; if none exists the result is Nothing, and column binding is skipped.
   ''' </summary>
   Friend Sub InitVars()
      tableC_ZaiInyoKamokuInfo = CType(Me.Tables("C_ZaiInyoKamokuInfo"), C_ZaiInyoKamokuInfoDataTable)
      If Not (tableC_ZaiInyoKamokuInfo Is Nothing) Then
         tableC_ZaiInyoKamokuInfo.InitVars()
      End If
   End Sub

   ''' <summary>
   ''' Defaults for a new set: the table inherits the en-US locale and case-insensitive comparison,
   ''' which govern its sorting, filtering and unique-constraint checks; EnforceConstraints is
   ''' switched on.
   ''' </summary>
   Private Sub InitClass()
      Me.DataSetName = TypeDataSetId
      Me.Prefix = ""
      Me.Locale = New System.Globalization.CultureInfo("en-US")
      Me.CaseSensitive = False
      Me.EnforceConstraints = True
      tableC_ZaiInyoKamokuInfo = New C_ZaiInyoKamokuInfoDataTable()
      Me.Tables.Add(tableC_ZaiInyoKamokuInfo)
   End Sub

   ''' <summary>
   ''' Keeps designer serialization from writing the C_ZaiInyoKamokuInfo property.
   ''' </summary>
   Private Function ShouldSerializeC_ZaiInyoKamokuInfo() As Boolean
      Return False
   End Function

   ''' <summary>
   ''' Only removals re-run InitVars, so removing the table sets the field to Nothing; additions and
   ''' other actions leave it as it was.
   ''' </summary>
   Private Sub SchemaChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
      If e.Action = CollectionChangeAction.Remove Then
         InitVars()
      End If
   End Sub

   ''' <summary>
   ''' Signature shared by the four typed row events; the sender is the table that raises them.
   ''' </summary>
   Public Delegate Sub C_ZaiInyoKamokuInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiInyoKamokuInfoRowChangeEvent)

End Class
