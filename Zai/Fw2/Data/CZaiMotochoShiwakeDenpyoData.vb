' Exposes each column of one data row as a pair of properties: an N-prefixed Object property that
' reads and writes the raw cell, DBNull included, and a typed property that converts the cell
' through a NullReplace helper on read and stores the typed value on write. Both members of a pair
' take the column object from the row's table field and index the row by that column's name, so
' they always address the same cell. In the typed getters, an InvalidCastException raised while
' converting is rethrown as StrongTypingException, whose message names the table and column and
' whose inner exception is the original. Writes go through the DataRow indexer, so they join the
' row's change tracking and the column's type and length checks like any other cell assignment.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Raw accessor for the JiHojoNaibuID cell. The getter returns whatever object the row
        ''' holds, DBNull.Value included, and the setter accepts any object, so this is the member
        ''' for testing for or storing a null, which the Integer property below cannot express.
        ''' DebuggerNonUserCode makes the debugger step over it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiHojoNaibuID() As Object
            Get
                ' The cell is looked up by the column's name, taken from the column object at run
                ' time, so the lookup matches the table's current schema even if the column is
                ' renamed.
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                ' Assigning through the DataRow indexer marks the row as changed and converts the
                ' value to the column's DataType. A value the column cannot take raises an
                ' exception from the DataRow, not from this property.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer view of the same cell. Unlike its N twin it has no DebuggerNonUserCode
        ''' attribute, so the debugger steps into it.
        ''' </summary>
        Public Property JiHojoNaibuID() As Integer
            Get
                Try
                    ' The raw cell, possibly DBNull, is handed to NullReplace.NInt and that result
                    ' is returned. Whatever a null cell yields is decided by the helper, not here.
                    ' For example, after NJiHojoNaibuID = DBNull.Value, this getter passes
                    ' DBNull.Value to NInt.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated. The message names table
                    ' C_ZaiMotochoShiwakeDenpyo and column JiHojoNaibuID, and the caught exception
                    ' travels as the inner exception, so the real cast failure stays visible.
                    ' Other exception types pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoNaibuID' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(value As Integer)
                ' The Integer is boxed and stored as given, so this setter cannot write DBNull;
                ' use NJiHojoNaibuID for that.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiHojoCode, with the same contract as the other N properties: DBNull in
        ''' and out, and no conversion here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiHojoCode. A null cell reads as whatever NullReplace.NStr returns for
        ''' it, so code that must tell a null cell from a stored value should read NJiHojoCode
        ''' instead.
        ''' </summary>
        Public Property JiHojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is one literal, while several siblings split theirs with the &
                    ' continuation; the resulting text has the same form in each case.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' The string is written unchanged, with no trimming or padding. If the column has
                ' a MaxLength, the DataTable enforces it on this assignment.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiHojoHyojiName; reading DBNull here is the only way to see that the
        ''' name is unset rather than converted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiHojoHyojiName, built on the same NStr conversion as the other string
        ''' columns in this row, so all of them treat a null cell alike.
        ''' </summary>
        Public Property JiHojoHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoHyojiName' の値は DBNull" & _
                            "です。", e)
                End Try
            End Get
            Set(value As String)
                ' Storing a new string changes only this cell. No paired code or ID column is
                ' updated here, so keeping the two consistent is up to the caller.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiBumonNaibuID; the setter is the place to clear the ID to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer view of JiBumonNaibuID, converted through NullReplace.NInt like the other
        ''' Integer columns.
        ''' </summary>
        Public Property JiBumonNaibuID() As Integer
            Get
                Try
                    ' If the helper's result cannot be turned into an Integer, the
                    ' InvalidCastException is caught below. Because Option Strict is Off, a
                    ' narrowing the compiler cannot prove is checked only at run time.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonNaibuID' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiBumonCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiBumonCode. Reading and writing it touches no other cell, including
        ''' JiBumonNaibuID.
        ''' </summary>
        Public Property JiBumonCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiBumonName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiBumonName, converted by NullReplace.NStr.
        ''' </summary>
        Public Property JiBumonName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The StrongTypingException reports the column by name, so the message stays
                    ' specific to this property.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiBumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiInputKbn. Its attribute lines are indented differently from the
        ''' others, but the attributes are the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
           Public Property NJiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' JiInputKbn is typed as String, while JiKazeiKbn further down is Integer. Compare each
        ''' with values of its own type.
        ''' </summary>
        Public Property JiInputKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' The string is stored as given; nothing here checks it against a list of allowed
                ' values.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiInputKbnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiInputKbnName. It is a separate cell from JiInputKbn and is not derived
        ''' from it here.
        ''' </summary>
        Public Property JiInputKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split before its last character, and & joins the
                    ' pieces back into one string.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiInputKbnName' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiZeiritsuKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiZeiritsuKbn. It is a separate cell from the numeric JiZeiritsu, and
        ''' setting one does not change the other.
        ''' </summary>
        Public Property JiZeiritsuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiZeiritsu. After JiZeiritsu = 8.5D, this getter returns the boxed
        ''' value as the row stored it, converted to the column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Decimal view of JiZeiritsu. It is the only Decimal column in this row, and its getter
        ''' uses NullReplace.NDec instead of NInt.
        ''' </summary>
        Public Property JiZeiritsu() As Decimal
            Get
                Try
                    ' A cell holding a value the Decimal conversion rejects ends in the
                    ' StrongTypingException below, whose message says DBNull even when the cause
                    ' was a different value.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                ' The Decimal is boxed and assigned. Any rounding or scale limit comes from the
                ' column's DataType, not from this setter.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiZeiritsuKbnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiZeiritsuKbnName, converted through NStr.
        ''' </summary>
        Public Property JiZeiritsuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiZeiritsuKbnName' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiKazeiKbn; use it when the cell may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer view of JiKazeiKbn. Unlike the other Kbn columns, which are Strings, this one is
        ''' read through NullReplace.NInt.
        ''' </summary>
        Public Property JiKazeiKbn() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' An Integer is stored, so the value reaches the row already numeric, and the
                ' column's DataType decides any further conversion.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiKazeiKbnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiKazeiKbnName. It is not kept in step with JiKazeiKbn by this class.
        ''' </summary>
        Public Property JiKazeiKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiSeikyuKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' JiSeikyuKbn is a String, while the JiSeikyuKbnCode cell below is an Integer. They are
        ''' separate cells, and neither setter updates the other.
        ''' </summary>
        Public Property JiSeikyuKbn() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiSeikyuKbnCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer view of JiSeikyuKbnCode, converted through NullReplace.NInt.
        ''' </summary>
        Public Property JiSeikyuKbnCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiSeikyuKbnCode' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(value As Integer)
                ' Writing the code leaves JiSeikyuKbn and JiSeikyuKbnName untouched.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiSeikyuKbnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiSeikyuKbnName, converted through NStr.
        ''' </summary>
        Public Property JiSeikyuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiSeikyuKbnName' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiKariKashiFlg. Despite the Flg suffix, the typed property below is a
        ''' String, not a Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
            Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
           Public Property NJiKariKashiFlg() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiKariKashiFlg; compare its result with strings, not with True or False.
        ''' </summary>
        Public Property JiKariKashiFlg() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiKariKashiFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                ' Any string is accepted; this setter does not restrict the flag to particular
                ' values.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiHojoShiyoKbn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Boolean view of JiHojoShiyoKbn, the only Boolean column here. The getter goes through
        ''' NullReplace.NBool, so a null cell reads as whatever that helper returns for it.
        ''' </summary>
        Public Property JiHojoShiyoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoShiyoKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(value As Boolean)
                ' Assigning False stores a real False in the cell, which is distinct from the
                ' DBNull that only NJiHojoShiyoKbn can write.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiJodanInputKazeiKbnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiJodanInputKazeiKbnName, converted through NStr.
        ''' </summary>
        Public Property JiJodanInputKazeiKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The column name is long enough that the message literal is split before "
                    ' DBNull"; the joined text matches its siblings.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiJodanInputKazeiKbnName' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for JiGedanZeiritsuKbnName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' String view of JiGedanZeiritsuKbnName, converted through NStr.
        ''' </summary>
        Public Property JiGedanZeiritsuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JiGedanZeiritsuKbnName' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for AiteKamokuNaibuID. It is the one column here without the Ji prefix, but
        ''' it follows the same raw and typed pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NAiteKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        ''' <summary>
        ''' Integer view of AiteKamokuNaibuID, converted through NullReplace.NInt.
        ''' </summary>
        Public Property AiteKamokuNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' As in every typed getter, the original InvalidCastException is kept as the
                    ' inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuNaibuID' の値は DBNull" & _
                            "です。", e)
                End Try
            End Get
            Set(value As Integer)
                ' The boxed Integer replaces the cell's current value. Any RowChanging or
                ' ColumnChanging handlers on the table run during this assignment.
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
