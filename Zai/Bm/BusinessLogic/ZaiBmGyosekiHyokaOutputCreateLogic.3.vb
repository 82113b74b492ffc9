' Turns department master data into report layouts of at most six departments per line, then
' builds one header row per line. Departments are fetched and copied in BumonCode order, and
' MakeBumonLayout splits them into lines: for syoriKbn 2 a new line starts at each department of
' the parent level, and for syoriKbn 3 the first line begins with the "全社計" marker.
' MakeBumonDataLayout drops departments whose amount columns are null or zero in the detail rows
' for their line, repacks the rest six per line and keeps the flat list in m_bumonNaibuID.
' MakeGyosekiHyokaOutputHeader then writes one header row per line, and its RenBan uses the same
' 1-based line number as the detail rows' Renban. MakeErrorResultData resets a result to zero rows
' with the output flag off.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

''' <summary>
''' 部門別行政目的別事業経費一覧情報出力作成ロジッククラス
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義"
#End Region

#Region "変数定義"

#End Region

#Region "部門の取得メソッド群"
    ''' <summary>
    ''' 部門情報を取得する　※前月繰越用2段目 （部門マスタM-2、部門階層マスタM-10、部門共通マスタM-6、財務会計部門マスタM-25より）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="fromBumonCode">開始部門コード</param>
    ''' <param name="toBumonCode">終了部門コード</param>
    Private Function GetBumonDataNinishuukei(ByVal userContext As UserContextData, ByVal fromBumonCode As String, ByVal toBumonCode As String) As CmmZaiKomonsakiBumonInfoData
        ' The "2" and the code range go straight to the data access call, and the result is
        ' returned as it comes back, without the BumonCode re-sort the two methods below apply.
        Dim BumonDac As New CmmFw2ZaiKomonsakiBumonInfoDac()
        Dim ds As CmmZaiKomonsakiBumonInfoData = _
            CType(BumonDac.SelectInfoFw2BumonForRengetsuOutput( _
                userContext.JimushoID, userContext.Komonsaki.NaibuID, "2", fromBumonCode, toBumonCode, Nothing, Nothing, 0), _
                CmmZaiKomonsakiBumonInfoData)
        Return ds
    End Function

    ''' <summary>
    ''' 部門情報を取得する　※親部門用1段目 （部門マスタM-2、部門階層マスタM-10、部門共通マスタM-6、財務会計部門マスタM-25より）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="bumonLevel">部門階層</param>
    ''' <param name="fromBumonCode">開始部門コード</param>
    ''' <param name="toBumonCode">終了部門コード</param>
    Private Function GetBumonDataOyaBumon( _
                    ByVal userContext As UserContextData, _
                    ByVal bumonLevel As String, _
                    ByVal fromBumonCode As String, _
                    ByVal toBumonCode As String _
                ) As CmmZaiKomonsakiBumonInfoData
        Dim BumonDac As New CmmFw2ZaiKomonsakiBumonInfoDac()
        Dim ds As CmmZaiKomonsakiBumonInfoData = _
            CType(BumonDac.SelectInfoFw2BumonLevelAndKyotsuhiBumonAndBumonCode( _
                userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonLevel, "0", fromBumonCode, toBumonCode, Nothing, Nothing, 0), _
                CmmZaiKomonsakiBumonInfoData)
        ' An empty filter returns every row, ordered by BumonCode. Copying them into a fresh data
        ' set makes the table's own row order follow that sort, which matters because
        ' MakeBumonLayout walks the table by index and its line breaks depend on that order.
        Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
            CType(ds.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        Dim infoData As New CmmZaiKomonsakiBumonInfoData()
        Dim row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
        For i As Integer = 0 To rows.Length - 1
            row = infoData.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
            row.ItemArray = rows(i).ItemArray
            infoData.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(row)
        Next
        Return infoData
    End Function

    ''' <summary>
    ''' 部門情報を取得する　※全社計・3段目用 （部門マスタM-2、部門階層マスタM-10、部門共通マスタM-6、財務会計部門マスタM-25より）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="bumonLevel">部門階層</param>
    Private Function GetBumonDataZenshakei(ByVal userContext As UserContextData, ByVal bumonLevel As String) As CmmZaiKomonsakiBumonInfoData
        Dim BumonDac As New CmmFw2ZaiKomonsakiBumonInfoDac()
        Dim ds As CmmZaiKomonsakiBumonInfoData = _
            CType(BumonDac.SelectInfoFw2BumonLevelAndKyotsuhiBumonAndBumonCode( _
                userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonLevel, "0", "", "", Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)
        ' The rows are re-sorted and copied for the same reason as in GetBumonDataOyaBumon: the
        ' layout builder reads rows by position, so the table order must already be BumonCode
        ' order.
        Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
            CType(ds.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        Dim infoData As New CmmZaiKomonsakiBumonInfoData()
        Dim row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
        For i As Integer = 0 To rows.Length - 1
            row = infoData.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
            row.ItemArray = rows(i).ItemArray
            infoData.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(row)
        Next
        Return infoData
    End Function

#End Region


    ''' <summary>
    ''' エラー時の取得結果を作成します。
    ''' </summary>
    ''' <param name="resultData">部門別行政目的別事業経費一覧の取得結果格納DataSet</param>
    ''' <returns>部門別行政目的別事業経費一覧の取得結果格納DataSet</returns>
    ''' <remarks>エラー時は取得結果を「0件」に設定する</remarks>
    Private Function MakeErrorResultData(ByVal resultData As ZaiBmGyosekiHyokaOutputResultData) As ZaiBmGyosekiHyokaOutputResultData
        ' Empty arrays are used rather than Nothing, so code that loops over the result sees zero
        ' items. OutputDataFlg set to False marks that nothing is to be printed.
        resultData.GyosekiHyokaOutputHeaderDs = New CZaiBumonGyosekiHyokaOutputHeaderData() {}
        resultData.GyosekiHyokaOutputMeisaiDs = New CZaiBumonGyosekiHyokaOutputMeisaiData() {}
        resultData.OutputDataFlg = False
        Return resultData
    End Function

#Region "帳票の取得メソッド群"
    ''' <summary>
    ''' 帳票項目の取得を行う
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>帳票並び順名DataSet</returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderExData( _
                        ByVal userContext As UserContextData) As VZaiChohyoOrderExData

        Dim infoData As New VZaiChohyoOrderExData()
        Dim infoDac As New VZaiChohyoOrderExDac()
        ' Rows for this report number are read, then ordered by GyoRenban. Copying the kept rows
        ' into infoData in that order makes the returned table's row order the print order.
        Dim retData As VZaiChohyoOrderExData = _
            CType(infoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ChohyoNumber, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        Dim rows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
            CType(retData.V_ZaiChohyoOrderEx.Select("", "GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        For i As Integer = 0 To rows.Length - 1
            ' A row is kept unless a rule below drops it. GyoKbn "0" needs KamokuShiyoKbn "1", and
            ' GyoKbn "2" needs GokeiShiyoKbn "1". Any other GyoKbn passes that check. For example,
            ' GyoKbn "2" with GokeiShiyoKbn "0" is dropped, and GyoKbn "1" is kept unless its
            ' GyoRenban is excluded.
            Dim addRow As Boolean = True
            ' 項目の場合
            If rows(i).GyoKbn.Equals("0") Then
                ' 科目使用区分が使用しない場合
                If Not rows(i).KamokuShiyoKbn.Equals("1") Then
                    addRow = False
                End If
            ElseIf rows(i).GyoKbn.Equals("2") Then
                ' 合計の場合

                ' 合計使用区分が使用しない場合
                If Not rows(i).GokeiShiyoKbn.Equals("1") Then
                    addRow = False
                End If
            End If
            '行連番が11,12,50番目のデータが追加されないようにする
            If rows(i).GyoRenban = 11 OrElse rows(i).GyoRenban = 12 OrElse rows(i).GyoRenban = 50 Then
                addRow = False
            End If

            If addRow Then
                Dim newRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = infoData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                newRow.ItemArray = rows(i).ItemArray
                infoData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newRow)
            End If
        Next

        Return infoData
    End Function

    ''' <summary>
    ''' 与-4科目コードを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="yosoID">表示列目コード（1···その他のコード、2···限度額のコード）</param>
    ''' <returns>科目下位コードデータ</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuDataByYosoShikibetsuID(ByVal userContext As UserContextData, ByVal yosoID As String) As ZaiGokeiKamokuData
        Dim fwLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic()

        ' Purely delegates to the framework logic with yosoID unchanged, and returns its data set
        ' as is.
        Dim KamokuLevel3Data As ZaiGokeiKamokuData = fwLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, yosoID)
        Return KamokuLevel3Data

    End Function
#End Region


#Region "部門レイアウトの作成"
    ''' <summary>
    ''' 部門レイアウトの設定を行う
    ''' </summary>
    ''' <param name="komonsakiBumonInfoData">部門情報（2段目）を格納しているデータ</param>
    ''' <param name="gyosekiHyokaInputData">行政目的別事業経費の一覧入力時の入力条件格納データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeBumonLayout( _
        ByVal komonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData, _
        ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
        ByVal syoriKbn As Integer _
    ) As ArrayList()

        ' For syoriKbn 1 neither input data set is read; the earlier layout held in
        ' shukesakiArrayList is handed back untouched.
        If syoriKbn = 1 Then
            '出力列数分のデータが用意されているにもかかわらず、
            '行政目的行追加ロジックでなぜか出力データ結果の長さだけデータを作成しなおしているため、
            '値の退避のためsyoriKbn分岐する。
            Return shukesakiArrayList
        End If

        ' Two passes run over the same rows. The first only counts lines so the array can be
        ' sized, and the second fills it. Both passes must use identical break conditions, or the
        ' second pass would index past the array.
        Dim count As Integer = 0 ' 1番目のループの変数
        Dim columnIndex As Integer = 0
        Dim maxIndex As Integer = 0
        For count = 0 To komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1
            If syoriKbn = 2 Then
                ' 部門階層 IS 出力対象部門以下の階層
                'Or 先頭行である
                If komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(count).BumonLevel.Equals(gyosekiHyokaInputData.OyaBumonLevel.ToString()) OrElse columnIndex Mod 6 = 0 Then
                    ' 最終行インデックスを更新
                    maxIndex += 1
                    ' 列インデックスはリセット
                    columnIndex = 0
                End If
            ElseIf syoriKbn = 3 Then
                If columnIndex Mod 6 = 0 OrElse count = 0 Then
                    ' 最終行インデックスを更新
                    maxIndex += 1
                    ' 列インデックスはリセット
                    columnIndex = 0
                    ' 全社計の場合
                    If count = 0 Then
                        columnIndex = 1
                    End If
                End If
            End If
            ' 列インデックスをインクリメントする
            columnIndex = columnIndex + 1
        Next

        ' 配列にデータを格納する
        Dim layoutArray(maxIndex - 1) As ArrayList

        ' Upper bound maxIndex - 1 gives exactly maxIndex lines. With no department rows this is a
        ' zero-length array, and the method returns it empty.
        For indexA As Integer = 0 To layoutArray.Length - 1
            layoutArray(indexA) = New ArrayList
        Next

        ' Counters are reset so the filling pass reproduces the counting pass's line breaks
        ' exactly.
        maxIndex = 0
        columnIndex = 0
        For count = 0 To komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1
            If syoriKbn = 2 Then
                If komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(count).BumonLevel.Equals(gyosekiHyokaInputData.OyaBumonLevel.ToString()) OrElse columnIndex Mod 6 = 0 Then
                    ' 最終行インデックスを更新
                    maxIndex += 1
                    ' 列インデックスはリセット
                    columnIndex = 0
                End If
            ElseIf syoriKbn = 3 Then
                If columnIndex Mod 6 = 0 OrElse count = 0 Then
                    ' 最終行インデックスを更新
                    maxIndex += 1
                    ' 列インデックスはリセット
                    columnIndex = 0
                    ' 全社計の場合
                    If count = 0 Then
                        ' "全社計" is a marker string stored among the IDs. MakeBumonDataLayout and
                        ' MakeGyosekiHyokaOutputHeader test for this exact text to treat the entry
                        ' as the total column.
                        layoutArray(maxIndex - 1).Add("全社計")
                        columnIndex = 1
                    End If
                End If
            End If
            ' Entries are BumonNaibuID values, not BumonCode; the header builder later looks the
            ' code and name up by this ID.
            layoutArray(maxIndex - 1).Add(komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(count).BumonNaibuID)
            columnIndex = columnIndex + 1
        Next

        Return layoutArray
    End Function
#End Region

    ''' <summary>
    ''' 部門データをもとにレイアウト情報を作成します
    ''' </summary>
    ''' <param name="meisaiData">部門別行政目的別一覧型</param>
    ''' <param name="bumonLayout">部門レイヤー(部門１～部門１をデータテーブル列とした表)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeBumonDataLayout( _
                        ByVal meisaiData As CZaiBumonGyosekiHyokaOutputMeisaiData, _
                        ByVal bumonLayout() As ArrayList) As ArrayList()

        Dim columnIndex As Integer = 0
        Dim bumonNaibuID As String = String.Empty

        ' Flag k records whether the k-th column of the current line (arrayCol Mod 6) has shown a
        ' nonzero amount in any detail row.
        Dim targetFlgs() As Boolean = New Boolean(6) {}

        Dim newShukesakiArrayList As New ArrayList
        For lpCnt As Integer = 0 To bumonLayout.Length - 1

            ' 目論見フラグの初期化
            For lpCnt2 As Integer = 1 To 6
                targetFlgs(lpCnt2 - 1) = False
            Next

            ' Detail rows belong to layout line lpCnt when their Renban equals lpCnt + 1. If a
            ' line has no matching rows, no flag is set, and none of its departments, not even
            ' 全社計, is kept.
            Dim rows() As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                CType(meisaiData.C_ZaiBumonGyosekiHyokaOutputMeisai.Select( _
                    String.Format("Renban = {0}", lpCnt + 1)), _
                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())

            For dttblCnt As Integer = 0 To rows.Length - 1
                ' 今回抽出した目論見情報データ(１レコード)
                Dim rowData As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = rows(dttblCnt)

                ' 目論見情報からレイアウトに捨てる部門を判定する
                For arrayCol As Integer = 0 To bumonLayout(lpCnt).Count - 1
                    bumonNaibuID = CType(bumonLayout(lpCnt).Item(arrayCol), String)

                    ' 全社計 sits at position 0 of the first line. It is flagged as soon as one
                    ' matching detail row exists, without looking at amounts. On later rows flag 0
                    ' is already set, so the Else branch finds it set and skips.
                    If Not targetFlgs(0) AndAlso bumonNaibuID.Equals("全社計") Then
                        targetFlgs(0) = True
                    Else
                        ' 対象の表示順を設定
                        columnIndex = CInt(arrayCol Mod 6) + 1

                        ' フラグがたっていない場合(たっている場合は、そのまま次のレコードチェックへ)
                        If Not targetFlgs(columnIndex - 1) Then
                            ' The amount columns are numbered by position in the line. Example: in
                            ' [全社計,d1..d5], d2 is at arrayCol 2, so columnIndex is 3. If
                            ' TogetsuKingaku3 is 0 but RuikeiKingaku3 is 500 in some row, d2 is
                            ' flagged. If both are null or 0 in every row, d2 is not.
                            If rowData.Item("TogetsuKingaku" & columnIndex) IsNot DBNull.Value AndAlso
                                DirectCast(rowData.Item("TogetsuKingaku" & columnIndex), Decimal) <> 0 Then
                                ' 当月額がnull以外で0でない場合
                            ElseIf rowData.Item("RuikeiKingaku" & columnIndex) IsNot DBNull.Value AndAlso
                               DirectCast(rowData.Item("RuikeiKingaku" & columnIndex), Decimal) <> 0 Then
                                ' 累計額がnull以外で0でない場合
                            Else
                                ' Continue For moves on to the next column with the flag still
                                ' unset, so a later detail row for the same line can still set it.
                                Continue For
                            End If
                            ' フラグを立てる
                            targetFlgs(columnIndex - 1) = True
                        End If
                    End If
                Next

            Next

            ' フラグの立っている列インデックスの格納して次に進む
            For iCount As Integer = 0 To bumonLayout(lpCnt).Count - 1
                ' Departments are kept in their original order. Example: in line [全社計,d1..d5], if
                ' only d2 had amounts, this line adds 全社計 and d2 to the flat list.
                If targetFlgs(iCount) Then
                    newShukesakiArrayList.Add(CType(bumonLayout(lpCnt).Item(iCount), String))
                End If
            Next
        Next

        ' 部門レイアウトの整形
        ' １ブロック６列とする

        Dim index As Integer = 0
        ' This counts the lines as ceiling(n / 6). For example, 8 kept departments give 2 lines,
        ' and 0 give a zero-length array.
        For count As Integer = 0 To newShukesakiArrayList.Count - 1
            If count Mod 6 = 0 Then
                index += 1
            End If
        Next

        ' 設定用レイアウトに行数部分を設定
        Dim layoutData(index - 1) As ArrayList

        index = 0
        ' A new line is created on every sixth entry (count 0, 6, 12 and so on), so each line but
        ' the last holds exactly six IDs.
        For count As Integer = 0 To newShukesakiArrayList.Count - 1
            If count Mod 6 = 0 Then
                index += 1
                layoutData(index - 1) = New ArrayList
            End If
            layoutData(index - 1).Add(newShukesakiArrayList.Item(count))
        Next

        m_bumonNaibuID = newShukesakiArrayList
        Return layoutData
    End Function

#Region "見出しデータの作成"

    ''' <summary>
    ''' 帳票ヘッダデータの取得を行う
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="bumonLayout">部門レイヤー(部門１～部門１をデータテーブル列とした表)</param>
    ''' <param name="gyosekiHyokaInputData">行政目的別事業経費一覧用出力情報</param>
    ''' <param name="syoriKomonsakiBumonInfoData">処理対象の顧問先所属部門情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeGyosekiHyokaOutputHeader( _
        ByVal userContext As UserContextData, _
        ByVal bumonLayout() As ArrayList, _
        ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
        ByVal syoriKomonsakiBumonInfoData As Fw.Data.CmmZaiKomonsakiBumonInfoData, _
        ByVal tsukisuData As Fw.Data.CZaiTsukisuData, _
        ByVal tsukisu As Integer, _
        ByVal jigyoNendoData As ZaiFw6JigyoNendoData, _
        ByVal jimushoInfoData As Fw.Data.CmmJimushoInfoData _
    ) As CZaiBumonGyosekiHyokaOutputHeaderData

        Dim dateUtil As New DateUtil()
        ' The fiscal period is converted to Japanese era once, outside the loop, because every
        ' header row carries the same period.
        Dim fromJpEra As JapaneseEra = dateUtil.ToJapaneseEra(jigyoNendoData.FromJigyoNendo)
        Dim toJpEra As JapaneseEra = dateUtil.ToJapaneseEra(jigyoNendoData.ToJigyoNendo)

        Dim retData As New CZaiBumonGyosekiHyokaOutputHeaderData()
        Dim row As CZaiBumonGyosekiHyokaOutputHeaderData.C_ZaiBumonGyosekiHyokaOutputHeaderRow
        Dim bumonNaibuID As String

        '列数分データを設定する
        For columnLayoutIndex As Integer = 0 To bumonLayout.Length - 1
            row = retData.C_ZaiBumonGyosekiHyokaOutputHeader.NewC_ZaiBumonGyosekiHyokaOutputHeaderRow

            row.Tsukisu = tsukisu
            ' RenBan is 1-based and matches the Renban the detail rows are selected by in
            ' MakeBumonDataLayout.
            row.RenBan = columnLayoutIndex + 1

            ' 期間は固定
            row.FromJigyoNendoEra = fromJpEra.Era
            row.FromJigyoNendoYY = fromJpEra.Year
            row.FromJigyoNendoMM = fromJpEra.Month
            row.FromJigyoNendoDD = fromJpEra.Day
            row.ToJigyoNendoEra = toJpEra.Era
            row.ToJigyoNendoYY = toJpEra.Year
            row.ToJigyoNendoMM = toJpEra.Month
            row.ToJigyoNendoDD = toJpEra.Day

            ' Only valid rows (YukoKbn = 1) for the given month count, and the first match's
            ' KikanTo supplies the submission era, year and month. If no row matches, those three
            ' columns are left unset.
            Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = _
                CType(tsukisuData.C_ZaiTsukisu.Select( _
                    String.Format("Tsukisu = {0} AND YukoKbn = 1", tsukisu)), _
                CZaiTsukisuData.C_ZaiTsukisuRow())

            If tsukisuRows.Length <> 0 Then
                Dim era As JapaneseEra = dateUtil.ToJapaneseEra(tsukisuRows(0).KikanTo)
                row.TeishutsuEra = era.Era
                row.TeishutsuNen = era.Year
                row.TeishutsuTsuki = era.Month
            End If

            ' HyojiKingaku 1 selects the actual-amounts label; any other value gives the budget
            ' label.
            If gyosekiHyokaInputData.HyojiKingaku = 1 Then
                row.YosanKbn = "【実績】"
            Else
                row.YosanKbn = "【予算】"
            End If

            ' All six code and name slots are nulled first, and only the positions present in the
            ' line are filled below. A line with three departments therefore leaves slots 4 to 6
            ' null.
            row.SetBumonCode1Null()
            row.SetBumonCode2Null()
            row.SetBumonCode3Null()
            row.SetBumonCode4Null()
            row.SetBumonCode5Null()
            row.SetBumonCode6Null()
            row.SetBumonName1Null()
            row.SetBumonName2Null()
            row.SetBumonName3Null()
            row.SetBumonName4Null()
            row.SetBumonName5Null()
            row.SetBumonName6Null()

            '部門分データを設定する
            For dataLayoutIndex As Integer = 0 To bumonLayout(columnLayoutIndex).Count - 1

                bumonNaibuID = CStr(bumonLayout(columnLayoutIndex).Item(dataLayoutIndex))

                ' The total fills only BumonName1, because it is at position 0. BumonCode1 stays
                ' null for that line.
                If bumonNaibuID.Equals("全社計") Then
                    ' 全社計の場合は部門名1に全社計を設定する
                    row.BumonName1 = "全社計"
                Else

                    ' 行政目的別用部門情報を取得する
                    Dim komonsakiBumonRows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                        CType(syoriKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = " & bumonNaibuID), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                    ' 部門番号ごとに該当の部門IDの情報を取得する
                    Select Case dataLayoutIndex
                        ' komonsakiBumonRows holds the master rows whose BumonNaibuID equals the
                        ' ID, which is concatenated unquoted into the filter, and only the first
                        ' is used. Each ID in the line is therefore expected to have a row in
                        ' syoriKomonsakiBumonInfoData. Position 0 to 5 in the line picks slot 1 to
                        ' 6.
                        Case 0
                            row.BumonCode1 = komonsakiBumonRows(0).BumonCode
                            row.BumonName1 = komonsakiBumonRows(0).BumonName
                        Case 1
                            row.BumonCode2 = komonsakiBumonRows(0).BumonCode
                            row.BumonName2 = komonsakiBumonRows(0).BumonName
                        Case 2
                            row.BumonCode3 = komonsakiBumonRows(0).BumonCode
                            row.BumonName3 = komonsakiBumonRows(0).BumonName
                        Case 3
                            row.BumonCode4 = komonsakiBumonRows(0).BumonCode
                            row.BumonName4 = komonsakiBumonRows(0).BumonName
                        Case 4
                            row.BumonCode5 = komonsakiBumonRows(0).BumonCode
                            row.BumonName5 = komonsakiBumonRows(0).BumonName
                        Case 5
                            row.BumonCode6 = komonsakiBumonRows(0).BumonCode
                            row.BumonName6 = komonsakiBumonRows(0).BumonName
                    End Select
                End If

            Next

            ' 事業所名をセット
            row.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

            ' One header row is added per layout line, so retData has as many rows as bumonLayout
            ' has lines. Each row takes the office name from the first office row.
            retData.C_ZaiBumonGyosekiHyokaOutputHeader.AddC_ZaiBumonGyosekiHyokaOutputHeaderRow(row)

        Next

        ' For an empty layout the header table is returned with no rows.
        Return retData

    End Function
#End Region


End Class
