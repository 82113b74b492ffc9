' Rolls a client's finance records over into a new year record inside the caller's connection and
' transaction, and never commits or rolls back itself. ExecTransfer builds a context for the
' existing record (komon.NaibuID) and one for the new record (newID), and runs the current-year
' cleanup. It then reads the existing data through logicDac and rewrites every row's NaibuID to
' newID. The Update helpers reshape that data set in a fixed chain before it is inserted and
' balances are recalculated. The instance fields shiwakeInputStartMonth and strDeleteProject carry
' state from ExecTransfer into the later steps.
Option Strict Off
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data.SqlClient

'**********************************************************************************************
'** クラス名  ： ZaiTransferLogic
'**
'** 機能      ： 財務処理年度更新の年度更新処理
'**********************************************************************************************

#Region "クラス定数定義"
'**********************************************************************************************
'** クラス定数定義
'** (必要に応じて追加してください。)
'**********************************************************************************************
#End Region
Partial Public Class ZaiTransferLogic
    Inherits BusinessLogicBase
    ' region "クラス定数定義"
    Private Const KikubunYokuki As String = "0"
    ''' <summary>
    ''' Period codes passed as the period argument to the balance and month lookups: KikubunToki
    ''' selects the existing record's balances, and KikubunYokuki is used for the second month
    ''' lookup.
    ''' </summary>
    Private Const KikubunToki As String = "1"
    Private Const KikubunZenki As String = "2"
    Private Const Kikubun2KiMae As String = "3"
    Private Const Kikubun3KiMae As String = "4"
    Private Const Kikubun4KiMae As String = "5"
    ''' <summary>
    ''' Filter template for a period code column; formatting it with KikubunToki yields KiKbn = '1'.
    ''' </summary>
    Private Const KikubunExpression As String = "KiKbn = '{0}'"
    Private Const BSPLKbnBS As String = "B"
    Private Const KyotsuhiBumonBumon As String = "0"
    ' end region "クラス定数定義"


#Region "クラス変数定義"
    '**********************************************************************************************
    '** クラス変数定義
    '** (必要に応じて追加してください。)
    '**
    '** 変数名　：　    [引数]　：　説明
    '**********************************************************************************************
#End Region
    ''' <summary>
    ''' Set at the start of every ExecTransfer call and read later by UpdateTransferLogicData, so it
    ''' must be assigned before that method runs.
    ''' </summary>
    Private shiwakeInputStartMonth As Integer ' Fwアプリクラスを参照できないため自身にプロパティを用意せざるを得ない。
    ''' <summary>
    ''' ExecTransfer calls logicDac.DeleteProject for the new record only when this holds a
    ''' non-empty value after InsertData.
    ''' </summary>
    Private strDeleteProject As String = ""

#Region "デフォルトコンストラクタ"
    '**********************************************************************************************
    '** メソッド名  ： デフォルトコンストラクタ
    '**
    '** 機能        ： コンストラクタ
    '*******************************************************************************
#End Region
    ''' <summary>
    ''' Each instance owns one data-access object, which reads, transfers and inserts the whole data
    ''' set.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' デフォルトのコンストラクタ
        logicDac = New DataAccess.ZaiTransferLogicDac()
    End Sub
    ''' <summary>
    ''' Used by CreateNextNendoData (SelectData), UpdateTransferLogicData (DBTransferData) and
    ''' ExecTransfer (InsertData, DeleteProject).
    ''' </summary>
    Private logicDac As DataAccess.ZaiTransferLogicDac

#Region "年度更新処理へ"
    '**********************************************************************************************
    '** メソッド名　： ExecTransfer
    '**
    '** 機能　　　　： 年度更新処理
    '**
    '** 返り値　　　： TransferResultData
    '**
    '** 適用範囲    ：
    '**
    '** 備考        ：
    '*******************************************************************************
#End Region
    Public Function ExecTransfer(ByVal user As UserContextData,
                                 ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction,
                                 ByVal komon As KomonsakiSelectData,
                                 ByVal newID As Integer,
                                 ByVal setting As System.Data.DataSet) As TransferResultData
        Try
            ' Context for the existing record; isYokuki False leaves the stored closing day
            ' untouched.
            Dim preUserContext As UserContextData = CreatUserContextData(user, komon, komon.NaibuID, con, trans, False) ''旧ユーザーコンテキストデータ作成

            ' Reads the existing record's basic info without passing con or trans and keeps only
            ' the first row, which is later handed to the project steps.
            Dim basicInfoData = CType(New Zai.Fw.DataAccess.ZaiBasicInfoDac().SelectInfo(preUserContext.JimushoID, preUserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Zai.Fw.Data.ZaiBasicInfoData).M_ZaiBasicInfo(0)
            '仕訳入力開始月をセット
            Me.shiwakeInputStartMonth = basicInfoData.ShiwakeInputKaishiTsuki
            ' A stored -1 is treated as month 0 before it reaches the month lookups.
            If Me.shiwakeInputStartMonth = -1 Then
                Me.shiwakeInputStartMonth = 0
            End If

            ' Context for the new record; isYokuki True applies the February closing-day
            ' adjustment in CreatUserContextData.
            Dim newUserContext As UserContextData = CreatUserContextData(user, komon, newID, con, trans, True) '新ユーザーコンテキストデータ作成

            ' Runs before CreateNextNendoData so that the deletions and updates made here in the
            ' same transaction are already present in the data that gets copied.
            UpdateTonendoData(preUserContext, con, trans) ''当年度データ処理
            Dim dataTransfer As Data.ZaiTransferLogicData = CreateNextNendoData(user, komon, con, trans, newID) '移行してきた（当年度）データセットから次年度データセットを作成

            ' Recalculates the copied tables by comparing the existing and new contexts; the
            ' returned set replaces dataTransfer.
            dataTransfer = UpdateTransferLogicData(preUserContext, newUserContext, con, trans, dataTransfer, basicInfoData)
            ' Removes any existing confirmed-month rows for the new NaibuID before InsertData
            ' writes the prepared rows.
            Call New Zai.Fw.DataAccess.ZaiShiwakeKakuteiTsukiDac().DeleteInfo(newUserContext.JimushoID, newUserContext.Komonsaki.NaibuID, con, trans, newUserContext.SubSystemVersion)

            logicDac.InsertData(user, dataTransfer, con, trans)
            If strDeleteProject <> "" Then logicDac.DeleteProject(newUserContext.JimushoID, newUserContext.Komonsaki.NaibuID, strDeleteProject, con, trans, newUserContext.SubSystemVersion)

            Dim logic As New ZaiFw2ZandakaCalcLogic
            ' The new record's input start month, taken after the Update chain has run, is passed
            ' as both the start and end arguments of the recalculation.
            logic.ZandakaRecalcOnly(newUserContext, dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, dataTransfer.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, con, trans, newUserContext.SubSystemVersion)
            Dim result As TransferResultData = New TransferResultData
            ' Code 0 with an empty message and the new NaibuID is the only result the method
            ' returns.
            result.Code = 0
            result.Message = String.Empty
            result.NewNaibuID = newID
            Return result
        Catch ex As Exception
            Dim result As TransferResultData = New TransferResultData
            result.Code = 1
            result.Message = "財務処理年度更新処理に失敗しました" & vbCrLf & ex.Message
            ' Any failure reaches the caller only as this exception, wrapping the original;
            ' undoing the work in trans is left to the caller.
            Throw New Pap05Exception("財務処理年度更新処理に失敗しました", ex)
        End Try
    End Function

    ''' <summary>
    ''' Copies six fields from uContext. It loads the client info row and the Zai processing row for
    ''' naibuId, takes the basic year range from the first and the working year range from the
    ''' second, and copies the selection fields from komon.
    ''' </summary>
    Private Function CreatUserContextData(ByVal uContext As UserContextData, ByVal komon As KomonsakiSelectData, ByVal naibuId As Integer,
                                 ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction, isYokuki As Boolean) As UserContextData
        'ユーザーコンテキストデータ作成
        Dim uConetxtData As UserContextData = New UserContextData
        uConetxtData.IsEtax = uContext.IsEtax
        uConetxtData.IsKanendo = uContext.IsKanendo
        uConetxtData.JimushoID = uContext.JimushoID
        uConetxtData.SubSystemID = uContext.SubSystemID
        uConetxtData.SubSystemVersion = uContext.SubSystemVersion
        uConetxtData.User = uContext.User

        Dim dacKomon As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        ' Only row 0 of each lookup is used.
        Dim datKomon As Zai.Fw.Data.CmmKomonsakiInfoData = dacKomon.SelectInfo(uContext.JimushoID, naibuId, con, trans, uContext.SubSystemVersion)

        Dim dacShori As New Zai.Fw.DataAccess.CmmKomonsakiShoriKbnDac
        Dim datShori As Zai.Fw.Data.CmmKomonsakiShoriKbnData = dacShori.SelectInfo(uContext.JimushoID, naibuId, "Zai", con, trans, uContext.SubSystemVersion)

        Dim nextKomon As New KomonsakiSelectData
        nextKomon.NaibuID = naibuId
        nextKomon.KomonsakiID = datKomon.M_CmmKomonsakiInfo(0).KomonsakiID
        nextKomon.Name = datKomon.M_CmmKomonsakiInfo(0).KomonsakiName
        nextKomon.FromBasicJigyoNendo = datKomon.M_CmmKomonsakiInfo(0).FromJigyoNendo
        nextKomon.FromJigyoNendo = datShori.M_CmmKomonsakiShoriKbn(0).FromJigyoNendo
        nextKomon.ToBasicJigyoNendo = datKomon.M_CmmKomonsakiInfo(0).ToJigyoNendo
        nextKomon.ToJigyoNendo = datShori.M_CmmKomonsakiShoriKbn(0).ToJigyoNendo
        nextKomon.ShimebiDay = datKomon.M_CmmKomonsakiInfo(0).ShimebiDay
        nextKomon.ShimebiMonth = datKomon.M_CmmKomonsakiInfo(0).ShimebiMonth
        nextKomon.BusinessKbn = komon.BusinessKbn
        nextKomon.GroupNumber = komon.GroupNumber
        nextKomon.IsKomonsakiChange = komon.IsKomonsakiChange
        nextKomon.Kubun = komon.Kubun
        nextKomon.MultiSelect = komon.MultiSelect

        'TASK-1890
        '翌期で締め月が2月、締め日が28日以降の場合、うるう年を考慮して締め日を設定する
        If isYokuki AndAlso nextKomon.ShimebiMonth = 2 AndAlso nextKomon.ShimebiDay >= 28 Then
            ' Finds the year in which the February closing date falls. For example, with
            ' FromJigyoNendo 2023-04-01, month 2 is earlier than month 4, so the year becomes
            ' 2024, a leap year, and the day becomes 29. With FromJigyoNendo 2023-02-28 the months
            ' match but day 28 is not before 28, so the year stays 2023 and the day becomes 28.
            Dim year As Integer = nextKomon.FromJigyoNendo.Year
            If nextKomon.ShimebiMonth < nextKomon.FromJigyoNendo.Month Then
                year += 1
            ElseIf nextKomon.ShimebiMonth = nextKomon.FromJigyoNendo.Month AndAlso nextKomon.ShimebiDay < nextKomon.FromJigyoNendo.Day Then
                year += 1
            End If
            If Date.IsLeapYear(year) Then
                nextKomon.ShimebiDay = 29
            Else
                nextKomon.ShimebiDay = 28
            End If
        End If

        uConetxtData.Komonsaki = nextKomon

        ' Values were already copied into nextKomon, so the loaded data sets can be released.
        datKomon.Dispose()
        datKomon = Nothing
        datShori.Dispose()
        datShori = Nothing

        Return uConetxtData
    End Function
#Region "当年度データ処理"
    '**********************************************************************************************
    '** メソッド名　： UpdateTonendoData
    '**
    '** 機能　　　　： 当年度データ処理
    '**                 会計年度外の仕訳伝票・付箋の削除
    '**                 仕訳確定月の更新
    '**                 部門配賦額の設定
    '**
    '** 適用範囲    ：
    '**
    '** 備考        ：
    '*******************************************************************************
#End Region
    ''' <summary>
    ''' Reads the existing record's basic info and runs up to three independent steps, each switched
    ''' on by its own flag: deleting slips outside the year, updating confirmed months, and setting
    ''' department allocations.
    ''' </summary>
    Private Sub UpdateTonendoData(ByVal uContext As UserContextData, _
                                  ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction)
        Dim dac As Zai.Fw.DataAccess.ZaiBasicInfoDac
        Dim ds As Zai.Fw.Data.ZaiBasicInfoData

        ''共通のパラメータ用意
        dac = New Zai.Fw.DataAccess.ZaiBasicInfoDac
        ds = dac.SelectInfo(uContext.JimushoID, uContext.Komonsaki.NaibuID, con, trans, 0)
        dac = Nothing
        ' With Option Strict Off the flag column converts implicitly to a Boolean test.
        If ds.M_ZaiBasicInfo(0).NendoUpdateDeleteShiwakeClearKbn Then
            ''会計年度外の仕訳伝票削除
            Dim dacShiwake As New DataAccess.ZaiFw2ShiwakeDenpyoDac
            ' Deletes slips for the existing record, bounded by the context's FromJigyoNendo and
            ' ToJigyoNendo.
            dacShiwake.DeleteInfoFw2TokiSakujoDenpyo(uContext.JimushoID, uContext.Komonsaki.NaibuID, uContext.Komonsaki.FromJigyoNendo, uContext.Komonsaki.ToJigyoNendo, con, trans, 0)
            dacShiwake = Nothing

            ''仕訳伝票の存在しない付箋データ削除
            Dim dacFusen As New DataAccess.ZaiFw2FusenDac
            ' Runs after the slip deletion because it removes notes whose slip no longer exists,
            ' so it also catches the notes orphaned just above.
            dacFusen.DeleteInfoFw2NotExistsShiwakeDenpyo(uContext.JimushoID, uContext.Komonsaki.NaibuID, con, trans, 0)
            dacFusen = Nothing
        End If

        ''仕訳確定月の更新
        If ds.M_ZaiBasicInfo(0).NendoUpdateShiwakeKakuteiKbn Then
            Dim dacClear15KiFware As New DataAccess.ZaiFw2ShiwakeKakuteiTsukiDac
            dacClear15KiFware.UpdateInfoFw2TokiKakutei(uContext.JimushoID, uContext.Komonsaki.NaibuID, con, trans, 0)
            dacClear15KiFware = Nothing
        End If

        ''部門配賦額の設定
        If ds.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
            ' Same call for both code values "0" and "1", each with the arguments 1 and 13.
            Call New DataAccess.ZaiFw2SetBumonHaifugakuDac().SetBumonHaifugaku(uContext, 1, 13, "0", con, trans, 0)
            Call New DataAccess.ZaiFw2SetBumonHaifugakuDac().SetBumonHaifugaku(uContext, 1, 13, "1", con, trans, 0)
        End If

        ds.Dispose()
        ds = Nothing

    End Sub

#Region "次年度データ作成処理"
    '**********************************************************************************************
    '** メソッド名　： CreateNextNendoData
    '**
    '** 機能　　　　： 次年度データ作成処理
    '**
    '** 返り値　　　： ZaiTransferLogicData
    '**
    '** 適用範囲    ：
    '**
    '** 備考        ：
    '*******************************************************************************
#End Region
    ''' <summary>
    ''' Reads the full data set for the existing record and returns a copy in which every row
    ''' belongs to newNaibuId.
    ''' </summary>
    Private Function CreateNextNendoData(ByVal user As UserContextData, ByVal komon As KomonsakiSelectData, _
                                     ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction, _
                                     ByVal newNaibuId As Integer) As Data.ZaiTransferLogicData
        Dim oldNaibuId As Integer = user.Komonsaki.NaibuID
        ' SelectData reads the NaibuID from user.Komonsaki, so it is swapped to the existing
        ' record's ID for the read and then put back.
        user.Komonsaki.NaibuID = komon.NaibuID

        Dim tempZaiTransferLogic As Data.ZaiTransferLogicData = logicDac.SelectData(user, con, trans)
        user.Komonsaki.NaibuID = oldNaibuId

        Dim tempDs = tempZaiTransferLogic.ToDataSet()
        tempZaiTransferLogic.Dispose()

        ' Every table in the set must have a NaibuID column, because each row is rewritten by that
        ' column name.
        For Each table As DataTable In tempDs.Tables
            For Each dr As DataRow In table.Rows
                dr.Item("NaibuID") = newNaibuId
            Next
        Next
        ' Rebuilt from the re-keyed DataSet so that the typed object holds the rows with the new
        ' ID.
        tempZaiTransferLogic = New Data.ZaiTransferLogicData()

        tempZaiTransferLogic.FromDataSet(tempDs)
        Return tempZaiTransferLogic
    End Function
    ''' <summary>
    ''' Loads the existing record's balances and month data once, derives the koteihi mode and
    ''' ZureNen from them, and then threads dataTransfer through the Update steps. Each step
    ''' receives the set returned by the previous one, so later steps see earlier changes.
    ''' </summary>
    Private Function UpdateTransferLogicData(ByVal oldContext As UserContextData, ByVal newContext As UserContextData, _
                                             ByVal con As System.Data.SqlClient.SqlConnection, ByVal trans As System.Data.SqlClient.SqlTransaction _
                                             , ByVal dataTransfer As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiTransferLogicData _
                                             , ByVal basicInfoData As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow) As Data.ZaiTransferLogicData
        ''データはコピーされているので　更新前と更新後のデータを見つつ　更新時の計算ロジックを　実行して放り込めば良い。 当年度

        Dim newKanjoKamoku As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
        Dim newKamokuData As Zai.Fw2.Data.CZaiKamokuZandakaData
        Dim koteihi As Boolean
        Dim cZaiTsukisuDataForKoteihi As Zai.Fw.Data.CZaiTsukisuData
        Dim cZaiTsukisuDataForZandaka As Zai.Fw.Data.CZaiTsukisuData

        Dim logic As New ZaiFw2ZandakaLogic
        ' Account and total-account balances of the existing record for period KikubunToki; these
        ' objects feed several steps below.
        newKamokuData = logic.GetKamokuZandakaInfo(oldContext, KikubunToki, Nothing, Nothing, 0)
        newKanjoKamoku = logic.GetGokeiKamokuZandakaInfo(oldContext, KikubunToki)
        logic = Nothing
        Dim logicTsukisu = New Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        ' The same month lookup is made for the two period codes, both with the input start month
        ' set by ExecTransfer.
        cZaiTsukisuDataForKoteihi = logicTsukisu.GetTsukiInfoDBLess(oldContext, KikubunToki, shiwakeInputStartMonth)
        cZaiTsukisuDataForZandaka = logicTsukisu.GetTsukiInfoDBLess(oldContext, KikubunYokuki, shiwakeInputStartMonth)
        logicTsukisu = Nothing

        Dim ZureNen = Me.GetZure(oldContext, cZaiTsukisuDataForKoteihi, cZaiTsukisuDataForZandaka)
        ' ZureNen of 12 gives False; any other value gives True, and the flag is passed along with
        ' ZureNen to the balance steps.
        koteihi = (Not ZureNen = 12) ''TRUE　固定費計算　か FALSE その都度計算 //

        ''更新内容は　難しくない、データコピーし、更新し、自分が引数にはいって居る処理を呼び出して、データを作ることだ
        ''工程表

        'M_CmmKomonsakiInfoの更新
        UpdateCmmM_CmmKomonsakiInfo(oldContext, newContext, con, trans, dataTransfer)

        'M_CmmKomonsakiEigyouSeiseki
        UpdateCmmKomonsakiEigyoSeiseki(oldContext, newContext, newKamokuData, newKanjoKamoku, con, trans, dataTransfer)
        ' From here on the returned set replaces dataTransfer; the two calls above return nothing
        ' and write through con and trans instead.
        dataTransfer = UpdateCmmZaiKomonsakiBumonInfo(oldContext, newContext, con, trans, dataTransfer)

        ''財務　基本情報
        dataTransfer = UpdateZaiBasicInfo(oldContext, newContext, con, trans, dataTransfer)
        ''以降工程表にしたがって　作って行く。
        dataTransfer = UpdateZaiKanjoKamoku(dataTransfer, newKamokuData) ''ok
        ' Account balances are carried over using the existing record's balances, the koteihi flag
        ' and ZureNen.
        dataTransfer = UpdateZaiKamokuZandaka(oldContext, newKamokuData, newKanjoKamoku, koteihi, ZureNen, dataTransfer) ''ok

        dataTransfer = UpdateZaiKamokuNenIkkatsu(dataTransfer) ''ok

        dataTransfer = UpdateZaiHojoZandaka(oldContext, newKanjoKamoku, koteihi, ZureNen, dataTransfer) ''ok
        dataTransfer = UpdateZaiHojoNenIkkatsu(dataTransfer) ''ok
        dataTransfer = UpdateZaiYosan(dataTransfer)
        ' Department and subsidiary balance steps also take koteihi and ZureNen; the other steps
        ' take only the data set.
        dataTransfer = UpdateZaiBumonKamokuZandaka(koteihi, ZureNen, dataTransfer) 'ok
        dataTransfer = UpdateZaiBumonHaifuHassei(koteihi, ZureNen, dataTransfer)
        dataTransfer = UpdateZaiBumonKamokuNenIkkatsu(dataTransfer) 'ok
        ''財務部門補助一括 ーーーーーーーーーーーー //
        dataTransfer = UpdateZaiBumonHojoNenIkkatsu(dataTransfer)
        dataTransfer = UpdateZaiBumonHojoKamokuZandaka(koteihi, ZureNen, dataTransfer)
        dataTransfer = UpdateZaiBumonYosan(dataTransfer)

        ' タスク1488
        logicDac.DBTransferData(oldContext, newContext, con, trans, 0)

        ' Runs after logicDac.DBTransferData has moved data between the two contexts within the
        ' same transaction.
        dataTransfer = UpdateZaiShiwakeKakuteiTsuki(dataTransfer)
        dataTransfer = UpdateZaiZenshaNinzu(dataTransfer, koteihi, ZureNen)
        dataTransfer = UpdateZaiKoteihiHiritsu(dataTransfer)
        dataTransfer = UpdateZaiShikinGuri(dataTransfer, koteihi, ZureNen)
        dataTransfer = UpdateZaiKessansho(dataTransfer, newContext)
        dataTransfer = UpdateZaiKessanshoKabunushiShihonHendoKeisansho(dataTransfer)
        dataTransfer = UpdateZaiKessanshoRiekikinShobun(dataTransfer)
        dataTransfer = UpdateZaiHonshitenGappeiKomonsaki(dataTransfer)
        dataTransfer = UpdateZaiZenkiZenzenkiShohizeigaku(dataTransfer)
        dataTransfer = UpdateZaiCFZaimuZandaka(dataTransfer)
        dataTransfer = UpdateZaiCFZandaka(dataTransfer)
        dataTransfer = UpdateZaiShzErrCheckTsukibetsuJokyo(dataTransfer)
        ' The three project steps receive the existing record's basic info row read at the start
        ' of ExecTransfer.
        dataTransfer = UpdateZaiProjectKamokuZandaka(dataTransfer, basicInfoData)
        dataTransfer = UpdateZaiProjectHaifuHassei(dataTransfer, basicInfoData)
        dataTransfer = UpdateZaiProjectHaifuRitsu(dataTransfer, basicInfoData)
        dataTransfer = UpdateZaiFintechMappingAccount(oldContext, dataTransfer)
        dataTransfer = UpdateZaiSharedImportSelectInfo(oldContext, dataTransfer)

        '旧データの顧問先情報の更新
        UpdateCmmKomonsakiInfo(oldContext, newContext, con, trans)
        ' The balance and month data are released only after every step that uses them has
        ' finished.
        newKamokuData.Dispose()
        newKamokuData = Nothing
        newKanjoKamoku.Dispose()
        newKanjoKamoku = Nothing
        cZaiTsukisuDataForKoteihi.Dispose()
        cZaiTsukisuDataForKoteihi = Nothing
        cZaiTsukisuDataForZandaka.Dispose()
        cZaiTsukisuDataForZandaka = Nothing
        Return dataTransfer
    End Function
#Region "顧問先情報の更新"
#End Region
    ''' <summary>
    ''' Loads the client info row of both records through one data-access object. It copies the 18
    ''' N-prefixed fields from the existing row onto the new row and writes the new row straight to
    ''' the database; dataTransfer is not used.
    ''' </summary>
    Private Sub UpdateCmmM_CmmKomonsakiInfo(ByVal oldContext As UserContextData, ByVal newContext As UserContextData, _
                                                         ByVal con As System.Data.SqlClient.SqlConnection, ByVal trans As System.Data.SqlClient.SqlTransaction _
                                                         , ByVal dataTransfer As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiTransferLogicData)
        Dim dacOldKomon As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim datOldKomon As Zai.Fw.Data.CmmKomonsakiInfoData = dacOldKomon.SelectInfo(oldContext.JimushoID, oldContext.Komonsaki.NaibuID, con, trans, oldContext.SubSystemVersion)
        ' The new record's row already exists when this runs, since row 0 is read without a check.
        Dim datNewKomon As Zai.Fw.Data.CmmKomonsakiInfoData = dacOldKomon.SelectInfo(newContext.JimushoID, newContext.Komonsaki.NaibuID, con, trans, newContext.SubSystemVersion)
        datNewKomon.M_CmmKomonsakiInfo(0).NKazeiKbn = datOldKomon.M_CmmKomonsakiInfo(0).NKazeiKbn
        datNewKomon.M_CmmKomonsakiInfo(0).NShohizeiShoriHoho = datOldKomon.M_CmmKomonsakiInfo(0).NShohizeiShoriHoho
        datNewKomon.M_CmmKomonsakiInfo(0).NShirekojoAnbunKbn = datOldKomon.M_CmmKomonsakiInfo(0).NShirekojoAnbunKbn
        datNewKomon.M_CmmKomonsakiInfo(0).NShohizeigakuHasuShori = datOldKomon.M_CmmKomonsakiInfo(0).NShohizeigakuHasuShori
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyobunruiKbn = datOldKomon.M_CmmKomonsakiInfo(0).NJigyobunruiKbn
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoKbn1 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoKbn1
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoName1 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoName1
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoKbn2 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoKbn2
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoName2 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoName2
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoKbn3 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoKbn3
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoName3 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoName3
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoKbn4 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoKbn4
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoName4 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoName4
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoKbn5 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoKbn5
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoName5 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoName5
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoKbn6 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoKbn6
        datNewKomon.M_CmmKomonsakiInfo(0).NJigyoName6 = datOldKomon.M_CmmKomonsakiInfo(0).NJigyoName6
        datNewKomon.M_CmmKomonsakiInfo(0).NJunzuruWariai = datOldKomon.M_CmmKomonsakiInfo(0).NJunzuruWariai

        ' Saved with the new context's version and user ID inside trans, ahead of
        ' logicDac.InsertData.
        dacOldKomon.UpdateInfo(datNewKomon, con, trans, newContext.SubSystemVersion, newContext.User.UserID)
        dacOldKomon = Nothing
        datNewKomon.Dispose()
        datOldKomon.Dispose()

    End Sub
End Class 'ZaiTransferLogic
