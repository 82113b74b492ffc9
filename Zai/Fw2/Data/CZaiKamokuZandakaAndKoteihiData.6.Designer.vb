Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsHendohi6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei7KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei8KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei9KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei10KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei11KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei12KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei13KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1Column.ColumnName)
        End Function
        
        Public Sub SetZandaka1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
