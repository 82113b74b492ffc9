' Exposes the numbered Era, Abbreviation, Nen and Tsuki columns of one header row as properties,
' and reads and writes each cell through the row's string-keyed indexer, using the name taken from
' the row's table column object. Most columns get two accessors over the same cell: an N-prefixed
' Object property that passes the raw value through unchanged, DBNull included, and a typed
' Integer or String property whose getter sends the raw value through NullReplace.NInt or NStr.
' Typed getters wrap only an InvalidCastException into a StrongTypingException, and no setter here
' converts or validates, so the column's DataType alone decides what may be stored. The properties
' share no state beyond the row itself and need no call order. Option Strict Off permits implicit
' narrowing in these members, so a type mismatch surfaces at run time rather than at compile time.
Option Strict Off
Option Explicit On

Partial Public Class CZaiRengetsuSonnekiOutputHeaderData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiRengetsuSonnekiOutputHeaderRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed Integer view of the Nen4 cell; unlike the N-prefixed accessors it carries no
        ''' DebuggerNonUserCode attribute, so the debugger steps into it like user code.
        ''' </summary>
        Public Property Nen4() As Integer
            Get
                ' Only InvalidCastException is caught here; a DeletedRowInaccessibleException from
                ' reading a deleted row, or any other exception type raised inside NInt, leaves
                ' the getter unwrapped.
                Try
                    ' The name is fetched from the column object on every call, so the lookup
                    ' follows the column's current ColumnName; the raw cell, possibly
                    ' DBNull.Value, goes to NInt, and what comes back for a null cell is decided
                    ' there, not in this class.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure with the original as inner exception, keeping its
                    ' stack trace, and the message names the table and the Nen4 column so the
                    ' failing cell can be found.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen4' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' Stores the Integer boxed with no range check, so 0 or -1 goes in as is; outside
                ' an edit block the DataRow indexer raises column-change events and an Unchanged
                ' row becomes Modified.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped twin of Tsuki4 over the same Tsuki4 cell, for callers that must read or write
        ''' DBNull explicitly, which the Integer property cannot carry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsuki4() As Object
            Get
                ' Returns the cell object unchanged, so an empty cell comes back as DBNull.Value
                ' instead of an exception and the caller must test for it.
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki4Column.ColumnName)
            End Get
            Set(value As Object)
                ' Accepts any object, including DBNull.Value to clear the cell; a value the
                ' column's DataType cannot hold makes the DataRow setter throw ArgumentException,
                ' not StrongTypingException.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Shares its cell with NTsuki4, so a write through either is seen by both; after NTsuki4
        ''' is set to DBNull.Value, what this getter yields depends on NInt.
        ''' </summary>
        Public Property Tsuki4() As Integer
            Get
                Try
                    ' The conversion happens on every read; nothing is cached, so the result
                    ' always reflects the row's current cell value.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split into two pieces joined with &, and only their
                    ' concatenation matters, so edits must keep both pieces in step.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki4' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' Writing 13 stores 13; nothing bounds the value, and the column's own
                ' constraints, if any, are the only check applied.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 5, which repeats the slot-4 pattern: Era and Abbreviation as
        ''' strings, Nen and Tsuki as integers, each with an Object twin over the same cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NEra5() As Object
            Get
                ' Hands back DBNull.Value for an empty Era5 cell, which lets a caller tell an
                ' empty cell apart from whatever NStr substitutes in the typed getter.
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era5Column.ColumnName)
            End Get
            Set(value As Object)
                ' Assigning DBNull.Value here is the way to clear Era5, because the String setter
                ' passes its value straight to the indexer and leaves null handling to the
                ' DataRow.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of the same Era5 cell as NEra5; its getter differs from the Integer getters
        ''' only in calling NStr instead of NInt.
        ''' </summary>
        Public Property Era5() As String
            Get
                Try
                    ' NStr receives the raw object, and with Option Strict Off its result is
                    ' converted to String implicitly at run time.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Thrown only when NStr or the implicit conversion raises
                    ' InvalidCastException; the inner exception keeps the original failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era5' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                ' The String is stored without trimming or length checks; a MaxLength on the
                ' column, if set, is enforced by the DataRow instead.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Abbreviation5; it and Abbreviation5 read and write the same cell, so
        ''' they can be mixed freely on one row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAbbreviation5() As Object
            Get
                ' The indexer reads the Current version of the row; on a deleted row it throws
                ' DeletedRowInaccessibleException, which reaches the caller directly.
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation5Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of Abbreviation5; only its getter converts, while the setter stores
        ''' exactly what it is given.
        ''' </summary>
        Public Property Abbreviation5() As String
            Get
                Try
                    ' Same conversion path as Era5: raw cell to NStr, then implicit String
                    ' conversion under Option Strict Off.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation5' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                ' Inside a BeginEdit block this write stays a proposed value until EndEdit, so a
                ' reader of the Original version still sees the old text.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Nen5, sharing the Nen5 cell with the Integer property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNen5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen5Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of Nen5; for example, after Nen5 is set to 5 a read returns whatever NInt
        ''' makes of the stored 5, and the cell is not touched again.
        ''' </summary>
        Public Property Nen5() As Integer
            Get
                Try
                    ' The column object supplies the name each time, so the indexer resolves the
                    ' cell by string lookup on every read.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen5' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' The Integer arrives boxed; if the column's DataType is wider or narrower, the
                ' DataRow converts it or rejects it with ArgumentException.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Tsuki5, over the same cell that Tsuki5 converts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki5Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Tsuki5; the same read path as Tsuki4, only with the column object changed.
        ''' </summary>
        Public Property Tsuki5() As Integer
            Get
                Try
                    ' The catch below wraps only this call; an exception from the indexer itself
                    ' that is not an InvalidCastException passes through as it stands.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki5' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' No validation before storing, so any Integer, including 0, is accepted as far as
                ' this property is concerned.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 6, with the same four columns and the same raw-plus-typed
        ''' layout as groups 4 and 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NEra6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era6Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of Era6, reading the same cell that NEra6 exposes raw.
        ''' </summary>
        Public Property Era6() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era6' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                ' The setter does not compare against the old value, so writing the same text
                ' again still raises the DataRow's column-change events.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Abbreviation6; useful when a caller needs to copy the cell as is,
        ''' DBNull included, to another row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAbbreviation6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation6Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Abbreviation6 over the same cell; a DBNull cell reaches NStr instead of raising an
        ''' exception here.
        ''' </summary>
        Public Property Abbreviation6() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation6' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Nen6, writing and reading the Nen6 cell directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNen6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen6Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of Nen6; each property pair touches exactly one column, so changing one
        ''' group never affects another.
        ''' </summary>
        Public Property Nen6() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen6' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Tsuki6, over the same Tsuki6 cell as the Integer property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki6Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Tsuki6; changing the exception text or the caught type here should be matched in
        ''' its sibling getters to keep failures uniform.
        ''' </summary>
        Public Property Tsuki6() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki6' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 7, again Era, Abbreviation, Nen and Tsuki, each with an Object
        ''' twin over the same cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NEra7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era7Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of Era7 over the cell that NEra7 returns raw.
        ''' </summary>
        Public Property Era7() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era7' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Abbreviation7, sharing its cell with Abbreviation7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAbbreviation7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation7Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Abbreviation7; the getter's only extra over NAbbreviation7 is the NStr call and
        ''' the exception wrapping.
        ''' </summary>
        Public Property Abbreviation7() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation7' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Nen7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNen7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen7Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of Nen7; assigning 7 through this setter and reading NNen7 afterwards
        ''' returns the boxed 7 that was stored.
        ''' </summary>
        Public Property Nen7() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen7' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Tsuki7.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki7Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Tsuki7 over the same cell as NTsuki7.
        ''' </summary>
        Public Property Tsuki7() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki7' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 8, with the same four columns and pairing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NEra8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era8Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of Era8 over the cell that NEra8 exposes raw.
        ''' </summary>
        Public Property Era8() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era8' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Abbreviation8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAbbreviation8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation8Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Abbreviation8; a failed conversion is reported with this column's name so it can
        ''' be told apart from the other groups.
        ''' </summary>
        Public Property Abbreviation8() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation8' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Nen8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNen8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen8Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of Nen8, converted through NInt on each read.
        ''' </summary>
        Public Property Nen8() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen8' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Tsuki8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki8Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Tsuki8 over the same cell as NTsuki8.
        ''' </summary>
        Public Property Tsuki8() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki8' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Starts the group numbered 9, with the same four columns and pairing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NEra9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era9Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of Era9 over the cell that NEra9 returns raw.
        ''' </summary>
        Public Property Era9() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era9' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Abbreviation9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAbbreviation9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation9Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Abbreviation9, converted through NStr on each read.
        ''' </summary>
        Public Property Abbreviation9() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation9' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Nen9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNen9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen9Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of Nen9; as with every typed setter here, the value is stored without
        ''' checks.
        ''' </summary>
        Public Property Nen9() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen9' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Tsuki9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki9Column.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Tsuki9 over the same cell as NTsuki9.
        ''' </summary>
        Public Property Tsuki9() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki9' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the Era10 cell; like the other N-prefixed properties it returns and
        ''' stores the raw value, so DBNull.Value can be read and written through it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NEra10() As Object
            Get
                ' Returns the raw Era10 cell with no conversion, so an empty cell comes back as
                ' DBNull.Value.
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era10Column.ColumnName)
            End Get
            Set(value As Object)
                ' Stores any object in Era10; the column's DataType decides whether it is accepted
                ' or rejected with ArgumentException.
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era10Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
