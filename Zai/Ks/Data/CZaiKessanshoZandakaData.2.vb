' Gives each column of one row of the C_ZaiKessanshoZandaka table two accessors: an N-prefixed
' Object property that reads and writes the raw cell, DBNull included, and a typed property that
' passes the raw cell through a NullReplace helper (NBool, NStr or NDec) on read and stores the
' typed value on write. Both forms go through the DataRow indexer by column name, so they share
' the row's single stored value, its edit state and its change events. A typed getter rewraps an
' InvalidCastException as a StrongTypingException that names the table and column. The methods at
' the end report whether four more columns hold DBNull, and some of them can also clear a column
' to DBNull.
Partial Public Class CZaiKessanshoZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiKessanshoZandakaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Raw access to HojoNameTenkiKbn. The getter returns whatever the cell holds, DBNull.Value
        ''' included, with no conversion, so callers can test for DBNull before they use the Boolean
        ''' property below. DebuggerNonUserCode makes the debugger step over this property but not
        ''' over the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHojoNameTenkiKbn() As Object
            Get
                ' The column is found through the owning table's column object and then its
                ' ColumnName, so the row indexer does a by-name lookup in the table's Columns
                ' collection on every read.
                Return Me(Me.tableC_ZaiKessanshoZandaka.HojoNameTenkiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Assigning through the indexer lets the DataRow convert the value to the column's
                ' DataType, run column-changing events and constraints, and mark the row as
                ' changed. The DataRow rejects a value it cannot convert with an exception. Among
                ' these accessors, this is how DBNull.Value can be put into the cell.
                Me(Me.tableC_ZaiKessanshoZandaka.HojoNameTenkiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same cell as NHojoNameTenkiKbn. Both properties go through the one row
        ''' indexer, so a write through either property is seen by the other.
        ''' </summary>
        Public Property HojoNameTenkiKbn() As Boolean
            Get
                Try
                    ' The raw cell, which may be DBNull, goes to NullReplace.NBool, and the result
                    ' is whatever NBool returns. The Catch below takes effect only if the lookup
                    ' or NBool raises an InvalidCastException.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.HojoNameTenkiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rethrown as the StrongTypingException that typed rows
                    ' use, and the original is kept as InnerException. The message names table
                    ' C_ZaiKessanshoZandaka and column HojoNameTenkiKbn. Exceptions of any other
                    ' type pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'HojoNameTenkiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                ' A Boolean cannot carry DBNull, so this setter stores True or False. To clear the
                ' cell, assign DBNull.Value through NHojoNameTenkiKbn instead. For example, after
                ' HojoNameTenkiKbn = False, NHojoNameTenkiKbn returns False, not DBNull.
                Me(Me.tableC_ZaiKessanshoZandaka.HojoNameTenkiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped accessor pair for GuideDispKbn. Unlike GuideDispKbn, it never goes through NStr,
        ''' so a caller that must tell an empty cell from a stored string should read this one and
        ''' compare it with DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGuideDispKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.GuideDispKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Accepts any Object. The DataRow decides at assignment time, not this property,
                ' whether the value fits the GuideDispKbn column's DataType and constraints.
                Me(Me.tableC_ZaiKessanshoZandaka.GuideDispKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of GuideDispKbn built on NullReplace.NStr. Its getter has the same shape as
        ''' the Boolean getters and differs only in the helper it calls.
        ''' </summary>
        Public Property GuideDispKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.GuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'GuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' A String assigned here is stored as given. The DataRow checks any constraint
                ' defined on the column, such as a MaxLength, when the assignment happens.
                Me(Me.tableC_ZaiKessanshoZandaka.GuideDispKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ShuyoChangeKbn. Reading it never raises a StrongTypingException,
        ''' because no conversion takes place, so it is the accessor to use when a row may have been
        ''' filled without a value for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShuyoChangeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ShuyoChangeKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ShuyoChangeKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean form of ShuyoChangeKbn. Reads go through NBool and writes store the
        ''' Boolean directly, the same as HojoNameTenkiKbn and IsItem.
        ''' </summary>
        Public Property ShuyoChangeKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.ShuyoChangeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ShuyoChangeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                ' If the row is inside BeginEdit, this assignment changes only the proposed
                ' version until EndEdit. Otherwise the DataRow applies it at once.
                Me(Me.tableC_ZaiKessanshoZandaka.ShuyoChangeKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for Zandaka, one of seven Decimal-typed columns here. Example: for an empty
        ''' cell this returns DBNull.Value, while Zandaka passes that same DBNull to NDec and
        ''' returns NDec's result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZandakaColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Storing an Integer such as 100 here succeeds only if the DataRow can convert it
                ' to the column's DataType. The N form does no checking of its own.
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of Zandaka. The result comes from NDec, so what a DBNull or non-numeric
        ''' cell yields is decided by NDec, and only an InvalidCastException from it is rewrapped.
        ''' </summary>
        Public Property Zandaka() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.ZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'Zandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' A Decimal argument can never be DBNull, so after any assignment through this
                ' setter, IsNull on the Zandaka column is False.
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZandakaL. ZandakaL, ZandakaC and ZandakaR are separate columns, each
        ''' with its own cell, so writing one never changes the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandakaL() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZandakaLColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaLColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZandakaL() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.ZandakaLColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names ZandakaL, so a StrongTypingException from this getter
                    ' identifies the column whose read failed.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZandakaL' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaLColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZandakaC, with the same shape as NZandakaL and NZandakaR: no conversion
        ''' and no exception wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandakaC() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZandakaCColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaCColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZandakaC() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.ZandakaCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZandakaC' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' This uses the same write path as ZandakaL. The DataRow raises the table's
                ' ColumnChanging and ColumnChanged events for ZandakaC, so handlers on the table
                ' see this write.
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaCColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandakaR() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZandakaRColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaRColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZandakaR() As Decimal
            Get
                Try
                    ' Reading ZandakaR on a deleted row fails in the indexer before NDec runs.
                    ' That exception is not an InvalidCastException, so it escapes the Catch
                    ' below.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.ZandakaRColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZandakaR' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKessanshoZandaka.ZandakaRColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for NameL. On the typed side, NameL, NameR and the three KasenKbn columns
        ''' are all read through NStr.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNameL() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.NameLColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.NameLColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of NameL. The setter stores the argument unchanged, and the getter returns
        ''' NStr's result for the raw cell.
        ''' </summary>
        Public Property NameL() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.NameLColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'NameL' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.NameLColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for NameR. It reads and writes only the NameR cell, independently of NameL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNameR() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.NameRColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.NameRColumn.ColumnName) = value
            End Set
        End Property

        Public Property NameR() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.NameRColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'NameR' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.NameRColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessors for KasenKbnL, KasenKbnC and KasenKbnR follow one pattern, and the letter
        ''' suffix selects which column of the owning table is addressed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKasenKbnL() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnLColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnLColumn.ColumnName) = value
            End Set
        End Property

        Public Property KasenKbnL() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnLColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KasenKbnL' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' The String is written as given. This property applies no trimming or padding.
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnLColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKasenKbnC() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnCColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnCColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of KasenKbnC. A DBNull cell reaches NStr rather than raising an error in the
        ''' indexer.
        ''' </summary>
        Public Property KasenKbnC() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KasenKbnC' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnCColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKasenKbnR() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnRColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnRColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of KasenKbnR, with reads through NStr and direct writes, like its L and C
        ''' counterparts.
        ''' </summary>
        Public Property KasenKbnR() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnRColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KasenKbnR' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.KasenKbnRColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for Numbering. Its typed property below is String, and reads go through
        ''' NStr.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNumbering() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.NumberingColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.NumberingColumn.ColumnName) = value
            End Set
        End Property

        Public Property Numbering() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.NumberingColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'Numbering' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.NumberingColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' TokiZandaka and ZenkiZandaka are Decimal, while TokiKoseihi, ZenkiKoseihi and ZenkiHi
        ''' are String, so a caller that compares these must convert across types itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TokiZandakaColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.TokiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of TokiZandaka through NDec. Its writes store the Decimal directly in the
        ''' cell.
        ''' </summary>
        Public Property TokiZandaka() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.TokiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TokiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKessanshoZandaka.TokiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for TokiKoseihi. Its typed form is String, so the property returns the text
        ''' as stored and does not parse it as a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTokiKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.TokiKoseihiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.TokiKoseihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKoseihi() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.TokiKoseihiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'TokiKoseihi' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.TokiKoseihiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZenkiZandaka. A caller can check this for DBNull before reading the
        ''' Decimal property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZenkiZandakaColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkiZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiZandaka() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.ZenkiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZenkiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkiZandakaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZenkiKoseihi, which is paired with a String property like TokiKoseihi.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiKoseihi() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZenkiKoseihiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkiKoseihiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiKoseihi() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ZenkiKoseihiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZenkiKoseihi' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkiKoseihiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZenkihiZogenkaku, the last Decimal-typed column here. Nothing in this
        ''' row computes it from TokiZandaka or ZenkiZandaka, so the cell holds only what was last
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkihiZogenkaku() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZenkihiZogenkakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkihiZogenkakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkihiZogenkaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKessanshoZandaka.ZenkihiZogenkakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZenkihiZogenkaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkihiZogenkakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for ZenkiHi. Its typed form is String, unlike the Decimal ZenkihiZogenkaku.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkiHi() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.ZenkiHiColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkiHiColumn.ColumnName) = value
            End Set
        End Property

        Public Property ZenkiHi() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.ZenkiHiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'ZenkiHi' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.ZenkiHiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for KingakuHaichiKbn. Its typed form is String, like GuideDispKbn and the
        ''' KasenKbn columns, while the other two Kbn columns are Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKingakuHaichiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.KingakuHaichiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.KingakuHaichiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KingakuHaichiKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKessanshoZandaka.KingakuHaichiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'KingakuHaichiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiKessanshoZandaka.KingakuHaichiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for IsItem, the third Boolean column alongside HojoNameTenkiKbn and
        ''' ShuyoChangeKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NIsItem() As Object
            Get
                Return Me(Me.tableC_ZaiKessanshoZandaka.IsItemColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiKessanshoZandaka.IsItemColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of IsItem through NBool. As with the other Boolean columns, only the N form
        ''' can write DBNull.
        ''' </summary>
        Public Property IsItem() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiKessanshoZandaka.IsItemColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKessanshoZandaka' にある列 'IsItem' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiKessanshoZandaka.IsItemColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reports whether ChohyoNumber holds DBNull by using DataRow.IsNull, which looks the
        ''' column up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsChohyoNumberNull() As Boolean
            ' Example: right after SetChohyoNumberNull this returns True, and it returns False
            ' again once a non-null value is assigned to the column.
            Return Me.IsNull(Me.tableC_ZaiKessanshoZandaka.ChohyoNumberColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetChohyoNumberNull()
            ' Writes Convert.DBNull, the same object as DBNull.Value. The column must allow nulls,
            ' or the DataRow rejects the write.
            Me(Me.tableC_ZaiKessanshoZandaka.ChohyoNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsHyoKbnNull() As Boolean
            ' HyoKbn is checked with the same by-name IsNull call as ChohyoNumber.
            Return Me.IsNull(Me.tableC_ZaiKessanshoZandaka.HyoKbnColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetHyoKbnNull()
            ' Clearing HyoKbn this way goes through the same indexer as every setter above, so the
            ' same change events fire.
            Me(Me.tableC_ZaiKessanshoZandaka.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsRenbanNull() As Boolean
            ' Renban is tested directly for DBNull, with no typed conversion involved.
            Return Me.IsNull(Me.tableC_ZaiKessanshoZandaka.RenbanColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetRenbanNull()
            ' After this call, IsRenbanNull returns True until another value is assigned to
            ' Renban.
            Me(Me.tableC_ZaiKessanshoZandaka.RenbanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUchiwakeNumberNull() As Boolean
            ' IsNull reads the default version of the cell, so inside BeginEdit this check sees
            ' the proposed value of UchiwakeNumber.
            Return Me.IsNull(Me.tableC_ZaiKessanshoZandaka.UchiwakeNumberColumn.ColumnName)
        End Function

    End Class

End Class
