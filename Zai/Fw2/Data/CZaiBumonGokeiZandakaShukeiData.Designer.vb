Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiBumonGokeiZandakaShukeiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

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

        Default Public ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonGokeiZandakaShukeiRow
            Get
                Return CType(Me.Rows(index), C_ZaiBumonGokeiZandakaShukeiRow)
            End Get
        End Property

        Public Event C_ZaiBumonGokeiZandakaShukeiRowChanged As C_ZaiBumonGokeiZandakaShukeiRowChangeEventHandler

        Public Event C_ZaiBumonGokeiZandakaShukeiRowChanging As C_ZaiBumonGokeiZandakaShukeiRowChangeEventHandler

        Public Event C_ZaiBumonGokeiZandakaShukeiRowDeleted As C_ZaiBumonGokeiZandakaShukeiRowChangeEventHandler

        Public Event C_ZaiBumonGokeiZandakaShukeiRowDeleting As C_ZaiBumonGokeiZandakaShukeiRowChangeEventHandler

        Public Overloads Sub AddC_ZaiBumonGokeiZandakaShukeiRow(ByVal row As C_ZaiBumonGokeiZandakaShukeiRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddC_ZaiBumonGokeiZandakaShukeiRow(ByVal BumonNaibuID As Integer, ByVal BumonCode As String, ByVal GokeiNaibuID As Integer, ByVal GokeiCode As Integer, ByVal GokeiCodeChar As String, ByVal GokeiHyojiName As String, ByVal HyoKbn As String, ByVal LevelKbn As Integer, ByVal SeifuKbn As String, ByVal ShukeisakiNaibuID As Integer, ByVal KarikataHasseiGaku1KessanNashi As Decimal, ByVal KashikataHasseiGaku1KessanNashi As Decimal, ByVal HasseiGaku1KessanNashi As Decimal, ByVal Zandaka1KessanNashi As Decimal, ByVal HaifuHasseiGaku1KessanNashi As Decimal, ByVal HaifuRuikeiGaku1KessanNashi As Decimal, ByVal KarikataHasseiGaku2KessanNashi As Decimal, ByVal KashikataHasseiGaku2KessanNashi As Decimal, ByVal HasseiGaku2KessanNashi As Decimal, ByVal Zandaka2KessanNashi As Decimal, ByVal HaifuHasseiGaku2KessanNashi As Decimal, ByVal HaifuRuikeiGaku2KessanNashi As Decimal, ByVal KarikataHasseiGaku3KessanNashi As Decimal, ByVal KashikataHasseiGaku3KessanNashi As Decimal, ByVal HasseiGaku3KessanNashi As Decimal, ByVal Zandaka3KessanNashi As Decimal, ByVal HaifuHasseiGaku3KessanNashi As Decimal, ByVal HaifuRuikeiGaku3KessanNashi As Decimal, ByVal KarikataHasseiGaku4KessanNashi As Decimal, ByVal KashikataHasseiGaku4KessanNashi As Decimal, ByVal HasseiGaku4KessanNashi As Decimal, ByVal Zandaka4KessanNashi As Decimal, ByVal HaifuHasseiGaku4KessanNashi As Decimal, ByVal HaifuRuikeiGaku4KessanNashi As Decimal, ByVal KarikataHasseiGaku5KessanNashi As Decimal, ByVal KashikataHasseiGaku5KessanNashi As Decimal, ByVal HasseiGaku5KessanNashi As Decimal, ByVal Zandaka5KessanNashi As Decimal, ByVal HaifuHasseiGaku5KessanNashi As Decimal, ByVal HaifuRuikeiGaku5KessanNashi As Decimal, ByVal KarikataHasseiGaku6KessanNashi As Decimal, ByVal KashikataHasseiGaku6KessanNashi As Decimal, ByVal HasseiGaku6KessanNashi As Decimal, ByVal Zandaka6KessanNashi As Decimal, ByVal HaifuHasseiGaku6KessanNashi As Decimal, ByVal HaifuRuikeiGaku6KessanNashi As Decimal, ByVal KarikataHasseiGaku7KessanNashi As Decimal, ByVal KashikataHasseiGaku7KessanNashi As Decimal, ByVal HasseiGaku7KessanNashi As Decimal, ByVal Zandaka7KessanNashi As Decimal, ByVal HaifuHasseiGaku7KessanNashi As Decimal, ByVal HaifuRuikeiGaku7KessanNashi As Decimal, ByVal KarikataHasseiGaku8KessanNashi As Decimal, ByVal KashikataHasseiGaku8KessanNashi As Decimal, ByVal HasseiGaku8KessanNashi As Decimal, ByVal Zandaka8KessanNashi As Decimal, ByVal HaifuHasseiGaku8KessanNashi As Decimal, ByVal HaifuRuikeiGaku8KessanNashi As Decimal, ByVal KarikataHasseiGaku9KessanNashi As Decimal, ByVal KashikataHasseiGaku9KessanNashi As Decimal, ByVal HasseiGaku9KessanNashi As Decimal, ByVal Zandaka9KessanNashi As Decimal, ByVal HaifuHasseiGaku9KessanNashi As Decimal, ByVal HaifuRuikeiGaku9KessanNashi As Decimal, ByVal KarikataHasseiGaku10KessanNashi As Decimal, ByVal KashikataHasseiGaku10KessanNashi As Decimal, ByVal HasseiGaku10KessanNashi As Decimal, ByVal Zandaka10KessanNashi As Decimal, ByVal HaifuHasseiGaku10KessanNashi As Decimal, ByVal HaifuRuikeiGaku10KessanNashi As Decimal, ByVal KarikataHasseiGaku11KessanNashi As Decimal, ByVal KashikataHasseiGaku11KessanNashi As Decimal, ByVal HasseiGaku11KessanNashi As Decimal, ByVal Zandaka11KessanNashi As Decimal, ByVal HaifuHasseiGaku11KessanNashi As Decimal, ByVal HaifuRuikeiGaku11KessanNashi As Decimal, ByVal KarikataHasseiGaku12KessanNashi As Decimal, ByVal KashikataHasseiGaku12KessanNashi As Decimal, ByVal HasseiGaku12KessanNashi As Decimal, ByVal Zandaka12KessanNashi As Decimal, ByVal HaifuHasseiGaku12KessanNashi As Decimal, ByVal HaifuRuikeiGaku12KessanNashi As Decimal, ByVal KarikataHasseiGaku13KessanNashi As Decimal, ByVal KashikataHasseiGaku13KessanNashi As Decimal, ByVal HasseiGaku13KessanNashi As Decimal, ByVal Zandaka13KessanNashi As Decimal, ByVal HaifuHasseiGaku13KessanNashi As Decimal, ByVal HaifuRuikeiGaku13KessanNashi As Decimal, ByVal KarikataHasseiGaku1 As Decimal, ByVal KashikataHasseiGaku1 As Decimal, ByVal HasseiGaku1 As Decimal, ByVal Zandaka1 As Decimal, ByVal HaifuHasseiGaku1 As Decimal, ByVal HaifuRuikeiGaku1 As Decimal, ByVal KarikataHasseiGaku2 As Decimal, ByVal KashikataHasseiGaku2 As Decimal, ByVal HasseiGaku2 As Decimal, ByVal Zandaka2 As Decimal, ByVal HaifuHasseiGaku2 As Decimal, ByVal HaifuRuikeiGaku2 As Decimal, ByVal KarikataHasseiGaku3 As Decimal, ByVal KashikataHasseiGaku3 As Decimal, ByVal HasseiGaku3 As Decimal, ByVal Zandaka3 As Decimal, ByVal HaifuHasseiGaku3 As Decimal, ByVal HaifuRuikeiGaku3 As Decimal, ByVal KarikataHasseiGaku4 As Decimal, ByVal KashikataHasseiGaku4 As Decimal, ByVal HasseiGaku4 As Decimal, ByVal Zandaka4 As Decimal, ByVal HaifuHasseiGaku4 As Decimal, ByVal HaifuRuikeiGaku4 As Decimal, ByVal KarikataHasseiGaku5 As Decimal, ByVal KashikataHasseiGaku5 As Decimal, ByVal HasseiGaku5 As Decimal, ByVal Zandaka5 As Decimal, ByVal HaifuHasseiGaku5 As Decimal, ByVal HaifuRuikeiGaku5 As Decimal, ByVal KarikataHasseiGaku6 As Decimal, ByVal KashikataHasseiGaku6 As Decimal, ByVal HasseiGaku6 As Decimal, ByVal Zandaka6 As Decimal, ByVal HaifuHasseiGaku6 As Decimal, ByVal HaifuRuikeiGaku6 As Decimal, ByVal KarikataHasseiGaku7 As Decimal, ByVal KashikataHasseiGaku7 As Decimal, ByVal HasseiGaku7 As Decimal, ByVal Zandaka7 As Decimal, ByVal HaifuHasseiGaku7 As Decimal, ByVal HaifuRuikeiGaku7 As Decimal, ByVal KarikataHasseiGaku8 As Decimal, ByVal KashikataHasseiGaku8 As Decimal, ByVal HasseiGaku8 As Decimal, ByVal Zandaka8 As Decimal, ByVal HaifuHasseiGaku8 As Decimal, ByVal HaifuRuikeiGaku8 As Decimal, ByVal KarikataHasseiGaku9 As Decimal, ByVal KashikataHasseiGaku9 As Decimal, ByVal HasseiGaku9 As Decimal, ByVal Zandaka9 As Decimal, ByVal HaifuHasseiGaku9 As Decimal, ByVal HaifuRuikeiGaku9 As Decimal, ByVal KarikataHasseiGaku10 As Decimal, ByVal KashikataHasseiGaku10 As Decimal, ByVal HasseiGaku10 As Decimal, ByVal Zandaka10 As Decimal, ByVal HaifuHasseiGaku10 As Decimal, ByVal HaifuRuikeiGaku10 As Decimal, ByVal KarikataHasseiGaku11 As Decimal, ByVal KashikataHasseiGaku11 As Decimal, ByVal HasseiGaku11 As Decimal, ByVal Zandaka11 As Decimal, ByVal HaifuHasseiGaku11 As Decimal, ByVal HaifuRuikeiGaku11 As Decimal, ByVal KarikataHasseiGaku12 As Decimal, ByVal KashikataHasseiGaku12 As Decimal, ByVal HasseiGaku12 As Decimal, ByVal Zandaka12 As Decimal, ByVal HaifuHasseiGaku12 As Decimal, ByVal HaifuRuikeiGaku12 As Decimal, ByVal KarikataHasseiGaku13 As Decimal, ByVal KashikataHasseiGaku13 As Decimal, ByVal HasseiGaku13 As Decimal, ByVal Zandaka13 As Decimal, ByVal HaifuHasseiGaku13 As Decimal, ByVal HaifuRuikeiGaku13 As Decimal) As C_ZaiBumonGokeiZandakaShukeiRow
            Dim rowC_ZaiBumonGokeiZandakaShukeiRow As C_ZaiBumonGokeiZandakaShukeiRow = CType(Me.NewRow, C_ZaiBumonGokeiZandakaShukeiRow)
            Dim columnValuesArray() As Object = New Object() {BumonNaibuID, BumonCode, GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiHyojiName, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, HaifuHasseiGaku1KessanNashi, HaifuRuikeiGaku1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, HaifuHasseiGaku2KessanNashi, HaifuRuikeiGaku2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, HaifuHasseiGaku3KessanNashi, HaifuRuikeiGaku3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, HaifuHasseiGaku4KessanNashi, HaifuRuikeiGaku4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, HaifuHasseiGaku5KessanNashi, HaifuRuikeiGaku5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, HaifuHasseiGaku6KessanNashi, HaifuRuikeiGaku6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, HaifuHasseiGaku7KessanNashi, HaifuRuikeiGaku7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, HaifuHasseiGaku8KessanNashi, HaifuRuikeiGaku8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, HaifuHasseiGaku9KessanNashi, HaifuRuikeiGaku9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, HaifuHasseiGaku10KessanNashi, HaifuRuikeiGaku10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, HaifuHasseiGaku11KessanNashi, HaifuRuikeiGaku11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, HaifuHasseiGaku12KessanNashi, HaifuRuikeiGaku12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, HaifuHasseiGaku13KessanNashi, HaifuRuikeiGaku13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, HaifuHasseiGaku1, HaifuRuikeiGaku1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, HaifuHasseiGaku2, HaifuRuikeiGaku2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, HaifuHasseiGaku3, HaifuRuikeiGaku3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, HaifuHasseiGaku4, HaifuRuikeiGaku4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, HaifuHasseiGaku5, HaifuRuikeiGaku5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, HaifuHasseiGaku6, HaifuRuikeiGaku6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, HaifuHasseiGaku7, HaifuRuikeiGaku7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, HaifuHasseiGaku8, HaifuRuikeiGaku8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, HaifuHasseiGaku9, HaifuRuikeiGaku9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, HaifuHasseiGaku10, HaifuRuikeiGaku10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, HaifuHasseiGaku11, HaifuRuikeiGaku11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, HaifuHasseiGaku12, HaifuRuikeiGaku12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13, HaifuHasseiGaku13, HaifuRuikeiGaku13}
            rowC_ZaiBumonGokeiZandakaShukeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonGokeiZandakaShukeiRow)
            Return rowC_ZaiBumonGokeiZandakaShukeiRow
        End Function

        Public Function FindByBumonNaibuIDGokeiNaibuID(ByVal BumonNaibuID As Integer, ByVal GokeiNaibuID As Integer) As C_ZaiBumonGokeiZandakaShukeiRow
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, GokeiNaibuID}), C_ZaiBumonGokeiZandakaShukeiRow)
        End Function

    End Class

End Class
