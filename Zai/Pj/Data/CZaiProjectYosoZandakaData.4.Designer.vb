Option Strict Off
Option Explicit On


Partial Public Class CZaiProjectYosoZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetKeihi7HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi7JikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi7JikkoYosangakuColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi7JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8ZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZengetsuZandakaColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8ZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8HasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8HasseiGakuColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8HasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8ZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZandakaColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8ZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8HaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZengetsuZandakaColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8HaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZengetsuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8HaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuHasseiGakuColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8HaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuHasseiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8HaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZandakaColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8HaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKeihi8JikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.Keihi8JikkoYosangakuColumn.ColumnName)
        End Function
        
        Public Sub SetKeihi8JikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8JikkoYosangakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class C_ZaiProjectYosoZandakaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiProjectYosoZandakaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As C_ZaiProjectYosoZandakaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As C_ZaiProjectYosoZandakaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub C_ZaiProjectYosoZandakaRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiProjectYosoZandakaRowChangeEvent)
End Class
