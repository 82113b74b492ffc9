' Gives typed and untyped read/write access to the cells of one C_ZaiProjectGokeiZandaka row
' inside the CZaiProjectGokeiZandakaData DataSet. It covers the numbered amount columns with
' suffixes 11 to 13, plus RowVersion, LastUpdateUserID and LastUpdateTime. Most columns get a pair
' of properties: an N-prefixed Object property that reads and writes the cell exactly as the
' DataRow holds it, DBNull included, and a typed property that converts on read and rewraps an
' InvalidCastException as a StrongTypingException. The Is...Null functions and Set...Null subs
' further down test for and store DBNull by column name. Every accessor reaches its cell through
' the row's tableC_ZaiProjectGokeiZandaka reference and that column's ColumnName, so the only
' state involved is the underlying DataRow itself.
Option Strict Off
Option Explicit On
Partial Public Class CZaiProjectGokeiZandakaData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiProjectGokeiZandakaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed getter for HaifuRuikeiGaku11. The raw cell value is handed to the NullReplace NDec
        ''' helper. Only an InvalidCastException raised on that path becomes a
        ''' StrongTypingException; any other exception type reaches the caller unchanged.
        ''' </summary>
        Public Property HaifuRuikeiGaku11() As Decimal
            Get
                Try
                    ' The name comes from the column object's ColumnName at call time, so the
                    ' lookup follows the column even if it is renamed. The DataRow indexer then
                    ' resolves that name back to the column on every call.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is passed as the inner exception, so its
                    ' details stay available to whoever catches the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. For an attached row that is Unchanged and not inside
                ' BeginEdit, the write also moves RowState to Modified.
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped counterpart of KarikataHasseiGaku12. It returns the stored object as is, so an
        ''' empty cell comes back as DBNull.Value instead of passing through NDec, which lets
        ''' callers tell an empty cell from a stored amount.
        ''' </summary>
        Public Property NKarikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object, including DBNull.Value to clear the cell. The DataRow
                ' converts the value to the column's DataType and throws an ArgumentException if
                ' the conversion is impossible.
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as NKarikataHasseiGaku12, so a write through either property is seen
        ''' by the other. For example, after KarikataHasseiGaku12 = 1500.25D, NKarikataHasseiGaku12
        ''' returns the stored 1500.25 as an Object.
        ''' </summary>
        Public Property KarikataHasseiGaku12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal argument can never be DBNull, so this setter cannot clear the cell; to
                ' empty it, assign DBNull.Value through NKarikataHasseiGaku12.
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every N-prefixed property here, this does no conversion and no exception wrapping.
        ''' Reading it on a row in the Deleted state throws DeletedRowInaccessibleException straight
        ''' from the DataRow indexer.
        ''' </summary>
        Public Property NKashikataHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same NDec-based read and StrongTypingException rewrap as KarikataHasseiGaku12,
        ''' applied to the KashikataHasseiGaku12 column.
        ''' </summary>
        Public Property KashikataHasseiGaku12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' HasseiGaku12 is a cell of its own. Nothing in this class derives it from
        ''' KarikataHasseiGaku12 or KashikataHasseiGaku12, so any relation between those values has
        ''' to be kept by the code that fills the row.
        ''' </summary>
        Public Property NHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed read of HasseiGaku12 through NDec. The setter below stores the Decimal as given,
        ''' with no rounding or sign handling in this class.
        ''' </summary>
        Public Property HasseiGaku12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped access to Zandaka12, needed whenever a caller must distinguish DBNull from a
        ''' stored number.
        ''' </summary>
        Public Property NZandaka12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Zandaka12 is stored, not computed: this getter only reads the cell, and writing
        ''' HasseiGaku12 or the other amounts leaves it untouched.
        ''' </summary>
        Public Property Zandaka12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to HaifuHasseiGaku12, following the same N-prefix pattern as the other
        ''' amount columns.
        ''' </summary>
        Public Property NHaifuHasseiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed HaifuHasseiGaku12. A write here changes only this cell; HaifuRuikeiGaku12 is a
        ''' separate column and is not updated from it.
        ''' </summary>
        Public Property HaifuHasseiGaku12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku12. Assigning DBNull.Value here is the way to empty the
        ''' cell, since the typed setter only takes a Decimal.
        ''' </summary>
        Public Property NHaifuRuikeiGaku12() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed HaifuRuikeiGaku12 through NDec. Like HaifuRuikeiGaku11, it is an independent
        ''' stored value with no link in this class to the 11 column.
        ''' </summary>
        Public Property HaifuRuikeiGaku12() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 13-suffixed columns repeat the 12 pattern one for one. Adding another numbered set
        ''' means writing both the N-prefixed and the typed property and pointing each at the
        ''' matching Column property of the table.
        ''' </summary>
        Public Property NKarikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KarikataHasseiGaku13. Its catch only turns InvalidCastException into
        ''' StrongTypingException, matching the other amount getters.
        ''' </summary>
        Public Property KarikataHasseiGaku13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped KashikataHasseiGaku13; the value comes back exactly as stored, DBNull included.
        ''' </summary>
        Public Property NKashikataHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed KashikataHasseiGaku13 read through NDec, with the same StrongTypingException
        ''' rewrap as the other amount getters.
        ''' </summary>
        Public Property KashikataHasseiGaku13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HasseiGaku13, for callers that need to store or detect DBNull.
        ''' </summary>
        Public Property NHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed HasseiGaku13. Like HasseiGaku12, it is stored separately from the Karikata and
        ''' Kashikata cells of the same suffix.
        ''' </summary>
        Public Property HasseiGaku13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to Zandaka13.
        ''' </summary>
        Public Property NZandaka13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Zandaka13. Writing the 13 amounts does not recompute this cell; it changes only
        ''' when assigned directly.
        ''' </summary>
        Public Property Zandaka13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuHasseiGaku13.
        ''' </summary>
        Public Property NHaifuHasseiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed HaifuHasseiGaku13 through NDec.
        ''' </summary>
        Public Property HaifuHasseiGaku13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to HaifuRuikeiGaku13, the last of the numbered amount pairs in this class.
        ''' </summary>
        Public Property NHaifuRuikeiGaku13() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed HaifuRuikeiGaku13 through NDec. A write sets only this cell.
        ''' </summary>
        Public Property HaifuRuikeiGaku13() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Because the typed RowVersion getter casts directly, this property is the only accessor
        ''' here that can read an empty RowVersion cell without an exception.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the amount columns, RowVersion does not go through a NullReplace helper. CType to
        ''' Byte() on DBNull.Value raises InvalidCastException, which is rewrapped as
        ''' StrongTypingException, so check NRowVersion for DBNull first when the cell may be empty.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiProjectGokeiZandaka.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableC_ZaiProjectGokeiZandaka.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to LastUpdateUserID, returning DBNull.Value when the cell is empty.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' LastUpdateUserID is read through NStr, the String-returning helper from the same
        ''' NullReplace class that supplies NDec for the amounts.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to LastUpdateTime. Use this to test for DBNull before calling the typed
        ''' getter.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Under VB conversion rules, CType to Date on DBNull.Value throws InvalidCastException, so
        ''' an empty LastUpdateTime surfaces as a StrongTypingException.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Stores the Date as given. The DataRow then converts it to the column's DataType,
                ' throwing ArgumentException if that conversion fails.
                Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' DataRow.IsNull by column name checks the current version of the cell for DBNull. It is
        ''' the read side of the pair whose write side is SetJimushoIDNull below.
        ''' </summary>
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.JimushoIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. The write goes through the indexer,
        ''' so it raises the same column-change events and RowState change as any other write.
        ''' </summary>
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Is/Set pairs work for any column type, because both go through the untyped indexer
        ''' and test or store DBNull rather than a typed value.
        ''' </summary>
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.NaibuIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' After this call, IsNaibuIDNull returns True until a value is written again through the
        ''' indexer or a property.
        ''' </summary>
        Public Sub SetNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.BumonNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetBumonNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks only for DBNull. A BumonCode cell that holds an empty string is not null, so this
        ''' returns False for it.
        ''' </summary>
        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.BumonCodeColumn.ColumnName)
        End Function

        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.BumonNameColumn.ColumnName)
        End Function

        Public Sub SetBumonNameNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same IsNull-by-name test, applied to the KamokuKbn column.
        ''' </summary>
        Public Function IsKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KamokuKbnColumn.ColumnName)
        End Function

        Public Sub SetKamokuKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGokeiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.GokeiNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetGokeiNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same IsNull-by-name test, applied to the GokeiCode column.
        ''' </summary>
        Public Function IsGokeiCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeColumn.ColumnName)
        End Function

        Public Sub SetGokeiCodeNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' GokeiCodeChar has its own cell and its own null test, separate from GokeiCode; clearing
        ''' one does not clear the other.
        ''' </summary>
        Public Function IsGokeiCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeCharColumn.ColumnName)
        End Function

        Public Sub SetGokeiCodeCharNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGokeiHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.GokeiHyojiNameColumn.ColumnName)
        End Function

        Public Sub SetGokeiHyojiNameNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.GokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same IsNull-by-name test, applied to the YosoKbn column.
        ''' </summary>
        Public Function IsYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.YosoKbnColumn.ColumnName)
        End Function

        Public Sub SetYosoKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.YosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KariKashiKbnColumn.ColumnName)
        End Function

        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HyoKbnColumn.ColumnName)
        End Function

        Public Sub SetHyoKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.LevelKbnColumn.ColumnName)
        End Function

        Public Sub SetLevelKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.LevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.SeifuKbnColumn.ColumnName)
        End Function

        Public Sub SetSeifuKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.SeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same IsNull-by-name test, applied to the ShukeisakiNaibuID column.
        ''' </summary>
        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.ShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KiKbnColumn.ColumnName)
        End Function

        Public Sub SetKiKbnNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks KishuZandaka for DBNull; HaifuKishuZandaka below is a separate column with its
        ''' own pair.
        ''' </summary>
        Public Function IsKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KishuZandakaColumn.ColumnName)
        End Function

        Public Sub SetKishuZandakaNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHaifuKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuKishuZandakaColumn.ColumnName)
        End Function

        Public Sub SetHaifuKishuZandakaNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuKishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The suffix-1 and suffix-2 amount columns are reached here only through Is/Set...Null,
        ''' which work without any typed property.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in KarikataHasseiGaku1. For example, after this call
        ''' IsKarikataHasseiGaku1Null returns True, and any other amount cell is unchanged.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks Zandaka1 for DBNull. As with the other numbered columns, nothing here computes
        ''' the balance from the amount cells.
        ''' </summary>
        Public Function IsZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka1Column.ColumnName)
        End Function

        Public Sub SetZandaka1Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku1Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku1Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Suffix-2 null tests follow the same pattern as suffix 1, one Is/Set pair per column.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks Zandaka2 for DBNull.
        ''' </summary>
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka2Column.ColumnName)
        End Function

        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku2Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only when the HaifuRuikeiGaku2 cell currently holds DBNull.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName)
        End Function
    End Class

End Class
