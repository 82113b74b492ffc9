' Builds a strongly typed DataSet table and row class for records keyed by the pair BumonNaibuID
' and Tsukisu, each holding a few Int32 and String identity columns followed by a long block of
' Decimal amount columns. InitClass fixes the column layout and ordinals and then turns the two
' key columns into a primary key, so both the schema and the uniqueness rule come from that one
' method. The table builds its rows through the NewRowFromBuilder override, and that is what lets
' NewC_ZaiProjectYosoZandakaRow, the typed row events and the row constructor cast to the typed
' classes. Each column exposed on the row appears twice: an N-prefixed Object property that reads
' and writes the raw cell, DBNull included, and a typed property that passes the raw cell through
' NullReplace before returning it.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Collections
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiProjectYosoZandakaData
    Inherits DataSet

#Region "�e�[�u����`"
    '�e�[�u����`

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' �O���[�oID���󂯎�� TableCreate
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Partial Public Class C_ZaiProjectYosoZandakaDataTable
        Inherits DataTable
        Implements IEnumerable

#Region "�e�[�u�����`"
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' �N���X������
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Private Sub InitClass()
            ' Each column is built with a name, a CLR type, no expression (Nothing) and
            ' MappingType.Element, and the order of the Add calls sets the ordinals. BumonNaibuID
            ' is ordinal 0 and Tsukisu is ordinal 7. The amount blocks then start at 10 for
            ' MiseiKojiUkeireKin, 13 for Zairyohi, 20 for Romuhi, 27 for Gaichuhi and 34 for
            ' Keihi, and Keihi1 through Keihi8 follow every 7 ordinals up to 96, for 97 columns in
            ' all. Code that reads by ordinal depends on this order.
            Me.columnBumonNaibuID = New DataColumn("BumonNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New DataColumn("BumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnBumonName = New DataColumn("BumonName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnParentBumonNaibuID = New DataColumn("ParentBumonNaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentBumonNaibuID)
            Me.columnParentBumonCode = New DataColumn("ParentBumonCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentBumonCode)
            Me.columnParentBumonName = New DataColumn("ParentBumonName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentBumonName)
            Me.columnParentBumonSortKbn = New DataColumn("ParentBumonSortKbn", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentBumonSortKbn)
            ' Tsukisu is the second half of the primary key built at the end of this method, so it
            ' is the column that separates several rows sharing one BumonNaibuID.
            Me.columnTsukisu = New DataColumn("Tsukisu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsukisu)
            Me.columnKanseiTsukisu = New DataColumn("KanseiTsukisu", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanseiTsukisu)
            Me.columnKanseiKbn = New DataColumn("KanseiKbn", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanseiKbn)
            ' MiseiKojiUkeireKin has only three Decimal columns: ZengetsuZandaka, HasseiGaku and
            ' Zandaka. No Haifu or JikkoYosangaku columns follow for it, unlike every block that
            ' comes after.
            Me.columnMiseiKojiUkeireKinZengetsuZandaka = New DataColumn("MiseiKojiUkeireKinZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiseiKojiUkeireKinZengetsuZandaka)
            Me.columnMiseiKojiUkeireKinHasseiGaku = New DataColumn("MiseiKojiUkeireKinHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiseiKojiUkeireKinHasseiGaku)
            Me.columnMiseiKojiUkeireKinZandaka = New DataColumn("MiseiKojiUkeireKinZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiseiKojiUkeireKinZandaka)
            ' From Zairyohi onward, each prefix gets the same seven Decimal columns in the same
            ' order: ZengetsuZandaka, HasseiGaku, Zandaka, HaifuZengetsuZandaka, HaifuHasseiGaku,
            ' HaifuZandaka, JikkoYosangaku. Adding a new block means keeping that order so the
            ' ordinal spacing of 7 holds.
            Me.columnZairyohiZengetsuZandaka = New DataColumn("ZairyohiZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiZengetsuZandaka)
            Me.columnZairyohiHasseiGaku = New DataColumn("ZairyohiHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiHasseiGaku)
            Me.columnZairyohiZandaka = New DataColumn("ZairyohiZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiZandaka)
            Me.columnZairyohiHaifuZengetsuZandaka = New DataColumn("ZairyohiHaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiHaifuZengetsuZandaka)
            Me.columnZairyohiHaifuHasseiGaku = New DataColumn("ZairyohiHaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiHaifuHasseiGaku)
            Me.columnZairyohiHaifuZandaka = New DataColumn("ZairyohiHaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiHaifuZandaka)
            Me.columnZairyohiJikkoYosangaku = New DataColumn("ZairyohiJikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZairyohiJikkoYosangaku)
            Me.columnRomuhiZengetsuZandaka = New DataColumn("RomuhiZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiZengetsuZandaka)
            Me.columnRomuhiHasseiGaku = New DataColumn("RomuhiHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiHasseiGaku)
            Me.columnRomuhiZandaka = New DataColumn("RomuhiZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiZandaka)
            Me.columnRomuhiHaifuZengetsuZandaka = New DataColumn("RomuhiHaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiHaifuZengetsuZandaka)
            Me.columnRomuhiHaifuHasseiGaku = New DataColumn("RomuhiHaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiHaifuHasseiGaku)
            Me.columnRomuhiHaifuZandaka = New DataColumn("RomuhiHaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiHaifuZandaka)
            Me.columnRomuhiJikkoYosangaku = New DataColumn("RomuhiJikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomuhiJikkoYosangaku)
            Me.columnGaichuhiZengetsuZandaka = New DataColumn("GaichuhiZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiZengetsuZandaka)
            Me.columnGaichuhiHasseiGaku = New DataColumn("GaichuhiHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiHasseiGaku)
            Me.columnGaichuhiZandaka = New DataColumn("GaichuhiZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiZandaka)
            Me.columnGaichuhiHaifuZengetsuZandaka = New DataColumn("GaichuhiHaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiHaifuZengetsuZandaka)
            Me.columnGaichuhiHaifuHasseiGaku = New DataColumn("GaichuhiHaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiHaifuHasseiGaku)
            Me.columnGaichuhiHaifuZandaka = New DataColumn("GaichuhiHaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiHaifuZandaka)
            Me.columnGaichuhiJikkoYosangaku = New DataColumn("GaichuhiJikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaichuhiJikkoYosangaku)
            Me.columnKeihiZengetsuZandaka = New DataColumn("KeihiZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiZengetsuZandaka)
            Me.columnKeihiHasseiGaku = New DataColumn("KeihiHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiHasseiGaku)
            Me.columnKeihiZandaka = New DataColumn("KeihiZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiZandaka)
            Me.columnKeihiHaifuZengetsuZandaka = New DataColumn("KeihiHaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiHaifuZengetsuZandaka)
            Me.columnKeihiHaifuHasseiGaku = New DataColumn("KeihiHaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiHaifuHasseiGaku)
            Me.columnKeihiHaifuZandaka = New DataColumn("KeihiHaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiHaifuZandaka)
            Me.columnKeihiJikkoYosangaku = New DataColumn("KeihiJikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihiJikkoYosangaku)
            ' Keihi1 to Keihi8 repeat the seven-column pattern of Keihi with a digit inserted
            ' after the prefix. For example, Keihi3 starts at ordinal 55 and ends with
            ' Keihi3JikkoYosangaku at ordinal 61.
            Me.columnKeihi1ZengetsuZandaka = New DataColumn("Keihi1ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1ZengetsuZandaka)
            Me.columnKeihi1HasseiGaku = New DataColumn("Keihi1HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1HasseiGaku)
            Me.columnKeihi1Zandaka = New DataColumn("Keihi1Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1Zandaka)
            Me.columnKeihi1HaifuZengetsuZandaka = New DataColumn("Keihi1HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1HaifuZengetsuZandaka)
            Me.columnKeihi1HaifuHasseiGaku = New DataColumn("Keihi1HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1HaifuHasseiGaku)
            Me.columnKeihi1HaifuZandaka = New DataColumn("Keihi1HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1HaifuZandaka)
            Me.columnKeihi1JikkoYosangaku = New DataColumn("Keihi1JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi1JikkoYosangaku)
            Me.columnKeihi2ZengetsuZandaka = New DataColumn("Keihi2ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2ZengetsuZandaka)
            Me.columnKeihi2HasseiGaku = New DataColumn("Keihi2HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2HasseiGaku)
            Me.columnKeihi2Zandaka = New DataColumn("Keihi2Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2Zandaka)
            Me.columnKeihi2HaifuZengetsuZandaka = New DataColumn("Keihi2HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2HaifuZengetsuZandaka)
            Me.columnKeihi2HaifuHasseiGaku = New DataColumn("Keihi2HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2HaifuHasseiGaku)
            Me.columnKeihi2HaifuZandaka = New DataColumn("Keihi2HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2HaifuZandaka)
            Me.columnKeihi2JikkoYosangaku = New DataColumn("Keihi2JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi2JikkoYosangaku)
            Me.columnKeihi3ZengetsuZandaka = New DataColumn("Keihi3ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3ZengetsuZandaka)
            Me.columnKeihi3HasseiGaku = New DataColumn("Keihi3HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3HasseiGaku)
            Me.columnKeihi3Zandaka = New DataColumn("Keihi3Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3Zandaka)
            Me.columnKeihi3HaifuZengetsuZandaka = New DataColumn("Keihi3HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3HaifuZengetsuZandaka)
            Me.columnKeihi3HaifuHasseiGaku = New DataColumn("Keihi3HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3HaifuHasseiGaku)
            Me.columnKeihi3HaifuZandaka = New DataColumn("Keihi3HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3HaifuZandaka)
            Me.columnKeihi3JikkoYosangaku = New DataColumn("Keihi3JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi3JikkoYosangaku)
            Me.columnKeihi4ZengetsuZandaka = New DataColumn("Keihi4ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4ZengetsuZandaka)
            Me.columnKeihi4HasseiGaku = New DataColumn("Keihi4HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4HasseiGaku)
            Me.columnKeihi4Zandaka = New DataColumn("Keihi4Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4Zandaka)
            Me.columnKeihi4HaifuZengetsuZandaka = New DataColumn("Keihi4HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4HaifuZengetsuZandaka)
            Me.columnKeihi4HaifuHasseiGaku = New DataColumn("Keihi4HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4HaifuHasseiGaku)
            Me.columnKeihi4HaifuZandaka = New DataColumn("Keihi4HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4HaifuZandaka)
            Me.columnKeihi4JikkoYosangaku = New DataColumn("Keihi4JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi4JikkoYosangaku)
            Me.columnKeihi5ZengetsuZandaka = New DataColumn("Keihi5ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5ZengetsuZandaka)
            Me.columnKeihi5HasseiGaku = New DataColumn("Keihi5HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5HasseiGaku)
            Me.columnKeihi5Zandaka = New DataColumn("Keihi5Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5Zandaka)
            Me.columnKeihi5HaifuZengetsuZandaka = New DataColumn("Keihi5HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5HaifuZengetsuZandaka)
            Me.columnKeihi5HaifuHasseiGaku = New DataColumn("Keihi5HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5HaifuHasseiGaku)
            Me.columnKeihi5HaifuZandaka = New DataColumn("Keihi5HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5HaifuZandaka)
            Me.columnKeihi5JikkoYosangaku = New DataColumn("Keihi5JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi5JikkoYosangaku)
            Me.columnKeihi6ZengetsuZandaka = New DataColumn("Keihi6ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6ZengetsuZandaka)
            Me.columnKeihi6HasseiGaku = New DataColumn("Keihi6HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6HasseiGaku)
            Me.columnKeihi6Zandaka = New DataColumn("Keihi6Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6Zandaka)
            Me.columnKeihi6HaifuZengetsuZandaka = New DataColumn("Keihi6HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6HaifuZengetsuZandaka)
            Me.columnKeihi6HaifuHasseiGaku = New DataColumn("Keihi6HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6HaifuHasseiGaku)
            Me.columnKeihi6HaifuZandaka = New DataColumn("Keihi6HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6HaifuZandaka)
            Me.columnKeihi6JikkoYosangaku = New DataColumn("Keihi6JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi6JikkoYosangaku)
            Me.columnKeihi7ZengetsuZandaka = New DataColumn("Keihi7ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7ZengetsuZandaka)
            Me.columnKeihi7HasseiGaku = New DataColumn("Keihi7HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7HasseiGaku)
            Me.columnKeihi7Zandaka = New DataColumn("Keihi7Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7Zandaka)
            Me.columnKeihi7HaifuZengetsuZandaka = New DataColumn("Keihi7HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7HaifuZengetsuZandaka)
            Me.columnKeihi7HaifuHasseiGaku = New DataColumn("Keihi7HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7HaifuHasseiGaku)
            Me.columnKeihi7HaifuZandaka = New DataColumn("Keihi7HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7HaifuZandaka)
            Me.columnKeihi7JikkoYosangaku = New DataColumn("Keihi7JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi7JikkoYosangaku)
            Me.columnKeihi8ZengetsuZandaka = New DataColumn("Keihi8ZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8ZengetsuZandaka)
            Me.columnKeihi8HasseiGaku = New DataColumn("Keihi8HasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8HasseiGaku)
            Me.columnKeihi8Zandaka = New DataColumn("Keihi8Zandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8Zandaka)
            Me.columnKeihi8HaifuZengetsuZandaka = New DataColumn("Keihi8HaifuZengetsuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8HaifuZengetsuZandaka)
            Me.columnKeihi8HaifuHasseiGaku = New DataColumn("Keihi8HaifuHasseiGaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8HaifuHasseiGaku)
            Me.columnKeihi8HaifuZandaka = New DataColumn("Keihi8HaifuZandaka", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8HaifuZandaka)
            Me.columnKeihi8JikkoYosangaku = New DataColumn("Keihi8JikkoYosangaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeihi8JikkoYosangaku)

            ' This constraint must come after both columns have been added, because a
            ' UniqueConstraint over columns that do not belong to this table is rejected. Passing
            ' True makes it the table's primary key, so adding or editing a row to repeat an
            ' existing (BumonNaibuID, Tsukisu) pair raises ConstraintException while constraints
            ' are enforced. Rows.Find also works on this pair.
            Me.Constraints.Add(New UniqueConstraint("CZaiProjectYosoZandakaDataKey1", New DataColumn() {Me.columnBumonNaibuID, Me.columnTsukisu}, True))
            ' Only the two key columns reject DBNull, and a row left with DBNull in either throws
            ' NoNullAllowedException. Every other column, ParentBumonNaibuID included, accepts
            ' DBNull, which is why the N-prefixed properties exist.
            Me.columnBumonNaibuID.AllowDBNull = False
            Me.columnTsukisu.AllowDBNull = False

        End Sub
#End Region

#Region "Row�𑀍삷�郁�\�b�h"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Row�𑀍�ł���悤�ɐV�������R�[�h�𐶐�
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Function NewC_ZaiProjectYosoZandakaRow() As C_ZaiProjectYosoZandakaRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row does not fail.
            ' The returned row is detached: it is not in Rows and is not checked against the key
            ' until it is added.
            Return CType(Me.NewRow, C_ZaiProjectYosoZandakaRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for each row it creates, whether through NewRow, loading or
        ''' importing. Returning the typed row here is what the casts in the row events and in the
        ''' row constructor rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New C_ZaiProjectYosoZandakaRow(builder)
        End Function

        ''' <summary>
        ''' The base DataTable uses this type when it needs row arrays of the element type, so
        ''' arrays it builds hold C_ZaiProjectYosoZandakaRow items.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiProjectYosoZandakaRow)
        End Function

#End Region

#Region "�C�x���g�𐶐����郁�\�b�h"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' �f�[�^�s��ǉ��A�ύX�A�폜���������ꍇ�ɌĂяo����܂�
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call comes first, so handlers on the standard RowChanged event run before
            ' the typed event below.
            MyBase.OnRowChanged(e)
            ' The typed event is raised only when a handler is attached, so no event argument
            ' object is allocated when nobody listens. The row is cast to the typed row and passed
            ' along with the action that caused the change, such as Add or Change.
            If (Not (Me.C_ZaiProjectYosoZandakaRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectYosoZandakaRowChanged(Me, New C_ZaiProjectYosoZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectYosoZandakaRow), e.Action))
            End If
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' �f�[�^�s��ǉ��A�ύX�A�폜�̏��������܂�
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging runs before the change is applied, so a handler of either the base or
            ' the typed event can throw to stop the add or edit from taking effect.
            MyBase.OnRowChanging(e)
            ' The same pattern as OnRowChanged: the base event goes first, and the typed argument
            ' is built only when the typed event has a handler.
            If (Not (Me.C_ZaiProjectYosoZandakaRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectYosoZandakaRowChanging(Me, New C_ZaiProjectYosoZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectYosoZandakaRow), e.Action))
            End If
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' �f�[�^�s���폜����������̂�������܂�
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state. A handler that reads current
            ' values from the row passed in will get DeletedRowInaccessibleException and has to
            ' ask for DataRowVersion.Original instead.
            MyBase.OnRowDeleted(e)
            ' The typed argument wraps the same deleted row instance, so the same rule on reading
            ' values applies to handlers of the typed event.
            If (Not (Me.C_ZaiProjectYosoZandakaRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectYosoZandakaRowDeleted(Me, New C_ZaiProjectYosoZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectYosoZandakaRow), e.Action))
            End If
        End Sub

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' �f�[�^�s���폜�������̂�������܂�
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' RowDeleting fires while the row still holds its current values, so this is the last
            ' point where a handler can read them normally.
            MyBase.OnRowDeleting(e)
            ' Raised only when a typed handler is attached, after the base handlers have run.
            If (Not (Me.C_ZaiProjectYosoZandakaRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectYosoZandakaRowDeleting(Me, New C_ZaiProjectYosoZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectYosoZandakaRow), e.Action))
            End If
        End Sub

#End Region

#Region "�s���폜���郁�\�b�h"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' �s���폜
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Sub RemoveC_ZaiProjectYosoZandakaRow(ByVal row As C_ZaiProjectYosoZandakaRow)
            ' Rows.Remove deletes the row and accepts the change in one step, so the row leaves
            ' the table at once and no Deleted-state row is left for a later update to send.
            ' Passing a row that is not in this table throws.
            Me.Rows.Remove(row)
        End Sub

#End Region

    End Class
#End Region

#Region "Row"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Row�𑀍�ł���悤�ɐV�������R�[�h�𐶐�
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits DataRow

#Region "�����o"

#End Region

#Region "�R���X�g���N�^�["
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Initialize Row 
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first, because Me.Table only holds a value after
            ' DataRow has been initialized from the builder.
            MyBase.New(rb)
            ' The typed table is cached once per row, and every property below uses it to look up
            ' its column name. The cast fails for any table other than
            ' C_ZaiProjectYosoZandakaDataTable, and the constructor is Friend, so rows are
            ' normally made through NewRowFromBuilder.
            Me.tableC_ZaiProjectYosoZandaka = CType(Me.Table, C_ZaiProjectYosoZandakaDataTable)
        End Sub
#End Region

#Region "�v���p�e�B"

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' BumonNaibuID�v���p�e�B
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Property NBumonNaibuID() As Object
            Get
                ' The indexer is called with the column name, so each read looks the column up by
                ' name in the table's column collection. The raw cell comes back as stored, and a
                ' DBNull cell returns DBNull.Value rather than a number.
                Return Me(Me.tableC_ZaiProjectYosoZandaka.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Assigning DBNull.Value here is how a caller clears the cell. For this column the
                ' table rejects DBNull, so that assignment throws NoNullAllowedException. A value
                ' that cannot convert to Int32 throws ArgumentException from the row indexer.
                Me(Me.tableC_ZaiProjectYosoZandaka.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property BumonNaibuID() As Int32
            Get
                ' The raw cell goes to NullReplace.NInt, and whatever it returns is the result.
                ' This getter has no catch, so any exception from the lookup or conversion reaches
                ' the caller unchanged.
                Return NullReplace.NInt(Me(Me.tableC_ZaiProjectYosoZandaka.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Int32)
                ' BumonNaibuID is part of the primary key. On a row already in the table, setting
                ' a value that repeats another row's (BumonNaibuID, Tsukisu) pair throws
                ' ConstraintException.
                Me(Me.tableC_ZaiProjectYosoZandaka.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' BumonCode�v���p�e�B
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Property NBumonCode() As Object
            Get
                ' The raw Object form of BumonCode, which can return DBNull.Value because this
                ' column allows nulls.
                Return Me(Me.tableC_ZaiProjectYosoZandaka.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.BumonCodeColumn.ColumnName) = Value
            End Set
        End Property

        Public Property BumonCode() As String
            Get
                Try
                    ' The raw cell is passed through NullReplace.NStr, and whatever it returns for
                    ' the stored value is the string handed back.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectYosoZandaka.BumonCodeColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated. It is rethrown as
                    ' StrongTypingException with the original exception kept as the inner
                    ' exception, and any other exception type passes through untouched.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' The string is stored through the row indexer. On a row already in a table, this
                ' raises the RowChanging and RowChanged events above.
                Me(Me.tableC_ZaiProjectYosoZandaka.BumonCodeColumn.ColumnName) = Value
            End Set
        End Property

        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' BumonName�v���p�e�B
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Property NBumonName() As Object
            Get
                ' The raw Object form of BumonName. Compare the result with DBNull.Value to tell
                ' an empty cell from a stored string.
                Return Me(Me.tableC_ZaiProjectYosoZandaka.BumonNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectYosoZandaka.BumonNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property BumonName() As String
            Get
                Try
                    ' The same NStr path as BumonCode, applied to the BumonName column.
                    Return NullReplace.NStr(Me(Me.tableC_ZaiProjectYosoZandaka.BumonNameColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The cast failure is rewrapped the same way as in BumonCode, so callers only
                    ' need to catch StrongTypingException for both string properties.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' The value is written through the indexer by column name, and the column allows
                ' DBNull.
                Me(Me.tableC_ZaiProjectYosoZandaka.BumonNameColumn.ColumnName) = Value
            End Set
        End Property


        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' ParentBumonNaibuID�v���p�e�B
        ''' </summary>
        ''' <remarks>
        ''' </remarks>
        ''' -----------------------------------------------------------------------------
        Public Property NParentBumonNaibuID() As Object
            Get
                ' ParentBumonNaibuID is not a key column and allows DBNull, so this Object form is
                ' the way to find out whether a parent id is present at all.
                Return Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                ' Assign DBNull.Value here to clear the parent id, since the typed setter only
                ' accepts an Int32.
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ParentBumonNaibuID() As Int32
            Get
                Try
                    ' The raw cell is converted by NullReplace.NInt. What a DBNull cell turns into
                    ' depends on that method, so read NParentBumonNaibuID when an absent parent
                    ' must be told apart from a real id.
                    Return NullReplace.NInt(Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNaibuIDColumn.ColumnName))
                Catch e As InvalidCastException
                    ' An InvalidCastException from the conversion is rethrown as
                    ' StrongTypingException with the cause attached, matching the string
                    ' properties.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Int32)
                ' Any Int32 is accepted here, because this column has no uniqueness or key rule in
                ' InitClass.
                Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property


#End Region
    End Class
#End Region

End Class
