' Provides typed and untyped access to the cells of one row of the C_ZaiShKeisanHohoBetsuOutput
' table held in a DataSet subclass. Value columns come in pairs: an N-prefixed Object property
' reads and writes the raw cell, including DBNull, while the property of the same name converts
' the cell through the NullReplace helpers and turns an InvalidCastException into a
' StrongTypingException. The remaining columns get a matching IsXxxNull test and SetXxxNull writer
' that work on DBNull directly. Every member finds its cell by the column's ColumnName through the
' row's table field, read at call time, so that field must point at the owning table before any
' member runs.
Option Strict Off
Option Explicit On

Partial Public Class CZaiShKeisanHohoBetsuOutputData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Raw accessor for the KaniKingaku9 cell. The getter returns whatever the DataRow indexer
        ''' holds, which is DBNull.Value for an empty cell, so a caller can test for emptiness
        ''' before touching the typed KaniKingaku9. The setter is the only member shown for this
        ''' column that can store DBNull, because the typed setter takes a Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku9() As Object
            Get
                ' The cell is looked up by name on each call, so the indexer resolves the column
                ' in the table's column collection every time; an unknown name raises an
                ' ArgumentException from DataRow.
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku9Column.ColumnName)
            End Get
            Set
                ' The value is stored without conversion here; the column's DataType decides
                ' whether the assignment succeeds, and a value that cannot be converted to it
                ' makes DataRow throw an ArgumentException.
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NKaniKingaku9. Reading passes the raw cell to
        ''' NullReplace.NDec and returns the result as Decimal, and writing boxes the Decimal into
        ''' the cell, so a value written through either property is seen by both.
        ''' </summary>
        Public Property KaniKingaku9() As Decimal
            Get
                ' Only the NDec call is guarded, and only InvalidCastException is caught; an
                ' ArgumentException from the indexer or any other exception passes out unchanged.
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rethrows the cast failure as the StrongTypingException that typed DataSet
                    ' rows use, with a Japanese message saying this column's value is DBNull. The
                    ' text is the same whatever the cell held, so the inner exception, which keeps
                    ' the original error, shows the real cause.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku9' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' The Decimal is stored boxed. Because this setter cannot express DBNull, a cell
                ' is cleared only through NKaniKingaku9.
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same raw/typed pairing as column 9. For example, after NKaniKingaku10 = DBNull.Value
        ''' this getter returns DBNull.Value, and the caller can branch on IsDBNull without going
        ''' through the NDec conversion in KaniKingaku10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku10() As Object
            Get
                ' Returns the stored object as it is; with Option Strict Off, arithmetic on this
                ' Object is late-bound, so a type mismatch surfaces only at run time.
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed getter reads the cell again on every access, so it reflects any change made
        ''' through the raw property, the indexer or a table load since the last read.
        ''' </summary>
        Public Property KaniKingaku10() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two strings joined with &, so the break
                    ' falls inside a word; the joined text differs from the other columns'
                    ' messages only in the column name.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Writing here and then reading NKaniKingaku10 returns the same value in the form
                ' the column's DataType stores.
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both members for column 11 address one cell through the KaniKingaku11Column name, so
        ''' they can never hold different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If NDec raises InvalidCastException for the cell's content, callers get a
        ''' StrongTypingException instead; reading NKaniKingaku11 first avoids that path, because
        ''' the raw getter does no conversion.
        ''' </summary>
        Public Property KaniKingaku11() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Assignment goes straight into the DataRow, so its row state changes as for any
                ' indexer edit, and AcceptChanges or RejectChanges on the row or table covers this
                ' value too.
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Worked case: writing 1234.5D through KaniKingaku12 stores that boxed Decimal, and this
        ''' getter then returns the cell's stored form of 1234.5, whose runtime type follows the
        ''' column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads go through NDec, so the Decimal a caller sees is that helper's result for the
        ''' cell, not a direct unboxing by this row.
        ''' </summary>
        Public Property KaniKingaku12() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku12' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' There is no range check here; a negative or very large Decimal is stored as
                ' given, limited only by the column definition.
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped accessor for column 13, used when the caller must tell DBNull apart from a
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku13() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same conversion and exception path as the other amount columns; only the column name in
        ''' the lookup and in the message differs.
        ''' </summary>
        Public Property KaniKingaku13() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku13' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw form of column 14; assigning Nothing or DBNull here is handled by the DataRow
        ''' indexer, not by this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku14() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calling this getter on a row whose table field is not yet set fails with a
        ''' NullReferenceException before the Try block can catch anything, because the catch
        ''' handles InvalidCastException only.
        ''' </summary>
        Public Property KaniKingaku14() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku14' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for column 15, mirroring the pattern of columns 9 to 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for column 15; a StrongTypingException thrown here can be avoided by
        ''' checking NKaniKingaku15 first.
        ''' </summary>
        Public Property KaniKingaku15() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku15' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for column 16; the getter hands back the stored object itself and makes no
        ''' conversion or copy in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku16() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for column 16, with the same NDec read and boxed write as the earlier
        ''' columns.
        ''' </summary>
        Public Property KaniKingaku16() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku16' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for column 17; it is also the route for writing DBNull to this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for column 17; its exception message names KaniKingaku17, which helps
        ''' tell which cell failed when several are read together.
        ''' </summary>
        Public Property KaniKingaku17() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku17' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for column 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for column 18; the getter and setter are not symmetric, since the setter
        ''' stores the Decimal unchanged while the getter returns whatever NDec makes of the cell.
        ''' </summary>
        Public Property KaniKingaku18() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku18' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for column 19, the last of the numbered amount columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku19() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for column 19, built the same way as the rest of the amount series.
        ''' </summary>
        Public Property KaniKingaku19() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniKingaku19' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This column goes through the same Decimal path as the amount columns; the row does no
        ''' scaling or rounding, so the stored number is exactly the one written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniUriageRate20() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniUriageRate20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniUriageRate20Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for KaniUriageRate20; the cast failure is rewrapped exactly as for the
        ''' amounts, with this column named in the message.
        ''' </summary>
        Public Property KaniUriageRate20() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniUriageRate20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KaniUriageRate20' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KaniUriageRate20Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JunzuruWariai, needed whenever DBNull has to be stored or detected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJunzuruWariai() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.JunzuruWariaiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.JunzuruWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of JunzuruWariai through NDec; writing stores the boxed Decimal.
        ''' </summary>
        Public Property JunzuruWariai() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.JunzuruWariaiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'JunzuruWariai' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.JunzuruWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for NiwaritokureiKingaku.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNiwaritokureiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed accessor for NiwaritokureiKingaku; here the message literal is split just before
        ''' "DBNull", but the joined text follows the same pattern as the others.
        ''' </summary>
        Public Property NiwaritokureiKingaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'NiwaritokureiKingaku' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for the Boolean flag column; the getter returns DBNull.Value for an empty
        ''' cell, which the typed property cannot show.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNiwaritokureiHyojiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiHyojiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the flag; unlike the Decimal columns, the read goes through
        ''' NullReplace.NBool.
        ''' </summary>
        Public Property NiwaritokureiHyojiKbn() As Boolean
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiHyojiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same rewrap as for the Decimal columns, so a failing Boolean conversion also
                    ' surfaces as StrongTypingException with the original cast error kept inside.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'NiwaritokureiHyojiKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores a boxed True or False; only the raw property can set this flag back to
                ' DBNull.
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.NiwaritokureiHyojiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull by column name, which is True only when the cell holds DBNull; this
        ''' column has a null test and clearer rather than an N-prefixed accessor in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.KazeiKbnNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value, so right after this call
        ''' IsKazeiKbnNameNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnNameNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KazeiKbnNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for KoujoZeigakuCalcName, resolved by name on every call like the other tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoujoZeigakuCalcNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.KoujoZeigakuCalcNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears KoujoZeigakuCalcName by storing DBNull, which an ordinary typed assignment cannot
        ''' do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoujoZeigakuCalcNameNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KoujoZeigakuCalcNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The start of the period is held in four cells, era, year, month and day, and each has
        ''' its own null test; checking a single part says nothing about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanEraColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears only the era cell of the start date; blanking the whole date takes all four
        ''' FromKazeiKikan clearers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanEraNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the year part of the start date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanYYColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the year part of the start date and leaves its era, month and day as they are.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanYYNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the month part of the start date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanMMColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the month part of the start date alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanMMNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the day part of the start date; a fully empty start date means this and
        ''' the era, year and month tests all return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanDDColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the day part of the start date alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanDDNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The end of the period mirrors the start: four cells with separate null tests, checked
        ''' independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanEraNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanEraColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears only the era cell of the end date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanEraNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the year part of the end date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanYYNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanYYColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the year part of the end date, leaving the other three parts unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanYYNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanYYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the month part of the end date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanMMNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanMMColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the month part of the end date alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanMMNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanMMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the day part of the end date, the last of the eight date-part tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanDDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanDDColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears the day part of the end date; together with the other three ToKazeiKikan clearers
        ''' it blanks the whole end date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanDDNull()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanDDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for HonsokuZengakuKingaku1, by column name like the rest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHonsokuZengakuKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku1Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull into HonsokuZengakuKingaku1, so IsHonsokuZengakuKingaku1Null returns True
        ''' until a value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHonsokuZengakuKingaku1Null()
            Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
