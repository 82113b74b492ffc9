Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonZandakaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnKamokuCode As Global.System.Data.DataColumn
        
        Private columnKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnKamokuHyojiName As Global.System.Data.DataColumn
        
        Private columnKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnHyoKbn As Global.System.Data.DataColumn
        
        Private columnLevelKbn As Global.System.Data.DataColumn
        
        Private columnSeifuKbn As Global.System.Data.DataColumn
        
        Private columnShukeisakiNaibuID As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka1KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku1KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka2KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku2KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka3KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku3KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka4KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku4KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka5KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku5KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka6KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku6KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka7KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku7KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka8KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku8KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka9KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku9KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka10KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku10KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka11KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku11KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka12KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku12KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnZandaka13KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku13KessanNashi As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnZandaka1 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku1 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku1 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnZandaka2 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku2 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku2 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnZandaka3 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku3 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku3 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnZandaka4 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku4 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku4 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnZandaka5 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku5 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku5 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnZandaka6 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku6 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku6 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnZandaka7 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku7 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku7 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnZandaka8 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku8 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku8 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnZandaka9 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku9 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku9 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnZandaka10 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku10 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku10 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnZandaka11 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku11 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku11 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnZandaka12 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku12 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku12 As Global.System.Data.DataColumn
        
        Private columnKarikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnKashikataHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnZandaka13 As Global.System.Data.DataColumn
        
        Private columnHaifuHasseiGaku13 As Global.System.Data.DataColumn
        
        Private columnHaifuRuikeiGaku13 As Global.System.Data.DataColumn
        
        Friend Sub InitVars()
            Me.columnBumonNaibuID = Me.Columns("BumonNaibuID")
            Me.columnKamokuNaibuID = Me.Columns("KamokuNaibuID")
            Me.columnBumonCode = Me.Columns("BumonCode")
            Me.columnKamokuCode = Me.Columns("KamokuCode")
            Me.columnKamokuCodeChar = Me.Columns("KamokuCodeChar")
            Me.columnKamokuHyojiName = Me.Columns("KamokuHyojiName")
            Me.columnKariKashiKbn = Me.Columns("KariKashiKbn")
            Me.columnHyoKbn = Me.Columns("HyoKbn")
            Me.columnLevelKbn = Me.Columns("LevelKbn")
            Me.columnSeifuKbn = Me.Columns("SeifuKbn")
            Me.columnShukeisakiNaibuID = Me.Columns("ShukeisakiNaibuID")
            Me.columnKarikataHasseiGaku1KessanNashi = Me.Columns("KarikataHasseiGaku1KessanNashi")
            Me.columnKashikataHasseiGaku1KessanNashi = Me.Columns("KashikataHasseiGaku1KessanNashi")
            Me.columnHasseiGaku1KessanNashi = Me.Columns("HasseiGaku1KessanNashi")
            Me.columnZandaka1KessanNashi = Me.Columns("Zandaka1KessanNashi")
            Me.columnHaifuHasseiGaku1KessanNashi = Me.Columns("HaifuHasseiGaku1KessanNashi")
            Me.columnHaifuRuikeiGaku1KessanNashi = Me.Columns("HaifuRuikeiGaku1KessanNashi")
            Me.columnKarikataHasseiGaku2KessanNashi = Me.Columns("KarikataHasseiGaku2KessanNashi")
            Me.columnKashikataHasseiGaku2KessanNashi = Me.Columns("KashikataHasseiGaku2KessanNashi")
            Me.columnHasseiGaku2KessanNashi = Me.Columns("HasseiGaku2KessanNashi")
            Me.columnZandaka2KessanNashi = Me.Columns("Zandaka2KessanNashi")
            Me.columnHaifuHasseiGaku2KessanNashi = Me.Columns("HaifuHasseiGaku2KessanNashi")
            Me.columnHaifuRuikeiGaku2KessanNashi = Me.Columns("HaifuRuikeiGaku2KessanNashi")
            Me.columnKarikataHasseiGaku3KessanNashi = Me.Columns("KarikataHasseiGaku3KessanNashi")
            Me.columnKashikataHasseiGaku3KessanNashi = Me.Columns("KashikataHasseiGaku3KessanNashi")
            Me.columnHasseiGaku3KessanNashi = Me.Columns("HasseiGaku3KessanNashi")
            Me.columnZandaka3KessanNashi = Me.Columns("Zandaka3KessanNashi")
            Me.columnHaifuHasseiGaku3KessanNashi = Me.Columns("HaifuHasseiGaku3KessanNashi")
            Me.columnHaifuRuikeiGaku3KessanNashi = Me.Columns("HaifuRuikeiGaku3KessanNashi")
            Me.columnKarikataHasseiGaku4KessanNashi = Me.Columns("KarikataHasseiGaku4KessanNashi")
            Me.columnKashikataHasseiGaku4KessanNashi = Me.Columns("KashikataHasseiGaku4KessanNashi")
            Me.columnHasseiGaku4KessanNashi = Me.Columns("HasseiGaku4KessanNashi")
            Me.columnZandaka4KessanNashi = Me.Columns("Zandaka4KessanNashi")
            Me.columnHaifuHasseiGaku4KessanNashi = Me.Columns("HaifuHasseiGaku4KessanNashi")
            Me.columnHaifuRuikeiGaku4KessanNashi = Me.Columns("HaifuRuikeiGaku4KessanNashi")
            Me.columnKarikataHasseiGaku5KessanNashi = Me.Columns("KarikataHasseiGaku5KessanNashi")
            Me.columnKashikataHasseiGaku5KessanNashi = Me.Columns("KashikataHasseiGaku5KessanNashi")
            Me.columnHasseiGaku5KessanNashi = Me.Columns("HasseiGaku5KessanNashi")
            Me.columnZandaka5KessanNashi = Me.Columns("Zandaka5KessanNashi")
            Me.columnHaifuHasseiGaku5KessanNashi = Me.Columns("HaifuHasseiGaku5KessanNashi")
            Me.columnHaifuRuikeiGaku5KessanNashi = Me.Columns("HaifuRuikeiGaku5KessanNashi")
            Me.columnKarikataHasseiGaku6KessanNashi = Me.Columns("KarikataHasseiGaku6KessanNashi")
            Me.columnKashikataHasseiGaku6KessanNashi = Me.Columns("KashikataHasseiGaku6KessanNashi")
            Me.columnHasseiGaku6KessanNashi = Me.Columns("HasseiGaku6KessanNashi")
            Me.columnZandaka6KessanNashi = Me.Columns("Zandaka6KessanNashi")
            Me.columnHaifuHasseiGaku6KessanNashi = Me.Columns("HaifuHasseiGaku6KessanNashi")
            Me.columnHaifuRuikeiGaku6KessanNashi = Me.Columns("HaifuRuikeiGaku6KessanNashi")
            Me.columnKarikataHasseiGaku7KessanNashi = Me.Columns("KarikataHasseiGaku7KessanNashi")
            Me.columnKashikataHasseiGaku7KessanNashi = Me.Columns("KashikataHasseiGaku7KessanNashi")
            Me.columnHasseiGaku7KessanNashi = Me.Columns("HasseiGaku7KessanNashi")
            Me.columnZandaka7KessanNashi = Me.Columns("Zandaka7KessanNashi")
            Me.columnHaifuHasseiGaku7KessanNashi = Me.Columns("HaifuHasseiGaku7KessanNashi")
            Me.columnHaifuRuikeiGaku7KessanNashi = Me.Columns("HaifuRuikeiGaku7KessanNashi")
            Me.columnKarikataHasseiGaku8KessanNashi = Me.Columns("KarikataHasseiGaku8KessanNashi")
            Me.columnKashikataHasseiGaku8KessanNashi = Me.Columns("KashikataHasseiGaku8KessanNashi")
            Me.columnHasseiGaku8KessanNashi = Me.Columns("HasseiGaku8KessanNashi")
            Me.columnZandaka8KessanNashi = Me.Columns("Zandaka8KessanNashi")
            Me.columnHaifuHasseiGaku8KessanNashi = Me.Columns("HaifuHasseiGaku8KessanNashi")
            Me.columnHaifuRuikeiGaku8KessanNashi = Me.Columns("HaifuRuikeiGaku8KessanNashi")
            Me.columnKarikataHasseiGaku9KessanNashi = Me.Columns("KarikataHasseiGaku9KessanNashi")
            Me.columnKashikataHasseiGaku9KessanNashi = Me.Columns("KashikataHasseiGaku9KessanNashi")
            Me.columnHasseiGaku9KessanNashi = Me.Columns("HasseiGaku9KessanNashi")
            Me.columnZandaka9KessanNashi = Me.Columns("Zandaka9KessanNashi")
            Me.columnHaifuHasseiGaku9KessanNashi = Me.Columns("HaifuHasseiGaku9KessanNashi")
            Me.columnHaifuRuikeiGaku9KessanNashi = Me.Columns("HaifuRuikeiGaku9KessanNashi")
            Me.columnKarikataHasseiGaku10KessanNashi = Me.Columns("KarikataHasseiGaku10KessanNashi")
            Me.columnKashikataHasseiGaku10KessanNashi = Me.Columns("KashikataHasseiGaku10KessanNashi")
            Me.columnHasseiGaku10KessanNashi = Me.Columns("HasseiGaku10KessanNashi")
            Me.columnZandaka10KessanNashi = Me.Columns("Zandaka10KessanNashi")
            Me.columnHaifuHasseiGaku10KessanNashi = Me.Columns("HaifuHasseiGaku10KessanNashi")
            Me.columnHaifuRuikeiGaku10KessanNashi = Me.Columns("HaifuRuikeiGaku10KessanNashi")
            Me.columnKarikataHasseiGaku11KessanNashi = Me.Columns("KarikataHasseiGaku11KessanNashi")
            Me.columnKashikataHasseiGaku11KessanNashi = Me.Columns("KashikataHasseiGaku11KessanNashi")
            Me.columnHasseiGaku11KessanNashi = Me.Columns("HasseiGaku11KessanNashi")
            Me.columnZandaka11KessanNashi = Me.Columns("Zandaka11KessanNashi")
            Me.columnHaifuHasseiGaku11KessanNashi = Me.Columns("HaifuHasseiGaku11KessanNashi")
            Me.columnHaifuRuikeiGaku11KessanNashi = Me.Columns("HaifuRuikeiGaku11KessanNashi")
            Me.columnKarikataHasseiGaku12KessanNashi = Me.Columns("KarikataHasseiGaku12KessanNashi")
            Me.columnKashikataHasseiGaku12KessanNashi = Me.Columns("KashikataHasseiGaku12KessanNashi")
            Me.columnHasseiGaku12KessanNashi = Me.Columns("HasseiGaku12KessanNashi")
            Me.columnZandaka12KessanNashi = Me.Columns("Zandaka12KessanNashi")
            Me.columnHaifuHasseiGaku12KessanNashi = Me.Columns("HaifuHasseiGaku12KessanNashi")
            Me.columnHaifuRuikeiGaku12KessanNashi = Me.Columns("HaifuRuikeiGaku12KessanNashi")
            Me.columnKarikataHasseiGaku13KessanNashi = Me.Columns("KarikataHasseiGaku13KessanNashi")
            Me.columnKashikataHasseiGaku13KessanNashi = Me.Columns("KashikataHasseiGaku13KessanNashi")
            Me.columnHasseiGaku13KessanNashi = Me.Columns("HasseiGaku13KessanNashi")
            Me.columnZandaka13KessanNashi = Me.Columns("Zandaka13KessanNashi")
            Me.columnHaifuHasseiGaku13KessanNashi = Me.Columns("HaifuHasseiGaku13KessanNashi")
            Me.columnHaifuRuikeiGaku13KessanNashi = Me.Columns("HaifuRuikeiGaku13KessanNashi")
            Me.columnKarikataHasseiGaku1 = Me.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = Me.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = Me.Columns("HasseiGaku1")
            Me.columnZandaka1 = Me.Columns("Zandaka1")
            Me.columnHaifuHasseiGaku1 = Me.Columns("HaifuHasseiGaku1")
            Me.columnHaifuRuikeiGaku1 = Me.Columns("HaifuRuikeiGaku1")
            Me.columnKarikataHasseiGaku2 = Me.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = Me.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = Me.Columns("HasseiGaku2")
            Me.columnZandaka2 = Me.Columns("Zandaka2")
            Me.columnHaifuHasseiGaku2 = Me.Columns("HaifuHasseiGaku2")
            Me.columnHaifuRuikeiGaku2 = Me.Columns("HaifuRuikeiGaku2")
            Me.columnKarikataHasseiGaku3 = Me.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = Me.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = Me.Columns("HasseiGaku3")
            Me.columnZandaka3 = Me.Columns("Zandaka3")
            Me.columnHaifuHasseiGaku3 = Me.Columns("HaifuHasseiGaku3")
            Me.columnHaifuRuikeiGaku3 = Me.Columns("HaifuRuikeiGaku3")
            Me.columnKarikataHasseiGaku4 = Me.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = Me.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = Me.Columns("HasseiGaku4")
            Me.columnZandaka4 = Me.Columns("Zandaka4")
            Me.columnHaifuHasseiGaku4 = Me.Columns("HaifuHasseiGaku4")
            Me.columnHaifuRuikeiGaku4 = Me.Columns("HaifuRuikeiGaku4")
            Me.columnKarikataHasseiGaku5 = Me.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = Me.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = Me.Columns("HasseiGaku5")
            Me.columnZandaka5 = Me.Columns("Zandaka5")
            Me.columnHaifuHasseiGaku5 = Me.Columns("HaifuHasseiGaku5")
            Me.columnHaifuRuikeiGaku5 = Me.Columns("HaifuRuikeiGaku5")
            Me.columnKarikataHasseiGaku6 = Me.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = Me.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = Me.Columns("HasseiGaku6")
            Me.columnZandaka6 = Me.Columns("Zandaka6")
            Me.columnHaifuHasseiGaku6 = Me.Columns("HaifuHasseiGaku6")
            Me.columnHaifuRuikeiGaku6 = Me.Columns("HaifuRuikeiGaku6")
            Me.columnKarikataHasseiGaku7 = Me.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = Me.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = Me.Columns("HasseiGaku7")
            Me.columnZandaka7 = Me.Columns("Zandaka7")
            Me.columnHaifuHasseiGaku7 = Me.Columns("HaifuHasseiGaku7")
            Me.columnHaifuRuikeiGaku7 = Me.Columns("HaifuRuikeiGaku7")
            Me.columnKarikataHasseiGaku8 = Me.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = Me.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = Me.Columns("HasseiGaku8")
            Me.columnZandaka8 = Me.Columns("Zandaka8")
            Me.columnHaifuHasseiGaku8 = Me.Columns("HaifuHasseiGaku8")
            Me.columnHaifuRuikeiGaku8 = Me.Columns("HaifuRuikeiGaku8")
            Me.columnKarikataHasseiGaku9 = Me.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = Me.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = Me.Columns("HasseiGaku9")
            Me.columnZandaka9 = Me.Columns("Zandaka9")
            Me.columnHaifuHasseiGaku9 = Me.Columns("HaifuHasseiGaku9")
            Me.columnHaifuRuikeiGaku9 = Me.Columns("HaifuRuikeiGaku9")
            Me.columnKarikataHasseiGaku10 = Me.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = Me.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = Me.Columns("HasseiGaku10")
            Me.columnZandaka10 = Me.Columns("Zandaka10")
            Me.columnHaifuHasseiGaku10 = Me.Columns("HaifuHasseiGaku10")
            Me.columnHaifuRuikeiGaku10 = Me.Columns("HaifuRuikeiGaku10")
            Me.columnKarikataHasseiGaku11 = Me.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = Me.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = Me.Columns("HasseiGaku11")
            Me.columnZandaka11 = Me.Columns("Zandaka11")
            Me.columnHaifuHasseiGaku11 = Me.Columns("HaifuHasseiGaku11")
            Me.columnHaifuRuikeiGaku11 = Me.Columns("HaifuRuikeiGaku11")
            Me.columnKarikataHasseiGaku12 = Me.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = Me.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = Me.Columns("HasseiGaku12")
            Me.columnZandaka12 = Me.Columns("Zandaka12")
            Me.columnHaifuHasseiGaku12 = Me.Columns("HaifuHasseiGaku12")
            Me.columnHaifuRuikeiGaku12 = Me.Columns("HaifuRuikeiGaku12")
            Me.columnKarikataHasseiGaku13 = Me.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = Me.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = Me.Columns("HasseiGaku13")
            Me.columnZandaka13 = Me.Columns("Zandaka13")
            Me.columnHaifuHasseiGaku13 = Me.Columns("HaifuHasseiGaku13")
            Me.columnHaifuRuikeiGaku13 = Me.Columns("HaifuRuikeiGaku13")
        End Sub
        
    End Class
    
End Class
