' Gives typed access to one row of a DataSet table, exposing columns whose names end in Henkan80
' or Kojo70. Most columns are reached through a pair of properties: one prefixed with N passes the
' raw cell through as Object, DBNull included, and one without the prefix returns a Decimal after
' handing the cell to NullReplace.NDec. Every getter and setter goes through the row's indexer,
' using the column name read from the table field tableC_ZaiShKeisanShiireKamotsuOutputGokei. That
' field must therefore be set before any property is used, or each access fails with
' NullReferenceException. Option Strict Off lets the NDec result and assigned values convert
' implicitly, without explicit casts.
Option Strict Off
Option Explicit On

Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal accessor for ZeikomiTorihikiKazeiHiKazeiHenkan80; unlike the N accessors it
        ''' carries no DebuggerNonUserCode attribute, so a debugger steps into this getter and
        ''' setter.
        ''' </summary>
        Public Property ZeikomiTorihikiKazeiHiKazeiHenkan80() As Decimal
            Get
                ' The Try covers both the indexer read and the NDec call, including any implicit
                ' conversion of its result to Decimal, so an InvalidCastException from any of
                ' these reaches the Catch below.
                Try 
                    ' Me(name) uses DataRow.Item(String), which looks the column up by name on
                    ' every call; on a deleted row the indexer throws
                    ' DeletedRowInaccessibleException, which this Catch does not intercept.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated; it becomes a StrongTypingException
                    ' whose Japanese message names this table and column and reports the value as
                    ' DBNull, while the caught exception is kept as InnerException so the actual
                    ' cause stays visible.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHiKazeiH"& _ 
                            "enkan80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell; DataRow converts it to the column's DataType
                ' and raises its own error if that type cannot hold the value, since the setter
                ' has no Try.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeiKazeiHiKazeiHenkan80: the getter returns the cell as the row
        ''' holds it, DBNull.Value included, and has no Try, so it never raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShohizeiKazeiHiKazeiHenkan80() As Object
            Get
                ' A cell holding DBNull comes back as DBNull.Value, so callers should test
                ' IsDBNull before casting; DirectCast(DBNull.Value, Decimal) throws
                ' InvalidCastException.
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here empties the cell, something the Decimal setter below
                ' cannot do because it accepts only a Decimal.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the same column as NShohizeiKazeiHiKazeiHenkan80, so both properties
        ''' see one stored value, and a write through either replaces it for both.
        ''' </summary>
        Public Property ShohizeiKazeiHiKazeiHenkan80() As Decimal
            Get
                Try 
                    ' The cell is handed to NDec before any cast, so what NDec returns for an
                    ' empty cell decides whether this getter yields a number or reaches the Catch.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is two string literals joined with &, so the column name reads
                    ' whole in the final text even though it is split across the source lines.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHiKazeiHenkan"& _ 
                            "80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing here while the row belongs to a table raises that table's ColumnChanging
                ' and ColumnChanged events for this column before and after the value is stored.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A caller that copies this cell to another row should read here and write to the other
        ''' row's N property; that way DBNull is carried across intact, which a Decimal round trip
        ''' through NDec does not promise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiHenkan80() As Object
            Get
                ' For a Decimal cell the caller receives a boxed Decimal and must convert it with
                ' CDec or DirectCast before doing arithmetic with it.
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan80Column.ColumnName)
            End Get
            Set
                ' Any Object is accepted. DataRow converts it to the column's DataType, so text
                ' that cannot be converted is rejected with an ArgumentException instead of being
                ' stored.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returning Decimal keeps sums exact: adding two of these properties holding 100.10 and
        ''' 250.25 gives 350.35, with no floating-point rounding.
        ''' </summary>
        Public Property ZeikomiKingakuKazeiHenkan80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The rethrow exists only in the Get; a rejected assignment in the Set below
                    ' surfaces as the DataRow's own exception type, not as StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHenkan8"& _ 
                            "0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A value written here is visible at once through NZeikomiKingakuKazeiHenkan80,
                ' because both index the same column of this row.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiKingakuHiKazeiHenkan80. Calling IsDBNull on its result tells
        ''' whether the cell is empty without going through NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                ' With Option Strict Off a Decimal variable can be passed here without a cast,
                ' since any value widens to Object.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeikomiKingakuHiKazeiHenkan80. It shares its column with the N
        ''' accessor above, but its own getter is wrapped in Try.
        ''' </summary>
        Public Property ZeikomiKingakuHiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so callers that catch
                    ' DataException also catch this rethrow.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuHiKazeiHenkan"& _ 
                            "80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiKingakuKazeiHiKazeiHenkan80. It is the one to use when a caller
        ''' must keep an empty cell distinct from a number.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiKingakuKazeiHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeikomiKingakuKazeiHiKazeiHenkan80. Like every Decimal getter here,
        ''' it looks the column up by name, passes the cell through NDec and translates
        ''' InvalidCastException.
        ''' </summary>
        Public Property ZeikomiKingakuKazeiHiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHiKazeiH"& _ 
                            "enkan80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeigakuKazeiHenkan80. Reading it changes nothing in the row, and
        ''' RowState stays as it was.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShohizeigakuKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan80Column.ColumnName)
            End Get
            Set
                ' Assigning the value the cell already holds still counts as a write. The events
                ' fire, and an unchanged row becomes Modified.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ShohizeigakuKazeiHenkan80. A caller needing to know whether the
        ''' cell is empty should ask NShohizeigakuKazeiHenkan80 first.
        ''' </summary>
        Public Property ShohizeigakuKazeiHenkan80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHenkan80'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeigakuHiKazeiHenkan80. Its getter and setter are single indexer
        ''' calls with no conversion of their own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ShohizeigakuHiKazeiHenkan80. Its setter takes a non-nullable
        ''' Decimal, so writing through it always leaves a value in the cell, never DBNull.
        ''' </summary>
        Public Property ShohizeigakuHiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiHenkan80'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeigakuKazeiHiKazeiHenkan80. Values pass through unchanged in both
        ''' directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKazeiHenkan80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeigakuKazeiHiKazeiHenkan80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Of all exceptions, only InvalidCastException is turned into this one. Any
                    ' other exception from the indexer or from NDec reaches the caller unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKazeiHen"& _ 
                            "kan80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan80Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeinukiTorihikiKazeiKojo70, the first of the columns named with the
        ''' Kojo70 suffix. These follow the same accessor pattern as the Henkan80 columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeinukiTorihikiKazeiKojo70. If the row's DataTable lacks this
        ''' column, the lookup throws ArgumentException, which the Catch does not translate.
        ''' </summary>
        Public Property ZeinukiTorihikiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiKojo70"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiTorihikiKazeiKojo70. Paired with ZeikomiTorihikiKazeiKojo70
        ''' below, which reads the same cell.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiTorihikiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: after ZeikomiTorihikiKazeiKojo70 = 1080D, NZeikomiTorihikiKazeiKojo70 returns
        ''' the stored value as the column holds it, and this getter returns it again through NDec.
        ''' </summary>
        Public Property ZeikomiTorihikiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiKojo70"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeiKazeiKojo70. DebuggerNonUserCode keeps the debugger from
        ''' stopping inside it when stepping.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShohizeiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ShohizeiKazeiKojo70. Its getter reads the current version of the
        ''' row, so after a write but before AcceptChanges it returns the new value.
        ''' </summary>
        Public Property ShohizeiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiKojo70' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeinukiTorihikiHiKaazeiKojo70. The property name matches the
        ''' column-object name it indexes, letter for letter.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeinukiTorihikiHiKaazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeinukiTorihikiHiKaazeiKojo70. The column name embedded in its
        ''' message text is spelled the same way.
        ''' </summary>
        Public Property ZeinukiTorihikiHiKaazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiHiKaazeiKojo"& _ 
                            "70' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiTorihikiHiKazeiKojo70. Returns DBNull.Value untouched where the
        ''' Decimal getter would call NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiHiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeikomiTorihikiHiKazeiKojo70. Writes go through the same indexer as
        ''' the raw accessor, so both stay in step.
        ''' </summary>
        Public Property ZeikomiTorihikiHiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiHiKazeiKojo70"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeiHiKazeiKojo70. Its value can be any type the column accepts,
        ''' and callers must cast it themselves.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShohizeiHiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ShohizeiHiKazeiKojo70. Any InvalidCastException is turned into a
        ''' StrongTypingException that names this column.
        ''' </summary>
        Public Property ShohizeiHiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiHiKazeiKojo70' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeinukiTorihikiKazeiHiKaazeiKojo70. The name is used exactly as the
        ''' column object declares it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeinukiTorihikiKazeiHiKaazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeinukiTorihikiKazeiHiKaazeiKojo70. It reads the same cell as the
        ''' raw accessor above.
        ''' </summary>
        Public Property ZeinukiTorihikiKazeiHiKaazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHiKaazeiK"& _ 
                            "ojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiTorihikiKazeiHiKazeiKojo70. Test it with IsDBNull before
        ''' casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiTorihikiKazeiHiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeikomiTorihikiKazeiHiKazeiKojo70. Writing through it fires the
        ''' table's column-change events for this column.
        ''' </summary>
        Public Property ZeikomiTorihikiKazeiHiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHiKazeiK"& _ 
                            "ojo70' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShohizeiKazeiHiKazeiKojo70. Assigning DBNull.Value through it empties
        ''' the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiHiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ShohizeiKazeiHiKazeiKojo70. The result is exact decimal, suited to
        ''' summing with the other amounts in this row.
        ''' </summary>
        Public Property ShohizeiKazeiHiKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHiKazeiKojo70"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiKingakuKazeiKojo70. Reading it leaves RowState unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor for ZeikomiKingakuKazeiKojo70. A deleted row makes its indexer throw
        ''' DeletedRowInaccessibleException, which is not translated.
        ''' </summary>
        Public Property ZeikomiKingakuKazeiKojo70() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiKojo70'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZeikomiKingakuHiKazeiKojo70. In this class, the cell is reached only as
        ''' Object, so callers convert it themselves and test for DBNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuHiKazeiKojo70() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo70Column.ColumnName)
            End Get
            Set
                ' Any Object is accepted here. DataRow converts it to the column's type, or
                ' rejects it with an ArgumentException.
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo70Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
