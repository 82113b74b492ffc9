Partial Public Class CZaiProjectGokeiZandakaWorkData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiProjectGokeiZandakaWorkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnBumonNaibuID As Global.System.Data.DataColumn

        Private columnBumonCode As Global.System.Data.DataColumn

        Private columnBumonName As Global.System.Data.DataColumn

        Private columnKamokuKbn As Global.System.Data.DataColumn

        Private columnGokeiNaibuID As Global.System.Data.DataColumn

        Private columnGokeiCode As Global.System.Data.DataColumn

        Private columnGokeiCodeChar As Global.System.Data.DataColumn

        Private columnGokeiHyojiName As Global.System.Data.DataColumn

        Private columnYosoKbn As Global.System.Data.DataColumn

        Private columnKariKashiKbn As Global.System.Data.DataColumn

        Private columnHyoKbn As Global.System.Data.DataColumn

        Private columnLevelKbn As Global.System.Data.DataColumn

        Private columnSeifuKbn As Global.System.Data.DataColumn

        Private columnShukeisakiNaibuID As Global.System.Data.DataColumn

        Private columnKiKbn As Global.System.Data.DataColumn

        Private columnKishuZandaka As Global.System.Data.DataColumn

        Private columnHaifuKishuZandaka As Global.System.Data.DataColumn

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

        Private columnGyoRenban As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Overloads Function AddC_ZaiProjectGokeiZandakaWorkRow(JimushoID As String, NaibuID As Integer, BumonNaibuID As Integer, BumonCode As String, BumonName As String, KamokuKbn As String, GokeiNaibuID As Integer, GokeiCode As Integer, GokeiCodeChar As String, GokeiHyojiName As String, YosoKbn As String, KariKashiKbn As String, HyoKbn As String, LevelKbn As Integer, SeifuKbn As String, ShukeisakiNaibuID As Integer, KiKbn As String, KishuZandaka As Decimal, HaifuKishuZandaka As Decimal, KarikataHasseiGaku1 As Decimal, KashikataHasseiGaku1 As Decimal, HasseiGaku1 As Decimal, Zandaka1 As Decimal, HaifuHasseiGaku1 As Decimal, HaifuRuikeiGaku1 As Decimal, KarikataHasseiGaku2 As Decimal, KashikataHasseiGaku2 As Decimal, HasseiGaku2 As Decimal, Zandaka2 As Decimal, HaifuHasseiGaku2 As Decimal, HaifuRuikeiGaku2 As Decimal, KarikataHasseiGaku3 As Decimal, KashikataHasseiGaku3 As Decimal, HasseiGaku3 As Decimal, Zandaka3 As Decimal, HaifuHasseiGaku3 As Decimal, HaifuRuikeiGaku3 As Decimal, KarikataHasseiGaku4 As Decimal, KashikataHasseiGaku4 As Decimal, HasseiGaku4 As Decimal, Zandaka4 As Decimal, HaifuHasseiGaku4 As Decimal, HaifuRuikeiGaku4 As Decimal, KarikataHasseiGaku5 As Decimal, KashikataHasseiGaku5 As Decimal, HasseiGaku5 As Decimal, Zandaka5 As Decimal, HaifuHasseiGaku5 As Decimal, HaifuRuikeiGaku5 As Decimal, KarikataHasseiGaku6 As Decimal, KashikataHasseiGaku6 As Decimal, HasseiGaku6 As Decimal, Zandaka6 As Decimal, HaifuHasseiGaku6 As Decimal, HaifuRuikeiGaku6 As Decimal, KarikataHasseiGaku7 As Decimal, KashikataHasseiGaku7 As Decimal, HasseiGaku7 As Decimal, Zandaka7 As Decimal, HaifuHasseiGaku7 As Decimal, HaifuRuikeiGaku7 As Decimal, KarikataHasseiGaku8 As Decimal, KashikataHasseiGaku8 As Decimal, HasseiGaku8 As Decimal, Zandaka8 As Decimal, HaifuHasseiGaku8 As Decimal, HaifuRuikeiGaku8 As Decimal, KarikataHasseiGaku9 As Decimal, KashikataHasseiGaku9 As Decimal, HasseiGaku9 As Decimal, Zandaka9 As Decimal, HaifuHasseiGaku9 As Decimal, HaifuRuikeiGaku9 As Decimal, KarikataHasseiGaku10 As Decimal, KashikataHasseiGaku10 As Decimal, HasseiGaku10 As Decimal, Zandaka10 As Decimal, HaifuHasseiGaku10 As Decimal, HaifuRuikeiGaku10 As Decimal, KarikataHasseiGaku11 As Decimal, KashikataHasseiGaku11 As Decimal, HasseiGaku11 As Decimal, Zandaka11 As Decimal, HaifuHasseiGaku11 As Decimal, HaifuRuikeiGaku11 As Decimal, KarikataHasseiGaku12 As Decimal, KashikataHasseiGaku12 As Decimal, HasseiGaku12 As Decimal, Zandaka12 As Decimal, HaifuHasseiGaku12 As Decimal, HaifuRuikeiGaku12 As Decimal, KarikataHasseiGaku13 As Decimal, KashikataHasseiGaku13 As Decimal, HasseiGaku13 As Decimal, Zandaka13 As Decimal, HaifuHasseiGaku13 As Decimal, HaifuRuikeiGaku13 As Decimal, GyoRenban As Integer, RowVersion As Byte(), LastUpdateUserID As String, LastUpdateTime As Global.System.DateTime) As C_ZaiProjectGokeiZandakaWorkRow
            Dim row_C_ZaiProjectGokeiZandakaWorkRow As C_ZaiProjectGokeiZandakaWorkRow = DirectCast(Me.NewRow, C_ZaiProjectGokeiZandakaWorkRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, KamokuKbn, GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiHyojiName, YosoKbn, KariKashiKbn, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KiKbn, KishuZandaka, HaifuKishuZandaka, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, HaifuHasseiGaku1, HaifuRuikeiGaku1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, HaifuHasseiGaku2, HaifuRuikeiGaku2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, HaifuHasseiGaku3, HaifuRuikeiGaku3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, HaifuHasseiGaku4, HaifuRuikeiGaku4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, HaifuHasseiGaku5, HaifuRuikeiGaku5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, HaifuHasseiGaku6, HaifuRuikeiGaku6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, HaifuHasseiGaku7, HaifuRuikeiGaku7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, HaifuHasseiGaku8, HaifuRuikeiGaku8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, HaifuHasseiGaku9, HaifuRuikeiGaku9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, HaifuHasseiGaku10, HaifuRuikeiGaku10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, HaifuHasseiGaku11, HaifuRuikeiGaku11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, HaifuHasseiGaku12, HaifuRuikeiGaku12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13, HaifuHasseiGaku13, HaifuRuikeiGaku13, GyoRenban, RowVersion, LastUpdateUserID, LastUpdateTime}
            row_C_ZaiProjectGokeiZandakaWorkRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_C_ZaiProjectGokeiZandakaWorkRow)
            Return row_C_ZaiProjectGokeiZandakaWorkRow
        End Function

        Public Overloads Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiProjectGokeiZandakaWorkDataTable = CType(MyBase.Clone, C_ZaiProjectGokeiZandakaWorkDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiProjectGokeiZandakaWorkDataTable
        End Function

        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnBumonNaibuID = MyBase.Columns("BumonNaibuID")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnKamokuKbn = MyBase.Columns("KamokuKbn")
            Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
            Me.columnGokeiCode = MyBase.Columns("GokeiCode")
            Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
            Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
            Me.columnYosoKbn = MyBase.Columns("YosoKbn")
            Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
            Me.columnHyoKbn = MyBase.Columns("HyoKbn")
            Me.columnLevelKbn = MyBase.Columns("LevelKbn")
            Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
            Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
            Me.columnHaifuKishuZandaka = MyBase.Columns("HaifuKishuZandaka")
            Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
            Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
            Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
            Me.columnZandaka1 = MyBase.Columns("Zandaka1")
            Me.columnHaifuHasseiGaku1 = MyBase.Columns("HaifuHasseiGaku1")
            Me.columnHaifuRuikeiGaku1 = MyBase.Columns("HaifuRuikeiGaku1")
            Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
            Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
            Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
            Me.columnZandaka2 = MyBase.Columns("Zandaka2")
            Me.columnHaifuHasseiGaku2 = MyBase.Columns("HaifuHasseiGaku2")
            Me.columnHaifuRuikeiGaku2 = MyBase.Columns("HaifuRuikeiGaku2")
            Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
            Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
            Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
            Me.columnZandaka3 = MyBase.Columns("Zandaka3")
            Me.columnHaifuHasseiGaku3 = MyBase.Columns("HaifuHasseiGaku3")
            Me.columnHaifuRuikeiGaku3 = MyBase.Columns("HaifuRuikeiGaku3")
            Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
            Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
            Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
            Me.columnZandaka4 = MyBase.Columns("Zandaka4")
            Me.columnHaifuHasseiGaku4 = MyBase.Columns("HaifuHasseiGaku4")
            Me.columnHaifuRuikeiGaku4 = MyBase.Columns("HaifuRuikeiGaku4")
            Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
            Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
            Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
            Me.columnZandaka5 = MyBase.Columns("Zandaka5")
            Me.columnHaifuHasseiGaku5 = MyBase.Columns("HaifuHasseiGaku5")
            Me.columnHaifuRuikeiGaku5 = MyBase.Columns("HaifuRuikeiGaku5")
            Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
            Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
            Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
            Me.columnZandaka6 = MyBase.Columns("Zandaka6")
            Me.columnHaifuHasseiGaku6 = MyBase.Columns("HaifuHasseiGaku6")
            Me.columnHaifuRuikeiGaku6 = MyBase.Columns("HaifuRuikeiGaku6")
            Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
            Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
            Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
            Me.columnZandaka7 = MyBase.Columns("Zandaka7")
            Me.columnHaifuHasseiGaku7 = MyBase.Columns("HaifuHasseiGaku7")
            Me.columnHaifuRuikeiGaku7 = MyBase.Columns("HaifuRuikeiGaku7")
            Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
            Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
            Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
            Me.columnZandaka8 = MyBase.Columns("Zandaka8")
            Me.columnHaifuHasseiGaku8 = MyBase.Columns("HaifuHasseiGaku8")
            Me.columnHaifuRuikeiGaku8 = MyBase.Columns("HaifuRuikeiGaku8")
            Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
            Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
            Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
            Me.columnZandaka9 = MyBase.Columns("Zandaka9")
            Me.columnHaifuHasseiGaku9 = MyBase.Columns("HaifuHasseiGaku9")
            Me.columnHaifuRuikeiGaku9 = MyBase.Columns("HaifuRuikeiGaku9")
            Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
            Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
            Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
            Me.columnZandaka10 = MyBase.Columns("Zandaka10")
            Me.columnHaifuHasseiGaku10 = MyBase.Columns("HaifuHasseiGaku10")
            Me.columnHaifuRuikeiGaku10 = MyBase.Columns("HaifuRuikeiGaku10")
            Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
            Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
            Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
            Me.columnZandaka11 = MyBase.Columns("Zandaka11")
            Me.columnHaifuHasseiGaku11 = MyBase.Columns("HaifuHasseiGaku11")
            Me.columnHaifuRuikeiGaku11 = MyBase.Columns("HaifuRuikeiGaku11")
            Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
            Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
            Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
            Me.columnZandaka12 = MyBase.Columns("Zandaka12")
            Me.columnHaifuHasseiGaku12 = MyBase.Columns("HaifuHasseiGaku12")
            Me.columnHaifuRuikeiGaku12 = MyBase.Columns("HaifuRuikeiGaku12")
            Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
            Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
            Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
            Me.columnZandaka13 = MyBase.Columns("Zandaka13")
            Me.columnHaifuHasseiGaku13 = MyBase.Columns("HaifuHasseiGaku13")
            Me.columnHaifuRuikeiGaku13 = MyBase.Columns("HaifuRuikeiGaku13")
            Me.columnGyoRenban = MyBase.Columns("GyoRenban")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

    End Class

End Class
