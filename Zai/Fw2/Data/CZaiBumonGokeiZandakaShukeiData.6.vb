' Adds paired helpers to the typed row class, one pair per amount column: an Is…Null function that
' reports whether the column currently holds DBNull, and a Set…Null sub that stores DBNull into
' it. Both halves of a pair find their column the same way. They read the column object from the
' row's table field, take its ColumnName, and pass that name to DataRow's name-based IsNull or to
' its string indexer. That table field is the only state they share. A Set call followed by the
' matching Is call on the same row returns True, and any later typed read of that column first
' needs an Is check. Option Strict Off allows late binding and implicit narrowing; Option Explicit
' On still forces every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class CZaiBumonGokeiZandakaShukeiData
  Inherits DataSet

  ''' <summary>
  ''' 部門合計残高集計(財務会計)行定義クラス
  ''' </summary>
  ''' <remarks></remarks>
  Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
    Inherits DataRow

    ''' <summary>
    ''' 貸方発生額_11月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
      ' DataRow.IsNull looks the name up in the owning table's Columns collection and returns True
      ' only when the stored value is DBNull.Value. A name the table does not contain raises
      ' ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_11月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku11KessanNashiNull()
      ' System.Convert.DBNull is the same singleton as DBNull.Value, so this write is exactly what
      ' IsKashikataHasseiGaku11KessanNashiNull tests for.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_11月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku11KessanNashiNull() As Boolean
      ' A stored amount of 0 is not null. A row holding 0 here returns False, and only an explicit
      ' DBNull returns True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_11月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku11KessanNashiNull()
      ' The write goes through DataRow's string indexer, so it can fail with
      ' NoNullAllowedException if this column's AllowDBNull is False.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_11月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka11KessanNashiNull() As Boolean
      ' Inside BeginEdit the check reads the proposed version. SetZandaka11KessanNashiNull
      ' followed by this call in the same edit therefore returns True before EndEdit.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_11月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka11KessanNashiNull()
      ' Assigning through the indexer raises the table's ColumnChanging and ColumnChanged events,
      ' so handlers see DBNull as the new value.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_11月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku11KessanNashiNull() As Boolean
      ' If the table field is Nothing, the member access throws NullReferenceException before any
      ' column lookup happens.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_11月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku11KessanNashiNull()
      ' A column marked ReadOnly rejects this assignment with ReadOnlyException, and the row keeps
      ' its previous value.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_11月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku11KessanNashiNull() As Boolean
      ' On a row in the Deleted state the default version cannot be read, so this check throws
      ' DeletedRowInaccessibleException instead of returning.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_11月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku11KessanNashiNull()
      ' Only the one named column is cleared. The 12 and 13 KessanNashi columns and the monthly
      ' columns of this row keep their values.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_12月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
      ' Example: a row holding 5000 returns False. After SetKarikataHasseiGaku12KessanNashiNull it
      ' returns True, and CDec on the raw value would then throw InvalidCastException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_12月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku12KessanNashiNull()
      ' For an attached row in the Unchanged state, this write moves RowState to Modified. An
      ' Added row stays Added.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_12月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
      ' The name is read from the column object on every call, so the lookup still matches if that
      ' column's ColumnName is changed at run time.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_12月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku12KessanNashiNull()
      ' Writing DBNull to a row that is in the Deleted state throws
      ' DeletedRowInaccessibleException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_12月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku12KessanNashiNull() As Boolean
      ' The result reflects only this row's current value and says nothing about other rows in the
      ' table.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_12月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku12KessanNashiNull()
      ' The same event pair and AllowDBNull rule that apply to any indexer write apply here.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_12月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka12KessanNashiNull() As Boolean
      ' Callers should use this check before converting Zandaka12KessanNashi to a number, because
      ' DBNull cannot be cast to a numeric type.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_12月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka12KessanNashiNull()
      ' Stores DBNull rather than zero, so IsZandaka12KessanNashiNull can tell a cleared balance
      ' from a zero balance.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_12月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku12KessanNashiNull() As Boolean
      ' The name lookup goes through the table field of this row, not through any other table in
      ' the DataSet.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_12月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku12KessanNashiNull()
      ' During BeginEdit this change stays in the proposed version. CancelEdit restores the
      ' earlier value.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_12月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku12KessanNashiNull() As Boolean
      ' Returns True only for DBNull. An empty or zero amount in HaifuRuikeiGaku12KessanNashi
      ' reports False.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_12月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku12KessanNashiNull()
      ' If the column does not allow DBNull, the indexer write throws NoNullAllowedException
      ' instead of clearing the value.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_1月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
      ' The column object is read from the table field and only its name is passed on. A name
      ' missing from the table gives ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_1月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku13KessanNashiNull()
      ' After this call, IsKarikataHasseiGaku13KessanNashiNull on the same row returns True until
      ' a non-null value is written.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_1月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
      ' A row in the Deleted state makes this check throw DeletedRowInaccessibleException rather
      ' than return a Boolean.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_1月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku13KessanNashiNull()
      ' Fires ColumnChanging and ColumnChanged for KashikataHasseiGaku13KessanNashi, so a handler
      ' can observe or reject the DBNull.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_1月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku13KessanNashiNull() As Boolean
      ' Example: a value of -300 returns False. Only DBNull.Value makes the result True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_1月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku13KessanNashiNull()
      ' An attached Unchanged row becomes Modified, so a later data adapter update would send this
      ' null.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_1月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka13KessanNashiNull() As Boolean
      ' Within an open edit the proposed value is checked, which matches what
      ' SetZandaka13KessanNashiNull just wrote.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_1月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka13KessanNashiNull()
      ' A ReadOnly column rejects this write with ReadOnlyException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_1月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku13KessanNashiNull() As Boolean
      ' A Nothing table field causes NullReferenceException on the member access before IsNull
      ' runs.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_1月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku13KessanNashiNull()
      ' Clears only HaifuHasseiGaku13KessanNashi. The HaifuRuikei column of the same suffix is
      ' left as it is.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_1月開始残無_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku13KessanNashiNull() As Boolean
      ' Check this before a typed read, because converting DBNull to a number throws
      ' InvalidCastException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_1月開始残無_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku13KessanNashiNull()
      ' Convert.DBNull and DBNull.Value are the same object, so the matching Is function returns
      ' True afterwards.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_1月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku1Null() As Boolean
      ' The name-based overload of IsNull resolves the column through the row's own table, and an
      ' unknown name throws ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_1月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku1Null()
      ' Stores DBNull, not 0, so KarikataHasseiGaku1 can be told apart from a month with zero
      ' debit.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_1月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku1Null() As Boolean
      ' Example: after a row is filled with 1200 the result is False. After
      ' SetKashikataHasseiGaku1Null it is True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_1月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku1Null()
      ' Raises the table's column change events before and after the value is replaced.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_1月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku1Null() As Boolean
      ' Reads the default row version, which is the proposed value during an edit and the current
      ' value otherwise.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_1月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku1Null()
      ' Throws NoNullAllowedException when HasseiGaku1 has AllowDBNull set to False.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_1月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka1Null() As Boolean
      ' On a Deleted row this throws DeletedRowInaccessibleException instead of reporting the
      ' value.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_1月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka1Null()
      ' For a row that is part of a table, an Unchanged RowState becomes Modified after this
      ' write.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_1月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku1Null() As Boolean
      ' Zero is a real value here. Only DBNull makes this return True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_1月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku1Null()
      ' Clears just HaifuHasseiGaku1, and the other month 1 columns on the row are not touched.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_1月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku1Null() As Boolean
      ' If the table field is Nothing, NullReferenceException is thrown before the column name is
      ' read.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_1月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku1Null()
      ' A ReadOnly HaifuRuikeiGaku1 column makes this assignment throw ReadOnlyException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_2月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku2Null() As Boolean
      ' The column is resolved by name on each call through the table's Columns collection. A
      ' missing name raises ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_2月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku2Null()
      ' After this write, IsKarikataHasseiGaku2Null returns True for this row until another value
      ' is assigned.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_2月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku2Null() As Boolean
      ' Example: a stored 0 returns False and a stored DBNull returns True, so "no data" and
      ' "zero" stay distinct.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_2月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku2Null()
      ' Inside BeginEdit the DBNull becomes the proposed value, and CancelEdit brings back the
      ' prior amount.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_2月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku2Null() As Boolean
      ' Reading a Deleted row's default version throws DeletedRowInaccessibleException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_2月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku2Null()
      ' Fires ColumnChanging and ColumnChanged, so validation handlers on the table see this null
      ' assignment.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_2月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka2Null() As Boolean
      ' Use this guard before converting Zandaka2, since a cast of DBNull to a numeric type fails
      ' at run time.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_2月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka2Null()
      ' Can throw NoNullAllowedException if Zandaka2 is configured not to accept DBNull.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_2月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku2Null() As Boolean
      ' Only this row's HaifuHasseiGaku2 value is tested, and other rows are unaffected.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_2月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku2Null()
      ' Convert.DBNull is the DBNull.Value singleton, which is the exact value
      ' IsHaifuHasseiGaku2Null checks for.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_2月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku2Null() As Boolean
      ' A NullReferenceException results if the table field is Nothing when this runs.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_2月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku2Null()
      ' Writing to a Deleted row throws DeletedRowInaccessibleException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_3月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku3Null() As Boolean
      ' The lookup uses the name currently held by KarikataHasseiGaku3Column, so a run-time rename
      ' is picked up.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_3月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku3Null()
      ' Marks an attached Unchanged row as Modified. An Added row keeps the Added state.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_3月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku3Null() As Boolean
      ' Example: 750 returns False. After SetKashikataHasseiGaku3Null, the same row returns True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_3月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku3Null()
      ' A ReadOnly column rejects the DBNull with ReadOnlyException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_3月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku3Null() As Boolean
      ' During an open edit the proposed HasseiGaku3 value is the one tested.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_3月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku3Null()
      ' Stores DBNull, so a later IsHasseiGaku3Null call can distinguish "cleared" from "zero".
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_3月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka3Null() As Boolean
      ' Returns False for any stored number, including negative balances and zero.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_3月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka3Null()
      ' Raises the column change events on the table before the new DBNull value is kept.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_3月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku3Null() As Boolean
      ' An unknown column name gives ArgumentException from the Columns lookup.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_3月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku3Null()
      ' Throws NoNullAllowedException if HaifuHasseiGaku3 disallows DBNull.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_3月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku3Null() As Boolean
      ' Guard typed reads of HaifuRuikeiGaku3 with this check, because DBNull cannot be converted
      ' to a number.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_3月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku3Null()
      ' Only HaifuRuikeiGaku3 changes, and the other month 3 columns keep their values.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_4月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku4Null() As Boolean
      ' Checks the default version, which throws DeletedRowInaccessibleException for a Deleted
      ' row.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_4月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku4Null()
      ' After this assignment, IsKarikataHasseiGaku4Null returns True for the same row.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_4月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku4Null() As Boolean
      ' Example: 0 returns False and DBNull returns True. No other value maps to True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_4月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku4Null()
      ' Within BeginEdit this value is only proposed, and CancelEdit reverts it.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_4月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku4Null() As Boolean
      ' The table field must be set on this row, otherwise NullReferenceException is thrown.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_4月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku4Null()
      ' ReadOnly columns make this write throw ReadOnlyException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_4月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka4Null() As Boolean
      ' Tests only this row's Zandaka4, and sibling rows in the table are not consulted.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_4月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka4Null()
      ' An attached Unchanged row turns Modified, so the cleared balance is included in the row's
      ' changes.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_4月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku4Null() As Boolean
      ' Name lookup goes through the owning table's Columns, and a name not found there raises
      ' ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_4月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku4Null()
      ' Stores DBNull.Value, since Convert.DBNull refers to that same object.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_4月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku4Null() As Boolean
      ' Check this before any numeric conversion of HaifuRuikeiGaku4 to avoid
      ' InvalidCastException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_4月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku4Null()
      ' Fails with DeletedRowInaccessibleException when the row has been deleted.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_5月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku5Null() As Boolean
      ' During an edit the proposed KarikataHasseiGaku5 value is the one examined.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_5月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku5Null()
      ' Raises ColumnChanging and ColumnChanged, which lets a handler throw and cancel the
      ' assignment.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_5月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku5Null() As Boolean
      ' Example: a row holding 2400 returns False. Once SetKashikataHasseiGaku5Null has run, it
      ' returns True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_5月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku5Null()
      ' Throws NoNullAllowedException if the column's AllowDBNull is False.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_5月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku5Null() As Boolean
      ' A Deleted row makes this read throw DeletedRowInaccessibleException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_5月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku5Null()
      ' Clears HasseiGaku5 alone, and other months and columns on the row remain as they were.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_5月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka5Null() As Boolean
      ' Zero and negative balances both return False. Only DBNull returns True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_5月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka5Null()
      ' Moves an attached Unchanged row to Modified.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_5月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku5Null() As Boolean
      ' NullReferenceException occurs here when the table field is Nothing.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_5月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku5Null()
      ' ReadOnlyException is thrown if HaifuHasseiGaku5 is read-only.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_5月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku5Null() As Boolean
      ' Guards numeric reads of HaifuRuikeiGaku5, because DBNull cannot be cast to a number.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_5月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku5Null()
      ' After this call, IsHaifuRuikeiGaku5Null on this row returns True.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_6月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku6Null() As Boolean
      ' Column resolution is by name in this row's table, and a missing name causes
      ' ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_6月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku6Null()
      ' Within BeginEdit, CancelEdit restores the debit amount that this call replaced.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_6月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku6Null() As Boolean
      ' Example: 0 returns False and DBNull returns True for KashikataHasseiGaku6.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_6月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku6Null()
      ' Writing to a Deleted row throws DeletedRowInaccessibleException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_6月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku6Null() As Boolean
      ' Tests only this row, and the result for other rows may differ.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_6月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku6Null()
      ' Throws NoNullAllowedException when HasseiGaku6 does not accept DBNull.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_6月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka6Null() As Boolean
      ' The default version is read, which is the proposed value while an edit is open.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_6月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka6Null()
      ' Fires the table's column change events for Zandaka6.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka6Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_6月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku6Null() As Boolean
      ' Check this before converting HaifuHasseiGaku6, since DBNull cannot be turned into a
      ' number.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_6月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku6Null()
      ' Only HaifuHasseiGaku6 is cleared, and HaifuRuikeiGaku6 is left unchanged.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_6月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku6Null() As Boolean
      ' NullReferenceException is thrown if the table field is Nothing.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_6月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku6Null()
      ' An attached Unchanged row becomes Modified after this write.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku6Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_7月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku7Null() As Boolean
      ' A column name not present in the table raises ArgumentException from the lookup.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_7月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku7Null()
      ' Stores DBNull.Value, so the matching Is function returns True afterwards.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_7月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku7Null() As Boolean
      ' Example: 980 returns False, and after SetKashikataHasseiGaku7Null the same row returns
      ' True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_7月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku7Null()
      ' ReadOnlyException is raised if KashikataHasseiGaku7 is read-only.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_7月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku7Null() As Boolean
      ' Throws DeletedRowInaccessibleException on a Deleted row.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_7月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku7Null()
      ' Inside BeginEdit the null is only proposed until EndEdit commits it.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_7月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka7Null() As Boolean
      ' Returns False for zero, so an empty balance can only be signalled by DBNull.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_7月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka7Null()
      ' NoNullAllowedException results if Zandaka7 disallows DBNull.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka7Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_7月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku7Null() As Boolean
      ' During an edit the proposed HaifuHasseiGaku7 is what gets tested.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_7月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku7Null()
      ' Raises ColumnChanging and ColumnChanged on the table for this column.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_7月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku7Null() As Boolean
      ' Guard typed reads with this check, because converting DBNull throws InvalidCastException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_7月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku7Null()
      ' Marks an attached Unchanged row as Modified. A Detached row has no table changes to
      ' record.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku7Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_8月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku8Null() As Boolean
      ' A Nothing table field causes NullReferenceException before the name lookup.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_8月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku8Null()
      ' Clears KarikataHasseiGaku8 only, and the credit column for month 8 keeps its value.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_8月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku8Null() As Boolean
      ' Example: 0 returns False and DBNull returns True, so zero credit and missing credit are
      ' distinct.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_8月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku8Null()
      ' Throws DeletedRowInaccessibleException if the row has been deleted.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 発生額_8月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHasseiGaku8Null() As Boolean
      ' The column is found by its current name in the row's table, and an unknown name raises
      ' ArgumentException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8Column.ColumnName)
    End Function

    ''' <summary>
    ''' 発生額_8月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHasseiGaku8Null()
      ' ReadOnly columns reject this write with ReadOnlyException.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 残高_8月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsZandaka8Null() As Boolean
      ' Reads the default row version, so a Deleted row throws DeletedRowInaccessibleException.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8Column.ColumnName)
    End Function

    ''' <summary>
    ''' 残高_8月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetZandaka8Null()
      ' After this, IsZandaka8Null returns True for this row until a number is assigned.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka8Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦発生額_8月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuHasseiGaku8Null() As Boolean
      ' Only this row's HaifuHasseiGaku8 is examined.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦発生額_8月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuHasseiGaku8Null()
      ' NoNullAllowedException is thrown if the column's AllowDBNull is False.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 配賦累計額_8月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsHaifuRuikeiGaku8Null() As Boolean
      ' Check this first, because casting DBNull in HaifuRuikeiGaku8 to a number fails at run
      ' time.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8Column.ColumnName)
    End Function

    ''' <summary>
    ''' 配賦累計額_8月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetHaifuRuikeiGaku8Null()
      ' Inside an open edit, CancelEdit undoes this assignment.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku8Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 借方発生額_9月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKarikataHasseiGaku9Null() As Boolean
      ' Example: 150 returns False. After SetKarikataHasseiGaku9Null the same row returns True.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9Column.ColumnName)
    End Function

    ''' <summary>
    ''' 借方発生額_9月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKarikataHasseiGaku9Null()
      ' Fires the column change events, and an attached Unchanged row becomes Modified.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
    End Sub

    ''' <summary>
    ''' 貸方発生額_9月_is空
    ''' </summary>    
    ''' <remarks></remarks>
    Public Function IsKashikataHasseiGaku9Null() As Boolean
      ' Returns True only for DBNull. A NullReferenceException occurs if the table field is
      ' Nothing.
      Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9Column.ColumnName)
    End Function

    ''' <summary>
    ''' 貸方発生額_9月_空設定
    ''' </summary>    
    ''' <remarks></remarks>
    Public Sub SetKashikataHasseiGaku9Null()
      ' Convert.DBNull is DBNull.Value, which is exactly what IsKashikataHasseiGaku9Null tests
      ' for.
      Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
    End Sub

  End Class

End Class
