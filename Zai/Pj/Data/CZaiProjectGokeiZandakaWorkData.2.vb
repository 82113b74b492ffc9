' Defines a typed DataSet whose nested table builds a fixed schema of 101 columns and whose row
' class wraps those columns in properties. InitClass creates the columns in one set order.
' NewRowFromBuilder and GetRowType make each row the table builds an instance of the typed row
' class. The row constructor caches the typed table, and every row property uses that cached table
' to find its column. Each row-event override calls the base handler first and then re-raises the
' event with the typed row. The columns must exist before any row property is read, because each
' property resolves its column by name through the table.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits DataSet

    '**********************************************************************************
    '�������F     TABLE:C_ZaiProjectGokeiZandakaWork�̍s�N���X
    '�@�\�T�v�F�@�s����(�t�B�[���h)��ϐ�(�v���p�e�B)�Ƃ��Ď���
    '*********************************************************************************

    Partial Public Class C_ZaiProjectGokeiZandakaWorkDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Creates each column and adds it to Columns, so the position of a line here sets that
        ''' column's ordinal, and ItemArray and any read by index follow this order. Each column is
        ''' built with no expression, so none is computed, and with MappingType.Element, so each is
        ''' written as an XML element when the DataSet is serialized. Inserting a column in the
        ''' middle shifts the ordinals of every column after it, so code that reads cells by index
        ''' must change with it.
        ''' </summary>
        Private Sub InitClass()
            ' The first seventeen columns, JimushoID through KiKbn, hold identifying and
            ' classifying values as String or Integer and take ordinals 0 to 16; JimushoID is
            ' ordinal 0, NaibuID 1, BumonNaibuID 2, BumonCode 3, BumonName 4 and KamokuKbn 5.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnBumonNaibuID = New DataColumn("BumonNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New DataColumn("BumonCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonCode)
            Me.columnBumonName = New DataColumn("BumonName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBumonName)
            Me.columnKamokuKbn = New DataColumn("KamokuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamokuKbn)
            ' GokeiCode at ordinal 7 is an Integer column, while GokeiCodeChar at ordinal 8 is a
            ' separate String column; nothing in this class keeps the two cells in step.
            Me.columnGokeiNaibuID = New DataColumn("GokeiNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiNaibuID)
            Me.columnGokeiCode = New DataColumn("GokeiCode", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCode)
            Me.columnGokeiCodeChar = New DataColumn("GokeiCodeChar", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiCodeChar)
            Me.columnGokeiHyojiName = New DataColumn("GokeiHyojiName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGokeiHyojiName)
            Me.columnYosoKbn = New DataColumn("YosoKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosoKbn)
            Me.columnKariKashiKbn = New DataColumn("KariKashiKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariKashiKbn)
            Me.columnHyoKbn = New DataColumn("HyoKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyoKbn)
            ' LevelKbn at ordinal 13 is the only column ending in Kbn that is typed as Integer,
            ' while YosoKbn, KariKashiKbn, HyoKbn, SeifuKbn, KiKbn and KamokuKbn are all String;
            ' values written to LevelKbn are converted to Integer by the row indexer.
            Me.columnLevelKbn = New DataColumn("LevelKbn", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevelKbn)
            Me.columnSeifuKbn = New DataColumn("SeifuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeifuKbn)
            Me.columnShukeisakiNaibuID = New DataColumn("ShukeisakiNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShukeisakiNaibuID)
            Me.columnKiKbn = New DataColumn("KiKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiKbn)
            ' Two Decimal balance columns follow at ordinals 17 and 18; Decimal keeps amounts
            ' exact in base ten, without the binary rounding a Double column would bring.
            Me.columnKishuZandaka = New DataColumn("KishuZandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuZandaka)
            Me.columnHaifuKishuZandaka = New DataColumn("HaifuKishuZandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuKishuZandaka)
            ' From here thirteen groups repeat the same six Decimal columns in one fixed order:
            ' KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka, HaifuHasseiGaku and
            ' HaifuRuikeiGaku, each suffixed with the group number n from 1 to 13. Group n starts
            ' at ordinal 19 + 6 × (n − 1), so group 1 runs from KarikataHasseiGaku1 at 19 to
            ' HaifuRuikeiGaku1 at 24.
            Me.columnKarikataHasseiGaku1 = New DataColumn("KarikataHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku1)
            Me.columnKashikataHasseiGaku1 = New DataColumn("KashikataHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku1)
            Me.columnHasseiGaku1 = New DataColumn("HasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku1)
            Me.columnZandaka1 = New DataColumn("Zandaka1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka1)
            Me.columnHaifuHasseiGaku1 = New DataColumn("HaifuHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku1)
            Me.columnHaifuRuikeiGaku1 = New DataColumn("HaifuRuikeiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku1)
            Me.columnKarikataHasseiGaku2 = New DataColumn("KarikataHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku2)
            Me.columnKashikataHasseiGaku2 = New DataColumn("KashikataHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku2)
            Me.columnHasseiGaku2 = New DataColumn("HasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku2)
            Me.columnZandaka2 = New DataColumn("Zandaka2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka2)
            Me.columnHaifuHasseiGaku2 = New DataColumn("HaifuHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku2)
            Me.columnHaifuRuikeiGaku2 = New DataColumn("HaifuRuikeiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku2)
            Me.columnKarikataHasseiGaku3 = New DataColumn("KarikataHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku3)
            Me.columnKashikataHasseiGaku3 = New DataColumn("KashikataHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku3)
            Me.columnHasseiGaku3 = New DataColumn("HasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku3)
            Me.columnZandaka3 = New DataColumn("Zandaka3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka3)
            Me.columnHaifuHasseiGaku3 = New DataColumn("HaifuHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku3)
            Me.columnHaifuRuikeiGaku3 = New DataColumn("HaifuRuikeiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku3)
            Me.columnKarikataHasseiGaku4 = New DataColumn("KarikataHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku4)
            Me.columnKashikataHasseiGaku4 = New DataColumn("KashikataHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku4)
            Me.columnHasseiGaku4 = New DataColumn("HasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku4)
            Me.columnZandaka4 = New DataColumn("Zandaka4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka4)
            Me.columnHaifuHasseiGaku4 = New DataColumn("HaifuHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku4)
            Me.columnHaifuRuikeiGaku4 = New DataColumn("HaifuRuikeiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku4)
            Me.columnKarikataHasseiGaku5 = New DataColumn("KarikataHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku5)
            Me.columnKashikataHasseiGaku5 = New DataColumn("KashikataHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku5)
            Me.columnHasseiGaku5 = New DataColumn("HasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku5)
            Me.columnZandaka5 = New DataColumn("Zandaka5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka5)
            Me.columnHaifuHasseiGaku5 = New DataColumn("HaifuHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku5)
            Me.columnHaifuRuikeiGaku5 = New DataColumn("HaifuRuikeiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku5)
            Me.columnKarikataHasseiGaku6 = New DataColumn("KarikataHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku6)
            Me.columnKashikataHasseiGaku6 = New DataColumn("KashikataHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku6)
            Me.columnHasseiGaku6 = New DataColumn("HasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku6)
            Me.columnZandaka6 = New DataColumn("Zandaka6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka6)
            Me.columnHaifuHasseiGaku6 = New DataColumn("HaifuHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku6)
            Me.columnHaifuRuikeiGaku6 = New DataColumn("HaifuRuikeiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku6)
            Me.columnKarikataHasseiGaku7 = New DataColumn("KarikataHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku7)
            Me.columnKashikataHasseiGaku7 = New DataColumn("KashikataHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku7)
            Me.columnHasseiGaku7 = New DataColumn("HasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku7)
            Me.columnZandaka7 = New DataColumn("Zandaka7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka7)
            Me.columnHaifuHasseiGaku7 = New DataColumn("HaifuHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku7)
            Me.columnHaifuRuikeiGaku7 = New DataColumn("HaifuRuikeiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku7)
            Me.columnKarikataHasseiGaku8 = New DataColumn("KarikataHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku8)
            Me.columnKashikataHasseiGaku8 = New DataColumn("KashikataHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku8)
            Me.columnHasseiGaku8 = New DataColumn("HasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku8)
            Me.columnZandaka8 = New DataColumn("Zandaka8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka8)
            Me.columnHaifuHasseiGaku8 = New DataColumn("HaifuHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku8)
            Me.columnHaifuRuikeiGaku8 = New DataColumn("HaifuRuikeiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku8)
            Me.columnKarikataHasseiGaku9 = New DataColumn("KarikataHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku9)
            Me.columnKashikataHasseiGaku9 = New DataColumn("KashikataHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku9)
            Me.columnHasseiGaku9 = New DataColumn("HasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku9)
            Me.columnZandaka9 = New DataColumn("Zandaka9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka9)
            Me.columnHaifuHasseiGaku9 = New DataColumn("HaifuHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku9)
            Me.columnHaifuRuikeiGaku9 = New DataColumn("HaifuRuikeiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku9)
            ' Group 10 starts at ordinal 19 + 6 × 9 = 73, so KarikataHasseiGaku10 is column 73,
            ' Zandaka10 is column 76 and HaifuRuikeiGaku10 is column 78.
            Me.columnKarikataHasseiGaku10 = New DataColumn("KarikataHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku10)
            Me.columnKashikataHasseiGaku10 = New DataColumn("KashikataHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku10)
            Me.columnHasseiGaku10 = New DataColumn("HasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku10)
            Me.columnZandaka10 = New DataColumn("Zandaka10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka10)
            Me.columnHaifuHasseiGaku10 = New DataColumn("HaifuHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku10)
            Me.columnHaifuRuikeiGaku10 = New DataColumn("HaifuRuikeiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku10)
            Me.columnKarikataHasseiGaku11 = New DataColumn("KarikataHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku11)
            Me.columnKashikataHasseiGaku11 = New DataColumn("KashikataHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku11)
            Me.columnHasseiGaku11 = New DataColumn("HasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku11)
            Me.columnZandaka11 = New DataColumn("Zandaka11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka11)
            Me.columnHaifuHasseiGaku11 = New DataColumn("HaifuHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku11)
            Me.columnHaifuRuikeiGaku11 = New DataColumn("HaifuRuikeiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku11)
            Me.columnKarikataHasseiGaku12 = New DataColumn("KarikataHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku12)
            Me.columnKashikataHasseiGaku12 = New DataColumn("KashikataHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku12)
            Me.columnHasseiGaku12 = New DataColumn("HasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku12)
            Me.columnZandaka12 = New DataColumn("Zandaka12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka12)
            Me.columnHaifuHasseiGaku12 = New DataColumn("HaifuHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku12)
            Me.columnHaifuRuikeiGaku12 = New DataColumn("HaifuRuikeiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku12)
            ' Group 13 is the last and spans ordinals 91 to 96; the 13 × 6 = 78 group columns end
            ' here.
            Me.columnKarikataHasseiGaku13 = New DataColumn("KarikataHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarikataHasseiGaku13)
            Me.columnKashikataHasseiGaku13 = New DataColumn("KashikataHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashikataHasseiGaku13)
            Me.columnHasseiGaku13 = New DataColumn("HasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiGaku13)
            Me.columnZandaka13 = New DataColumn("Zandaka13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZandaka13)
            Me.columnHaifuHasseiGaku13 = New DataColumn("HaifuHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuHasseiGaku13)
            Me.columnHaifuRuikeiGaku13 = New DataColumn("HaifuRuikeiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaifuRuikeiGaku13)
            ' Four trailing columns close the schema at ordinals 97 to 100, which gives 17 + 2 +
            ' 78 + 4 = 101 columns in all.
            Me.columnGyoRenban = New DataColumn("GyoRenban", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyoRenban)
            ' RowVersion is typed as a Byte() array and LastUpdateTime as Date, so the raw cells
            ' hold those types rather than strings.
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's columns. The CType cannot fail, because NewRow
        ''' builds the row through the NewRowFromBuilder override. The row is not in Rows until it
        ''' is added, and cells with no default start as DBNull, so read the N-prefixed properties
        ''' to see which cells are still unset.
        ''' </summary>
        Public Function NewC_ZaiProjectGokeiZandakaWorkRow() As C_ZaiProjectGokeiZandakaWorkRow
            '�K��AddC_ZaiProjectGokeiZandakaWorkRow()�̑O�ɌĂ΂�Ȃ���΂Ȃ�Ȃ�
            Return CType(Me.NewRow, C_ZaiProjectGokeiZandakaWorkRow)
        End Function
        '''<summary>
        ''' DataTable�Ɋ֘A�t����ꂽDataRow���Ǘ����邽�߂̃C���X�^���X���쐬���܂��B
        '''</summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this whenever it makes a row, for NewRow and when rows are loaded or
            ' imported. That makes every row of this table a C_ZaiProjectGokeiZandakaWorkRow, and
            ' the casts in the event overrides depend on it.
            Return New C_ZaiProjectGokeiZandakaWorkRow(builder)
        End Function

        '''<summary>
        '''DataRow�N���X��Row�^��Ԃ��܂��B
        '''</summary>
        Protected Overrides Function GetRowType() As System.Type
            ' The base DataTable creates its row arrays with this type, so arrays it returns, such
            ' as Select results, can be cast to arrays of the typed row class.
            Return GetType(C_ZaiProjectGokeiZandakaWorkRow)
        End Function

        '''<summary>
        '''�s�ύX�C�x���g�n���h��
        '''</summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before the typed event is raised; the typed event passes on the same Action taken
            ' from e.
            MyBase.OnRowChanged(e)
            ' The Nothing test skips building the event argument when no typed handler is
            ' attached. The cast of e.Row always holds, because NewRowFromBuilder makes every row
            ' of this table the typed row class.
            If (Not (Me.C_ZaiProjectGokeiZandakaWorkRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaWorkRowChanged(Me, New C_ZaiProjectGokeiZandakaWorkRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaWorkRow), e.Action))
            End If
        End Sub

        '''<summary>
        '''�s�ύX�O�C�x���g�n���h��
        '''</summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change is committed to the row; as with the base RowChanging event,
            ' an exception thrown by a handler here stops the change from being applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiProjectGokeiZandakaWorkRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaWorkRowChanging(Me, New C_ZaiProjectGokeiZandakaWorkRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaWorkRow), e.Action))
            End If
        End Sub

        '''<summary>
        '''�s�폜�C�x���g�n���h��
        '''</summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after the row is marked deleted; its RowState is Deleted and it has no
            ' current version, so reading its typed or N-prefixed properties inside a handler
            ' throws DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiProjectGokeiZandakaWorkRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaWorkRowDeleted(Me, New C_ZaiProjectGokeiZandakaWorkRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaWorkRow), e.Action))
            End If
        End Sub

        '''<summary>
        '''�s�폜�O�C�x���g�n���h��
        '''</summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its current values can still be read
            ' through the row properties.
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiProjectGokeiZandakaWorkRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaWorkRowDeleting(Me, New C_ZaiProjectGokeiZandakaWorkRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaWorkRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
        ''' Deleted, so no deleted row stays behind for change tracking or a later update to act on.
        ''' Use the row's Delete method when the deletion must stay visible to change tracking.
        ''' </summary>
        Public Sub RemoveC_ZaiProjectGokeiZandakaWorkRow(ByVal row As C_ZaiProjectGokeiZandakaWorkRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '**********************************************************************************
    '�������F     TABLE:C_ZaiProjectGokeiZandakaWork�̍s�N���X
    '�@�\�T�v�F�@�s����(�t�B�[���h)��ϐ�(�v���p�e�B)�Ƃ��Ď���
    '*********************************************************************************

    '''<summary>
    '''C_ZaiProjectGokeiZandakaWorkDataTable��1�̑��݂�\���N���X�ł��B
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class C_ZaiProjectGokeiZandakaWorkRow
        Inherits DataRow

        ''' <summary>
        ''' Friend access means rows are created only by the table, through NewRowFromBuilder and
        ''' the DataRowBuilder it passes in.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the base constructor, so this cast must follow MyBase.New. The
            ' cached typed table is what every property below uses to find its column.
            Me.tableC_ZaiProjectGokeiZandakaWork = CType(Me.Table, C_ZaiProjectGokeiZandakaWorkDataTable)
        End Sub

#Region "�v���p�e�B"
        ''' <summary>
        ''' The N-prefixed property returns the stored cell as it is, DBNull.Value included. Its
        ''' Object setter lets callers write DBNull.Value to clear the cell. The typed JimushoID
        ''' property below reads the same cell but converts the value.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                ' Indexing by ColumnName looks the column up by name on each access. Taking the
                ' name from the column object keeps this lookup working even if the column is
                ' renamed.
                Return (Me(Me.tableC_ZaiProjectGokeiZandakaWork.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                ' The indexer converts the given value to the column's String type and throws if
                ' it cannot; on an attached row the write raises the table's row-changing and
                ' row-changed events.
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The typed getter passes the raw cell through NullReplace.NStr. Only an
        ''' InvalidCastException from that read is caught, and it is rethrown as
        ''' StrongTypingException with the original as the inner exception, so any other exception
        ''' reaches the caller unchanged.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Try
                    Return (NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.JimushoIDColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' A String assigned here goes straight into the String column, with no conversion
                ' step in between.
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' NaibuID is the Integer column at ordinal 1. This Object view is the only way to see or
        ''' store DBNull for it, since the Integer property cannot carry a null.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGokeiZandakaWork.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns Integer, so a stored DBNull cannot come back as such. What it returns
        ''' for an empty cell depends on NullReplace.NInt, so callers that must tell an empty cell
        ''' apart from a value should read NNaibuID.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Try
                    Return (NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.NaibuIDColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The Integer is boxed and stored in the Integer column as it is, so no conversion
                ' happens on write.
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' BumonNaibuID at ordinal 2 follows the same pairing: raw Object access here, and
        ''' converted Integer access in the property that follows.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' As with NaibuID, a cast failure while reading surfaces as StrongTypingException, and any
        ''' other exception passes through unchanged.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Try
                    Return (NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNaibuIDColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' BumonCode is the String column at ordinal 3. Storing DBNull.Value through this property
        ''' is how the cell is cleared.
        ''' </summary>
        Public Property NBumonCode() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonCodeColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonCodeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads go through NullReplace.NStr under the same StrongTypingException rule as
        ''' JimushoID, and writes store the String directly.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Try
                    Return (NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonCodeColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonCodeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' BumonName, ordinal 4, is exposed raw here and as a converted String in the next
        ''' property.
        ''' </summary>
        Public Property NBumonName() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNameColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNameColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the other String getters, this wraps only conversion failures in
        ''' StrongTypingException and leaves other exceptions alone.
        ''' </summary>
        Public Property BumonName() As String
            Get
                Try
                    Return (NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNameColumn.ColumnName)))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNameColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' KamokuKbn is the String column at ordinal 5. This property gives its raw cell,
        ''' DBNull.Value included, and accepts any Object, which the indexer converts to String on
        ''' write.
        ''' </summary>
        Public Property NKamokuKbn() As Object
            Get
                Return (Me(Me.tableC_ZaiProjectGokeiZandakaWork.KamokuKbnColumn.ColumnName))
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandakaWork.KamokuKbnColumn.ColumnName) = Value
            End Set
        End Property

#End Region

    End Class

End Class
