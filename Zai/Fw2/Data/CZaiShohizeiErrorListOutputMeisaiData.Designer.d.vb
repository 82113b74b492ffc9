' Gives typed read and write access to the cells of one row in the
' C_ZaiShohizeiErrorListOutputMeisai table of a DataSet. Most columns appear as a pair of
' properties. The N-prefixed property reads and writes the raw cell as Object, including
' DBNull.Value. The plain property converts the cell with a helper from the imported NullReplace
' module (NStr, NDec, NInt or NBool), or with CType for dates, and turns an InvalidCastException
' into a StrongTypingException. Every member reaches its column through the row's table field and
' then indexes the row by that column's name. A second group of columns is handled only through
' Is…Null and Set…Null methods, which test for DBNull and write it.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class CZaiShohizeiErrorListOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShohizeiErrorListOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''FusenColorKbn: 付箋の色区分
        '''</summary>
        Public Property FusenColorKbn() As String
            Get
                ' Gets the column object from the row's table, indexes this row by that column's
                ' name, and passes the raw Object to NStr. The raw value may be DBNull.Value, and
                ' what NStr returns for DBNull is decided in the NullReplace module, not here.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' This catch translates only InvalidCastException. It throws a
                    ' StrongTypingException whose Japanese message says the FusenColorKbn value in
                    ' this table is DBNull, and it keeps the caught exception as the inner
                    ' exception. Any other exception type from NStr or the indexer passes through
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'FusenColorKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer makes the DataColumn convert the value to its
                ' DataType and raises the table's ColumnChanging and ColumnChanged events. If the
                ' column is read-only, or the value cannot be converted, the indexer throws and
                ' nothing is stored.
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFusenColorKbnName: Fusen Color Kbn Name (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbnName() As Object
            Get
                ' Applies no conversion, so a DBNull cell comes back as DBNull.Value. Callers can
                ' test the result with Is DBNull.Value before they read the typed
                ' FusenColorKbnName property.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set
                ' The parameter is Object, so this setter can write DBNull.Value to empty the
                ' cell. The String-typed FusenColorKbnName setter cannot hold DBNull, although
                ' both setters write the same column.
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FusenColorKbnName: FusenColorKbnName
        '''</summary>
        Public Property FusenColorKbnName() As String
            Get
                ' Reads the same cell as NFusenColorKbnName but sends it through NStr first. For a
                ' DBNull cell the two properties can therefore differ: the N property gives
                ' DBNull.Value, and this one gives whatever NStr produces.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'FusenColorKbnName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NKakuninMarkName: Kakunin Mark Name (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                ' The column name is read from the column object on every access. The indexer
                ' therefore finds the cell by the column's current ColumnName, as long as that
                ' column is in the row's table.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KakuninMarkName: 確認マーク名
        '''</summary>
        Public Property KakuninMarkName() As String
            Get
                ' Uses the same NStr-and-rewrap pattern as the other String getters. A caller that
                ' must tell an empty cell from a stored empty string should check NKakuninMarkName
                ' against DBNull.Value instead of relying on this result.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KakuninMarkName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NShohizeiTorihikiKbn: Shohizei Torihiki Kbn (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiTorihikiKbn() As Object
            Get
                ' Returns the stored ShohizeiTorihikiKbn cell unchanged, whatever the column's
                ' DataType. Code that needs the exact stored type uses this property rather than
                ' the String-typed one.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ShohizeiTorihikiKbn: 消費税取引区分
        '''</summary>
        Public Property ShohizeiTorihikiKbn() As String
            Get
                ' The String return type means every read goes through NStr. Comparisons made on
                ' this value see NStr's result, not the raw cell.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'ShohizeiTorihikiKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NShohizeiKingaku: Shohizei Kingaku  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKingaku() As Object
            Get
                ' Example: after ShohizeiKingaku = 1080D, this returns the boxed Decimal 1080 when
                ' the column's DataType is Decimal. For any other DataType, the indexer has
                ' already converted the value when it was written.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ShohizeiKingaku: 消費税金額
        '''</summary>
        Public Property ShohizeiKingaku() As Decimal
            Get
                ' A Decimal cannot hold DBNull, so an empty cell reaches callers only as whatever
                ' NDec maps it to. To tell an empty amount from a stored zero, check
                ' NShohizeiKingaku against DBNull.Value first.
                Try 
                    Return NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'ShohizeiKingaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell. For example, 80.5D is stored as 80.5 if the
                ' column is Decimal, and any other column type converts it or throws during the
                ' write.
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NZeikomiKingaku: Zeikomi Kingaku  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingaku() As Object
            Get
                ' Raw access to the tax-inclusive amount cell. Its null handling is independent of
                ' the ShohizeiKingaku column, so one amount can be DBNull while the other holds a
                ' value.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ZeikomiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ZeikomiKingaku: 税込金額
        '''</summary>
        Public Property ZeikomiKingaku() As Decimal
            Get
                ' Follows the same NDec path as ShohizeiKingaku. An InvalidCastException raised by
                ' NDec becomes a StrongTypingException naming ZeikomiKingaku, and any other
                ' exception type passes through unchanged.
                Try 
                    Return NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ZeikomiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'ZeikomiKingaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NActionKbn: Action Kbn  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                ' Returns DBNull.Value for an empty ActionKbn cell, so callers can tell an unset
                ' action code from any string NStr would return.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''ActionKbn: アクション区分
        '''</summary>
        Public Property ActionKbn() As String
            Get
                ' The value is produced by NStr. Code that branches on specific ActionKbn strings
                ' sees NStr's result for an empty cell, not DBNull.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ActionKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'ActionKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NTimeStampDate: Time Stamp Date  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTimeStampDate() As Object
            Get
                ' This property is the only way shown here to test the TimeStampDate cell for
                ' DBNull without an exception, because the typed getter below cannot convert
                ' DBNull.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TimeStampDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''TimeStampDate: タイムスタンプ日付
        '''</summary>
        Public Property TimeStampDate() As Date
            Get
                Try 
                    ' Unlike the other typed getters, this one uses CType instead of a NullReplace
                    ' helper. Under Visual Basic conversion rules, CType of DBNull.Value to Date
                    ' throws InvalidCastException. An empty cell therefore always ends up here as
                    ' a StrongTypingException, so check NTimeStampDate against DBNull.Value before
                    ' reading this property.
                    Return CType(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TimeStampDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'TimeStampDate' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' A Date is a value type, so this setter always writes an actual date and never
                ' DBNull. Use NTimeStampDate = DBNull.Value to empty the cell.
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TimeStampDateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NTsukisu: Tsukisu  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                ' Example: after Tsukisu = 12, this returns a boxed 12, converted to the column's
                ' DataType at write time if that type differs from Integer.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Tsukisu: 月数
        '''</summary>
        Public Property Tsukisu() As Integer
            Get
                ' NInt turns the raw cell into an Integer. An InvalidCastException from it is
                ' reported as a DBNull StrongTypingException for Tsukisu, while other exceptions
                ' such as overflow pass through unchanged.
                Try 
                    Return NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'Tsukisu' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NKiKbn: Ki Kbn  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiKbn() As Object
            Get
                ' Raw access to the KiKbn cell. Callers can write DBNull.Value through this
                ' property when no period code applies.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KiKbn: 期区分
        '''</summary>
        Public Property KiKbn() As String
            Get
                ' Uses the same NStr-and-rewrap pattern as the other String getters. An empty
                ' KiKbn cell reaches callers only as NStr's result.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NBumonKey: Bumon Key  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonKey() As Object
            Get
                ' Returns DBNull.Value when no department key is stored, which lets callers skip
                ' department lookups before they read BumonKey.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.BumonKeyColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.BumonKeyColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''BumonKey: 部門キー
        '''</summary>
        Public Property BumonKey() As String
            Get
                ' The key string comes from NStr. A lookup keyed on this value receives NStr's
                ' result for an empty cell, not a null reference from this code.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.BumonKeyColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'BumonKey' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.BumonKeyColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NIsMenzei: Is Menzei  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsMenzei() As Object
            Get
                ' The raw cell may be a Boolean, DBNull.Value, or whatever the column's DataType
                ' holds. This property hands it over without interpretation.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsMenzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''IsMenzei: 免税事業者
        '''</summary>
        Public Property IsMenzei() As Boolean
            Get
                ' NBool collapses the cell to True or False. A DBNull cell therefore cannot be
                ' told apart from either value through this property; use NIsMenzei for that.
                Try 
                    Return NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsMenzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'IsMenzei' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NInvoceAddName: Invoce Add Name  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoceAddName() As Object
            Get
                ' Raw access to the InvoceAddName cell, spelled as the column is named.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InvoceAddNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''InvoceAddName: インボイス付加名
        '''</summary>
        Public Property InvoceAddName() As String
            Get
                ' Uses the same NStr-and-rewrap pattern as the other String getters.
                Try 
                    Return NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InvoceAddNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'InvoceAddName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.InvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NKariBumonShiyoKbn: Kari Bumon Shiyo Kbn  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonShiyoKbn() As Object
            Get
                ' This is the first of four flag columns (KariBumon, KariProject, KashiBumon,
                ' KashiProject). Each one has a raw Object property and a Boolean property built
                ' the same way.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KariBumonShiyoKbn: 借方部門使用区分
        '''</summary>
        Public Property KariBumonShiyoKbn() As Boolean
            Get
                ' Returns only True or False through NBool. An InvalidCastException from NBool is
                ' reported as a DBNull StrongTypingException for KariBumonShiyoKbn.
                Try 
                    Return NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariBumonShiyoKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NKariProjectShiyoKbn: Kari Project Shiyo Kbn (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariProjectShiyoKbn() As Object
            Get
                ' Raw read of the KariProjectShiyoKbn flag. It gives DBNull.Value for an empty
                ' cell.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KariProjectShiyoKbn: 借方プロジェクト使用区分
        '''</summary>
        Public Property KariProjectShiyoKbn() As Boolean
            Get
                ' Same NBool path as KariBumonShiyoKbn. The two flags are stored in separate cells
                ' and are read independently.
                Try 
                    Return NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariProjectShiyoKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NKashiBumonShiyoKbn: Kashi Bumon Shiyo Kbn  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonShiyoKbn() As Object
            Get
                ' Raw read of the KashiBumonShiyoKbn flag, with no conversion.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KashiBumonShiyoKbn: 貸方部門使用区分
        '''</summary>
        Public Property KashiBumonShiyoKbn() As Boolean
            Get
                ' Same NBool path as the other three flags. The exception message names
                ' KashiBumonShiyoKbn, so a failure points to this column.
                Try 
                    Return NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiBumonShiyoKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NKashiProjectShiyoKbn: Kashi Project Shiyo Kbn  (Data Null Value Conversion)
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiProjectShiyoKbn() As Object
            Get
                ' Raw read of the KashiProjectShiyoKbn flag, with no conversion.
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KashiProjectShiyoKbn: 貸方プロジェクト使用区分
        '''</summary>
        Public Property KashiProjectShiyoKbn() As Boolean
            Get
                ' Same NBool path as the other three flags. It is the fourth of the group.
                Try 
                    Return NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiProjectShiyoKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The members from here on cover columns that have no typed property in this class. Each
        ''' Is…Null method asks DataRow.IsNull by column name, which returns True exactly when the
        ''' cell holds DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsErrPatternIDNull() As Boolean
            ' IsNull(String) resolves the column by name on this row's table. A name that is not
            ' present there makes it throw instead of returning False.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ErrPatternIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetErrPatternIDNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this write,
            ' IsErrPatternIDNull returns True, and the table's column-change events fire as with
            ' any indexer assignment.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ErrPatternIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers test the GyoKbn cell without converting it, so an empty cell never raises
        ''' an exception here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.GyoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyoKbnNull()
            ' Writes DBNull.Value into GyoKbn. This fails only if the column rejects nulls or is
            ' read-only.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.GyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiwakeSerialNumberNull() As Boolean
            ' True when ShiwakeSerialNumber holds DBNull.Value. A stored zero or empty value
            ' returns False.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShiwakeSerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiwakeSerialNumberNull()
            ' Empties the ShiwakeSerialNumber cell with DBNull.Value. IsShiwakeSerialNumberNull
            ' reflects this immediately.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.ShiwakeSerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukiNull() As Boolean
            ' Tests the Tsuki cell for DBNull. This is separate from Tsukisu, which is stored in
            ' its own column.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukiNull()
            ' Writes DBNull.Value into the Tsuki cell through the row indexer.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.TsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHiNull() As Boolean
            ' Tests the Hi cell for DBNull using the column name taken from the table's column
            ' object.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.HiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHiNull()
            ' Empties the Hi cell. Afterwards IsHiNull returns True until a value is written
            ' again.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.HiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKariBumonHyojiNameNull() As Boolean
            ' Tests the debit-side department display name cell. It is independent of the
            ' KariBumonShiyoKbn flag, so the flag can be set while this cell is DBNull.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKariBumonHyojiNameNull()
            ' Empties KariBumonHyojiName by writing DBNull.Value.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariBumonHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashiBumonHyojiNameNull() As Boolean
            ' Tests the credit-side department display name cell, which works like its
            ' KariBumonHyojiName counterpart.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonHyojiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashiBumonHyojiNameNull()
            ' Empties KashiBumonHyojiName by writing DBNull.Value.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDeleteKbnNull() As Boolean
            ' True when the DeleteKbn cell holds DBNull.Value. A stored value of any kind returns
            ' False.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.DeleteKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDeleteKbnNull()
            ' Writes DBNull.Value into DeleteKbn through the row indexer, which raises the usual
            ' column-change events.
            Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.DeleteKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            ' Tests the KessanKbn cell for DBNull by column name, in the same way as the other
            ' Is…Null methods.
            Return Me.IsNull(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KessanKbnColumn.ColumnName)
        End Function
        
    End Class
    
End Class
