' Exposes one row of a typed DataSet table as pairs of properties over the same cells. For each
' column, an N-prefixed Object property reads and writes the raw cell value, including
' DBNull.Value. A Decimal property of the same name without the prefix reads the cell through
' NullReplace.NDec and writes a Decimal back. Every accessor reaches its cell through the row's
' table field, looking the column up by the ColumnName of that table's column object on each call.
' The Decimal getters turn an InvalidCastException into a StrongTypingException that names the
' table and column; the Object getters never convert, and either property of a pair sees a write
' made through the other.
Imports System
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits DataRow
        
        ''' <summary>
        ''' Reads its cell by column name and hands the raw object to NullReplace.NDec, and whatever
        ''' NDec returns is the property value. Only an InvalidCastException raised inside the Try
        ''' is rewrapped, so any other exception from the lookup or from NDec reaches the caller
        ''' unchanged.
        ''' </summary>
        Public Property ZenJisseki8() As Decimal
            Get
                Try 
                    ' The name comes from the table's column object on each call rather than from
                    ' a literal, so the lookup keeps matching the column if its ColumnName is
                    ' changed on the table.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki8Column.ColumnName))
                Catch e As InvalidCastException
                    ' The Japanese message names the table and the column and says the cell holds
                    ' DBNull. The caught exception is passed on as InnerException, so the original
                    ' cast failure stays available for diagnosis.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer raises the table's column-change events.
                ' On an Unchanged row outside BeginEdit, it moves RowState to Modified. Because
                ' the parameter is Decimal, this setter can never put DBNull.Value into the cell.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes a debugger with Just My Code enabled step over this
        ''' accessor instead of into it. The same attribute pair sits on each N-prefixed property
        ''' below, but not on the Decimal properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki9Column.ColumnName)
            End Get
            Set
                ' Accepts any object, including DBNull.Value to empty the cell. The DataRow
                ' indexer converts the value to the column's DataType and throws ArgumentException
                ' when it cannot, for example when a string such as "abc" goes into a numeric
                ' column.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares its cell with NZenJisseki9. After ZenJisseki9 = 250D, NZenJisseki9 returns the
        ''' object now stored in that cell. After NZenJisseki9 = DBNull.Value, this getter hands
        ''' DBNull.Value to NullReplace.NDec, and NDec's result or cast failure decides what the
        ''' caller gets.
        ''' </summary>
        Public Property ZenJisseki9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki9Column.ColumnName))
                Catch e As InvalidCastException
                    ' StrongTypingException is the exception type typed DataSet rows use for
                    ' failed strongly typed reads, so one Catch clause covers every Decimal
                    ' property of this row.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki10() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki10Column.ColumnName)
            End Get
            Set
                ' Of the two properties for this column, only this setter can clear the cell, by
                ' assigning DBNull.Value.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each read repeats the name lookup in the table's column collection and the NDec
        ''' conversion. Code that uses the value several times for one row can keep it in a local
        ''' instead of reading the property again.
        ''' </summary>
        Public Property ZenJisseki10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Between BeginEdit and EndEdit, the value goes to the row's Proposed version,
                ' which is what all these getters read until the edit ends. CancelEdit discards
                ' every write made through these setters since BeginEdit.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki10Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki11() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki11() As Decimal
            Get
                Try 
                    ' On a Deleted row, the indexer throws DeletedRowInaccessibleException. That
                    ' is not an InvalidCastException, so the Catch below lets it through
                    ' unwrapped.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing to a Deleted row fails the same way, with
                ' DeletedRowInaccessibleException from the indexer.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki11Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki12() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RejectChanges on the row restores this cell to its value as of the last AcceptChanges,
        ''' undoing writes made through either property of the pair.
        ''' </summary>
        Public Property ZenJisseki12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki12Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki12Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki13() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal conversion happens on every read and is not cached on the row. A change made
        ''' through NZenJisseki13 is therefore seen on the very next read of this property.
        ''' </summary>
        Public Property ZenJisseki13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler on the table can replace the proposed value, so the
                ' cell may end up holding something other than the Decimal assigned here.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki13Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki14() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki14Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki14() As Decimal
            Get
                Try 
                    ' Both the cell lookup and NDec run inside the Try. A cast failure in either
                    ' one therefore surfaces as StrongTypingException naming ZenJisseki14.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki14Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki14Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki15() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Decimal getter in this row follows the same three steps: look up the cell by name,
        ''' convert with NullReplace.NDec, and rewrap a cast failure. A change to how empty cells
        ''' are handled has to be made in each of them.
        ''' </summary>
        Public Property ZenJisseki15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki15Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The assignment counts as a change for DataSet.HasChanges and GetChanges until
                ' AcceptChanges is called on the row, table or DataSet.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki15Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki16() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki16Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki16Column.ColumnName))
                Catch e As InvalidCastException
                    ' Wrapping keeps the column name in the message, which a bare
                    ' InvalidCastException from the conversion would not carry.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki16Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki17() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki17Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki17Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property in a loop over Rows checks each row separately. One row with an
        ''' unconvertible cell raises the exception for that row only, and it stops the loop unless
        ''' the caller catches it.
        ''' </summary>
        Public Property ZenJisseki17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki17Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki17Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki18() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki18Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki18Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The DataRow and its table are not synchronized for writes, so these setters must
                ' not run on the same DataSet from several threads at once.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki18Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki19() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki19Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki19Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' After this write, AcceptChanges makes the new value the Original version, and
                ' RejectChanges before that call puts back the previous one.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki19Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki20() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki20Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki20Column.ColumnName))
                Catch e As InvalidCastException
                    ' The message text differs from the others only in the column name, so the
                    ' column named in a logged error identifies which property failed.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki20Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJisseki21() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki21Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJisseki21() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki21Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenJisseki21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenJisseki21Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property does not change RowState. Only the setter, or writes through
        ''' NZenZenJisseki1, marks the row as changed.
        ''' </summary>
        Public Property ZenZenJisseki1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki1Column.ColumnName))
                Catch e As InvalidCastException
                    ' The two literals are joined into one message of the same form as the other
                    ' columns' messages; the break affects only the source layout.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki1' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki1Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki2' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' A Decimal written here can still be refused by the table if the column's
                ' DataType cannot hold it, so the assignment may throw ArgumentException.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When a caller needs both the emptiness test and the number, check NZenZenJisseki3 first
        ''' and read this property second. The reverse order reports a failed conversion only as an
        ''' exception.
        ''' </summary>
        Public Property ZenZenJisseki3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki3' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki3Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki4' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Assigning the same Decimal the cell already holds still goes through the indexer
                ' and its column-change events.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki4Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki5() As Decimal
            Get
                Try 
                    ' The lookup happens before NDec runs. A failure of the lookup itself, such as
                    ' on a Deleted row, escapes the Catch because it is not an
                    ' InvalidCastException.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki5' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki5Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki6() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki6' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki6Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki7() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenZenJisseki7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki7' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki7Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki8() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last Decimal accessor in the row. Like the others, it turns only an
        ''' InvalidCastException into StrongTypingException.
        ''' </summary>
        Public Property ZenZenJisseki8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ZenZenJisseki8' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki8Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenZenJisseki9() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki9Column.ColumnName)
            End Get
            Set
                ' Accepts DBNull.Value or any value the column's DataType can hold. The DataRow
                ' indexer throws ArgumentException for anything else.
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ZenZenJisseki9Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
