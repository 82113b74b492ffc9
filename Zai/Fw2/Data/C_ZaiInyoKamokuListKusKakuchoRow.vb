' Defines the typed row for the table above. Each of the forty columns gets an N-prefixed Object
' property, a typed property, and an Is...Null and Set...Null pair, and all of them address the
' column by the name taken from the table's cached DataColumn. Typed getters convert through NInt,
' NDec or NStr from the imported NullReplace module, and they rewrap only InvalidCastException as
' StrongTypingException. Setters store straight through the DataRow indexer. The row keeps a
' reference to its typed table from construction, so if the table's column fields are Nothing,
' every accessor here fails.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Class CZaiInyoKamokuListKusKakuchoData

    Partial Public Class C_ZaiInyoKamokuListKusKakuchoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The table reference is cached once, at construction. Every accessor reads the column
        ''' name through it, so the table's column fields must be set before any row value is read.
        ''' </summary>
        Private tableC_ZaiInyoKamokuListKusKakucho As C_ZaiInyoKamokuListKusKakuchoDataTable

        ''' <summary>
        ''' Friend keeps this constructor out of reach outside the assembly. Rows come from the
        ''' table's NewRow, which passes its own DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to the builder's table, so Me.Table is already
            ' set when the next statement casts it.
            MyBase.New(rb)
            ' The constructor is Friend and used by NewRowFromBuilder, so Me.Table is the typed
            ' table and the cast holds.
            Me.tableC_ZaiInyoKamokuListKusKakucho = CType(Me.Table, C_ZaiInyoKamokuListKusKakuchoDataTable)
        End Sub

        ''' <summary>
        ''' NKamokuCode and KamokuCode address the same Integer column, ordinal 0 when the table was
        ''' built by InitClass. Only the N form can read or write DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuCode() As Object
            Get
                ' N-prefixed accessors pass the stored object through unchanged, DBNull.Value
                ' included, so callers can tell an unset column from 0 or an empty string.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts DBNull.Value or any value the column can convert to Integer. The DataRow
                ' rejects anything else with an exception.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 0, Integer. Leading zeros are not kept: 0123 is stored and read back as 123.
        ''' </summary>
        Public Property KamokuCode() As Integer
            Get
                ' Every typed getter follows this pattern. Conversion goes through a NullReplace
                ' helper, and only an InvalidCastException is rewrapped.
                Try
                    ' The indexer returns a boxed Integer or DBNull.Value. What NInt makes of
                    ' DBNull is decided in NullReplace, and the Catch below applies only if NInt
                    ' throws InvalidCastException.
                    Return NInt(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names the table and column and speaks of DBNull whatever failed
                    ' the cast. The original exception is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KamokuCode' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' An Integer has no Nothing, so this setter never stores DBNull; SetKamokuCodeNull
                ' does that.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 1: a String or DBNull.Value, passed out with nothing converted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKamokuHyojiName() As Object
            Get
                ' Every accessor in this class finds its column by name on each call, reading
                ' ColumnName from the table's cached DataColumn at that moment, so a column
                ' renamed at runtime is still found.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' DBNull.Value here clears the column, the same as SetKamokuHyojiNameNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 1, String. NStr decides what an unset value becomes; use IsKamokuHyojiNameNull
        ''' when the difference matters.
        ''' </summary>
        Public Property KamokuHyojiName() As String
            Get
                ' Any exception other than InvalidCastException, whatever NStr raises, passes out
                ' unwrapped.
                Try
                    ' NStr receives either a String or DBNull.Value here, because a String column
                    ' stores nothing else.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message text spells out KamokuHyojiName as a literal, so renaming the
                    ' column in InitClass leaves this text unchanged unless it is edited too. The
                    ' two literals join into one string.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KamokuHyojiName' の値は D" & _
                            "BNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' On a row already in the table, this raises ColumnChanging, ColumnChanged,
                ' RowChanging and RowChanged, and moves an Unchanged row to Modified. On a
                ' detached row from NewC_ZaiInyoKamokuListKusKakuchoRow it only stores the value.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored String unchanged, leading zeros included, or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHojoCode() As Object
            Get
                ' The object returned is the stored value itself, not a copy formatted for
                ' display.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A number given here is converted by the column to its string form, so 7 is
                ' stored as 7, not as 007.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 2, String. A code such as 007 keeps its leading zeros, unlike KamokuCode.
        ''' </summary>
        Public Property HojoCode() As String
            Get
                ' A Nothing HojoCodeColumn fails inside this Try with NullReferenceException. The
                ' Catch does not handle that, so it is not rewrapped.
                Try
                    ' Converted by NStr; no trimming or padding is applied in this class.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only the InvalidCastException case reaches this Throw, and its text names
                    ' HojoCode.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'HojoCode' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text exactly as passed, with no trimming, so 007 and 7 are two
                ' different values.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 3: a String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHojoHyojiName() As Object
            Get
                ' Like every getter here, this throws on a row marked Deleted, because the row's
                ' current version no longer exists.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object the column can convert to String is accepted, so a number is stored
                ' as its text.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 3, String, read through NStr.
        ''' </summary>
        Public Property HojoHyojiName() As String
            Get
                ' Same pattern as the other String getters: NStr inside a Try that catches only
                ' InvalidCastException.
                Try
                    ' Between BeginEdit and EndEdit the indexer returns the proposed value, so
                    ' this getter sees an edit before it is committed.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names HojoHyojiName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'HojoHyojiName' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Writes the current value. RejectChanges on the row brings back the value held
                ' before the last AcceptChanges.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns a boxed Decimal or DBNull.Value. CDec on DBNull.Value throws
        ''' InvalidCastException, so test IsKimatsuZandakaNull before converting this form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKimatsuZandaka() As Object
            Get
                ' Reads the same stored object that the typed getter hands to NDec.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KimatsuZandakaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The column converts what it is given to Decimal, so the Integer 5 is stored as
                ' the Decimal 5. A value it cannot convert is rejected with an exception.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KimatsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 4, Decimal. The value is stored as given, with no rounding or scale limit.
        ''' </summary>
        Public Property KimatsuZandaka() As Decimal
            Get
                ' Only an InvalidCastException raised by NDec or the indexer is rewrapped.
                Try
                    ' NDec decides what an unset amount becomes. IsKimatsuZandakaNull tells an
                    ' unset amount from a stored 0.
                    Return NDec(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KimatsuZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KimatsuZandaka. A failure inside NDec other than
                    ' InvalidCastException passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KimatsuZandaka' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal has no Nothing; use SetKimatsuZandakaNull to store DBNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KimatsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 5: a boxed Decimal or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShiwakeGokei() As Object
            Get
                ' CDec on this result throws for DBNull.Value, as it does for NKimatsuZandaka.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiwakeGokeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here has the same effect as SetShiwakeGokeiNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiwakeGokeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 5, Decimal. Nothing in this class checks it against KimatsuZandaka.
        ''' </summary>
        Public Property ShiwakeGokei() As Decimal
            Get
                ' Same Try pattern as KimatsuZandaka.
                Try
                    ' Read through NDec, as for KimatsuZandaka.
                    Return NDec(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiwakeGokeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ShiwakeGokei.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ShiwakeGokei' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal keeps the scale it is given, so 100.00 is stored and read back as
                ' 100.00, not 100. Equality tests still treat the two as equal.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiwakeGokeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 6: a String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYochokinKinyuKikanName() As Object
            Get
                ' Returns the stored object as is.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKinyuKikanNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value of any type is converted to its string form by the column before it is
                ' stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKinyuKikanNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 6, String, read through NStr.
        ''' </summary>
        Public Property YochokinKinyuKikanName() As String
            Get
                ' A Nothing YochokinKinyuKikanNameColumn fails here with NullReferenceException,
                ' which is not rewrapped.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKinyuKikanNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YochokinKinyuKikanName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YochokinKinyuKikanName' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed. InitClass sets CaseSensitive True, so table Select
                ' and filter expressions treat values that differ only in case as different.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKinyuKikanNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYochokinShitenName() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinShitenNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' On an attached row, each assignment raises the row events, so setting several
                ' columns one by one raises them several times. Between BeginEdit and EndEdit the
                ' row events come once, at EndEdit.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinShitenNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 7, String. No link to column 6 is enforced; either can be set alone.
        ''' </summary>
        Public Property YochokinShitenName() As String
            Get
                ' Same NStr pattern as column 6.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YochokinShitenName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YochokinShitenName' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setting this column does not touch column 6, and no check ties the two together.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinShitenNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYochokinKind() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKindColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any value the column can turn into a String is accepted.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKindColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 8, String. No list of allowed values is checked here.
        ''' </summary>
        Public Property YochokinKind() As String
            Get
                ' Same NStr pattern as the other String columns.
                Try
                    ' The returned text is whatever was stored. Nothing here maps it to a fixed
                    ' set of kinds.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKindColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YochokinKind.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YochokinKind' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Any string is stored, including an empty one, which IsYochokinKindNull reports
                ' as not null.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKindColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the code as the stored String, or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYochokinKozaCode() As Object
            Get
                ' No padding or reformatting is applied on the way out.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKozaCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Given the Integer 12, the column stores the String 12. Pass a String to keep a
                ' leading zero, as in 0012.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKozaCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 9, String, so leading zeros in a code are kept as entered.
        ''' </summary>
        Public Property YochokinKozaCode() As String
            Get
                ' Same pattern: NStr inside a Try that catches only InvalidCastException.
                Try
                    ' Converted by NStr with no padding to a fixed length.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKozaCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YochokinKozaCode.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YochokinKozaCode' の値は " & _
                            "DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed, leading zeros and spaces included.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKozaCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYochokinTekiyo() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A DBNull.Value assigned here clears the column, the same as
                ' SetYochokinTekiyoNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 10, String, read through NStr.
        ''' </summary>
        Public Property YochokinTekiyo() As String
            Get
                ' Same NStr pattern.
                Try
                    ' IsYochokinTekiyoNull tells an unset value apart from whatever NStr returns
                    ' for it.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YochokinTekiyo.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YochokinTekiyo' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' On an attached row, this changes RowState from Unchanged to Modified.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUketoriTegataBankName() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataBankNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Numbers are stored as their string form.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataBankNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 11, String, read through NStr.
        ''' </summary>
        Public Property UketoriTegataBankName() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names UketoriTegataBankName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'UketoriTegataBankName' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setting column 11 leaves column 12 as it was.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataBankNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUketoriTegataShitenName() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataShitenNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here clears only column 12.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 12, String. It may be set without column 11.
        ''' </summary>
        Public Property UketoriTegataShitenName() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names UketoriTegataShitenName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'UketoriTegataShitenName' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUrikakekinAitesakiAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String by the column before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 13, String, with no length limit set on the column.
        ''' </summary>
        Public Property UrikakekinAitesakiAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    ' The text comes back as stored. Line breaks inside an address are kept.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names UrikakekinAitesakiAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'UrikakekinAitesakiAddress' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed, with no length check.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NUrikakekinTekiyo() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the same as SetUrikakekinTekiyoNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 14, String, read through NStr.
        ''' </summary>
        Public Property UrikakekinTekiyo() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names UrikakekinTekiyo.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'UrikakekinTekiyo' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' On an attached row, this raises ColumnChanging and ColumnChanged for this
                ' column, and then the row events.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaribaraikinAitesakiAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 15, String, with no length limit set on the column.
        ''' </summary>
        Public Property KaribaraikinAitesakiAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KaribaraikinAitesakiAddress. The literal is split in the
                    ' middle of the name and joins back into one string.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KaribaraikinAitesakiAddres" & _
                            "s' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaribaraikinKankei() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinKankeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any value the column can convert to String is accepted.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 16, String. No allowed values are checked here.
        ''' </summary>
        Public Property KaribaraikinKankei() As String
            Get
                ' Same NStr pattern.
                Try
                    ' The value comes back as stored, whatever it is. No allowed set is applied on
                    ' reading either.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KaribaraikinKankei.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KaribaraikinKankei' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores any string.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashitsukekinKankei() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinKankeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value clears column 17 only.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 17, String. Note the order: here the Kankei column precedes the Address column,
        ''' the reverse of columns 15 and 16.
        ''' </summary>
        Public Property KashitsukekinKankei() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KashitsukekinKankei.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KashitsukekinKankei' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setting this column leaves column 18 unchanged.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashitsukekinAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 18, String, read through NStr.
        ''' </summary>
        Public Property KashitsukekinAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KashitsukekinAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KashitsukekinAddress' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTanaoroshiTekiyo() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.TanaoroshiTekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the same as SetTanaoroshiTekiyoNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.TanaoroshiTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 19, String. It is the only Tanaoroshi column in the table.
        ''' </summary>
        Public Property TanaoroshiTekiyo() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.TanaoroshiTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names TanaoroshiTekiyo.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'TanaoroshiTekiyo' の値は " & _
                            "DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.TanaoroshiTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 20: a String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYukashokenKbn() As Object
            Get
                ' Use this form when DBNull must reach the caller rather than whatever NStr makes
                ' of it.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A number such as 1 is stored as the text 1.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 20, String. No allowed values are checked, so any text is stored.
        ''' </summary>
        Public Property YukashokenKbn() As String
            Get
                ' Same NStr pattern.
                Try
                    ' Read through NStr; compare against expected values only after
                    ' IsYukashokenKbnNull.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YukashokenKbn.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YukashokenKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed. Because the table is case-sensitive, values that
                ' differ only in case count as different in Select filters.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NYukashokenTekiyo() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenTekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 21, String, read through NStr.
        ''' </summary>
        Public Property YukashokenTekiyo() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names YukashokenTekiyo.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'YukashokenTekiyo' の値は " & _
                            "DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShiharaiTegataBankName() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataBankNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value clears column 22 only.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataBankNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 22, String, read through NStr.
        ''' </summary>
        Public Property ShiharaiTegataBankName() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataBankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ShiharaiTegataBankName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ShiharaiTegataBankName' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setting column 22 leaves column 23 unchanged.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataBankNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShiharaiTegataShitenName() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 23, String. It may be set without column 22.
        ''' </summary>
        Public Property ShiharaiTegataShitenName() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ShiharaiTegataShitenName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ShiharaiTegataShitenName' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaikakekinAitesakiAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the same as SetKaikakekinAitesakiAddressNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 24, String, with no length limit set on the column.
        ''' </summary>
        Public Property KaikakekinAitesakiAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KaikakekinAitesakiAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KaikakekinAitesakiAddress' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKaikakekinTekiyo() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 25, String, read through NStr.
        ''' </summary>
        Public Property KaikakekinTekiyo() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KaikakekinTekiyo.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KaikakekinTekiyo' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' On an attached row, this raises the column and row events once for this
                ' assignment.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariukekinAitesakiAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinAitesakiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value clears column 26 only.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 26, String, with no length limit set on the column.
        ''' </summary>
        Public Property KariukekinAitesakiAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinAitesakiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KariukekinAitesakiAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KariukekinAitesakiAddress' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinAitesakiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariukekinKankei() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinKankeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 27, String. No allowed values are checked here.
        ''' </summary>
        Public Property KariukekinKankei() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KariukekinKankei.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KariukekinKankei' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores any string.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariirekinKankei() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinKankeiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the same as SetKariirekinKankeiNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 28, String. Here too the Kankei column precedes the Address column.
        ''' </summary>
        Public Property KariirekinKankei() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinKankeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KariirekinKankei.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KariirekinKankei' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setting this column leaves column 29 unchanged.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinKankeiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariirekinAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 29, String, read through NStr.
        ''' </summary>
        Public Property KariirekinAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names KariirekinAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'KariirekinAddress' の値は D" & _
                            "BNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinBukkenAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value clears column 30 only.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 30, String. It opens the block of ChidaiYachin columns, 30 to 39.
        ''' </summary>
        Public Property ChidaiYachinBukkenAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinBukkenAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinBukkenAddress'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinKashinushiName() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 31, String, read through NStr.
        ''' </summary>
        Public Property ChidaiYachinKashinushiName() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinKashinushiName.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinKashinushiName'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed. No check ties it to column 32.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinKashinushiAddress() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the same as SetChidaiYachinKashinushiAddressNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 32, String, with no length limit set on the column.
        ''' </summary>
        Public Property ChidaiYachinKashinushiAddress() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinKashinushiAddress.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinKashinushiAddr" & _
                            "ess' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns a boxed Integer or DBNull.Value. CInt on DBNull.Value throws
        ''' InvalidCastException, so test IsChidaiYachinFromTaishoKikanYNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinFromTaishoKikanY() As Object
            Get
                ' Reads the same stored object that the typed getter hands to NInt.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The column converts the value to Integer, so the String 5 is stored as 5. A Long
                ' larger than Integer.MaxValue is rejected with an exception.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 33, Integer. There is no range check, and its era is held separately in column
        ''' 38.
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikanY() As Integer
            Get
                ' Only an InvalidCastException is rewrapped. Anything else that NInt throws passes
                ' through unchanged.
                Try
                    ' NInt decides what an unset year becomes. IsChidaiYachinFromTaishoKikanYNull
                    ' tells it apart from a stored 0.
                    Return NInt(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinFromTaishoKikanY.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinFromTaishoKika" & _
                            "nY' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Stores the Integer as given. Use SetChidaiYachinFromTaishoKikanYNull for an
                ' unset year.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 34: a boxed Integer or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinFromTaishoKikanM() As Object
            Get
                ' CInt on this result throws for DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The column converts the value to Integer. A value it cannot convert is rejected
                ' with an exception.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 34, Integer. A month of 0 or 13 is accepted, because nothing here limits it to 1
        ''' to 12.
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikanM() As Integer
            Get
                ' Same NInt pattern as column 33.
                Try
                    ' Read through NInt, as for the year.
                    Return NInt(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinFromTaishoKikanM.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinFromTaishoKika" & _
                            "nM' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Stores the Integer as given. SetChidaiYachinFromTaishoKikanMNull stores an unset
                ' month.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 35: a boxed Integer or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinToTaishoKikanY() As Object
            Get
                ' Test IsChidaiYachinToTaishoKikanYNull before converting this result with CInt.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The column converts the value to Integer before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 35, Integer, era in column 39. It is not compared with the From year, so a To
        ''' value before From is accepted.
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikanY() As Integer
            Get
                ' Only an InvalidCastException is rewrapped below.
                Try
                    ' Read through NInt; an unset year is told apart only with
                    ' IsChidaiYachinToTaishoKikanYNull.
                    Return NInt(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinToTaishoKikanY.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinToTaishoKikanY'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Stores the Integer as given, whatever the From year holds.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 36: a boxed Integer or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinToTaishoKikanM() As Object
            Get
                ' CInt on this result throws for DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The column converts the value to Integer. A value it cannot convert is rejected
                ' with an exception.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 36, Integer, with no 1 to 12 check.
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikanM() As Integer
            Get
                ' Same NInt pattern.
                Try
                    ' IsChidaiYachinToTaishoKikanMNull tells an unset month apart from a stored 0.
                    Return NInt(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinToTaishoKikanM.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinToTaishoKikanM'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Stores the value as given; use SetChidaiYachinToTaishoKikanMNull for an unset
                ' month.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 37.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinTekiyo() As Object
            Get
                ' Returns a String or DBNull.Value.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinTekiyoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 37, String. It sits between the month columns and the two Era columns.
        ''' </summary>
        Public Property ChidaiYachinTekiyo() As String
            Get
                ' Same NStr pattern.
                Try
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinTekiyo.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinTekiyo' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinTekiyoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 38: a String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinFromTaishoKikanEra() As Object
            Get
                ' The era comes back as stored text. Combining it with the Integer year is left to
                ' the caller.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A value is converted to String before it is stored.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 38, String. It holds the era for the year in column 33 but is stored apart from
        ''' it.
        ''' </summary>
        Public Property ChidaiYachinFromTaishoKikanEra() As String
            Get
                Try
                    ' Read through NStr. No check ties it to ChidaiYachinFromTaishoKikanY being
                    ' set.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinFromTaishoKikanEra.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinFromTaishoKika" & _
                            "nEra' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed. It does not touch the year or month columns.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of column 39: a String or DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChidaiYachinToTaishoKikanEra() As Object
            Get
                ' Returns the stored object as is.
                Return Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the same as SetChidaiYachinToTaishoKikanEraNull.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 39, the last column, String. It holds the era for the year in column 35.
        ''' </summary>
        Public Property ChidaiYachinToTaishoKikanEra() As String
            Get
                Try
                    ' Read through NStr, as for the From era.
                    Return NStr(Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ChidaiYachinToTaishoKikanEra.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiInyoKamokuListKusKakucho' にある列 'ChidaiYachinToTaishoKikanEra" & _
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the text as passed. It does not touch the To year or month columns.
                Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Goes through DataRow.IsNull by column name, which reads the current value. On a row
        ''' marked Deleted it throws instead of answering.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuCodeNull() As Boolean
            ' True only when the stored value is DBNull. A stored 0 returns False.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Writes DBNull through the same indexer as the setters, so the same row events and
        ''' RowState change follow on an attached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuCodeNull()
            ' Convert.DBNull is the same object as DBNull.Value.
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsNull looks the column up by name on each call, as the other accessors do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKamokuHyojiNameNull() As Boolean
            ' Test this before the typed getter when an unset name must be told apart from an
            ' empty one.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuHyojiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 1. The other way to do this is to assign DBNull.Value to NKamokuHyojiName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KamokuHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull returns True, so a code stored as an empty string reads as set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHojoCodeNull() As Boolean
            ' An empty string and DBNull are different states here; only DBNull returns True.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' After this, NHojoCode returns DBNull.Value and IsHojoCodeNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value. Between BeginEdit and EndEdit that is the proposed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHojoHyojiNameNull() As Boolean
            ' Pairs with SetHojoHyojiNameNull below.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoHyojiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 3 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.HojoHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before converting NKimatsuZandaka with CDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKimatsuZandakaNull() As Boolean
            ' A stored 0 returns False here.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KimatsuZandakaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' After this, NKimatsuZandaka returns DBNull.Value. What the typed getter returns then is
        ''' up to NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKimatsuZandakaNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KimatsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShiwakeGokeiNull() As Boolean
            ' Only DBNull counts as null; a zero total does not.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiwakeGokeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 5 only. KimatsuZandaka keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShiwakeGokeiNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiwakeGokeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYochokinKinyuKikanNameNull() As Boolean
            ' Pairs with SetYochokinKinyuKikanNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKinyuKikanNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 6 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYochokinKinyuKikanNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKinyuKikanNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYochokinShitenNameNull() As Boolean
            ' Pairs with SetYochokinShitenNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinShitenNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 7 only. Column 6 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYochokinShitenNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull returns True. An empty kind string does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYochokinKindNull() As Boolean
            ' Pairs with SetYochokinKindNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKindColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 8 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYochokinKindNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKindColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYochokinKozaCodeNull() As Boolean
            ' Pairs with SetYochokinKozaCodeNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKozaCodeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 9 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYochokinKozaCodeNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinKozaCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYochokinTekiyoNull() As Boolean
            ' Pairs with SetYochokinTekiyoNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinTekiyoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 10 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYochokinTekiyoNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YochokinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUketoriTegataBankNameNull() As Boolean
            ' Pairs with SetUketoriTegataBankNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataBankNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 11 only. Column 12 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUketoriTegataBankNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUketoriTegataShitenNameNull() As Boolean
            ' Pairs with SetUketoriTegataShitenNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataShitenNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 12 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUketoriTegataShitenNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UketoriTegataShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 13.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUrikakekinAitesakiAddressNull() As Boolean
            ' Pairs with SetUrikakekinAitesakiAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 13 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUrikakekinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUrikakekinTekiyoNull() As Boolean
            ' Pairs with SetUrikakekinTekiyoNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinTekiyoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 14 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUrikakekinTekiyoNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.UrikakekinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 15.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaribaraikinAitesakiAddressNull() As Boolean
            ' Pairs with SetKaribaraikinAitesakiAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 15 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaribaraikinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaribaraikinKankeiNull() As Boolean
            ' Pairs with SetKaribaraikinKankeiNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinKankeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 16 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaribaraikinKankeiNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaribaraikinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 17.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashitsukekinKankeiNull() As Boolean
            ' Pairs with SetKashitsukekinKankeiNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinKankeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 17 only. Column 18 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashitsukekinKankeiNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 18.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKashitsukekinAddressNull() As Boolean
            ' Pairs with SetKashitsukekinAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 18 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKashitsukekinAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KashitsukekinAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsTanaoroshiTekiyoNull() As Boolean
            ' Pairs with SetTanaoroshiTekiyoNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.TanaoroshiTekiyoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 19 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetTanaoroshiTekiyoNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.TanaoroshiTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before comparing YukashokenKbn with expected values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYukashokenKbnNull() As Boolean
            ' Pairs with SetYukashokenKbnNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 20 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYukashokenKbnNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 21.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsYukashokenTekiyoNull() As Boolean
            ' Pairs with SetYukashokenTekiyoNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenTekiyoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 21 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetYukashokenTekiyoNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.YukashokenTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShiharaiTegataBankNameNull() As Boolean
            ' Pairs with SetShiharaiTegataBankNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataBankNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 22 only. Column 23 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShiharaiTegataBankNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataBankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsShiharaiTegataShitenNameNull() As Boolean
            ' Pairs with SetShiharaiTegataShitenNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 23 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetShiharaiTegataShitenNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ShiharaiTegataShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 24.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaikakekinAitesakiAddressNull() As Boolean
            ' Pairs with SetKaikakekinAitesakiAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 24 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaikakekinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKaikakekinTekiyoNull() As Boolean
            ' Pairs with SetKaikakekinTekiyoNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinTekiyoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 25 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKaikakekinTekiyoNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KaikakekinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 26.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariukekinAitesakiAddressNull() As Boolean
            ' Pairs with SetKariukekinAitesakiAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinAitesakiAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 26 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariukekinAitesakiAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinAitesakiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariukekinKankeiNull() As Boolean
            ' Pairs with SetKariukekinKankeiNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinKankeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 27 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariukekinKankeiNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariukekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 28.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariirekinKankeiNull() As Boolean
            ' Pairs with SetKariirekinKankeiNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinKankeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 28 only. Column 29 keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariirekinKankeiNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinKankeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsKariirekinAddressNull() As Boolean
            ' Pairs with SetKariirekinAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 29 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetKariirekinAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.KariirekinAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinBukkenAddressNull() As Boolean
            ' Pairs with SetChidaiYachinBukkenAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 30 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinBukkenAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinBukkenAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 31.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinKashinushiNameNull() As Boolean
            ' Pairs with SetChidaiYachinKashinushiNameNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 31 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinKashinushiNameNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 32.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinKashinushiAddressNull() As Boolean
            ' Pairs with SetChidaiYachinKashinushiAddressNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 32 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinKashinushiAddressNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinKashinushiAddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before converting NChidaiYachinFromTaishoKikanY with CInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinFromTaishoKikanYNull() As Boolean
            ' A stored 0 returns False; only DBNull counts as null.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the From year only. Its month and era columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinFromTaishoKikanYNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored month of 0 returns False. Only DBNull counts as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinFromTaishoKikanMNull() As Boolean
            ' Pairs with SetChidaiYachinFromTaishoKikanMNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the From month only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinFromTaishoKikanMNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before converting NChidaiYachinToTaishoKikanY with CInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinToTaishoKikanYNull() As Boolean
            ' Pairs with SetChidaiYachinToTaishoKikanYNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the To year only. Its month and era columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinToTaishoKikanYNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanYColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before converting NChidaiYachinToTaishoKikanM with CInt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinToTaishoKikanMNull() As Boolean
            ' A stored 0 returns False here.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the To month only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinToTaishoKikanMNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanMColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 37.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinTekiyoNull() As Boolean
            ' Pairs with SetChidaiYachinTekiyoNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinTekiyoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears column 37 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinTekiyoNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinTekiyoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull returns True, so an empty era string reads as set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinFromTaishoKikanEraNull() As Boolean
            ' Pairs with SetChidaiYachinFromTaishoKikanEraNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the From era only. The From year keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinFromTaishoKikanEraNull()
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinFromTaishoKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the current value of column 39.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChidaiYachinToTaishoKikanEraNull() As Boolean
            ' Pairs with SetChidaiYachinToTaishoKikanEraNull.
            Return Me.IsNull(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the To era only. The To year keeps its value. On a detached row, no table events
        ''' are raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChidaiYachinToTaishoKikanEraNull()
            ' Any of these Set...Null calls on an attached row raises the table's RowChanging and
            ' RowChanged events.
            Me(Me.tableC_ZaiInyoKamokuListKusKakucho.ChidaiYachinToTaishoKikanEraColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
