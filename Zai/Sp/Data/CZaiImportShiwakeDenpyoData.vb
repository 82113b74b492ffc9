' Extends the typed DataSet's row class with two accessors for each column of the
' C_ZaiImportShiwakeDenpyo table. The N-prefixed property is typed Object and reads or writes the
' raw cell, so callers can see or store DBNull.Value. Its partner is typed as String, Boolean or
' Integer and passes the cell through a Framework.Library.NullReplace helper. Both properties find
' the cell by the column name taken from the row's table field, so they share one storage slot and
' a write through either is seen by both. The typed getters turn an InvalidCastException into a
' StrongTypingException. Option Strict Off lets any narrowing the helpers' results need happen
' implicitly at run time.
Option Strict Off
Option Explicit On

Partial Public Class CZaiImportShiwakeDenpyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiImportShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The DebuggerNonUserCode attribute makes the debugger step over this accessor. The typed
        ''' partner below has no such attribute, so stepping goes into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenpyoDate() As Object
            Get
                ' Returns the cell exactly as stored, with no NullReplace conversion. An empty
                ' cell comes back as DBNull.Value. Use this form when a missing date must be told
                ' apart from whatever the typed DenpyoDate property returns for it.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.DenpyoDateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object, including DBNull.Value to clear the cell. The DataRow
                ' indexer converts the value to the column's DataType and throws ArgumentException
                ' if it cannot. Writing to a row that is attached and Unchanged marks the row
                ' Modified.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as String rather than Date, so the date is passed around as text. The setter hands
        ''' that text to the DataRow, which converts it to the column's DataType when the row is
        ''' written.
        ''' </summary>
        Public Property DenpyoDate() As String
            Get
                ' Only InvalidCastException raised inside this block is caught. An
                ' ArgumentException from the indexer, for example when the column name does not
                ' belong to the table, passes through unchanged.
                Try
                    ' The row indexer looks the column up by name on every call. NStr receives the
                    ' raw object, which may be DBNull.Value, and its result becomes the property
                    ' value.
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.DenpyoDateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message says the column's value in table C_ZaiImportShiwakeDenpyo is
                    ' DBNull. The original cast failure is kept as InnerException and is the place
                    ' to look for the real cause, since this catch runs for any cast failure in
                    ' the Try.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                ' Raw read of the NaibuTorihikiKbn cell. A stored True comes back boxed as an
                ' Object, and an empty cell comes back as DBNull.Value, not False.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is the only way shown to clear this flag. The
                ' Boolean setter below always stores a concrete True or False.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter feeds the raw cell to NBool. The setter boxes the Boolean and stores it, so
        ''' after NaibuTorihikiKbn = True the NNaibuTorihikiKbn property returns the stored True.
        ''' </summary>
        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiImportShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The two string pieces are joined with & into one constant. The split inside
                    ' the word DBNull does not change the message text.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'NaibuTorihikiKbn' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The boxed Boolean goes through the same DataRow conversion as the Object setter.
                ' A column whose DataType cannot take a Boolean makes this throw
                ' ArgumentException.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuNaibuID() As Object
            Get
                ' Raw read of KariKamokuNaibuID. Reading it before the typed property lets a
                ' caller distinguish an empty cell from a stored integer.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter passes the raw cell to NInt. For example, after KariKamokuNaibuID = 42,
        ''' NKariKamokuNaibuID returns the stored 42 and this getter returns 42 again.
        ''' </summary>
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try
                    ' Any narrowing from NInt's result to Integer happens implicitly under Option
                    ' Strict Off. A failure there raises InvalidCastException, and the catch below
                    ' rewraps it.
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKamokuNaibuID' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed before it is stored. The setter has no range check, so zero
                ' and negative values are written as given.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuCode() As Object
            Get
                ' Gives the raw KariKamokuCode cell. It stays separate from KariKamokuNaibuID, and
                ' nothing here keeps the code and the ID consistent with each other.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same NStr read pattern as DenpyoDate, applied to the KariKamokuCode column.
        ''' </summary>
        Public Property KariKamokuCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKamokuCode' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The code is stored as given, with no trimming or validation. Whatever text the
                ' caller passes is written to the cell.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuName() As Object
            Get
                ' Raw access to KariKamokuName, for callers that must see DBNull.Value rather than
                ' a converted string.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Writing this name does not change KariKamokuCode or KariKamokuNaibuID. Each lives in its
        ''' own column.
        ''' </summary>
        Public Property KariKamokuName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKamokuName' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariHojoNaibuID() As Object
            Get
                ' Raw read of KariHojoNaibuID. An empty cell comes back as DBNull.Value.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Mirrors KariKamokuNaibuID: NInt on read and a boxed Integer on write. This pair
        ''' addresses the KariHojoNaibuIDColumn instead.
        ''' </summary>
        Public Property KariHojoNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariHojoNaibuID' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariHojoCode() As Object
            Get
                ' Raw access to KariHojoCode. Use DBNull.Value through the setter to clear it.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariHojoCode, read through NStr. A cast failure surfaces as
        ''' StrongTypingException.
        ''' </summary>
        Public Property KariHojoCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariHojoCode' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariHojoName() As Object
            Get
                ' Raw access to KariHojoName, with no NullReplace conversion.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariHojoName. The setter stores the text unchanged.
        ''' </summary>
        Public Property KariHojoName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariHojoName' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariBumonNaibuID() As Object
            Get
                ' Raw read of KariBumonNaibuID, for code that must detect an unset department ID.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NInt read and boxed Integer write for KariBumonNaibuID, following the same pattern as
        ''' the other NaibuID columns.
        ''' </summary>
        Public Property KariBumonNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariBumonNaibuID' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariBumonCode() As Object
            Get
                ' Raw access to KariBumonCode, with no NullReplace conversion.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariBumonCode. Values written here are not copied into
        ''' KariKamokuNameAndBumonCode.
        ''' </summary>
        Public Property KariBumonCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariBumonCode' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKamokuNameAndBumonCode() As Object
            Get
                ' Raw access to the stored KariKamokuNameAndBumonCode cell.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameAndBumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameAndBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads its own column rather than combining KariKamokuName and KariBumonCode. A caller
        ''' that changes either of those must also set this property, or the stored combination will
        ''' stay as it was.
        ''' </summary>
        Public Property KariKamokuNameAndBumonCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameAndBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKamokuNameAndBumonCode' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKamokuNameAndBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariInputKbn() As Object
            Get
                ' Raw access to KariInputKbn, with DBNull.Value for an empty cell.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariInputKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so any set of allowed values is enforced by the caller or the column,
        ''' not by this setter.
        ''' </summary>
        Public Property KariInputKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariInputKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariZeiritsuKbn() As Object
            Get
                ' Raw access to KariZeiritsuKbn.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariZeiritsuKbn. The setter accepts any text without checking it.
        ''' </summary>
        Public Property KariZeiritsuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariZeiritsuKbn' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariKazeiKbn() As Object
            Get
                ' Raw access to KariKazeiKbn.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKazeiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariKazeiKbn, read through NStr.
        ''' </summary>
        Public Property KariKazeiKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariKazeiKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariSeikyuCode() As Object
            Get
                ' Raw access to KariSeikyuCode.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariSeikyuCode. It is independent of KariSeikyuKbn, and neither
        ''' setter updates the other.
        ''' </summary>
        Public Property KariSeikyuCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariSeikyuCode' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariSeikyuKbn() As Object
            Get
                ' Raw access to KariSeikyuKbn.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariSeikyuKbn, following the same NStr and StrongTypingException
        ''' pattern.
        ''' </summary>
        Public Property KariSeikyuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariSeikyuKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariShohizeiKbnNameJodan() As Object
            Get
                ' Raw access to KariShohizeiKbnNameJodan. It is stored separately from the Gedan
                ' column below.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameJodanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameJodanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariShohizeiKbnNameJodan. Writing it leaves KariShohizeiKbnNameGedan
        ''' untouched.
        ''' </summary>
        Public Property KariShohizeiKbnNameJodan() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameJodanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariShohizeiKbnNameJodan' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameJodanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKariShohizeiKbnNameGedan() As Object
            Get
                ' Raw access to KariShohizeiKbnNameGedan.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameGedanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameGedanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KariShohizeiKbnNameGedan. It is read and written independently of
        ''' the Jodan value.
        ''' </summary>
        Public Property KariShohizeiKbnNameGedan() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameGedanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KariShohizeiKbnNameGedan' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KariShohizeiKbnNameGedanColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                ' From here on the accessors address the Kashi columns, using the same
                ' raw-and-typed pairing as the Kari columns above. They share no storage with
                ' those columns.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NInt read and boxed Integer write for KashiKamokuNaibuID. Setting it leaves
        ''' KariKamokuNaibuID unchanged.
        ''' </summary>
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as the other typed getters. The table and column names in the
                    ' message identify which cell failed to convert.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiKamokuNaibuID' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuCode() As Object
            Get
                ' Raw access to KashiKamokuCode.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KashiKamokuCode, read through NStr.
        ''' </summary>
        Public Property KashiKamokuCode() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiKamokuCode' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiKamokuName() As Object
            Get
                ' Raw access to KashiKamokuName.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for KashiKamokuName. The setter stores the text unchanged.
        ''' </summary>
        Public Property KashiKamokuName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiImportShiwakeDenpyo' にある列 'KashiKamokuName' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashiHojoNaibuID() As Object
            Get
                ' Raw read of KashiHojoNaibuID, returning DBNull.Value for an empty cell.
                Return Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Stores any object in KashiHojoNaibuID, including DBNull.Value. The DataRow
                ' converts the value to the column's DataType or throws ArgumentException.
                Me(Me.tableC_ZaiImportShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
