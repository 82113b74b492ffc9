' Gives typed rows of the work table a way to test and clear nullable columns, and defines the
' event data and handler for row changes. Each member looks up the column's name through the
' owning table's column property, then reads or writes the row by that name. Null is written as
' Convert.DBNull, which DataRow.IsNull reports as null, so most Set...Null methods have a matching
' Is...Null test. The event class carries a typed row and a DataRowAction to handlers of the
' delegate type.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits DataSet

    Partial Public Class C_ZaiProjectGokeiZandakaWorkRow
        Inherits DataRow

        ''' <summary>
        ''' Writing DBNull throws NoNullAllowedException if the column disallows nulls.
        ''' </summary>
        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku13Column.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when the stored value is DBNull. Check this before reading the value
        ''' through a typed property.
        ''' </summary>
        Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku13Column.ColumnName)
        End Function

        ''' <summary>
        ''' After this runs, IsHasseiGaku13Null returns True until a real value is written back.
        ''' </summary>
        Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku13Column.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' The column is resolved through the table's column property on each call, so the name is
        ''' never hard-coded here.
        ''' </summary>
        Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka13Column.ColumnName)
        End Function

        Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka13Column.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' HaifuHasseiGaku13 and HaifuRuikeiGaku13 are tested and cleared by the same name-based
        ''' DBNull pattern as the other amount columns.
        ''' </summary>
        Public Function IsHaifuHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku13Column.ColumnName)
        End Function

        Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku13Column.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsHaifuRuikeiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku13Column.ColumnName)
        End Function

        Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku13Column.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' A row whose GyoRenban is DBNull still exists in the table; only the value is empty.
        ''' </summary>
        Public Function IsGyoRenbanNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.GyoRenbanColumn.ColumnName)
        End Function

        Public Sub SetGyoRenbanNull()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.GyoRenbanColumn.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nothing here compares or advances RowVersion; it is tested and cleared like any other
        ''' column.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.RowVersionColumn.ColumnName) = Convert.DBNull
        End Sub

        ''' <summary>
        ''' LastUpdateUserID and LastUpdateTime are only tested or cleared here; no member in this
        ''' class fills them in.
        ''' </summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateUserIDColumn.ColumnName) = Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateTimeColumn.ColumnName) = Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''C_ZaiProjectGokeiZandakaWorkRowChangeEvent
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class C_ZaiProjectGokeiZandakaWorkRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Holds the row and action exactly as passed to the constructor; neither is checked for
        ''' Nothing.
        ''' </summary>
        Private eventRow As C_ZaiProjectGokeiZandakaWorkRow
        ''' <summary>
        ''' Set once in the constructor and never changed, since both properties are read-only.
        ''' </summary>
        Private eventAction As DataRowAction

        ''' <summary>
        ''' Whatever is passed is stored as is, so a handler may receive Nothing for the row.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiProjectGokeiZandakaWorkRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the same row reference the event was built with, so changes made through it
        ''' affect the table's row.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiProjectGokeiZandakaWorkRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells the handler which kind of change raised the event, as a DataRowAction value such
        ''' as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers receive the typed row, so no cast from DataRow is needed.
    ''' </summary>
    Public Delegate Sub C_ZaiProjectGokeiZandakaWorkRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectGokeiZandakaWorkRowChangeEvent)

End Class
