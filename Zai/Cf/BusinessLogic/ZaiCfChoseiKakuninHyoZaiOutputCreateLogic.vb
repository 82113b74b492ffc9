' Builds the data set for the balance version of the confirmation report. CreateReportData reads
' the basic info for the period and the output style, and passes the period to MakeHeader. It then
' gets the balance rows from ZaiCfChoseiKamokuLogic.GetInyoKomokuZandaka and the step 2.4 category
' names. MakeChoseiKamokuInfoMeisai appends detail rows into the meisaiData field instead of
' returning them, so it must run before the thousands step and the flag check. The field is
' created once per instance and never cleared, so a second call on the same instance adds to the
' rows left by the first.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess

''' <remarks>2010/03/25 ZFCXSN-009 FWコメント追加対応</remarks>
<ClassVersion("1.3.0")> _
Public Class ZaiCfChoseiKakuninHyoZaiOutputCreateLogic
    Inherits BusinessLogicBase

    '表示順の初期値
    Private displayOrderCount As Integer = 1
    ''' <summary>
    ''' Shared by CreateReportData and MakeChoseiKamokuInfoMeisai: the latter fills it, and the
    ''' former truncates it and returns it.
    ''' </summary>
    Private meisaiData As CZaiCfChoseiKakuninHyoZaiOutputMeisai = New CZaiCfChoseiKakuninHyoZaiOutputMeisai

    ''' <summary>
    ''' Report用のデータを作成します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>ZaiCfChoseiKakuninHyoZaiOutputResultData</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData( _
       ByVal userContext As UserContextData _
       , ByVal tanni As Integer _
       ) As ZaiCfChoseiKakuninHyoZaiOutputResultData

        ' 基本情報
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        Dim zaiBasicInfoData As New ZaiBasicInfoData
        ' Only the calculation period is read from this, and only from the first row, so an empty
        ' table makes the (0) index below throw.
        zaiBasicInfoData = CType(zaiBasicInfoDac.SelectInfo(userContext.JimushoID, _
                                                      userContext.Komonsaki.NaibuID), ZaiBasicInfoData)

        '================================================================================
        ' ヘッダー部分の作成
        '================================================================================
        ' 出力スタイル設定情報を取得する
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac
        Dim zaiOutputStyleData As New ZaiOutputStyleData
        ' The style is not read here; it is passed through to the result for the report.
        zaiOutputStyleData = CType(zaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                         userContext.Komonsaki.NaibuID), ZaiOutputStyleData)

        Dim keisanKikanFrom As DateTime = zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom
        Dim keisanKikanTo As DateTime = zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo
        Dim headerData As CZaiCfChoseiKakuninHyoZaiOutputHeader
        headerData = MakeHeader(tanni, keisanKikanFrom, keisanKikanTo)

        '================================================================================
        '明細部分の作成
        '================================================================================
        '残高データ(D計上残高データ)を取得する
        Dim logic As New ZaiCfChoseiKamokuLogic
        Dim _InyoKomokuZandakaData As CZaiCfInyoKomokuZandakaData
        ' Only balance rows with a non-zero Kingaku become detail rows.
        _InyoKomokuZandakaData = logic.GetInyoKomokuZandaka(userContext)

        '' 区分名称　ステップ2.4　施設の異動事由
        Dim SRkbn24 As ZaiKbnNameInfoData
        Dim logicKbn24 As New ZaiCfKbnNameInfoDac
        ' MakeChoseiKamokuInfoMeisai matches InyoKbn against KbnNameItemID in these names.
        SRkbn24 = CType(logicKbn24.SelectInfoKbnName24(userContext.JimushoID), ZaiKbnNameInfoData)

        'XSDに明細データを作成する
        MakeChoseiKamokuInfoMeisai(_InyoKomokuZandakaData, SRkbn24)

        '================================================================================
        '千円単位なら、単位未満は切り捨て
        '================================================================================    
        Dim count As Integer
        count = meisaiData.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai.Rows.Count
        ' With tanni 1, 98765 becomes 98.765 and then 98. Because meisaiData is a field, rows left
        ' from an earlier call are divided again here.
        If tanni = 1 Then
            For i As Integer = 0 To count - 1
                meisaiData.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai(i).Kingaku = Math.RoundDownAfterPoint(meisaiData.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai(i).Kingaku / 1000, 0)
            Next
        End If

        '================================================================================
        '   戻り値の作成
        '================================================================================
        Dim _result As New ZaiCfChoseiKakuninHyoZaiOutputResultData

        '出力スタイルデータ
        _result.OutputStyleDs = zaiOutputStyleData
        'ヘッダーデータ
        _result.ChoseiKakuninHyoZaiOutputHeaderDs = headerData
        '明細データ
        _result.ChoseiKakuninHyoZaiOutputMeisaiDs = meisaiData

        'Reportに渡すデータがあるのかどうかのフラグ設定
        If _result.ChoseiKakuninHyoZaiOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai.Rows.Count = 0 Then
            _result.OutputDataFlg = False
        Else
            _result.OutputDataFlg = True
        End If

        '戻り値
        Return _result

    End Function
    ''' <summary>
    ''' ヘッダー部分を作成します
    ''' </summary>
    ''' <returns>CZaiCfChoseiKakuninHyoZaiOutputHeader</returns>
    ''' <remarks></remarks>
    Private Function MakeHeader( _
       ByVal tanni As Integer _
       , ByVal kikanFrom As DateTime _
       , ByVal kikanTo As DateTime _
       ) As CZaiCfChoseiKakuninHyoZaiOutputHeader

        ' Builds a single header row in the same layout as the other report: era, year, month and
        ' day for each end of the period, plus the unit label.
        Dim header As New CZaiCfChoseiKakuninHyoZaiOutputHeader
        Dim headerRow As CZaiCfChoseiKakuninHyoZaiOutputHeader.C_ZaiCfChoseiKakuninHyoZaiOutputHeaderRow
        headerRow = header.C_ZaiCfChoseiKakuninHyoZaiOutputHeader.NewC_ZaiCfChoseiKakuninHyoZaiOutputHeaderRow

        Dim dateUtil As New DateUtil
        '算定基準日
        Dim fromkikan As JapaneseEra = dateUtil.ToJapaneseEra(kikanFrom)
        Dim tokikan As JapaneseEra = dateUtil.ToJapaneseEra(kikanTo)
        headerRow.FromJigyoNendoGGG = fromkikan.Era
        headerRow.FromJigyoNendoYY = fromkikan.Year
        headerRow.FromJigyoNendoMM = fromkikan.Month
        headerRow.FromJigyoNendoDD = fromkikan.Day
        headerRow.ToJigyoNendoGGG = tokikan.Era
        headerRow.ToJigyoNendoYY = tokikan.Year
        headerRow.ToJigyoNendoMM = tokikan.Month
        headerRow.ToJigyoNendoDD = tokikan.Day
        ' 単位
        If tanni = 0 Then
            headerRow.Tanni = "円"
        ElseIf tanni = 1 Then
            headerRow.Tanni = "千円"
        End If
        header.C_ZaiCfChoseiKakuninHyoZaiOutputHeader.AddC_ZaiCfChoseiKakuninHyoZaiOutputHeaderRow(headerRow)
        Return header

    End Function

    ''' <summary>
    ''' 残高の明細を作成します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeChoseiKamokuInfoMeisai(ByVal inyoKomokuZandakaData As CZaiCfInyoKomokuZandakaData, ByVal KbnNameInfoData As ZaiKbnNameInfoData)

        Dim meisaiRow As CZaiCfChoseiKakuninHyoZaiOutputMeisai.C_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow

        meisaiRow = meisaiData.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai.NewC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow

        ' Rows are read by index and appended to meisaiData in the same order.
        For i As Integer = 0 To inyoKomokuZandakaData.C_ZaiCfInyoKomokuZandaka.Count - 1
            Dim inyoKomokuZandakaRow As CZaiCfInyoKomokuZandakaData.C_ZaiCfInyoKomokuZandakaRow

            inyoKomokuZandakaRow = CType(inyoKomokuZandakaData.C_ZaiCfInyoKomokuZandaka.Item(i), CZaiCfInyoKomokuZandakaData.C_ZaiCfInyoKomokuZandakaRow)

            ' The skip test reads Kingaku, while the amount written below comes from NKingaku
            ' through NullReplace.NDec.
            If inyoKomokuZandakaRow.Kingaku <> 0 Then


                meisaiRow = meisaiData.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai.NewC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow

                '式別科目区分
                If inyoKomokuZandakaRow.ShikibetsuKamokuKbn.Equals("0") Then
                    meisaiRow.ChoseiKamokuCode = NullReplace.NStr(inyoKomokuZandakaRow.NChoseiKamokuCode)
                    meisaiRow.ChoseiKamokuName = NullReplace.NStr(inyoKomokuZandakaRow.NChoseiKamokuName)
                Else
                    meisaiRow.KamokuCode = NullReplace.NStr(inyoKomokuZandakaRow.KanjoGokeiCodeChar)
                    meisaiRow.KamokuName = NullReplace.NStr(inyoKomokuZandakaRow.NKanjoGokeiHyojiName).Replace(" ", "").Replace("　", "")
                End If

                '補助科目コード、補助科目名称
                meisaiRow.HojoCode = NullReplace.NStr(inyoKomokuZandakaRow.HojoCode)
                meisaiRow.HojoName = NullReplace.NStr(inyoKomokuZandakaRow.HojoName)

                '金額
                meisaiRow.Kingaku = NullReplace.NDec(inyoKomokuZandakaRow.NKingaku)

                Dim rowsKbn25() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow '検索で使用

                '異動事由 
                If inyoKomokuZandakaRow.ShikibetsuKamokuKbn.Equals("0") = False Then
                    rowsKbn25 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameItemID = " + NullReplace.NStr(inyoKomokuZandakaRow.InyoKbn)), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
                    If rowsKbn25.Length > 0 Then
                        meisaiRow.InyoKbn = rowsKbn25(0).KbnNameItemName1
                    End If
                End If

                meisaiData.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai.AddC_ZaiCfChoseiKakuninHyoZaiOutputMeisaiRow(meisaiRow)

            End If

        Next

    End Sub

End Class
