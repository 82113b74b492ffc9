' Defines a DataSet holding a single table with one row per Integer key (KomokuShikibetsuID), a
' String HyojiName and eighteen Decimal columns. The outer DataSet builds the table in InitClass,
' or rebuilds it from a serialized schema or from XML, and keeps a typed reference to it. InitVars
' refreshes that reference after cloning, merging, reading XML and table removal. The table class
' caches its DataColumn objects in the same way, and the row class reads and writes every cell by
' the cached column's name, so both caches must be filled before rows are used. Row change and
' delete notifications from the base DataTable are raised again as typed events carrying the typed
' row and its DataRowAction.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

#Region "�t�H�[����pDataSet"
'''<summary>
'''�@�@�݌Ɋ֘A�Ǘ��\�|���i2�j�t�H�[�����͗pDataSet
'''</summary>
''' <remarks>
''' </remarks>
<Serializable(), _
 ToolboxItem(True), _
 DesignerCategory("code"), _
 DebuggerStepThrough()> _
Public Class CZaiKb2HikakuSonnekiBunkitenData
    Inherits DataSet

    'DataSetID
    Public Const TypeDataSetId As String = "CZaiKb2HikakuSonnekiBunkitenData"

    ''Schema�\���i�����I�����l�j
    Private tableC_ZaiKb2HikakuSonnekiBunkiten As C_ZaiKb2HikakuSonnekiBunkitenDataTable

#Region "�R���X�g���N�^"
    ''' <summary>
    ''' �R���X�g���N�^
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Default construction: the base DataSet starts empty, and InitClass then sets the
        ' DataSet-level options and adds the one table with its full column schema and key
        ' constraint.
        MyBase.New()
        ' InitClass runs before the handlers below are attached, so its Tables.Add causes no
        ' SchemaChanged call; the handler would ignore an Add anyway.
        InitClass()
        ' One delegate instance serves both collections, so a removal from either the Tables or
        ' the Relations collection leads to the same InitVars refresh.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)

        ' Without this subscription, removing the table from Tables would leave the cached table
        ' field, and so the typed property, pointing at a table no longer in this DataSet.
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        ' Relation removals also trigger the refresh even though InitClass defines no relations;
        ' the handler checks only the action, not which collection raised it.
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub
    ''' <summary>
    ''' �R���X�g���N�^�@�^�V���A���C�Y�pe
    ''' </summary>
    ''' <param name="info">SerializationInfo</param>
    ''' <param name="context">StreamingContext</param>
    ''' <remarks></remarks>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Deserialization constructor: the schema arrives as an XML string under the entry name
        ' XmlSchema, and the row data is read later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType([String])), [String])
        ' A stored schema means the instance is rebuilt from it; a Nothing value falls back to the
        ' built-in schema of InitClass.
        If strSchema IsNot Nothing Then
            ' The schema is loaded into a throwaway untyped DataSet first, because reading it into
            ' this instance directly would create plain DataTable objects rather than the typed
            ' table class.
            Dim DS As New DataSet()
            DS.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table is looked up by its fixed name; a schema without it leaves this DataSet
            ' with no typed table, and the typed property then returns Nothing.
            If DS.Tables("C_ZaiKb2HikakuSonnekiBunkiten") IsNot Nothing Then
                ' The copy constructor carries over only the name and table-level settings, so the
                ' typed table is added with no columns; they arrive with the Merge below.
                Tables.Add(New C_ZaiKb2HikakuSonnekiBunkitenDataTable(DS.Tables("C_ZaiKb2HikakuSonnekiBunkiten")))
            End If
            ' These DataSet-level settings are taken from the incoming schema rather than from
            ' InitClass, so the sender's locale, namespace and case sensitivity are kept on the
            ' receiving side.
            Me.DataSetName = DS.DataSetName
            Me.Prefix = DS.Prefix
            Me.Namespace = DS.Namespace
            Me.Locale = DS.Locale
            Me.CaseSensitive = DS.CaseSensitive
            Me.EnforceConstraints = DS.EnforceConstraints
            ' Merge with MissingSchemaAction.Add gives the typed table, matched by name, the
            ' columns and constraints it lacks, and adds any other tables of the schema as plain
            ' tables; preserveChanges False lets incoming values win.
            Me.Merge(DS, False, System.Data.MissingSchemaAction.Add)
            ' The merge created new DataColumn objects, so InitVars must re-point the cached table
            ' and column fields before any typed accessor is used.
            Me.InitVars()
        Else
            ' Without a stored schema the default schema is built exactly as in the parameterless
            ' constructor.
            Me.InitClass()
        End If
        ' Loads the row data from info into the tables now in place; it has to follow the schema
        ' setup, since incoming rows need matching tables and columns to land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, so the table additions and the merge made while rebuilding
        ' cause no refresh calls.
        Dim schemaChangedHandler As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
        AddHandler Tables.CollectionChanged, schemaChangedHandler
        AddHandler Relations.CollectionChanged, schemaChangedHandler
    End Sub
#End Region
#Region "�v���p�e�B(Table)"
    ''' <summary>
    '''��̂��݌Ɋ֘A�Ǘ��\�|���i2�j�L�^���蓖�Ęa��_�ސ�
    ''' </summary>
    <Browsable(False), _
     DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiKb2HikakuSonnekiBunkiten() As C_ZaiKb2HikakuSonnekiBunkitenDataTable
        Get
            ' Returns the cached reference rather than looking the table up by name, so it is only
            ' as current as the last InitVars call; it is Nothing when the table is missing.
            Return Me.tableC_ZaiKb2HikakuSonnekiBunkiten
        End Get
    End Property

#End Region
#Region "���\�b�h�I�[�o�[���C�h"
    ''' <summary>
    ''' MyBase.Clone yields a copy of the schema without rows; the CType relies on that copy being
    ''' an instance of this class.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As CZaiKb2HikakuSonnekiBunkitenData = CType(MyBase.Clone, CZaiKb2HikakuSonnekiBunkitenData)
        ' The clone's cached fields must be looked up again by name in the clone's own Tables
        ' collection; without this its typed property could refer to the wrong table or to none.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False tells DataSet and design-time code that the Tables collection is not to be
    ''' persisted as a property value.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for the Relations collection, which this schema leaves empty.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Runs when this instance is read through its XML serialization support; the XML is read into
    ''' an untyped DataSet and then merged in, following the same steps as the deserialization
    ''' constructor.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset drops all existing tables, relations and rows, so the content afterwards comes
        ' only from the reader; the cached table field is re-pointed at the end by InitVars.
        Me.Reset()
        Dim DS As New DataSet()
        ' ReadXml on the untyped DataSet takes the schema from the XML when one is included, or
        ' infers one from the data, and loads the rows.
        DS.ReadXml(reader)
        ' If the XML has no table of this name, nothing typed is added, and the data of any other
        ' tables is merged in as plain tables.
        If DS.Tables("C_ZaiKb2HikakuSonnekiBunkiten") IsNot Nothing Then
            Tables.Add(New C_ZaiKb2HikakuSonnekiBunkitenDataTable(DS.Tables("C_ZaiKb2HikakuSonnekiBunkiten")))
        End If
        Me.DataSetName = DS.DataSetName
        Me.Prefix = DS.Prefix
        Me.Namespace = DS.Namespace
        Me.Locale = DS.Locale
        Me.CaseSensitive = DS.CaseSensitive
        Me.EnforceConstraints = DS.EnforceConstraints
        ' Unlike the Merge in the deserialization constructor, this one brings both schema and
        ' rows, since the temporary DataSet holds the data read from the XML.
        Me.Merge(DS, False, System.Data.MissingSchemaAction.Add)
        ' Needed after the merge for the same reason as in the constructor: the typed table and
        ' its columns are new objects.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Produces the XmlSchema object describing this DataSet by writing its schema to memory and
    ''' parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; without this the reader would start at the end of the written schema
        ' and find nothing to parse.
        stream.Position = 0
        ' Passing Nothing as the validation handler means a schema error is thrown as an exception
        ' rather than reported through a callback.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
#End Region
#Region "������"
    ''' <summary>
    ''' Re-points the cached typed table field by name; called after clone, merge, deserialization,
    ''' XML reading and any table removal.
    ''' </summary>
    Friend Sub InitVars()
        ' CType raises InvalidCastException if a table of this name exists but is a plain
        ' DataTable rather than the typed class; a missing table just yields Nothing.
        Me.tableC_ZaiKb2HikakuSonnekiBunkiten = CType(Me.Tables("C_ZaiKb2HikakuSonnekiBunkiten"), C_ZaiKb2HikakuSonnekiBunkitenDataTable)
        ' With no table, the column refresh is skipped and the typed property returns Nothing.
        If Me.tableC_ZaiKb2HikakuSonnekiBunkiten IsNot Nothing Then
            Me.tableC_ZaiKb2HikakuSonnekiBunkiten.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema, used by the parameterless constructor and by deserialization when
    ''' no schema string is stored.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' The fixed en-US locale governs culture-sensitive comparisons of string values, such as
        ' sorting and filtering on HyojiName, independently of the culture of the machine.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' Case-insensitive: string comparisons made by sorts and filters on this DataSet ignore
        ' case.
        Me.CaseSensitive = False
        ' With constraints enforced, the unique key on KomokuShikibetsuID is checked whenever a
        ' row is added or its key changes.
        Me.EnforceConstraints = True
        ' The table is created with all its columns and the key constraint, then registered; the
        ' typed field and the collection entry are the same object.
        Me.tableC_ZaiKb2HikakuSonnekiBunkiten = New C_ZaiKb2HikakuSonnekiBunkitenDataTable()
        Tables.Add(Me.tableC_ZaiKb2HikakuSonnekiBunkiten)
    End Sub
#End Region

    ''' <summary>
    ''' Follows the ShouldSerialize-plus-property-name pattern that design-time serialization looks
    ''' up by name for the C_ZaiKb2HikakuSonnekiBunkiten property; False keeps its content from
    ''' being persisted there.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiKb2HikakuSonnekiBunkiten() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Shared handler for the CollectionChanged events of Tables and Relations.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove triggers a refresh; Add and Refresh actions leave the cached table field as
        ' it was until InitVars is next called.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

#Region "�e�[�u���\����Q"
    ''' <summary>
    ''' C_ZaiKb2HikakuSonnekiBunkiten�e�[�u���\����D
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiKb2HikakuSonnekiBunkitenDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached DataColumn references: InitClass fills them when the table is built with its own
        ''' schema, and InitVars fills them by name after a clone or merge; in a table made by the
        ''' copy constructor they stay Nothing until then.
        ''' </summary>
        Private columnKomokuShikibetsuID As DataColumn
        Private columnHyojiName As DataColumn
        Private columnZennenHassei As DataColumn
        Private columnZennenHasseiUriageHi As DataColumn
        Private columnZennenRuikei As DataColumn
        Private columnZennenRuikeiUriageHi As DataColumn
        Private columnTogetsuHassei As DataColumn
        Private columnTogetsuHasseiUriageHi As DataColumn
        Private columnTogetsuRuikei As DataColumn
        Private columnTogetsuRuikeiUriageHi As DataColumn
        Private columnZenkihiHassei As DataColumn
        Private columnZenkihiHasseiNobiRitsu As DataColumn
        Private columnZenkihiRuikei As DataColumn
        Private columnZenkihiRuikeiNobiRitsu As DataColumn
        Private columnKessanZenkiKingaku As DataColumn
        Private columnKessanZenkiKingakuUriageHi As DataColumn
        Private columnKessanTokiKingaku As DataColumn
        Private columnKessanTokiKingakuUriageHi As DataColumn
        Private columnKessanZenkiHiZogenGaku As DataColumn
        Private columnKessanZenkiHiNobiRitsu As DataColumn

        ''' <summary>
        ''' Builds a table with the fixed name and the complete schema; used by the DataSet's
        ''' InitClass and by CreateInstance.
        ''' </summary>
        Friend Sub New()
            MyBase.New("C_ZaiKb2HikakuSonnekiBunkiten")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Builds an empty typed shell from an existing table: name and table-level settings only,
        ''' with no columns, rows or constraints; both callers then merge the columns in.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName())
            ' table.DataSet is dereferenced here, so the source table must belong to a DataSet, as
            ' the tables handed over by both callers do. Case sensitivity is copied only where the
            ' source overrides its DataSet's value; otherwise the new table keeps inheriting it.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so for example en-US on the table against
            ' ja-JP on its DataSet counts as an override and is copied.
            If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: copied only when the source table's value differs
            ' from its DataSet's.
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, minimum capacity and display expression are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
#Region "�v���p�e�B�@���"
        '''<summary>���R�[�h����Ԃ�</summary>
        <Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every DataRow in Rows, including rows marked Deleted but not yet
                ' accepted, so it can exceed the number of rows a view would show.
                Return Me.Rows.Count()
            End Get
        End Property
        '''<summary>���ڎ��ʂh�c���</summary>
        Friend ReadOnly Property KomokuShikibetsuIDColumn() As DataColumn
            Get
                ' The column accessors are Friend, so code outside this assembly reaches the
                ' columns only through the row properties; each returns the cached field, which is
                ' Nothing until InitClass or InitVars has set it.
                Return Me.columnKomokuShikibetsuID
            End Get
        End Property
        '''<summary>�\�������</summary>
        Friend ReadOnly Property HyojiNameColumn() As DataColumn
            Get
                ' HyojiName is the only String column; every column after it is Decimal.
                Return Me.columnHyojiName
            End Get
        End Property
        '''<summary>�O�N�x���񔄏�ph</summary>
        Friend ReadOnly Property ZennenHasseiColumn() As DataColumn
            Get
                ' From here on the columns are Decimal; the row class reads them through NDec and
                ' writes them as Decimal values.
                Return Me.columnZennenHassei
            End Get
        End Property
        '''<summary>�O�N�x���񔄏�������ph</summary>
        Friend ReadOnly Property ZennenHasseiUriageHiColumn() As DataColumn
            Get
                Return Me.columnZennenHasseiUriageHi
            End Get
        End Property
        '''<summary>�O�N�x�ݐϔ���ph</summary>
        Friend ReadOnly Property ZennenRuikeiColumn() As DataColumn
            Get
                Return Me.columnZennenRuikei
            End Get
        End Property
        '''<summary>�O�N�x�ݐϔ��㔄������ph</summary>
        Friend ReadOnly Property ZennenRuikeiUriageHiColumn() As DataColumn
            Get
                Return Me.columnZennenRuikeiUriageHi
            End Get
        End Property
        '''<summary>�������񔄏�ph</summary>
        Friend ReadOnly Property TogetsuHasseiColumn() As DataColumn
            Get
                Return Me.columnTogetsuHassei
            End Get
        End Property
        '''<summary>�������񔄏㔄������ph</summary>
        Friend ReadOnly Property TogetsuHasseiUriageHiColumn() As DataColumn
            Get
                Return Me.columnTogetsuHasseiUriageHi
            End Get
        End Property
        '''<summary>�����ݐϔ���ph</summary>
        Friend ReadOnly Property TogetsuRuikeiColumn() As DataColumn
            Get
                Return Me.columnTogetsuRuikei
            End Get
        End Property
        '''<summary>�����ݐϔ��㔄������ph</summary>
        Friend ReadOnly Property TogetsuRuikeiUriageHiColumn() As DataColumn
            Get
                Return Me.columnTogetsuRuikeiUriageHi
            End Get
        End Property
        '''<summary>�O�������񔄏�ph</summary>
        Friend ReadOnly Property ZenkihiHasseiColumn() As DataColumn
            Get
                Return Me.columnZenkihiHassei
            End Get
        End Property
        '''<summary>�O�������񔄏�h�L�炵��</summary>
        Friend ReadOnly Property ZenkihiHasseiNobiRitsuColumn() As DataColumn
            Get
                Return Me.columnZenkihiHasseiNobiRitsu
            End Get
        End Property
        '''<summary>�O�������ݐϔ���ph</summary>
        Friend ReadOnly Property ZenkihiRuikeiColumn() As DataColumn
            Get
                Return Me.columnZenkihiRuikei
            End Get
        End Property
        '''<summary>�O�������ݐϔ���h�L�炵��</summary>
        Friend ReadOnly Property ZenkihiRuikeiNobiRitsuColumn() As DataColumn
            Get
                Return Me.columnZenkihiRuikeiNobiRitsu
            End Get
        End Property
        '''<summary>���Z�O��������i�������Z��j</summary>
        Friend ReadOnly Property KessanZenkiKingakuColumn() As DataColumn
            Get
                ' KessanZenkiKingaku through KessanZenkiHiNobiRitsu are the last six columns,
                ' matching the last six parameters of the full AddC_ZaiKb2HikakuSonnekiBunkitenRow
                ' overload.
                Return Me.columnKessanZenkiKingaku
            End Get
        End Property
        '''<summary>���Z�O��������㍂������</summary>
        Friend ReadOnly Property KessanZenkiKingakuUriageHiColumn() As DataColumn
            Get
                Return Me.columnKessanZenkiKingakuUriageHi
            End Get
        End Property
        '''<summary>���Z���������i�������Z��j</summary>
        Friend ReadOnly Property KessanTokiKingakuColumn() As DataColumn
            Get
                Return Me.columnKessanTokiKingaku
            End Get
        End Property
        '''<summary>���Z���������㍂������</summary>
        Friend ReadOnly Property KessanTokiKingakuUriageHiColumn() As DataColumn
            Get
                Return Me.columnKessanTokiKingakuUriageHi
            End Get
        End Property
        '''<summary>���Z�O�������N�啝����</summary>
        Friend ReadOnly Property KessanZenkiHiZogenGakuColumn() As DataColumn
            Get
                Return Me.columnKessanZenkiHiZogenGaku
            End Get
        End Property
        '''<summary>���Z�O�������N�啝�����������㍂�L�炵��</summary>
        Friend ReadOnly Property KessanZenkiHiNobiRitsuColumn() As DataColumn
            Get
                Return Me.columnKessanZenkiHiNobiRitsu
            End Get
        End Property
        '''<summary>�Y�������R�[�h���擾����</summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiKb2HikakuSonnekiBunkitenRow
            Get
                ' Positional access into Rows: index 0 is the first row, deleted rows still occupy
                ' positions, and an index outside 0 to Count minus 1 raises
                ' IndexOutOfRangeException from the base collection.
                Return CType(Me.Rows(index), C_ZaiKb2HikakuSonnekiBunkitenRow)
            End Get
        End Property
#End Region
#Region "�C�x���g"
        '''<summary>�s�ύX���e�[�u���Ƀ}�[�W��</summary>
        Public Event C_ZaiKb2HikakuSonnekiBunkitenRowChanged As C_ZaiKb2HikakuSonnekiBunkitenRowChangeEventHandler

        '''<summary>�s�ύX���̃e�[�u���Ƀ}�[�W�O</summary>
        Public Event C_ZaiKb2HikakuSonnekiBunkitenRowChanging As C_ZaiKb2HikakuSonnekiBunkitenRowChangeEventHandler

        '''<summary>�s�폜��̃e�[�u���Ƀ}�[�W��</summary>
        Public Event C_ZaiKb2HikakuSonnekiBunkitenRowDeleted As C_ZaiKb2HikakuSonnekiBunkitenRowChangeEventHandler

        '''<summary>�s�폜���̃e�[�u���Ƀ}�[�W�O</summary>
        Public Event C_ZaiKb2HikakuSonnekiBunkitenRowDeleting As C_ZaiKb2HikakuSonnekiBunkitenRowChangeEventHandler
#End Region
#Region "�I�[�o�[���[�h ���\�b�h"
        '''<summary>�s�ǉ�</summary>
        Public Overloads Sub AddC_ZaiKb2HikakuSonnekiBunkitenRow(ByVal row As C_ZaiKb2HikakuSonnekiBunkitenRow)
            ' The row must have been created by this table, for instance through
            ' NewC_ZaiKb2HikakuSonnekiBunkitenRow; a row from another table, or one already added,
            ' is rejected by the base collection.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The Integer and Decimal parameters cannot
        ''' carry DBNull, so to leave a numeric column null, create the row with
        ''' NewC_ZaiKb2HikakuSonnekiBunkitenRow and use the SetXxxNull methods instead.
        ''' </summary>
        Public Overloads Function AddC_ZaiKb2HikakuSonnekiBunkitenRow( _
                 ByVal KomokuShikibetsuID As Integer _
               , ByVal HyojiName As String _
               , ByVal ZennenHassei As Decimal _
               , ByVal ZennenHasseiUriageHi As Decimal _
               , ByVal ZennenRuikei As Decimal _
               , ByVal ZennenRuikeiUriageHi As Decimal _
               , ByVal TogetsuHassei As Decimal _
               , ByVal TogetsuHasseiUriageHi As Decimal _
               , ByVal TogetsuRuikei As Decimal _
               , ByVal TogetsuRuikeiUriageHi As Decimal _
               , ByVal ZenkihiHassei As Decimal _
               , ByVal ZenkihiHasseiNobiRitsu As Decimal _
               , ByVal ZenkihiRuikei As Decimal _
               , ByVal ZenkihiRuikeiNobiRitsu As Decimal _
               , ByVal KessanZenkiKingaku As Decimal _
               , ByVal KessanZenkiKingakuUriageHi As Decimal _
               , ByVal KessanTokiKingaku As Decimal _
               , ByVal KessanTokiKingakuUriageHi As Decimal _
               , ByVal KessanZenkiHiZogenGaku As Decimal _
               , ByVal KessanZenkiHiNobiRitsu As Decimal _
               ) As C_ZaiKb2HikakuSonnekiBunkitenRow
            ' NewRow goes through NewRowFromBuilder, so the returned object is the typed row class
            ' and the CType holds.
            Dim rowC_ZaiKb2HikakuSonnekiBunkitenRow As C_ZaiKb2HikakuSonnekiBunkitenRow = CType(Me.NewRow, C_ZaiKb2HikakuSonnekiBunkitenRow)
            ' ItemArray assigns by position: the order here must match the column order created in
            ' InitClass, and a value that cannot be converted to its column type makes the
            ' assignment throw.
            rowC_ZaiKb2HikakuSonnekiBunkitenRow.ItemArray = New Object() { _
                       KomokuShikibetsuID _
                     , HyojiName _
                     , ZennenHassei _
                     , ZennenHasseiUriageHi _
                     , ZennenRuikei _
                     , ZennenRuikeiUriageHi _
                     , TogetsuHassei _
                     , TogetsuHasseiUriageHi _
                     , TogetsuRuikei _
                     , TogetsuRuikeiUriageHi _
                     , ZenkihiHassei _
                     , ZenkihiHasseiNobiRitsu _
                     , ZenkihiRuikei _
                     , ZenkihiRuikeiNobiRitsu _
                     , KessanZenkiKingaku _
                     , KessanZenkiKingakuUriageHi _
                     , KessanTokiKingaku _
                     , KessanTokiKingakuUriageHi _
                     , KessanZenkiHiZogenGaku _
                     , KessanZenkiHiNobiRitsu _
                }
            ' Adding checks the unique key: a KomokuShikibetsuID already in the table raises
            ' ConstraintException and the row is not added.
            Rows.Add(rowC_ZaiKb2HikakuSonnekiBunkitenRow)
            ' The returned row is attached, so later property sets on it raise this table's change
            ' events.
            Return rowC_ZaiKb2HikakuSonnekiBunkitenRow
        End Function

        '''<summary>��L�[�ɂ��s����</summary>
        Public Function FindByKomokuShikibetsuID(ByVal KomokuShikibetsuID As Integer) As C_ZaiKb2HikakuSonnekiBunkitenRow
            ' Rows.Find searches the primary key, which the constraint in InitClass sets to
            ' KomokuShikibetsuID; for example FindByKomokuShikibetsuID(7) returns the row whose
            ' key is 7, or Nothing if none matches.
            Return CType(Me.Rows.Find(New Object() {KomokuShikibetsuID}), C_ZaiKb2HikakuSonnekiBunkitenRow)
        End Function

        '''<summary>�C�����[�^�[</summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the base Rows collection, yielding the typed rows as Object, deleted ones
            ' included.
            Return Me.Rows.GetEnumerator()
        End Function
        '''<summary>�N���[�����e�[�u���\���̂�Ԃ�</summary>
        Public Overrides Function Clone() As DataTable
            ' Clone copies the schema, not the rows; InitVars then points the clone's cached
            ' column fields at its own columns instead of leaving them as they were set when the
            ' instance was created.
            Dim cln As C_ZaiKb2HikakuSonnekiBunkitenDataTable = CType(MyBase.Clone, C_ZaiKb2HikakuSonnekiBunkitenDataTable)
            cln.InitVars()
            Return cln
        End Function

        '''<summary>�V�����s�p�^�R�����쐬����Ԃ��֐�</summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' The base uses this to create a fresh table of this class when cloning or copying;
            ' the result comes with the full schema of InitClass.
            Return New C_ZaiKb2HikakuSonnekiBunkitenDataTable()
        End Function
#End Region
#Region "������"
        ''' <summary>
        ''' Looks each column up by its fixed name; a name missing from Columns leaves that field
        ''' Nothing, and any row accessor using it then fails with NullReferenceException on
        ''' ColumnName.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKomokuShikibetsuID = Me.Columns("KomokuShikibetsuID")
            Me.columnHyojiName = Me.Columns("HyojiName")
            Me.columnZennenHassei = Me.Columns("ZennenHassei")
            Me.columnZennenHasseiUriageHi = Me.Columns("ZennenHasseiUriageHi")
            Me.columnZennenRuikei = Me.Columns("ZennenRuikei")
            Me.columnZennenRuikeiUriageHi = Me.Columns("ZennenRuikeiUriageHi")
            Me.columnTogetsuHassei = Me.Columns("TogetsuHassei")
            Me.columnTogetsuHasseiUriageHi = Me.Columns("TogetsuHasseiUriageHi")
            Me.columnTogetsuRuikei = Me.Columns("TogetsuRuikei")
            Me.columnTogetsuRuikeiUriageHi = Me.Columns("TogetsuRuikeiUriageHi")
            Me.columnZenkihiHassei = Me.Columns("ZenkihiHassei")
            Me.columnZenkihiHasseiNobiRitsu = Me.Columns("ZenkihiHasseiNobiRitsu")
            Me.columnZenkihiRuikei = Me.Columns("ZenkihiRuikei")
            Me.columnZenkihiRuikeiNobiRitsu = Me.Columns("ZenkihiRuikeiNobiRitsu")
            Me.columnKessanZenkiKingaku = Me.Columns("KessanZenkiKingaku")
            Me.columnKessanZenkiKingakuUriageHi = Me.Columns("KessanZenkiKingakuUriageHi")
            Me.columnKessanTokiKingaku = Me.Columns("KessanTokiKingaku")
            Me.columnKessanTokiKingakuUriageHi = Me.Columns("KessanTokiKingakuUriageHi")
            Me.columnKessanZenkiHiZogenGaku = Me.Columns("KessanZenkiHiZogenGaku")
            Me.columnKessanZenkiHiNobiRitsu = Me.Columns("KessanZenkiHiNobiRitsu")
        End Sub

        Private Sub InitClass()
            ' Columns are added in the order that ItemArray in AddC_ZaiKb2HikakuSonnekiBunkitenRow
            ' relies on; MappingType.Element writes each value as a child element in XML output.
            Me.columnKomokuShikibetsuID = New DataColumn("KomokuShikibetsuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKomokuShikibetsuID)
            ' The Nothing argument means no expression, so HyojiName is a stored value, never
            ' computed from other columns.
            Me.columnHyojiName = New DataColumn("HyojiName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHyojiName)
            ' Every Decimal column uses the same pattern; none has an expression or a default
            ' value set here, so a newly created row starts with DBNull in each.
            Me.columnZennenHassei = New DataColumn("ZennenHassei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZennenHassei)
            Me.columnZennenHasseiUriageHi = New DataColumn("ZennenHasseiUriageHi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZennenHasseiUriageHi)
            Me.columnZennenRuikei = New DataColumn("ZennenRuikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZennenRuikei)
            Me.columnZennenRuikeiUriageHi = New DataColumn("ZennenRuikeiUriageHi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZennenRuikeiUriageHi)
            Me.columnTogetsuHassei = New DataColumn("TogetsuHassei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTogetsuHassei)
            Me.columnTogetsuHasseiUriageHi = New DataColumn("TogetsuHasseiUriageHi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTogetsuHasseiUriageHi)
            Me.columnTogetsuRuikei = New DataColumn("TogetsuRuikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTogetsuRuikei)
            Me.columnTogetsuRuikeiUriageHi = New DataColumn("TogetsuRuikeiUriageHi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTogetsuRuikeiUriageHi)
            Me.columnZenkihiHassei = New DataColumn("ZenkihiHassei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZenkihiHassei)
            Me.columnZenkihiHasseiNobiRitsu = New DataColumn("ZenkihiHasseiNobiRitsu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZenkihiHasseiNobiRitsu)
            Me.columnZenkihiRuikei = New DataColumn("ZenkihiRuikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZenkihiRuikei)
            Me.columnZenkihiRuikeiNobiRitsu = New DataColumn("ZenkihiRuikeiNobiRitsu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZenkihiRuikeiNobiRitsu)
            Me.columnKessanZenkiKingaku = New DataColumn("KessanZenkiKingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKessanZenkiKingaku)
            Me.columnKessanZenkiKingakuUriageHi = New DataColumn("KessanZenkiKingakuUriageHi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKessanZenkiKingakuUriageHi)
            Me.columnKessanTokiKingaku = New DataColumn("KessanTokiKingaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKessanTokiKingaku)
            Me.columnKessanTokiKingakuUriageHi = New DataColumn("KessanTokiKingakuUriageHi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKessanTokiKingakuUriageHi)
            Me.columnKessanZenkiHiZogenGaku = New DataColumn("KessanZenkiHiZogenGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKessanZenkiHiZogenGaku)
            Me.columnKessanZenkiHiNobiRitsu = New DataColumn("KessanZenkiHiNobiRitsu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKessanZenkiHiNobiRitsu)
            ' The True argument makes this constraint the table's primary key, which Rows.Find in
            ' FindByKomokuShikibetsuID needs; without a primary key, Find throws
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New UniqueConstraint("CZaiKb2HikakuSonnekiBunkitenDataKey1", New DataColumn() {Me.columnKomokuShikibetsuID}, True))
            ' The key must hold a value; adding a row with DBNull in it raises
            ' NoNullAllowedException.
            Me.columnKomokuShikibetsuID.AllowDBNull = False
            ' Agrees with the unique constraint added just above.
            Me.columnKomokuShikibetsuID.Unique = True
        End Sub
#End Region

        '''<summary>�V�����s�𐶐�����</summary>
        Public Function NewC_ZaiKb2HikakuSonnekiBunkitenRow() As C_ZaiKb2HikakuSonnekiBunkitenRow
            ' Returns a detached row with DBNull in each column; set KomokuShikibetsuID before
            ' passing it to AddC_ZaiKb2HikakuSonnekiBunkitenRow, since the key may not be null.
            Return CType(Me.NewRow, C_ZaiKb2HikakuSonnekiBunkitenRow)
        End Function

        '''<summary>�V�����s�p�^�R�����쐬����</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow and row-loading paths call this to create rows, which is why rows of
            ' this table are of the typed row class.
            Return New C_ZaiKb2HikakuSonnekiBunkitenRow(builder)
        End Function

        '''<summary>�s�^�̎擾�֐�</summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base, which uses it when it creates arrays of
            ' rows.
            Return GetType(C_ZaiKb2HikakuSonnekiBunkitenRow)
        End Function

        '''<summary>�s�ǉ���</summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first and raises the untyped RowChanged event; the typed event
            ' follows with the same row and action.
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached, so in that case no
            ' event object is built.
            If (Not Me.C_ZaiKb2HikakuSonnekiBunkitenRowChangedEvent Is Nothing) Then
                ' e.Row is cast to the typed row; rows of this table are created by
                ' NewRowFromBuilder, so the cast holds for them.
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenRowChanged(Me, New C_ZaiKb2HikakuSonnekiBunkitenRowChangeEvent(CType(e.Row, C_ZaiKb2HikakuSonnekiBunkitenRow), e.Action))
            End If
        End Sub

        '''<summary>�s�ύX�O</summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change is applied; an exception thrown from a handler stops the
            ' change.
            MyBase.OnRowChanging(e)
            If (Not Me.C_ZaiKb2HikakuSonnekiBunkitenRowChangingEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenRowChanging(Me, New C_ZaiKb2HikakuSonnekiBunkitenRowChangeEvent(CType(e.Row, C_ZaiKb2HikakuSonnekiBunkitenRow), e.Action))
            End If
        End Sub

        '''<summary>�s�폜��</summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is deleted; the row is then in Deleted state, and reading its
            ' current values fails.
            MyBase.OnRowDeleted(e)
            If (Not Me.C_ZaiKb2HikakuSonnekiBunkitenRowDeletedEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenRowDeleted(Me, New C_ZaiKb2HikakuSonnekiBunkitenRowChangeEvent(CType(e.Row, C_ZaiKb2HikakuSonnekiBunkitenRow), e.Action))
            End If
        End Sub

        '''<summary>�s�폜�O</summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the delete, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            If (Not Me.C_ZaiKb2HikakuSonnekiBunkitenRowDeletingEvent Is Nothing) Then
                RaiseEvent C_ZaiKb2HikakuSonnekiBunkitenRowDeleting(Me, New C_ZaiKb2HikakuSonnekiBunkitenRowChangeEvent(CType(e.Row, C_ZaiKb2HikakuSonnekiBunkitenRow), e.Action))
            End If
        End Sub

        '''<summary>�s�폜</summary>
        Public Sub RemoveC_ZaiKb2HikakuSonnekiBunkitenRow(ByVal row As C_ZaiKb2HikakuSonnekiBunkitenRow)
            ' Removes the row from Rows at once rather than marking it Deleted, so no pending
            ' delete remains for later processing.
            Rows.Remove(row)
        End Sub
    End Class
#End Region

#Region "�s�\����Q"
    ''' <summary>
    ''' C_ZaiKb2HikakuSonnekiBunkiten�s�\����D
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiKb2HikakuSonnekiBunkitenRow
        Inherits DataRow
        ''' <summary>
        ''' Set once from Me.Table in the constructor; every accessor below reaches its column
        ''' through this field.
        ''' </summary>
        Private tableC_ZaiKb2HikakuSonnekiBunkiten As C_ZaiKb2HikakuSonnekiBunkitenDataTable

        ''' <summary>
        ''' Called from the table's NewRowFromBuilder; the builder ties the row to that table, so
        ''' the cast to the typed table succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiKb2HikakuSonnekiBunkiten = CType(Me.Table, C_ZaiKb2HikakuSonnekiBunkitenDataTable)
        End Sub
#Region "�v���p�e�B"
        '''<summary>���ڎ��ʂh�c�^Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKomokuShikibetsuID() As Object
            Get
                ' The N-prefixed properties expose the raw cell as Object, DBNull included, with
                ' no conversion; each access looks the column up by name.
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KomokuShikibetsuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' The column's type governs the assignment: a value that cannot be converted
                ' raises an exception, and DBNull is refused for the key on a row that is in the
                ' table.
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KomokuShikibetsuIDColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���ڎ��ʂh�c���</summary>
        Public Property KomokuShikibetsuID() As Integer
            Get
                ' Unlike the other typed getters this one has no Try/Catch, so NInt's result or
                ' exception passes to the caller unchanged.
                Return NInt(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KomokuShikibetsuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                ' Changing the key of a row in the table is checked against the unique constraint,
                ' so a duplicate value raises ConstraintException.
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KomokuShikibetsuIDColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�\�������Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NHyojiName() As Object
            Get
                ' Returns DBNull.Value rather than Nothing when no name is stored, so test with
                ' IsHyojiNameNull or compare against DBNull.
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.HyojiNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.HyojiNameColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�\�������</summary>
        Public Property HyojiName() As String
            Get
                ' Only an InvalidCastException from the NStr conversion is caught and wrapped in
                ' StrongTypingException, with the original as inner exception; any other exception
                ' passes through as is.
                Try
                    Return NStr(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.HyojiNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' SetHyojiNameNull is the explicit way to store DBNull in this column.
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.HyojiNameColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x���񔄏�ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZennenHassei() As Object
            Get
                ' After SetZennenHasseiNull, this returns DBNull.Value and IsZennenHasseiNull
                ' returns True.
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x���񔄏�ph</summary>
        Public Property ZennenHassei() As Decimal
            Get
                Try
                    ' The Decimal getters share this pattern: NDec converts the raw cell, and only
                    ' an InvalidCastException from it becomes a StrongTypingException.
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal setter cannot store DBNull; use the matching SetXxxNull method, or
                ' assign DBNull.Value through the N-prefixed property, to clear a value.
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x���񔄏�������ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZennenHasseiUriageHi() As Object
            Get
                ' The N-prefixed setters accept DBNull.Value, which stores a null just as the
                ' matching SetXxxNull method does.
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiUriageHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x���񔄏�������ph</summary>
        Public Property ZennenHasseiUriageHi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiUriageHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x�ݐϔ���ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZennenRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x�ݐϔ���ph</summary>
        Public Property ZennenRuikei() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x�ݐϔ��㔄������ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZennenRuikeiUriageHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiUriageHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�N�x�ݐϔ��㔄������ph</summary>
        Public Property ZennenRuikeiUriageHi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiUriageHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�������񔄏�ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NTogetsuHassei() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�������񔄏�ph</summary>
        Public Property TogetsuHassei() As Decimal
            Get
                Try
                    ' When the cell may be DBNull, call IsTogetsuHasseiNull first, so the outcome
                    ' does not depend on what NDec does with a null.
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�������񔄏㔄������ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NTogetsuHasseiUriageHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiUriageHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�������񔄏㔄������ph</summary>
        Public Property TogetsuHasseiUriageHi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiUriageHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�����ݐϔ���ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NTogetsuRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�����ݐϔ���ph</summary>
        Public Property TogetsuRuikei() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�����ݐϔ��㔄������ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NTogetsuRuikeiUriageHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiUriageHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�����ݐϔ��㔄������ph</summary>
        Public Property TogetsuRuikeiUriageHi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiUriageHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������񔄏�ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZenkihiHassei() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������񔄏�ph</summary>
        Public Property ZenkihiHassei() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������񔄏�h�L�炵����Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZenkihiHasseiNobiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiNobiRitsuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiNobiRitsuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������񔄏�h�L�炵��</summary>
        Public Property ZenkihiHasseiNobiRitsu() As Decimal
            Get
                Try
                    ' ZenkihiHasseiNobiRitsu is a stored Decimal like the rest; nothing in this
                    ' class computes it from other columns.
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiNobiRitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiNobiRitsuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������ݐϔ���ph��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZenkihiRuikei() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������ݐϔ���ph</summary>
        Public Property ZenkihiRuikei() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������ݐϔ���h�L�炵����Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NZenkihiRuikeiNobiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiNobiRitsuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiNobiRitsuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>�O�������ݐϔ���h�L�炵��</summary>
        Public Property ZenkihiRuikeiNobiRitsu() As Decimal
            Get
                Try
                    ' ZenkihiRuikeiNobiRitsu is likewise stored as given; the row never recomputes
                    ' it when ZenkihiRuikei changes.
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiNobiRitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiNobiRitsuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O��������i�������Z��j��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKessanZenkiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O��������i�������Z��j</summary>
        Public Property KessanZenkiKingaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O��������㍂������Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKessanZenkiKingakuUriageHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuUriageHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O��������㍂������</summary>
        Public Property KessanZenkiKingakuUriageHi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuUriageHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z���������i�������Z��j��Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKessanTokiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z���������i�������Z��j</summary>
        Public Property KessanTokiKingaku() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z���������㍂������Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKessanTokiKingakuUriageHi() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuUriageHiColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z���������㍂������</summary>
        Public Property KessanTokiKingakuUriageHi() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuUriageHiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuUriageHiColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O�������N�啝������Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKessanZenkiHiZogenGaku() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiZogenGakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiZogenGakuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O�������N�啝����</summary>
        Public Property KessanZenkiHiZogenGaku() As Decimal
            Get
                Try
                    ' KessanZenkiHiZogenGaku is stored, not derived from KessanZenkiKingaku and
                    ' KessanTokiKingaku; any relation between them is up to the code that fills
                    ' the row.
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiZogenGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiZogenGakuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O�������N�啝�����������㍂�L�炵����Object�ɕϊ���(�l��DBNull�ł���Ƃ���DBNull StrigClass)</summary>
        Public Property NKessanZenkiHiNobiRitsu() As Object
            Get
                Return Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiNobiRitsuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiNobiRitsuColumn.ColumnName) = Value
            End Set
        End Property
        '''<summary>���Z�O�������N�啝�����������㍂�L�炵��</summary>
        Public Property KessanZenkiHiNobiRitsu() As Decimal
            Get
                Try
                    ' Last column in the order of InitClass and of the ItemArray in
                    ' AddC_ZaiKb2HikakuSonnekiBunkitenRow.
                    Return NDec(Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiNobiRitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiNobiRitsuColumn.ColumnName) = Value
            End Set
        End Property
#End Region
#Region "IsNull �l�� DBNull �ł��邩"
        '''<summary>�u�\������vIsNull</summary>
        Public Function IsHyojiNameNull() As Boolean
            ' Checks the cell by column name; IsNull and SetNull pairs exist for every column
            ' except the key, which may not hold DBNull.
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.HyojiNameColumn.ColumnName)
        End Function

        '''<summary>�u�\������v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetHyojiNameNull()
            ' Convert.DBNull is DBNull.Value; this assignment raises the row change events like
            ' any other set.
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.HyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�N�x���񔄏�ph�vIsNull</summary>
        Public Function IsZennenHasseiNull() As Boolean
            ' Check this before reading ZennenHassei when a null must be told apart from a
            ' converted value.
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiColumn.ColumnName)
        End Function

        '''<summary>�u�O�N�x���񔄏�ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZennenHasseiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�N�x���񔄏�������ph�vIsNull</summary>
        Public Function IsZennenHasseiUriageHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiUriageHiColumn.ColumnName)
        End Function

        '''<summary>�u�O�N�x���񔄏�������ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZennenHasseiUriageHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenHasseiUriageHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�N�x�ݐϔ���ph�vIsNull</summary>
        Public Function IsZennenRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiColumn.ColumnName)
        End Function

        '''<summary>�u�O�N�x�ݐϔ���ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZennenRuikeiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�N�x�ݐϔ��㔄������ph�vIsNull</summary>
        Public Function IsZennenRuikeiUriageHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiUriageHiColumn.ColumnName)
        End Function

        '''<summary>�u�O�N�x�ݐϔ��㔄������ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZennenRuikeiUriageHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZennenRuikeiUriageHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�������񔄏�ph�vIsNull</summary>
        Public Function IsTogetsuHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiColumn.ColumnName)
        End Function

        '''<summary>�u�������񔄏�ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetTogetsuHasseiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�������񔄏㔄������ph�vIsNull</summary>
        Public Function IsTogetsuHasseiUriageHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiUriageHiColumn.ColumnName)
        End Function

        '''<summary>�u�������񔄏㔄������ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetTogetsuHasseiUriageHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuHasseiUriageHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�����ݐϔ���ph�vIsNull</summary>
        Public Function IsTogetsuRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiColumn.ColumnName)
        End Function

        '''<summary>�u�����ݐϔ���ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetTogetsuRuikeiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�����ݐϔ��㔄������ph�vIsNull</summary>
        Public Function IsTogetsuRuikeiUriageHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiUriageHiColumn.ColumnName)
        End Function

        '''<summary>�u�����ݐϔ��㔄������ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetTogetsuRuikeiUriageHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.TogetsuRuikeiUriageHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�������񔄏�ph�vIsNull</summary>
        Public Function IsZenkihiHasseiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiColumn.ColumnName)
        End Function

        '''<summary>�u�O�������񔄏�ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZenkihiHasseiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�������񔄏�h�L�炵���vIsNull</summary>
        Public Function IsZenkihiHasseiNobiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiNobiRitsuColumn.ColumnName)
        End Function

        '''<summary>�u�O�������񔄏�h�L�炵���v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZenkihiHasseiNobiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiHasseiNobiRitsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�������ݐϔ���ph�vIsNull</summary>
        Public Function IsZenkihiRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiColumn.ColumnName)
        End Function

        '''<summary>�u�O�������ݐϔ���ph�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZenkihiRuikeiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u�O�������ݐϔ���h�L�炵���vIsNull</summary>
        Public Function IsZenkihiRuikeiNobiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiNobiRitsuColumn.ColumnName)
        End Function

        '''<summary>�u�O�������ݐϔ���h�L�炵���v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetZenkihiRuikeiNobiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.ZenkihiRuikeiNobiRitsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u���Z�O��������i�������Z��j�vIsNull</summary>
        Public Function IsKessanZenkiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuColumn.ColumnName)
        End Function

        '''<summary>�u���Z�O��������i�������Z��j�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetKessanZenkiKingakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u���Z�O��������㍂������vIsNull</summary>
        Public Function IsKessanZenkiKingakuUriageHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuUriageHiColumn.ColumnName)
        End Function

        '''<summary>�u���Z�O��������㍂�����z�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetKessanZenkiKingakuUriageHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiKingakuUriageHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u���Z���������i�������Z��j�vIsNull</summary>
        Public Function IsKessanTokiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuColumn.ColumnName)
        End Function

        '''<summary>�u���Z���������i�������Z��j�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetKessanTokiKingakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u���Z���������㍂������vIsNull</summary>
        Public Function IsKessanTokiKingakuUriageHiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuUriageHiColumn.ColumnName)
        End Function

        '''<summary>�u���Z���������㍂�����z�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetKessanTokiKingakuUriageHiNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanTokiKingakuUriageHiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u���Z�O�������N�啝�����z�vIsNull</summary>
        Public Function IsKessanZenkiHiZogenGakuNull() As Boolean
            ' A True result here means the N-prefixed property returns DBNull.Value for
            ' KessanZenkiHiZogenGaku.
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiZogenGakuColumn.ColumnName)
        End Function

        '''<summary>�u���Z�O�������N�啝�����z�v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetKessanZenkiHiZogenGakuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiZogenGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        '''<summary>�u���Z�O�������N�啝�����������㍂�L�炵���vIsNull</summary>
        Public Function IsKessanZenkiHiNobiRitsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiNobiRitsuColumn.ColumnName)
        End Function

        '''<summary>�u���Z�O�������N�啝�����������㍂�L�炵���v�Z�b�gnull���ꂽ���̒l</summary>
        Public Sub SetKessanZenkiHiNobiRitsuNull()
            Me(Me.tableC_ZaiKb2HikakuSonnekiBunkiten.KessanZenkiHiNobiRitsuColumn.ColumnName) = System.Convert.DBNull
        End Sub
#End Region
    End Class
#End Region

#Region "�s�ύX�C�x���g�����N���X"

    ''' <summary>
    ''' �s�ύX�C�x���g�����N���X
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class C_ZaiKb2HikakuSonnekiBunkitenRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Event data holding the affected typed row and its DataRowAction; both are set once in
        ''' the constructor and are only readable afterwards.
        ''' </summary>
        Private eventRow As C_ZaiKb2HikakuSonnekiBunkitenRow
        Private eventAction As DataRowAction
        Public Sub New(ByVal row As C_ZaiKb2HikakuSonnekiBunkitenRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As C_ZaiKb2HikakuSonnekiBunkitenRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction handed over by the base event, such as Add, Change or Delete, telling
        ''' handlers what happened to Row.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
#End Region
    ''�s�̕ύX�C�x���g�f���Q�[�g 
    Public Delegate Sub C_ZaiKb2HikakuSonnekiBunkitenRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKb2HikakuSonnekiBunkitenRowChangeEvent)

End Class

#End Region
