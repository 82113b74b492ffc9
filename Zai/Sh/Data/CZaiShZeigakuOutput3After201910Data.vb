' Holds a typed DataSet whose nested row class gives named access to numeric cells grouped as
' Uriage6, ShohizeiGokei and Shohizei1 to Shohizei4, with letter suffixes A, B, C and X. Each cell
' has two accessors that share the same storage. The N-prefixed Object property reads and writes
' the raw value, DBNull included. The unprefixed Decimal property passes the raw value through
' NullReplace.NDec on read and stores a boxed Decimal on write. Both reach the cell through the
' row's string indexer, using the ColumnName of the matching column object held in the row's table
' field, so every read and write goes through the standard DataRow handling of conversion, events
' and row state.
Partial Public Class CZaiShZeigakuOutput3After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput3After201910Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Raw counterpart of Uriage6B. The two attributes mark this accessor as designer-generated
        ''' non-user code, so a debugger running with Just My Code steps over it. The Decimal
        ''' properties carry no such attributes and can be stepped into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6B() As Object
            Get
                ' Returns the stored value as Object with no conversion, so a DBNull, or a value
                ' of whatever type the column holds, reaches the caller unchanged. Code that must
                ' tell an empty cell from a number should read this rather than Uriage6B. The
                ' column is looked up by its current ColumnName on every call, and the DataRow
                ' indexer throws ArgumentException if the row's table has no column of that name.
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6BColumn.ColumnName)
            End Get
            Set
                ' Writes any object, DBNull.Value included, straight into the cell. The DataRow
                ' indexer converts it to the column's data type and raises the table's
                ' ColumnChanging and ColumnChanged events, so a value that cannot be converted is
                ' rejected there with an exception rather than here.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell that NUriage6B exposes. Both accessors share one storage
        ''' slot, so a write through either one is seen at once by the other, and nothing is cached
        ''' between calls.
        ''' </summary>
        Public Property Uriage6B() As Decimal
            Get
                ' Only InvalidCastException is caught. Anything else thrown while reading passes
                ' out unchanged, such as the indexer refusing access to a deleted row or failing
                ' to find the column name.
                Try 
                    ' The raw cell value goes through NDec, and its result is the Decimal
                    ' returned, so what an empty cell yields depends entirely on NDec. For
                    ' example, after Uriage6B = 1500D the cell holds a boxed Decimal 1500, and
                    ' this getter hands that box to NDec to produce the final value.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' An InvalidCastException raised during the conversion is rewrapped as
                    ' StrongTypingException, with the original kept as its inner exception. The
                    ' Japanese text says that the value of column 'Uriage6B' in table
                    ' 'C_ZaiShZeigakuOutput3After201910' is DBNull. The literal is split in two
                    ' and joined with &, which rebuilds the full sentence.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage6B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal stores it boxed, so this setter can only put a number into
                ' the cell. Clearing the cell back to DBNull has to go through NUriage6B.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same raw pairing for the Uriage6C cell. When columns are renamed or added, each N
        ''' property and its Decimal partner must keep naming the same column object, or the two
        ''' views would stop sharing storage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage6C() As Decimal
            Get
                Try 
                    ' Reads the cell through the indexer on each call. Inside a BeginEdit on this
                    ' row, the value seen here is the proposed value rather than the last
                    ' committed one.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage6C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' On a row whose state is Unchanged, this write moves the state to Modified. The
                ' previous value stays reachable through DataRowVersion.Original until
                ' AcceptChanges runs.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In this class the Uriage6 family has only the B, C and X members. Code that walks the
        ''' suffixes in a loop must not expect an Uriage6A accessor here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriage6X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Uriage6X() As Decimal
            Get
                Try 
                    ' Same conversion path as the other Decimal getters. Because NDec receives
                    ' exactly what the indexer returns, the row's current DataRowVersion decides
                    ' which stored value is converted.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Uriage6X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' If the column is read-only or computed from an expression, the indexer throws on
                ' this assignment instead of storing the value.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Uriage6XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of the ShohizeiGokei pairs, which follow the same shared-cell pattern. Writing 250
        ''' as an Integer through this Object setter leaves the conversion to the column's type to
        ''' the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiA() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiAColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiAColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiA() As Decimal
            Get
                Try 
                    ' With the cell just written as 250 through NShohizeiGokeiA, this getter
                    ' passes the converted stored value to NDec, so both accessors report on the
                    ' one cell.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiAColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Here the message literal is split between "D" and "BNull". Concatenation
                    ' restores "DBNull", so the text the caller sees is unaffected by where the
                    ' split falls.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'ShohizeiGokeiA' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiAColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for the ShohizeiGokeiB cell. Comparing its result against DBNull.Value is
        ''' the way to detect an empty cell without going through NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiB() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiBColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiB() As Decimal
            Get
                Try 
                    ' The Try covers both the indexer read and the NDec call, so a cast failure
                    ' from either becomes the StrongTypingException below.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiBColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'ShohizeiGokeiB' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiBColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for ShohizeiGokeiC, with the same non-user-code attributes as the other N
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiC() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiC() As Decimal
            Get
                Try 
                    ' Each call performs a fresh lookup by column name. Code reading this in a
                    ' tight loop pays for that lookup every time.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'ShohizeiGokeiC' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiCColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShohizeiGokeiX closes the ShohizeiGokei group of four pairs, suffixes A, B, C and X.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGokeiX() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiXColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGokeiX() As Decimal
            Get
                Try 
                    ' Returns whatever NDec makes of the X cell. No rounding or scaling happens in
                    ' this accessor itself.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiXColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'ShohizeiGokeiX' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' The Decimal setter and NShohizeiGokeiX write the same cell, so the last write
                ' through either one wins.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.ShohizeiGokeiXColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Shohizei1 pairs begin here and repeat the four-suffix layout of ShohizeiGokei. Each
        ''' pair again shares one cell between an Object view and a Decimal view.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1A() As Decimal
            Get
                Try 
                    ' Reads the Shohizei1A cell and converts it through NDec. A DBNull stored
                    ' through NShohizei1A reaches NDec as is, and this getter adds no handling of
                    ' its own for that case.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' This literal is split between "DBNu" and "ll". Joined, it gives the same
                    ' DBNull wording as the other messages.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei1A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Shohizei1B. Assigning DBNull.Value here is the only way in this class to
        ''' empty the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei1B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Shohizei1C. The value returned is the row's default version, which is the
        ''' proposed value while an edit is open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei1C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Shohizei1X, the last member of the Shohizei1 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1X() As Decimal
            Get
                Try 
                    ' Shares the getter pattern of every Decimal property in the class: a single
                    ' indexer read, NDec, and the cast-failure rewrap.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei1X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei1XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shohizei2 repeats the A, B, C, X layout. Adding a column to this group means adding both
        ''' the N property and the Decimal property against the same column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2A() As Decimal
            Get
                Try 
                    ' Converts the Shohizei2A cell through NDec. The error text in the catch names
                    ' Shohizei2A, so a copied accessor needs its message string changed along with
                    ' its column.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei2A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei2B. It returns an Object, so callers that cast it themselves
        ''' must allow for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei2B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei2C, paired with the Decimal property just below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei2C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei2X, closing the Shohizei2 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei2X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Writing here raises the same column-change events as the Object setter, since
                ' both go through the DataRow indexer.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei2XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shohizei3 again repeats the four-suffix pattern over shared cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3A() As Decimal
            Get
                Try 
                    ' Decimal read of Shohizei3A through NDec. A deleted row makes the indexer
                    ' throw before NDec is called, and that exception is not caught here.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei3A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei3B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei3B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei3C.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei3C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei3X, the last member of the Shohizei3 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3X() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is tied to the Shohizei3X column name, so the exception text
                    ' identifies which cell failed to convert.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei3X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei3XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Shohizei4 family in this class has only the A, B and C members. Loops over suffixes
        ''' must stop at C for this group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4A() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4A() As Decimal
            Get
                Try 
                    ' Decimal read of Shohizei4A. It behaves like every other typed getter here:
                    ' one indexer read, then NDec, then the rewrap on a cast failure.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei4A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei4B. It sees a value written through the Shohizei4B setter
        ''' immediately, since both use one cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4B() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei4B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for Shohizei4C, the last Object accessor of the row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4C() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of Shohizei4C, the last Decimal accessor in the row class.
        ''' </summary>
        Public Property Shohizei4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput3After201910' にある列 'Shohizei4C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Last setter of the row class. Like the others it boxes the Decimal into the cell
                ' and leaves type conversion, events and row-state changes to the DataRow indexer.
                Me(Me.tableC_ZaiShZeigakuOutput3After201910.Shohizei4CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
