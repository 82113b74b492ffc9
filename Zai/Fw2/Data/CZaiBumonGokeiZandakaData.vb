' Defines a typed DataSet table whose rows hold a three-part key (BumonNaibuID, KamokuKbn,
' GokeiNaibuID), several descriptive values, and thirteen numbered groups of six Decimal amounts.
' The amounts appear twice, once as a KessanNashi set and once as a plain set. Friend getters
' return cached DataColumn references, so code in the same assembly can address columns without
' looking them up by name. Rows can be added as ready-made typed rows, or through the long
' AddC_ZaiBumonGokeiZandakaRow overload, which fills a fresh row by position through ItemArray and
' appends it. Rows are read back through the indexer, the three-part key search, or enumeration.
' Clone and CreateInstance make sure copies of the table are still this typed class.
Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the stored column reference with no search by name, so repeated reads cost
        ''' nothing. Friend keeps these getters inside the assembly. In AddC_ZaiBumonGokeiZandakaRow
        ''' this column's argument goes into ItemArray slot 82: 11 leading values, then 66 slots for
        ''' KessanNashi periods 1 to 11, then offset 5 within period 12. This column must therefore
        ''' sit at ordinal 82 for that call to fill it.
        ''' </summary>
        Friend ReadOnly Property HaifuRuikeiGaku12KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku12KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' Starts the last KessanNashi group, whose six values take ItemArray slots 83 to 88 in
        ''' AddC_ZaiBumonGokeiZandakaRow. This one is slot 83, worked out as 11 + 12 × 6 + 0.
        ''' </summary>
        Friend ReadOnly Property KarikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarikataHasseiGaku13KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' Its value rides in ItemArray slot 84, one after the Karikata entry of the same period.
        ''' Swapping these two arguments would not raise an error, because both are Decimal; the
        ''' amounts would silently land in each other's columns.
        ''' </summary>
        Friend ReadOnly Property KashikataHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashikataHasseiGaku13KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' Maps to ItemArray slot 85 in AddC_ZaiBumonGokeiZandakaRow. It is the third of the six
        ''' values in KessanNashi period 13.
        ''' </summary>
        Friend ReadOnly Property HasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiGaku13KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' Maps to ItemArray slot 86 (11 + 72 + 3). Offset 3 within a group is where every Zandaka
        ''' value of either block sits.
        ''' </summary>
        Friend ReadOnly Property Zandaka13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZandaka13KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' Maps to ItemArray slot 87, the fifth entry of the last KessanNashi group.
        ''' </summary>
        Friend ReadOnly Property HaifuHasseiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuHasseiGaku13KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' Maps to ItemArray slot 88, the final KessanNashi value. Slot 89, the next one, begins
        ''' the plain block whose getters follow below.
        ''' </summary>
        Friend ReadOnly Property HaifuRuikeiGaku13KessanNashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku13KessanNashi
            End Get
        End Property
        
        ''' <summary>
        ''' First column of the plain block. For plain period n, the group starts at ItemArray slot
        ''' 89 + (n − 1) × 6, so for n = 1 it starts at 89 and this column is filled from slot 89.
        ''' </summary>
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
        
        ''' <summary>
        ''' Reads the plain Zandaka column of period 1, which AddC_ZaiBumonGokeiZandakaRow fills
        ''' from slot 92 (89 + 0 + 3). Its KessanNashi counterpart sits 78 slots earlier, at 14,
        ''' because each block holds 13 × 6 = 78 values.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 2, whose group occupies ItemArray slots 95 to 100 (89 + 1 × 6 = 95).
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 3 at slot 101. For example, Zandaka3 is traced as 89 + 2 × 6 + 3 =
        ''' 104.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 4, filled from ItemArray slots 107 to 112.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 5 at slot 113. Its six columns must stay contiguous and in the
        ''' Karikata, Kashikata, Hassei, Zandaka, HaifuHassei, HaifuRuikei order that the argument
        ''' list uses.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 6, slots 119 to 124.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 7 at slot 125 (89 + 6 × 6).
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 8, slots 131 to 136.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 9 at slot 137.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 10, slots 143 to 148. From here on, two-digit period numbers only
        ''' change the property name, not the slot pattern.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 11 at slot 149.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens plain period 12, slots 155 to 160.
        ''' </summary>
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
        
        ''' <summary>
        ''' Opens the last plain group, period 13, at slot 161 (89 + 12 × 6).
        ''' </summary>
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
        
        ''' <summary>
        ''' Plain Zandaka of period 13, filled from slot 164 (161 + 3).
        ''' </summary>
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
        
        ''' <summary>
        ''' Last column filled by AddC_ZaiBumonGokeiZandakaRow, at slot 166. The value array
        ''' therefore holds 167 entries: 11 + 78 + 78.
        ''' </summary>
        Friend ReadOnly Property HaifuRuikeiGaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaifuRuikeiGaku13
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes by zero-based position in Rows, not by key, so positions shift when earlier rows
        ''' are removed. For example, with three rows Item(2) is the last row and Item(3) raises
        ''' IndexOutOfRangeException. The CType raises InvalidCastException if the stored row is not
        ''' a C_ZaiBumonGokeiZandakaRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonGokeiZandakaRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonGokeiZandakaRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share the C_ZaiBumonGokeiZandakaRowChangeEventHandler delegate, so one
        ''' handler method with that signature can be attached to any of them.
        ''' </summary>
        Public Event C_ZaiBumonGokeiZandakaRowChanged As C_ZaiBumonGokeiZandakaRowChangeEventHandler
        
        ''' <summary>
        ''' Same delegate as C_ZaiBumonGokeiZandakaRowChanged. A handler written for one of these
        ''' events fits the other unchanged.
        ''' </summary>
        Public Event C_ZaiBumonGokeiZandakaRowChanging As C_ZaiBumonGokeiZandakaRowChangeEventHandler
        
        ''' <summary>
        ''' Declared with the same delegate type as the change events, so delete handlers receive
        ''' the same argument shape.
        ''' </summary>
        Public Event C_ZaiBumonGokeiZandakaRowDeleted As C_ZaiBumonGokeiZandakaRowChangeEventHandler
        
        ''' <summary>
        ''' Last of the four row events, again typed with
        ''' C_ZaiBumonGokeiZandakaRowChangeEventHandler.
        ''' </summary>
        Public Event C_ZaiBumonGokeiZandakaRowDeleting As C_ZaiBumonGokeiZandakaRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row the caller already built and filled, typically one obtained from this
        ''' table's NewRow. A row that belongs to another table or is already in this one is refused
        ''' with ArgumentException. Nothing raises ArgumentNullException.
        ''' </summary>
        Public Overloads Sub AddC_ZaiBumonGokeiZandakaRow(ByVal row As C_ZaiBumonGokeiZandakaRow)
            ' The key check happens here. A row whose key values duplicate an existing row's
            ' primary key raises ConstraintException and is not added.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes every column value as a positional argument in exactly the order the array below
        ''' packs them. The order is the 11 leading values, then the 78 KessanNashi amounts, then
        ''' the 78 plain amounts, each block grouped by period 1 to 13.
        ''' </summary>
        Public Overloads Function AddC_ZaiBumonGokeiZandakaRow( _
                    ByVal BumonNaibuID As Integer,  _
                    ByVal BumonCode As String,  _
                    ByVal KamokuKbn As String,  _
                    ByVal GokeiNaibuID As Integer,  _
                    ByVal GokeiCode As Integer,  _
                    ByVal GokeiCodeChar As String,  _
                    ByVal GokeiHyojiName As String,  _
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
                    ByVal HaifuRuikeiGaku13 As Decimal) As C_ZaiBumonGokeiZandakaRow
            ' NewRow returns a detached row shaped by this table's columns. It is not in Rows yet,
            ' so nothing is visible to readers of the table until the Add further down.
            Dim rowC_ZaiBumonGokeiZandakaRow As C_ZaiBumonGokeiZandakaRow = CType(Me.NewRow,C_ZaiBumonGokeiZandakaRow)
            ' Builds the 167 values in column-ordinal order, because ItemArray assigns by position
            ' with no names involved. For example, the Zandaka3 argument lands at index 89 + 2 × 6
            ' + 3 = 104, so it reaches Zandaka3 only if that column has ordinal 104.
            Dim columnValuesArray() As Object = New Object() {BumonNaibuID, BumonCode, KamokuKbn, GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiHyojiName, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, HaifuHasseiGaku1KessanNashi, HaifuRuikeiGaku1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, HaifuHasseiGaku2KessanNashi, HaifuRuikeiGaku2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, HaifuHasseiGaku3KessanNashi, HaifuRuikeiGaku3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, HaifuHasseiGaku4KessanNashi, HaifuRuikeiGaku4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, HaifuHasseiGaku5KessanNashi, HaifuRuikeiGaku5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, HaifuHasseiGaku6KessanNashi, HaifuRuikeiGaku6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, HaifuHasseiGaku7KessanNashi, HaifuRuikeiGaku7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, HaifuHasseiGaku8KessanNashi, HaifuRuikeiGaku8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, HaifuHasseiGaku9KessanNashi, HaifuRuikeiGaku9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, HaifuHasseiGaku10KessanNashi, HaifuRuikeiGaku10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, HaifuHasseiGaku11KessanNashi, HaifuRuikeiGaku11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, HaifuHasseiGaku12KessanNashi, HaifuRuikeiGaku12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, HaifuHasseiGaku13KessanNashi, HaifuRuikeiGaku13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, HaifuHasseiGaku1, HaifuRuikeiGaku1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, HaifuHasseiGaku2, HaifuRuikeiGaku2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, HaifuHasseiGaku3, HaifuRuikeiGaku3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, HaifuHasseiGaku4, HaifuRuikeiGaku4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, HaifuHasseiGaku5, HaifuRuikeiGaku5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, HaifuHasseiGaku6, HaifuRuikeiGaku6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, HaifuHasseiGaku7, HaifuRuikeiGaku7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, HaifuHasseiGaku8, HaifuRuikeiGaku8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, HaifuHasseiGaku9, HaifuRuikeiGaku9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, HaifuHasseiGaku10, HaifuRuikeiGaku10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, HaifuHasseiGaku11, HaifuRuikeiGaku11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, HaifuHasseiGaku12, HaifuRuikeiGaku12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13, HaifuHasseiGaku13, HaifuRuikeiGaku13}
            ' ItemArray raises ArgumentException if the array is longer than the column count, or
            ' if a value cannot be converted to its column's DataType. In either case the row is
            ' never added.
            rowC_ZaiBumonGokeiZandakaRow.ItemArray = columnValuesArray
            ' Only now does the row join the table and face the key constraint. A duplicate
            ' BumonNaibuID, KamokuKbn and GokeiNaibuID triple raises ConstraintException, and the
            ' function returns nothing.
            Me.Rows.Add(rowC_ZaiBumonGokeiZandakaRow)
            ' Returns the same instance that now sits in Rows, so later edits through it change
            ' the table directly.
            Return rowC_ZaiBumonGokeiZandakaRow
        End Function
        
        ''' <summary>
        ''' Looks up one row by the three key values, which must be passed in the same order as the
        ''' table's primary-key columns.
        ''' </summary>
        Public Function FindByBumonNaibuIDKamokuKbnGokeiNaibuID(ByVal BumonNaibuID As Integer, ByVal KamokuKbn As String, ByVal GokeiNaibuID As Integer) As C_ZaiBumonGokeiZandakaRow
            ' Rows.Find raises MissingPrimaryKeyException when the table has no primary key, and
            ' ArgumentException when the key has other than three columns. When no row matches it
            ' returns Nothing, and CType passes that through. For example, searching a triple that
            ' was never added yields Nothing rather than an error.
            Return CType(Me.Rows.Find(New Object() {BumonNaibuID, KamokuKbn, GokeiNaibuID}),C_ZaiBumonGokeiZandakaRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each walk the table itself. The enumerator yields Object, so each element must
        ''' be cast to C_ZaiBumonGokeiZandakaRow to reach typed members.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Hands out the Rows enumerator, so rows arrive in Rows order, the same positions the
            ' Item indexer uses.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns a structural copy typed as this class. The copy has the columns and constraints
        ''' but no rows.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the new table through CreateInstance below and copies the
            ' schema into it. That is why the cast to this class succeeds.
            Dim cln As C_ZaiBumonGokeiZandakaDataTable = CType(MyBase.Clone,C_ZaiBumonGokeiZandakaDataTable)
            ' InitVars runs on the copy, not on Me, so whatever per-instance state it prepares
            ' belongs to the new table before any caller sees it.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable's cloning machinery calls this to obtain an empty table of the right type.
        ''' Without the override, the base class would build a plain DataTable, and the cast in
        ''' Clone would fail.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returns a new, empty instance. Schema and rows are supplied afterwards by whichever
            ' base operation asked for it.
            Return New C_ZaiBumonGokeiZandakaDataTable
        End Function
        
    End Class
    
End Class
