Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Library

'''<summary>
'''�t���[�����[�N�p�f�[�^�Z�b�g
'''</summary>
<Serializable(), _
System.ComponentModel.ToolboxItem(True), _
System.Diagnostics.DebuggerStepThrough(), _
System.ComponentModel.DesignerCategory("code")> _
Public Class CZaiCFChoseiKamokuInyoJoinCFZandakaData
    Inherits DataSet

    Public Const TypeDataSetId As String = "CZaiCFChoseiKamokuInyoJoinCFZandakaData"

    Private tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka As C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable

#Region " �R���X�g���N�^ "
    Public Sub New()
        MyBase.New()
        InitClass()

        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("C_ZaiCFChoseiKamokuInyoJoinCFZandaka") Is Nothing) Then
                Me.Tables.Add(New C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable(ds.Tables("C_ZaiCFChoseiKamokuInyoJoinCFZandaka")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf SchemaChanged
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub
#End Region

#Region " �e�[�u����` "
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
    System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property C_ZaiCFChoseiKamokuInyoJoinCFZandaka() As C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable
        Get
            Return Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka
        End Get
    End Property
#End Region

#Region " DataSet�I�[�o�[���C�h "
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiCFChoseiKamokuInyoJoinCFZandakaData = CType(MyBase.Clone, CZaiCFChoseiKamokuInyoJoinCFZandakaData)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Reset()
        Dim ds As New DataSet
        ds.ReadXml(reader)
        If Not (ds.Tables("C_ZaiCFChoseiKamokuInyoJoinCFZandaka") Is Nothing) Then
            Me.Tables.Add(New C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable(ds.Tables("C_ZaiCFChoseiKamokuInyoJoinCFZandaka")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
        Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka = CType(Me.Tables("C_ZaiCFChoseiKamokuInyoJoinCFZandaka"), C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable)
        If Not (Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka Is Nothing) Then
            Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True

        Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka = New C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable
        Me.Tables.Add(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka)
    End Sub

    Private Function ShouldSerializeC_ZaiCFChoseiKamokuInyoJoinCFZandaka() As Boolean
        Return False
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub
#End Region

#Region " C_ZaiCFChoseiKamokuInyoCFZandaka �o�̓e�[�u����` "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        Private columnChoseiInputKbn As DataColumn
        Private columnChoseiKamokuNaibuID As DataColumn
        Private columnShikibetsuKamokuKbn As DataColumn
        Private columnShikibetsuKamokuNaibuID As DataColumn
        Private columnHojoNaibuID As DataColumn
        Private columnKanjoGokeiCodeChar As DataColumn
        Private columnKanjoGokeiHyojiName As DataColumn
        Private columnHojoShiyoKbn As DataColumn
        Private columnHojoCode As DataColumn
        Private columnHojoName As DataColumn
        Private columnZengetsuZandaka As DataColumn
        Private columnKariHasseiGaku As DataColumn
        Private columnKashiHasseiGaku As DataColumn
        Private columnTogetsuZandaka As DataColumn
        Private columnInyoKbn As DataColumn
        Private columnKingaku As DataColumn

#Region " �R���X�g���N�^ "
        Friend Sub New()
            MyBase.New("C_ZaiCFChoseiKamokuInyoJoinCFZandaka")
            InitClass()
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
#End Region

#Region " Public �v���p�e�B "
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Friend ReadOnly Property ChoseiInputKbnColumn() As DataColumn
            Get
                Return Me.columnChoseiInputKbn
            End Get
        End Property

        Friend ReadOnly Property ChoseiKamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnChoseiKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property ShikibetsuKamokuKbnColumn() As DataColumn
            Get
                Return Me.columnShikibetsuKamokuKbn
            End Get
        End Property

        Friend ReadOnly Property ShikibetsuKamokuNaibuIDColumn() As DataColumn
            Get
                Return Me.columnShikibetsuKamokuNaibuID
            End Get
        End Property

        Friend ReadOnly Property HojoNaibuIDColumn() As DataColumn
            Get
                Return Me.columnHojoNaibuID
            End Get
        End Property

        Friend ReadOnly Property KanjoGokeiCodeCharColumn() As DataColumn
            Get
                Return Me.columnKanjoGokeiCodeChar
            End Get
        End Property

        Friend ReadOnly Property KanjoGokeiHyojiNameColumn() As DataColumn
            Get
                Return Me.columnKanjoGokeiHyojiName
            End Get
        End Property

        Friend ReadOnly Property HojoShiyoKbnColumn() As DataColumn
            Get
                Return Me.columnHojoShiyoKbn
            End Get
        End Property

        Friend ReadOnly Property HojoCodeColumn() As DataColumn
            Get
                Return Me.columnHojoCode
            End Get
        End Property

        Friend ReadOnly Property HojoNameColumn() As DataColumn
            Get
                Return Me.columnHojoName
            End Get
        End Property

        Friend ReadOnly Property ZengetsuZandakaColumn() As DataColumn
            Get
                Return Me.columnZengetsuZandaka
            End Get
        End Property

        Friend ReadOnly Property KariHasseiGakuColumn() As DataColumn
            Get
                Return Me.columnKariHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property KashiHasseiGakuColumn() As DataColumn
            Get
                Return Me.columnKashiHasseiGaku
            End Get
        End Property

        Friend ReadOnly Property TogetsuZandakaColumn() As DataColumn
            Get
                Return Me.columnTogetsuZandaka
            End Get
        End Property

        Friend ReadOnly Property InyoKbnColumn() As DataColumn
            Get
                Return Me.columnInyoKbn
            End Get
        End Property

        Friend ReadOnly Property KingakuColumn() As DataColumn
            Get
                Return Me.columnKingaku
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
            Get
                Return CType(Me.Rows(index), C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
            End Get
        End Property
#End Region

#Region " �C�x���g�錾 "
        Public Event C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChanged As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEventHandler
        Public Event C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChanging As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEventHandler
        Public Event C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowDeleted As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEventHandler
        Public Event C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowDeleting As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEventHandler
#End Region

#Region " C_ZaiCFChoseiKamokuInyoCFZandaka ���\�b�h "
        Public Overloads Sub AddC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow(ByVal row As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow( _
                                  ByVal ChoseiInputKbn As String, _
                                  ByVal ChoseiKamokuNaibuID As Integer, _
                                  ByVal ShikibetsuKamokuKbn As String, _
                                  ByVal ShikibetsuKamokuNaibuID As Integer, _
                                  ByVal HojoNaibuID As Integer, _
                                  ByVal KanjoGokeiCodeChar As String, _
                                  ByVal KanjoGokeiHyojiName As String, _
                                  ByVal HojoShiyoKbn As Boolean, _
                                  ByVal HojoCode As String, _
                                  ByVal HojoName As String, _
                                  ByVal ZengetsuZandaka As Decimal, _
                                  ByVal KariHasseiGaku As Decimal, _
                                  ByVal KashiHasseiGaku As Decimal, _
                                  ByVal TogetsuZandaka As Decimal, _
                                  ByVal InyoKbn As String, _
                                  ByVal Kingaku As Decimal) As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
            Dim rowC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow = CType(Me.NewRow, C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
            rowC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow.ItemArray = New Object() {ChoseiInputKbn, ChoseiKamokuNaibuID, ShikibetsuKamokuKbn, ShikibetsuKamokuNaibuID, HojoNaibuID, KanjoGokeiCodeChar, KanjoGokeiHyojiName, HojoShiyoKbn, HojoCode, HojoName, ZengetsuZandaka, KariHasseiGaku, KashiHasseiGaku, TogetsuZandaka, InyoKbn, Kingaku}
            Me.Rows.Add(rowC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
            Return rowC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As DataTable
            Dim cln As C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable = CType(MyBase.Clone, C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            Return New C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable
        End Function

        Friend Sub InitVars()
            Me.columnChoseiInputKbn = MyBase.Columns("ChoseiInputKbn")
            Me.columnChoseiKamokuNaibuID = MyBase.Columns("ChoseiKamokuNaibuID")
            Me.columnShikibetsuKamokuKbn = MyBase.Columns("ShikibetsuKamokuKbn")
            Me.columnShikibetsuKamokuNaibuID = MyBase.Columns("ShikibetsuKamokuNaibuID")
            Me.columnHojoNaibuID = MyBase.Columns("HojoNaibuID")
            Me.columnKanjoGokeiCodeChar = MyBase.Columns("KanjoGokeiCodeChar")
            Me.columnKanjoGokeiHyojiName = MyBase.Columns("KanjoGokeiHyojiName")
            Me.columnHojoShiyoKbn = MyBase.Columns("HojoShiyoKbn")
            Me.columnHojoCode = MyBase.Columns("HojoCode")
            Me.columnHojoName = MyBase.Columns("HojoName")
            Me.columnZengetsuZandaka = MyBase.Columns("ZengetsuZandaka")
            Me.columnKariHasseiGaku = MyBase.Columns("KariHasseiGaku")
            Me.columnKashiHasseiGaku = MyBase.Columns("KashiHasseiGaku")
            Me.columnTogetsuZandaka = MyBase.Columns("TogetsuZandaka")
            Me.columnInyoKbn = MyBase.Columns("InyoKbn")
            Me.columnKingaku = MyBase.Columns("Kingaku")
        End Sub

        Private Sub InitClass()
            Me.columnChoseiInputKbn = New DataColumn("ChoseiInputKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiInputKbn)
            Me.columnChoseiKamokuNaibuID = New DataColumn("ChoseiKamokuNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChoseiKamokuNaibuID)
            Me.columnShikibetsuKamokuKbn = New DataColumn("ShikibetsuKamokuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuKbn)
            Me.columnShikibetsuKamokuNaibuID = New DataColumn("ShikibetsuKamokuNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuKamokuNaibuID)
            Me.columnHojoNaibuID = New DataColumn("HojoNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoNaibuID)
            Me.columnKanjoGokeiCodeChar = New DataColumn("KanjoGokeiCodeChar", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoGokeiCodeChar)
            Me.columnKanjoGokeiHyojiName = New DataColumn("KanjoGokeiHyojiName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanjoGokeiHyojiName)
            Me.columnHojoShiyoKbn = New DataColumn("HojoShiyoKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoShiyoKbn)
            Me.columnHojoCode = New DataColumn("HojoCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoCode)
            Me.columnHojoName = New DataColumn("HojoName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojoName)
            Me.columnZengetsuZandaka = New DataColumn("ZengetsuZandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZengetsuZandaka)
            Me.columnKariHasseiGaku = New DataColumn("KariHasseiGaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariHasseiGaku)
            Me.columnKashiHasseiGaku = New DataColumn("KashiHasseiGaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashiHasseiGaku)
            Me.columnTogetsuZandaka = New DataColumn("TogetsuZandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTogetsuZandaka)
            Me.columnInyoKbn = New DataColumn("InyoKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInyoKbn)
            Me.columnKingaku = New DataColumn("Kingaku", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKingaku)
        End Sub

        Public Function NewC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow() As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
            Return CType(Me.NewRow, C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChanged(Me, New C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent(CType(e.Row, C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChanging(Me, New C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent(CType(e.Row, C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowDeleted(Me, New C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent(CType(e.Row, C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowDeleting(Me, New C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent(CType(e.Row, C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow), e.Action))
            End If
        End Sub

        Public Sub RemoveC_ZaiCFChoseiKamokuInyoJoinCFZandakaRow(ByVal row As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow)
            Me.Rows.Remove(row)
        End Sub
#End Region

    End Class
#End Region

#Region " C_ZaiCFChoseiKamokuInyoCFZandakaRow "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
        Inherits DataRow
        Private tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka As C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable

#Region " �R���X�g���N�^ "
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka = CType(Me.Table, C_ZaiCFChoseiKamokuInyoJoinCFZandakaDataTable)
        End Sub
#End Region

#Region " �J�������� "
        Public Property NChoseiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiInputKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiInputKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ChoseiInputKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiInputKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiInputKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NChoseiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ChoseiKamokuNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiKamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShikibetsuKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ShikibetsuKamokuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShikibetsuKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ShikibetsuKamokuNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property HojoNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKanjoGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiCodeCharColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiCodeCharColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KanjoGokeiCodeChar() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiCodeCharColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiCodeCharColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKanjoGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiHyojiNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KanjoGokeiHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiHyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiHyojiNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoShiyoKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoShiyoKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property HojoShiyoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoShiyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoShiyoKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoCodeColumn.ColumnName) = Value
            End Set
        End Property


        Public Property HojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoCodeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Property HojoName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ZengetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ZengetsuZandakaColumn.ColumnName) = Value
            End Set
        End Property


        Public Property ZengetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ZengetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ZengetsuZandakaColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKariHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KariHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KariHasseiGakuColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KariHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KariHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KariHasseiGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKashiHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KashiHasseiGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KashiHasseiGakuColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KashiHasseiGaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KashiHasseiGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KashiHasseiGakuColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NTogetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.TogetsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.TogetsuZandakaColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TogetsuZandaka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.TogetsuZandakaColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.TogetsuZandakaColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NInyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InyoKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InyoKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property InyoKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InyoKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KingakuColumn.ColumnName) = Value
            End Set
        End Property


        Public Property Kingaku() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KingakuColumn.ColumnName) = Value
            End Set
        End Property

#End Region

#Region " ��������R�[�h "
        Public Function IsChoseiInputKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiInputKbnColumn.ColumnName)
        End Function

        Public Sub SetChoseiInputKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiInputKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsChoseiKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiKamokuNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetChoseiKamokuNaibuIDNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ChoseiKamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShikibetsuKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuKbnColumn.ColumnName)
        End Function

        Public Sub SetShikibetsuKamokuKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShikibetsuKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetShikibetsuKamokuNaibuIDNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ShikibetsuKamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanjoGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiCodeCharColumn.ColumnName)
        End Function

        Public Sub SetKanjoGokeiCodeCharNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanjoGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetKanjoGokeiHyojiNameNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KanjoGokeiHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoShiyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoShiyoKbnColumn.ColumnName)
        End Function

        Public Sub SetHojoShiyoKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoShiyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoCodeColumn.ColumnName)
        End Function

        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHojoNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNameColumn.ColumnName)
        End Function

        Public Sub SetHojoNameNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.HojoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetZengetsuZandakaNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.ZengetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKariHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KariHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKariHasseiGakuNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KariHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashiHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KashiHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetKashiHasseiGakuNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KashiHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.TogetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetTogetsuZandakaNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.TogetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsInyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InyoKbnColumn.ColumnName)
        End Function

        Public Sub SetInyoKbnNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.InyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KingakuColumn.ColumnName)
        End Function

        Public Sub SetKingakuNull()
            Me(Me.tableC_ZaiCFChoseiKamokuInyoJoinCFZandaka.KingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

#End Region
    End Class
#End Region

#Region " C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent
        Inherits EventArgs
        Private eventRow As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRow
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

    Public Delegate Sub C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiCFChoseiKamokuInyoJoinCFZandakaRowChangeEvent)
End Class
