' Adds paired accessors to the typed row class for the column families numbered 4 through 9, each
' pair reaching one cell of the row through the column name held by the row's table. The
' N-prefixed Object properties pass values straight to and from the DataRow string indexer, so
' DBNull.Value and any boxed type go through untouched. The Decimal properties read the same cell
' through NullReplace.NDec and turn an InvalidCastException into a StrongTypingException, while
' their setters store a boxed Decimal through the same indexer. No state is kept beyond the row
' itself, so a write through either accessor of a pair shows up at once on the other, and no call
' order is required.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiKamokuZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiKamokuZandakaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' NKarikataHasseiGaku4 returns the cell as stored, so a caller can tell an empty cell from
        ''' a stored number, which the Decimal twin only reports through NDec's result. With Just My
        ''' Code on, the debugger steps over these attributed N accessors but steps into the
        ''' undecorated Decimal ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku4() As Object
            Get
                ' The name is taken from the column object at call time, so the lookup follows the
                ' column even if its ColumnName changes; an unknown name throws ArgumentException,
                ' which nothing here catches.
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any object is accepted: DataRow converts it to the column's DataType, and a
                ' value it cannot convert throws ArgumentException here. Writing DBNull.Value is
                ' how the cell is emptied, since the Decimal setter can only store a number.
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the NKarikataHasseiGaku4 cell: after KarikataHasseiGaku4 = 250D,
        ''' NKarikataHasseiGaku4 returns the stored 250 in the column's own type, because both go
        ''' through one indexer slot with no cache between.
        ''' </summary>
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try
                    ' The raw cell, DBNull.Value included, goes to NullReplace.NDec and its result
                    ' is returned unchanged; the getter makes no null test itself.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. The new exception keeps e as its inner
                    ' exception, so the real cause survives, but its Japanese message always says
                    ' the value is DBNull, whatever made the cast fail.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku4' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Like every write here, this raises the table's ColumnChanging and ColumnChanged
                ' events and moves an Unchanged row to Modified; inside BeginEdit the value is
                ' held as the proposed version until EndEdit.
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku4() As Object
            Get
                ' On a row whose state is Deleted the indexer throws
                ' DeletedRowInaccessibleException, and this getter lets it through, so loops over
                ' table rows must skip deleted rows first.
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A write can fail inside the indexer: a ReadOnly column throws ReadOnlyException,
                ' and DBNull.Value into a column with AllowDBNull False throws
                ' NoNullAllowedException.
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A cell emptied through NKashikataHasseiGaku4 reaches NDec as DBNull.Value on the next
        ''' read here.
        ''' </summary>
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try
                    ' A stored value of another type, such as a boxed Int32, is handed to NDec as
                    ' is; the getter does no conversion before that call.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The table and column names are part of the literal text, so a renamed column
                    ' is still named the old way in this message.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku4' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' DataRow writes are not safe from several threads at once, so a table shared
                ' across threads needs outside locking around these setters.
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku4() As Object
            Get
                ' With no version given the indexer reads the default version: the proposed value
                ' while the row is being edited, else the current one, so a read during an edit
                ' sees uncommitted writes.
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' On a detached row the value is kept in the row itself and is checked against the
                ' table's constraints only when the row is added.
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku4() As Decimal
            Get
                Try
                    ' Any exception other than InvalidCastException, such as ArgumentException for
                    ' an unknown column name, leaves the getter as thrown, without the wrapper.
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Each Decimal getter in this class wraps the same way, so one catch of
                    ' StrongTypingException covers this failure for all of them.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' 12.50D boxes with its scale of 2 kept; whether the cell keeps it depends on the
                ' column's DataType, to which the indexer converts.
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Passing NZandaka4 into another N setter carries DBNull.Value across as is, where the
        ''' Decimal path would put NDec's result in its place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka4Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Because the parameter is Object, a wrong type is caught only at run time in the
                ' indexer, not by the compiler as with the Decimal setter.
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A read then write back, Zandaka4 = Zandaka4, replaces an empty cell with whatever NDec
        ''' returned for it.
        ''' </summary>
        Public Property Zandaka4() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka4' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty cell comes back as DBNull.Value, never Nothing, so an Is Nothing test is False
        ''' for it; compare with DBNull.Value instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' RejectChanges restores the original value written over here, and AcceptChanges
                ' makes the written value the new original.
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku5' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' An Added row stays Added after this write; an Unchanged one becomes Modified,
                ' which a DataAdapter uses to choose insert or update.
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku5' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This setter never stores DBNull.Value, so AllowDBNull cannot be broken by it,
                ' while type and read-only checks still apply.
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading the Original or Proposed version needs the indexer overload that takes a
        ''' DataRowVersion; this property reads only the default one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A ColumnChanging handler may change e.ProposedValue or throw, which decides what
                ' this assignment stores or whether it fails.
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' After NZandaka5 = DBNull.Value, a Zandaka5 read hands DBNull.Value to NDec, and only an
        ''' InvalidCastException from there becomes StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka5Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka5() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka5' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku6' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer argument such as 1000 widens to Decimal before this setter runs, so it stores
        ''' the same as 1000D.
        ''' </summary>
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku6' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka6Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka6 is stored exactly as given; nothing here derives it from the other group 6
        ''' columns or checks them against it.
        ''' </summary>
        Public Property Zandaka6() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka6' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Inside a ColumnChanging handler for this column, this getter still returns the old
        ''' value; the incoming one is in e.ProposedValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku7' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku7' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A String such as "1200" compiles here and is left to the column's conversion at run
        ''' time, which succeeds or throws by the column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka7Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka7() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka7' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A DataView sort or filter on this column uses the stored values, not NDec's result, so
        ''' empty cells there behave as DBNull.
        ''' </summary>
        Public Property KarikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku8' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku8' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Select and Compute expressions on the table see the same raw value this property
        ''' returns, DBNull included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'HasseiGaku8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka8() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.Zandaka8Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka8() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.Zandaka8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'Zandaka8' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.Zandaka8Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KarikataHasseiGaku9' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku9() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKamokuZandaka' にある列 'KashikataHasseiGaku9' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the HasseiGaku9 cell as an Object, handing DBNull.Value back as is,
        ''' like the other N properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiKamokuZandaka.HasseiGaku9Column.ColumnName) = value
            End Set
        End Property

    End Class

End Class
