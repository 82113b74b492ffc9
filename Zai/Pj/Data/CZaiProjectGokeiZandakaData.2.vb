' Defines the columns and typed row access for a DataTable nested in a DataSet. InitClass creates
' the typed columns and stores each one in a field, and the table's overrides make the framework
' build C_ZaiProjectGokeiZandakaRow objects instead of plain DataRow objects. Each row keeps a
' reference to its typed table and reads or writes cells by the names of the column objects that
' table holds. Setting a row property changes the row, so it passes through the table's
' OnRowChanging and OnRowChanged overrides, where the standard events fire first and the typed
' events follow. With Option Strict Off, implicit narrowing conversions compile.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class CZaiProjectGokeiZandakaData
    Inherits System.Data.DataSet

    '''<summary>
    '''�푹��i���[�N�v���W�F�N�g�a����j�̓�����Ղ�\���܂��B
    '''</summary>
    Partial Public Class C_ZaiProjectGokeiZandakaDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the schema in a fixed order, so ordinals follow it: JimushoID is 0, KiKbn is 16
        ''' and KishuZandaka is 17. The thirteen groups of six amount columns take ordinals 19 to
        ''' 96, so group n starts at 19 + 6 × (n − 1), which gives 19 for group 1 and 91 for group
        ''' 13. RowVersion, LastUpdateUserID and LastUpdateTime end the list at 97 to 99, for 100
        ''' columns in all. Adding a name twice makes DataColumnCollection.Add throw, so this must
        ''' run only once per table instance.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is built with no expression and MappingType.Element, so it holds stored
            ' values rather than computed ones and is written as an XML element when the DataSet
            ' is serialized. No AllowDBNull or DefaultValue is set, so a new row starts with
            ' DBNull in every column until a value is assigned.
            Me.columnJimushoID = New System.Data.DataColumn("JimushoID", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNaibuID)
            Me.columnBumonNaibuID = New System.Data.DataColumn("BumonNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBumonNaibuID)
            Me.columnBumonCode = New System.Data.DataColumn("BumonCode", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBumonCode)
            Me.columnBumonName = New System.Data.DataColumn("BumonName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBumonName)
            Me.columnKamokuKbn = New System.Data.DataColumn("KamokuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKamokuKbn)
            Me.columnGokeiNaibuID = New System.Data.DataColumn("GokeiNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGokeiNaibuID)
            ' GokeiCode is typed Integer and GokeiCodeChar is typed String. They are separate
            ' columns, so writing one never updates the other, and callers that need both must set
            ' both.
            Me.columnGokeiCode = New System.Data.DataColumn("GokeiCode", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGokeiCode)
            Me.columnGokeiCodeChar = New System.Data.DataColumn("GokeiCodeChar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGokeiCodeChar)
            Me.columnGokeiHyojiName = New System.Data.DataColumn("GokeiHyojiName", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGokeiHyojiName)
            Me.columnYosoKbn = New System.Data.DataColumn("YosoKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnYosoKbn)
            Me.columnKariKashiKbn = New System.Data.DataColumn("KariKashiKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKariKashiKbn)
            Me.columnHyoKbn = New System.Data.DataColumn("HyoKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHyoKbn)
            Me.columnLevelKbn = New System.Data.DataColumn("LevelKbn", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLevelKbn)
            Me.columnSeifuKbn = New System.Data.DataColumn("SeifuKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSeifuKbn)
            Me.columnShukeisakiNaibuID = New System.Data.DataColumn("ShukeisakiNaibuID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnShukeisakiNaibuID)
            Me.columnKiKbn = New System.Data.DataColumn("KiKbn", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKiKbn)
            ' KishuZandaka and HaifuKishuZandaka are the only single Decimal amount columns. Every
            ' Decimal column that follows belongs to a numbered group.
            Me.columnKishuZandaka = New System.Data.DataColumn("KishuZandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKishuZandaka)
            Me.columnHaifuKishuZandaka = New System.Data.DataColumn("HaifuKishuZandaka", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuKishuZandaka)
            ' Each numbered group from 1 to 13 repeats the same six Decimal columns in the same
            ' order: KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka, HaifuHasseiGaku
            ' and HaifuRuikeiGaku. A column added inside a group shifts the ordinal of every later
            ' column, so code that reads cells by position would have to change as well.
            Me.columnKarikataHasseiGaku1 = New System.Data.DataColumn("KarikataHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku1)
            Me.columnKashikataHasseiGaku1 = New System.Data.DataColumn("KashikataHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku1)
            Me.columnHasseiGaku1 = New System.Data.DataColumn("HasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku1)
            ' Zandaka1 is a stored column like its neighbours. Nothing in this table computes it
            ' from KishuZandaka or from the HasseiGaku columns, so whatever fills the row has to
            ' supply every value.
            Me.columnZandaka1 = New System.Data.DataColumn("Zandaka1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka1)
            Me.columnHaifuHasseiGaku1 = New System.Data.DataColumn("HaifuHasseiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku1)
            Me.columnHaifuRuikeiGaku1 = New System.Data.DataColumn("HaifuRuikeiGaku1", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku1)
            Me.columnKarikataHasseiGaku2 = New System.Data.DataColumn("KarikataHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku2)
            Me.columnKashikataHasseiGaku2 = New System.Data.DataColumn("KashikataHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku2)
            Me.columnHasseiGaku2 = New System.Data.DataColumn("HasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku2)
            Me.columnZandaka2 = New System.Data.DataColumn("Zandaka2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka2)
            Me.columnHaifuHasseiGaku2 = New System.Data.DataColumn("HaifuHasseiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku2)
            Me.columnHaifuRuikeiGaku2 = New System.Data.DataColumn("HaifuRuikeiGaku2", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku2)
            Me.columnKarikataHasseiGaku3 = New System.Data.DataColumn("KarikataHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku3)
            Me.columnKashikataHasseiGaku3 = New System.Data.DataColumn("KashikataHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku3)
            Me.columnHasseiGaku3 = New System.Data.DataColumn("HasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku3)
            Me.columnZandaka3 = New System.Data.DataColumn("Zandaka3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka3)
            Me.columnHaifuHasseiGaku3 = New System.Data.DataColumn("HaifuHasseiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku3)
            Me.columnHaifuRuikeiGaku3 = New System.Data.DataColumn("HaifuRuikeiGaku3", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku3)
            Me.columnKarikataHasseiGaku4 = New System.Data.DataColumn("KarikataHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku4)
            Me.columnKashikataHasseiGaku4 = New System.Data.DataColumn("KashikataHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku4)
            Me.columnHasseiGaku4 = New System.Data.DataColumn("HasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku4)
            Me.columnZandaka4 = New System.Data.DataColumn("Zandaka4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka4)
            Me.columnHaifuHasseiGaku4 = New System.Data.DataColumn("HaifuHasseiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku4)
            Me.columnHaifuRuikeiGaku4 = New System.Data.DataColumn("HaifuRuikeiGaku4", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku4)
            Me.columnKarikataHasseiGaku5 = New System.Data.DataColumn("KarikataHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku5)
            Me.columnKashikataHasseiGaku5 = New System.Data.DataColumn("KashikataHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku5)
            Me.columnHasseiGaku5 = New System.Data.DataColumn("HasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku5)
            Me.columnZandaka5 = New System.Data.DataColumn("Zandaka5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka5)
            Me.columnHaifuHasseiGaku5 = New System.Data.DataColumn("HaifuHasseiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku5)
            Me.columnHaifuRuikeiGaku5 = New System.Data.DataColumn("HaifuRuikeiGaku5", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku5)
            Me.columnKarikataHasseiGaku6 = New System.Data.DataColumn("KarikataHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku6)
            Me.columnKashikataHasseiGaku6 = New System.Data.DataColumn("KashikataHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku6)
            Me.columnHasseiGaku6 = New System.Data.DataColumn("HasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku6)
            Me.columnZandaka6 = New System.Data.DataColumn("Zandaka6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka6)
            Me.columnHaifuHasseiGaku6 = New System.Data.DataColumn("HaifuHasseiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku6)
            Me.columnHaifuRuikeiGaku6 = New System.Data.DataColumn("HaifuRuikeiGaku6", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku6)
            Me.columnKarikataHasseiGaku7 = New System.Data.DataColumn("KarikataHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku7)
            Me.columnKashikataHasseiGaku7 = New System.Data.DataColumn("KashikataHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku7)
            Me.columnHasseiGaku7 = New System.Data.DataColumn("HasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku7)
            Me.columnZandaka7 = New System.Data.DataColumn("Zandaka7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka7)
            Me.columnHaifuHasseiGaku7 = New System.Data.DataColumn("HaifuHasseiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku7)
            Me.columnHaifuRuikeiGaku7 = New System.Data.DataColumn("HaifuRuikeiGaku7", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku7)
            Me.columnKarikataHasseiGaku8 = New System.Data.DataColumn("KarikataHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku8)
            Me.columnKashikataHasseiGaku8 = New System.Data.DataColumn("KashikataHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku8)
            Me.columnHasseiGaku8 = New System.Data.DataColumn("HasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku8)
            Me.columnZandaka8 = New System.Data.DataColumn("Zandaka8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka8)
            Me.columnHaifuHasseiGaku8 = New System.Data.DataColumn("HaifuHasseiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku8)
            Me.columnHaifuRuikeiGaku8 = New System.Data.DataColumn("HaifuRuikeiGaku8", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku8)
            Me.columnKarikataHasseiGaku9 = New System.Data.DataColumn("KarikataHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku9)
            Me.columnKashikataHasseiGaku9 = New System.Data.DataColumn("KashikataHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku9)
            Me.columnHasseiGaku9 = New System.Data.DataColumn("HasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku9)
            Me.columnZandaka9 = New System.Data.DataColumn("Zandaka9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka9)
            Me.columnHaifuHasseiGaku9 = New System.Data.DataColumn("HaifuHasseiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku9)
            Me.columnHaifuRuikeiGaku9 = New System.Data.DataColumn("HaifuRuikeiGaku9", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku9)
            Me.columnKarikataHasseiGaku10 = New System.Data.DataColumn("KarikataHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku10)
            Me.columnKashikataHasseiGaku10 = New System.Data.DataColumn("KashikataHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku10)
            Me.columnHasseiGaku10 = New System.Data.DataColumn("HasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku10)
            Me.columnZandaka10 = New System.Data.DataColumn("Zandaka10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka10)
            Me.columnHaifuHasseiGaku10 = New System.Data.DataColumn("HaifuHasseiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku10)
            Me.columnHaifuRuikeiGaku10 = New System.Data.DataColumn("HaifuRuikeiGaku10", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku10)
            Me.columnKarikataHasseiGaku11 = New System.Data.DataColumn("KarikataHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku11)
            Me.columnKashikataHasseiGaku11 = New System.Data.DataColumn("KashikataHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku11)
            Me.columnHasseiGaku11 = New System.Data.DataColumn("HasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku11)
            Me.columnZandaka11 = New System.Data.DataColumn("Zandaka11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka11)
            Me.columnHaifuHasseiGaku11 = New System.Data.DataColumn("HaifuHasseiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku11)
            Me.columnHaifuRuikeiGaku11 = New System.Data.DataColumn("HaifuRuikeiGaku11", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku11)
            Me.columnKarikataHasseiGaku12 = New System.Data.DataColumn("KarikataHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku12)
            Me.columnKashikataHasseiGaku12 = New System.Data.DataColumn("KashikataHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku12)
            Me.columnHasseiGaku12 = New System.Data.DataColumn("HasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku12)
            Me.columnZandaka12 = New System.Data.DataColumn("Zandaka12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka12)
            Me.columnHaifuHasseiGaku12 = New System.Data.DataColumn("HaifuHasseiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku12)
            Me.columnHaifuRuikeiGaku12 = New System.Data.DataColumn("HaifuRuikeiGaku12", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku12)
            ' The last group, number 13, takes ordinals 91 to 96.
            Me.columnKarikataHasseiGaku13 = New System.Data.DataColumn("KarikataHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKarikataHasseiGaku13)
            Me.columnKashikataHasseiGaku13 = New System.Data.DataColumn("KashikataHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKashikataHasseiGaku13)
            Me.columnHasseiGaku13 = New System.Data.DataColumn("HasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHasseiGaku13)
            Me.columnZandaka13 = New System.Data.DataColumn("Zandaka13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZandaka13)
            Me.columnHaifuHasseiGaku13 = New System.Data.DataColumn("HaifuHasseiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuHasseiGaku13)
            Me.columnHaifuRuikeiGaku13 = New System.Data.DataColumn("HaifuRuikeiGaku13", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHaifuRuikeiGaku13)
            ' RowVersion holds a Byte array rather than a scalar, so comparing two values with the
            ' equals operator checks object identity, not the bytes inside.
            Me.columnRowVersion = New System.Data.DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            ' GetType(Date) is System.DateTime, so the column accepts DateTime values or DBNull.
            Me.columnLastUpdateTime = New System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)
        End Sub

        ''' <summary>
        ''' NewRow goes through the NewRowFromBuilder override, so this cast succeeds. The new row
        ''' is detached and does not appear in Rows until it is passed to Rows.Add.
        ''' </summary>
        Public Function NewC_ZaiProjectGokeiZandakaRow() As C_ZaiProjectGokeiZandakaRow
            Return CType(Me.NewRow, C_ZaiProjectGokeiZandakaRow)
        End Function

        ''' <summary>
        ''' DataTable calls this each time it needs a row object, including in NewRow and when
        ''' loading data. Returning the typed row here is what lets the cast in
        ''' NewC_ZaiProjectGokeiZandakaRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New C_ZaiProjectGokeiZandakaRow(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it creates row arrays, such as the result of Select, so
        ''' those arrays hold C_ZaiProjectGokeiZandakaRow objects and can be cast to that type.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(C_ZaiProjectGokeiZandakaRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the standard RowChanged event run before
        ''' handlers of the typed event. The typed event passes the same row cast to
        ''' C_ZaiProjectGokeiZandakaRow, together with the same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The check reads the event's backing field, so no
            ' C_ZaiProjectGokeiZandakaRowChangeEvent object is allocated when nobody has
            ' subscribed. RaiseEvent would do nothing without a handler anyway.
            If (Not (Me.C_ZaiProjectGokeiZandakaRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaRowChanged(Me, New C_ZaiProjectGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a change is committed, so an exception thrown by a handler of either the
        ''' standard or the typed RowChanging event stops the change from happening.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiProjectGokeiZandakaRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaRowChanging(Me, New C_ZaiProjectGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' After a deletion, e.Row is the deleted row and its current values can no longer be read
        ''' normally. Typed handlers should expect a row whose RowState is Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiProjectGokeiZandakaRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaRowDeleted(Me, New C_ZaiProjectGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers here can still read its current
        ''' values. As in the other overrides, standard handlers run before typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiProjectGokeiZandakaRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiProjectGokeiZandakaRowDeleting(Me, New C_ZaiProjectGokeiZandakaRowChangeEvent(CType(e.Row, C_ZaiProjectGokeiZandakaRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' The table then keeps no pending delete for this row, so an adapter update issues no
        ''' delete for it. To keep a pending delete, call Delete on the row instead.
        ''' </summary>
        Public Sub RemoveC_ZaiProjectGokeiZandakaRow(ByVal row As C_ZaiProjectGokeiZandakaRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''�푹��i���[�N�v���W�F�N�g�a����j�̍s��\���܂��B
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class C_ZaiProjectGokeiZandakaRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Friend access means rows are made through NewRowFromBuilder rather than by outside
        ''' callers. The base constructor takes the owning table from the builder, so Me.Table is
        ''' already set when the next line runs.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table as its typed class so that each property can reach the
            ' column objects directly. If the row belonged to a table of another class, this CType
            ' would throw InvalidCastException.
            Me.tableC_ZaiProjectGokeiZandaka = CType(Me.Table, C_ZaiProjectGokeiZandakaDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed property returns the raw cell as Object, including DBNull.Value, so
        ''' callers can test for a missing value or store DBNull without going through the typed
        ''' getter. Because the class is marked DebuggerStepThrough, the debugger steps over these
        ''' accessors.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                ' The column name is read from the column object on each access, so renaming the
                ' column through its ColumnName property does not break these accessors.
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning a value of the wrong kind fails inside DataRow, which tries to convert
                ' it to the column's type; for example, a non-numeric string written through
                ' NNaibuID raises an ArgumentException there.
                Me(Me.tableC_ZaiProjectGokeiZandaka.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The String view of JimushoID. The getter passes the raw cell to NullReplace.NStr, and
        ''' the setter stores the String directly.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Try
                    ' The CType to Object leaves the value unchanged, because the indexer already
                    ' returns Object. Handling of DBNull is left entirely to NullReplace.NStr.
                    Return NullReplace.NStr(CType(Me(Me.tableC_ZaiProjectGokeiZandaka.JimushoIDColumn.ColumnName), Object))
                Catch e As System.InvalidCastException
                    ' Only InvalidCastException is caught and rewrapped as StrongTypingException,
                    ' with the original exception kept as the inner exception. Any other exception
                    ' from the lookup or from NullReplace passes through unchanged.
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Setting a cell outside an explicit edit raises RowChanging and RowChanged with
                ' DataRowAction.Change. That runs the table's overrides above, so typed
                ' subscribers see every property assignment.
                Me(Me.tableC_ZaiProjectGokeiZandaka.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to NaibuID, an Integer column, for code that must read or write
        ''' DBNull.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Integer view of NaibuID. The getter relies on NullReplace.NInt for DBNull cells, and
        ''' any InvalidCastException is rewrapped exactly as in JimushoID.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(CType(Me(Me.tableC_ZaiProjectGokeiZandaka.NaibuIDColumn.ColumnName), Object))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed and stored as is, because the column type is Integer and no
                ' conversion is needed.
                Me(Me.tableC_ZaiProjectGokeiZandaka.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to BumonNaibuID, including DBNull.
        ''' </summary>
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Integer view of BumonNaibuID, built the same way as NaibuID: NullReplace.NInt on
        ''' read and a direct store on write.
        ''' </summary>
        Public Property BumonNaibuID() As Integer
            Get
                Try
                    Return NullReplace.NInt(CType(Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNaibuIDColumn.ColumnName), Object))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to BumonCode, including DBNull.
        ''' </summary>
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of BumonCode, built the same way as JimushoID.
        ''' </summary>
        Public Property BumonCode() As String
            Get
                Try
                    Return NullReplace.NStr(CType(Me(Me.tableC_ZaiProjectGokeiZandaka.BumonCodeColumn.ColumnName), Object))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectGokeiZandaka.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to BumonName, including DBNull.
        ''' </summary>
        Public Property NBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed String view of BumonName. Read errors of type InvalidCastException come back as
        ''' StrongTypingException.
        ''' </summary>
        Public Property BumonName() As String
            Get
                Try
                    Return NullReplace.NStr(CType(Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNameColumn.ColumnName), Object))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiProjectGokeiZandaka.BumonNameColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to KamokuKbn, a String column. A read returns DBNull.Value when the
        ''' cell was never set, so callers must test for it before converting.
        ''' </summary>
        Public Property NKamokuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KamokuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiProjectGokeiZandaka.KamokuKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
