' Exposes each column of a C_ZaiChoboInfo row through paired properties: an N-prefixed Object
' property that reads and writes the raw cell, DBNull included, and a typed property that passes
' the same cell through NStr, NInt or NBool, or CType for the date. The typed getters rewrap any
' InvalidCastException as a StrongTypingException. Both halves of a pair fetch the column object
' from the row's table field and index the row by that column's name, so they address the same
' cell. No state lives outside the row, every setter writes its cell directly, and no call order
' is required.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Partial Public Class CZaiChoboInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiChoboInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed String accessor for DeleteKbnName; it follows the same read-through-NStr and
        ''' rewrap pattern as the typed properties further down, and in this file it is reached only
        ''' through this typed form.
        ''' </summary>
        Public Property DeleteKbnName() As String
            Get
                ' The Try covers only the conversion. An InvalidCastException raised while NStr
                ' handles the raw cell is caught below, so callers see one exception type for a
                ' bad read.
                Try 
                    ' The column is located by name on every read. Renaming the column in the
                    ' table definition without keeping DeleteKbnNameColumn in step makes this
                    ' lookup fail at run time rather than at compile time.
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.DeleteKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message text says the value of column 'DeleteKbnName' in table
                    ' 'C_ZaiChoboInfo' is DBNull, whatever cast actually failed.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'DeleteKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter does no conversion of its own. The String is handed to the DataRow
                ' indexer, which applies the column's own type and constraints and raises its own
                ' exceptions if they are not met.
                Me(Me.tableC_ZaiChoboInfo.DeleteKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The debugger steps over this property because of DebuggerNonUserCodeAttribute, while the
        ''' typed accessors carry no such attribute and can be stepped into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                ' Returns the cell exactly as stored, so an unset value comes back as DBNull.Value
                ' rather than through NStr. Callers that must tell "no value" from an empty result
                ' read this property instead of KessanKbn.
                Return Me(Me.tableC_ZaiChoboInfo.KessanKbnColumn.ColumnName)
            End Get
            Set
                ' Because the parameter is Object, this is the route for writing DBNull.Value into
                ' KessanKbn. The typed String setter below only accepts a String.
                Me(Me.tableC_ZaiChoboInfo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the same KessanKbn cell as NKessanKbn but returns it as a String through NStr, so
        ''' the two views of one cell can differ in form for an unset value.
        ''' </summary>
        Public Property KessanKbn() As String
            Get
                Try 
                    ' NStr receives the Object straight from the indexer, DBNull included. What
                    ' comes back for an unset cell is decided inside NStr.
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing here and then reading NKessanKbn returns the value the DataRow stored
                ' after its own conversion to the column type.
                Me(Me.tableC_ZaiChoboInfo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for the KessanKbnName cell. It sits alongside KessanKbnName exactly as
        ''' NKessanKbn sits alongside KessanKbn, and it returns DBNull.Value unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.KessanKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.KessanKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String view of KessanKbnName. Setting KessanKbn does not touch this column; each
        ''' setter writes only its own cell, so keeping a code and its name consistent is up to the
        ''' caller.
        ''' </summary>
        Public Property KessanKbnName() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.KessanKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'KessanKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.KessanKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for NaibuTorihikiKbn. It is the only way in this file to read the flag
        ''' without NBool deciding how an unset cell is reported.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of NaibuTorihikiKbn, built on NBool rather than NStr or NInt. This is the
        ''' only Boolean-typed property here.
        ''' </summary>
        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try 
                    ' NBool receives the raw Object. A stored value that NBool cannot turn into a
                    ' Boolean and that surfaces as InvalidCastException is rewrapped on the next
                    ' line.
                    Return NBool(Me(Me.tableC_ZaiChoboInfo.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same rewrap as the String and Integer accessors. The column name in the
                    ' message is the only thing that changes from property to property.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'NaibuTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' A Boolean is boxed and passed to the DataRow indexer, which stores it according
                ' to the column's declared type.
                Me(Me.tableC_ZaiChoboInfo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for InputSortNumber. When the cell is unset it returns DBNull.Value, while
        ''' InputSortNumber returns whatever NInt makes of that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.InputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of InputSortNumber. Because an Integer cannot carry DBNull, code that sorts
        ''' on this value sees NInt's result for unset rows, not a distinct missing marker.
        ''' </summary>
        Public Property InputSortNumber() As Integer
            Get
                Try 
                    ' The Integer properties below share this exact shape: NInt over the raw cell,
                    ' with InvalidCastException rewrapped as StrongTypingException.
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.InputSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'InputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning through the typed setter always stores a concrete Integer. Clearing
                ' the cell back to DBNull needs NInputSortNumber.
                Me(Me.tableC_ZaiChoboInfo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for DenpyoNumber. Writing DBNull.Value through it empties the cell, which
        ''' the typed Integer setter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of DenpyoNumber, read through NInt like the other Integer columns in this
        ''' row.
        ''' </summary>
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of Tsukisu through NInt. Writing it changes only the Tsukisu cell; no other
        ''' column in this row is recalculated from it.
        ''' </summary>
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.TsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'Tsukisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoYear() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.DenpyoYearColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoYearColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of DenpyoYear. Year, month and day are three independent columns; setting
        ''' DenpyoYear to, say, 3 leaves DenpyoMonth, DenpyoDay and DenpyoDate exactly as they were.
        ''' </summary>
        Public Property DenpyoYear() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.DenpyoYearColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'DenpyoYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoYearColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoMonth() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.DenpyoMonthColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of DenpyoMonth through NInt. Nothing here checks the range, so any Integer
        ''' the column accepts is stored, 13 included.
        ''' </summary>
        Public Property DenpyoMonth() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.DenpyoMonthColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'DenpyoMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoMonthColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDay() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.DenpyoDayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoDayColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of DenpyoDay through NInt. As with the month, no range or calendar check
        ''' happens in this property.
        ''' </summary>
        Public Property DenpyoDay() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.DenpyoDayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'DenpyoDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoDayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date view of DenpyoDate. Unlike every other typed getter here, it does not use a
        ''' NullReplace helper and casts the raw cell directly.
        ''' </summary>
        Public Property DenpyoDate() As Date
            Get
                Try 
                    ' CType of DBNull.Value to Date throws InvalidCastException, so an unset
                    ' DenpyoDate always ends in the StrongTypingException below. Callers that may
                    ' meet such rows should test NDenpyoDate against DBNull.Value first.
                    Return CType(Me(Me.tableC_ZaiChoboInfo.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' For this column the DBNull wording of the message matches the usual cause,
                    ' since the direct cast has no replacement step for an unset cell.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Date as given. The separate DenpyoYear, DenpyoMonth and DenpyoDay
                ' cells are not derived from it and are not updated.
                Me(Me.tableC_ZaiChoboInfo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of ChoboKamokuNaibuID through NInt. It is paired with NChoboKamokuNaibuID
        ''' in the same way as the other columns.
        ''' </summary>
        Public Property ChoboKamokuNaibuID() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of ChoboHojoNaibuID through NInt, with the same rewrap of
        ''' InvalidCastException.
        ''' </summary>
        Public Property ChoboHojoNaibuID() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.ChoboHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of ChoboBumonNaibuID through NInt. Its setter, like the others, writes only
        ''' this one cell.
        ''' </summary>
        Public Property ChoboBumonNaibuID() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.ChoboBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChoboKamokuCode is typed as Integer and read with NInt, while ChoboHojoCode and
        ''' ChoboBumonCode below are String and read with NStr. Changing one of these types means
        ''' changing both the property type and the helper used.
        ''' </summary>
        Public Property ChoboKamokuCode() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.ChoboKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ChoboHojoCode through NStr. Because it is a String, a code such as "007"
        ''' is returned with its leading zeros as stored.
        ''' </summary>
        Public Property ChoboHojoCode() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ChoboBumonCode through NStr, matching the String handling of
        ''' ChoboHojoCode.
        ''' </summary>
        Public Property ChoboBumonCode() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ChoboInputKbn through NStr. The companion name column is reached through
        ''' NChoboInputKbnName.
        ''' </summary>
        Public Property ChoboInputKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChoboZeiritsuKbn is handled as a String, whereas ChoboKazeiKbn just below is an Integer.
        ''' A caller comparing the two needs to convert one of them explicitly.
        ''' </summary>
        Public Property ChoboZeiritsuKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of ChoboKazeiKbn, read through NInt and rewrapped on InvalidCastException
        ''' like the other Integer columns.
        ''' </summary>
        Public Property ChoboKazeiKbn() As Integer
            Get
                Try 
                    Return NInt(Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ChoboSeikyuKbn through NStr, following the same pattern as the other Kbn
        ''' string columns.
        ''' </summary>
        Public Property ChoboSeikyuKbn() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ChoboKamokuName. Changing ChoboKamokuCode or ChoboKamokuNaibuID does not
        ''' refresh this text; each setter writes only its own cell.
        ''' </summary>
        Public Property ChoboKamokuName() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ChoboHojoName through NStr. It is independent of ChoboHojoCode in the
        ''' same way the kamoku name is independent of its code.
        ''' </summary>
        Public Property ChoboHojoName() As String
            Get
                Try 
                    Return NStr(Me(Me.tableC_ZaiChoboInfo.ChoboHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for ChoboInputKbnName, returning DBNull.Value unchanged when the cell is
        ''' unset, like the other N-prefixed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboInputKbnName() As Object
            Get
                ' The caller gets an Object and must test it for DBNull.Value before converting
                ' it, since no NStr step is applied on this path.
                Return Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnNameColumn.ColumnName)
            End Get
            Set
                ' Accepts any Object, DBNull.Value included, and leaves type conversion and
                ' constraint checks to the DataRow indexer.
                Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
