' Holds one typed ADO.NET table of 57 columns: six identifying columns followed by 51 Decimal
' amounts. Typed table, row and event classes stay bound to it. Every path that builds or restores
' the schema ends by calling InitVars, which re-binds the cached table field and then each column
' field by name: the parameterless constructor, the deserialization constructor,
' ReadXmlSerializable and Clone. Row accessors read and write through the ColumnName of those
' cached column fields, so a field left Nothing breaks its accessors. The table raises its typed
' row events right after the standard DataTable events, with the row already cast.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Typed DataSet wrapping the single table C_ZaiProjectGenkaMeisai, reached through the property of
''' the same name. The table reference is cached in a field. Every path that rebuilds Tables
''' (deserialization, ReadXmlSerializable, Clone, table removal) therefore ends by calling InitVars
''' to re-bind it by name.
''' </summary>
<Serializable(), _
 System.ComponentModel.ToolboxItem(True), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class CZaiProjectGenkaMeisaiData
    Inherits DataSet

    ''' <summary>
    ''' Default DataSetName set by InitClass; WriteXml uses DataSetName as the XML root element
    ''' name. A deserialized instance takes DataSetName from the incoming schema instead, so it can
    ''' differ from this constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "CZaiProjectGenkaMeisaiData"

    ''' <summary>
    ''' Cached reference to the table named C_ZaiProjectGenkaMeisai. It is Nothing when a
    ''' deserialized schema lacked that table, or after the table has been removed from Tables.
    ''' </summary>
    Private tableC_ZaiProjectGenkaMeisai As C_ZaiProjectGenkaMeisaiDataTable

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' InitClass runs before the handlers below are attached, so building the initial table
        ' never passes through SchemaChanged.
        MyBase.New()
        ' Runs before any handler exists. It gives the new instance its settings and its one
        ' table. The table's own constructor binds its column fields directly, so this path needs
        ' no InitVars call to make the row accessors work.
        Me.InitClass()

        ' スキーマの変更を監視
        AddHandler Tables.CollectionChanged, AddressOf Me.SchemaChanged
        ' Relation changes reach the same handler as table changes. SchemaChanged acts only on
        ' Remove, so removing a relation just makes InitVars look the table up by name again. That
        ' leaves the cached field unchanged while the table is still in Tables.
        AddHandler Relations.CollectionChanged, AddressOf Me.SchemaChanged
    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema is restored first and the row data second, so
    ''' GetSerializationData reads the data against the columns built here. When the stored schema
    ''' string is Nothing, the default layout from InitClass is used instead.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, _
                      ByVal context As StreamingContext)

        ' SerializationInfo.GetValue throws SerializationException when no "XmlSchema" entry
        ' exists. The Else branch therefore covers only an entry that was stored as Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' This branch runs whenever the stored entry holds a schema string. The typed table is
        ' then created only if that schema names it, so a restored instance can end up with no
        ' C_ZaiProjectGenkaMeisai table and a property that returns Nothing.
        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a plain scratch DataSet first; its tables and settings are
            ' then transferred into this instance.
            Dim ds As DataSet = New DataSet()

            ' ReadXmlSchema loads tables, columns and dataset settings but no rows, so the scratch
            ' DataSet is empty of data here. A schema string that cannot be parsed throws from
            ' this call, and the object is never constructed.
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))

            ' Only a table named C_ZaiProjectGenkaMeisai becomes the typed table class. Its copy
            ' constructor takes table-level settings only, with no columns; the columns arrive
            ' through the Merge below. Any other table in the schema is added by that Merge as a
            ' plain DataTable.
            If ds.Tables("C_ZaiProjectGenkaMeisai") IsNot Nothing Then _
                Me.Tables.Add(New C_ZaiProjectGenkaMeisaiDataTable(ds.Tables("C_ZaiProjectGenkaMeisai")))

            ' Dataset-level settings come from the incoming schema, not from InitClass. Locale,
            ' CaseSensitive and EnforceConstraints follow whatever was serialized, so they can
            ' differ from the defaults a new instance gets.
            Me.DataSetName = ds.DataSetName
            ' Prefix and Namespace decide how WriteXml qualifies the root element and its content.
            ' A restored instance therefore writes XML under the serialized namespace and prefix,
            ' not under the defaults a new instance has.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' A table whose Locale was never set explicitly follows its dataset's Locale. This
            ' assignment therefore also changes the typed table's locale, unless its copy
            ' constructor already copied a different locale from the source table.
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' When the serialized value is False, later loads and edits skip constraint checks.
            ' They stay skipped until a caller sets EnforceConstraints back to True, and at that
            ' point the existing rows are checked and a violation throws ConstraintException.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' With MissingSchemaAction.Add, columns and tables missing here are created from the
            ' scratch DataSet's schema; this Merge is what gives the typed table its columns. With
            ' preserveChanges False, incoming values replace existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge. InitVars looks columns up by name, and before the Merge the
            ' typed table has none, so every column field would stay Nothing.
            Me.InitVars()
        Else
            ' No schema was stored, so the fixed layout from InitClass is built.
            Me.InitClass()
        End If

        ' Loads the serialized row data into the tables prepared above. It must stay after the
        ' schema step so the data is read against those columns.
        Me.GetSerializationData(info, context)

        ' スキーマの変更監視
        AddHandler Tables.CollectionChanged, AddressOf Me.SchemaChanged
        ' Both handlers are attached only after the schema and the data are in place. The
        ' Tables.Add above and any table the Merge creates therefore never pass through
        ' SchemaChanged during construction.
        AddHandler Relations.CollectionChanged, AddressOf Me.SchemaChanged
    End Sub

    ''' <summary>
    ''' C_ZaiProjectGenkaMeisaiテーブル
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property C_ZaiProjectGenkaMeisai() As C_ZaiProjectGenkaMeisaiDataTable
        Get
            ' Can return Nothing when the table is absent; see the field.
            Return Me.tableC_ZaiProjectGenkaMeisai
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type and builds the copy's
    ''' tables itself. InitVars then re-binds the copy's cached field, by name, to the table the
    ''' copy actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' CType succeeds because the copy the base returns is of this class. If it were not, the
        ' cast would throw InvalidCastException here, before any re-binding happens.
        Dim cln As CZaiProjectGenkaMeisaiData = CType(MyBase.Clone, CZaiProjectGenkaMeisaiData)

        ' InitVars runs on the copy, not on Me. The original's cached field is left untouched, and
        ' each instance keeps pointing at its own table object rather than sharing one.
        cln.InitVars()

        ' The declared return type is DataSet. Callers that need the typed C_ZaiProjectGenkaMeisai
        ' property must cast the result back to CZaiProjectGenkaMeisaiData.
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps designer code serialization from emitting the Tables collection, which
    ''' InitClass builds on construction.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The result is False unconditionally, whatever Tables currently holds, including any
        ' table added beyond the typed one.
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; InitClass adds none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Also unconditional: the result stays False even if relations are added at run time.
        Return False
    End Function

    ''' <summary>
    ''' Called when the dataset is read through XML serialization. It follows the steps of the
    ''' deserialization constructor, except that ReadXml brings rows as well as schema, so the Merge
    ''' below carries data too.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset empties Tables and Relations first. Without it, the Tables.Add below would meet
        ' the existing C_ZaiProjectGenkaMeisai table and throw DuplicateNameException.
        Me.Reset()

        ' A plain scratch DataSet, so ReadXml builds only untyped tables in it. The typed table in
        ' Me is created below from the settings of one of them, and the scratch set is discarded
        ' once the Merge has copied its contents.
        Dim ds As DataSet = New DataSet()

        ' Reads schema and data together into the scratch DataSet.
        ds.ReadXml(reader)

        ' If the XML holds no such table, none is added here and InitVars leaves the cached field
        ' Nothing.
        If ds.Tables("C_ZaiProjectGenkaMeisai") IsNot Nothing Then
            ' The scratch table keeps its rows, and the new typed table starts empty. The rows
            ' reach it only through the Merge below, which matches tables by name.
            Me.Tables.Add(New C_ZaiProjectGenkaMeisaiDataTable(ds.Tables("C_ZaiProjectGenkaMeisai")))
        End If

        ' ReadXml sets the scratch DataSetName from the document it read. For XML written by
        ' WriteXml that is the root element name, so after a read this can replace TypeDataSetId
        ' with whatever root the document used.
        Me.DataSetName = ds.DataSetName
        ' Prefix and Namespace also follow the document just read, replacing whatever this
        ' instance held before.
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        ' Set before the Merge. The typed table copies a locale only when it differs from the
        ' scratch dataset's, so in the common case it simply follows the value assigned here.
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        ' The instance takes the document's value, not the InitClass default of True. Whether
        ' constraints are checked after a read therefore depends on what the XML described.
        Me.EnforceConstraints = ds.EnforceConstraints

        ' MissingSchemaAction.Add creates the typed table's columns and any extra tables; with
        ' preserveChanges False, incoming values replace existing ones.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        ' Re-binds the table and column fields after the Merge has created the columns.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Supplies the XML schema for XML serialization by writing this dataset's current schema into
    ''' memory and parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Holds the schema text between the write and the read. One stream serves both steps,
        ' which is why its position must be moved back before parsing.
        Dim stream As IO.MemoryStream = New IO.MemoryStream()

        ' A Nothing encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))

        ' Rewind. Writing leaves the position at the end of the schema, so XmlSchema.Read would
        ' otherwise start there and find no content.
        stream.Position = 0

        ' With Nothing as the validation handler, schema errors surface as exceptions from
        ' XmlSchema.Read.
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' 内部データの初期化
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing, so a missing table leaves the field Nothing rather than
        ' throwing. A table with this name that is not the typed class would throw
        ' InvalidCastException.
        Me.tableC_ZaiProjectGenkaMeisai = CType(Me.Tables("C_ZaiProjectGenkaMeisai"), C_ZaiProjectGenkaMeisaiDataTable)

        ' Column fields are re-bound only when the table exists.
        If Me.tableC_ZaiProjectGenkaMeisai IsNot Nothing Then
            ' Re-binds all 57 column fields by name. Without it the fields keep whatever they held
            ' before; for a table made by the copy constructor that is Nothing for every column,
            ' and every row accessor would then fail.
            Me.tableC_ZaiProjectGenkaMeisai.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Default layout for a new instance: dataset settings plus the one typed table with its fixed
    ''' columns.
    ''' </summary>
    Private Sub InitClass()
        ' Uses the constant, so a new instance's DataSetName always equals TypeDataSetId until a
        ' read or deserialization replaces it.
        Me.DataSetName = CZaiProjectGenkaMeisaiData.TypeDataSetId
        Me.Prefix = ""

        ' A fixed en-US locale keeps string comparison and sorting inside the dataset independent
        ' of the machine's culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")

        ' String comparisons in Select, filtering, sorting and constraints ignore case.
        Me.CaseSensitive = False

        ' Constraint checks apply on every change. The table defines no keys or unique columns, so
        ' for it this adds no checks.
        Me.EnforceConstraints = True

        ' The parameterless table constructor builds all 57 columns; adding it afterwards makes
        ' the table belong to this dataset.
        Me.tableC_ZaiProjectGenkaMeisai = New C_ZaiProjectGenkaMeisaiDataTable()

        ' Tables.Add throws DuplicateNameException when a table of this name is already present.
        ' Both callers reach here with Tables empty: the parameterless constructor on a fresh
        ' base, and the deserialization constructor when no schema string was stored.
        Me.Tables.Add(Me.tableC_ZaiProjectGenkaMeisai)
    End Sub

    ''' <summary>
    ''' Keeps designer code serialization from emitting the table property, which InitClass
    ''' rebuilds.
    ''' </summary>
    Private Function ShouldSerializeC_ZaiProjectGenkaMeisai() As Boolean
        ' Returns False unconditionally, like ShouldSerializeTables, whatever rows or columns the
        ' table holds.
        Return False
    End Function

    ''' <summary>
    ''' Only Remove needs handling. Once the table is removed, Tables("C_ZaiProjectGenkaMeisai") no
    ''' longer finds it and InitVars sets the cached field to Nothing. Adds are already followed by
    ''' explicit InitVars calls in the paths above.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, _
                              ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Add, Refresh and other actions are ignored. A table added from outside the paths above
        ' leaves the cached field as it was until something calls InitVars.
        If e.Action = ComponentModel.CollectionChangeAction.Remove Then
            ' Runs for any removal, of a table or of a relation, because both collections share
            ' this handler. The lookup by name decides the outcome, not which item was removed.
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events; e.Row is already cast to the typed row.
    ''' </summary>
    Public Delegate Sub C_ZaiProjectGenkaMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectGenkaMeisaiRowChangeEvent)

#Region "C_ZaiProjectGenkaMeisaiDataTable"
    ''' <summary>
    ''' Typed table with 57 columns: six identifying columns, four amounts for each of eleven
    ''' numbered categories (44), two Kansetsu columns and five Genka columns. For Each over the
    ''' table yields C_ZaiProjectGenkaMeisaiRow objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectGenkaMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields are Nothing until InitClass or InitVars runs; every row accessor reads
        ''' ColumnName through them.
        ''' </summary>
        Private columnRenban As DataColumn
        ''' <summary>
        ''' Position 1 in the InitClass order; an Int32 column like Renban.
        ''' </summary>
        Private columnRetsuRenban As DataColumn
        ''' <summary>
        ''' Position 2, the first of three String columns.
        ''' </summary>
        Private columnBumonCode As DataColumn
        ''' <summary>
        ''' Position 3, the third and last Int32 column.
        ''' </summary>
        Private columnTsukisu As DataColumn
        ''' <summary>
        ''' Position 4, a String column.
        ''' </summary>
        Private columnProjectCode As DataColumn
        ''' <summary>
        ''' Position 5, the last identifying column; category 1 starts right after it.
        ''' </summary>
        Private columnProjectName As DataColumn
        ''' <summary>
        ''' The first amount column, at position 6. Each category's four fields follow the same
        ''' order: Togetsu, Ruikei, Yosan, Yosanzan.
        ''' </summary>
        Private columnTogetsu1 As DataColumn
        Private columnRuikei1 As DataColumn
        Private columnYosan1 As DataColumn
        Private columnYosanzan1 As DataColumn
        ''' <summary>
        ''' Category 2 starts at position 10, four after category 1's start: 6 + 4 × 1 = 10.
        ''' </summary>
        Private columnTogetsu2 As DataColumn
        Private columnRuikei2 As DataColumn
        Private columnYosan2 As DataColumn
        Private columnYosanzan2 As DataColumn
        Private columnTogetsu3 As DataColumn
        Private columnRuikei3 As DataColumn
        Private columnYosan3 As DataColumn
        Private columnYosanzan3 As DataColumn
        Private columnTogetsu4 As DataColumn
        Private columnRuikei4 As DataColumn
        Private columnYosan4 As DataColumn
        Private columnYosanzan4 As DataColumn
        Private columnTogetsu5 As DataColumn
        Private columnRuikei5 As DataColumn
        Private columnYosan5 As DataColumn
        Private columnYosanzan5 As DataColumn
        Private columnTogetsu6 As DataColumn
        Private columnRuikei6 As DataColumn
        Private columnYosan6 As DataColumn
        Private columnYosanzan6 As DataColumn
        Private columnTogetsu7 As DataColumn
        Private columnRuikei7 As DataColumn
        Private columnYosan7 As DataColumn
        Private columnYosanzan7 As DataColumn
        Private columnTogetsu8 As DataColumn
        Private columnRuikei8 As DataColumn
        Private columnYosan8 As DataColumn
        Private columnYosanzan8 As DataColumn
        Private columnTogetsu9 As DataColumn
        Private columnRuikei9 As DataColumn
        Private columnYosan9 As DataColumn
        Private columnYosanzan9 As DataColumn
        Private columnTogetsu10 As DataColumn
        Private columnRuikei10 As DataColumn
        Private columnYosan10 As DataColumn
        Private columnYosanzan10 As DataColumn
        ''' <summary>
        ''' Category 11 starts at position 46 (6 + 4 × 10), the last of the numbered blocks.
        ''' </summary>
        Private columnTogetsu11 As DataColumn
        Private columnRuikei11 As DataColumn
        Private columnYosan11 As DataColumn
        Private columnYosanzan11 As DataColumn
        ''' <summary>
        ''' Position 50, directly after Yosanzan11 at 49.
        ''' </summary>
        Private columnKansetsuTogetsu As DataColumn
        Private columnKansetsuRuikei As DataColumn
        ''' <summary>
        ''' The Genka block starts at position 52, after the two Kansetsu columns.
        ''' </summary>
        Private columnGenkaTogetsu As DataColumn
        Private columnGenkaRuikei As DataColumn
        Private columnGenkaYosan As DataColumn
        Private columnGenkaYosanzan As DataColumn
        ''' <summary>
        ''' Position 56, the last column, so the table's ordinals run from 0 to 56.
        ''' </summary>
        Private columnGenkaRate As DataColumn

        ''' <summary>
        ''' Builds the default 57 columns; used by the dataset's InitClass and by CreateInstance.
        ''' </summary>
        Friend Sub New()
            ' The name given here is the one the dataset's InitVars and the schema checks look up.
            ' A different name would leave the dataset's cached table field Nothing after every
            ' re-bind.
            MyBase.New("C_ZaiProjectGenkaMeisai")
            ' InitClass both creates the columns and assigns the fields, so this constructor needs
            ' no separate InitVars call.
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from a schema-loaded table: no columns, constraints or
        ''' rows. Callers must Merge afterwards to obtain the columns, then call InitVars. The
        ''' source table must belong to a DataSet, because table.DataSet is dereferenced below.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Keeps the source table's name, which is the name the callers found it under. The
            ' typed table then matches that source table by name in the Merge that follows.
            MyBase.New(table.TableName)

            ' A setting equal to the source dataset's is left unset, so this table keeps
            ' inheriting it from the dataset it joins. Only values that differ on the source table
            ' are copied over.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                ' Once CaseSensitive is set explicitly, the table keeps its own value even if the
                ' dataset's value changes later. That is why it is assigned only when it really
                ' differs.
                Me.CaseSensitive = table.CaseSensitive
            End If

            ' Locales are compared by culture name rather than by reference, since the table and
            ' dataset can hold distinct CultureInfo objects for the same culture.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                ' Like CaseSensitive, an explicitly set Locale stops the table from following the
                ' dataset it joins.
                Me.Locale = table.Locale
            End If

            If table.Namespace <> table.DataSet.Namespace Then
                ' An unset Namespace would follow the dataset's. Setting it here keeps the source
                ' table's own XML namespace.
                Me.Namespace = table.Namespace
            End If

            ' These three are copied as they stand, whatever the dataset holds.
            Me.Prefix = table.Prefix
            ' Only the starting size of row storage. It does not limit how many rows the table
            ' accepts.
            Me.MinimumCapacity = table.MinimumCapacity
            ' Copied as a string, whether it is empty or holds an expression.
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Rows.Count still includes rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows created by NewRow but not yet added are not counted.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Column accessors used by the row properties; Friend, so visible only within this
        ''' assembly.
        ''' </summary>
        Friend ReadOnly Property RenbanColumn() As DataColumn
            Get
                ' Returns the field as last bound, with no fresh lookup. It is Nothing when the
                ' last InitVars found no Renban column, and every Renban row accessor then throws
                ' NullReferenceException when it reads ColumnName.
                Return Me.columnRenban
            End Get
        End Property

        Friend ReadOnly Property RetsuRenbanColumn() As DataColumn
            Get
                ' Read by RetsuRenban, NRetsuRenban, IsRetsuRenbanNull and SetRetsuRenbanNull,
                ' each of which dereferences this value for its ColumnName.
                Return Me.columnRetsuRenban
            End Get
        End Property

        Friend ReadOnly Property BumonCodeColumn() As DataColumn
            Get
                ' The BumonCode members use this column at position 2.
                Return Me.columnBumonCode
            End Get
        End Property

        Friend ReadOnly Property TsukisuColumn() As DataColumn
            Get
                ' The Tsukisu members use this column at position 3, an Int32 column.
                Return Me.columnTsukisu
            End Get
        End Property

        Friend ReadOnly Property ProjectCodeColumn() As DataColumn
            Get
                ' Position 4; the ProjectCode accessors go through this.
                Return Me.columnProjectCode
            End Get
        End Property

        Friend ReadOnly Property ProjectNameColumn() As DataColumn
            Get
                ' Position 5; the last of the six identifying columns.
                Return Me.columnProjectName
            End Get
        End Property

        Friend ReadOnly Property Togetsu1Column() As DataColumn
            Get
                ' Position 6, 6 + 4 × (1 − 1); read by Togetsu1, NTogetsu1 and the Togetsu1 null
                ' pair.
                Return Me.columnTogetsu1
            End Get
        End Property

        Friend ReadOnly Property Ruikei1Column() As DataColumn
            Get
                Return Me.columnRuikei1
            End Get
        End Property

        Friend ReadOnly Property Yosan1Column() As DataColumn
            Get
                ' Yosan1 sits at position 8, two after Togetsu1.
                Return Me.columnYosan1
            End Get
        End Property

        Friend ReadOnly Property Yosanzan1Column() As DataColumn
            Get
                Return Me.columnYosanzan1
            End Get
        End Property

        Friend ReadOnly Property Togetsu2Column() As DataColumn
            Get
                Return Me.columnTogetsu2
            End Get
        End Property

        Friend ReadOnly Property Ruikei2Column() As DataColumn
            Get
                Return Me.columnRuikei2
            End Get
        End Property

        Friend ReadOnly Property Yosan2Column() As DataColumn
            Get
                Return Me.columnYosan2
            End Get
        End Property

        Friend ReadOnly Property Yosanzan2Column() As DataColumn
            Get
                ' Yosanzan2 at position 13, the last column of category 2: 9 + 4 × 1.
                Return Me.columnYosanzan2
            End Get
        End Property

        Friend ReadOnly Property Togetsu3Column() As DataColumn
            Get
                Return Me.columnTogetsu3
            End Get
        End Property

        Friend ReadOnly Property Ruikei3Column() As DataColumn
            Get
                Return Me.columnRuikei3
            End Get
        End Property

        Friend ReadOnly Property Yosan3Column() As DataColumn
            Get
                Return Me.columnYosan3
            End Get
        End Property

        Friend ReadOnly Property Yosanzan3Column() As DataColumn
            Get
                Return Me.columnYosanzan3
            End Get
        End Property

        Friend ReadOnly Property Togetsu4Column() As DataColumn
            Get
                Return Me.columnTogetsu4
            End Get
        End Property

        Friend ReadOnly Property Ruikei4Column() As DataColumn
            Get
                Return Me.columnRuikei4
            End Get
        End Property

        Friend ReadOnly Property Yosan4Column() As DataColumn
            Get
                Return Me.columnYosan4
            End Get
        End Property

        Friend ReadOnly Property Yosanzan4Column() As DataColumn
            Get
                Return Me.columnYosanzan4
            End Get
        End Property

        Friend ReadOnly Property Togetsu5Column() As DataColumn
            Get
                ' Togetsu5 at 6 + 4 × 4 = 22.
                Return Me.columnTogetsu5
            End Get
        End Property

        Friend ReadOnly Property Ruikei5Column() As DataColumn
            Get
                Return Me.columnRuikei5
            End Get
        End Property

        Friend ReadOnly Property Yosan5Column() As DataColumn
            Get
                Return Me.columnYosan5
            End Get
        End Property

        Friend ReadOnly Property Yosanzan5Column() As DataColumn
            Get
                Return Me.columnYosanzan5
            End Get
        End Property

        Friend ReadOnly Property Togetsu6Column() As DataColumn
            Get
                Return Me.columnTogetsu6
            End Get
        End Property

        Friend ReadOnly Property Ruikei6Column() As DataColumn
            Get
                Return Me.columnRuikei6
            End Get
        End Property

        Friend ReadOnly Property Yosan6Column() As DataColumn
            Get
                Return Me.columnYosan6
            End Get
        End Property

        Friend ReadOnly Property Yosanzan6Column() As DataColumn
            Get
                Return Me.columnYosanzan6
            End Get
        End Property

        Friend ReadOnly Property Togetsu7Column() As DataColumn
            Get
                Return Me.columnTogetsu7
            End Get
        End Property

        Friend ReadOnly Property Ruikei7Column() As DataColumn
            Get
                Return Me.columnRuikei7
            End Get
        End Property

        Friend ReadOnly Property Yosan7Column() As DataColumn
            Get
                Return Me.columnYosan7
            End Get
        End Property

        Friend ReadOnly Property Yosanzan7Column() As DataColumn
            Get
                Return Me.columnYosanzan7
            End Get
        End Property

        Friend ReadOnly Property Togetsu8Column() As DataColumn
            Get
                ' Togetsu8 at 6 + 4 × 7 = 34.
                Return Me.columnTogetsu8
            End Get
        End Property

        Friend ReadOnly Property Ruikei8Column() As DataColumn
            Get
                Return Me.columnRuikei8
            End Get
        End Property

        Friend ReadOnly Property Yosan8Column() As DataColumn
            Get
                Return Me.columnYosan8
            End Get
        End Property

        Friend ReadOnly Property Yosanzan8Column() As DataColumn
            Get
                Return Me.columnYosanzan8
            End Get
        End Property

        Friend ReadOnly Property Togetsu9Column() As DataColumn
            Get
                Return Me.columnTogetsu9
            End Get
        End Property

        Friend ReadOnly Property Ruikei9Column() As DataColumn
            Get
                Return Me.columnRuikei9
            End Get
        End Property

        Friend ReadOnly Property Yosan9Column() As DataColumn
            Get
                Return Me.columnYosan9
            End Get
        End Property

        Friend ReadOnly Property Yosanzan9Column() As DataColumn
            Get
                Return Me.columnYosanzan9
            End Get
        End Property

        Friend ReadOnly Property Togetsu10Column() As DataColumn
            Get
                Return Me.columnTogetsu10
            End Get
        End Property

        Friend ReadOnly Property Ruikei10Column() As DataColumn
            Get
                Return Me.columnRuikei10
            End Get
        End Property

        Friend ReadOnly Property Yosan10Column() As DataColumn
            Get
                Return Me.columnYosan10
            End Get
        End Property

        Friend ReadOnly Property Yosanzan10Column() As DataColumn
            Get
                Return Me.columnYosanzan10
            End Get
        End Property

        Friend ReadOnly Property Togetsu11Column() As DataColumn
            Get
                ' Togetsu11 at 46, the first column of the last numbered category.
                Return Me.columnTogetsu11
            End Get
        End Property

        Friend ReadOnly Property Ruikei11Column() As DataColumn
            Get
                Return Me.columnRuikei11
            End Get
        End Property

        Friend ReadOnly Property Yosan11Column() As DataColumn
            Get
                Return Me.columnYosan11
            End Get
        End Property

        Friend ReadOnly Property Yosanzan11Column() As DataColumn
            Get
                ' Yosanzan11 at 49, the last numbered-category column.
                Return Me.columnYosanzan11
            End Get
        End Property

        Friend ReadOnly Property KansetsuTogetsuColumn() As DataColumn
            Get
                ' Position 50, the first of the two Kansetsu columns.
                Return Me.columnKansetsuTogetsu
            End Get
        End Property

        Friend ReadOnly Property KansetsuRuikeiColumn() As DataColumn
            Get
                Return Me.columnKansetsuRuikei
            End Get
        End Property

        Friend ReadOnly Property GenkaTogetsuColumn() As DataColumn
            Get
                ' Position 52, where the Genka block begins.
                Return Me.columnGenkaTogetsu
            End Get
        End Property

        Friend ReadOnly Property GenkaRuikeiColumn() As DataColumn
            Get
                Return Me.columnGenkaRuikei
            End Get
        End Property

        Friend ReadOnly Property GenkaYosanColumn() As DataColumn
            Get
                Return Me.columnGenkaYosan
            End Get
        End Property

        Friend ReadOnly Property GenkaYosanzanColumn() As DataColumn
            Get
                Return Me.columnGenkaYosanzan
            End Get
        End Property

        Friend ReadOnly Property GenkaRateColumn() As DataColumn
            Get
                ' Position 56, the highest ordinal in the InitClass layout.
                Return Me.columnGenkaRate
            End Get
        End Property

        ''' <summary>
        ''' Zero-based position in Rows; an index outside 0 to Count − 1 throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every row
        ''' typed.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiProjectGenkaMeisaiRow
            Get
                ' Rows(index) gives rows in insertion order within Rows, not sorted by Renban or
                ' any other column.
                Return CType(Me.Rows(index), C_ZaiProjectGenkaMeisaiRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the standard RowChanged event, with the row already cast.
        ''' </summary>
        Public Event C_ZaiProjectGenkaMeisaiRowChanged As C_ZaiProjectGenkaMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Raised before a change is committed; a handler that throws stops the change.
        ''' </summary>
        Public Event C_ZaiProjectGenkaMeisaiRowChanging As C_ZaiProjectGenkaMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Raised after Delete; the row's current values can no longer be read.
        ''' </summary>
        Public Event C_ZaiProjectGenkaMeisaiRowDeleted As C_ZaiProjectGenkaMeisaiRowChangeEventHandler

        ''' <summary>
        ''' Raised before a deletion takes effect, while the row's values are still readable.
        ''' </summary>
        Public Event C_ZaiProjectGenkaMeisaiRowDeleting As C_ZaiProjectGenkaMeisaiRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow or NewC_ZaiProjectGenkaMeisaiRow and must not
        ''' already be in a table; otherwise Rows.Add throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddC_ZaiProjectGenkaMeisaiRow(ByVal row As C_ZaiProjectGenkaMeisaiRow)
            ' Adding raises RowChanging and RowChanged with DataRowAction.Add, so the typed
            ' Changing and Changed events fire too. A handler that throws from Changing keeps the
            ' row out of the table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. Values are assigned by position, so parameter order
        ''' must match column order. Renban is index 0 and category n's Togetsu is at 6 + 4 × (n −
        ''' 1), e.g. Togetsu11 at 46 and Yosanzan11 at 49. The Kansetsu pair follows at 50 and 51,
        ''' and GenkaRate comes last at 56, for 57 values in all. No DBNull can be passed here;
        ''' clear values afterwards with the SetXxxNull methods.
        ''' </summary>
        Public Overloads Function AddC_ZaiProjectGenkaMeisaiRow( _
                        ByVal Renban As Integer, _
                        ByVal RetsuRenban As Integer, _
                        ByVal BumonCode As String, _
                        ByVal Tsukisu As Integer, _
                        ByVal ProjectCode As String, _
                        ByVal ProjectName As String, _
                        ByVal Togetsu1 As Decimal, _
                        ByVal Ruikei1 As Decimal, _
                        ByVal Yosan1 As Decimal, _
                        ByVal Yosanzan1 As Decimal, _
                        ByVal Togetsu2 As Decimal, _
                        ByVal Ruikei2 As Decimal, _
                        ByVal Yosan2 As Decimal, _
                        ByVal Yosanzan2 As Decimal, _
                        ByVal Togetsu3 As Decimal, _
                        ByVal Ruikei3 As Decimal, _
                        ByVal Yosan3 As Decimal, _
                        ByVal Yosanzan3 As Decimal, _
                        ByVal Togetsu4 As Decimal, _
                        ByVal Ruikei4 As Decimal, _
                        ByVal Yosan4 As Decimal, _
                        ByVal Yosanzan4 As Decimal, _
                        ByVal Togetsu5 As Decimal, _
                        ByVal Ruikei5 As Decimal, _
                        ByVal Yosan5 As Decimal, _
                        ByVal Yosanzan5 As Decimal, _
                        ByVal Togetsu6 As Decimal, _
                        ByVal Ruikei6 As Decimal, _
                        ByVal Yosan6 As Decimal, _
                        ByVal Yosanzan6 As Decimal, _
                        ByVal Togetsu7 As Decimal, _
                        ByVal Ruikei7 As Decimal, _
                        ByVal Yosan7 As Decimal, _
                        ByVal Yosanzan7 As Decimal, _
                        ByVal Togetsu8 As Decimal, _
                        ByVal Ruikei8 As Decimal, _
                        ByVal Yosan8 As Decimal, _
                        ByVal Yosanzan8 As Decimal, _
                        ByVal Togetsu9 As Decimal, _
                        ByVal Ruikei9 As Decimal, _
                        ByVal Yosan9 As Decimal, _
                        ByVal Yosanzan9 As Decimal, _
                        ByVal Togetsu10 As Decimal, _
                        ByVal Ruikei10 As Decimal, _
                        ByVal Yosan10 As Decimal, _
                        ByVal Yosanzan10 As Decimal, _
                        ByVal Togetsu11 As Decimal, _
                        ByVal Ruikei11 As Decimal, _
                        ByVal Yosan11 As Decimal, _
                        ByVal Yosanzan11 As Decimal, _
                        ByVal KansetsuTogetsu As Decimal, _
                        ByVal KansetsuRuikei As Decimal, _
                        ByVal GenkaTogetsu As Decimal, _
                        ByVal GenkaRuikei As Decimal, _
                        ByVal GenkaYosan As Decimal, _
                        ByVal GenkaYosanzan As Decimal, _
                        ByVal GenkaRate As Decimal) As C_ZaiProjectGenkaMeisaiRow

            ' NewRow gives a detached row holding DBNull in every column, since no column sets a
            ' DefaultValue.
            Dim rowC_ZaiProjectGenkaMeisaiRow As C_ZaiProjectGenkaMeisaiRow = CType(Me.NewRow, C_ZaiProjectGenkaMeisaiRow)

            ' ItemArray assigns by position against the table's current column order. For a table
            ' built by InitClass that is the order listed in InitClass. For a table whose columns
            ' came from a deserialized schema, the positions follow that schema's column order.
            rowC_ZaiProjectGenkaMeisaiRow.ItemArray = New Object() {Renban, _
                                                                    RetsuRenban, _
                                                                    BumonCode, _
                                                                    Tsukisu, _
                                                                    ProjectCode, _
                                                                    ProjectName, _
                                                                    Togetsu1, _
                                                                    Ruikei1, _
                                                                    Yosan1, _
                                                                    Yosanzan1, _
                                                                    Togetsu2, _
                                                                    Ruikei2, _
                                                                    Yosan2, _
                                                                    Yosanzan2, _
                                                                    Togetsu3, _
                                                                    Ruikei3, _
                                                                    Yosan3, _
                                                                    Yosanzan3, _
                                                                    Togetsu4, _
                                                                    Ruikei4, _
                                                                    Yosan4, _
                                                                    Yosanzan4, _
                                                                    Togetsu5, _
                                                                    Ruikei5, _
                                                                    Yosan5, _
                                                                    Yosanzan5, _
                                                                    Togetsu6, _
                                                                    Ruikei6, _
                                                                    Yosan6, _
                                                                    Yosanzan6, _
                                                                    Togetsu7, _
                                                                    Ruikei7, _
                                                                    Yosan7, _
                                                                    Yosanzan7, _
                                                                    Togetsu8, _
                                                                    Ruikei8, _
                                                                    Yosan8, _
                                                                    Yosanzan8, _
                                                                    Togetsu9, _
                                                                    Ruikei9, _
                                                                    Yosan9, _
                                                                    Yosanzan9, _
                                                                    Togetsu10, _
                                                                    Ruikei10, _
                                                                    Yosan10, _
                                                                    Yosanzan10, _
                                                                    Togetsu11, _
                                                                    Ruikei11, _
                                                                    Yosan11, _
                                                                    Yosanzan11, _
                                                                    KansetsuTogetsu, _
                                                                    KansetsuRuikei, _
                                                                    GenkaTogetsu, _
                                                                    GenkaRuikei, _
                                                                    GenkaYosan, _
                                                                    GenkaYosanzan, _
                                                                    GenkaRate}
            ' Adding fires RowChanging and RowChanged with DataRowAction.Add.
            Me.Rows.Add(rowC_ZaiProjectGenkaMeisaiRow)

            ' The returned row is the one now in Rows, in Added state until AcceptChanges. Later
            ' changes made through it go straight into the table.
            Return rowC_ZaiProjectGenkaMeisaiRow
        End Function

        ''' <summary>
        ''' Enumerates Rows, including rows in Deleted state; each item is a
        ''' C_ZaiProjectGenkaMeisaiRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the column schema into a new instance from CreateInstance.
        ''' InitVars then re-binds the column fields by name to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The cast holds because the base builds the copy through CreateInstance below, which
            ' returns this typed class.
            Dim cln As C_ZaiProjectGenkaMeisaiDataTable = CType(MyBase.Clone, C_ZaiProjectGenkaMeisaiDataTable)
            ' Re-binds the copy's fields to the copy's own columns. Without it the fields would
            ' keep the values set by the constructor that CreateInstance ran, which need not be
            ' the columns the copy ends up holding.
            cln.InitVars()
            ' Declared as DataTable; cast it back to reach the typed members.
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create this typed class rather than a plain DataTable, so a
        ''' copy keeps the typed rows and accessors.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            ' Runs the parameterless constructor, so the returned instance already has the 57
            ' InitClass columns, with fields bound to them, before the base copy steps.
            Return New C_ZaiProjectGenkaMeisaiDataTable
        End Function

        ''' <summary>
        ''' Binds each column field by name. A name absent from Columns yields Nothing for that
        ''' field, so these strings must stay identical to those in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an absent name rather than throwing. A partial
            ' schema therefore loads without error here, and the failure only surfaces later when
            ' an accessor reads ColumnName.
            Me.columnRenban = Me.Columns("Renban")
            Me.columnRetsuRenban = Me.Columns("RetsuRenban")
            Me.columnBumonCode = Me.Columns("BumonCode")
            Me.columnTsukisu = Me.Columns("Tsukisu")
            Me.columnProjectCode = Me.Columns("ProjectCode")
            Me.columnProjectName = Me.Columns("ProjectName")
            ' Because binding is by name, a deserialized schema that lists these columns in
            ' another order still binds every field correctly. Only AddC_ZaiProjectGenkaMeisaiRow,
            ' which assigns by position, depends on the order.
            Me.columnTogetsu1 = Me.Columns("Togetsu1")
            Me.columnRuikei1 = Me.Columns("Ruikei1")
            Me.columnYosan1 = Me.Columns("Yosan1")
            Me.columnYosanzan1 = Me.Columns("Yosanzan1")
            Me.columnTogetsu2 = Me.Columns("Togetsu2")
            Me.columnRuikei2 = Me.Columns("Ruikei2")
            Me.columnYosan2 = Me.Columns("Yosan2")
            Me.columnYosanzan2 = Me.Columns("Yosanzan2")
            Me.columnTogetsu3 = Me.Columns("Togetsu3")
            Me.columnRuikei3 = Me.Columns("Ruikei3")
            Me.columnYosan3 = Me.Columns("Yosan3")
            Me.columnYosanzan3 = Me.Columns("Yosanzan3")
            Me.columnTogetsu4 = Me.Columns("Togetsu4")
            Me.columnRuikei4 = Me.Columns("Ruikei4")
            Me.columnYosan4 = Me.Columns("Yosan4")
            Me.columnYosanzan4 = Me.Columns("Yosanzan4")
            Me.columnTogetsu5 = Me.Columns("Togetsu5")
            Me.columnRuikei5 = Me.Columns("Ruikei5")
            Me.columnYosan5 = Me.Columns("Yosan5")
            Me.columnYosanzan5 = Me.Columns("Yosanzan5")
            Me.columnTogetsu6 = Me.Columns("Togetsu6")
            Me.columnRuikei6 = Me.Columns("Ruikei6")
            Me.columnYosan6 = Me.Columns("Yosan6")
            Me.columnYosanzan6 = Me.Columns("Yosanzan6")
            Me.columnTogetsu7 = Me.Columns("Togetsu7")
            Me.columnRuikei7 = Me.Columns("Ruikei7")
            Me.columnYosan7 = Me.Columns("Yosan7")
            Me.columnYosanzan7 = Me.Columns("Yosanzan7")
            Me.columnTogetsu8 = Me.Columns("Togetsu8")
            Me.columnRuikei8 = Me.Columns("Ruikei8")
            Me.columnYosan8 = Me.Columns("Yosan8")
            Me.columnYosanzan8 = Me.Columns("Yosanzan8")
            Me.columnTogetsu9 = Me.Columns("Togetsu9")
            Me.columnRuikei9 = Me.Columns("Ruikei9")
            Me.columnYosan9 = Me.Columns("Yosan9")
            Me.columnYosanzan9 = Me.Columns("Yosanzan9")
            Me.columnTogetsu10 = Me.Columns("Togetsu10")
            Me.columnRuikei10 = Me.Columns("Ruikei10")
            Me.columnYosan10 = Me.Columns("Yosan10")
            Me.columnYosanzan10 = Me.Columns("Yosanzan10")
            Me.columnTogetsu11 = Me.Columns("Togetsu11")
            Me.columnRuikei11 = Me.Columns("Ruikei11")
            Me.columnYosan11 = Me.Columns("Yosan11")
            Me.columnYosanzan11 = Me.Columns("Yosanzan11")
            ' Kansetsu columns are bound by name like all the others, whatever position they hold
            ' in a loaded schema.
            Me.columnKansetsuTogetsu = Me.Columns("KansetsuTogetsu")
            Me.columnKansetsuRuikei = Me.Columns("KansetsuRuikei")
            Me.columnGenkaTogetsu = Me.Columns("GenkaTogetsu")
            Me.columnGenkaRuikei = Me.Columns("GenkaRuikei")
            Me.columnGenkaYosan = Me.Columns("GenkaYosan")
            Me.columnGenkaYosanzan = Me.Columns("GenkaYosanzan")
            ' The last binding. After it, every field points at a column of this table or is
            ' Nothing.
            Me.columnGenkaRate = Me.Columns("GenkaRate")
        End Sub

        ''' <summary>
        ''' Fixed column layout. The order here defines the ItemArray positions used by
        ''' AddC_ZaiProjectGenkaMeisaiRow. Every column keeps the DataColumn defaults: nulls
        ''' allowed, no default value and no uniqueness, so duplicate Renban values are accepted.
        ''' Renban, RetsuRenban and Tsukisu are Int32; BumonCode, ProjectCode and ProjectName are
        ''' String; all amounts and GenkaRate are Decimal.
        ''' </summary>
        Private Sub InitClass()

            ' Nothing as the expression makes a stored rather than computed column;
            ' MappingType.Element writes it as a child element in XML.
            Me.columnRenban = New DataColumn("Renban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)

            ' The first column added gets ordinal 0, and each later Add takes the next ordinal;
            ' that is how the order of these calls becomes the ItemArray order. A repeated name
            ' would throw DuplicateNameException.
            Me.Columns.Add(Me.columnRenban)

            Me.columnRetsuRenban = New DataColumn("RetsuRenban", GetType(System.Int32), Nothing, System.Data.MappingType.Element)

            ' RetsuRenban takes ordinal 1, so it receives the second argument of
            ' AddC_ZaiProjectGenkaMeisaiRow.
            Me.Columns.Add(Me.columnRetsuRenban)

            ' BumonCode is the first String column. No MaxLength is set, so strings of any length
            ' are stored.
            Me.columnBumonCode = New DataColumn("BumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnBumonCode)

            Me.columnTsukisu = New DataColumn("Tsukisu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)

            ' Tsukisu takes ordinal 3, the last Int32 column in the layout.
            Me.Columns.Add(Me.columnTsukisu)

            Me.columnProjectCode = New DataColumn("ProjectCode", GetType(System.String), Nothing, System.Data.MappingType.Element)

            ' ProjectCode takes ordinal 4.
            Me.Columns.Add(Me.columnProjectCode)

            Me.columnProjectName = New DataColumn("ProjectName", GetType(System.String), Nothing, System.Data.MappingType.Element)

            ' ProjectName takes ordinal 5, which closes the identifying columns.
            Me.Columns.Add(Me.columnProjectName)

            ' Category 1 takes positions 6 to 9. Categories 2 to 11 repeat the same four columns,
            ' each block starting four positions after the previous one.
            Me.columnTogetsu1 = New DataColumn("Togetsu1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu1 takes ordinal 6, the seventh value in AddC_ZaiProjectGenkaMeisaiRow's
            ' array.
            Me.Columns.Add(Me.columnTogetsu1)

            Me.columnRuikei1 = New DataColumn("Ruikei1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Ruikei1 takes ordinal 7.
            Me.Columns.Add(Me.columnRuikei1)

            Me.columnYosan1 = New DataColumn("Yosan1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Yosan1 takes ordinal 8.
            Me.Columns.Add(Me.columnYosan1)

            Me.columnYosanzan1 = New DataColumn("Yosanzan1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Yosanzan1 takes ordinal 9, the end of category 1.
            Me.Columns.Add(Me.columnYosanzan1)

            Me.columnTogetsu2 = New DataColumn("Togetsu2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu2 takes ordinal 10: 6 + 4 × (2 − 1).
            Me.Columns.Add(Me.columnTogetsu2)

            Me.columnRuikei2 = New DataColumn("Ruikei2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei2)

            Me.columnYosan2 = New DataColumn("Yosan2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan2)

            Me.columnYosanzan2 = New DataColumn("Yosanzan2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan2)

            Me.columnTogetsu3 = New DataColumn("Togetsu3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu3 takes ordinal 14: 6 + 4 × 2.
            Me.Columns.Add(Me.columnTogetsu3)

            Me.columnRuikei3 = New DataColumn("Ruikei3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei3)

            Me.columnYosan3 = New DataColumn("Yosan3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan3)

            Me.columnYosanzan3 = New DataColumn("Yosanzan3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan3)

            Me.columnTogetsu4 = New DataColumn("Togetsu4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu4 takes ordinal 18: 6 + 4 × 3.
            Me.Columns.Add(Me.columnTogetsu4)

            Me.columnRuikei4 = New DataColumn("Ruikei4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei4)

            Me.columnYosan4 = New DataColumn("Yosan4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan4)

            Me.columnYosanzan4 = New DataColumn("Yosanzan4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan4)

            Me.columnTogetsu5 = New DataColumn("Togetsu5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu5 takes ordinal 22: 6 + 4 × 4.
            Me.Columns.Add(Me.columnTogetsu5)

            Me.columnRuikei5 = New DataColumn("Ruikei5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei5)

            Me.columnYosan5 = New DataColumn("Yosan5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan5)

            Me.columnYosanzan5 = New DataColumn("Yosanzan5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan5)

            Me.columnTogetsu6 = New DataColumn("Togetsu6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu6 takes ordinal 26: 6 + 4 × 5.
            Me.Columns.Add(Me.columnTogetsu6)

            Me.columnRuikei6 = New DataColumn("Ruikei6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei6)

            Me.columnYosan6 = New DataColumn("Yosan6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan6)

            Me.columnYosanzan6 = New DataColumn("Yosanzan6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan6)

            Me.columnTogetsu7 = New DataColumn("Togetsu7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu7 takes ordinal 30: 6 + 4 × 6.
            Me.Columns.Add(Me.columnTogetsu7)

            Me.columnRuikei7 = New DataColumn("Ruikei7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei7)

            Me.columnYosan7 = New DataColumn("Yosan7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan7)

            Me.columnYosanzan7 = New DataColumn("Yosanzan7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan7)

            Me.columnTogetsu8 = New DataColumn("Togetsu8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu8 takes ordinal 34: 6 + 4 × 7.
            Me.Columns.Add(Me.columnTogetsu8)

            Me.columnRuikei8 = New DataColumn("Ruikei8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei8)

            Me.columnYosan8 = New DataColumn("Yosan8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan8)

            Me.columnYosanzan8 = New DataColumn("Yosanzan8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan8)

            Me.columnTogetsu9 = New DataColumn("Togetsu9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu9 takes ordinal 38: 6 + 4 × 8.
            Me.Columns.Add(Me.columnTogetsu9)

            Me.columnRuikei9 = New DataColumn("Ruikei9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei9)

            Me.columnYosan9 = New DataColumn("Yosan9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan9)

            Me.columnYosanzan9 = New DataColumn("Yosanzan9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan9)

            Me.columnTogetsu10 = New DataColumn("Togetsu10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu10 takes ordinal 42: 6 + 4 × 9.
            Me.Columns.Add(Me.columnTogetsu10)

            Me.columnRuikei10 = New DataColumn("Ruikei10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei10)

            Me.columnYosan10 = New DataColumn("Yosan10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan10)

            Me.columnYosanzan10 = New DataColumn("Yosanzan10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosanzan10)

            Me.columnTogetsu11 = New DataColumn("Togetsu11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Togetsu11 takes ordinal 46: 6 + 4 × 10.
            Me.Columns.Add(Me.columnTogetsu11)

            Me.columnRuikei11 = New DataColumn("Ruikei11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnRuikei11)

            Me.columnYosan11 = New DataColumn("Yosan11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnYosan11)

            Me.columnYosanzan11 = New DataColumn("Yosanzan11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' Yosanzan11 takes ordinal 49: 9 + 4 × 10.
            Me.Columns.Add(Me.columnYosanzan11)

            ' The two Kansetsu columns follow the eleventh category, at positions 50 and 51.
            Me.columnKansetsuTogetsu = New DataColumn("KansetsuTogetsu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' KansetsuTogetsu takes ordinal 50.
            Me.Columns.Add(Me.columnKansetsuTogetsu)

            Me.columnKansetsuRuikei = New DataColumn("KansetsuRuikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' KansetsuRuikei takes ordinal 51.
            Me.Columns.Add(Me.columnKansetsuRuikei)

            ' The five Genka columns close the table, at positions 52 to 56.
            Me.columnGenkaTogetsu = New DataColumn("GenkaTogetsu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' GenkaTogetsu takes ordinal 52.
            Me.Columns.Add(Me.columnGenkaTogetsu)

            Me.columnGenkaRuikei = New DataColumn("GenkaRuikei", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' GenkaRuikei takes ordinal 53.
            Me.Columns.Add(Me.columnGenkaRuikei)

            Me.columnGenkaYosan = New DataColumn("GenkaYosan", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' GenkaYosan takes ordinal 54.
            Me.Columns.Add(Me.columnGenkaYosan)

            Me.columnGenkaYosanzan = New DataColumn("GenkaYosanzan", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' GenkaYosanzan takes ordinal 55.
            Me.Columns.Add(Me.columnGenkaYosanzan)

            ' Decimal like the amounts; no scale or range is enforced here.
            Me.columnGenkaRate = New DataColumn("GenkaRate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' GenkaRate takes ordinal 56. Columns.Count is then 57, matching the 57 parameters of
            ' AddC_ZaiProjectGenkaMeisaiRow.
            Me.Columns.Add(Me.columnGenkaRate)
        End Sub

        ''' <summary>
        ''' The returned row is detached. It is not in Rows until passed to
        ''' AddC_ZaiProjectGenkaMeisaiRow, and every column holds DBNull.
        ''' </summary>
        Public Function NewC_ZaiProjectGenkaMeisaiRow() As C_ZaiProjectGenkaMeisaiRow
            ' The cast holds because NewRow creates the row through NewRowFromBuilder below.
            Return CType(Me.NewRow, C_ZaiProjectGenkaMeisaiRow)
        End Function

        ''' <summary>
        ''' Makes every row created by this table a C_ZaiProjectGenkaMeisaiRow. The casts in Item,
        ''' AddC_ZaiProjectGenkaMeisaiRow and the event overrides rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every new row, including rows made by NewRow, ReadXml
            ' and Merge, so no row of this table is an untyped DataRow.
            Return New C_ZaiProjectGenkaMeisaiRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table the row type, which it uses when building row arrays such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' Must name the same class NewRowFromBuilder creates; a different type would make the
            ' arrays the base builds disagree with the rows they hold.
            Return GetType(C_ZaiProjectGenkaMeisaiRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so standard RowChanged handlers fire before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the standard RowChanged first. A handler that throws there
            ' stops the typed event from being raised at all.
            MyBase.OnRowChanged(e)

            ' C_ZaiProjectGenkaMeisaiRowChangedEvent is the delegate field behind the event,
            ' Nothing while no handler is attached. The check means the typed arguments object is
            ' built only when someone listens.
            If Not (Me.C_ZaiProjectGenkaMeisaiRowChangedEvent Is Nothing) Then
                ' e.Action tells handlers which change occurred, such as Add, Change or Commit.
                RaiseEvent C_ZaiProjectGenkaMeisaiRowChanged(Me, New C_ZaiProjectGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiProjectGenkaMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the change is applied; an exception from any handler cancels it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Standard RowChanging handlers run first. An exception from them propagates before
            ' any typed handler is reached, and the change is not applied.
            MyBase.OnRowChanging(e)

            If Not (Me.C_ZaiProjectGenkaMeisaiRowChangingEvent Is Nothing) Then
                ' The CType cannot fail, because every row of this table is created by
                ' NewRowFromBuilder as the typed class.
                RaiseEvent C_ZaiProjectGenkaMeisaiRowChanging(Me, New C_ZaiProjectGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiProjectGenkaMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The typed getters read the current version, which is no longer readable after a
        ''' deletion. Handlers here can only read values through DataRowVersion.Original, and only
        ''' where the row has one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The base raises RowDeleted before the typed event. Both see the row already in
            ' Deleted state, or already gone when it had only been added.
            MyBase.OnRowDeleted(e)

            ' Same delegate-field check as OnRowChanged: no arguments object is built without a
            ' listener.
            If Not (Me.C_ZaiProjectGenkaMeisaiRowDeletedEvent Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers see DataRowAction.Delete for a
                ' normal deletion.
                RaiseEvent C_ZaiProjectGenkaMeisaiRowDeleted(Me, New C_ZaiProjectGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiProjectGenkaMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires while the row is still intact, so its values can be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' The base RowDeleting handlers run first. An exception thrown there stops the
            ' deletion before the typed handlers run.
            MyBase.OnRowDeleting(e)

            If Not (Me.C_ZaiProjectGenkaMeisaiRowDeletingEvent Is Nothing) Then
                ' The row's current values can still be read from e.Row in these handlers.
                RaiseEvent C_ZaiProjectGenkaMeisaiRowDeleting(Me, New C_ZaiProjectGenkaMeisaiRowChangeEvent(CType(e.Row, C_ZaiProjectGenkaMeisaiRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and commits at once. The row leaves the table without ever being in
        ''' Deleted state, so change tracking such as GetChanges never sees the deletion; row.Delete
        ''' keeps it tracked.
        ''' </summary>
        Public Sub RemoveC_ZaiProjectGenkaMeisaiRow(ByVal row As C_ZaiProjectGenkaMeisaiRow)
            ' Its delete step raises the deleting and deleted events, so the typed delete events
            ' fire for this row as well, just before it leaves Rows.
            Me.Rows.Remove(row)
        End Sub

    End Class
#End Region

#Region "C_ZaiProjectGenkaMeisaiRow"
    ''' <summary>
    ''' Typed row. Each column has an N-prefixed Object property for the raw stored value, a typed
    ''' property that passes the value through NullReplace, and an IsXxxNull and SetXxxNull pair.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectGenkaMeisaiRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor and never reassigned. Every accessor therefore uses the
        ''' table that built the row, together with that table's column fields as they stand at the
        ''' moment of the call.
        ''' </summary>
        Private tableC_ZaiProjectGenkaMeisai As C_ZaiProjectGenkaMeisaiDataTable

        ''' <summary>
        ''' Friend, so code outside this assembly cannot create rows directly; they come from the
        ''' table's NewRow or from loading paths, through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Must run first. Only after the base has been built from the builder does Me.Table
            ' refer to the owning table that the next line casts.
            MyBase.New(rb)
            ' Cached at construction. NewRowFromBuilder creates rows only for
            ' C_ZaiProjectGenkaMeisaiDataTable, so the cast holds.
            Me.tableC_ZaiProjectGenkaMeisai = CType(Me.Table, C_ZaiProjectGenkaMeisaiDataTable)
        End Sub

        ''' <summary>
        ''' Raw access. The getter returns DBNull.Value for a null column, and the setter accepts
        ''' DBNull.Value to clear it. A value that cannot be stored as Int32 makes the indexer throw
        ''' ArgumentException.
        ''' </summary>
        Public Property NRenban() As Object
            Get
                ' The indexer reads the row's default version. On a row in Deleted state it throws
                ' DeletedRowInaccessibleException instead of returning a value.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.RenbanColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' For a row in a table, this assignment raises ColumnChanging and ColumnChanged.
                ' Outside BeginEdit it also raises RowChanging and RowChanged with
                ' DataRowAction.Change, so the typed events fire on every set.
                Me(Me.tableC_ZaiProjectGenkaMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed getter. The stored value goes through NullReplace.NInt and is then converted to
        ''' Integer. Only InvalidCastException is caught; it is rethrown as StrongTypingException
        ''' with the original as inner exception, and any other exception passes through unchanged.
        ''' </summary>
        Public Property Renban() As Integer
            Get
                ' Only the read and the conversion are guarded. A NullReferenceException from a
                ' column field that is Nothing, or a DeletedRowInaccessibleException, is not
                ' InvalidCastException and passes straight to the caller.
                Try
                    ' The value passes through two steps: the indexer returns DBNull.Value or a
                    ' boxed Int32, NullReplace.NInt receives that Object, and CType converts
                    ' whatever NInt returns to Integer.
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiProjectGenkaMeisai.RenbanColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    ' A caller that catches InvalidCastException does not see this failure. It
                    ' must catch StrongTypingException or its base, DataException.
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' An Integer cannot carry DBNull; clear the column with SetRenbanNull or by
                ' assigning DBNull.Value through NRenban.
                Me(Me.tableC_ZaiProjectGenkaMeisai.RenbanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same raw and typed pair as Renban, for an Int32 column.
        ''' </summary>
        Public Property NRetsuRenban() As Object
            Get
                ' Returns the stored Object, DBNull.Value included, without calling NullReplace.
                ' The typed RetsuRenban getter below always routes the value through
                ' NullReplace.NInt instead.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.RetsuRenbanColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' Any Object is accepted and converted to the column's Int32 storage. A value that
                ' cannot be converted throws ArgumentException from the indexer, and the stored
                ' value then stays as it was.
                Me(Me.tableC_ZaiProjectGenkaMeisai.RetsuRenbanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 1. For a row added through AddC_ZaiProjectGenkaMeisaiRow, this holds the second
        ''' argument until it is set again.
        ''' </summary>
        Public Property RetsuRenban() As Integer
            Get
                Try
                    ' Same two-step read as Renban: NullReplace.NInt first, then CType to Integer.
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiProjectGenkaMeisai.RetsuRenbanColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' An Integer needs no conversion to reach the Int32 column, so this set does not
                ' fail on type. It still raises the column and row change events for a row in a
                ' table.
                Me(Me.tableC_ZaiProjectGenkaMeisai.RetsuRenbanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to position 2, the first String column.
        ''' </summary>
        Public Property NBumonCode() As Object
            Get
                ' Returns DBNull.Value for a cleared column, not Nothing and not an empty string.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.BumonCodeColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' Writes the Object into String storage. For a row in a table, the row's state
                ' moves from Unchanged to Modified.
                Me(Me.tableC_ZaiProjectGenkaMeisai.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String columns go through NullReplace.NStr; the same exception wrapping applies.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Try
                    ' Of the 57 typed getters, three call NullReplace.NStr (the String columns),
                    ' three call NInt (the Int32 columns), and the other 51 call NDec.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiProjectGenkaMeisai.BumonCodeColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    ' Only a failed cast lands here; the inner exception keeps the original
                    ' InvalidCastException and its message.
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The String is stored as passed: no trimming, and no length check, since the
                ' column sets no MaxLength.
                Me(Me.tableC_ZaiProjectGenkaMeisai.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to position 3, an Int32 column.
        ''' </summary>
        Public Property NTsukisu() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.TsukisuColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' An Object that converts to Int32 is stored as that Int32. One that does not
                ' throws ArgumentException from the indexer.
                Me(Me.tableC_ZaiProjectGenkaMeisai.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Int32 column; same rules as Renban.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                Try
                    ' NullReplace.NInt, then CType to Integer, as for the other two Int32 columns.
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiProjectGenkaMeisai.TsukisuColumn.ColumnName)), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is stored directly and marks a row in a table as Modified.
                Me(Me.tableC_ZaiProjectGenkaMeisai.TsukisuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NProjectCode() As Object
            Get
                ' Position 4, returned as stored, DBNull.Value included.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectCodeColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' Clearing ProjectCode through this setter is done by assigning DBNull.Value.
                Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property ProjectCode() As String
            Get
                Try
                    ' NStr result, then CType to String.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectCodeColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' No validation or length limit applies to the String.
                Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NProjectName() As Object
            Get
                ' Position 5; DBNull.Value when ProjectName was cleared or never set.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectNameColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' Raw write into the String column at position 5.
                Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property ProjectName() As String
            Get
                Try
                    ' The last identifying column read through NullReplace.NStr.
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectNameColumn.ColumnName)), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The last String setter; every setter after this one writes a Decimal.
                Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 1 block, positions 6 to 9. All amount columns from here to GenkaRate share one
        ''' pattern: raw Object access plus a typed Decimal getter through NullReplace.NDec.
        ''' </summary>
        Public Property NTogetsu1() As Object
            Get
                ' Returns a boxed Decimal or DBNull.Value, as stored, with no call to
                ' NullReplace.NDec.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu1Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' An Object that converts to Decimal is stored as Decimal; any other value throws
                ' ArgumentException from the indexer.
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Only InvalidCastException is wrapped into StrongTypingException; any other exception
        ''' from NullReplace.NDec or the conversion passes through unchanged.
        ''' </summary>
        Public Property Togetsu1() As Decimal
            Get
                Try
                    ' The Decimal read used by all 51 amount getters: NullReplace.NDec on the
                    ' stored Object, then CType to Decimal.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu1Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal cannot carry DBNull; clear the column with SetTogetsu1Null or by
                ' assigning DBNull.Value through NTogetsu1.
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Ruikei1 at position 7: 7 + 4 × 0.
        ''' </summary>
        Public Property NRuikei1() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei1Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                ' Writes position 7 as stored; DBNull.Value clears it.
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 7, the second column of category 1.
        ''' </summary>
        Public Property Ruikei1() As Decimal
            Get
                Try
                    ' NullReplace.NDec on the stored Ruikei1 value, then CType to Decimal.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei1Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Yosan1 at position 8.
        ''' </summary>
        Public Property NYosan1() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan1Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 8, the third column of category 1.
        ''' </summary>
        Public Property Yosan1() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan1Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Yosanzan1 at position 9.
        ''' </summary>
        Public Property NYosanzan1() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan1Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 9, which closes category 1.
        ''' </summary>
        Public Property Yosanzan1() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan1Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 2 block, positions 10 to 13.
        ''' </summary>
        Public Property NTogetsu2() As Object
            Get
                ' Togetsu2 at position 10, read raw.
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu2Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 10, 6 + 4 × 1.
        ''' </summary>
        Public Property Togetsu2() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu2Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu2Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei2() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei2Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruikei2 at position 11: 7 + 4 × 1.
        ''' </summary>
        Public Property Ruikei2() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei2Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei2Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan2() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan2Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosan2 at position 12: 8 + 4 × 1.
        ''' </summary>
        Public Property Yosan2() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan2Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan2Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan2() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan2Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan2 at position 13: 9 + 4 × 1.
        ''' </summary>
        Public Property Yosanzan2() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan2Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 3 block, positions 14 to 17.
        ''' </summary>
        Public Property NTogetsu3() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu3Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu3 at position 14: 6 + 4 × 2.
        ''' </summary>
        Public Property Togetsu3() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu3Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu3Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei3() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei3Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Ruikei3 at position 15.
        ''' </summary>
        Public Property Ruikei3() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei3Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei3Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan3() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan3Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan3Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan3() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan3Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan3Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan3() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan3Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan3 at position 17, the end of category 3.
        ''' </summary>
        Public Property Yosanzan3() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan3Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan3Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 4 block, positions 18 to 21.
        ''' </summary>
        Public Property NTogetsu4() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu4Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu4 at position 18: 6 + 4 × 3.
        ''' </summary>
        Public Property Togetsu4() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu4Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu4Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei4() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei4Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei4Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei4() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei4Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei4Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan4() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan4Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan4Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan4() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan4Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan4Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan4() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan4Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan4 at position 21, the end of category 4.
        ''' </summary>
        Public Property Yosanzan4() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan4Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 5 block, positions 22 to 25.
        ''' </summary>
        Public Property NTogetsu5() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu5Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu5 at position 22: 6 + 4 × 4.
        ''' </summary>
        Public Property Togetsu5() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu5Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu5Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei5() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei5Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei5Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei5() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei5Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei5Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan5() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan5Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan5Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan5() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan5Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan5Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan5() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan5Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan5 at position 25.
        ''' </summary>
        Public Property Yosanzan5() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan5Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 6 block, positions 26 to 29.
        ''' </summary>
        Public Property NTogetsu6() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu6Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu6 at position 26: 6 + 4 × 5.
        ''' </summary>
        Public Property Togetsu6() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu6Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei6() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei6Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei6Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei6() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei6Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan6() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan6Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan6Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan6() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan6Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan6() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan6Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan6 at position 29.
        ''' </summary>
        Public Property Yosanzan6() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan6Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 7 block, positions 30 to 33.
        ''' </summary>
        Public Property NTogetsu7() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu7Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu7 at position 30: 6 + 4 × 6.
        ''' </summary>
        Public Property Togetsu7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu7Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei7() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei7Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei7Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei7Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan7() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan7Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan7Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan7Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan7() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan7Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan7 at position 33.
        ''' </summary>
        Public Property Yosanzan7() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan7Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 8 block, positions 34 to 37.
        ''' </summary>
        Public Property NTogetsu8() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu8Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu8 at position 34: 6 + 4 × 7.
        ''' </summary>
        Public Property Togetsu8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu8Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei8() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei8Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei8Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei8Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan8() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan8Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan8Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan8Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan8() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan8Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan8 at position 37.
        ''' </summary>
        Public Property Yosanzan8() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan8Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 9 block, positions 38 to 41.
        ''' </summary>
        Public Property NTogetsu9() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu9Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu9 at position 38: 6 + 4 × 8.
        ''' </summary>
        Public Property Togetsu9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu9Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei9() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei9Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei9Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei9Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan9() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan9Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan9Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan9Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan9() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan9Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan9 at position 41.
        ''' </summary>
        Public Property Yosanzan9() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan9Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 10 block, positions 42 to 45.
        ''' </summary>
        Public Property NTogetsu10() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu10Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu10 at position 42: 6 + 4 × 9.
        ''' </summary>
        Public Property Togetsu10() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu10Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu10Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei10() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei10Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei10Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei10() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei10Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei10Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan10() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan10Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan10Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan10() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan10Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan10Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan10() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan10Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan10 at position 45.
        ''' </summary>
        Public Property Yosanzan10() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan10Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan10Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Category 11 block, positions 46 to 49.
        ''' </summary>
        Public Property NTogetsu11() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu11Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Togetsu11 at position 46: 6 + 4 × 10.
        ''' </summary>
        Public Property Togetsu11() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu11Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu11Column.ColumnName) = value
            End Set
        End Property

        Public Property NRuikei11() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei11Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei11Column.ColumnName) = value
            End Set
        End Property

        Public Property Ruikei11() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei11Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei11Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosan11() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan11Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan11Column.ColumnName) = value
            End Set
        End Property

        Public Property Yosan11() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan11Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan11Column.ColumnName) = value
            End Set
        End Property

        Public Property NYosanzan11() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan11Column.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yosanzan11 at position 49, the last numbered-category amount.
        ''' </summary>
        Public Property Yosanzan11() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan11Column.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Kansetsu pair, positions 50 and 51; same accessor rules as the category amounts.
        ''' </summary>
        Public Property NKansetsuTogetsu() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuTogetsuColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuTogetsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 50; its getter and setter follow the same rules as the category amounts.
        ''' </summary>
        Public Property KansetsuTogetsu() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuTogetsuColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuTogetsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKansetsuRuikei() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuRuikeiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuRuikeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 51, the second Kansetsu column.
        ''' </summary>
        Public Property KansetsuRuikei() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuRuikeiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuRuikeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Genka block, positions 52 to 56, ending with GenkaRate.
        ''' </summary>
        Public Property NGenkaTogetsu() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaTogetsuColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaTogetsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 52, the first Genka column.
        ''' </summary>
        Public Property GenkaTogetsu() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaTogetsuColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaTogetsuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenkaRuikei() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRuikeiColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRuikeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 53.
        ''' </summary>
        Public Property GenkaRuikei() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRuikeiColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRuikeiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenkaYosan() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 54.
        ''' </summary>
        Public Property GenkaYosan() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenkaYosanzan() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanzanColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanzanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Position 55.
        ''' </summary>
        Public Property GenkaYosanzan() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanzanColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanzanColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenkaRate() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRateColumn.ColumnName))
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal like the amounts; no range or scale is checked on get or set.
        ''' </summary>
        Public Property GenkaRate() As Decimal
            Get
                Try
                    ' The last typed getter: NullReplace.NDec on position 56, then CType to
                    ' Decimal.
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRateColumn.ColumnName)), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Any Decimal is stored, negative or with any scale.
                Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks the stored value itself, independent of what NullReplace.NInt returns for it.
        ''' This is the way to tell a stored null from a real value.
        ''' </summary>
        Public Function IsRenbanNull() As Boolean
            ' Takes the column's name from the cached field, so, like the accessors, it throws
            ' NullReferenceException when that field is Nothing.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.RenbanColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Every column allows nulls in the InitClass layout, so
        ''' this assignment is accepted there.
        ''' </summary>
        Public Sub SetRenbanNull()
            Me(Me.tableC_ZaiProjectGenkaMeisai.RenbanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRetsuRenbanNull() As Boolean
            ' Test this before reading RetsuRenban whenever a stored null must be told apart from
            ' a real value.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.RetsuRenbanColumn.ColumnName)
        End Function

        Public Sub SetRetsuRenbanNull()
            ' For a row in a table, clearing counts as a change: the row moves from Unchanged to
            ' Modified and the change events fire.
            Me(Me.tableC_ZaiProjectGenkaMeisai.RetsuRenbanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' String column; checks the stored value, not the NullReplace.NStr result.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.BumonCodeColumn.ColumnName)
        End Function

        Public Sub SetBumonCodeNull()
            ' Clears position 2, the BumonCode String column.
            Me(Me.tableC_ZaiProjectGenkaMeisai.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTsukisuNull() As Boolean
            ' The Tsukisu check reads the stored value at position 3.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.TsukisuColumn.ColumnName)
        End Function

        Public Sub SetTsukisuNull()
            ' Clears Tsukisu; reading Tsukisu afterwards goes through NullReplace.NInt with
            ' DBNull.Value as its input.
            Me(Me.tableC_ZaiProjectGenkaMeisai.TsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsProjectCodeNull() As Boolean
            ' Reports whether ProjectCode at position 4 holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.ProjectCodeColumn.ColumnName)
        End Function

        Public Sub SetProjectCodeNull()
            ' Clears ProjectCode, marking a row in a table as Modified.
            Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsProjectNameNull() As Boolean
            ' The last check on an identifying column, position 5.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.ProjectNameColumn.ColumnName)
        End Function

        Public Sub SetProjectNameNull()
            ' Clears ProjectName at position 5.
            Me(Me.tableC_ZaiProjectGenkaMeisai.ProjectNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same Is/Set pair for every amount column through GenkaRate.
        ''' </summary>
        Public Function IsTogetsu1Null() As Boolean
            ' The check for position 6; this pattern repeats for all 51 amount columns.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu1Column.ColumnName)
        End Function

        Public Sub SetTogetsu1Null()
            ' Clears Togetsu1. The typed Togetsu1 getter will then pass DBNull.Value to
            ' NullReplace.NDec.
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei1Column.ColumnName)
        End Function

        Public Sub SetRuikei1Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan1Column.ColumnName)
        End Function

        Public Sub SetYosan1Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan1Column.ColumnName)
        End Function

        Public Sub SetYosanzan1Null()
            ' Clears Yosanzan1 at position 9.
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan1Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu2Column.ColumnName)
        End Function

        Public Sub SetTogetsu2Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei2Column.ColumnName)
        End Function

        Public Sub SetRuikei2Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan2Column.ColumnName)
        End Function

        Public Sub SetYosan2Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan2Column.ColumnName)
        End Function

        Public Sub SetYosanzan2Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan2Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu3Column.ColumnName)
        End Function

        Public Sub SetTogetsu3Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei3Column.ColumnName)
        End Function

        Public Sub SetRuikei3Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan3Column.ColumnName)
        End Function

        Public Sub SetYosan3Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan3Column.ColumnName)
        End Function

        Public Sub SetYosanzan3Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan3Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu4Column.ColumnName)
        End Function

        Public Sub SetTogetsu4Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei4Column.ColumnName)
        End Function

        Public Sub SetRuikei4Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan4Column.ColumnName)
        End Function

        Public Sub SetYosan4Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan4Column.ColumnName)
        End Function

        Public Sub SetYosanzan4Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan4Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu5Column.ColumnName)
        End Function

        Public Sub SetTogetsu5Null()
            ' Clears Togetsu5 at position 22.
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei5Column.ColumnName)
        End Function

        Public Sub SetRuikei5Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan5Column.ColumnName)
        End Function

        Public Sub SetYosan5Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan5Column.ColumnName)
        End Function

        Public Sub SetYosanzan5Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan5Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu6Column.ColumnName)
        End Function

        Public Sub SetTogetsu6Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei6Column.ColumnName)
        End Function

        Public Sub SetRuikei6Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan6Column.ColumnName)
        End Function

        Public Sub SetYosan6Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan6Column.ColumnName)
        End Function

        Public Sub SetYosanzan6Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan6Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu7Column.ColumnName)
        End Function

        Public Sub SetTogetsu7Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei7Column.ColumnName)
        End Function

        Public Sub SetRuikei7Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan7Column.ColumnName)
        End Function

        Public Sub SetYosan7Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan7Column.ColumnName)
        End Function

        Public Sub SetYosanzan7Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan7Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu8Column.ColumnName)
        End Function

        Public Sub SetTogetsu8Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei8Column.ColumnName)
        End Function

        Public Sub SetRuikei8Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan8Column.ColumnName)
        End Function

        Public Sub SetYosan8Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan8Column.ColumnName)
        End Function

        Public Sub SetYosanzan8Null()
            ' Clears Yosanzan8 at position 37.
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan8Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu9Column.ColumnName)
        End Function

        Public Sub SetTogetsu9Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei9Column.ColumnName)
        End Function

        Public Sub SetRuikei9Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan9Column.ColumnName)
        End Function

        Public Sub SetYosan9Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan9Column.ColumnName)
        End Function

        Public Sub SetYosanzan9Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan9Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu10Column.ColumnName)
        End Function

        Public Sub SetTogetsu10Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei10Column.ColumnName)
        End Function

        Public Sub SetRuikei10Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan10Column.ColumnName)
        End Function

        Public Sub SetYosan10Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan10Column.ColumnName)
        End Function

        Public Sub SetYosanzan10Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan10Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTogetsu11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Togetsu11Column.ColumnName)
        End Function

        Public Sub SetTogetsu11Null()
            ' Clears Togetsu11 at position 46.
            Me(Me.tableC_ZaiProjectGenkaMeisai.Togetsu11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRuikei11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Ruikei11Column.ColumnName)
        End Function

        Public Sub SetRuikei11Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Ruikei11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosan11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosan11Column.ColumnName)
        End Function

        Public Sub SetYosan11Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosan11Column.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsYosanzan11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan11Column.ColumnName)
        End Function

        Public Sub SetYosanzan11Null()
            Me(Me.tableC_ZaiProjectGenkaMeisai.Yosanzan11Column.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The check for position 50.
        ''' </summary>
        Public Function IsKansetsuTogetsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.KansetsuTogetsuColumn.ColumnName)
        End Function

        Public Sub SetKansetsuTogetsuNull()
            ' Clears KansetsuTogetsu at position 50.
            Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuTogetsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKansetsuRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.KansetsuRuikeiColumn.ColumnName)
        End Function

        Public Sub SetKansetsuRuikeiNull()
            ' Clears KansetsuRuikei at position 51.
            Me(Me.tableC_ZaiProjectGenkaMeisai.KansetsuRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenkaTogetsuNull() As Boolean
            ' The check for position 52, the first Genka column.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.GenkaTogetsuColumn.ColumnName)
        End Function

        Public Sub SetGenkaTogetsuNull()
            Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaTogetsuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenkaRuikeiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.GenkaRuikeiColumn.ColumnName)
        End Function

        Public Sub SetGenkaRuikeiNull()
            Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRuikeiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenkaYosanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanColumn.ColumnName)
        End Function

        Public Sub SetGenkaYosanNull()
            Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenkaYosanzanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanzanColumn.ColumnName)
        End Function

        Public Sub SetGenkaYosanzanNull()
            ' Clears GenkaYosanzan at position 55.
            Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaYosanzanColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsGenkaRateNull() As Boolean
            ' The check for the last column, position 56.
            Return Me.IsNull(Me.tableC_ZaiProjectGenkaMeisai.GenkaRateColumn.ColumnName)
        End Function

        Public Sub SetGenkaRateNull()
            ' The last of the 57 clear methods; GenkaRate then holds DBNull.Value until it is set
            ' again.
            Me(Me.tableC_ZaiProjectGenkaMeisai.GenkaRateColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class
#End Region

#Region "C_ZaiProjectGenkaMeisaiRowChangeEvent"
    ''' <summary>
    ''' Event arguments for the four typed row events. They hold the row itself, not a copy of its
    ''' values, so values read from it are those current at the time of reading.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectGenkaMeisaiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The same row object the table passed to the base event, not a snapshot of its values.
        ''' </summary>
        Private eventRow As C_ZaiProjectGenkaMeisaiRow
        ''' <summary>
        ''' The DataRowAction from the underlying event, for example Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Row and action are fixed at construction; both properties are read-only.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiProjectGenkaMeisaiRow, _
                       ByVal action As DataRowAction)
            ' EventArgs carries no data of its own; everything these arguments expose is stored in
            ' the two fields below.
            MyBase.New()
            ' Stored as given. The table's On overrides always pass a non-Nothing typed row here.
            Me.eventRow = row
            ' Stored as given, with no check on which action was passed.
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' For delete events the row's current values may not be readable; see the table's
        ''' OnRowDeleted.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiProjectGenkaMeisaiRow
            Get
                ' Reading values from this row during a deleted event can throw, because its
                ' current version no longer exists by then.
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction passed through from the underlying DataTable event.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Handlers that share one method across the four typed events can branch on this
                ' value.
                Return Me.eventAction
            End Get
        End Property

    End Class
#End Region

End Class
