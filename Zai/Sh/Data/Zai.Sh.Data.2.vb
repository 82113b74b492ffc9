' Extends a typed DataSet row with accessors for cells of the C_ZaiShZeigakuOutput2After201910
' table, each reached through the DataRow string indexer using the column name taken from the
' row's table field. Value columns come in pairs: an Object property prefixed N that hands the
' stored cell over untouched, DBNull included, and a Decimal or String property that passes the
' same cell through NullReplace.NDec or NullReplace.NStr. A cast failure in those typed getters
' becomes a StrongTypingException naming the column. The Is...Null and Set...Null methods test and
' clear single cells for a further set of columns, so callers can check for DBNull before a typed
' read or empty a cell before a row is saved or printed.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput2After201910Data
    Inherits DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput2After201910Row
        Inherits DataRow
        
        ''' <summary>
        ''' Raw accessor for the MinashiKingaku3D cell, typed Object so it can carry DBNull, which
        ''' the Decimal twin below cannot hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3D() As Object
            Get
                ' Returns the cell as stored, so a caller gets DBNull.Value rather than an
                ' exception when the cell is empty and must test for it before casting.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3DColumn.ColumnName)
            End Get
            Set
                ' Writing DBNull.Value here is the way to empty this cell; any other value is
                ' handed to the DataRow indexer, which converts it to the column's data type or
                ' throws if it cannot.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NMinashiKingaku3D; both properties index by the same
        ''' column name, so a write through either is seen by the other.
        ''' </summary>
        Public Property MinashiKingaku3D() As Decimal
            Get
                Try 
                    ' The conversion is left entirely to NullReplace.NDec, so what an empty cell
                    ' yields here depends on that helper rather than on this property.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3DColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only an InvalidCastException is rewrapped, with the original kept as the
                    ' inner exception; any other exception from the indexer or NDec propagates
                    ' unchanged. The two string pieces are joined with & into one message that
                    ' names the table and the column.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku3D' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal as is, with no rounding or range check in this row class, so
                ' any scale rule has to be applied by the caller first.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for MinashiKingaku3E, following the same Object/DBNull pattern as
        ''' NMinashiKingaku3D.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3E() As Object
            Get
                ' Empty cells come back as DBNull.Value, not Nothing or zero.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3EColumn.ColumnName)
            End Get
            Set
                ' Assign DBNull.Value to clear the cell; the Decimal setter of the twin property
                ' has no way to do so.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the MinashiKingaku3E cell, sharing storage with NMinashiKingaku3E.
        ''' </summary>
        Public Property MinashiKingaku3E() As Decimal
            Get
                Try 
                    ' The empty-cell result is whatever NullReplace.NDec returns for DBNull.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3EColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only a cast failure is rewrapped here, and the message names column
                    ' MinashiKingaku3E so the failing cell can be found in a log.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku3E' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' A plain Decimal write; the column name is looked up again on each assignment.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object accessor for MinashiKingaku3F, the third of the D/E/F amount set kept side by
        ''' side.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMinashiKingaku3F() As Object
            Get
                ' Passes DBNull through so callers can tell an empty cell from a stored zero.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3FColumn.ColumnName)
            End Get
            Set
                ' Any value is accepted at compile time; the DataRow indexer does the type
                ' conversion at run time.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of MinashiKingaku3F; reads and writes the same cell as NMinashiKingaku3F.
        ''' </summary>
        Public Property MinashiKingaku3F() As Decimal
            Get
                Try 
                    ' Conversion is delegated to NullReplace.NDec exactly as for the D and E
                    ' amounts.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3FColumn.ColumnName))
                Catch e As InvalidCastException
                    ' A non-numeric value that NDec cannot cast surfaces as a
                    ' StrongTypingException for column MinashiKingaku3F.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'MinashiKingaku3F' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Writes the Decimal through the indexer; clearing the cell goes through
                ' NMinashiKingaku3F instead.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.MinashiKingaku3FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for the JigyoKbn2F cell, a string column; the Object type lets DBNull
        ''' through where the String twin would convert it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn2F() As Object
            Get
                ' Returns DBNull.Value for an empty cell, which differs from an empty string, so
                ' comparisons with "" need the String twin.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn2FColumn.ColumnName)
            End Get
            Set
                ' Assign DBNull.Value here to mark the category as unset.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn2FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the JigyoKbn2F cell, converted through NullReplace.NStr rather than NDec
        ''' because the column holds text.
        ''' </summary>
        Public Property JigyoKbn2F() As String
            Get
                Try 
                    ' The value for an empty cell is decided by NullReplace.NStr, not by this
                    ' property.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn2FColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The message literal is split mid-word across two pieces; they are
                    ' concatenated, so the thrown text is one unbroken sentence naming JigyoKbn2F.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoKbn2F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Stores the string as given; no trimming or length check is done in this row
                ' class.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn2FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKbn3F, the same shape as NJigyoKbn2F for the next category column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKbn3F() As Object
            Get
                ' Hands back DBNull.Value unchanged when the cell is empty.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn3FColumn.ColumnName)
            End Get
            Set
                ' Accepts DBNull.Value to clear the cell.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn3FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of JigyoKbn3F, sharing storage with NJigyoKbn3F.
        ''' </summary>
        Public Property JigyoKbn3F() As String
            Get
                Try 
                    ' Text conversion through NullReplace.NStr, matching JigyoKbn2F.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn3FColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught; the inner exception keeps the original
                    ' cast detail.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'JigyoKbn3F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Writes the string straight into the cell.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoKbn3FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for the SelectCalcKbnF text cell; use it when a caller needs to tell an
        ''' unset cell apart from a converted value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectCalcKbnF() As Object
            Get
                ' DBNull is returned as is rather than converted.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectCalcKbnFColumn.ColumnName)
            End Get
            Set
                ' Writing DBNull.Value empties the cell; other values are converted by the DataRow
                ' indexer to the column type.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectCalcKbnFColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of SelectCalcKbnF, read through NullReplace.NStr.
        ''' </summary>
        Public Property SelectCalcKbnF() As String
            Get
                Try 
                    ' The empty-cell result is whatever NStr gives for DBNull.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectCalcKbnFColumn.ColumnName))
                Catch e As InvalidCastException
                    ' A cast failure becomes a StrongTypingException whose message names
                    ' SelectCalcKbnF.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'SelectCalcKbnF' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Stores the string with no check against any set of allowed codes.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectCalcKbnFColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for SelectZeigakuX, first of the X/D/E/F amount columns that follow the
        ''' same pair pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectZeigakuX() As Object
            Get
                ' Returns the stored cell, DBNull included.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuXColumn.ColumnName)
            End Get
            Set
                ' Use this setter with DBNull.Value to clear the amount.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuXColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of SelectZeigakuX, read through NullReplace.NDec.
        ''' </summary>
        Public Property SelectZeigakuX() As Decimal
            Get
                Try 
                    ' A cell holding text that is not numeric is where a cast failure can arise.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuXColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception of the
                    ' StrongTypingException.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'SelectZeigakuX' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Plain Decimal write into the SelectZeigakuX cell.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuXColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for SelectZeigakuD, Object-typed so DBNull can be read and written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectZeigakuD() As Object
            Get
                ' Passes an empty cell through as DBNull.Value.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuDColumn.ColumnName)
            End Get
            Set
                ' The indexer converts any value written here to the column's type at run time.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of SelectZeigakuD; shares its cell with NSelectZeigakuD.
        ''' </summary>
        Public Property SelectZeigakuD() As Decimal
            Get
                Try 
                    ' Conversion is delegated to NullReplace.NDec.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Rewraps only cast failures, naming SelectZeigakuD in the message.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'SelectZeigakuD' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal unchanged.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for SelectZeigakuE in the same amount set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectZeigakuE() As Object
            Get
                ' DBNull comes back untouched.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuEColumn.ColumnName)
            End Get
            Set
                ' Assign DBNull.Value to empty the cell.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuEColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of SelectZeigakuE through NullReplace.NDec.
        ''' </summary>
        Public Property SelectZeigakuE() As Decimal
            Get
                Try 
                    ' Reads the cell by column name on every call; nothing is cached between
                    ' reads.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuEColumn.ColumnName))
                Catch e As InvalidCastException
                    ' A cast failure is reported against SelectZeigakuE.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'SelectZeigakuE' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Writes the amount directly into the cell.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuEColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for SelectZeigakuF, the last of the X/D/E/F amounts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectZeigakuF() As Object
            Get
                ' Returns DBNull.Value for an empty cell.
                Return Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuFColumn.ColumnName)
            End Get
            Set
                ' Accepts DBNull.Value to clear the amount.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuFColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of SelectZeigakuF, sharing storage with NSelectZeigakuF.
        ''' </summary>
        Public Property SelectZeigakuF() As Decimal
            Get
                Try 
                    ' NullReplace.NDec decides what an empty cell reads as.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuFColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is turned into a StrongTypingException here.
                    Throw New StrongTypingException("テーブル 'C_ZaiShZeigakuOutput2After201910' にある列 'SelectZeigakuF' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal as passed.
                Me(Me.tableC_ZaiShZeigakuOutput2After201910.SelectZeigakuFColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnNull() As Boolean
            ' DataRow.IsNull is true only for DBNull, so a stored empty string or zero in KazeiKbn
            ' counts as not null.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnNull()
            ' System.Convert.DBNull is the same object as DBNull.Value, so this leaves the cell in
            ' the state the Is...Null check reports as true.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiKbnNameNull() As Boolean
            ' Looks up KazeiKbnName by name and reports whether the cell holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnNameColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKazeiKbnNameNull()
            ' Clears only KazeiKbnName; KazeiKbn is left as it was, so the code and its name can
            ' disagree after a partial clear.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.KazeiKbnNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanEraNull() As Boolean
            ' The start of the period is stored as four separate cells (era, year, month, day),
            ' each tested on its own by its own check.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanEraColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanEraNull()
            ' Clears only the era cell; nothing here clears the year, month and day cells with it.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanEraColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanYYNull() As Boolean
            ' Tests the year cell of the period start independently of the era.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanYYColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanYYNull()
            ' Sets the start year cell to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanYYColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanMMNull() As Boolean
            ' True when the start month cell holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanMMColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanMMNull()
            ' Sets the start month cell to DBNull without touching the other date parts.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanMMColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromKazeiKikanDDNull() As Boolean
            ' A start day cell can be null while the era, year and month are set, so callers must
            ' check each part before composing a date.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanDDColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromKazeiKikanDDNull()
            ' Clears the start day cell.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.FromKazeiKikanDDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanEraNull() As Boolean
            ' The end of the period uses the same four-cell layout as the start, with its own
            ' independent null checks.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanEraColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanEraNull()
            ' Clears the end era cell only.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanEraColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanYYNull() As Boolean
            ' True when the end year cell holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanYYColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanYYNull()
            ' Sets the end year cell to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanYYColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanMMNull() As Boolean
            ' Tests the end month cell on its own.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanMMColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanMMNull()
            ' Clears the end month cell.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanMMColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToKazeiKikanDDNull() As Boolean
            ' True when the end day cell holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanDDColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToKazeiKikanDDNull()
            ' Clears the end day cell; nothing keeps start and end parts in step.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.ToKazeiKikanDDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName1Null() As Boolean
            ' JigyoName1 to JigyoName6 are six separate cells, each with its own test and clear.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName1Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName1Null()
            ' Clears JigyoName1 only; the other five are untouched.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName2Null() As Boolean
            ' True when JigyoName2 holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName2Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName2Null()
            ' Sets JigyoName2 to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName3Null() As Boolean
            ' True when JigyoName3 holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName3Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName3Null()
            ' Sets JigyoName3 to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName4Null() As Boolean
            ' True when JigyoName4 holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName4Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName4Null()
            ' Sets JigyoName4 to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName5Null() As Boolean
            ' True when JigyoName5 holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName5Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName5Null()
            ' Sets JigyoName5 to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyoName6Null() As Boolean
            ' True when JigyoName6 holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName6Column.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyoName6Null()
            ' Sets JigyoName6 to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.JigyoName6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageGokeiXNull() As Boolean
            ' UriageGokeiX, D, E and F follow the same X/D/E/F suffix set as the SelectZeigaku
            ' amounts, each tested separately.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiXColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageGokeiXNull()
            ' Clearing the total leaves any per-line amounts unchanged; no total is recalculated
            ' here.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiXColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageGokeiDNull() As Boolean
            ' True when UriageGokeiD holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiDColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageGokeiDNull()
            ' Sets UriageGokeiD to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageGokeiENull() As Boolean
            ' True when UriageGokeiE holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiEColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageGokeiENull()
            ' Sets UriageGokeiE to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiEColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageGokeiFNull() As Boolean
            ' True when UriageGokeiF holds DBNull.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiFColumn.ColumnName)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUriageGokeiFNull()
            ' Sets UriageGokeiF to DBNull.
            Me(Me.tableC_ZaiShZeigakuOutput2After201910.UriageGokeiFColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriage1XNull() As Boolean
            ' Reports whether the Uriage1X cell holds DBNull, using the same by-name lookup as
            ' every check above.
            Return Me.IsNull(Me.tableC_ZaiShZeigakuOutput2After201910.Uriage1XColumn.ColumnName)
        End Function
        
    End Class
    
End Class
