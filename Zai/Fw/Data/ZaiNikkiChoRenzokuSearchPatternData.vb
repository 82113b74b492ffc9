' Wraps one row of the M_ZaiNikkiChoRenzokuSearchPattern table in a typed DataSet, so callers read
' and write its columns through named properties instead of string indexers. Each data column
' shown has a pair of properties. The N-prefixed Object property passes the raw stored value,
' DBNull included. The typed property converts that value on read, through NullReplace or a direct
' cast, and wraps an InvalidCastException as StrongTypingException. Every accessor takes the
' column object from the row's table field and then indexes the row by that column's name, so both
' members of a pair share one stored value. Writes go straight to the DataRow indexer, which
' applies the column's type, constraints and row-state tracking, and two null helpers cover
' SearchPatternName and SearchKbn.
Partial Public Class ZaiNikkiChoRenzokuSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiNikkiChoRenzokuSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The N accessors carry DebuggerNonUserCode, so the debugger steps over them. The typed
        ''' properties below lack it and are stepped into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDisdlayKamokuNaibuID() As Object
            Get
                ' The N accessors return the raw column value, DBNull included. They are the only
                ' way here to tell a missing value apart from whatever the typed property turns it
                ' into.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DisdlayKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                ' The value is not checked here; the column's DataType decides. DataRow throws
                ' ArgumentException when the value cannot be stored in that column. Writing
                ' DBNull.Value clears the column. Any write raises the table's column change
                ' events and moves an Unchanged row to Modified.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DisdlayKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the typed view of the same column as NDisdlayKamokuNaibuID. Both read and write
        ''' one stored value, so a write through either is seen by the other.
        ''' </summary>
        Public Property DisdlayKamokuNaibuID() As Integer
            Get
                ' The getter reads the row's default version, which is the proposed value while an
                ' edit opened by BeginEdit is pending and the current value otherwise. On a
                ' deleted row, DataRow throws DeletedRowInaccessibleException here; that is not an
                ' InvalidCastException, so it escapes unwrapped.
                Try 
                    ' Conversion is left to NullReplace.NInt. The catch only turns an
                    ' InvalidCastException from that call into StrongTypingException; any other
                    ' exception passes through unwrapped.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DisdlayKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The new exception keeps the caught InvalidCastException as its
                    ' InnerException, so the conversion that failed inside NInt stays visible when
                    ' this is logged or rethrown.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'DisdlayKamokuNaibuID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' A typed setter can only store an Integer, never DBNull. To clear the column,
                ' assign DBNull.Value through NDisdlayKamokuNaibuID.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.DisdlayKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each accessor asks the column object for its ColumnName and then indexes the row by that
        ''' string. A renamed column is therefore still found, as long as the table field points at
        ''' the same column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReceiptDataImportKbn() As Object
            Get
                ' The raw value comes back boxed. Test it with IsDBNull, or compare it with
                ' DBNull.Value, before unboxing it or handing it to code that expects a real
                ' value.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ReceiptDataImportKbnColumn.ColumnName)
            End Get
            Set
                ' If the row is inside BeginEdit, a write here is held as a proposed value until
                ' EndEdit. CancelEdit discards it, and the getters already return it in the
                ' meantime.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ReceiptDataImportKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the typed String view of ReceiptDataImportKbn. The getter and setter use the
        ''' same column name as NReceiptDataImportKbn, so a value set here can be read back through
        ''' the raw accessor.
        ''' </summary>
        Public Property ReceiptDataImportKbn() As String
            Get
                Try 
                    ' Conversion is left to NullReplace.NStr. Only an InvalidCastException from it
                    ' is wrapped as StrongTypingException.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ReceiptDataImportKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' This branch runs only for an InvalidCastException raised during the read or
                    ' inside NStr. Errors of other types, such as an access to a deleted row, pass
                    ' through as they are.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ReceiptDataImportKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' Passing Nothing here goes straight to the row indexer; the column's own handling
                ' decides what is stored.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ReceiptDataImportKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Use the raw BankDataImportKbn accessor to clear that column, since the String setter
        ''' hands whatever string it receives to the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankDataImportKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BankDataImportKbnColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here to a column whose AllowDBNull is False raises
                ' NoNullAllowedException from DataRow, and the old value stays in place.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BankDataImportKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String result is whatever NStr makes of the stored value. Nothing in this getter
        ''' trims, pads or checks it against a set of allowed codes.
        ''' </summary>
        Public Property BankDataImportKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BankDataImportKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'BankDataImportKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Each write raises the table's ColumnChanging event before the value is stored
                ' and ColumnChanged after it. An exception thrown by a ColumnChanging handler
                ' stops the write.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.BankDataImportKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NColorInputKbn starts the colour-related columns. Each of them follows the same
        ''' raw/typed pairing and is stored independently of the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorInputKbnColumn.ColumnName)
            End Get
            Set
                ' The value is boxed as Object on the way in. The column's DataType, not this
                ' property, decides what can be stored.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, on an Unchanged row holding "0", setting ColorInputKbn = "1" makes RowState
        ''' Modified. Reading the column with DataRowVersion.Original still gives "0" until
        ''' AcceptChanges runs.
        ''' </summary>
        Public Property ColorInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorInputKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Calling RejectChanges on the row after such a write restores the Original value,
                ' and both ColorInputKbn and NColorInputKbn then read that value again.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorZeiritsuKbn() As Object
            Get
                ' This returns the stored object itself. Unlike the setter below, reading it does
                ' not change RowState or raise any event.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the String view of ColorZeiritsuKbn, converted through NStr on every read.
        ''' Nothing is cached, so each call reflects the row as it is at that moment.
        ''' </summary>
        Public Property ColorZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorZeiritsuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' If the column is ReadOnly, DataRow rejects this write with ReadOnlyException
                ' whatever value is passed.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorKazeiKbnFrom() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnFromColumn.ColumnName)
            End Get
            Set
                ' Writing From does not touch To. A caller that moves the range can set both
                ' inside one BeginEdit/EndEdit, so that RowChanged fires once for the pair rather
                ' than once per column.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ColorKazeiKbnFrom and ColorKazeiKbnTo are stored as two independent columns. Nothing in
        ''' this class keeps From at or below To, so callers that treat them as a range must order
        ''' them themselves.
        ''' </summary>
        Public Property ColorKazeiKbnFrom() As Integer
            Get
                Try 
                    ' For example, with From = 3 and To = 1 stored as written, a caller testing
                    ' From <= x And x <= To matches no x at all. Swap the two values first if a
                    ' range is meant.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorKazeiKbnFrom' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorKazeiKbnTo() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the upper end paired with ColorKazeiKbnFrom. It is read and written separately,
        ''' so the pair can be seen half-updated between the two setter calls.
        ''' </summary>
        Public Property ColorKazeiKbnTo() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorKazeiKbnTo' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorKazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorSeikyuKbn() As Object
            Get
                ' This is the raw value of ColorSeikyuKbn with no NullReplace conversion. That
                ' makes it the form to use when copying the cell into another DataRow, DBNull
                ' included.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColorSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorSeikyuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' When the row belongs to a DataSet with EnforceConstraints set to True, this
                ' write is checked against any unique or foreign-key constraint that includes this
                ' column, and a violation throws.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorBackColorRed() As Object
            Get
                ' This returns the raw Red cell. With all three raw colour accessors read into
                ' Objects, a caller can check each one for DBNull before building a colour.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorRedColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Red, Green and Blue are three separate integer columns with no range check here. Each is
        ''' written alone, so a colour can be read in a mixed state while only some of the three
        ''' setters have run.
        ''' </summary>
        Public Property ColorBackColorRed() As Integer
            Get
                Try 
                    ' For example, a Red value of 300 is stored and read back untouched. If a
                    ' caller then calls Color.FromArgb(300, 0, 0), that call throws
                    ' ArgumentException, because it accepts only 0 to 255 for each component.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorRedColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorBackColorRed' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' Outside an edit, each of the three component writes raises its own RowChanged.
                ' Inside BeginEdit/EndEdit, listeners see the finished colour as one row change.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorBackColorGreen() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorGreenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColorBackColorGreen() As Integer
            Get
                Try 
                    ' Green is read through the same NInt path as Red and Blue, so all three
                    ' components report a missing value the same way.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorGreenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorBackColorGreen' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorBackColorBlue() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorBlueColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColorBackColorBlue() As Integer
            Get
                Try 
                    ' Blue completes the first colour triple. No member here combines the three
                    ' columns into a single colour value; callers assemble it themselves.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorBlueColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ColorBackColorBlue' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ColorBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeigenZeiColorDisplayKbn() As Object
            Get
                ' The raw accessor returns the flag cell unconverted, so the value that NBool
                ' would see can be inspected here first.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiColorDisplayKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiColorDisplayKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The result comes from NullReplace.NBool. As with the other typed getters, only an
        ''' InvalidCastException from that call is wrapped.
        ''' </summary>
        Public Property KeigenZeiColorDisplayKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiColorDisplayKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KeigenZeiColorDisplayKbn' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Boolean is boxed and converted by the column to its own DataType. A column
                ' that cannot hold it raises ArgumentException from DataRow.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiColorDisplayKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeigenZeiBackColorRed() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorRedColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a second colour triple, separate from ColorBackColorRed/Green/Blue. Setting one
        ''' triple does not change the other.
        ''' </summary>
        Public Property KeigenZeiBackColorRed() As Integer
            Get
                Try 
                    ' For example, setting KeigenZeiBackColorRed = 200 leaves ColorBackColorRed at
                    ' its earlier value, say 10. Each triple is read and written only through its
                    ' own three columns.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorRedColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KeigenZeiBackColorRed' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeigenZeiBackColorGreen() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorGreenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeigenZeiBackColorGreen() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorGreenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KeigenZeiBackColorGreen' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Like the other Integer setters here, this one accepts any Integer value. Range
                ' checking is left to the caller.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeigenZeiBackColorBlue() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorBlueColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeigenZeiBackColorBlue() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorBlueColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'KeigenZeiBackColorBlue' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.KeigenZeiBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.RowVersionColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here leaves the row with no version. After that, the
                ' typed RowVersion getter throws until a new array is written.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The returned array is the one held by the row, not a copy, since CType on a Byte() is a
        ''' reference conversion. Changing its elements bypasses the setter and raises no column
        ''' change events.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' Unlike the typed getters that go through NullReplace, this one casts the
                    ' stored value directly. A DBNull RowVersion therefore throws
                    ' StrongTypingException. Read NRowVersion and compare it with DBNull.Value
                    ' first when the row may not have a version yet.
                    Return CType(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'RowVersion' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                ' This is the raw LastUpdateUserID cell, the DBNull-aware counterpart to the
                ' NStr-converted LastUpdateUserID below.
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' LastUpdateUserID is converted through NStr like the other String columns.
                    ' LastUpdateTime below does not use NullReplace, so the two behave differently
                    ' when unset.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'LastUpdateUserID' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' The user ID is stored exactly as passed. Nothing here also touches
                ' LastUpdateTime, so a caller that stamps one must set the other itself.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                ' Write DBNull.Value here to unset the time, since a Date value cannot represent
                ' DBNull.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' CDate on DBNull raises InvalidCastException, so an unset LastUpdateTime
                    ' surfaces as StrongTypingException rather than as a default date. Check
                    ' NLastUpdateTime against DBNull.Value before reading this property.
                    Return CDate(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'LastUpdateTime' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored as given. For a DateTime column, the handling of
                ' its Kind follows the column's DateTimeMode setting.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiName() As String
            Get
                Try 
                    ' TokureiName is read through NStr, so its result follows the same null
                    ' handling as the other String columns in this row.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'TokureiName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' If MaxLength is set on a String column, DataRow rejects a longer value with
                ' ArgumentException. This setter adds no length check of its own.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NImportShiwake() As Object
            Get
                Return Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ImportShiwakeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ImportShiwakeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImportShiwake is read through NInt like the other Integer columns. Only an
        ''' InvalidCastException is wrapped.
        ''' </summary>
        Public Property ImportShiwake() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ImportShiwakeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiNikkiChoRenzokuSearchPattern' にある列 'ImportShiwake' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Writing ImportShiwake changes only this column. No other property here derives
                ' its value from it.
                Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.ImportShiwakeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests for DBNull only. A SearchPatternName holding an empty string returns False
        ''' here, so callers that treat both cases as empty must test for the empty string as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSearchPatternNameNull() As Boolean
            ' Only SearchPatternName and SearchKbn have an IsNull test in this class. For any
            ' other column, compare its N property with DBNull.Value. DataRow.IsNull throws
            ' ArgumentException if the table has no column of this name.
            Return Me.IsNull(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchPatternNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' If the column's AllowDBNull is False, this write throws NoNullAllowedException and the
        ''' old name stays. A ReadOnly column throws ReadOnlyException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSearchPatternNameNull()
            ' Afterwards IsSearchPatternNameNull returns True. This counts as a change, so the row
            ' moves to Modified like any other write.
            Me(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchPatternNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, after SearchKbn has been set to DBNull.Value through the row indexer, this
        ''' returns True. After any non-null write, including an empty string, it returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSearchKbnNull() As Boolean
            ' SearchKbn has this test but no matching SetSearchKbnNull. Clearing it needs a direct
            ' write of DBNull.Value to its column.
            Return Me.IsNull(Me.tableM_ZaiNikkiChoRenzokuSearchPattern.SearchKbnColumn.ColumnName)
        End Function
        
    End Class
    
End Class
