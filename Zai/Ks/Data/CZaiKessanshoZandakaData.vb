' Defines a typed table class nested inside the CZaiKessanshoZandakaData data set, with one cached
' DataColumn field and one read-only accessor per column, so callers reach columns and rows
' without string lookups or casts. InitVars binds the 73 column fields by name from the table's
' own Columns collection, and Clone runs it again on each copy so the copy's fields point at its
' own columns. Rows enter through the two AddC_ZaiKessanshoZandakaRow overloads: one adds a row
' already built, and the other builds a row from 73 positional values. Count and the default Item
' property read rows back. With Option Strict Off, implicit narrowing conversions and late binding
' compile anywhere in this file.
Option Strict Off
Option Explicit On

Partial Public Class CZaiKessanshoZandakaData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class C_ZaiKessanshoZandakaDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiKessanshoZandakaRow)
        
        ''' <summary>
        ''' Every column field starts as Nothing and is set only by InitVars, which looks each
        ''' column up by its exact name. Until InitVars has run on a table instance, the matching
        ''' Column property returns Nothing, and code that dereferences it fails with a
        ''' NullReferenceException.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnChohyoNumber As Global.System.Data.DataColumn
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnRenban As Global.System.Data.DataColumn
        
        Private columnUchiwakeNumber As Global.System.Data.DataColumn
        
        Private columnNameKbn As Global.System.Data.DataColumn
        
        Private columnShiteiNameH As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameH As Global.System.Data.DataColumn
        
        Private columnShiteiNameP As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameP As Global.System.Data.DataColumn
        
        Private columnShiteiNameM As Global.System.Data.DataColumn
        
        Private columnShiteiHyojiNameM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn and
        ''' CodeOutputKbn are all passed as String by the value-array overload of
        ''' AddC_ZaiKessanshoZandakaRow. In that array they take positions 13 to 19, counting from
        ''' zero.
        ''' </summary>
        Private columnSeifuKbn As Global.System.Data.DataColumn
        
        Private columnNameKakkoKbn As Global.System.Data.DataColumn
        
        Private columnKingakuKakkoKbn As Global.System.Data.DataColumn
        
        Private columnKasenKbn As Global.System.Data.DataColumn
        
        Private columnHasseiHyogenKbn As Global.System.Data.DataColumn
        
        Private columnZeroOutputKbn As Global.System.Data.DataColumn
        
        Private columnCodeOutputKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KingakuOutputKbn is the only Boolean in this run of flag columns; its neighbours are
        ''' String or Integer. Because of Option Strict Off, a caller can still pass a String such
        ''' as "True" to the Add overload, and the runtime converts it.
        ''' </summary>
        Private columnKingakuOutputKbn As Global.System.Data.DataColumn
        
        Private columnHaichiKbn As Global.System.Data.DataColumn
        
        Private columnTokushuLineKbn As Global.System.Data.DataColumn
        
        Private columnTitleNumberingKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NameOutPutPos keeps its mixed-case spelling here, in InitVars and in the Add parameter
        ''' list, and the column lookup in InitVars uses that exact string.
        ''' </summary>
        Private columnNameOutPutPos As Global.System.Data.DataColumn
        
        Private columnGyoKbn As Global.System.Data.DataColumn
        
        Private columnInyoKamokuKbn As Global.System.Data.DataColumn
        
        Private columnInyoKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnUchiwakeHyodai As Global.System.Data.DataColumn
        
        Private columnOutputKbn As Global.System.Data.DataColumn
        
        Private columnShiyoKbn As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnCodeChar As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnHyojiName As Global.System.Data.DataColumn
        
        Private columnFurigana As Global.System.Data.DataColumn
        
        Private columnKubunHenkoKbn As Global.System.Data.DataColumn
        
        Private columnYosoKbn As Global.System.Data.DataColumn
        
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnBSPLKbn As Global.System.Data.DataColumn
        
        Private columnTotalHyoKbn As Global.System.Data.DataColumn
        
        Private columnTotalGyoKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TotalGyoKbn and TotalLevelKbn reach the Add overload as Integer, while TotalHyoKbn and
        ''' TotalSeifuKbn arrive as String. Keep those types in mind when comparing or sorting on
        ''' these columns.
        ''' </summary>
        Private columnTotalLevelKbn As Global.System.Data.DataColumn
        
        Private columnTotalSeifuKbn As Global.System.Data.DataColumn
        
        Private columnShukeisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        Private columnZeirituKbn As Global.System.Data.DataColumn
        
        Private columnZeiritsuHenkoKbn As Global.System.Data.DataColumn
        
        Private columnInputKbn As Global.System.Data.DataColumn
        
        Private columnSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnGokeiTenkiKbn As Global.System.Data.DataColumn
        
        Private columnHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnHojoNameTenkiKbn As Global.System.Data.DataColumn
        
        Private columnGuideDispKbn As Global.System.Data.DataColumn
        
        Private columnShuyoChangeKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Zandaka, ZandakaL, ZandakaC and ZandakaR are the four Decimal values at positions 55 to
        ''' 58 of the value array. Decimal keeps exact base-10 amounts, so a value such as 0.10 is
        ''' stored without the rounding error a Double would add.
        ''' </summary>
        Private columnZandaka As Global.System.Data.DataColumn
        
        Private columnZandakaL As Global.System.Data.DataColumn
        
        Private columnZandakaC As Global.System.Data.DataColumn
        
        Private columnZandakaR As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NameL and NameR pair with ZandakaL and ZandakaR, and KasenKbnL, KasenKbnC and KasenKbnR
        ''' pair with ZandakaL, ZandakaC and ZandakaR, by suffix. The code only ever treats them as
        ''' separate String columns.
        ''' </summary>
        Private columnNameL As Global.System.Data.DataColumn
        
        Private columnNameR As Global.System.Data.DataColumn
        
        Private columnKasenKbnL As Global.System.Data.DataColumn
        
        Private columnKasenKbnC As Global.System.Data.DataColumn
        
        Private columnKasenKbnR As Global.System.Data.DataColumn
        
        Private columnNumbering As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TokiZandaka, ZenkiZandaka and ZenkihiZogenkaku are passed as Decimal. TokiKoseihi,
        ''' ZenkiKoseihi and ZenkiHi are passed as String, so any formatting of those three happens
        ''' before the row is added, not in this table.
        ''' </summary>
        Private columnTokiZandaka As Global.System.Data.DataColumn
        
        Private columnTokiKoseihi As Global.System.Data.DataColumn
        
        Private columnZenkiZandaka As Global.System.Data.DataColumn
        
        Private columnZenkiKoseihi As Global.System.Data.DataColumn
        
        Private columnZenkihiZogenkaku As Global.System.Data.DataColumn
        
        Private columnZenkiHi As Global.System.Data.DataColumn
        
        Private columnKingakuHaichiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' IsItem is the last field and the 73rd column bound in InitVars. In the value array of
        ''' the Add overload it sits at index 72, the final element.
        ''' </summary>
        Private columnIsItem As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each Column property returns its cached field and does no lookup, so it costs no more
        ''' than a field read. DebuggerNonUserCode makes the debugger step over these getters. Use
        ''' these properties rather than string names when building expressions, sorts or selects,
        ''' so that a renamed column fails visibly and not silently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSPLKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSPLKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalHyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalHyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalGyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalGyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalLevelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalLevelKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalSeifuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSeifuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShukeisakiNaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShukeisakiNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeirituKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirituKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeiritsuHenkoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiritsuHenkoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeikyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeikyuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokeiTenkiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokeiTenkiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoShiyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoShiyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojoNameTenkiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojoNameTenkiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GuideDispKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuideDispKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShuyoChangeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShuyoChangeKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataColumn object, not a value. To read a row's amount, index the row with
        ''' this column, for example row(table.ZandakaColumn).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZandakaLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandakaL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZandakaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandakaC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZandakaRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandakaR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenKbnLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenKbnL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenKbnCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenKbnC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KasenKbnRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasenKbnR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumbering
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiZandakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiZandaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKoseihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKoseihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkihiZogenkakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkihiZogenkaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiHiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiHi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KingakuHaichiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKingakuHaichiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Like every Column property here, this one is only as current as the last InitVars call
        ''' on this instance. On a table obtained from Clone, it points at the clone's own column,
        ''' not at the source table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsItem
            End Get
        End Property
        
        ''' <summary>
        ''' Count is Rows.Count at the moment of the call, so it includes rows whose state is
        ''' Deleted until AcceptChanges removes them. For example, after two successful
        ''' AddC_ZaiKessanshoZandakaRow calls on an empty table, Count returns 2. Browsable(false)
        ''' hides the property from design-time property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position in Rows, cast to the typed row class. With two
        ''' rows, Item(0) and Item(1) succeed, and Item(2) throws IndexOutOfRangeException from the
        ''' row collection. The CType cast throws InvalidCastException if the row found there is not
        ''' a C_ZaiKessanshoZandakaRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiKessanshoZandakaRow
            Get
                Return CType(Me.Rows(index),C_ZaiKessanshoZandakaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events all use C_ZaiKessanshoZandakaRowChangeEventHandler, so a subscriber
        ''' receives the typed row and does not have to cast the base DataRow itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanshoZandakaRowChanging As C_ZaiKessanshoZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanshoZandakaRowChanged As C_ZaiKessanshoZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanshoZandakaRowDeleting As C_ZaiKessanshoZandakaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiKessanshoZandakaRowDeleted As C_ZaiKessanshoZandakaRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller already holds, normally one created through this table's NewRow
        ''' and then filled. Rows.Add throws if the row belongs to a different table or is already
        ''' in this one. Column constraints such as uniqueness or nullability are checked at that
        ''' moment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiKessanshoZandakaRow(ByVal row As C_ZaiKessanshoZandakaRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call from 73 positional arguments, one per column, and
        ''' returns it so the caller can keep a reference. The arguments are matched to columns only
        ''' by position, never by name. Value-type parameters such as Integer, Decimal and Boolean
        ''' can never be Nothing, so this overload cannot store DBNull in those columns; for that,
        ''' fill a row from NewRow and use the other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiKessanshoZandakaRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ChohyoNumber As Integer,  _
                    ByVal HyoKbn As Integer,  _
                    ByVal Renban As Integer,  _
                    ByVal UchiwakeNumber As Integer,  _
                    ByVal NameKbn As String,  _
                    ByVal ShiteiNameH As String,  _
                    ByVal ShiteiHyojiNameH As String,  _
                    ByVal ShiteiNameP As String,  _
                    ByVal ShiteiHyojiNameP As String,  _
                    ByVal ShiteiNameM As String,  _
                    ByVal ShiteiHyojiNameM As String,  _
                    ByVal SeifuKbn As String,  _
                    ByVal NameKakkoKbn As String,  _
                    ByVal KingakuKakkoKbn As String,  _
                    ByVal KasenKbn As String,  _
                    ByVal HasseiHyogenKbn As String,  _
                    ByVal ZeroOutputKbn As String,  _
                    ByVal CodeOutputKbn As String,  _
                    ByVal KingakuOutputKbn As Boolean,  _
                    ByVal HaichiKbn As String,  _
                    ByVal TokushuLineKbn As Integer,  _
                    ByVal TitleNumberingKbn As Integer,  _
                    ByVal NameOutPutPos As Integer,  _
                    ByVal GyoKbn As String,  _
                    ByVal InyoKamokuKbn As String,  _
                    ByVal InyoKamokuNaibuID As Integer,  _
                    ByVal UchiwakeHyodai As String,  _
                    ByVal OutputKbn As String,  _
                    ByVal ShiyoKbn As String,  _
                    ByVal Code As Integer,  _
                    ByVal CodeChar As String,  _
                    ByVal Name As String,  _
                    ByVal HyojiName As String,  _
                    ByVal Furigana As String,  _
                    ByVal KubunHenkoKbn As Boolean,  _
                    ByVal YosoKbn As String,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal BSPLKbn As String,  _
                    ByVal TotalHyoKbn As String,  _
                    ByVal TotalGyoKbn As Integer,  _
                    ByVal TotalLevelKbn As Integer,  _
                    ByVal TotalSeifuKbn As String,  _
                    ByVal ShukeisakiNaibuID As Integer,  _
                    ByVal KazeiKbn As Integer,  _
                    ByVal ZeirituKbn As String,  _
                    ByVal ZeiritsuHenkoKbn As String,  _
                    ByVal InputKbn As String,  _
                    ByVal SeikyuKbn As String,  _
                    ByVal GokeiTenkiKbn As Boolean,  _
                    ByVal HojoShiyoKbn As Boolean,  _
                    ByVal HojoNameTenkiKbn As Boolean,  _
                    ByVal GuideDispKbn As String,  _
                    ByVal ShuyoChangeKbn As Boolean,  _
                    ByVal Zandaka As Decimal,  _
                    ByVal ZandakaL As Decimal,  _
                    ByVal ZandakaC As Decimal,  _
                    ByVal ZandakaR As Decimal,  _
                    ByVal NameL As String,  _
                    ByVal NameR As String,  _
                    ByVal KasenKbnL As String,  _
                    ByVal KasenKbnC As String,  _
                    ByVal KasenKbnR As String,  _
                    ByVal Numbering As String,  _
                    ByVal TokiZandaka As Decimal,  _
                    ByVal TokiKoseihi As String,  _
                    ByVal ZenkiZandaka As Decimal,  _
                    ByVal ZenkiKoseihi As String,  _
                    ByVal ZenkihiZogenkaku As Decimal,  _
                    ByVal ZenkiHi As String,  _
                    ByVal KingakuHaichiKbn As String,  _
                    ByVal IsItem As Boolean) As C_ZaiKessanshoZandakaRow
            ' NewRow gives a detached row that already has this table's schema and column defaults
            ' but is not yet in Rows. The CType cast relies on the table producing rows of the
            ' typed row class.
            Dim rowC_ZaiKessanshoZandakaRow As C_ZaiKessanshoZandakaRow = CType(Me.NewRow,C_ZaiKessanshoZandakaRow)
            ' The order of this array must match the table's column order exactly: element 0
            ' (JimushoID) fills the first column and element 72 (IsItem) fills the 73rd. If one
            ' column moved in the schema, for example Zandaka, the value at index 55 would go into
            ' whatever column is then 56th. The result would be a conversion exception or, worse,
            ' a silently misplaced value.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ChohyoNumber, HyoKbn, Renban, UchiwakeNumber, NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, ShiyoKbn, Code, CodeChar, Name, HyojiName, Furigana, KubunHenkoKbn, YosoKbn, KariKashiKbn, BSPLKbn, TotalHyoKbn, TotalGyoKbn, TotalLevelKbn, TotalSeifuKbn, ShukeisakiNaibuID, KazeiKbn, ZeirituKbn, ZeiritsuHenkoKbn, InputKbn, SeikyuKbn, GokeiTenkiKbn, HojoShiyoKbn, HojoNameTenkiKbn, GuideDispKbn, ShuyoChangeKbn, Zandaka, ZandakaL, ZandakaC, ZandakaR, NameL, NameR, KasenKbnL, KasenKbnC, KasenKbnR, Numbering, TokiZandaka, TokiKoseihi, ZenkiZandaka, ZenkiKoseihi, ZenkihiZogenkaku, ZenkiHi, KingakuHaichiKbn, IsItem}
            ' Assigning ItemArray converts each element to its column's DataType. If an element
            ' cannot be converted, an exception is thrown here, before Rows.Add, and the table
            ' gains no row. An array longer than the column count is rejected.
            rowC_ZaiKessanshoZandakaRow.ItemArray = columnValuesArray
            ' Adding the row attaches it to the table, sets its RowState to Added and enforces the
            ' table's constraints. A duplicate key or a null in a non-null column throws at this
            ' point.
            Me.Rows.Add(rowC_ZaiKessanshoZandakaRow)
            ' The returned row is the same object now held in Rows. Later changes through this
            ' reference change the table's data directly.
            Return rowC_ZaiKessanshoZandakaRow
        End Function
        
        ''' <summary>
        ''' DataTable.Clone copies the schema but no rows, and builds the copy through
        ''' CreateInstance. The copy therefore has all the columns, but its cached column fields are
        ''' not yet bound to them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast is valid because CreateInstance below always returns this typed class, so
            ' MyBase.Clone hands back an instance of it.
            Dim cln As C_ZaiKessanshoZandakaDataTable = CType(MyBase.Clone,C_ZaiKessanshoZandakaDataTable)
            ' Without this call, every Column property on the clone would return Nothing. InitVars
            ' must run after the base clone has copied the columns, or the name lookups would find
            ' nothing.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls CreateInstance whenever it needs a new table of the same kind,
        ''' as Clone does. Returning the typed class here keeps copies typed; returning a plain
        ''' DataTable would break the cast in Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiKessanshoZandakaDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field to the column of the same name in this table's Columns
        ''' collection. Call it after the columns exist and again after any change to the column
        ''' set. A name that is not found leaves its field as Nothing and raises no error, so a
        ''' misspelled name shows up only later as a null column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' These lookups are by column name, so the order of assignments here does not matter.
            ' Only the positional ItemArray in AddC_ZaiKessanshoZandakaRow depends on column
            ' order.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnChohyoNumber = MyBase.Columns("ChohyoNumber")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnRenban = MyBase.Columns("Renban")
            Me.columnUchiwakeNumber = MyBase.Columns("UchiwakeNumber")
            Me.columnNameKbn = MyBase.Columns("NameKbn")
            Me.columnShiteiNameH = MyBase.Columns("ShiteiNameH")
            Me.columnShiteiHyojiNameH = MyBase.Columns("ShiteiHyojiNameH")
            Me.columnShiteiNameP = MyBase.Columns("ShiteiNameP")
            Me.columnShiteiHyojiNameP = MyBase.Columns("ShiteiHyojiNameP")
            Me.columnShiteiNameM = MyBase.Columns("ShiteiNameM")
            Me.columnShiteiHyojiNameM = MyBase.Columns("ShiteiHyojiNameM")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            Me.columnNameKakkoKbn = MyBase.Columns("NameKakkoKbn")
            Me.columnKingakuKakkoKbn = MyBase.Columns("KingakuKakkoKbn")
            Me.columnKasenKbn = MyBase.Columns("KasenKbn")
            Me.columnHasseiHyogenKbn = MyBase.Columns("HasseiHyogenKbn")
            Me.columnZeroOutputKbn = MyBase.Columns("ZeroOutputKbn")
            Me.columnCodeOutputKbn = MyBase.Columns("CodeOutputKbn")
            ' KingakuOutputKbn is bound by the same name lookup as the String columns around it.
            ' Its Boolean type is fixed by the column definition, not by this assignment.
            Me.columnKingakuOutputKbn = MyBase.Columns("KingakuOutputKbn")
            Me.columnHaichiKbn = MyBase.Columns("HaichiKbn")
            Me.columnTokushuLineKbn = MyBase.Columns("TokushuLineKbn")
            Me.columnTitleNumberingKbn = MyBase.Columns("TitleNumberingKbn")
            Me.columnNameOutPutPos = MyBase.Columns("NameOutPutPos")
            Me.columnGyoKbn = MyBase.Columns("GyoKbn")
            Me.columnInyoKamokuKbn = MyBase.Columns("InyoKamokuKbn")
            Me.columnInyoKamokuNaibuID = MyBase.Columns("InyoKamokuNaibuID")
            Me.columnUchiwakeHyodai = MyBase.Columns("UchiwakeHyodai")
            Me.columnOutputKbn = MyBase.Columns("OutputKbn")
            Me.columnShiyoKbn = MyBase.Columns("ShiyoKbn")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnCodeChar = MyBase.Columns("CodeChar")
            Me.columnName = MyBase.Columns("Name")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnFurigana = MyBase.Columns("Furigana")
            Me.columnKubunHenkoKbn = MyBase.Columns("KubunHenkoKbn")
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
            Me.columnTotalHyoKbn = MyBase.Columns("TotalHyoKbn")
            Me.columnTotalGyoKbn = MyBase.Columns("TotalGyoKbn")
            Me.columnTotalLevelKbn = MyBase.Columns("TotalLevelKbn")
            Me.columnTotalSeifuKbn = MyBase.Columns("TotalSeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnZeirituKbn = MyBase.Columns("ZeirituKbn")
            Me.columnZeiritsuHenkoKbn = MyBase.Columns("ZeiritsuHenkoKbn")
            Me.columnInputKbn = MyBase.Columns("InputKbn")
            Me.columnSeikyuKbn = MyBase.Columns("SeikyuKbn")
            Me.columnGokeiTenkiKbn = MyBase.Columns("GokeiTenkiKbn")
            Me.columnHojoShiyoKbn = MyBase.Columns("HojoShiyoKbn")
            Me.columnHojoNameTenkiKbn = MyBase.Columns("HojoNameTenkiKbn")
            Me.columnGuideDispKbn = MyBase.Columns("GuideDispKbn")
            Me.columnShuyoChangeKbn = MyBase.Columns("ShuyoChangeKbn")
            ' The four Zandaka columns are looked up one by one. If any of them is missing from
            ' the schema, only that field stays Nothing while the others bind normally.
            Me.columnZandaka = MyBase.Columns("Zandaka")
            Me.columnZandakaL = MyBase.Columns("ZandakaL")
            Me.columnZandakaC = MyBase.Columns("ZandakaC")
            Me.columnZandakaR = MyBase.Columns("ZandakaR")
            Me.columnNameL = MyBase.Columns("NameL")
            Me.columnNameR = MyBase.Columns("NameR")
            Me.columnKasenKbnL = MyBase.Columns("KasenKbnL")
            Me.columnKasenKbnC = MyBase.Columns("KasenKbnC")
            Me.columnKasenKbnR = MyBase.Columns("KasenKbnR")
            Me.columnNumbering = MyBase.Columns("Numbering")
            Me.columnTokiZandaka = MyBase.Columns("TokiZandaka")
            Me.columnTokiKoseihi = MyBase.Columns("TokiKoseihi")
            Me.columnZenkiZandaka = MyBase.Columns("ZenkiZandaka")
            Me.columnZenkiKoseihi = MyBase.Columns("ZenkiKoseihi")
            Me.columnZenkihiZogenkaku = MyBase.Columns("ZenkihiZogenkaku")
            Me.columnZenkiHi = MyBase.Columns("ZenkiHi")
            Me.columnKingakuHaichiKbn = MyBase.Columns("KingakuHaichiKbn")
            ' IsItem is the 73rd and last binding, matching the 73 column fields declared above.
            ' Adding a column means adding a field, an assignment here, a parameter to the Add
            ' overload and an array element at the matching position.
            Me.columnIsItem = MyBase.Columns("IsItem")
        End Sub
        
    End Class
    
End Class
