' GetData loads everything needed about the current office (userContext.JimushoID) and client
' (userContext.Komonsaki.NaibuID) into class fields. It reads output style, headcount, funding and
' materials, basic info (from which the industry code gyoshuKbn is taken) and office master data
' through data-access classes. It then looks up account items and total-account items one at a
' time by string ID through two logic classes, reads balances for periods 1 to 3 and month counts
' for periods 1 and 2. In this method no fetch depends on another's result except two: the office
' row is taken only after ClearJimushoName has run, and gyoshuKbn comes from the basic info just
' loaded. A failing call aborts the method and leaves the fields already set by earlier steps in
' place.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DataAccessCommon
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.LogicInterface
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.BusinessLogicInterface

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal userContext As UserContextData)
        ' These four are only declared here. Each is created just before its first use, so every
        ' lookup group below works on its own fresh instance.
        Dim zaiBasicInfoDac As ZaiBasicInfoDac
        Dim zaiGyomuLogic As ZaiFwGokeiKamokuLogic
        Dim cmmJimushoInfoDac As CmmJimushoInfoDac
        Dim zaiKanjoKamokuLogic As ZaiFwKanjoKamokuLogic

        ' The output style is read first and is keyed by the same office and client pair as every
        ' other data-access call in this method.
        Dim outputStyleDac As ZaiOutputStyleDac = New ZaiOutputStyleDac()
        ' DirectCast raises InvalidCastException if SelectInfo returns any other type. It passes
        ' Nothing through unchanged, so a missing result would only fail on the row access below.
        outputStyleData = DirectCast(outputStyleDac.SelectInfo(userContext.JimushoID,
                                    userContext.Komonsaki.NaibuID), ZaiOutputStyleData)
        ' Only the first style row is kept, with no count check. An empty M_ZaiOutputStyle table
        ' makes this indexer throw instead of leaving outputStyleDataRow as Nothing.
        outputStyleDataRow = outputStyleData.M_ZaiOutputStyle(0)

        '全車種実人員
        Dim zaiZenshaNinzuDac As ZaiFw2ZenshaNinzuDac = New ZaiFw2ZenshaNinzuDac()
        ' The Fw2 instance is used through the ZaiZenshaNinzuDac type, so the SelectInfo visible
        ' on that type is the one bound. The result must be the Zai.Fw.Data version of
        ' ZaiZenshaNinzuData, or the outer DirectCast throws.
        zenshaNinzuData = DirectCast(DirectCast(zaiZenshaNinzuDac, ZaiZenshaNinzuDac).SelectInfo(userContext.JimushoID,
                                                   userContext.Komonsaki.NaibuID), Zai.Fw.Data.ZaiZenshaNinzuData)

        '資金・材料
        Dim zaiShikinGuriDac As ZaiShikinGuriDac = New ZaiShikinGuriDac()
        ' The target type is fully qualified as Zai.Fw.Data, which separates it from any
        ' same-named type reachable through the other imported namespaces.
        shikinGuriData = DirectCast(zaiShikinGuriDac.SelectInfo(userContext.JimushoID,
                                                       userContext.Komonsaki.NaibuID), Zai.Fw.Data.ZaiShikinGuriData)

        ' Basic info supplies the industry category code that is stored in gyoshuKbn.
        zaiBasicInfoDac = New ZaiBasicInfoDac()
        basicInfoData = DirectCast(zaiBasicInfoDac.SelectInfo(userContext.JimushoID,
                                                      userContext.Komonsaki.NaibuID), Zai.Fw.Data.ZaiBasicInfoData)

        ' Unlike the style and office rows, basic info is guarded. With no rows, gyoshuKbn keeps
        ' whatever value it held before this call rather than being reset.
        If basicInfoData.M_ZaiBasicInfo.Count <> 0 Then
            gyoshuKbn = basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn
        End If

        ' 事業所情報マスタ
        cmmJimushoInfoDac = New CmmJimushoInfoDac
        ' The office master row is read for the same office and client keys as the other lookups.
        jimushoInfoData = DirectCast(cmmJimushoInfoDac.SelectInfo(userContext.JimushoID,
                                                userContext.Komonsaki.NaibuID), CmmJimushoInfoData)

        ' 使用している名称を連結する
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)

        ' The row is taken only after ClearJimushoName has been handed the data set, so it is the
        ' row as that call leaves it. As with the style row, an empty M_CmmJimushoInfo table
        ' throws here.
        jimushoInfoDataRow = jimushoInfoData.M_CmmJimushoInfo(0)

        ' One ZaiFwKanjoKamokuLogic instance serves every account-item lookup below. Each lookup
        ' passes the user context and a fixed ID string, and the string must match the ID that the
        ' lookup expects exactly.
        zaiKanjoKamokuLogic = New ZaiFwKanjoKamokuLogic

        '予想識別ID：RangeIgyoHokenshinryoNyuin：範囲一覧表_医療_保険診療_入院_計
        kanjoKamokuDataRangeIgyoHokenshinryoNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoHokenshinryoNyuin")
        ' This guard is repeated for every lookup. When the lookup returns Nothing, the row-array
        ' field is not touched and keeps its previous value, which is Nothing if it was never set.
        ' Select() with no filter returns all rows of M_ZaiKanjoKamoku in one array, so an ID
        ' matching three items yields a three-element array.
        If (kanjoKamokuDataRangeIgyoHokenshinryoNyuin IsNot Nothing) Then
            ' The cast relies on the typed table building its Select result as an array of its own
            ' row type. If it did not, DirectCast to M_ZaiKanjoKamokuRow() would throw
            ' InvalidCastException.
            kanjoKamokuDataRowRangeIgyoHokenshinryoNyuin = DirectCast(kanjoKamokuDataRangeIgyoHokenshinryoNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoHokenshinryoGairai：範囲一覧表_医療_保険診療_外来_計
        kanjoKamokuDataRangeIgyoHokenshinryoGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoHokenshinryoGairai")
        ' The insured-care inpatient and outpatient IDs are fetched as separate data sets, so each
        ' side can be present or absent on its own.
        If (kanjoKamokuDataRangeIgyoHokenshinryoGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoHokenshinryoGairai = DirectCast(kanjoKamokuDataRangeIgyoHokenshinryoGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoJiyushinryoNyuin：範囲一覧表_医療_自由診療_入院_計
        kanjoKamokuDataRangeIgyoJiyushinryoNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoJiyushinryoNyuin")
        If (kanjoKamokuDataRangeIgyoJiyushinryoNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoJiyushinryoNyuin = DirectCast(kanjoKamokuDataRangeIgyoJiyushinryoNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoJiyushinryoGairai：範囲一覧表_医療_自由診療_外来_計
        kanjoKamokuDataRangeIgyoJiyushinryoGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoJiyushinryoGairai")
        ' The self-pay outpatient ID follows the same pattern. An empty but non-Nothing data set
        ' gives a zero-length row array rather than Nothing.
        If (kanjoKamokuDataRangeIgyoJiyushinryoGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoJiyushinryoGairai = DirectCast(kanjoKamokuDataRangeIgyoJiyushinryoGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoYakuinhoshu：範囲一覧表_医療_役員報酬_計
        kanjoKamokuDataRangeIgyoYakuinhoshu = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoYakuinhoshu")
        ' Executive pay, then the cost categories that follow, are separate ID lookups. Each
        ' writes only its own pair of fields.
        If (kanjoKamokuDataRangeIgyoYakuinhoshu IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoYakuinhoshu = DirectCast(kanjoKamokuDataRangeIgyoYakuinhoshu.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoIyakuhinhi：範囲一覧表_医療_医薬品費_計
        kanjoKamokuDataRangeIgyoIyakuhinhi = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoIyakuhinhi")
        If (kanjoKamokuDataRangeIgyoIyakuhinhi IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoIyakuhinhi = DirectCast(kanjoKamokuDataRangeIgyoIyakuhinhi.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoShinryoZairyohi：範囲一覧表_医療_診療材料費_計
        kanjoKamokuDataRangeIgyoShinryoZairyohi = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoShinryoZairyohi")
        If (kanjoKamokuDataRangeIgyoShinryoZairyohi IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoShinryoZairyohi = DirectCast(kanjoKamokuDataRangeIgyoShinryoZairyohi.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoKyushokuZairyohi：範囲一覧表_医療_給食材料費_計
        kanjoKamokuDataRangeIgyoKyushokuZairyohi = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoKyushokuZairyohi")
        If (kanjoKamokuDataRangeIgyoKyushokuZairyohi IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoKyushokuZairyohi = DirectCast(kanjoKamokuDataRangeIgyoKyushokuZairyohi.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoIryoKiguBihin：範囲一覧表_医療_医療機器等備品費_計
        kanjoKamokuDataRangeIgyoIryoKiguBihin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoIryoKiguBihin")
        If (kanjoKamokuDataRangeIgyoIryoKiguBihin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoIryoKiguBihin = DirectCast(kanjoKamokuDataRangeIgyoIryoKiguBihin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoItakuhi：範囲一覧表_医療_委託費_計
        kanjoKamokuDataRangeIgyoItakuhi = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoItakuhi")
        If (kanjoKamokuDataRangeIgyoItakuhi IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoItakuhi = DirectCast(kanjoKamokuDataRangeIgyoItakuhi.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoKokuhoNyuin：範囲一覧表_医療_国保請求_入院_計
        kanjoKamokuDataRangeIgyoKokuhoNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoKokuhoNyuin")
        ' The claim-type inpatient IDs (Kokuho, Kenho, Seiho) are fetched one after another here,
        ' and their outpatient counterparts follow later.
        If (kanjoKamokuDataRangeIgyoKokuhoNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoKokuhoNyuin = DirectCast(kanjoKamokuDataRangeIgyoKokuhoNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoKenhoNyuin：範囲一覧表_医療_健保請求_入院_計
        kanjoKamokuDataRangeIgyoKenhoNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoKenhoNyuin")
        If (kanjoKamokuDataRangeIgyoKenhoNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoKenhoNyuin = DirectCast(kanjoKamokuDataRangeIgyoKenhoNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoSeihoNyuin：範囲一覧表_医療_生保請求_入院_計
        kanjoKamokuDataRangeIgyoSeihoNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoSeihoNyuin")
        If (kanjoKamokuDataRangeIgyoSeihoNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoSeihoNyuin = DirectCast(kanjoKamokuDataRangeIgyoSeihoNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoNyuin：範囲一覧表_医療_入院_計
        kanjoKamokuDataRangeIgyoNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoNyuin")
        ' RangeIgyoNyuin is fetched as its own ID. It is not built from the inpatient rows fetched
        ' above, so its rows may differ from theirs.
        If (kanjoKamokuDataRangeIgyoNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoNyuin = DirectCast(kanjoKamokuDataRangeIgyoNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoSonotaNyuin：範囲一覧表_医療_その他_入院_計
        kanjoKamokuDataRangeIgyoSonotaNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoSonotaNyuin")
        If (kanjoKamokuDataRangeIgyoSonotaNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoSonotaNyuin = DirectCast(kanjoKamokuDataRangeIgyoSonotaNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoKokuhoGairai：範囲一覧表_医療_国保請求_外来_計
        kanjoKamokuDataRangeIgyoKokuhoGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoKokuhoGairai")
        ' The outpatient claim-type lookups mirror the inpatient ones, each with its own data and
        ' row fields.
        If (kanjoKamokuDataRangeIgyoKokuhoGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoKokuhoGairai = DirectCast(kanjoKamokuDataRangeIgyoKokuhoGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoKenhoGairai：範囲一覧表_医療_健保請求_外来_計
        kanjoKamokuDataRangeIgyoKenhoGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoKenhoGairai")
        If (kanjoKamokuDataRangeIgyoKenhoGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoKenhoGairai = DirectCast(kanjoKamokuDataRangeIgyoKenhoGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoSeihoGairai：範囲一覧表_医療_生保請求_外来_計
        kanjoKamokuDataRangeIgyoSeihoGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoSeihoGairai")
        If (kanjoKamokuDataRangeIgyoSeihoGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoSeihoGairai = DirectCast(kanjoKamokuDataRangeIgyoSeihoGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoGairai：範囲一覧表_医療_外来_計
        kanjoKamokuDataRangeIgyoGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoGairai")
        ' RangeIgyoGairai is also a lookup of its own and is not derived from the outpatient rows
        ' above.
        If (kanjoKamokuDataRangeIgyoGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoGairai = DirectCast(kanjoKamokuDataRangeIgyoGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoSonotaGairai：範囲一覧表_医療_その他_外来_計
        kanjoKamokuDataRangeIgyoSonotaGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoSonotaGairai")
        If (kanjoKamokuDataRangeIgyoSonotaGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoSonotaGairai = DirectCast(kanjoKamokuDataRangeIgyoSonotaGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoJibaiNyuin：範囲一覧表_医療_自賠責_入院_計
        kanjoKamokuDataRangeIgyoJibaiNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoJibaiNyuin")
        ' The Jibai, Rosai and Ippan inpatient lookups come next, and the same three for
        ' outpatients follow.
        If (kanjoKamokuDataRangeIgyoJibaiNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoJibaiNyuin = DirectCast(kanjoKamokuDataRangeIgyoJibaiNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoRosaiNyuin：範囲一覧表_医療_労災_入院_計
        kanjoKamokuDataRangeRangeIgyoRosaiNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoRosaiNyuin")
        ' The Rosai inpatient results are stored in fields whose names contain RangeRange. Code
        ' reading these rows must use exactly these names, not the single-Range pattern of the
        ' other fields.
        If (kanjoKamokuDataRangeRangeIgyoRosaiNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeRangeIgyoRosaiNyuin = DirectCast(kanjoKamokuDataRangeRangeIgyoRosaiNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoIppanNyuin：範囲一覧表_医療_一般_入院_計
        kanjoKamokuDataRangeIgyoIppanNyuin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoIppanNyuin")
        If (kanjoKamokuDataRangeIgyoIppanNyuin IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoIppanNyuin = DirectCast(kanjoKamokuDataRangeIgyoIppanNyuin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoJibaiGairai：範囲一覧表_医療_自賠責_外来_計
        kanjoKamokuDataRangeIgyoJibaiGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoJibaiGairai")
        ' The outpatient counterparts of the Jibai, Rosai and Ippan lookups use the single-Range
        ' field names.
        If (kanjoKamokuDataRangeIgyoJibaiGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoJibaiGairai = DirectCast(kanjoKamokuDataRangeIgyoJibaiGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoRosaiGairai：範囲一覧表_医療_労災_外来_計
        kanjoKamokuDataRangeIgyoRosaiGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoRosaiGairai")
        If (kanjoKamokuDataRangeIgyoRosaiGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoRosaiGairai = DirectCast(kanjoKamokuDataRangeIgyoRosaiGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoIppanGairai：範囲一覧表_医療_一般_外来_計
        kanjoKamokuDataRangeIgyoIppanGairai = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoIppanGairai")
        If (kanjoKamokuDataRangeIgyoIppanGairai IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoIppanGairai = DirectCast(kanjoKamokuDataRangeIgyoIppanGairai.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoSonotaShueki：範囲一覧表_医療_その他_収益_その他計
        kanjoKamokuDataRangeIgyoSonotaShueki = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoSonotaShueki")
        ' The other-revenue ID is distinct from RangeIgyoSonotaShunyu fetched further down. The
        ' two are kept in separate field pairs.
        If (kanjoKamokuDataRangeIgyoSonotaShueki IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoSonotaShueki = DirectCast(kanjoKamokuDataRangeIgyoSonotaShueki.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeTozashisan：範囲_総資産_前期末の残高に加える額
        kanjoKamokuDataRangeTozashisan = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeTozashisan")
        ' This ID and the two that follow are not part of the Igyo range series, but they are
        ' fetched through the same account-item logic and the same null guard.
        If (kanjoKamokuDataRangeTozashisan IsNot Nothing) Then
            kanjoKamokuDataRowRangeTozashisan = DirectCast(kanjoKamokuDataRangeTozashisan.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：IgyoKimatsuZairyoTanaoroshi：医業_期末材料_棚卸高
        kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "IgyoKimatsuZairyoTanaoroshi")
        If (kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi IsNot Nothing) Then
            kanjoKamokuDataRowIgyoKimatsuZairyoTanaoroshi = DirectCast(kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeSknGenkinAndRyudoseiYokin：範囲_資金と流動負債_現金と流動性預金
        kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSknGenkinAndRyudoseiYokin")
        ' The cash and liquid-deposit range is a single ID lookup. Its rows are whatever the
        ' lookup returns for that ID.
        If (kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin IsNot Nothing) Then
            kanjoKamokuDataRowRangeSknGenkinAndRyudoseiYokin = DirectCast(kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '予想識別ID：RangeIgyoSonotaShunyu：範囲一覧表_医療_その他_収入_計
        kanjoKamokuDataRangeIgyoSonotaShunyu = zaiKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeIgyoSonotaShunyu")
        ' This is the last account-item lookup. After it, zaiKanjoKamokuLogic is not used again in
        ' this method.
        If (kanjoKamokuDataRangeIgyoSonotaShunyu IsNot Nothing) Then
            kanjoKamokuDataRowRangeIgyoSonotaShunyu = DirectCast(kanjoKamokuDataRangeIgyoSonotaShunyu.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        ' Despite its variable name, this instance is a ZaiFwGokeiKamokuLogic. It serves every
        ' total-account lookup below through GetGokeiKamokuDataByYosoShikibetsuID.
        zaiGyomuLogic = New ZaiFwGokeiKamokuLogic

        '予想識別ID：JunUriage：純収益
        gokeiKamokuDataJunUriage = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        ' The total-account pattern matches the account-item one. A Nothing result leaves the row
        ' field unchanged, and otherwise every row of M_ZaiGokeiKamoku is copied into a typed row
        ' array.
        If (gokeiKamokuDataJunUriage IsNot Nothing) Then
            gokeiKamokuDataRowJunUriage = DirectCast(gokeiKamokuDataJunUriage.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：UriageGenka：売上原価
        gokeiKamokuDataUriageGenka = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
        ' The cost-of-sales totals are fetched by their own ID and are independent of the
        ' JunUriage result.
        If (gokeiKamokuDataUriageGenka IsNot Nothing) Then
            gokeiKamokuDataRowUriageGenka = DirectCast(gokeiKamokuDataUriageGenka.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：EigyogaiHiyo：営業外費用
        gokeiKamokuDataEigyogaiHiyo = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")
        If (gokeiKamokuDataEigyogaiHiyo IsNot Nothing) Then
            gokeiKamokuDataRowEigyogaiHiyo = DirectCast(gokeiKamokuDataEigyogaiHiyo.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：KeijoSoneki：経常損益
        gokeiKamokuDataKeijoSoneki = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KeijoSoneki")
        ' The recurring profit total has its own lookup. It is not computed from the revenue and
        ' expense totals fetched around it.
        If (gokeiKamokuDataKeijoSoneki IsNot Nothing) Then
            gokeiKamokuDataRowKeijoSoneki = DirectCast(gokeiKamokuDataKeijoSoneki.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：TokubetsuSonshitsu：特別損失
        gokeiKamokuDataTokubetsuSonshitsu = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonshitsu")
        If (gokeiKamokuDataTokubetsuSonshitsu IsNot Nothing) Then
            gokeiKamokuDataRowTokubetsuSonshitsu = DirectCast(gokeiKamokuDataTokubetsuSonshitsu.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：Kyuyohi：給与費
        gokeiKamokuDataKyuyohi = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Kyuyohi")
        If (gokeiKamokuDataKyuyohi IsNot Nothing) Then
            gokeiKamokuDataRowKyuyohi = DirectCast(gokeiKamokuDataKyuyohi.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：ZeibikimaeTokiRieki：税引前当期利益
        gokeiKamokuDataZeibikimaeTokiRieki = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ZeibikimaeTokiRieki")
        ' The pre-tax profit total is likewise a separate lookup, stored in its own pair of
        ' fields.
        If (gokeiKamokuDataZeibikimaeTokiRieki IsNot Nothing) Then
            gokeiKamokuDataRowZeibikimaeTokiRieki = DirectCast(gokeiKamokuDataZeibikimaeTokiRieki.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：Zairyohi：材料費
        gokeiKamokuDataZairyohi = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Zairyohi")
        ' The materials-cost total is fetched here, separately from the materials-related
        ' account-item ranges fetched earlier.
        If (gokeiKamokuDataZairyohi IsNot Nothing) Then
            gokeiKamokuDataRowZairyohi = DirectCast(gokeiKamokuDataZairyohi.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：RyudoShisan：流動資産
        gokeiKamokuDataRyudoShisan = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoShisan")
        ' The current-asset, fixed-asset and total-asset totals are three separate lookups. Shisan
        ' is read directly rather than summed from the other two.
        If (gokeiKamokuDataRyudoShisan IsNot Nothing) Then
            gokeiKamokuDataRowRyudoShisan = DirectCast(gokeiKamokuDataRyudoShisan.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：KoteiShisan：固定資産
        gokeiKamokuDataKoteiShisan = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KoteiShisan")
        If (gokeiKamokuDataKoteiShisan IsNot Nothing) Then
            gokeiKamokuDataRowKoteiShisan = DirectCast(gokeiKamokuDataKoteiShisan.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：Shisan：資産
        gokeiKamokuDataShisan = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        If (gokeiKamokuDataShisan IsNot Nothing) Then
            gokeiKamokuDataRowShisan = DirectCast(gokeiKamokuDataShisan.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：RyudoFusai：流動負債
        gokeiKamokuDataRyudoFusai = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoFusai")
        ' The current-liability total is fetched by its own ID.
        If (gokeiKamokuDataRyudoFusai IsNot Nothing) Then
            gokeiKamokuDataRowRyudoFusai = DirectCast(gokeiKamokuDataRyudoFusai.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '予想識別ID：JunShisan：純資産
        gokeiKamokuDataJunShisan = zaiGyomuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        ' The net-assets total is the last total-account lookup. Its guard, like the others,
        ' leaves the row field as it was when the lookup returns Nothing.
        If (gokeiKamokuDataJunShisan IsNot Nothing) Then
            gokeiKamokuDataRowJunShisan = DirectCast(gokeiKamokuDataJunShisan.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        ' The local variable has the same name as its type. The calls that follow resolve to this
        ' instance, not to shared members of the class.
        Dim ZaiFw2ZandakaLogic As ZaiFw2ZandakaLogic = New ZaiFw2ZandakaLogic()
        '集計科目残高情報取得
        gokeiKamokuZandakaTokiData = ZaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        ' The period argument pairs 1 with the Toki fields, 2 with Zenki and 3 with Zenzenki.
        ' Changing a number moves that period's balances into the wrong field.
        gokeiKamokuZandakaZenkiData = ZaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        ' Total-account balances are read for all three periods, and the same three period numbers
        ' are then used for the account-level balances.
        gokeiKamokuZandakaZenzenkiData = ZaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        '科目残高情報取得
        kamokuZandakaTokiData = ZaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 1)
        ' Account-item balances follow the same 1/2/3 period mapping as the total-account balances
        ' above.
        kamokuZandakaZenkiData = ZaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 2)
        ' These results are assigned without a null check, so whatever GetKamokuZandakaInfo
        ' returns is stored as-is.
        kamokuZandakaZenzenkiData = ZaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 3)

        Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic

        ' The month-count logic is created here, after all balance data has been loaded.
        zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic

        ' 月数情報取得
        tokiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)
        ' Month counts are read only for periods 1 and 2. No month-count field is filled for
        ' period 3, even though balances exist for it.
        zenkiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 2)
        ' This clears the local reference. The month-count data already stored in tokiTsukisuData
        ' and zenkiTsukisuData is not affected.
        zaiFwTsukisuCalcLogic = Nothing

    End Sub

End Class
