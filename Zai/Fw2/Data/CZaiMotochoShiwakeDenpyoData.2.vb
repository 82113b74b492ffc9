' Adds a DataRow subclass to a partial DataSet class that reads and writes the cells of the
' C_ZaiMotochoShiwakeDenpyo table. Most columns are exposed through two properties that share one
' cell. The N-prefixed property returns and stores the raw Object, including DBNull.Value. The
' plain-named property converts the cell through a NullReplace helper (NDec, NStr or NInt) and
' turns an InvalidCastException into a StrongTypingException. Every access goes through the row's
' tableC_ZaiMotochoShiwakeDenpyo field and a column's ColumnName, so the only state involved is
' the row's own cells.
Partial Public Class CZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Raw accessor for MotoKariShohizeiKingakuColumn: it hands back and accepts the cell
        ''' exactly as the DataRow holds it, so DBNull.Value can be read or written here, which the
        ''' Decimal property below cannot carry. The DebuggerNonUserCode attribute makes the
        ''' debugger step over these raw accessors, while the typed ones carry no such attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKariShohizeiKingaku() As Object
            Get
                ' Passing ColumnName makes the DataRow look the column up by name in its table on
                ' every get and set, so renaming the column in the table changes what this line
                ' resolves to.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                ' Any object is accepted here; the DataRow, not this property, checks the value
                ' against the column's data type, so a value that cannot be stored fails at
                ' assignment time, not on a later read.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell as NMotoKariShohizeiKingaku; both touch one storage slot, so
        ''' a write through either is seen by the other at once.
        ''' </summary>
        Public Property MotoKariShohizeiKingaku() As Decimal
            Get
                ' The Try covers only the conversion path; an error raised by the row itself, such
                ' as reading a deleted row, is not an InvalidCastException and passes through
                ' unwrapped.
                Try 
                    ' The raw cell is handed to NullReplace.NDec and its result is returned as is;
                    ' how DBNull is treated is decided inside that helper, and this getter only
                    ' reacts to an InvalidCastException it lets through.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The caught exception is kept as the inner exception, so the real cause of
                    ' the cast failure stays visible even though the message text always reports
                    ' the column value as DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotoKariShohizeiKingaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and written straight into the cell with no rounding or
                ' range check in this property; setting 1234.5 stores 1234.5, subject only to the
                ' column's own type conversion.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for MotoKashiShohizeiKingakuColumn, built the same way as
        ''' NMotoKariShohizeiKingaku above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKashiShohizeiKingaku() As Object
            Get
                ' Returning the stored object lets a caller test it with Convert.IsDBNull before
                ' touching MotoKashiShohizeiKingaku, which keeps the caller off the exception path
                ' of the typed getter.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is how this cell is cleared, since the typed setter
                ' only accepts a Decimal.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the cell behind NMotoKashiShohizeiKingaku.
        ''' </summary>
        Public Property MotoKashiShohizeiKingaku() As Decimal
            Get
                Try 
                    ' Same conversion as MotoKariShohizeiKingaku: the name lookup, then NDec, with
                    ' only an InvalidCastException being rewrapped.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is two string literals joined with an ampersand, which the
                    ' compiler folds into one constant; the split falls inside the text, so moving
                    ' it must not add or drop any characters.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotoKashiShohizeiKingaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes the boxed Decimal into the same cell the raw accessor reads.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KessanTsukiKbnColumn; the only way in this class to see whether that
        ''' cell holds DBNull rather than a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanTsukiKbn() As Object
            Get
                ' Returns whatever object the cell holds, without passing it through NStr.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName)
            End Get
            Set
                ' Stores the given object as is; the column's type decides whether it is accepted.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the KessanTsukiKbn cell, converted through NullReplace.NStr.
        ''' </summary>
        Public Property KessanTsukiKbn() As String
            Get
                Try 
                    ' NStr receives the raw cell, and its return value is passed back unchanged;
                    ' any trimming or substitution is done by that helper, not here.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only an InvalidCastException is turned into a StrongTypingException; the
                    ' table and column names in the message let the failing cell be found without
                    ' a stack trace.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KessanTsukiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' The string goes into the cell unchanged; no length or format check happens in
                ' this property.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JiKamokuHojoCodeColumn, paired with the String property
        ''' JiKamokuHojoCode below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuHojoCode() As Object
            Get
                ' Reading through this property skips NStr, so the caller sees DBNull.Value itself
                ' when the cell is empty.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Writing DBNull.Value here clears the code cell, which the String setter is not
                ' built to do.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''自科目補助コード
        '''</summary>
        Public Property JiKamokuHojoCode() As String
            Get
                Try 
                    ' Converts the raw JiKamokuHojoCode cell through NStr; the typed getter and
                    ' NJiKamokuHojoCode read the same slot.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure, keeping it as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuHojoCode' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' The value is stored directly in the cell that NJiKamokuHojoCode exposes.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for AiteKamokuHojoCodeColumn, built like NJiKamokuHojoCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuHojoCode() As Object
            Get
                ' Returns the untouched cell object.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object; DBNull.Value is accepted here.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''相手科目補助コード
        '''</summary>
        Public Property AiteKamokuHojoCode() As String
            Get
                Try 
                    ' String conversion of the AiteKamokuHojoCode cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps only InvalidCastException, with the original kept as the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuHojoCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Writes the string into the shared cell with no validation here.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KariKamokuHojoCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuHojoCode() As Object
            Get
                ' Returns the cell as stored, DBNull included.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Stores any object; the DataRow enforces the column type.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuHojoCode() As String
            Get
                Try 
                    ' KariKamokuHojoCode is read as a string through NStr, unlike KariKamokuCode,
                    ' which is read through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping pattern; the message names KariKamokuHojoCode.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariKamokuHojoCode' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Direct write into the cell.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KashiKamokuHojoCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuHojoCode() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Accepts DBNull.Value to clear the cell.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuHojoCode() As String
            Get
                Try 
                    ' String conversion of the KashiKamokuHojoCode cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps a failed conversion as a StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiKamokuHojoCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Stores the string as given.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for ZeikomiKingakuColumn; use it to tell an empty cell apart from whatever
        ''' NDec returns for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingaku() As Object
            Get
                ' Returns the boxed value or DBNull.Value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingaku() As Decimal
            Get
                Try 
                    ' Decimal conversion of the ZeikomiKingaku cell through NDec, as for the other
                    ' amount cells in this row.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Wraps only the cast failure; other exceptions escape unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'ZeikomiKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' Boxes and stores the Decimal with no rounding here.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for FusenTitleColumn, one of the four Fusen cells, each with its own pair
        ''' of properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                ' Returns the stored object as is.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName)
            End Get
            Set
                ' Stores the object; DBNull.Value clears the title.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''付箋タイトル
        '''</summary>
        Public Property FusenTitle() As String
            Get
                Try 
                    ' String conversion of the FusenTitle cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The trailing concatenation adds no text, so the message is the first literal
                    ' alone.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'FusenTitle' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Writes the title string directly.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for FusenTextColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''付箋テキスト
        '''</summary>
        Public Property FusenText() As String
            Get
                Try 
                    ' String conversion of the FusenText cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping, naming FusenText in the message.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'FusenText' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Direct write of the text.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for FusenColorKbnColumn; FusenColorKbnName lives in a separate cell, so
        ''' setting one does not update the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                ' Returns the stored object.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                ' Stores the object as is.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''付箋色区分
        '''</summary>
        Public Property FusenColorKbn() As String
            Get
                Try 
                    ' String conversion of the FusenColorKbn cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'FusenColorKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Writes only the FusenColorKbn cell; FusenColorKbnName is not touched.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for FusenColorKbnNameColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbnName() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''付箋色区分名称
        '''</summary>
        Public Property FusenColorKbnName() As String
            Get
                Try 
                    ' String conversion of the FusenColorKbnName cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping pattern.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'FusenColorKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Direct write; keeping it consistent with FusenColorKbn is left to the caller.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KariKamokuCodeColumn, whose typed view is an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                ' Returns the boxed value or DBNull.Value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    ' Integer conversion of the KariKamokuCode cell through NullReplace.NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' An InvalidCastException from the conversion becomes a StrongTypingException
                    ' naming KariKamokuCode.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariKamokuCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' The Integer is boxed and written as is; setting 101 stores 101 in the cell.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KariHojoCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    ' Read as a string through NStr, even though the matching KariKamokuCode is
                    ' read through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariHojoCode' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Direct write of the code string.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KashiKamokuCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                ' Returns the boxed value or DBNull.Value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    ' Integer conversion of the KashiKamokuCode cell through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping pattern.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiKamokuCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Boxes and stores the Integer.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KashiHojoCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    ' String conversion of the KashiHojoCode cell through NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiHojoCode' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Direct write.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KariSeikyuKbnCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                ' Returns the stored object.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    ' Integer conversion of the KariSeikyuKbnCode cell through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping pattern.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariSeikyuKbnCode' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Boxes and stores the Integer without a range check.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for KashiSeikyuKbnCodeColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    ' Integer conversion of the KashiSeikyuKbnCode cell through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiSeikyuKbnCode' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Boxes and stores the Integer.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for ZandakaColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka() As Object
            Get
                ' Returns the boxed value or DBNull.Value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''残高
        '''</summary>
        Public Property Zandaka() As Decimal
            Get
                Try 
                    ' Decimal conversion of the Zandaka cell through NDec.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The whole message fits in one literal here, so there is no concatenation to
                    ' keep intact.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'Zandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal exactly as passed, with no rounding here.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for SyubetsuColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSyubetsu() As Object
            Get
                ' Untouched cell value.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''種別
        '''</summary>
        Public Property Syubetsu() As Integer
            Get
                Try 
                    ' Integer conversion of the Syubetsu cell through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'Syubetsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Boxes and stores the Integer.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for TsukisuuColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisuu() As Object
            Get
                ' Returns the stored object.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TsukisuuColumn.ColumnName)
            End Get
            Set
                ' Stores the given object.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TsukisuuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''月数
        '''</summary>
        Public Property Tsukisuu() As Integer
            Get
                Try 
                    ' Integer conversion of the Tsukisuu cell through NInt.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TsukisuuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping pattern.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'Tsukisuu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Boxes and stores the Integer; a value such as 12 is written unchanged, with no
                ' range check here.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.TsukisuuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object accessor for MotoYYColumn; reading and writing go straight to the cell by
        ''' column name, and DBNull.Value passes through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoYY() As Object
            Get
                ' Returns the cell as stored.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName)
            End Get
            Set
                ' Stores the given object; the DataRow checks it against the column type.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
