Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonKyotsuhiHaifuDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property KashikataHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku12KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka12KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku12KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku12KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku13KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka13KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku13KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku13KessanNashi
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku1
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku1
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku1
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka1
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku1
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku1
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku2
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku2
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku2
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka2
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku2
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku2
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku3
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku3
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku3
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka3
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku3
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku3
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku4
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku4
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku4
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka4
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku4
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku4
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku5
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku5
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku5
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka5
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku5
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku5
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku6
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku6
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku6
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka6
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku6
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku6
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku7
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku7
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku7
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka7
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku7
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku7
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku8
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku8
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku8
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka8
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku8
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku8
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku9
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku9
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku9
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka9
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku9
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku9
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku10
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku10
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku10
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka10
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku10
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku10
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku11
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku11
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku11
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka11
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku11
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku11
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku12
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku12
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku12
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka12
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku12
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku12
            End Get
        End Property
        
        Friend ReadOnly Property KarikataHasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13
            End Get
        End Property
        
        Friend ReadOnly Property KashikataHasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13
            End Get
        End Property
        
        Friend ReadOnly Property HasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku13
            End Get
        End Property
        
        Friend ReadOnly Property Zandaka13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka13
            End Get
        End Property
        
        Friend ReadOnly Property HaifuHasseiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku13
            End Get
        End Property
        
        Friend ReadOnly Property HaifuRuikeiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku13
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonKyotsuhiHaifuRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonKyotsuhiHaifuRow)
            End Get
        End Property
        
        Public Event C_ZaiBumonKyotsuhiHaifuRowChanged As C_ZaiBumonKyotsuhiHaifuRowChangeEventHandler
        
        Public Event C_ZaiBumonKyotsuhiHaifuRowChanging As C_ZaiBumonKyotsuhiHaifuRowChangeEventHandler
        
        Public Event C_ZaiBumonKyotsuhiHaifuRowDeleted As C_ZaiBumonKyotsuhiHaifuRowChangeEventHandler
        
        Public Event C_ZaiBumonKyotsuhiHaifuRowDeleting As C_ZaiBumonKyotsuhiHaifuRowChangeEventHandler
        
        Public Overloads Sub AddC_ZaiBumonKyotsuhiHaifuRow(ByVal row As C_ZaiBumonKyotsuhiHaifuRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddC_ZaiBumonKyotsuhiHaifuRow( _
                    ByVal KyotsuhiBumonNaibuID As Integer,  _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal KamokuNaibuID As Integer,  _
                    ByVal BumonCode As String,  _
                    ByVal KamokuCode As Integer,  _
                    ByVal KamokuCodeChar As String,  _
                    ByVal KamokuHyojiName As String,  _
                    ByVal KariKashiKbn As String,  _
                    ByVal HyoKbn As String,  _
                    ByVal LevelKbn As Integer,  _
                    ByVal SeifuKbn As String,  _
                    ByVal ShukeisakiNaibuID As Integer,  _
                    ByVal KarikataHasseiGaku1KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku1KessanNashi As Decimal,  _
                    ByVal HasseiGaku1KessanNashi As Decimal,  _
                    ByVal Zandaka1KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku1KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku1KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku2KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku2KessanNashi As Decimal,  _
                    ByVal HasseiGaku2KessanNashi As Decimal,  _
                    ByVal Zandaka2KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku2KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku2KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku3KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku3KessanNashi As Decimal,  _
                    ByVal HasseiGaku3KessanNashi As Decimal,  _
                    ByVal Zandaka3KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku3KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku3KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku4KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku4KessanNashi As Decimal,  _
                    ByVal HasseiGaku4KessanNashi As Decimal,  _
                    ByVal Zandaka4KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku4KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku4KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku5KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku5KessanNashi As Decimal,  _
                    ByVal HasseiGaku5KessanNashi As Decimal,  _
                    ByVal Zandaka5KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku5KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku5KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku6KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku6KessanNashi As Decimal,  _
                    ByVal HasseiGaku6KessanNashi As Decimal,  _
                    ByVal Zandaka6KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku6KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku6KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku7KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku7KessanNashi As Decimal,  _
                    ByVal HasseiGaku7KessanNashi As Decimal,  _
                    ByVal Zandaka7KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku7KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku7KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku8KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku8KessanNashi As Decimal,  _
                    ByVal HasseiGaku8KessanNashi As Decimal,  _
                    ByVal Zandaka8KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku8KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku8KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku9KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku9KessanNashi As Decimal,  _
                    ByVal HasseiGaku9KessanNashi As Decimal,  _
                    ByVal Zandaka9KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku9KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku9KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku10KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku10KessanNashi As Decimal,  _
                    ByVal HasseiGaku10KessanNashi As Decimal,  _
                    ByVal Zandaka10KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku10KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku10KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku11KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku11KessanNashi As Decimal,  _
                    ByVal HasseiGaku11KessanNashi As Decimal,  _
                    ByVal Zandaka11KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku11KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku11KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku12KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku12KessanNashi As Decimal,  _
                    ByVal HasseiGaku12KessanNashi As Decimal,  _
                    ByVal Zandaka12KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku12KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku12KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku13KessanNashi As Decimal,  _
                    ByVal KashikataHasseiGaku13KessanNashi As Decimal,  _
                    ByVal HasseiGaku13KessanNashi As Decimal,  _
                    ByVal Zandaka13KessanNashi As Decimal,  _
                    ByVal HaifuHasseiGaku13KessanNashi As Decimal,  _
                    ByVal HaifuRuikeiGaku13KessanNashi As Decimal,  _
                    ByVal KarikataHasseiGaku1 As Decimal,  _
                    ByVal KashikataHasseiGaku1 As Decimal,  _
                    ByVal HasseiGaku1 As Decimal,  _
                    ByVal Zandaka1 As Decimal,  _
                    ByVal HaifuHasseiGaku1 As Decimal,  _
                    ByVal HaifuRuikeiGaku1 As Decimal,  _
                    ByVal KarikataHasseiGaku2 As Decimal,  _
                    ByVal KashikataHasseiGaku2 As Decimal,  _
                    ByVal HasseiGaku2 As Decimal,  _
                    ByVal Zandaka2 As Decimal,  _
                    ByVal HaifuHasseiGaku2 As Decimal,  _
                    ByVal HaifuRuikeiGaku2 As Decimal,  _
                    ByVal KarikataHasseiGaku3 As Decimal,  _
                    ByVal KashikataHasseiGaku3 As Decimal,  _
                    ByVal HasseiGaku3 As Decimal,  _
                    ByVal Zandaka3 As Decimal,  _
                    ByVal HaifuHasseiGaku3 As Decimal,  _
                    ByVal HaifuRuikeiGaku3 As Decimal,  _
                    ByVal KarikataHasseiGaku4 As Decimal,  _
                    ByVal KashikataHasseiGaku4 As Decimal,  _
                    ByVal HasseiGaku4 As Decimal,  _
                    ByVal Zandaka4 As Decimal,  _
                    ByVal HaifuHasseiGaku4 As Decimal,  _
                    ByVal HaifuRuikeiGaku4 As Decimal,  _
                    ByVal KarikataHasseiGaku5 As Decimal,  _
                    ByVal KashikataHasseiGaku5 As Decimal,  _
                    ByVal HasseiGaku5 As Decimal,  _
                    ByVal Zandaka5 As Decimal,  _
                    ByVal HaifuHasseiGaku5 As Decimal,  _
                    ByVal HaifuRuikeiGaku5 As Decimal,  _
                    ByVal KarikataHasseiGaku6 As Decimal,  _
                    ByVal KashikataHasseiGaku6 As Decimal,  _
                    ByVal HasseiGaku6 As Decimal,  _
                    ByVal Zandaka6 As Decimal,  _
                    ByVal HaifuHasseiGaku6 As Decimal,  _
                    ByVal HaifuRuikeiGaku6 As Decimal,  _
                    ByVal KarikataHasseiGaku7 As Decimal,  _
                    ByVal KashikataHasseiGaku7 As Decimal,  _
                    ByVal HasseiGaku7 As Decimal,  _
                    ByVal Zandaka7 As Decimal,  _
                    ByVal HaifuHasseiGaku7 As Decimal,  _
                    ByVal HaifuRuikeiGaku7 As Decimal,  _
                    ByVal KarikataHasseiGaku8 As Decimal,  _
                    ByVal KashikataHasseiGaku8 As Decimal,  _
                    ByVal HasseiGaku8 As Decimal,  _
                    ByVal Zandaka8 As Decimal,  _
                    ByVal HaifuHasseiGaku8 As Decimal,  _
                    ByVal HaifuRuikeiGaku8 As Decimal,  _
                    ByVal KarikataHasseiGaku9 As Decimal,  _
                    ByVal KashikataHasseiGaku9 As Decimal,  _
                    ByVal HasseiGaku9 As Decimal,  _
                    ByVal Zandaka9 As Decimal,  _
                    ByVal HaifuHasseiGaku9 As Decimal,  _
                    ByVal HaifuRuikeiGaku9 As Decimal,  _
                    ByVal KarikataHasseiGaku10 As Decimal,  _
                    ByVal KashikataHasseiGaku10 As Decimal,  _
                    ByVal HasseiGaku10 As Decimal,  _
                    ByVal Zandaka10 As Decimal,  _
                    ByVal HaifuHasseiGaku10 As Decimal,  _
                    ByVal HaifuRuikeiGaku10 As Decimal,  _
                    ByVal KarikataHasseiGaku11 As Decimal,  _
                    ByVal KashikataHasseiGaku11 As Decimal,  _
                    ByVal HasseiGaku11 As Decimal,  _
                    ByVal Zandaka11 As Decimal,  _
                    ByVal HaifuHasseiGaku11 As Decimal,  _
                    ByVal HaifuRuikeiGaku11 As Decimal,  _
                    ByVal KarikataHasseiGaku12 As Decimal,  _
                    ByVal KashikataHasseiGaku12 As Decimal,  _
                    ByVal HasseiGaku12 As Decimal,  _
                    ByVal Zandaka12 As Decimal,  _
                    ByVal HaifuHasseiGaku12 As Decimal,  _
                    ByVal HaifuRuikeiGaku12 As Decimal,  _
                    ByVal KarikataHasseiGaku13 As Decimal,  _
                    ByVal KashikataHasseiGaku13 As Decimal,  _
                    ByVal HasseiGaku13 As Decimal,  _
                    ByVal Zandaka13 As Decimal,  _
                    ByVal HaifuHasseiGaku13 As Decimal,  _
                    ByVal HaifuRuikeiGaku13 As Decimal) As C_ZaiBumonKyotsuhiHaifuRow
            Dim rowC_ZaiBumonKyotsuhiHaifuRow As C_ZaiBumonKyotsuhiHaifuRow = CType(Me.NewRow,C_ZaiBumonKyotsuhiHaifuRow)
            Dim columnValuesArray() As Object = New Object() {KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID, BumonCode, KamokuCode, KamokuCodeChar, KamokuHyojiName, KariKashiKbn, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, HaifuHasseiGaku1KessanNashi, HaifuRuikeiGaku1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, HaifuHasseiGaku2KessanNashi, HaifuRuikeiGaku2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, HaifuHasseiGaku3KessanNashi, HaifuRuikeiGaku3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, HaifuHasseiGaku4KessanNashi, HaifuRuikeiGaku4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, HaifuHasseiGaku5KessanNashi, HaifuRuikeiGaku5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, HaifuHasseiGaku6KessanNashi, HaifuRuikeiGaku6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, HaifuHasseiGaku7KessanNashi, HaifuRuikeiGaku7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, HaifuHasseiGaku8KessanNashi, HaifuRuikeiGaku8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, HaifuHasseiGaku9KessanNashi, HaifuRuikeiGaku9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, HaifuHasseiGaku10KessanNashi, HaifuRuikeiGaku10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, HaifuHasseiGaku11KessanNashi, HaifuRuikeiGaku11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, HaifuHasseiGaku12KessanNashi, HaifuRuikeiGaku12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, HaifuHasseiGaku13KessanNashi, HaifuRuikeiGaku13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, HaifuHasseiGaku1, HaifuRuikeiGaku1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, HaifuHasseiGaku2, HaifuRuikeiGaku2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, HaifuHasseiGaku3, HaifuRuikeiGaku3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, HaifuHasseiGaku4, HaifuRuikeiGaku4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, HaifuHasseiGaku5, HaifuRuikeiGaku5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, HaifuHasseiGaku6, HaifuRuikeiGaku6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, HaifuHasseiGaku7, HaifuRuikeiGaku7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, HaifuHasseiGaku8, HaifuRuikeiGaku8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, HaifuHasseiGaku9, HaifuRuikeiGaku9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, HaifuHasseiGaku10, HaifuRuikeiGaku10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, HaifuHasseiGaku11, HaifuRuikeiGaku11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, HaifuHasseiGaku12, HaifuRuikeiGaku12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13, HaifuHasseiGaku13, HaifuRuikeiGaku13}
            rowC_ZaiBumonKyotsuhiHaifuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonKyotsuhiHaifuRow)
            Return rowC_ZaiBumonKyotsuhiHaifuRow
        End Function
        
    End Class
    
End Class
