' Gives each row of the C_ZaiBumonKyotsuhiHaifu table a pair of members per nullable column: a
' function that reports whether the column holds DBNull, and a sub that stores DBNull into it.
' Both members of a pair reach the column the same way, by reading its name from the row's
' tableC_ZaiBumonKyotsuhiHaifu field and passing it to DataRow.IsNull or to the DataRow string
' indexer. After HyoKbn, LevelKbn, SeifuKbn and ShukeisakiNaibuID, the columns come in numbered
' sets from 1 to 10 of KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka,
' HaifuHasseiGaku and HaifuRuikeiGaku, each ending in KessanNashi. No member keeps state of its
' own; each one reads or writes the row's stored values, so a Set call is seen by the next Is call
' on the same row. Option Strict Off allows implicit narrowing conversions and late binding in
' this file, while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits DataSet

    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits DataRow

        ''' <summary>
        ''' Clears HyoKbn by writing DBNull through the row's string indexer, so the write takes the
        ''' same path as any other value. ColumnChanging and ColumnChanged fire, and outside
        ''' BeginEdit an Unchanged row becomes Modified.
        ''' </summary>
        Public Sub SetHyoKbnNull()
            ' System.Convert.DBNull is the same object as DBNull.Value, so DataRow.IsNull reports
            ' True for HyoKbn after this assignment until another value is written.
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only while LevelKbn holds DBNull. Any stored value of the column's type,
        ''' zero included, counts as a value and gives False.
        ''' </summary>
        Public Function IsLevelKbnNull() As Boolean
            ' IsNull reads the row's default version: the proposed value while an edit is open,
            ' otherwise the current one. On a deleted row it throws
            ' DeletedRowInaccessibleException, and on a row removed from its table it throws
            ' RowNotInTableException, instead of answering.
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.LevelKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Pairs with IsLevelKbnNull. For example, if the column holds 3, IsLevelKbnNull returns
        ''' False; after this sub it returns True until some other value is stored.
        ''' </summary>
        Public Sub SetLevelKbnNull()
            ' The column is found by ColumnName on every call, so the name string is resolved
            ' through the table's Columns collection each time rather than the DataColumn object
            ' being used directly.
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.LevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets a caller test SeifuKbn before treating it as a value, since DBNull is not a value
        ''' of the column's data type and cannot be converted to one.
        ''' </summary>
        Public Function IsSeifuKbnNull() As Boolean
            ' Only reads the row. No event fires and RowState does not change, so this check can
            ' be called freely before deciding whether to write.
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.SeifuKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Inside a BeginEdit/EndEdit block, this write changes only the proposed version.
        ''' CancelEdit then restores the earlier SeifuKbn value, and IsSeifuKbnNull reports on that
        ''' value again.
        ''' </summary>
        Public Sub SetSeifuKbnNull()
            ' Column constraints apply to DBNull as to any other value, so the result of this
            ' assignment depends on how the table defines SeifuKbn.
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.SeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether ShukeisakiNaibuID holds DBNull in the row's default version, by the same
        ''' IsNull path as every other check here.
        ''' </summary>
        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.ShukeisakiNaibuIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' On an Unchanged row, this sub marks the row Modified. RejectChanges then brings back the
        ''' original ShukeisakiNaibuID, while AcceptChanges makes DBNull the new original value.
        ''' </summary>
        Public Sub SetShukeisakiNaibuIDNull()
            ' Assigning through the indexer on a deleted row throws
            ' DeletedRowInaccessibleException, so this sub can be used only on rows that have not
            ' been deleted.
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Opens the set numbered 1. Its six KessanNashi columns each get an Is function and a Set
        ''' sub in the same order, and sets 2 onward repeat this layout with only the digit changed.
        ''' </summary>
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears only KarikataHasseiGaku1KessanNashi. Nothing here recalculates or clears the
        ''' other columns of set 1, so keeping the set consistent is left to the caller.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            ' Worked example: on an Unchanged row holding 500 in this column,
            ' IsKarikataHasseiGaku1KessanNashiNull returns False. After this line it returns True,
            ' and RowState is Modified.
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Answers for KashikataHasseiGaku1KessanNashi alone. A True result says nothing about the
        ''' neighbouring columns of set 1.
        ''' </summary>
        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks HasseiGaku1KessanNashi independently of the two columns before it. The column
        ''' holds whatever was stored, not a value computed from them.
        ''' </summary>
        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Writing DBNull here leaves KarikataHasseiGaku1KessanNashi and
        ''' KashikataHasseiGaku1KessanNashi unchanged, whatever they hold.
        ''' </summary>
        Public Sub SetHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether Zandaka1KessanNashi holds DBNull. A stored 0 gives False, so null and
        ''' zero stay distinct.
        ''' </summary>
        Public Function IsZandaka1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' ColumnChanging handlers on the table see DBNull as the proposed value for
        ''' Zandaka1KessanNashi and can react before the value is committed to the row.
        ''' </summary>
        Public Sub SetZandaka1KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks HaifuHasseiGaku1KessanNashi by name through the table field, exactly as every
        ''' other check in this class does.
        ''' </summary>
        Public Function IsHaifuHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports on HaifuRuikeiGaku1KessanNashi, the last column of set 1. The Is/Set pairs for
        ''' set 2 follow in the same column order.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HaifuRuikeiGaku1KessanNashi only. Earlier HaifuHasseiGaku values are not touched,
        ''' whatever relation the names suggest.
        ''' </summary>
        Public Sub SetHaifuRuikeiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 2. The digit in the method name and the digit in the ColumnName
        ''' reference select the same column, so any edit to one pair must keep both in step.
        ''' </summary>
        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' On a row still Added and not yet accepted, this write leaves RowState as Added, because
        ''' only Unchanged rows move to Modified.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in KashikataHasseiGaku2KessanNashi through the indexer, so a later
        ''' GetChanges on the data set includes this row if it was Unchanged before.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports on Zandaka2KessanNashi in the default version, so during an open edit it answers
        ''' for the value just proposed rather than the committed one.
        ''' </summary>
        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HaifuHasseiGaku2KessanNashi. Calling it again on an already null column stores
        ''' DBNull again and still raises the column events.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 3, with the same six columns and order as sets 1 and 2.
        ''' </summary>
        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Example: a row is loaded, accepted and Unchanged; after this sub, RowState is Modified
        ''' and the original version of KarikataHasseiGaku3KessanNashi keeps the loaded value.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Answers only for Zandaka3KessanNashi. Other sets' Zandaka columns are separate columns
        ''' and are checked by their own functions.
        ''' </summary>
        Public Function IsZandaka3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka3KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HaifuHasseiGaku3KessanNashi through the string indexer, which looks the name up
        ''' afresh on each call, as the other Set subs do.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 4. Each check returns a plain Boolean and never reads the
        ''' column's value as its data type.
        ''' </summary>
        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' ColumnChanged handlers for KarikataHasseiGaku4KessanNashi run after this assignment, and
        ''' DBNull is the value they see.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Zandaka4KessanNashi null and zero are different results here: 0 gives False, and only
        ''' DBNull gives True.
        ''' </summary>
        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka4KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 5. Like every check in this class, these calls only read and
        ''' leave RowState and row versions as they are.
        ''' </summary>
        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears KashikataHasseiGaku5KessanNashi. If the column does not allow nulls, the row
        ''' rejects this assignment as it would reject any invalid value.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports on Zandaka5KessanNashi in the row's default version. A deleted row throws rather
        ''' than returning False.
        ''' </summary>
        Public Function IsZandaka5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 6, the same six-column layout again with the digit 6 in every
        ''' method and column name.
        ''' </summary>
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HasseiGaku6KessanNashi without touching KarikataHasseiGaku6KessanNashi or
        ''' KashikataHasseiGaku6KessanNashi.
        ''' </summary>
        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks HaifuRuikeiGaku6KessanNashi, the last column of set 6, before the Is/Set pairs
        ''' for set 7 begin.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 7. A row taken from NewRow and not yet added can still be
        ''' checked, because its values are held in its new record.
        ''' </summary>
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' After this sub, DataRow.HasVersion(Original) stays True on a previously accepted row, so
        ''' the value that was cleared can still be read from the original version.
        ''' </summary>
        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka7KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports on HaifuRuikeiGaku7KessanNashi only, with the same exceptions as the other
        ''' checks for deleted or removed rows.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 8. The six pairs follow the same order as every earlier set.
        ''' </summary>
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Example: a row holds 120 in HasseiGaku8KessanNashi, and this sub runs; AcceptChanges
        ''' then leaves DBNull as both the current and the original value.
        ''' </summary>
        Public Sub SetHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Answers for HaifuRuikeiGaku8KessanNashi in the current or proposed version, never the
        ''' original one.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 9, the last set in this class to carry all six columns through
        ''' HaifuRuikeiGaku9KessanNashi.
        ''' </summary>
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears HasseiGaku9KessanNashi through the string indexer; the change takes effect only
        ''' on this row and the other rows of the table are unaffected.
        ''' </summary>
        Public Sub SetHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsHaifuHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports on HaifuRuikeiGaku9KessanNashi, the last column of set 9, just before the pairs
        ''' for set 10 start.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Begins the set numbered 10, whose Is/Set pairs follow the same per-column pattern as
        ''' every earlier set.
        ''' </summary>
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks HasseiGaku10KessanNashi, independently of the KarikataHasseiGaku10KessanNashi and
        ''' KashikataHasseiGaku10KessanNashi columns that precede it.
        ''' </summary>
        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function

        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether Zandaka10KessanNashi holds DBNull. The pair for this column closes the
        ''' row class, and no member after it adds any behaviour.
        ''' </summary>
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10KessanNashiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears Zandaka10KessanNashi. As with every Set sub here, the row's RowState, change
        ''' tracking and column events react as they do for any value written through the indexer.
        ''' </summary>
        Public Sub SetZandaka10KessanNashiNull()
            ' Assigning Convert.DBNull makes IsZandaka10KessanNashiNull return True, until another
            ' value is written or RejectChanges or CancelEdit restores the earlier one.
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

End Class
