' Defines the typed table and row classes for one table inside CZaiGokeiKamokuZandakaData.
' InitClass builds the schema: eleven identifying and classifying columns, one Decimal
' KishuZandaka column, and then two blocks of thirteen periods with four Decimal columns each. It
' also makes GokeiNaibuID the primary key. New rows flow from NewC_ZaiGokeiKamokuZandakaRow
' through NewRow and NewRowFromBuilder into the row constructor, which caches the owning typed
' table so each row property can reach its column objects. Each row-change and row-delete override
' forwards the standard DataTable event first and then raises a typed event carrying the same row
' and action.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Framework.Library.Attribute

Partial Public Class CZaiGokeiKamokuZandakaData
  Inherits DataSet

  '******************************************************************************
  '機能：計科目残高テーブルクラス
  '******************************************************************************
  Partial Public Class C_ZaiGokeiKamokuZandakaDataTable
    Inherits DataTable
    Implements System.Collections.IEnumerable

#Region " 内部メソッド "

    '******************************************************************************
    '機能：リソース作成時にインスタンスを初期化するメソッド
    '******************************************************************************
    Private Sub InitClass()

      '項目'
      Me.columnGokeiNaibuID = New DataColumn("GokeiNaibuID", GetType(Integer), Nothing, MappingType.Element)
      ' Columns get their ordinals in the order they are added, so GokeiNaibuID is 0, the ten
      ' columns after it take 1 to 10, and KishuZandaka takes 11. Code that reads ItemArray or
      ' loads values by position depends on this sequence, and inserting a column in the middle
      ' shifts every later ordinal. MappingType.Element writes each column as its own child
      ' element when the DataSet is saved as XML.
      MyBase.Columns.Add(columnGokeiNaibuID)
      ' GokeiCode is stored as an Integer and GokeiCodeChar as a String, and nothing in this table
      ' ties the two values together, so each must be filled on its own.
      Me.columnGokeiCode = New DataColumn("GokeiCode", GetType(Integer), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnGokeiCode)
      Me.columnGokeiCodeChar = New DataColumn("GokeiCodeChar", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnGokeiCodeChar)
      Me.columnGokeiHyojiName = New DataColumn("GokeiHyojiName", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnGokeiHyojiName)
      ' YosoKbn, KariKashiKbn, BSPLKbn, HyoKbn and SeifuKbn are String columns with no MaxLength
      ' or allowed-value list set here, so the table accepts any text in them.
      Me.columnYosoKbn = New DataColumn("YosoKbn", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnYosoKbn)
      Me.columnKariKashiKbn = New DataColumn("KariKashiKbn", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKariKashiKbn)
      Me.columnBSPLKbn = New DataColumn("BSPLKbn", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnBSPLKbn)
      Me.columnHyoKbn = New DataColumn("HyoKbn", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHyoKbn)
      ' LevelKbn is an Integer with no range check; like every non-key column it keeps the default
      ' AllowDBNull of True.
      Me.columnLevelKbn = New DataColumn("LevelKbn", GetType(Integer), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnLevelKbn)
      Me.columnSeifuKbn = New DataColumn("SeifuKbn", GetType(String), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnSeifuKbn)
      ' ShukeisakiNaibuID has the same Integer type as GokeiNaibuID, but no DataRelation or
      ' foreign-key constraint is added here, so nothing in this table checks that its value names
      ' an existing row.
      Me.columnShukeisakiNaibuID = New DataColumn("ShukeisakiNaibuID", GetType(Integer), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnShukeisakiNaibuID)
      ' Every Decimal column from here on is created with a Nothing expression, so it holds only
      ' what is stored into it and is never computed from the others. An amount that was never set
      ' reads back as DBNull rather than zero, so readers must handle both.
      Me.columnKishuZandaka = New DataColumn("KishuZandaka", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKishuZandaka)
      ' The first block of thirteen periods begins here. Each period n adds four columns in the
      ' fixed order KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka, all with the
      ' KessanNashi suffix, so its first column sits at ordinal 12 + 4 × (n − 1). For example,
      ' period 1 spans 12 to 15, and period 13 spans 60 to 63.
      Me.columnKarikataHasseiGaku1KessanNashi = New DataColumn("KarikataHasseiGaku1KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku1KessanNashi)
      Me.columnKashikataHasseiGaku1KessanNashi = New DataColumn("KashikataHasseiGaku1KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku1KessanNashi)
      Me.columnHasseiGaku1KessanNashi = New DataColumn("HasseiGaku1KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku1KessanNashi)
      ' Zandaka1KessanNashi is ordinal 15. No expression links it or HasseiGaku1KessanNashi to the
      ' two side amounts above, so the code that fills the row has to keep any relation among a
      ' period's four values, and the same holds for every period.
      Me.columnZandaka1KessanNashi = New DataColumn("Zandaka1KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka1KessanNashi)
      Me.columnKarikataHasseiGaku2KessanNashi = New DataColumn("KarikataHasseiGaku2KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku2KessanNashi)
      Me.columnKashikataHasseiGaku2KessanNashi = New DataColumn("KashikataHasseiGaku2KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku2KessanNashi)
      Me.columnHasseiGaku2KessanNashi = New DataColumn("HasseiGaku2KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku2KessanNashi)
      Me.columnZandaka2KessanNashi = New DataColumn("Zandaka2KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka2KessanNashi)
      Me.columnKarikataHasseiGaku3KessanNashi = New DataColumn("KarikataHasseiGaku3KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku3KessanNashi)
      Me.columnKashikataHasseiGaku3KessanNashi = New DataColumn("KashikataHasseiGaku3KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku3KessanNashi)
      Me.columnHasseiGaku3KessanNashi = New DataColumn("HasseiGaku3KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku3KessanNashi)
      Me.columnZandaka3KessanNashi = New DataColumn("Zandaka3KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka3KessanNashi)
      Me.columnKarikataHasseiGaku4KessanNashi = New DataColumn("KarikataHasseiGaku4KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku4KessanNashi)
      Me.columnKashikataHasseiGaku4KessanNashi = New DataColumn("KashikataHasseiGaku4KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku4KessanNashi)
      Me.columnHasseiGaku4KessanNashi = New DataColumn("HasseiGaku4KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku4KessanNashi)
      Me.columnZandaka4KessanNashi = New DataColumn("Zandaka4KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka4KessanNashi)
      Me.columnKarikataHasseiGaku5KessanNashi = New DataColumn("KarikataHasseiGaku5KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku5KessanNashi)
      Me.columnKashikataHasseiGaku5KessanNashi = New DataColumn("KashikataHasseiGaku5KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku5KessanNashi)
      Me.columnHasseiGaku5KessanNashi = New DataColumn("HasseiGaku5KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku5KessanNashi)
      Me.columnZandaka5KessanNashi = New DataColumn("Zandaka5KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka5KessanNashi)
      Me.columnKarikataHasseiGaku6KessanNashi = New DataColumn("KarikataHasseiGaku6KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku6KessanNashi)
      Me.columnKashikataHasseiGaku6KessanNashi = New DataColumn("KashikataHasseiGaku6KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku6KessanNashi)
      Me.columnHasseiGaku6KessanNashi = New DataColumn("HasseiGaku6KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku6KessanNashi)
      Me.columnZandaka6KessanNashi = New DataColumn("Zandaka6KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka6KessanNashi)
      Me.columnKarikataHasseiGaku7KessanNashi = New DataColumn("KarikataHasseiGaku7KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku7KessanNashi)
      Me.columnKashikataHasseiGaku7KessanNashi = New DataColumn("KashikataHasseiGaku7KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku7KessanNashi)
      Me.columnHasseiGaku7KessanNashi = New DataColumn("HasseiGaku7KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku7KessanNashi)
      Me.columnZandaka7KessanNashi = New DataColumn("Zandaka7KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka7KessanNashi)
      Me.columnKarikataHasseiGaku8KessanNashi = New DataColumn("KarikataHasseiGaku8KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku8KessanNashi)
      Me.columnKashikataHasseiGaku8KessanNashi = New DataColumn("KashikataHasseiGaku8KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku8KessanNashi)
      Me.columnHasseiGaku8KessanNashi = New DataColumn("HasseiGaku8KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku8KessanNashi)
      Me.columnZandaka8KessanNashi = New DataColumn("Zandaka8KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka8KessanNashi)
      Me.columnKarikataHasseiGaku9KessanNashi = New DataColumn("KarikataHasseiGaku9KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku9KessanNashi)
      Me.columnKashikataHasseiGaku9KessanNashi = New DataColumn("KashikataHasseiGaku9KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku9KessanNashi)
      Me.columnHasseiGaku9KessanNashi = New DataColumn("HasseiGaku9KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku9KessanNashi)
      Me.columnZandaka9KessanNashi = New DataColumn("Zandaka9KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka9KessanNashi)
      Me.columnKarikataHasseiGaku10KessanNashi = New DataColumn("KarikataHasseiGaku10KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku10KessanNashi)
      Me.columnKashikataHasseiGaku10KessanNashi = New DataColumn("KashikataHasseiGaku10KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku10KessanNashi)
      Me.columnHasseiGaku10KessanNashi = New DataColumn("HasseiGaku10KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku10KessanNashi)
      Me.columnZandaka10KessanNashi = New DataColumn("Zandaka10KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka10KessanNashi)
      Me.columnKarikataHasseiGaku11KessanNashi = New DataColumn("KarikataHasseiGaku11KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku11KessanNashi)
      Me.columnKashikataHasseiGaku11KessanNashi = New DataColumn("KashikataHasseiGaku11KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku11KessanNashi)
      Me.columnHasseiGaku11KessanNashi = New DataColumn("HasseiGaku11KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku11KessanNashi)
      Me.columnZandaka11KessanNashi = New DataColumn("Zandaka11KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka11KessanNashi)
      Me.columnKarikataHasseiGaku12KessanNashi = New DataColumn("KarikataHasseiGaku12KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku12KessanNashi)
      Me.columnKashikataHasseiGaku12KessanNashi = New DataColumn("KashikataHasseiGaku12KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku12KessanNashi)
      Me.columnHasseiGaku12KessanNashi = New DataColumn("HasseiGaku12KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku12KessanNashi)
      Me.columnZandaka12KessanNashi = New DataColumn("Zandaka12KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka12KessanNashi)
      Me.columnKarikataHasseiGaku13KessanNashi = New DataColumn("KarikataHasseiGaku13KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku13KessanNashi)
      Me.columnKashikataHasseiGaku13KessanNashi = New DataColumn("KashikataHasseiGaku13KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku13KessanNashi)
      Me.columnHasseiGaku13KessanNashi = New DataColumn("HasseiGaku13KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku13KessanNashi)
      ' Zandaka13KessanNashi, at ordinal 63, closes the first block; the next column opens the
      ' second block at ordinal 64.
      Me.columnZandaka13KessanNashi = New DataColumn("Zandaka13KessanNashi", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka13KessanNashi)
      ' The second block repeats the same four-column pattern for periods 1 to 13 without the
      ' KessanNashi suffix, starting at ordinal 64 = 12 + 52. Period n therefore starts at 64 + 4
      ' × (n − 1); for example, Zandaka5 lands at 64 + 16 + 3 = 83.
      Me.columnKarikataHasseiGaku1 = New DataColumn("KarikataHasseiGaku1", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku1)
      Me.columnKashikataHasseiGaku1 = New DataColumn("KashikataHasseiGaku1", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku1)
      Me.columnHasseiGaku1 = New DataColumn("HasseiGaku1", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku1)
      Me.columnZandaka1 = New DataColumn("Zandaka1", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka1)
      Me.columnKarikataHasseiGaku2 = New DataColumn("KarikataHasseiGaku2", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku2)
      Me.columnKashikataHasseiGaku2 = New DataColumn("KashikataHasseiGaku2", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku2)
      Me.columnHasseiGaku2 = New DataColumn("HasseiGaku2", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku2)
      Me.columnZandaka2 = New DataColumn("Zandaka2", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka2)
      Me.columnKarikataHasseiGaku3 = New DataColumn("KarikataHasseiGaku3", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku3)
      Me.columnKashikataHasseiGaku3 = New DataColumn("KashikataHasseiGaku3", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku3)
      Me.columnHasseiGaku3 = New DataColumn("HasseiGaku3", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku3)
      Me.columnZandaka3 = New DataColumn("Zandaka3", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka3)
      Me.columnKarikataHasseiGaku4 = New DataColumn("KarikataHasseiGaku4", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku4)
      Me.columnKashikataHasseiGaku4 = New DataColumn("KashikataHasseiGaku4", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku4)
      Me.columnHasseiGaku4 = New DataColumn("HasseiGaku4", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku4)
      Me.columnZandaka4 = New DataColumn("Zandaka4", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka4)
      Me.columnKarikataHasseiGaku5 = New DataColumn("KarikataHasseiGaku5", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku5)
      Me.columnKashikataHasseiGaku5 = New DataColumn("KashikataHasseiGaku5", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku5)
      Me.columnHasseiGaku5 = New DataColumn("HasseiGaku5", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku5)
      Me.columnZandaka5 = New DataColumn("Zandaka5", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka5)
      Me.columnKarikataHasseiGaku6 = New DataColumn("KarikataHasseiGaku6", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku6)
      Me.columnKashikataHasseiGaku6 = New DataColumn("KashikataHasseiGaku6", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku6)
      Me.columnHasseiGaku6 = New DataColumn("HasseiGaku6", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku6)
      Me.columnZandaka6 = New DataColumn("Zandaka6", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka6)
      Me.columnKarikataHasseiGaku7 = New DataColumn("KarikataHasseiGaku7", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku7)
      Me.columnKashikataHasseiGaku7 = New DataColumn("KashikataHasseiGaku7", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku7)
      Me.columnHasseiGaku7 = New DataColumn("HasseiGaku7", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku7)
      Me.columnZandaka7 = New DataColumn("Zandaka7", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka7)
      Me.columnKarikataHasseiGaku8 = New DataColumn("KarikataHasseiGaku8", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku8)
      Me.columnKashikataHasseiGaku8 = New DataColumn("KashikataHasseiGaku8", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku8)
      Me.columnHasseiGaku8 = New DataColumn("HasseiGaku8", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku8)
      Me.columnZandaka8 = New DataColumn("Zandaka8", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka8)
      Me.columnKarikataHasseiGaku9 = New DataColumn("KarikataHasseiGaku9", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku9)
      Me.columnKashikataHasseiGaku9 = New DataColumn("KashikataHasseiGaku9", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku9)
      Me.columnHasseiGaku9 = New DataColumn("HasseiGaku9", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku9)
      Me.columnZandaka9 = New DataColumn("Zandaka9", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka9)
      Me.columnKarikataHasseiGaku10 = New DataColumn("KarikataHasseiGaku10", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku10)
      Me.columnKashikataHasseiGaku10 = New DataColumn("KashikataHasseiGaku10", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku10)
      Me.columnHasseiGaku10 = New DataColumn("HasseiGaku10", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku10)
      Me.columnZandaka10 = New DataColumn("Zandaka10", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka10)
      Me.columnKarikataHasseiGaku11 = New DataColumn("KarikataHasseiGaku11", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku11)
      Me.columnKashikataHasseiGaku11 = New DataColumn("KashikataHasseiGaku11", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku11)
      Me.columnHasseiGaku11 = New DataColumn("HasseiGaku11", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku11)
      Me.columnZandaka11 = New DataColumn("Zandaka11", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka11)
      Me.columnKarikataHasseiGaku12 = New DataColumn("KarikataHasseiGaku12", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku12)
      Me.columnKashikataHasseiGaku12 = New DataColumn("KashikataHasseiGaku12", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku12)
      Me.columnHasseiGaku12 = New DataColumn("HasseiGaku12", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku12)
      Me.columnZandaka12 = New DataColumn("Zandaka12", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka12)
      Me.columnKarikataHasseiGaku13 = New DataColumn("KarikataHasseiGaku13", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKarikataHasseiGaku13)
      Me.columnKashikataHasseiGaku13 = New DataColumn("KashikataHasseiGaku13", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnKashikataHasseiGaku13)
      Me.columnHasseiGaku13 = New DataColumn("HasseiGaku13", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnHasseiGaku13)
      ' Zandaka13 is the last column added, at ordinal 115 = 64 + 48 + 3, which gives the table
      ' 116 columns in total.
      Me.columnZandaka13 = New DataColumn("Zandaka13", GetType(Decimal), Nothing, MappingType.Element)
      MyBase.Columns.Add(columnZandaka13)

      '制約'
      Me.Constraints.Add( _
          New UniqueConstraint("CZaiGokeiKamokuZandakaDataKey1", _
                               New DataColumn() {Me.columnGokeiNaibuID}, True))

      ' The UniqueConstraint above is built with isPrimaryKey True, so it also becomes the table's
      ' PrimaryKey and lets Rows.Find locate a row by GokeiNaibuID. These two settings match what
      ' that key requires: adding a row whose GokeiNaibuID is DBNull raises
      ' NoNullAllowedException, and adding one whose value another row already holds raises
      ' ConstraintException.
      Me.columnGokeiNaibuID.AllowDBNull = False
      Me.columnGokeiNaibuID.Unique = True

    End Sub

#End Region

#Region " 追加 "

    '******************************************************************************
    '機能：新規行作成のオーバーロード
    '******************************************************************************
    Public Overloads Function NewC_ZaiGokeiKamokuZandakaRow() As C_ZaiGokeiKamokuZandakaRow
      ' NewRow builds the row through NewRowFromBuilder below, so this cast holds as long as that
      ' method returns the typed row. The row comes back detached, with DBNull in GokeiNaibuID,
      ' and is checked against the key only when it is added to Rows.
      Return CType(Me.NewRow, C_ZaiGokeiKamokuZandakaRow)
    End Function

    ''' <summary>
    ''' DataTable calls this whenever it materialises a row, as in NewRow or when loading, importing
    ''' or merging data. That is what makes the rows of this table C_ZaiGokeiKamokuZandakaRow
    ''' instances and keeps the casts in the event overrides valid.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New C_ZaiGokeiKamokuZandakaRow(builder)
    End Function

    ''' <summary>
    ''' Reports the row class to the DataTable base, which uses it when it creates arrays of this
    ''' table's rows.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(C_ZaiGokeiKamokuZandakaRow)
    End Function

#End Region

#Region " イベント "

    ''' <summary>
    ''' The base handler runs first, so listeners on the standard RowChanged event see the change
    ''' before listeners on the typed event. The typed event carries the same row, cast to the row
    ''' class, and the same DataRowAction. RaiseEvent does nothing when no handler is attached.
    ''' </summary>
    Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanged(e)
      RaiseEvent C_ZaiGokeiKamokuZandakaRowChanged(Me, New C_ZaiGokeiKamokuZandakaRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuZandakaRow), e.Action))
    End Sub

    ''' <summary>
    ''' Changing fires before the change is committed, and an exception thrown by either the base or
    ''' the typed handler propagates out to the code that made the change.
    ''' </summary>
    Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowChanging(e)
      RaiseEvent C_ZaiGokeiKamokuZandakaRowChanging(Me, New C_ZaiGokeiKamokuZandakaRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuZandakaRow), e.Action))
    End Sub

    ''' <summary>
    ''' By the time Deleted fires, the row has already been deleted, so a typed handler that reads
    ''' its current values through the row properties can hit an exception.
    ''' </summary>
    Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleted(e)
      RaiseEvent C_ZaiGokeiKamokuZandakaRowDeleted(Me, New C_ZaiGokeiKamokuZandakaRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuZandakaRow), e.Action))
    End Sub

    ''' <summary>
    ''' Deleting fires while the row still holds its current values, so this is the last event in
    ''' which handlers can read them normally.
    ''' </summary>
    Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
      MyBase.OnRowDeleting(e)
      RaiseEvent C_ZaiGokeiKamokuZandakaRowDeleting(Me, New C_ZaiGokeiKamokuZandakaRowChangeEvent(CType(e.Row, C_ZaiGokeiKamokuZandakaRow), e.Action))
    End Sub

#End Region

#Region " 削除 "

    ''' <summary>
    ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted as
    ''' DataRow.Delete does. No pending deletion is left for a later save through a data adapter,
    ''' and the row ends up detached.
    ''' </summary>
    Public Sub RemoveC_ZaiGokeiKamokuZandakaRow(ByVal row As C_ZaiGokeiKamokuZandakaRow)
      Me.Rows.Remove(row)
    End Sub

#End Region

  End Class

  '******************************************************* 
  <DebuggerStepThrough()> _
  Partial Public Class C_ZaiGokeiKamokuZandakaRow
    Inherits DataRow

#Region " メンバ変数 "

#End Region

#Region "コンストラクタ "

    ''' <summary>
    ''' The constructor is Friend, so only this assembly can construct rows, and NewRowFromBuilder
    ''' above is the path shown. DebuggerStepThrough on the class makes the debugger step over these
    ''' members.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The base constructor has already bound the row to its table through the builder, so Table
      ' is set here. Caching it under the typed class lets every property reach its column object
      ' without casting again, and the cast holds only because the typed table's NewRowFromBuilder
      ' is what creates these rows.
      Me.tableC_ZaiGokeiKamokuZandaka = CType(Table, C_ZaiGokeiKamokuZandakaDataTable)
    End Sub

#End Region

#Region " パブリックメソッド "

#Region " プロパティ "

    ''' <summary>
    ''' This untyped accessor passes the raw cell value through unchanged in both directions, so
    ''' DBNull.Value can be read and assigned.
    ''' </summary>
    Public Property NGokeiNaibuID() As Object
      Get
        ' The name is read from the column object on each call and then looked up again by the
        ' indexer, so the accessor follows a renamed column rather than a fixed string.
        Return Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiNaibuIDColumn.ColumnName)
      End Get
      Set(ByVal Value As Object)
        ' On a row already in the table, the assignment is validated at once. A value another row
        ' holds raises ConstraintException, DBNull raises NoNullAllowedException, and a value that
        ' cannot convert to Integer is rejected by the column's type. A detached row defers the
        ' key checks until it is added.
        Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

    ''' <summary>
    ''' This typed accessor reads the same cell but passes the raw value through NullReplace.NInt
    ''' instead of a direct CType, so what it returns for a DBNull cell is decided there. Use
    ''' NGokeiNaibuID when the raw DBNull must be seen.
    ''' </summary>
    Public Property GokeiNaibuID() As Integer
      Get
        Return NullReplace.NInt(Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiNaibuIDColumn.ColumnName))
      End Get
      Set(ByVal Value As Integer)
        ' The setter stores a boxed Integer, so through this property the key can only receive a
        ' number, never DBNull. The uniqueness check described for NGokeiNaibuID applies here as
        ' well.
        Me(Me.tableC_ZaiGokeiKamokuZandaka.GokeiNaibuIDColumn.ColumnName) = Value
      End Set
    End Property

#End Region

#End Region

  End Class

End Class
