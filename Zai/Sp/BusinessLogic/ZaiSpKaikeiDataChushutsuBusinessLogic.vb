' Builds the text of accounting export files for one client. GetInitializeData supplies the
' settings screen. GetResultData calls InitData once, builds a file name and a file text through
' GetFileString for each selected setting row, and ends with DisposeData. Each file has a client
' block, a header block, a headcount row and amount rows, and the row's data division picks
' accounts, summary accounts, departments, sub-accounts or cash flow as the source.
' SetHeaderInfoString fills three per-column lists (month, year division and zero flag) that every
' later writer reads by column index, so it must run before any amount is written. Balance, budget
' and department data are cached in Hashtables across all files of one call and released only by
' DisposeData.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
''' <summary>
'''----------------------------------------------------------------------------------------------
''' 概要：会計データ抽出ビジネスロジック
'''----------------------------------------------------------------------------------------------
''' </summary>
'''
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiSpKaikeiDataChushutsuBusinessLogic
    Inherits BusinessLogicBase

    '//==========================================================================================
    '// Constのセクション
    '//------------------------------------------------------------------------------------------
    ''' <summary>
    ''' "
    ''' </summary>
    Private Const DoubleQuotationString As String = """"

    ''' <summary>
    ''' 出力形式 0：CSV形式
    ''' </summary>
    Private Const IsCsv As Integer = 0

    ''' <summary>
    ''' 出力形式 1：TEXT形式
    ''' </summary>
    Private Const IsText As Integer = 1

    ''' <summary>
    ''' .CSV
    ''' </summary>
    Private Const CsvExtString As String = ".CSV"

    ''' <summary>
    ''' .TXT
    ''' </summary>
    Private Const TextExtString As String = ".TXT"

    ''' <summary>
    ''' 部門レベル
    ''' </summary>
    Private Const BumonLevel0 As Integer = 0

    ''' <summary>
    ''' 業種区分 0：一般
    ''' </summary>
    Private Const GyoshuKbnNormal As String = "0"

    ''' <summary>
    ''' 業種区分 1：医療
    ''' </summary>
    Private Const GyoshuKbnMedical As String = "1"

    ''' <summary>
    ''' 配賦フラグ 有
    ''' </summary>
    Private Const HaifuFlagExists As Boolean = True

    ''' <summary>
    ''' 配賦フラグ 無
    ''' </summary>
    Private Const HaifuFlagNone As Boolean = False

    ''' <summary>
    ''' 期区分 1：当月
    ''' </summary>
    Private Const KiKbnToki As Integer = 1

    ''' <summary>
    ''' ﾃﾞｰﾀ区分 0:勘定科目
    ''' </summary>
    Private Const DataKbnKanjouKamoku As String = "0"

    ''' <summary>
    ''' ﾃﾞｰﾀ区分 1:部門
    ''' </summary>
    Private Const DataKbnBumon As String = "1"

    ''' <summary>
    ''' ﾃﾞｰﾀ区分 2:補助科目
    ''' </summary>
    Private Const DataKbnHojoKamoku As String = "2"

    ''' <summary>
    ''' ﾃﾞｰﾀ区分 3:資金繰り表
    ''' </summary>
    Private Const DataKbnShikin As String = "3"

    ''' <summary>
    ''' 明細集計区分 0:明細のみ
    ''' </summary>
    Private Const MeisaiGokeiKbnMeisaiOnly As String = "0"

    ''' <summary>
    ''' 明細集計区分 1:集計のみ
    ''' </summary>
    Private Const MeisaiGokeiKbnGokeiOnly As String = "1"

    ''' <summary>
    ''' 明細集計区分 2:明細と集計
    ''' </summary>
    Private Const MeisaiGokeiKbnMeisaiGoukei As String = "2"

    ''' <summary>
    ''' 勘定科目区分 0：勘定科目
    ''' </summary>
    Private Const KamokuKbnKanjoKamoku As String = "0"

    ''' <summary>
    ''' 勘定科目区分 1：集計科目
    ''' </summary>
    Private Const KamokuKbnGokeiKamoku As String = "1"

    ''' <summary>
    ''' 01:残高
    ''' </summary>
    Private Const DataTypeZandaka As String = "01"

    ''' <summary>
    ''' 02:期首残高
    ''' </summary>
    Private Const DataTypeKishuZandaka As String = "02"

    ''' <summary>
    ''' 03:借方発生額
    ''' </summary>
    Private Const DataTypeKarikataHassei As String = "03"

    ''' <summary>
    ''' 04:借方累計
    ''' </summary>
    Private Const DataTypeKarikataRuikei As String = "04"

    ''' <summary>
    ''' 05:貸方発生額
    ''' </summary>
    Private Const DataTypeKashikataHassei As String = "05"

    ''' <summary>
    ''' 06:貸方累計
    ''' </summary>
    Private Const DataTypeKashiKataRuikei As String = "06"

    ''' <summary>
    ''' 07:発生額
    ''' </summary>
    Private Const DataTypeHassei As String = "07"

    ''' <summary>
    ''' 08:発生累計
    ''' </summary>
    Private Const DataTypeHasseiRuikei As String = "08"

    ''' <summary>
    ''' 09:月次予算
    ''' </summary>
    Private Const DataTypeTsukiYosan As String = "09"

    ''' <summary>
    ''' 10:年間予算
    ''' </summary>
    Private Const DataTypeNenkanYosan As String = "10"

    ''' <summary>
    ''' 11:累計予算
    ''' </summary>
    Private Const DataTypeRuikeiYosan As String = "11"

    ''' <summary>
    ''' 12:固定費
    ''' </summary>
    Private Const DataTypeKoteihi As String = "12"

    ''' <summary>
    ''' 13:配賦額発生
    ''' </summary>
    Private Const DataTypeHaifuGakuHassei As String = "13"

    ''' <summary>
    ''' 14:配賦額累計
    ''' </summary>
    Private Const DataTypeHaifuGakuRuikei As String = "14"

    ''' <summary>
    ''' 15:発生+配賦
    ''' </summary>
    Private Const DataTypeHasseiHaifu As String = "15"

    ''' <summary>
    ''' 16:発生累計+配賦累計
    ''' </summary>
    Private Const DataTypeHasseiRuikeiHaifu As String = "16"

    ''' <summary>
    ''' 対象月来月区分 01:今月（当月）
    ''' </summary>
    Private Const TsukisuKbnShiteiTsuki As String = "01"

    ''' <summary>
    ''' 設定区分 1：営業人数
    ''' </summary>
    Private Const SetteiKbnEigyoNinzu As String = "1"

    ''' <summary>
    ''' 設定区分 2：製造人数
    ''' </summary>
    Private Const SetteiKbnSeizoNinzu As String = "2"

    ''' <summary>
    ''' ,
    ''' </summary>
    Private Const CsvSeparateString As String = ","

    ''' <summary>
    ''' 明細のヘッダが作成できない場合のデフォルト文字列
    ''' </summary>
    Private Const MeisaiHeaderDefaultString As String = "0年 0月"

    ''' <summary>
    ''' 明細の数字部分が取得できない場合のデフォルト文字列
    ''' </summary>
    Private Const MeisaiDataDefaultString As String = "0"

    ''' <summary>
    ''' 期首残高
    ''' </summary>
    Private Const DataTypeKishuZandakaString As String = "期首残高"

    ''' <summary>
    ''' 年間予算
    ''' </summary>
    Private Const DataTypeNenkanYosanString As String = "年間予算"

    ''' <summary>
    ''' 1行目1列目
    ''' </summary>
    Private Const OutputString19_1 As String = "勘定科目名称"

    ''' <summary>
    ''' 1行目2列目
    ''' </summary>
    Private Const OutputString19_2 As String = "勘定科目コード"

    ''' <summary>
    ''' 1行目3列目
    ''' </summary>
    Private Const OutputString19_3 As String = "補助科目コード"

    ''' <summary>
    ''' 1行目4列目
    ''' </summary>
    Private Const OutputString19_4 As String = "借貸区分"

    ''' <summary>
    ''' 1行目5列目
    ''' </summary>
    Private Const OutputString19_5 As String = "集計正負区分"

    ''' <summary>
    ''' 1行目6列目
    ''' </summary>
    Private Const OutputString19_6 As String = "貸借/損益区分"

    ''' <summary>
    ''' 2行目1列目
    ''' </summary>
    Private Const OutputString20_1 As String = ""

    ''' <summary>
    ''' 2行目2列目
    ''' </summary>
    Private Const OutputString20_2 As String = ""

    ''' <summary>
    ''' 2行目3列目
    ''' </summary>
    Private Const OutputString20_3 As String = ""

    ''' <summary>
    ''' 2行目4列目
    ''' </summary>
    Private Const OutputString20_4 As String = ""

    ''' <summary>
    ''' 2行目5列目
    ''' </summary>
    Private Const OutputString20_5 As String = ""

    ''' <summary>
    ''' 2行目6列目
    ''' </summary>
    Private Const OutputString20_6 As String = ""

    ''' <summary>
    ''' 3行目1列目
    ''' </summary>
    Private Const OutputString21_1 As String = ""

    ''' <summary>
    ''' 3行目2列目
    ''' </summary>
    Private Const OutputString21_2 As String = ""

    ''' <summary>
    ''' 3行目3列目
    ''' </summary>
    Private Const OutputString21_3 As String = ""

    ''' <summary>
    ''' 3行目4列目
    ''' </summary>
    Private Const OutputString21_4 As String = ""

    ''' <summary>
    ''' 3行目5列目
    ''' </summary>
    Private Const OutputString21_5 As String = ""

    ''' <summary>
    ''' 3行目6列目
    ''' </summary>
    Private Const OutputString21_6 As String = ""

    ''' <summary>
    ''' 人数情報
    ''' </summary>
    Private Const OutputString22_1 As String = "人数情報"

    ''' <summary>
    ''' 科目コード
    ''' </summary>
    Private Const OutputString22_2 As String = "0"

    ''' <summary>
    ''' 補助科目コード
    ''' </summary>
    Private Const OutputString22_3 As String = ""

    ''' <summary>
    ''' 借貸区分
    ''' </summary>
    Private Const OutputString22_4 As String = "0"

    ''' <summary>
    ''' 集計正負区分
    ''' </summary>
    Private Const OutputString22_5 As String = "0"

    ''' <summary>
    ''' 貸借/損益区分
    ''' </summary>
    Private Const OutputString22_6 As String = ""

    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const KessanShiwakeFukumanai As String = "0"

    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const KessanShiwakeFukumu As String = "1"

    ''' <summary>
    ''' 対象月が13月の場合の月数
    ''' </summary>
    Private Const TsukiSu13 As Integer = 13

    ''' <summary>
    ''' 対象月が12月の場合の月数
    ''' </summary>
    Private Const TsukiSu12 As Integer = 12

    ''' <summary>
    ''' 対象月が14月の場合の月数
    ''' </summary>
    Private Const TsukiSu12And13 As Integer = 14

    '//==========================================================================================
    '// Privateフィールドのセクション
    '//------------------------------------------------------------------------------------------

    ''' <summary>
    ''' 拡張子
    ''' </summary>
    ''' <remarks></remarks>
    Private extString As String

    ''' <summary>
    ''' 資金繰り表の業種区分
    ''' </summary>
    ''' <remarks></remarks>
    Private shikinguriGyoshuKbn As String

    ''' <summary>
    ''' 会計データ抽出
    ''' データアクセスレイヤー
    ''' </summary>
    Private kaikeiDataChushutsuDac As ZaiSpKaikeiDataChushutsuDac

    ''' <summary>
    ''' 事務所情報
    ''' </summary>
    ''' <remarks></remarks>
    Private jimushoInfoData As CmmJimushoInfoData

    ''' <summary>
    ''' 基本情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private basicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow

    ''' <summary>
    ''' 集計科目データ
    ''' </summary>
    ''' <remarks></remarks>
    Private gokeikamokuData As ZaiGokeiKamokuData

    ''' <summary>
    ''' 勘定科目データ
    ''' </summary>
    ''' <remarks></remarks>
    Private kanjoKamokuData As ZaiKanjoKamokuData

    ''' <summary>
    ''' 勘定科目残高データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private kamokuZandakaHashtable As Hashtable

    ''' <summary>
    ''' 集計科目残高データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private gokeiKamokuZandakaHashtable As Hashtable

    ''' <summary>
    ''' 勘定科目予算データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private kanjoKamokuYosanHashtable As Hashtable

    ''' <summary>
    ''' 集計科目予算データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private gokeiKamokuYosanHashtable As Hashtable

    ''' <summary>
    ''' 固定費率データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private koteihiHiritsuHashtable As Hashtable

    ''' <summary>
    ''' 部門科目予算データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private bumonKamokuYosanHashtable As Hashtable

    ''' <summary>
    ''' 部門集計残高データハッシュ 配賦無
    ''' </summary>
    ''' <remarks></remarks>
    Private bumonGokeiZandakaShukeiHaifuNoneHashtable As Hashtable

    ''' <summary>
    ''' 部門集計残高データハッシュ 配賦有
    ''' </summary>
    ''' <remarks></remarks>
    Private bumonGokeiZandakaShukeiHaifuExistsHashtable As Hashtable

    ''' <summary>
    ''' 部門集計予算科目データハッシュ 集計
    ''' </summary>
    ''' <remarks></remarks>
    Private bumonGokeiKamokuYosanShukeiHashtable As Hashtable

    ''' <summary>
    ''' 補助科目残高データハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private hojoZandakaHashtable As Hashtable

    ''' <summary>
    ''' 資金繰りハッシュ
    ''' </summary>
    ''' <remarks></remarks>
    Private shikinGuriMeisaiHashtable As Hashtable

    ''' <summary>
    ''' 対象月リスト
    ''' </summary>
    ''' <remarks></remarks>
    Private tsukisuList As ArrayList

    ''' <summary>
    ''' ゼロ扱い明細ヘッダリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private zeroMeisaiHeaderList As ArrayList

    ''' <summary>
    ''' 年度区分リスト
    ''' </summary>
    ''' <remarks></remarks>
    Private nendoKbnList As ArrayList

    '//==========================================================================================
    '// Methodのセクション
    '//------------------------------------------------------------------------------------------

    ''' <summary>
    ''' 参照初期データ取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <returns>ZaiSpKaikeiDataChushutsuInitData</returns>
    ''' <remarks></remarks>
    Public Function GetInitializeData(ByVal userContext As UserContextData) As ZaiSpKaikeiDataChushutsuInitData
        ' Three separate reads build the screen's start-up data: the setting list, the setting
        ' detail items, and two fields of the client's basic info. No instance field is touched,
        ' so this method does not depend on InitData, and the caches used by GetResultData are
        ' left alone. Everything it needs is read fresh, and the result object is the only output.
        Dim initData As ZaiSpKaikeiDataChushutsuInitData
        Dim initShijiDac As ZaiSpKaikeiDataExportShijiDac
        Dim initShijiShosaiDac As ZaiKaikeiDataExportShijiShosaiDac
        Dim initShijiUserDac As ZaiKaikeiDataExportShijiUserDac
        Dim initShijiShosaiUserDac As ZaiKaikeiDataExportShijiShosaiUserDac
        Dim basicInfoDac As ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData

        ' 初期化データの設定
        initData = New ZaiSpKaikeiDataChushutsuInitData

        ' Client users get their own per-user export settings. Office users get the office-level
        ' list and the client-level detail items instead.
        If userContext.User.IsKomonsakiUser Then
            initShijiUserDac = New ZaiKaikeiDataExportShijiUserDac
            ' For a client user, both the setting list and its detail items are selected by office
            ' ID and the user's own ID. The client's internal ID plays no part in this branch,
            ' unlike the office branch below.
            initData.KaikeiDataExportShijiData = initShijiUserDac.SelectInfoUser(userContext.JimushoID, userContext.User.UserID, Nothing, Nothing, 0)
            initShijiUserDac = Nothing
            initShijiShosaiUserDac = New ZaiKaikeiDataExportShijiShosaiUserDac
            ' The detail items are read per user in the same way as the list above, so both halves
            ' of the result come from one user's saved settings.
            initData.KaikeiDataExportShijiShosaiData = initShijiShosaiUserDac.SelectInfoUser(userContext.JimushoID, userContext.User.UserID, Nothing, Nothing, 0)
            initShijiShosaiUserDac = Nothing
        Else
            ' 会計データ抽出する表示順に関するデータの取得
            initShijiDac = New ZaiSpKaikeiDataExportShijiDac
            ' Office users get the setting list by office ID alone, while the detail items below
            ' are also narrowed by the client's internal ID. The two halves of the result are
            ' therefore filtered differently in this branch.
            initData.KaikeiDataExportShijiData = initShijiDac.SelectHyodaiInput(userContext.JimushoID)
            initShijiDac = Nothing
            ' 会計データ抽出する表示項目に関するデータの取得
            initShijiShosaiDac = New ZaiKaikeiDataExportShijiShosaiDac
            initData.KaikeiDataExportShijiShosaiData = initShijiShosaiDac.SelectInfo(userContext.JimushoID, _
                                                                                     userContext.Komonsaki.NaibuID, _
                                                                                     Nothing, Nothing, 0)
            initShijiShosaiDac = Nothing
        End If

        ' 表示用最終更新月
        basicInfoDac = New ZaiBasicInfoDac
        ' Basic info is read directly here because basicInfoRow is only filled by InitData, and
        ' InitData runs only inside GetResultData, never in this method.
        basicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        basicInfoDac = Nothing

        ' Row 0 is assumed to exist, as in InitData.
        initData.SaishuShoriTsukiToki = basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
        initData.BumonKanriShiyoKbn = basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn

        ' Assigning to the function name sets the return value. End Function follows at once, so
        ' this behaves like a Return statement.
        GetInitializeData = initData
    End Function

    ''' <summary>
    ''' 会計データ抽出結果取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="outputType">出力形式 0:CSV形式 1:TEXT形式</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="selectList">出力対象データリスト</param>
    ''' <returns>ZaiSpKaikeiDataChushutsuResultData</returns>
    ''' <remarks></remarks>
    Public Function GetResultData(ByVal userContext As UserContextData, _
                                  ByVal outputType As Integer, _
                                  ByVal targetMonth As Integer, _
                                  ByVal selectList As ArrayList) As ZaiSpKaikeiDataChushutsuResultData
        ' Both result lists get one entry for each selected row in the same loop iteration, so
        ' entry i of OutputFileName always names the text at entry i of KaikeiDataExportStrList.
        ' With an empty selectList, InitData and DisposeData still run and the result comes back
        ' with nothing added to either list.
        Dim returnData As ZaiSpKaikeiDataChushutsuResultData
        Dim kaikeiDataExportShijiRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
        Dim counter As Integer

        ' 戻り値の生成
        returnData = New ZaiSpKaikeiDataChushutsuResultData
        ' 初期データの生成
        Me.InitData(userContext, outputType)

        ' 出力データリストの設定分、ループを行う
        ' (printNo.10)
        For counter = 0 To selectList.Count - 1
            ' The per-column lists are reset for each file, because each file has its own set of
            ' detail items. The data caches are deliberately kept and shared across files.
            Me.InitDataShiji()
            ' Each entry must be an export-setting row, and CType throws InvalidCastException for
            ' anything else. The file name is the row's OutputFileName with the extension chosen
            ' in InitData appended. Example: a name "Sales" with outputType 0 becomes "Sales.CSV",
            ' and with outputType 1 it becomes "Sales.TXT".
            kaikeiDataExportShijiRow = CType(selectList(counter), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow)

            ' 出力ファイル名取得
            returnData.OutputFileName.Add(CType(kaikeiDataExportShijiRow.OutputFileName, String) + extString)
            ' ファイル出力文字列の設定
            ' (printNo.11)
            returnData.KaikeiDataExportStrList.Add(Me.GetFileString(userContext, targetMonth, kaikeiDataExportShijiRow))
        Next

        ' データの破棄
        Me.DisposeData()

        ' DisposeData has cleared every cache and column list by now, but kaikeiDataChushutsuDac,
        ' extString and shikinguriGyoshuKbn stay set. InitData overwrites the last two at the
        ' start of the next call and reuses the DAC as it is.
        Return returnData
    End Function

    ''' <summary>
    ''' ファイル出力文字列の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetFileString(ByVal userContext As UserContextData, _
                                   ByVal targetMonth As Integer, _
                                   ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow) As String
        ' Every section writer gets the same StringBuilder and returns it, so the sections are
        ' appended in exactly the order of the calls below. If the detail writers ran before
        ' SetHeaderInfoString, the column lists would still be empty, and the first read of
        ' zeroMeisaiHeaderList or tsukisuList by column index would throw.
        Dim returnSb As StringBuilder
        ' The detail items are read by the setting row's SerialNumber. Their order fixes the
        ' column order of every row in this file: the header, the headcount row and every amount
        ' row use the same index for the same item.
        Dim shosaiData As ZaiKaikeiDataExportShijiShosaiData

        ' 戻り値の生成
        returnSb = New StringBuilder

        ' 出力表示項目データを取得する
        shosaiData = kaikeiDataChushutsuDac.GetShosaiData(userContext, targetRow.SerialNumber)

        ' 顧問先情報部の設定
        returnSb = Me.SetKomonInfoString(returnSb, userContext, targetMonth, targetRow, shosaiData)

        ' ヘッダ情報部の設定
        returnSb = Me.SetHeaderInfoString(returnSb, userContext, targetMonth, targetRow, shosaiData)

        ' 1列ごと改行
        returnSb.Append(vbCrLf)

        ' 明細部の設定
        returnSb = Me.SetMisaiInfoBumonString(returnSb, userContext, targetRow, shosaiData)
        ' The headcount row has to come first. Both writers depend on the per-column lists that
        ' SetHeaderInfoString filled above.
        returnSb = Me.SetMisaiInfoOtherString(returnSb, userContext, targetRow, shosaiData)

        ' 出力文字列を返却する
        Return returnSb.ToString()
    End Function

    ''' <summary>
    ''' データ生成
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="outputType">出力形式 0:CSV形式 1:TEXT形式</param>
    ''' <remarks></remarks>
    Private Sub InitData(ByVal userContext As UserContextData, ByVal outputType As Integer)
        ' 会計データ抽出Dac生成
        If kaikeiDataChushutsuDac Is Nothing Then
            ' The DAC is created on the first call and then kept for the life of the instance.
            ' DisposeData does not clear it, so later calls on the same instance reuse it.
            kaikeiDataChushutsuDac = New ZaiSpKaikeiDataChushutsuDac
        End If

        ' 出力形式の設定
        If outputType = IsCsv Then
            ' Only 0 selects CSV. Any other value, not just 1, gives ".TXT". The extension is the
            ' only effect of outputType: the text itself is built with commas and double quotes in
            ' both cases.
            extString = CsvExtString
        Else
            extString = TextExtString
        End If

        ' 事務所情報の取得
        Dim jimushoInfoDac As New CmmJimushoInfoDac
        ' The office info is kept in a field because GetJimushoName reads it later, each time a
        ' file's client block is written. It is read once per GetResultData call, not once per
        ' file.
        jimushoInfoData = jimushoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        jimushoInfoDac = Nothing
        ' This runs before GetJimushoName reads the name, so the file shows the name as this call
        ' leaves it.
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)

        Dim basicInfoDac As ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData
        ' 基本情報データ取得
        basicInfoDac = New ZaiBasicInfoDac
        ' basicInfoRow supplies ShiwakeInputKaishiTsuki to every month lookup in this class, and
        ' GyoshuKbn to the industry choice below. It is set once here and shared by every file in
        ' the call.
        basicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' This assumes at least one basic info row for the client. Every month calculation reads
        ' ShiwakeInputKaishiTsuki from this row.
        basicInfoRow = basicInfoData.M_ZaiBasicInfo(0)
        basicInfoDac = Nothing

        ' 業種区分が医療以外の場合は、一般固定値を設定
        If basicInfoRow.GyoshuKbn.Equals(GyoshuKbnMedical) Then
            ' Only the medical value is carried over. Every other GyoshuKbn, including values
            ' other than "0", is sent to the cash-flow query as the general value "0". The choice
            ' is fixed for the whole call, which is why the cash-flow cache key leaves it out.
            shikinguriGyoshuKbn = GyoshuKbnMedical
        Else
            shikinguriGyoshuKbn = GyoshuKbnNormal
        End If
    End Sub

    ''' <summary>
    ''' 出力表示データ毎のデータ生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitDataShiji()
        ' The three column lists are created once and cleared for each file. Clearing keeps their
        ' indexes aligned with the new file's item list.
        If tsukisuList Is Nothing Then
            ' The list is created on first use. After DisposeData sets it to Nothing, the next
            ' GetResultData call creates a new list here.
            tsukisuList = New ArrayList
        Else
            tsukisuList.Clear()
        End If

        ' This list holds one Boolean per column. Entries are added by the second pass over the
        ' items in SetHeaderInfoString.
        If zeroMeisaiHeaderList Is Nothing Then
            zeroMeisaiHeaderList = New ArrayList
        Else
            zeroMeisaiHeaderList.Clear()
        End If

        ' This list holds one Integer per column. Entries are added in the first header pass,
        ' right after the matching tsukisuList entry.
        If nendoKbnList Is Nothing Then
            nendoKbnList = New ArrayList
        Else
            nendoKbnList.Clear()
        End If
    End Sub

    ''' <summary>
    ''' データ破棄
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisposeData()
        ' データの破棄
        jimushoInfoData = Nothing
        ' After this line the month helpers would throw on Me.basicInfoRow, so DisposeData has to
        ' stay the last step of GetResultData.
        basicInfoRow = Nothing
        gokeikamokuData = Nothing
        kanjoKamokuData = Nothing
        ' Setting each cache to Nothing makes the lazy getters build new tables on their next use,
        ' so nothing cached during one GetResultData call is seen by the next one.
        kamokuZandakaHashtable = Nothing
        gokeiKamokuZandakaHashtable = Nothing
        kanjoKamokuYosanHashtable = Nothing
        gokeiKamokuYosanHashtable = Nothing
        koteihiHiritsuHashtable = Nothing
        bumonKamokuYosanHashtable = Nothing
        bumonGokeiZandakaShukeiHaifuNoneHashtable = Nothing
        bumonGokeiZandakaShukeiHaifuExistsHashtable = Nothing
        bumonGokeiKamokuYosanShukeiHashtable = Nothing
        hojoZandakaHashtable = Nothing
        shikinGuriMeisaiHashtable = Nothing
        ' The column lists are released too. InitDataShiji creates them again for the first file
        ' of the next call.
        tsukisuList = Nothing
        zeroMeisaiHeaderList = Nothing
        nendoKbnList = Nothing
    End Sub

    ''' <summary>
    ''' 顧問先情報部出力文字列の設定
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetKomonInfoString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                        ByVal targetMonth As Integer, ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                        ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' 顧問先名の設定
        sb.Append(Me.GetOutputString(userContext.Komonsaki.Name))
        ' The client block writes one quoted field per line: client name, office name, target
        ' month, fiscal year start, fiscal year end, month count, and then twelve month labels. No
        ' commas are written here, so each line is a single field.
        sb.Append(vbCrLf)
        ' 事務所名の設定
        sb.Append(Me.GetOutputString(Me.GetJimushoName()))
        ' The name comes from the first office row loaded in InitData.
        sb.Append(vbCrLf)
        ' 抽出対象月の設定
        sb.Append(Me.GetOutputString(Me.GetChushutsuMonth(userContext, targetMonth)))
        ' The target month is always resolved in the current year division, whatever years the
        ' file's detail items read their amounts from.
        sb.Append(vbCrLf)
        ' 事業年度開始日の設定
        sb.Append(Me.GetOutputString(Me.GetJigyoYear(userContext.Komonsaki.FromJigyoNendo)))
        ' The start and end dates come from the client context, not from basic info. They are
        ' written with era, year, month and day.
        sb.Append(vbCrLf)
        ' 事業年度終了日の設定
        sb.Append(Me.GetOutputString(Me.GetJigyoYear(userContext.Komonsaki.ToJigyoNendo)))
        sb.Append(vbCrLf)
        ' 月数の設定
        sb.Append(Me.GetOutputString(Me.GetTsukisu(userContext, targetMonth)))
        ' For target month 13, this line holds the fixed closing label instead of a month count.
        sb.Append(vbCrLf)
        ' SetRengetsuString always appends twelve lines, so the client block is eighteen lines
        ' long in every file. A reader that skips the block can rely on that fixed length.
        sb = SetRengetsuString(sb, userContext)
        Return sb
    End Function

    ''' <summary>
    ''' ヘッダ情報部出力文字列の設定
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetHeaderInfoString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                         ByVal targetMonth As Integer, ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                         ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Writes two header rows, or three for department data. Row one holds six fixed titles and
        ' one item name per column. Row two holds six empty fields and one date label per column.
        ' Row three holds six empty fields and one department name per column. While doing this it
        ' fills the three column lists that the amount writers depend on.
        Dim warekiDate As String
        Dim isZeroMeisaiHeader As Boolean

        ' 1行目1列目の設定
        ' 勘定科目名称
        sb.Append(GetOutputString(OutputString19_1))
        ' Each field after the first is preceded by a comma, so no row ends with a trailing
        ' separator. The titles are constants passed through GetOutputString, so they are quoted
        ' just like data fields.
        sb.Append(CsvSeparateString)

        ' 1行目2列目の設定
        ' 勘定科目コード
        sb.Append(GetOutputString(OutputString19_2))
        sb.Append(CsvSeparateString)

        ' 1行目3列目の設定
        ' 補助科目コード
        sb.Append(GetOutputString(OutputString19_3))
        sb.Append(CsvSeparateString)

        ' 1行目4列目の設定
        ' 借貸区分
        sb.Append(GetOutputString(OutputString19_4))
        sb.Append(CsvSeparateString)

        ' 1行目5列目の設定
        ' 集計正負区分
        sb.Append(GetOutputString(OutputString19_5))
        sb.Append(CsvSeparateString)

        ' 1行目6列目の設定
        ' 貸借/損益区分
        sb.Append(GetOutputString(OutputString19_6))

        ' This loop does more than write the item names. For every detail item it also adds one
        ' entry to tsukisuList and one to nendoKbnList, in the same order as
        ' M_ZaiKaikeiDataExportShijiShosai. Every amount writer later reads these lists by column
        ' index, where index 0 is the seventh CSV column. So this method must run before any
        ' detail row is built, and it must visit every item exactly once. Skipping or reordering
        ' an item would shift the month and year for every later column.
        For Each shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In shosaiData.M_ZaiKaikeiDataExportShijiShosai
            ' 1行目7列目以降の設定
            ' 項目
            sb.Append(CsvSeparateString)
            ' KomokuName is the column title as stored in the detail item, and it is quoted like
            ' every other text field.
            sb.Append(GetOutputString(shosaiRow.KomokuName))
            ' 月数リストの生成
            tsukisuList.Add(Me.GetNTsukisu(userContext, targetMonth, targetRow, shosaiRow))
            ' 年度リストの生成
            nendoKbnList.Add(Me.GetNendoKbn(userContext, targetMonth, targetRow, shosaiRow))
        Next

        ' 列改行
        sb.Append(vbCrLf)

        ' 2行目1列目の設定
        sb.Append(GetOutputString(OutputString20_1))
        ' Row two starts with six empty quoted fields, so each date label sits directly under its
        ' item name from row one.
        sb.Append(CsvSeparateString)
        ' 2行目2列目の設定
        sb.Append(GetOutputString(OutputString20_2))
        sb.Append(CsvSeparateString)
        ' 2行目3列目の設定
        sb.Append(GetOutputString(OutputString20_3))
        sb.Append(CsvSeparateString)
        ' 2行目4列目の設定
        sb.Append(GetOutputString(OutputString20_4))
        sb.Append(CsvSeparateString)
        ' 2行目5列目の設定
        sb.Append(GetOutputString(OutputString20_5))
        sb.Append(CsvSeparateString)
        ' 2行目6列目の設定
        sb.Append(GetOutputString(OutputString20_6))

        ' This second pass fills zeroMeisaiHeaderList in the same item order, one Boolean per
        ' column. An entry is True only when GetWarekiNengetsu returned an empty string. For such
        ' a column every detail writer prints a literal 0 without querying any data. Items of type
        ' 02 and type 10 get a fixed label and are never marked as zero columns, even when their
        ' month cannot be resolved.
        For Each shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In shosaiData.M_ZaiKaikeiDataExportShijiShosai
            ' 2行目7列目以降の設定
            sb.Append(CsvSeparateString)
            ' 対象月がない場合は、デフォルト文字列を設定
            isZeroMeisaiHeader = False
            ' Opening balance and annual budget columns do not depend on a month, so they get
            ' fixed labels and are never treated as zero columns.
            If shosaiRow.DataType.Equals(DataTypeKishuZandaka) Then
                ' 期首残高の場合
                warekiDate = DataTypeKishuZandakaString
            ElseIf shosaiRow.DataType.Equals(DataTypeNenkanYosan) Then
                ' 年間予算の場合
                warekiDate = DataTypeNenkanYosanString
            Else
                ' 上記以外の場合
                warekiDate = Me.GetWarekiNengetsu(userContext, targetMonth, targetRow, shosaiRow)
                ' 日付が取得できない場合は、デフォルト値を設定
                If warekiDate.Equals(String.Empty) Then
                    ' Example: if a column's month row has YukoKbn False, GetWarekiNengetsu
                    ' returns an empty string, the column gets "0年 0月" here, and every amount row
                    ' later prints 0 in that column.
                    warekiDate = MeisaiHeaderDefaultString
                    ' デフォルト値の場合はゼロ扱い
                    isZeroMeisaiHeader = True
                End If
            End If
            ' One flag is added per item on every branch, so zeroMeisaiHeaderList keeps the same
            ' length as tsukisuList and nendoKbnList.
            zeroMeisaiHeaderList.Add(isZeroMeisaiHeader)
            ' The label is quoted before it is appended, including the fixed labels for types 02
            ' and 10.
            sb.Append(Me.GetOutputString(warekiDate))
        Next

        ' 列改行
        sb.Append(vbCrLf)

        ' ３行目の設定
        ' 部門選択により、３行目は違います
        If targetRow.DataKbn.Equals(DataKbnBumon) Then
            ' ３行目１列目の設定
            sb.Append(GetOutputString(OutputString21_1))
            ' Row three is written only for department data. For other divisions, the blank line
            ' and then the headcount row follow row two directly.
            sb.Append(CsvSeparateString)
            ' ３行目２列目の設定
            sb.Append(GetOutputString(OutputString21_2))
            sb.Append(CsvSeparateString)
            ' ３行目３列目の設定
            sb.Append(GetOutputString(OutputString21_3))
            sb.Append(CsvSeparateString)
            ' ３行目４列目の設定
            sb.Append(GetOutputString(OutputString21_4))
            sb.Append(CsvSeparateString)
            ' ３行目５列目の設定
            sb.Append(GetOutputString(OutputString21_5))
            sb.Append(CsvSeparateString)
            ' ３行目６列目の設定
            sb.Append(GetOutputString(OutputString21_6))

            ' Each item carries its own department code, so one department file can put different
            ' departments side by side, one per column.
            For Each shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In shosaiData.M_ZaiKaikeiDataExportShijiShosai
                ' 3行目7列目～の設定
                ' 部門名
                sb.Append(CsvSeparateString)
                ' Each column's department name is looked up by its code. An unknown code gives an
                ' empty name.
                sb.Append(Me.GetOutputString(Me.GetBumonName(userContext, shosaiRow.BumonCode)))
            Next
            ' 行改行
            sb.Append(vbCrLf)
        End If

        ' GetFileString appends one more line break after this returns. That leaves one empty line
        ' between the last header row and the headcount row.
        Return sb
    End Function

    ''' <summary>
    ''' 明細:部門情報部出力文字列の設定
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetMisaiInfoBumonString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                             ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                             ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' 1行目1列目の設定
        ' 人数情報
        sb.Append(GetOutputString(OutputString22_1))
        ' The headcount row has a fixed label and fixed values in its first six fields. The
        ' account code and debit/credit fields are unquoted, like the matching fields of the
        ' amount rows below.
        sb.Append(CsvSeparateString)
        ' 1行目2列目の設定
        ' 科目コード
        sb.Append(OutputString22_2)
        sb.Append(CsvSeparateString)
        ' 1行目3列目の設定
        ' 補助科目コード
        sb.Append(GetOutputString(OutputString22_3))
        sb.Append(CsvSeparateString)
        ' 1行目4列目の設定
        ' 借貸区分
        sb.Append(OutputString22_4)
        sb.Append(CsvSeparateString)
        ' １行目5列目の設定
        ' 集計正負区分
        sb.Append(GetOutputString(OutputString22_5))
        sb.Append(CsvSeparateString)
        ' 1行目6列目の設定
        ' 貸借/損益区分
        sb.Append(GetOutputString(OutputString22_6))

        ' Headcounts are written for every item column. Unlike the amount rows, this loop does not
        ' check zeroMeisaiHeaderList.
        For counter As Integer = 0 To shosaiData.M_ZaiKaikeiDataExportShijiShosai.Count - 1
            ' counter is also the index into tsukisuList and nendoKbnList. Both lists were filled
            ' in the same item order, so each column reads its own month and year.
            sb.Append(CsvSeparateString)
            ' Decimal.ToString uses the current culture and keeps the value's scale, so a stored
            ' 3.50 prints as 3.50 and a whole 4 prints as 4.
            Dim Ninzu As Decimal = GetNinzu(userContext, targetRow, shosaiData, counter)
            sb.Append(Ninzu.ToString())
        Next

        ' 列改行
        sb.Append(vbCrLf)

        Return sb
    End Function

    ''' <summary>
    ''' 明細:部門情報以外出力文字列の設定
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetMisaiInfoOtherString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                             ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                             ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' The data division chooses the row source. Accounts and departments honour the
        ' detail/summary setting. Sub-accounts and cash flow always write detail rows only.
        If targetRow.DataKbn.Equals(DataKbnKanjouKamoku) Then
            ' With MeisaiGokeiKbn "2", both blocks are written, detail rows first and summary rows
            ' after them. Any value other than "0", "1" or "2" writes neither block, so the file
            ' ends after the headcount row.
            If targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiOnly) _
            OrElse targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiGoukei) Then
                ' Account detail rows follow the order of the current-year account balance data.
                sb = SetMeisaiSetteiKamokuZandakaString(sb, userContext, targetRow, shosaiData)
            End If
            ' 集計のみ出力,または明細と集計双方出力する場合、実際に集計データ出力処理を行う
            If targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnGokeiOnly) _
            OrElse targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiGoukei) Then
                ' Summary rows are appended after any detail rows, in the same file.
                sb = SetGokeiSetteiKamokuZandakaString(sb, userContext, targetRow, shosaiData)
            End If
        ElseIf targetRow.DataKbn.Equals(DataKbnBumon) Then
            If targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiOnly) _
            OrElse targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiGoukei) Then
                ' Department detail rows list the accounts found in the first department that
                ' returned data. Each column then supplies amounts from its own department.
                sb = SetMeisaiSetteiBumonZandakaString(sb, userContext, targetRow, shosaiData)
            End If
            ' 集計のみ出力,または明細と集計双方出力する場合、実際に集計データ出力処理を行う
            If targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnGokeiOnly) _
            OrElse targetRow.MeisaiGokeiKbn.Equals(MeisaiGokeiKbnMeisaiGoukei) Then
                ' Department summary rows list summary accounts, chosen in the same way from the
                ' first department with data.
                sb = SetGokeiSetteiBumonBetsuString(sb, userContext, targetRow, shosaiData)
            End If
        ElseIf targetRow.DataKbn.Equals(DataKbnHojoKamoku) Then
            ' Sub-account rows are filtered by the setting's code ranges, and some of them also by
            ' a non-zero check. No summary block exists for this division.
            sb = SetMeisaiSetteiHojoZandakaString(sb, userContext, targetRow, shosaiData)
        ElseIf targetRow.DataKbn.Equals(DataKbnShikin) Then
            ' Cash-flow rows use the industry division fixed in InitData. No summary block exists
            ' for this division either.
            sb = SetMeisaiSetteiShikinString(sb, userContext, targetRow, shosaiData)
        End If
        ' Unknown data divisions add nothing after the headcount row.
        Return sb
    End Function

    ''' <summary>
    ''' 出力用文字列の取得
    ''' </summary>
    ''' <param name="str">string </param>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetOutputString(ByVal str As String) As String
        ' This applies CSV quoting. Embedded double quotes are doubled, and the whole value is
        ' wrapped in quotes. Example: He said "hi" becomes "He said ""hi""". A Nothing argument
        ' throws, because Replace is called on it. Account codes, debit/credit divisions and
        ' amounts are appended without this call and so stay unquoted.
        str = str.Replace(DoubleQuotationString, DoubleQuotationString + DoubleQuotationString)
        ' The outer quotes also keep a comma or a line break inside the value within one field, so
        ' a reader splitting on commas outside quotes keeps the field whole.
        Return DoubleQuotationString + str + DoubleQuotationString
    End Function

    ''' <summary>
    ''' 事務所名の取得
    ''' </summary>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetJimushoName() As String
        ' When the office has no row, the office name line is written as an empty quoted field.
        If jimushoInfoData.M_CmmJimushoInfo.Count > 0 Then
            ' Only the first office row is used, even if more than one is loaded.
            Return jimushoInfoData.M_CmmJimushoInfo(0).JimushoName
        End If
        Return String.Empty
    End Function

    ''' <summary>
    ''' 抽出対象月の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetChushutsuMonth(ByVal userContext As UserContextData, ByVal targetMonth As Integer) As String
        ' The target month is turned into a date in the current year and formatted as an era date
        ' for the third line of the client block.
        Dim targetDate As Date
        Dim era As JapaneseEra
        Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim dateUtil As DateUtil

        Dim tempShiwakeInputKaishiTsuki As Integer

        ' 期首月DBレス取得
        ' (printNo.9)起算月を取得してその月が期首月となる
        tempShiwakeInputKaishiTsuki = Me.basicInfoRow.ShiwakeInputKaishiTsuki

        ' 対象月より該当日時を取得する
        zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        ' The target month is resolved in the current year (KiKbnToki) from the starting month
        ' stored in the basic info.
        targetDate = zaiFwTsukisuCalcLogic.GetTsukiToDateDBLess(userContext, KiKbnToki, targetMonth, tempShiwakeInputKaishiTsuki)
        zaiFwTsukisuCalcLogic = Nothing

        'JapaneseEraを返却
        dateUtil = New DateUtil
        ' Only the era name, year and month are printed. The day of targetDate is not used.
        era = dateUtil.ToJapaneseEra(targetDate)

        ' The month is right-aligned to width 2. Example: year 5, month 4 gives the era name, a
        ' space, then "5年 4月分", with two leading spaces before the era.
        Return String.Format("  {0} {1}年{2,2}月分", era.Era, era.Year.ToString(), era.Month.ToString())
    End Function

    ''' <summary>
    ''' 事業年度の取得
    ''' </summary>
    ''' <param name="targetDate">DateTime</param>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetJigyoYear(ByVal targetDate As Date) As String
        Dim era As JapaneseEra
        Dim dateUtil As DateUtil

        ' JapaneseEraを返却
        dateUtil = New DateUtil
        ' Example: year 3, month 11, day 5 of an era gives the era name, a space, and then "3年11月
        ' 5日".
        era = dateUtil.ToJapaneseEra(targetDate)
        ' Month and day are each right-aligned to width 2, so single digits get a leading space.
        Return String.Format("{0} {1}年{2,2}月{3,2}日", era.Era, era.Year.ToString(), era.Month.ToString(), era.Day.ToString())
    End Function

    ''' <summary>
    ''' 和暦に変換
    ''' </summary>
    ''' <param name="targetDate">変換対象</param>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetConvertWarekiDate(ByVal targetDate As Date) As String
        Dim era As JapaneseEra
        Dim dateUtil As DateUtil

        ' JapaneseEraに変換
        dateUtil = New DateUtil
        ' No era name is written here, unlike GetJigyoYear, so column labels carry only the year
        ' and the month. Example: year 5, month 12 gives "5年 12月".
        era = dateUtil.ToJapaneseEra(targetDate)
        ' 和暦返還
        Return String.Format("{0}年 {1,2}月", era.Year.ToString(), era.Month.ToString())
    End Function

    ''' <summary>
    ''' 月数の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <returns>string </returns>
    ''' <remarks></remarks>
    Private Function GetTsukisu(ByVal userContext As UserContextData, ByVal targetMonth As Integer) As String
        ' This produces the sixth line of the client block.
        Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim targentTsukisu As Integer
        Dim returnString As String
        Dim tempShiwakeInputKaishiTsuki As Integer

        ' 対象月が決算処理の場合は決算と設定
        If targetMonth = TsukiSu13 Then
            ' Month 13 is treated separately. No month count is computed for it, and a fixed label
            ' is written instead.
            returnString = "＊＊ 決算 ＊＊"
        Else
            zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
            ' 期首月DBレス取得
            ' (printNo.9)起算月を取得してその月が期首月となる
            tempShiwakeInputKaishiTsuki = Me.basicInfoRow.ShiwakeInputKaishiTsuki
            ' 対象月を月数に変換
            targentTsukisu = zaiFwTsukisuCalcLogic.ConvertTsukiToTsukisuDBLess(userContext, KiKbnToki, targetMonth, tempShiwakeInputKaishiTsuki)
            zaiFwTsukisuCalcLogic = Nothing
            ' 今期 xx ヶ月目を返却
            returnString = String.Format("  今期 {0,2}ヶ月目", targentTsukisu.ToString())
        End If
        ' Example: when ConvertTsukiToTsukisuDBLess returns 5, the line reads "  今期  5ヶ月目", with
        ' the count right-aligned to width 2.
        Return returnString
    End Function

    ''' <summary>
    ''' 連月1ヶ月目～連月12ヶ月目の年月データを設定します。
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetRengetsuString(ByVal sb As StringBuilder, ByVal userContext As UserContextData) As StringBuilder
        ' Writes twelve quoted label lines for month counts 1 to 12 of the current year. They do
        ' not depend on the target month or on the file's items, so every file of the call gets
        ' the same twelve lines.
        Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim cZaiTsukisuData As CZaiTsukisuData = Nothing
        Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
        Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
        Dim tempShiwakeInputKaishiTsuki As Integer
        Dim dateUtil As DateUtil
        Dim tempJapaneseEra As JapaneseEra
        Dim tempString As String

        zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        dateUtil = New DateUtil

        ' 起算月を取得してその月が期首月となる
        tempShiwakeInputKaishiTsuki = Me.basicInfoRow.ShiwakeInputKaishiTsuki
        ' 月DBレス取得
        cZaiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, _
                                                                  KiKbnToki, _
                                                                  tempShiwakeInputKaishiTsuki)
        zaiFwTsukisuCalcLogic = Nothing

        ' データテーブルから12月分取得
        For cntTsukisu As Integer = 1 To TsukiSu12
            ' データテーブルから取得
            tsukisuRows = CType(cZaiTsukisuData.C_ZaiTsukisu.Select("KiKbn = 1 AND Tsukisu = " & cntTsukisu.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' This assumes the month table has a row for every month from 1 to 12. A missing month
            ' would fail on this index.
            tsukisuRow = tsukisuRows(0)
            ' 有効な月数の場合、連月形式に変換しセット:0年 00月
            If tsukisuRow.YukoKbn Then
                ' KikanTo is the period end date of that month's row, so the label shows the year
                ' and month in which the period ends.
                tempJapaneseEra = dateUtil.ToJapaneseEra(tsukisuRow.KikanTo)
                ' This uses the same "year 年 month 月" format as the detail headers, with the month
                ' padded to width 2.
                tempString = String.Format("{0}年 {1,2}月", tempJapaneseEra.Year.ToString(), tempJapaneseEra.Month.ToString())
            Else
                ' 無効な月数の場合デフォルト値
                tempString = MeisaiHeaderDefaultString
            End If
            ' A month flagged invalid still produces a line, so the block always has exactly
            ' twelve lines.
            sb.Append(Me.GetOutputString(tempString))
            sb.Append(vbCrLf)
        Next
        dateUtil = Nothing
        Return sb
    End Function

    ''' <summary>
    ''' 年度区分の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="targetShosaiRow">出力表示項目行</param>
    ''' <returns>int 年度区分</returns>
    ''' <remarks></remarks>
    Private Function GetNendoKbn(ByVal userContext As UserContextData, ByVal targetMonth As Integer, ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, ByVal targetShosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow) As Integer
        ' Works out the year division that one column reads its amounts from. SetHeaderInfoString
        ' stores the result in nendoKbnList, in the same order as the items.
        Dim returnNendoKbn As Integer
        Dim tempShiwakeInputKaishiTsuki As Integer

        ' This mirrors the shift in GetNTsukisu. When the shifted month falls before month 1, the
        ' column reads year division NendoKbn + 1. That is the same table GetWarekiNengetsu
        ' reloads for its header date, so the amounts and the header describe the same year.
        If targetShosaiRow.TsukisuKbn.Equals(TsukisuKbnShiteiTsuki) Then
            Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
            Dim cZaiTsukisuData As CZaiTsukisuData = Nothing
            Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
            Dim targetHyojiMonthRow As CZaiTsukisuData.C_ZaiTsukisuRow

            zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic

            tempShiwakeInputKaishiTsuki = basicInfoRow.ShiwakeInputKaishiTsuki
            ' The month table is loaded for the item's own NendoKbn, so the target month is looked
            ' up inside that year and not in the current one.
            cZaiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, _
                                                            CInt(targetShosaiRow.NendoKbn), _
                                                            tempShiwakeInputKaishiTsuki)
            zaiFwTsukisuCalcLogic = Nothing

            ' 前月区分、月数区分、対象月の関係を調べる
            tsukisuRows = CType(cZaiTsukisuData.C_ZaiTsukisu.Select("Tsuki = " & targetMonth.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())

            ' 対象月の月数がとれない場合は後で親クラスでエラーがでるのでとりあえずは処理しない
            If tsukisuRows.Length > 0 Then
                ' The first row with that calendar month is used.
                targetHyojiMonthRow = tsukisuRows(0)
                Dim tempNumTsukisu As Integer                ' 月数
                ' An empty ZengetsuKbn leaves the month as found, the same as "1".
                If targetShosaiRow.ZengetsuKbn.Equals(String.Empty) Then
                    tempNumTsukisu = targetHyojiMonthRow.Tsukisu
                Else
                    ' Example: Tsukisu 5 with ZengetsuKbn "2" gives 4.
                    tempNumTsukisu = targetHyojiMonthRow.Tsukisu - (CInt(targetShosaiRow.ZengetsuKbn) - 1)
                End If

                ' 前月区分を減算した結果、月数が1月未満となる場合は
                ' 年度区分に"1"を加算したものを表示年度とする
                If tempNumTsukisu < 1 Then
                    ' Example: NendoKbn 0, Tsukisu 2, ZengetsuKbn "4" gives 2 - 3 = -1, so this
                    ' column reads year division 1.
                    returnNendoKbn = CInt(targetShosaiRow.NendoKbn) + 1
                Else
                    ' When the shift does not go below month 1, the item's own year division is
                    ' kept.
                    returnNendoKbn = CInt(targetShosaiRow.NendoKbn)
                End If
            Else
                ' 対象月の月数がとれない場合
                returnNendoKbn = CInt(targetShosaiRow.NendoKbn)
            End If
        Else
            ' 月数区分で期区分を05:直前決算期にしている場合は年度は基本的には前年である
            ' ただし、当年が一年目の場合は前年は存在しない
            returnNendoKbn = CInt(targetShosaiRow.NendoKbn)
        End If
        ' Items of other period kinds keep their own year division. Only current-month items can
        ' move to the next division, and only when the shift crosses the start of the year.
        Return returnNendoKbn
    End Function

    ''' <summary>
    ''' "N"月の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="targetShosaiRow">出力表示項目行</param>
    ''' <returns>int 月数</returns>
    ''' <remarks></remarks>
    Private Function GetNTsukisu(ByVal userContext As UserContextData, ByVal targetMonth As Integer, ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, ByVal targetShosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow) As Integer
        ' This stays 0 when the target month is not in the table. With 0, the amount loops "1 To
        ' 0" add nothing and no Select Case branch matches, so the column prints 0 instead of
        ' failing.
        Dim tempNumTsukisu As Integer = 0 ' 月数
        Dim tempShiwakeInputKaishiTsuki As Integer

        ' 抽出期間が「当月」で場合に、対象月数を求める
        If targetShosaiRow.TsukisuKbn.Equals(TsukisuKbnShiteiTsuki) Then
            Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic
            Dim cZaiTsukisuData As CZaiTsukisuData = Nothing
            Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
            Dim targetHyojiMonthRow As CZaiTsukisuData.C_ZaiTsukisuRow

            zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic

            tempShiwakeInputKaishiTsuki = basicInfoRow.ShiwakeInputKaishiTsuki
            ' This is the same table as in GetNendoKbn, loaded for the item's year division.
            cZaiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, CInt(targetShosaiRow.NendoKbn), tempShiwakeInputKaishiTsuki)
            zaiFwTsukisuCalcLogic = Nothing
            ' Unlike the lookup in GetNendoKbn, this filter also requires KiKbn to equal the
            ' item's NendoKbn, so only rows of that year can match.
            tsukisuRows = CType(cZaiTsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} And Tsuki = {1}", targetShosaiRow.NendoKbn, targetMonth.ToString())), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' 対象月の月数がとれない場合は後で親クラスでエラーがでるのでとりあえずは処理しない
            If tsukisuRows.Length > 0 Then
                targetHyojiMonthRow = tsukisuRows(0)

                ' 前月区分を考慮する
                If targetShosaiRow.ZengetsuKbn.Equals(String.Empty) Then
                    tempNumTsukisu = targetHyojiMonthRow.Tsukisu
                Else
                    ' ZengetsuKbn "1" leaves the month unchanged, and an empty ZengetsuKbn is
                    ' treated the same way. Example: Tsukisu 3 with ZengetsuKbn "5" gives 3 - (5 -
                    ' 1) = -1.
                    tempNumTsukisu = targetHyojiMonthRow.Tsukisu - (CInt(targetShosaiRow.ZengetsuKbn) - 1)
                End If

                ' Twelve is added once. Continuing the example, -1 becomes 11, which is month 11
                ' of the year GetNendoKbn selects. The result lands in 1 to 12 only when the shift
                ' reaches back at most twelve months.
                If tempNumTsukisu < 1 Then
                    tempNumTsukisu += TsukiSu12
                End If
            End If
        Else
            ' 抽出期間が「当月」以外の場合
            ' 月数区分から月数を求める
            tempNumTsukisu = CInt(targetShosaiRow.TsukisuKbn) - 1
        End If

        ' For other period kinds the month comes straight from the code. TsukisuKbn "02" gives 1,
        ' "14" gives 13, and "15" gives 14, the combined 12+13 value that the flow helpers add up
        ' and the balance helpers treat as 0.
        Return tempNumTsukisu
    End Function

    ''' <summary>
    ''' N年目N月"を取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetMonth">対象月</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="targetShosaiRow">出力表示項目行</param>
    ''' <returns>string 和暦年月</returns>
    ''' <remarks></remarks>
    Private Function GetWarekiNengetsu(ByVal userContext As UserContextData, _
                                       ByVal targetMonth As Integer, ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                       ByVal targetShosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow) As String
        ' Builds the date label for a column's second header row. It returns an empty string when
        ' the month cannot be resolved, and the caller turns that into a zero column.
        Dim tempShiwakeInputKaishiTsuki As Integer
        Dim tsukisuData As CZaiTsukisuData
        Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
        Dim targetKishuMonthRow As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
        ' Because the value starts empty, any path that finds no usable month row ends as a zero
        ' column.
        Dim returnString As String = String.Empty
        Dim zaiFwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic

        If targetShosaiRow.TsukisuKbn.Equals(TsukisuKbnShiteiTsuki) Then
            ' 抽出期間が「当月」で場合の列設定
            zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
            ' 月DBレス取得
            ' (printNo.9)起算月を取得してその月が期首月となる
            tempShiwakeInputKaishiTsuki = basicInfoRow.ShiwakeInputKaishiTsuki

            ' The table is loaded for the item's own year division.
            tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, CInt(targetShosaiRow.NendoKbn), tempShiwakeInputKaishiTsuki)
            ' This is the same filter as GetNTsukisu uses, so the label and the amounts start from
            ' the same month row.
            tsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsuki = {1}", targetShosaiRow.NendoKbn, targetMonth.ToString())), CZaiTsukisuData.C_ZaiTsukisuRow())

            If tsukisuRows.Length > 0 Then
                targetKishuMonthRow = tsukisuRows(0)
                Dim tempNumTsukisu As Integer                ' 月数
                ' 前月区分を減算する
                If targetShosaiRow.ZengetsuKbn.Equals(String.Empty) Then
                    ' An empty ZengetsuKbn keeps the target month itself.
                    tempNumTsukisu = targetKishuMonthRow.Tsukisu
                Else
                    ' This is the same arithmetic as GetNTsukisu: Tsukisu 3 with ZengetsuKbn "5"
                    ' gives -1 before wrapping.
                    tempNumTsukisu = targetKishuMonthRow.Tsukisu - (CInt(targetShosaiRow.ZengetsuKbn) - 1)
                End If

                ' 前月区分を減算した結果、月数が1月未満となる場合は前年度の月数とする
                If tempNumTsukisu < 1 Then
                    ' 期区分を年度区分＋１へ更新
                    tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, CInt(targetShosaiRow.NendoKbn) + 1, tempShiwakeInputKaishiTsuki)
                    ' 月数をマイナス分加算分
                    tempNumTsukisu = tempNumTsukisu + TsukiSu12
                End If

                ' This lookup uses Tsukisu alone because tsukisuData already holds only the table
                ' for the chosen year.
                tsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select("Tsukisu = " & tempNumTsukisu.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())
                ' If the wrapped month has no row in the reloaded year, the header falls back to
                ' the default label.
                If tsukisuRows.Length > 0 Then
                    targetKishuMonthRow = tsukisuRows(0)
                Else
                    targetKishuMonthRow = Nothing
                End If
            End If
        Else
            ' 抽出期間が「当月」以外の場合
            zaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
            ' 月DBレス取得
            ' (printNo.9)起算月を取得してその月が期首月となる
            tempShiwakeInputKaishiTsuki = basicInfoRow.ShiwakeInputKaishiTsuki
            ' Items of other period kinds look up their month count directly in the item's year.
            tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, CInt(targetShosaiRow.NendoKbn), tempShiwakeInputKaishiTsuki)

            ' 月数を補正する
            Dim tempNumTsukisu As Integer = CInt(targetShosaiRow.TsukisuKbn) - 1
            ' 12月+13月の場合は12月とする
            If TsukiSu12And13 = tempNumTsukisu Then
                ' Example: TsukisuKbn "15" gives 14, which becomes 12 for the table lookup.
                tempNumTsukisu = TsukiSu12
            End If
            ' Example: TsukisuKbn "05" gives month count 4 in the year of NendoKbn. TsukisuKbn
            ' "15" searches for 12 because of the correction just above.
            tsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} And Tsukisu = {1}", targetShosaiRow.NendoKbn, tempNumTsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' With no row for the month, targetKishuMonthRow stays Nothing and the header becomes
            ' the default label.
            If tsukisuRows.Length > 0 Then
                targetKishuMonthRow = tsukisuRows(0)
            End If
        End If

        ' This returns an empty string when no row is found or when YukoKbn is False.
        ' SetHeaderInfoString turns the empty string into "0年 0月" and marks the whole column as a
        ' zero column.
        If targetKishuMonthRow IsNot Nothing Then
            If targetKishuMonthRow.YukoKbn Then
                ' Example: a period end in year 5, month 4 of the era gives "5年  4月". The month is
                ' right-aligned to width 2.
                returnString = Me.GetConvertWarekiDate(targetKishuMonthRow.KikanTo)
            End If
        End If
        zaiFwTsukisuCalcLogic = Nothing
        Return returnString
    End Function

    ''' <summary>
    ''' 人数の取得
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">出力表示項目行</param>
    ''' <param name="transColumNo">列番号</param>
    ''' <returns>Decimalの数字</returns>
    ''' <remarks></remarks>
    Private Function GetNinzu(ByVal userContext As UserContextData, _
                                    ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                    ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData, _
                                    ByVal transColumNo As Integer) As Decimal
        ' Returns one column's headcount. Department files add the sales and manufacturing counts
        ' of every internal ID that shares the column's department code. Other files add the
        ' company-wide counts for the column's year division.
        Dim tempNinzu As Decimal = 0
        Dim targetShosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow
        Dim targetTsukisu As Integer
        Dim bumonNaibuIDs() As Integer
        Dim bumonNinzuData As ZaiBumonNinzuMensekiData
        Dim bumonNinzuRow As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow
        Dim bumonNinzuCount As Integer
        Dim targetNendoKbn As Integer
        Dim zenshaNinzuData As ZaiZenshaNinzuData
        Dim zenshaNinzuRow As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow

        ' 各詳細部分のデータを取得
        targetShosaiRow = shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColumNo)

        ' 対象月を求める
        targetTsukisu = CInt(Me.tsukisuList(transColumNo))
        ' The combined 12+13 column takes the month 13 headcount as it is, rather than adding
        ' months 12 and 13.
        If targetTsukisu = TsukiSu12And13 Then
            targetTsukisu = TsukiSu13
        End If

        ' For departments, the sales (1) and manufacturing (2) headcounts are summed over every
        ' internal ID that shares the department code, and other SetteiKbn values are ignored.
        ' Example: two IDs, each with 3 and 2, give 10.
        If targetRow.DataKbn.Equals(DataKbnBumon) Then
            ' 部門選択時は部門内部IDから人数配列を取得
            bumonNaibuIDs = Me.GetBumonNaibuID(userContext, targetShosaiRow.BumonCode)

            ' An unknown department code gives Nothing here, so nothing is added and the column
            ' prints 0.
            If bumonNaibuIDs IsNot Nothing Then
                For bumonNinzuCount = 0 To bumonNaibuIDs.Length - 1
                    ' Each internal ID is queried on its own, and the results are added together.
                    bumonNinzuData = kaikeiDataChushutsuDac.GetBumonNinzuMensekiData(userContext, bumonNaibuIDs(bumonNinzuCount))
                    For Each bumonNinzuRow In bumonNinzuData.M_ZaiBumonNinzuMenseki
                        ' 固定値:1=営業人数
                        ' 固定値:2=製造人数
                        If bumonNinzuRow.SetteiKbn.Equals(SetteiKbnEigyoNinzu) _
                        OrElse bumonNinzuRow.SetteiKbn.Equals(SetteiKbnSeizoNinzu) Then
                            ' Each matching row adds its headcount for the column's month.
                            tempNinzu += Me.GetBumonNinzu(targetTsukisu, bumonNinzuRow)
                        End If
                    Next
                Next
            End If
        Else
            ' 部門選択でない場合
            ' 対象年度を求める
            targetNendoKbn = CInt(Me.nendoKbnList(transColumNo))

            ' 対象年度から全社人数データを求める
            zenshaNinzuData = kaikeiDataChushutsuDac.GetZenshaNinzuData(userContext, targetNendoKbn)

            ' Company-wide data is fetched by the column's year division, once per column. This
            ' class keeps no cache for it.
            For Each zenshaNinzuRow In zenshaNinzuData.M_ZaiZenshaNinzu
                ' Every company headcount row for the year adds its value for the month.
                tempNinzu += Me.GetZenshaNinzu(targetTsukisu, zenshaNinzuRow)
            Next
        End If

        Return tempNinzu
    End Function

    ''' <summary>
    ''' 部門内部IDを求める
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="bumonCode">String部門コード</param>
    ''' <returns>int 部門内部ID</returns>
    ''' <remarks></remarks>
    Private Function GetBumonNaibuID(ByVal userContext As UserContextData, ByVal bumonCode As String) As Integer()
        ' Every department balance, budget and headcount lookup in this class goes through this
        ' mapping from a department code to its internal IDs.
        Dim bumonInfoData As CmmZaiKomonsakiBumonInfoData
        Dim bumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim returnIds() As Integer
        Dim counter As Integer

        ' The lookup is not cached here, so it runs again on every call, even for a code seen
        ' before.
        bumonInfoData = kaikeiDataChushutsuDac.GetBumonInfoData(userContext, bumonCode, BumonLevel0)
        ' Level 0 lookups can return several internal IDs for one code. An empty result becomes
        ' Nothing, which every caller treats as "no such department".
        If Not bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            ' The array is sized to the row count and filled in row order, so it never has empty
            ' slots.
            ReDim returnIds(bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1)

            For counter = 0 To bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1
                bumonInfoRow = bumonInfoData.M_CmmZaiKomonsakiBumonInfo(counter)
                returnIds(counter) = bumonInfoRow.BumonNaibuID
            Next
            Return returnIds
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 部門名を求める
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="bumonCode">String部門コード</param>
    ''' <returns>string 部門名</returns>
    ''' <remarks></remarks>
    Private Function GetBumonName(ByVal userContext As UserContextData, ByVal bumonCode As String) As String
        Dim bumonInfoData As CmmZaiKomonsakiBumonInfoData
        Dim returnString As String

        ' This is the same level-0 query as in GetBumonNaibuID, used here only for the name.
        bumonInfoData = kaikeiDataChushutsuDac.GetBumonInfoData(userContext, bumonCode, BumonLevel0)
        returnString = String.Empty
        ' The name of the first matching row is used. The name is empty when the code is unknown.
        If 0 < bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count Then
            returnString = bumonInfoData.M_CmmZaiKomonsakiBumonInfo(0).BumonName
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' 設定区分:科目 明細時のデータ出力設定処理 科目残高ベース
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiSetteiKamokuZandakaString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                                        ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                        ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Writes one row per account in the current-year balance data. Each row has six fixed
        ' fields followed by one amount per item column.
        Dim kamokuZandakaData As CZaiKamokuZandakaData
        Dim kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim outputColumsLast As Integer
        Dim counter As Integer
        Dim transColum As Integer

        ' 出力列数のループ回数取得(列-1)
        outputColumsLast = shosaiData.M_ZaiKaikeiDataExportShijiShosai.Count - 1

        ' 残高データを取得
        kamokuZandakaData = Me.GetKamokuZandakaData(userContext, KiKbnToki)
        ' 残高データの勘定科目分ループする(行)
        For counter = 0 To kamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
            ' 残高データの取得
            kamokuZandakaRow = kamokuZandakaData.C_ZaiKamokuZandaka(counter)
            sb.Append(GetOutputString(kamokuZandakaRow.KamokuHyojiName))
            ' Every account row is written, even when all of its amounts are 0. Only the
            ' sub-account writer drops rows.
            sb.Append(CsvSeparateString)
            ' The account code is written unquoted, matching the "0" in the headcount row's second
            ' column.
            sb.Append(kamokuZandakaRow.KamokuCode.ToString())
            sb.Append(CsvSeparateString)
            '補助科目コードは空文字を出力
            sb.Append(GetOutputString(String.Empty))
            sb.Append(CsvSeparateString)
            ' The debit/credit division is written unquoted, matching the unquoted fourth column
            ' of the headcount row.
            sb.Append(kamokuZandakaRow.KariKashiKbn)
            sb.Append(CsvSeparateString)
            ' These two classification fields are quoted text, unlike the code and debit/credit
            ' fields before them.
            sb.Append(GetOutputString(kamokuZandakaRow.TotalSeifuKbn))
            sb.Append(CsvSeparateString)
            sb.Append(GetOutputString(kamokuZandakaRow.BSPLKbn))

            'ループして列データを取得
            For transColum = 0 To outputColumsLast
                sb.Append(CsvSeparateString)
                ' ゼロ扱いの列の場合は0を出力
                If CBool(zeroMeisaiHeaderList(transColum)) Then
                    ' A zero column prints 0 without calling the amount helper, so no data is
                    ' fetched for it.
                    sb.Append("0")
                Else
                    ' 科目残高の内容を設定する
                    sb.Append(Me.GetMeisaiSetteiKamokuZandakaTransItem(userContext, targetRow, shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), kamokuZandakaRow, counter, transColum))
                End If
            Next
            ' 列改行
            sb.Append(vbCrLf)
        Next
        Return sb
    End Function

    ''' <summary>
    ''' 設定区分:集計科目 集計データ出力時設定処理 科目残高ベース
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetGokeiSetteiKamokuZandakaString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                           ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                           ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Writes one row per summary account in the current-year summary balance data, in that
        ' data's order.
        Dim gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData
        Dim gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim outputColumsLast As Integer
        Dim transColumsLast As Integer
        Dim counter As Integer
        Dim transColum As Integer

        ' データの列数-1
        transColumsLast = CInt(Me.nendoKbnList.Count) - 1

        ' An empty item list means no summary rows at all, unlike the account detail rows.
        If transColumsLast = -1 Then
            Return sb
        End If

        ' 残高データを取得
        gokeiKamokuZandakaData = Me.GetGokeiKamokuZandakaData(userContext, KiKbnToki)
        ' No summary data for the year means no summary rows. The header and headcount rows stay.
        If gokeiKamokuZandakaData Is Nothing Then Return sb

        ' 出力列数のループ回数取得(列-1)
        outputColumsLast = shosaiData.M_ZaiKaikeiDataExportShijiShosai.Count - 1

        ' 残高データの集計科目分ループする(行)
        For counter = 0 To gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Count - 1
            ' 残高データの取得
            gokeiKamokuZandakaRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka(counter)
            ' Summary rows use the same six fields as account rows, with SeifuKbn where account
            ' rows put TotalSeifuKbn.
            sb.Append(GetOutputString(gokeiKamokuZandakaRow.GokeiHyojiName))
            sb.Append(CsvSeparateString)
            ' GokeiCode is written unquoted, like account codes.
            sb.Append(gokeiKamokuZandakaRow.GokeiCode.ToString())
            sb.Append(CsvSeparateString)
            '補助科目コードは空文字を出力
            sb.Append(GetOutputString(String.Empty))
            sb.Append(CsvSeparateString)
            sb.Append(gokeiKamokuZandakaRow.KariKashiKbn)
            sb.Append(CsvSeparateString)
            sb.Append(GetOutputString(gokeiKamokuZandakaRow.SeifuKbn))
            sb.Append(CsvSeparateString)
            sb.Append(GetOutputString(gokeiKamokuZandakaRow.BSPLKbn))

            For transColum = 0 To outputColumsLast
                ' 列データを取得する
                sb.Append(CsvSeparateString)
                ' ゼロ扱いの列の場合は0を出力
                If CBool(zeroMeisaiHeaderList(transColum)) Then
                    sb.Append("0")
                Else
                    ' 集計科目残高の内容を設定する
                    sb.Append(Me.GetGokeiSetteiKamokuZandakaTransItem(userContext, targetRow, shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), gokeiKamokuZandakaRow, counter, transColum))
                End If
            Next
            ' 列改行
            sb.Append(vbCrLf)
        Next
        Return sb
    End Function

    ''' <summary>
    ''' 設定区分:部門ごとの科目 明細時のデータ出力設定処理
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiSetteiBumonZandakaString(ByVal sb As StringBuilder, _
                                                       ByVal userContext As UserContextData, _
                                                       ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                       ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Writes one row per plain account found in the first department that returned data. Each
        ' column then reads its own department's data at the same position.
        Dim transColumsLast As Integer
        Dim counter As Integer
        Dim firstData As CZaiBumonGokeiZandakaData = Nothing
        Dim bumonGokeiShukeiData As CZaiBumonGokeiZandakaData = Nothing
        Dim bumonGokeiShukeiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        Dim transColum As Integer
        ' This list gets one entry per item column, with Nothing for an unknown department code,
        ' so its index always equals the column index.
        Dim bumonGokeiData As ArrayList = New ArrayList
        Dim tempBumonGokeiShukeiData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' 第一項目を取得したかどうか
        Dim firstBumonGokeiKamoku As Boolean = True
        Dim tempHaifuFlag As String
        ' counter counts every row of firstData, including the summary rows skipped below. That
        ' keeps it equal to the row's position in each department's data.
        counter = 0

        ' データの列数-1
        transColumsLast = CInt(Me.nendoKbnList.Count) - 1

        ' With no detail items there is no column to read a year from, so nothing is written.
        If transColumsLast = -1 Then
            Return sb
        End If

        ' 決算仕訳区分の設定
        If targetRow.KessanShiwakeKbn = True Then
            ' This literal becomes part of the cache key and is passed to the balance query as the
            ' closing-entry choice.
            tempHaifuFlag = KessanShiwakeFukumu
        Else
            tempHaifuFlag = KessanShiwakeFukumanai
        End If

        ' 部門情報を設定する
        For Each shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In shosaiData.M_ZaiKaikeiDataExportShijiShosai
            ' 部門ごとのデータの取得
            bumonGokeiShukeiData = Me.GetBumonGokeiZandakaShukeiHaifuNoneData(userContext, NullReplace.NInt(nendoKbnList(0)), shosaiRow.BumonCode, tempHaifuFlag)
            ' Which rows exist is decided from the first column's year division, nendoKbnList(0),
            ' for every department. Each amount later reads its own column's year.
            bumonGokeiData.Add(bumonGokeiShukeiData)
            ' 取得データがNothingならその行はないという判定を行う
            If bumonGokeiShukeiData IsNot Nothing Then
                ' 集計科目部分を作る為に第一項目を取得する
                If firstBumonGokeiKamoku = True Then
                    ' The first department that has data fixes the row list. Later departments
                    ' only supply amounts.
                    firstBumonGokeiKamoku = False
                    firstData = bumonGokeiShukeiData
                End If
            End If
        Next
        bumonGokeiShukeiData = Nothing

        ' 残高データを一切とっていない場合は以後の処理を実施しない
        If firstBumonGokeiKamoku = True Then
            ' When no column's department code is known, no department rows are written at all.
            Return sb
        End If

        ' 部門残高データの集計科目分ループする(行)
        For Each tempBumonGokeiShukeiData In firstData.C_ZaiBumonGokeiZandaka
            ' 勘定科目の集計科目コードは一致するので第一項目のデータよりだす
            If tempBumonGokeiShukeiData.KamokuKbn.Equals(KamokuKbnKanjoKamoku) Then
                ' The debit/credit division and the BS/PL class come from the account master,
                ' found by the department row's GokeiNaibuID.
                kanjoKamokuRow = Me.GetKanjoKamokuRow(userContext, tempBumonGokeiShukeiData)
                sb.Append(GetOutputString(tempBumonGokeiShukeiData.GokeiHyojiName))
                sb.Append(CsvSeparateString)
                sb.Append(tempBumonGokeiShukeiData.GokeiCode.ToString())
                sb.Append(CsvSeparateString)
                '補助科目コードは空文字を出力
                sb.Append(GetOutputString(String.Empty))
                sb.Append(CsvSeparateString)
                ' With no master row, the debit/credit field stays empty and unquoted.
                If kanjoKamokuRow IsNot Nothing Then sb.Append(kanjoKamokuRow.KariKashiKbn)
                sb.Append(CsvSeparateString)
                sb.Append(GetOutputString(tempBumonGokeiShukeiData.SeifuKbn))
                sb.Append(CsvSeparateString)
                ' The BS/PL column is left as an empty quoted field when no master row matches the
                ' account.
                If kanjoKamokuRow Is Nothing Then
                    sb.Append(GetOutputString(String.Empty))
                Else
                    sb.Append(GetOutputString(kanjoKamokuRow.BSPLKbn))
                End If

                ' ループして列データを取得
                For transColum = 0 To bumonGokeiData.Count - 1
                    ' The loop runs over bumonGokeiData, which has one entry per item, so it
                    ' covers the same columns as the header.
                    sb.Append(CsvSeparateString)
                    ' ゼロ扱いの列の場合は0を出力
                    If CBool(zeroMeisaiHeaderList(transColum)) Then
                        sb.Append("0")
                    Else
                        ' 列データを取得する
                        bumonGokeiShukeiData = CType(bumonGokeiData(transColum), CZaiBumonGokeiZandakaData)
                        ' For an unknown department the row is Nothing. The amount helper then
                        ' prints 0, because its own lookups for the same code also find no
                        ' department.
                        If bumonGokeiShukeiData Is Nothing Then
                            ' 残高データがない場合データ取得を行わない
                            bumonGokeiShukeiRow = Nothing
                        Else
                            ' The same position is read from this column's department. This relies
                            ' on every department's result listing the same summary items in the
                            ' same order, as the existing comment above the row loop assumes.
                            bumonGokeiShukeiRow = bumonGokeiShukeiData.C_ZaiBumonGokeiZandaka(counter)
                        End If
                        ' 項目の内容を設定する
                        sb.Append(Me.GetMeisaiSetteiBumonZandakaTransItem(userContext, targetRow, _
                        shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), bumonGokeiShukeiRow, counter, transColum))
                    End If
                Next
                ' 列改行
                sb.Append(vbCrLf)
            End If
            ' ループカウント数をインクリメント
            counter = counter + 1
        Next
        Return sb
    End Function

    ''' <summary>
    ''' 設定区分:部門ごとの科目 集計データ出力時設定処理
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetGokeiSetteiBumonBetsuString(ByVal sb As StringBuilder, _
                                                    ByVal userContext As UserContextData, _
                                                    ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                    ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Works like the department detail writer but keeps only summary-account rows, those with
        ' KamokuKbn "1", and takes their attributes from the summary master.
        Dim transColumsLast As Integer
        Dim counter As Integer
        Dim firstData As CZaiBumonGokeiZandakaData = Nothing
        Dim bumonGokeiShukeiData As CZaiBumonGokeiZandakaData = Nothing
        Dim bumonGokeiShukeiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim gokeiKamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = Nothing
        Dim transColum As Integer
        Dim bumonGokeiData As ArrayList = New ArrayList
        Dim tempBumonGokeiShukeiData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' 第一項目を取得したかどうか
        Dim firstBumonGokeiKamoku As Boolean = True
        Dim tempHaifuFlag As String
        ' counter moves on for every row, including the account rows skipped here, so it still
        ' matches positions in each department's data.
        counter = 0

        ' データの列数-1
        transColumsLast = CInt(Me.nendoKbnList.Count) - 1

        If transColumsLast = -1 Then
            Return sb
        End If

        ' 決算仕訳区分の設定
        If targetRow.KessanShiwakeKbn = True Then
            ' These are the same literals as in the detail writer, so both writers share the
            ' cached department balances.
            tempHaifuFlag = "1"
        Else
            tempHaifuFlag = "0"
        End If

        ' 部門情報を設定する
        For Each shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In shosaiData.M_ZaiKaikeiDataExportShijiShosai
            ' 部門ごとのデータの取得
            bumonGokeiShukeiData = Me.GetBumonGokeiZandakaShukeiHaifuNoneData(userContext, NullReplace.NInt(nendoKbnList(0)), shosaiRow.BumonCode, tempHaifuFlag)
            ' As in the detail writer, row existence is decided on the allocation-free data for
            ' the first column's year.
            bumonGokeiData.Add(bumonGokeiShukeiData)
            ' 取得データがNothingならその行はないという判定を行う
            If bumonGokeiShukeiData IsNot Nothing Then
                ' 集計科目部分を作る為に第一項目を取得する
                If firstBumonGokeiKamoku = True Then
                    firstBumonGokeiKamoku = False
                    firstData = bumonGokeiShukeiData
                End If
            End If
        Next
        bumonGokeiShukeiData = Nothing

        ' 残高データを一切とっていない場合は以後の処理を実施しない
        If firstBumonGokeiKamoku = True Then
            Return sb
        End If

        ' 部門残高集計データの集計科目分ループする(行)
        For Each tempBumonGokeiShukeiData In firstData.C_ZaiBumonGokeiZandaka
            ' 集計科目の集計科目コードは一致するので第一項目のデータよりだす
            If tempBumonGokeiShukeiData.KamokuKbn.Equals(KamokuKbnGokeiKamoku) Then
                ' Summary attributes come from the summary master, found by GokeiNaibuID.
                gokeiKamokuRow = Me.GetGokeiKamokuRow(userContext, tempBumonGokeiShukeiData)
                sb.Append(GetOutputString(tempBumonGokeiShukeiData.GokeiHyojiName))
                sb.Append(CsvSeparateString)
                sb.Append(tempBumonGokeiShukeiData.GokeiCode.ToString())
                sb.Append(CsvSeparateString)
                '補助科目コードは空文字を出力
                sb.Append(GetOutputString(String.Empty))
                sb.Append(CsvSeparateString)
                ' With no master row, the debit/credit column is left empty.
                If gokeiKamokuRow Is Nothing Then
                    ' Unlike the department account writer, this writer quotes the debit/credit
                    ' division when it is present.
                    sb.Append(String.Empty)
                Else
                    sb.Append(GetOutputString(gokeiKamokuRow.KariKashiKbn))
                End If
                sb.Append(CsvSeparateString)
                sb.Append(GetOutputString(tempBumonGokeiShukeiData.SeifuKbn))
                sb.Append(CsvSeparateString)
                If gokeiKamokuRow Is Nothing Then
                    sb.Append(GetOutputString(String.Empty))
                Else
                    sb.Append(GetOutputString(gokeiKamokuRow.BSPLKbn))
                End If

                ' ループして列データを取得
                For transColum = 0 To bumonGokeiData.Count - 1
                    sb.Append(CsvSeparateString)
                    ' ゼロ扱いの列の場合は0を出力
                    If CBool(zeroMeisaiHeaderList(transColum)) Then
                        sb.Append("0")
                    Else
                        ' 列データを取得する
                        bumonGokeiShukeiData = CType(bumonGokeiData(transColum), CZaiBumonGokeiZandakaData)
                        If bumonGokeiShukeiData Is Nothing Then
                            ' 残高データがない場合データ取得を行わない
                            bumonGokeiShukeiRow = Nothing
                        Else
                            ' This is the same position as the row in firstData. Every department
                            ' must list the same summary items in the same order.
                            bumonGokeiShukeiRow = bumonGokeiShukeiData.C_ZaiBumonGokeiZandaka(counter)
                        End If

                        ' 項目の内容を設定する
                        sb.Append(Me.GetGokeiSetteiBumonBetsuTransItem(userContext, targetRow, _
                        shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), bumonGokeiShukeiRow, counter, transColum))
                    End If
                Next
                ' 列改行
                sb.Append(vbCrLf)
            End If
            ' ループカウント数をインクリメント
            counter = counter + 1
        Next
        Return sb
    End Function

    ''' <summary>
    ''' 設定区分:補助科目  明細時のデータ出力設定処理
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiSetteiHojoZandakaString(ByVal sb As StringBuilder, _
                                                      ByVal userContext As UserContextData, _
                                                      ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                      ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Writes sub-account rows from the current-year sub-account balances. It keeps only rows
        ' inside the setting's ranges, and for some rows only those with at least one non-zero
        ' amount.
        Dim hojoZandakaData As CZaiKamokuZandakaData
        Dim hojoZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim outputColumsLast As Integer
        Dim counter As Integer
        Dim transColum As Integer
        Dim hojoNaibuID As Integer
        Dim spaceHojoShiyoKbn As Boolean
        Dim validModeFlg As Boolean

        ' 残高データを取得
        hojoZandakaData = Me.GetHojoZandakaData(userContext, KiKbnToki)

        ' 出力列数のループ回数取得(列-1)
        outputColumsLast = shosaiData.M_ZaiKaikeiDataExportShijiShosai.Count - 1

        ' 残高データの補助科目分ループする(行)
        For counter = 0 To hojoZandakaData.C_ZaiKamokuZandaka.Count - 1
            ' 残高データの取得
            hojoZandakaRow = hojoZandakaData.C_ZaiKamokuZandaka(counter)
            ' A row with internal ID 0 and SpaceHojoShiyoKbn False is the one case that needs a
            ' non-zero amount before it is written.
            hojoNaibuID = hojoZandakaRow.HojoNaibuID
            spaceHojoShiyoKbn = hojoZandakaRow.SpaceHojoShiyoKbn

            '１行出力するか否かの確認処理
            '条件: 抽出設定の科目・補助科目From-Toの範囲内にある
            If IsInvalidHojoZandakaData(targetRow, hojoZandakaRow) = True Then
                ' validModeFlg starts as False for each in-range row, and either branch below can
                ' set it to True.
                validModeFlg = False
                '補助科目内部ID=0及び補助科目使用区分Falseの場合
                If hojoNaibuID = 0 _
                AndAlso spaceHojoShiyoKbn = False Then
                    '０円とならない明細データが１件でもあれば１行出力。
                    '但しゼロ扱いの明細は除く
                    For transColum = 0 To outputColumsLast
                        ' The comparison is on the formatted string. A value is treated as zero
                        ' only when it formats exactly as "0", the default each amount helper
                        ' returns.
                        If CBool(Me.zeroMeisaiHeaderList(transColum)) = False _
                        AndAlso Me.GetMeisaiSetteiHojoZandakaTransItem(userContext, _
                        targetRow, shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), counter, transColum) <> MeisaiDataDefaultString Then
                            validModeFlg = True
                            ' One non-zero column is enough to write the row, so the scan stops
                            ' here.
                            Exit For
                        End If
                    Next
                Else
                    'データがなくても一行出力。
                    validModeFlg = True
                End If

                '１行出力する。
                If validModeFlg = True Then
                    '補助科目名
                    sb.Append(GetOutputString(hojoZandakaRow.HojoHyojiName))
                    ' Unlike account rows, the third field holds the sub-account code, quoted.
                    sb.Append(CsvSeparateString)
                    '科目コード
                    sb.Append(hojoZandakaRow.KamokuCode.ToString())
                    sb.Append(CsvSeparateString)
                    '補助コード
                    sb.Append(GetOutputString(hojoZandakaRow.HojoCode))
                    sb.Append(CsvSeparateString)
                    '借貸区分
                    sb.Append(hojoZandakaRow.KariKashiKbn)
                    sb.Append(CsvSeparateString)
                    '集計正負区分
                    sb.Append(GetOutputString(hojoZandakaRow.TotalSeifuKbn))
                    sb.Append(CsvSeparateString)
                    '貸借/損益区分
                    sb.Append(GetOutputString(hojoZandakaRow.BSPLKbn))

                    ' Amounts are computed again here, even for columns the zero check already
                    ' evaluated. The two loops share only the cached data sets.
                    For transColum = 0 To outputColumsLast
                        sb.Append(CsvSeparateString)
                        ' ゼロ扱いの列の場合は0を出力
                        If CBool(zeroMeisaiHeaderList(transColum)) Then
                            sb.Append("0")
                        Else
                            ' 項目の内容を設定する
                            sb.Append(Me.GetMeisaiSetteiHojoZandakaTransItem(userContext, _
                            targetRow, shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), counter, transColum))
                        End If
                    Next
                    ' 列改行
                    sb.Append(vbCrLf)
                End If
            End If
        Next
        Return sb
    End Function

    ''' <summary>
    ''' 設定区分:資金繰り表 明細時のデータ出力設定処理
    ''' </summary>
    ''' <param name="sb">StringBuilder</param>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiData">ZaiKaikeiDataExportShijiShosaiData</param>
    ''' <returns>StringBuilder</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiSetteiShikinString(ByVal sb As StringBuilder, ByVal userContext As UserContextData, _
                                                 ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                 ByVal shosaiData As ZaiKaikeiDataExportShijiShosaiData) As StringBuilder
        ' Writes one row per cash-flow item for the current year, with fixed placeholder values in
        ' the four fields after the code.
        Dim shikinGuriMeisaiData As CZaiShikinGuriMeisaiData
        Dim shikinGuriMeisaiRow As CZaiShikinGuriMeisaiData.C_ZaiShikinGuriMeisaiRow
        Dim outputColumsLast As Integer
        Dim counter As Integer
        Dim transColum As Integer

        ' 資金繰り表データを取得
        shikinGuriMeisaiData = Me.GetShikinGuriMeisaiData(userContext, KiKbnToki)

        ' 出力列数のループ回数取得(列-1)
        outputColumsLast = shosaiData.M_ZaiKaikeiDataExportShijiShosai.Count - 1

        ' 資金繰り表科目分ループする(行)
        For counter = 0 To shikinGuriMeisaiData.C_ZaiShikinGuriMeisai.Count - 1
            ' 資金繰り表データの取得
            shikinGuriMeisaiRow = shikinGuriMeisaiData.C_ZaiShikinGuriMeisai(counter)
            sb.Append(GetOutputString(shikinGuriMeisaiRow.ShikinGuriName))
            sb.Append(CsvSeparateString)
            ' ShikinGuriCode is appended as it is, unquoted, in the account-code column.
            sb.Append(shikinGuriMeisaiRow.ShikinGuriCode)
            sb.Append(CsvSeparateString)
            '補助科目コードは空文字を出力
            sb.Append(GetOutputString(String.Empty))
            sb.Append(CsvSeparateString)
            '資金表の借貸区分は0を出力
            sb.Append("0")
            sb.Append(CsvSeparateString)
            '資金表の集計正負区分は0を出力
            sb.Append(GetOutputString(MeisaiDataDefaultString))
            sb.Append(CsvSeparateString)
            '資金表の貸借損益区分は空文字を出力
            sb.Append(GetOutputString(String.Empty))

            For transColum = 0 To outputColumsLast
                sb.Append(CsvSeparateString)
                ' ゼロ扱いの列の場合は0を出力
                If CBool(zeroMeisaiHeaderList(transColum)) Then
                    sb.Append("0")
                Else
                    ' 項目の内容を設定する
                    sb.Append(Me.GetShikinGuriMeisaiSetteiTransItem(userContext, targetRow, shosaiData.M_ZaiKaikeiDataExportShijiShosai(transColum), counter, transColum))
                End If
            Next
            ' 列改行
            sb.Append(vbCrLf)
        Next
        Return sb
    End Function

    '------------------------------------' 
    ' 設定区分:補助科目  明細時の有効データチェック処理
    ' targetRow=ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
    ' hojoZandakaRow=CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    ' return True=One line shoud be output,False=One line should not be output
    '------------------------------------' 
    Private Function IsInvalidHojoZandakaData(ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                              ByVal hojoZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Boolean
        ' Returns True when the row falls inside the setting's account and sub-account ranges. The
        ' caller writes only rows for which it returns True.
        Dim kamokuCodeTo As Integer
        Dim kamokuCodeFrom As Integer
        Dim kamokuCodeNull As Boolean
        Dim kamokuCodeFromNull As Boolean
        Dim hojoCodeTo As String
        Dim hojoCodeFrom As String
        Dim kamokuCode As Integer
        Dim hojoCode As String
        Dim hojoCodeNull As Boolean
        Dim hojoCodeToNull As Boolean
        Dim hojoCodeFromNull As Boolean

        ' 抽出設定のFrom-To項目のNULL判定を取得する
        kamokuCodeNull = targetRow.IsKamokuCodeToNull()
        kamokuCodeFromNull = targetRow.IsKamokuCodeFromNull()
        hojoCodeToNull = targetRow.IsHojoCodeToNull()
        hojoCodeFromNull = targetRow.IsHojoCodeFromNull()

        ' 抽出設定のFrom-To項目を取得する
        kamokuCodeTo = targetRow.KamokuCodeTo
        kamokuCodeFrom = targetRow.KamokuCodeFrom
        hojoCodeTo = targetRow.HojoCodeTo
        hojoCodeFrom = targetRow.HojoCodeFrom

        ' 科目、補助科目とも抽出設定 From-To 項目に値がないならTrueを返す
        If kamokuCodeNull AndAlso _
           kamokuCodeFromNull AndAlso _
           hojoCodeToNull AndAlso _
           hojoCodeFromNull Then
            ' With all four bounds empty, every row is in range.
            Return True
        End If

        ' 補助科目残高データから判定に必要な項目を取得する
        hojoCodeNull = hojoZandakaRow.IsHojoCodeNull()
        ' When both account bounds are empty and only sub-account bounds are set, neither check
        ' block below runs, so every row is in range.
        kamokuCode = hojoZandakaRow.KamokuCode
        ' Only the part of the sub-account code that MidB returns from position 1, length 3, takes
        ' part in the comparison.
        hojoCode = Framework.Library.Strings.MidB(hojoZandakaRow.HojoCode, 1, 3)
        '----------------データ無し（全部入る）考慮-------------------
        'ａ．科目抽出From-Toデータが入っていないので、データは必ず入る
        'ｂ．科目抽出From-Toデータは入っているが、補助科目抽出From-Toデータが入っていないので、データは必ず入る
        '-------------------対象行へのヒットした場合の考慮---------------------
        'ｃ．科目が抽出From-To範囲では無い場合はデータが無い
        'ｄ．科目が抽出From-To範囲で補助科目コードが抽出From-To範囲では無い場合はデータが無い 

        '科目抽出Fromの判定
        If kamokuCodeFromNull = False Then
            ' An account below KamokuCodeFrom is out of range, whatever its sub-account.
            If kamokuCode < kamokuCodeFrom Then
                Return False
            End If
            ' The sub-account bound is checked only on the boundary account itself. Accounts
            ' strictly between the two bounds pass with any sub-account code.
            If kamokuCode = kamokuCodeFrom Then
                ' Rows without a sub-account code skip the sub-account test and are in range on
                ' the account code alone. The comparison is the culture-sensitive
                ' String.CompareTo.
                If hojoCodeFromNull = False AndAlso Not hojoCodeNull Then
                    ' Example: with HojoCodeFrom "010", a row on the From account with sub-account
                    ' "005" compares lower and is dropped.
                    If hojoCode.CompareTo(hojoCodeFrom) < 0 Then
                        Return False
                    End If
                End If
            End If
        End If

        '科目抽出Toの判定
        If kamokuCodeNull = False Then
            ' An account above KamokuCodeTo is out of range.
            If kamokuCodeTo < kamokuCode Then
                Return False
            End If
            If kamokuCode = kamokuCodeTo Then
                ' The upper bound is inclusive. A sub-account code equal to HojoCodeTo stays in
                ' range.
                If hojoCodeToNull = False AndAlso Not hojoCodeNull Then
                    If hojoCodeTo.CompareTo(hojoCode) < 0 Then
                        Return False
                    End If
                End If
            End If
        End If
        Return True
    End Function
    '----------------------
    ' 明細:勘定科目 金額サブ振り分け 科目残高ベース
    ' targetRow:ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow,
    ' shosaiRow:ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, 
    ' kamokuZandakaRow:CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, 
    ' index,
    ' transColumNo,
    ' return:String 編集済み金額(項目)
    '----------------------
    Private Function GetMeisaiSetteiKamokuZandakaTransItem(ByVal userContext As UserContextData, _
                                                           ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                           ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, _
                                                           ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                                           ByVal index As Integer, _
                                                           ByVal transColumNo As Integer) As String
        ' Returns one account-row amount as text. The item's DataType chooses balance, budget or
        ' fixed-cost data, and any other type keeps the default "0".
        Dim dataType As String
        Dim kessanKbn As Boolean
        Dim returnString As String = MeisaiDataDefaultString
        Dim kanjoKamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
        Dim targetNendoKbn As Integer
        Dim tsukisu As Integer
        Dim kamokuZandakaData As CZaiKamokuZandakaData

        dataType = shosaiRow.DataType
        ' kessanKbn comes from the setting row, so every column of the file makes the same
        ' closing-entry choice.
        kessanKbn = targetRow.KessanShiwakeKbn
        ' The year and month for this column come from the lists built while the header was
        ' written.
        targetNendoKbn = CInt(Me.nendoKbnList.Item(transColumNo))
        ' tsukisu can be 14 for the combined column, and 0 when the month was not found.
        tsukisu = CInt(Me.tsukisuList.Item(transColumNo))

        ' The balance types read the whole year's balance data for the column's year division, by
        ' position. Budgets below are matched by internal ID instead, so they do not depend on row
        ' order.
        If dataType.Equals(DataTypeZandaka) _
        OrElse dataType.Equals(DataTypeKishuZandaka) _
        OrElse dataType.Equals(DataTypeKarikataHassei) _
        OrElse dataType.Equals(DataTypeKarikataRuikei) _
        OrElse dataType.Equals(DataTypeKashikataHassei) _
        OrElse dataType.Equals(DataTypeKashiKataRuikei) _
        OrElse dataType.Equals(DataTypeHassei) _
        OrElse dataType.Equals(DataTypeHasseiRuikei) Then
            kamokuZandakaData = Me.GetKamokuZandakaData(userContext, targetNendoKbn)
            ' index is the row position in the current-year (KiKbnToki) data that drives the rows.
            ' Reading another year's data at the same position assumes that year lists the same
            ' accounts, in the same order and in the same number. If the other year has fewer
            ' rows, the indexer throws.
            returnString = Me.GetKamokuZandakaGaku(tsukisu, kessanKbn, dataType, kamokuZandakaData.C_ZaiKamokuZandaka(index))
        ElseIf dataType.Equals(DataTypeTsukiYosan) _
        OrElse dataType.Equals(DataTypeNenkanYosan) _
        OrElse dataType.Equals(DataTypeRuikeiYosan) Then
            ' 勘定科目予算データの取得
            kanjoKamokuYosanRow = Me.GetKanjoKamokuYosanRow(userContext, targetNendoKbn, kamokuZandakaRow)
            ' 予算額を取得し、設定する
            returnString = Me.GetKanjoKamokuYosan(tsukisu, dataType, kanjoKamokuYosanRow)
        ElseIf shosaiRow.DataType.Equals(DataTypeKoteihi) Then
            Dim koteihiHiritsuData As ZaiKoteihiHiritsuData
            Dim koteihiHiritsuRow As ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow = Nothing
            Dim kamokuNaibuID As Integer

            ' 固定費率データの取得
            koteihiHiritsuData = Me.GetKoteihiHiritsuData(userContext, targetNendoKbn)
            ' 科目内部IDから固定費率を取得する
            kamokuNaibuID = kamokuZandakaRow.KamokuNaibuID

            Dim koteihiHiritsuRows() As ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow
            ' The internal ID is an integer, so it is placed into the DataTable filter without
            ' quotes.
            koteihiHiritsuRows = CType(koteihiHiritsuData.M_ZaiKoteihiHiritsu.Select("KamokuNaibuID = " & kamokuNaibuID), ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow())
            ' When several rates share the internal ID, the first match is used.
            If 0 < koteihiHiritsuRows.Length Then
                koteihiHiritsuRow = koteihiHiritsuRows(0)
            End If
            If koteihiHiritsuRow Is Nothing Then
                ' An account with no rate prints "0", the same text as the default.
                returnString = "0"
            Else
                ' 固定費率の設定
                returnString = koteihiHiritsuRow.KoteihiHiritsu.ToString()
            End If
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' 明細:集計科目 金額サブ振り分け 集計データ
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="gokeiKamokuZandakaRow">CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow</param>
    ''' <param name="index">添え字</param>
    ''' <param name="transColumNo">列番号</param>
    ''' <returns>String 編集済み金額(項目)</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiSetteiKamokuZandakaTransItem(ByVal userContext As UserContextData, _
                                                          ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                          ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, _
                                                          ByVal gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                                          ByVal index As Integer, _
                                                          ByVal transColumNo As Integer) As String
        ' This uses the same dispatch as the account version, applied to summary accounts.
        Dim dataType As String
        Dim kessanKbn As Boolean
        Dim returnString As String = MeisaiDataDefaultString
        Dim gokeikamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
        Dim targetNendoKbn As Integer
        Dim tsukisu As Integer
        Dim gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData

        dataType = shosaiRow.DataType
        kessanKbn = targetRow.KessanShiwakeKbn
        targetNendoKbn = CInt(Me.nendoKbnList.Item(transColumNo))
        tsukisu = CInt(Me.tsukisuList.Item(transColumNo))

        If dataType.Equals(DataTypeZandaka) _
        OrElse dataType.Equals(DataTypeKishuZandaka) _
        OrElse dataType.Equals(DataTypeKarikataHassei) _
        OrElse dataType.Equals(DataTypeKarikataRuikei) _
        OrElse dataType.Equals(DataTypeKashikataHassei) _
        OrElse dataType.Equals(DataTypeKashiKataRuikei) _
        OrElse dataType.Equals(DataTypeHassei) _
        OrElse dataType.Equals(DataTypeHasseiRuikei) Then
            gokeiKamokuZandakaData = Me.GetGokeiKamokuZandakaData(userContext, targetNendoKbn)
            ' The summary amount helper has no opening balance branch, so the opening balance is
            ' read directly from the row.
            If dataType.Equals(DataTypeKishuZandaka) Then
                ' The opening balance for the column's year division is taken from the same
                ' position.
                returnString = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka(index).KishuZandaka.ToString()
            Else
                ' As for accounts, index is a position in the current-year summary data. Any other
                ' year's data must list the same summary accounts in the same order.
                returnString = Me.GetGokeiKamokuZandakaGaku(tsukisu, kessanKbn, dataType, gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka(index))
            End If
        ElseIf dataType.Equals(DataTypeTsukiYosan) _
            OrElse dataType.Equals(DataTypeNenkanYosan) _
            OrElse dataType.Equals(DataTypeRuikeiYosan) Then
            ' 集計科目予算データの取得
            gokeikamokuYosanRow = Me.GetGokeiKamokuYosanRow(userContext, targetNendoKbn, gokeiKamokuZandakaRow)
            ' 予算額を取得し、設定する
            returnString = Me.GetGokeiKamokuYosan(tsukisu, kessanKbn, dataType, gokeikamokuYosanRow)
        ElseIf shosaiRow.DataType.Equals(DataTypeKoteihi) Then
            ' Summary accounts have no fixed-cost rate, so this column is always "0".
            returnString = "0"
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' 明細:部門別勘定科目 金額サブ振り分け
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="bumonGokeiShukeiRow">CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow</param>
    ''' <param name="index">添え字</param>
    ''' <param name="transColumNo">列番号</param>
    ''' <returns>String 編集済み金額(項目)</returns>
    ''' <remarks></remarks>
    Private Function GetMeisaiSetteiBumonZandakaTransItem(ByVal userContext As UserContextData, _
                                                          ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                          ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, _
                                                          ByVal bumonGokeiShukeiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                                          ByVal index As Integer, _
                                                          ByVal transColumNo As Integer) As String
        ' Returns one department-row amount. Balance and flow types read allocation-free data,
        ' types 13 to 16 read allocation-included data, and the budget types read the department
        ' budget.
        Dim dataType As String
        Dim kessanKbn As Boolean
        Dim tempHaifuFlag As String
        Dim returnString As String = MeisaiDataDefaultString
        Dim bumonGokeiShukeiData As CZaiBumonGokeiZandakaData
        Dim targetNendoKbn As Integer
        Dim tsukisu As Integer

        dataType = shosaiRow.DataType
        kessanKbn = targetRow.KessanShiwakeKbn
        ' This is the same "0"/"1" literal as in SetMeisaiSetteiBumonZandakaString, so cache keys
        ' match between the row decision and the per-column fetch.
        If targetRow.KessanShiwakeKbn = False Then
            tempHaifuFlag = "0"
        Else
            tempHaifuFlag = "1"
        End If
        targetNendoKbn = CInt(Me.nendoKbnList.Item(transColumNo))
        tsukisu = CInt(Me.tsukisuList.Item(transColumNo))

        If dataType.Equals(DataTypeZandaka) _
        OrElse dataType.Equals(DataTypeKarikataHassei) _
        OrElse dataType.Equals(DataTypeKarikataRuikei) _
        OrElse dataType.Equals(DataTypeKashikataHassei) _
        OrElse dataType.Equals(DataTypeKashiKataRuikei) _
        OrElse dataType.Equals(DataTypeHassei) _
        OrElse dataType.Equals(DataTypeHasseiRuikei) _
        Then
            ' Department balance types read the allocation-free data set. The type 02 opening
            ' balance is not listed here, so for departments that column prints the default "0".
            bumonGokeiShukeiData = Me.GetBumonGokeiZandakaShukeiHaifuNoneData(userContext, targetNendoKbn, shosaiRow.BumonCode, tempHaifuFlag)
            ' An unknown department code gives Nothing, and the column prints "0".
            If bumonGokeiShukeiData Is Nothing Then
                returnString = "0"
            Else
                ' index is the row position from the department writer, so the same position is
                ' read from this column's year and department.
                returnString = Me.GetBumonZandakaGaku(tsukisu, kessanKbn, dataType, bumonGokeiShukeiData.C_ZaiBumonGokeiZandaka(index))
            End If

        ElseIf dataType.Equals(DataTypeHaifuGakuHassei) _
        OrElse dataType.Equals(DataTypeHaifuGakuRuikei) _
        OrElse dataType.Equals(DataTypeHasseiHaifu) _
        OrElse dataType.Equals(DataTypeHasseiRuikeiHaifu) Then
            ' Types 13 to 16 read the data set fetched with HaifuFlagExists. That data set, not a
            ' different field, is what separates 15 and 16 from 07 and 08 in GetBumonZandakaGaku.
            bumonGokeiShukeiData = Me.GetBumonGokeiZandakaShukeiHaifuExistsData(userContext, targetNendoKbn, shosaiRow.BumonCode, tempHaifuFlag)
            If bumonGokeiShukeiData Is Nothing Then
                returnString = "0"
            Else
                returnString = Me.GetBumonZandakaGaku(tsukisu, kessanKbn, dataType, bumonGokeiShukeiData.C_ZaiBumonGokeiZandaka(index))
            End If

        ElseIf dataType.Equals(DataTypeTsukiYosan) _
        OrElse dataType.Equals(DataTypeNenkanYosan) _
        OrElse dataType.Equals(DataTypeRuikeiYosan) Then
            ' 部門科目予算額を取得し、設定する
            returnString = Me.GetBumonKamokuYosan(tsukisu, kessanKbn, dataType, Me.GetBumonKamokuYosanRow(userContext, shosaiRow, targetNendoKbn, bumonGokeiShukeiRow))
        End If

        ' Fixed-cost columns also fall through here and keep "0".
        Return returnString
    End Function

    ''' <summary>
    ''' 明細:部門別集計科目 金額サブ振り分け
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="bumonGokeiShukeiRow">CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow</param>
    ''' <param name="index">添え字</param>
    ''' <param name="transColumNo">列番号</param>
    ''' <returns>String 編集済み金額(項目)</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiSetteiBumonBetsuTransItem(ByVal userContext As UserContextData, _
                                                       ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                       ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, _
                                                       ByVal bumonGokeiShukeiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                                       ByVal index As Integer, _
                                                       ByVal transColumNo As Integer) As String
        ' Summary-account counterpart of the department amount helper. The dispatch is the same,
        ' but amounts come from GetBumonZandakaShukeiGaku and from the summary budget.
        Dim dataType As String
        Dim kessanKbn As Boolean
        Dim tempHaifuFlag As String
        Dim returnString As String = MeisaiDataDefaultString
        Dim bumonGokeiShukeiData As CZaiBumonGokeiZandakaData
        Dim targetNendoKbn As Integer
        Dim tsukisu As Integer

        dataType = shosaiRow.DataType
        kessanKbn = targetRow.KessanShiwakeKbn
        ' This uses the same literals as the other department paths, so the cache is shared with
        ' them.
        If targetRow.KessanShiwakeKbn = False Then
            tempHaifuFlag = "0"
        Else
            tempHaifuFlag = "1"
        End If
        targetNendoKbn = CInt(Me.nendoKbnList.Item(transColumNo))
        tsukisu = CInt(Me.tsukisuList.Item(transColumNo))

        If dataType.Equals(DataTypeZandaka) _
        OrElse dataType.Equals(DataTypeKarikataHassei) _
        OrElse dataType.Equals(DataTypeKarikataRuikei) _
        OrElse dataType.Equals(DataTypeKashikataHassei) _
        OrElse dataType.Equals(DataTypeKashiKataRuikei) _
        OrElse dataType.Equals(DataTypeHassei) _
        OrElse dataType.Equals(DataTypeHasseiRuikei) _
        Then
            bumonGokeiShukeiData = Me.GetBumonGokeiZandakaShukeiHaifuNoneData(userContext, targetNendoKbn, shosaiRow.BumonCode, tempHaifuFlag)
            ' A department with no internal IDs prints "0".
            If bumonGokeiShukeiData Is Nothing Then
                returnString = "0"
            Else
                ' Summary rows use the same positional index into this department's data as
                ' account rows.
                returnString = Me.GetBumonZandakaShukeiGaku(tsukisu, kessanKbn, dataType, bumonGokeiShukeiData.C_ZaiBumonGokeiZandaka(index))
            End If

        ElseIf dataType.Equals(DataTypeHaifuGakuHassei) _
        OrElse dataType.Equals(DataTypeHaifuGakuRuikei) _
        OrElse dataType.Equals(DataTypeHasseiHaifu) _
        OrElse dataType.Equals(DataTypeHasseiRuikeiHaifu) Then
            bumonGokeiShukeiData = Me.GetBumonGokeiZandakaShukeiHaifuExistsData(userContext, targetNendoKbn, shosaiRow.BumonCode, tempHaifuFlag)
            If bumonGokeiShukeiData Is Nothing Then
                returnString = "0"
            Else
                returnString = Me.GetBumonZandakaShukeiGaku(tsukisu, kessanKbn, dataType, bumonGokeiShukeiData.C_ZaiBumonGokeiZandaka(index))
            End If

        ElseIf dataType.Equals(DataTypeTsukiYosan) _
        OrElse dataType.Equals(DataTypeNenkanYosan) _
        OrElse dataType.Equals(DataTypeRuikeiYosan) Then
            ' 部門集計科目予算額を取得し、設定する
            returnString = Me.GetBumonKamokuYosanShukei(tsukisu, kessanKbn, dataType, Me.GetBumonGokeiKamokuYosanRow(userContext, shosaiRow, targetNendoKbn, bumonGokeiShukeiRow))
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' 明細:補助科目 金額サブ振り分け
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="index">添え字</param>
    ''' <param name="transColumNo">列番号</param>
    ''' <returns>String 編集済み金額(項目)</returns>
    ''' <remarks></remarks>
    Private Function GetMeisaiSetteiHojoZandakaTransItem(ByVal userContext As UserContextData, _
                                                         ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                         ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, _
                                                         ByVal index As Integer, _
                                                         ByVal transColumNo As Integer) As String
        Dim dataType As String
        Dim kessanKbn As Boolean
        Dim returnString As String = MeisaiDataDefaultString
        Dim targetNendoKbn As Integer
        Dim tsukisu As Integer
        Dim hojoZandakaData As CZaiKamokuZandakaData

        dataType = shosaiRow.DataType
        kessanKbn = targetRow.KessanShiwakeKbn
        ' The year division comes from the column list, so a column with another year division
        ' reads that year's sub-account data.
        targetNendoKbn = CInt(Me.nendoKbnList.Item(transColumNo))
        tsukisu = CInt(Me.tsukisuList.Item(transColumNo))

        ' Sub-accounts support only the balance and flow types. Budget and fixed-cost columns
        ' print the default "0".
        If dataType.Equals(DataTypeZandaka) _
        OrElse dataType.Equals(DataTypeKishuZandaka) _
        OrElse dataType.Equals(DataTypeKarikataHassei) _
        OrElse dataType.Equals(DataTypeKarikataRuikei) _
        OrElse dataType.Equals(DataTypeKashikataHassei) _
        OrElse dataType.Equals(DataTypeKashiKataRuikei) _
        OrElse dataType.Equals(DataTypeHassei) _
        OrElse dataType.Equals(DataTypeHasseiRuikei) Then
            hojoZandakaData = Me.GetHojoZandakaData(userContext, targetNendoKbn)
            ' index comes from the current-year sub-account data. The year read here must list the
            ' same sub-accounts in the same order.
            returnString = Me.GetHojoZandakaGaku(tsukisu, kessanKbn, dataType, hojoZandakaData.C_ZaiKamokuZandaka(index))
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' 明細:資金繰り表 金額サブ振り分け
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="targetRow">出力表示データ行</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="index">添え字</param>
    ''' <param name="transColumNo">列番号</param>
    ''' <returns>String 編集済み金額(項目)</returns>
    ''' <remarks></remarks>
    Private Function GetShikinGuriMeisaiSetteiTransItem(ByVal userContext As UserContextData, ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, _
                                                        ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, _
                                                        ByVal index As Integer, _
                                                        ByVal transColumNo As Integer) As String
        Dim dataType As String
        Dim kessanKbn As Boolean
        Dim returnString As String = MeisaiDataDefaultString
        Dim targetNendoKbn As Integer
        Dim tsukisu As Integer
        Dim shikinGuriMeisaiData As CZaiShikinGuriMeisaiData

        dataType = shosaiRow.DataType
        kessanKbn = targetRow.KessanShiwakeKbn
        targetNendoKbn = CInt(Me.nendoKbnList.Item(transColumNo))
        tsukisu = CInt(Me.tsukisuList.Item(transColumNo))

        ' Cash flow supports only flow (07) and cumulative flow (08). Every other type prints "0".
        If dataType.Equals(DataTypeHassei) _
        OrElse dataType.Equals(DataTypeHasseiRuikei) Then
            ' The data for the column's year is cached by year division only.
            shikinGuriMeisaiData = Me.GetShikinGuriMeisaiData(userContext, targetNendoKbn)
            ' 発生額を取得し、設定する
            returnString = Me.GetShikinGuriMeisaiGaku(tsukisu, kessanKbn, dataType, shikinGuriMeisaiData.C_ZaiShikinGuriMeisai(index))
        End If
        Return returnString
    End Function

    ''' <summary>
    ''' 勘定科目残高の金額の取得
    ''' </summary>
    ''' <param name="targetTsuki">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="kamokuZandakaRow">勘定科目残高データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaGaku(ByVal targetTsuki As Integer, ByVal kessanKbn As Boolean, _
                                          ByVal dataType As String, ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As String
        ' Returns the amount for one account and data type as text. Types without a branch return
        ' "0".
        Dim returnGaku As String = "0"

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '勘定科目残高(残高)
        If dataType = DataTypeZandaka Then
            ' Month 14 gives 0 for a balance, because the balance helper has no combined case.
            returnGaku = Me.GetKamokuZandakaZandakaGaku(targetTsuki, kessanKbn, kamokuZandakaRow).ToString()

            '勘定科目残高(期首残高)
        ElseIf dataType = DataTypeKishuZandaka Then
            ' The opening balance does not depend on the month or the closing-entry flag.
            returnGaku = kamokuZandakaRow.KishuZandaka.ToString()

            '勘定科目残高(借方発生額)
        ElseIf dataType = DataTypeKarikataHassei Then
            returnGaku = Me.GetKamokuZandakaKarikataHasseiGaku(targetTsuki, kessanKbn, kamokuZandakaRow).ToString()

            '勘定科目残高(貸方発生額)
        ElseIf dataType = DataTypeKashikataHassei Then
            returnGaku = Me.GetKamokuZandakaKashikataHasseiGaku(targetTsuki, kessanKbn, kamokuZandakaRow).ToString()

            '勘定科目残高(発生額)
        ElseIf dataType = DataTypeHassei Then
            returnGaku = Me.GetKamokuZandakaHasseiGaku(targetTsuki, kessanKbn, kamokuZandakaRow).ToString()

            '勘定科目残高(借方累計)
        ElseIf dataType = DataTypeKarikataRuikei Then
            tempGaku = 0
            ' The cumulative figures add the monthly values from 1 up to the column's month.
            ' Example: month 3 gives months 1 + 2 + 3. Month 0 gives 0.
            For tempNTsukisu = 1 To targetTsuki
                tempGaku = tempGaku + Me.GetKamokuZandakaKarikataHasseiGaku(tempNTsukisu, kessanKbn, kamokuZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '勘定科目残高(貸方累計)
        ElseIf dataType = DataTypeKashiKataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetTsuki
                ' Every month in the loop makes the same closing-entry choice, so a cumulative
                ' figure never mixes plain and KessanNashi fields.
                tempGaku = tempGaku + Me.GetKamokuZandakaKashikataHasseiGaku(tempNTsukisu, kessanKbn, kamokuZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '勘定科目残高(発生累計)
        ElseIf dataType = DataTypeHasseiRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetTsuki
                tempGaku = tempGaku + Me.GetKamokuZandakaHasseiGaku(tempNTsukisu, kessanKbn, kamokuZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 勘定科目予算の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="kamokuYosanRow">勘定科目予算データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuYosan(ByVal targetNTsukisu As Integer, ByVal dataType As String, _
                                         ByVal kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow) As String
        ' Returns the budget text for the three budget types. A missing budget row gives "0".
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If kamokuYosanRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '月次予算
        If dataType.Equals(DataTypeTsukiYosan) Then
            ' Budgets hold twelve months, so the monthly budget for the closing month 13 is 0.
            If targetNTsukisu = TsukiSu13 Then
                returnGaku = "0"
            Else
                ' Month 14 also reaches this line and gives 0, because the monthly budget helper
                ' has no case above 12.
                returnGaku = Me.GetkamokuYosanYosanGaku(targetNTsukisu, kamokuYosanRow).ToString()
            End If

            '年間予算
        ElseIf dataType.Equals(DataTypeNenkanYosan) Then
            tempGaku = 0
            ' The annual budget is the sum of months 1 to 12, whatever the column's month.
            For tempNTsukisu = 1 To TsukiSu12
                ' Example: twelve monthly budgets of 100 give an annual budget of 1200.
                tempGaku = tempGaku + Me.GetkamokuYosanYosanGaku(tempNTsukisu, kamokuYosanRow)
            Next
            returnGaku = tempGaku.ToString()

            '累計予算
        ElseIf dataType.Equals(DataTypeRuikeiYosan) Then
            tempGaku = 0
            ' For month 13 the cumulative budget equals the annual budget. For 14, the loop adds
            ' nothing for months 13 and 14, so it also equals the annual budget.
            If targetNTsukisu = TsukiSu13 Then
                targetNTsukisu = TsukiSu12
            End If
            For tempNTsukisu = 1 To targetNTsukisu
                ' Example: month 4 adds the budgets of months 1 to 4.
                tempGaku = tempGaku + Me.GetkamokuYosanYosanGaku(tempNTsukisu, kamokuYosanRow)
            Next
            returnGaku = tempGaku.ToString()
        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 集計科目残高の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="gokeikamokuZandakaRow">集計科目残高データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                               ByVal dataType As String, ByVal gokeikamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As String
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If gokeikamokuZandakaRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '集計科目残高(残高)
        If dataType = DataTypeZandaka Then
            returnGaku = Me.GetGokeiKamokuZandakaZandakaGaku(targetNTsukisu, kessanKbn, gokeikamokuZandakaRow).ToString()

            '集計科目残高(借方発生額)
        ElseIf dataType = DataTypeKarikataHassei Then
            returnGaku = Me.GetGokeiKamokuZandakaKarikataHasseiGaku(targetNTsukisu, kessanKbn, gokeikamokuZandakaRow).ToString()

            '集計科目残高(貸方発生額)
        ElseIf dataType = DataTypeKashikataHassei Then
            returnGaku = Me.GetGokeiKamokuZandakaKashikataHasseiGaku(targetNTsukisu, kessanKbn, gokeikamokuZandakaRow).ToString()

            '集計科目残高(発生額)
        ElseIf dataType = DataTypeHassei Then
            returnGaku = Me.GetGokeiKamokuZandakaHasseiGaku(targetNTsukisu, kessanKbn, gokeikamokuZandakaRow).ToString()

            '集計科目残高(借方累計)
        ElseIf dataType = DataTypeKarikataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetGokeiKamokuZandakaKarikataHasseiGaku(tempNTsukisu, kessanKbn, gokeikamokuZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '集計科目残高(貸方累計)
        ElseIf dataType = DataTypeKashiKataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetGokeiKamokuZandakaKashikataHasseiGaku(tempNTsukisu, kessanKbn, gokeikamokuZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '集計科目残高(発生累計)
        ElseIf dataType = DataTypeHasseiRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetGokeiKamokuZandakaHasseiGaku(tempNTsukisu, kessanKbn, gokeikamokuZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 集計科目予算の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="gokeiKamokuYosanRow">集計科目予算データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosan(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                         ByVal dataType As String, ByVal gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow) As String
        ' Follows the same rules as the account budget, applied to summary budget rows. The budget
        ' amounts do not depend on the closing-entry choice.
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If gokeiKamokuYosanRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '月次予算
        If dataType.Equals(DataTypeTsukiYosan) Then
            If targetNTsukisu = TsukiSu13 Then
                returnGaku = "0"
            Else
                returnGaku = Me.GetGokeikamokuYosanYosanGaku(targetNTsukisu, gokeiKamokuYosanRow).ToString()
            End If

            '年間予算
        ElseIf dataType.Equals(DataTypeNenkanYosan) Then
            tempGaku = 0
            For tempNTsukisu = 1 To TsukiSu12
                tempGaku = tempGaku + Me.GetGokeikamokuYosanYosanGaku(tempNTsukisu, gokeiKamokuYosanRow)
            Next
            returnGaku = tempGaku.ToString()

            '累計予算
        ElseIf dataType.Equals(DataTypeRuikeiYosan) Then
            tempGaku = 0
            If targetNTsukisu = TsukiSu13 Then
                targetNTsukisu = TsukiSu12
            End If
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetGokeikamokuYosanYosanGaku(tempNTsukisu, gokeiKamokuYosanRow)
            Next
            returnGaku = tempGaku.ToString()
        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 勘定科目残高データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>CZaiKamokuZandakaData</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuZandakaData
        ' Results are cached per kiKbn for the life of one GetResultData call and shared between
        ' all files in that call. Keys do not include the office or the client. The table is only
        ' cleared by DisposeData, so one instance must not serve another client before that runs.
        If kamokuZandakaHashtable Is Nothing Then
            kamokuZandakaHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim kamokuZandakaData As CZaiKamokuZandakaData
        ' すでに情報取得がある場合、それを返却する
        If kamokuZandakaHashtable.ContainsKey(kiKbn) Then
            ' A cached entry is the same object each time, so all files in the call read one
            ' shared data set per year division.
            kamokuZandakaData = CType(kamokuZandakaHashtable(kiKbn), CZaiKamokuZandakaData)
        Else
            ' 勘定科目残高データの取得
            Dim kamokuZandakaLogic As New ZaiFw2ZandakaLogic
            kamokuZandakaData = kamokuZandakaLogic.GetKamokuZandakaInfo(userContext, kiKbn, Nothing, Nothing, 0)
            kamokuZandakaHashtable.Add(kiKbn, kamokuZandakaData)
        End If
        Return kamokuZandakaData
    End Function

    ''' <summary>
    ''' 集計科目残高データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>CZaiGokeiKamokuZandakaData</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiGokeiKamokuZandakaData
        ' This follows the same per-kiKbn caching rule as the account balances. The cache is
        ' shared across files and cleared only by DisposeData.
        If gokeiKamokuZandakaHashtable Is Nothing Then
            gokeiKamokuZandakaHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData
        ' すでに情報取得がある場合、それを返却する
        If gokeiKamokuZandakaHashtable.ContainsKey(kiKbn) Then
            gokeiKamokuZandakaData = CType(gokeiKamokuZandakaHashtable(kiKbn), CZaiGokeiKamokuZandakaData)
        Else
            ' 集計科目残高データの取得
            Dim kamokuZandakaLogic As New ZaiFw2ZandakaLogic
            gokeiKamokuZandakaData = kamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, kiKbn)
            gokeiKamokuZandakaHashtable.Add(kiKbn, gokeiKamokuZandakaData)
        End If
        Return gokeiKamokuZandakaData
    End Function

    ''' <summary>
    ''' 勘定科目予算データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>CZaiKamokuYosanData</returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuYosanData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuYosanData
        ' Budgets are cached per kiKbn and shared by every file in the call.
        If kanjoKamokuYosanHashtable Is Nothing Then
            kanjoKamokuYosanHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim kamokuYosanData As CZaiKamokuYosanData
        ' すでに情報取得がある場合、それを返却する
        If kanjoKamokuYosanHashtable.ContainsKey(kiKbn) Then
            kamokuYosanData = CType(kanjoKamokuYosanHashtable(kiKbn), CZaiKamokuYosanData)
        Else
            ' 勘定科目予算データの取得
            Dim kamokuYosanLogic As New ZaiMsYosanLogic
            kamokuYosanData = kamokuYosanLogic.GetKamokuYosanInfo(userContext, kiKbn)
            kanjoKamokuYosanHashtable.Add(kiKbn, kamokuYosanData)
        End If
        Return kamokuYosanData
    End Function

    ''' <summary>
    ''' 集計科目予算データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>CZaiGokeiKamokuYosanData</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosanData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiGokeiKamokuYosanData
        ' Summary budgets are cached per kiKbn and shared by every file in the call.
        If gokeiKamokuYosanHashtable Is Nothing Then
            gokeiKamokuYosanHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim gokeiYosanData As CZaiGokeiKamokuYosanData
        ' すでに情報取得がある場合、それを返却する
        If gokeiKamokuYosanHashtable.ContainsKey(kiKbn) Then
            gokeiYosanData = CType(gokeiKamokuYosanHashtable(kiKbn), CZaiGokeiKamokuYosanData)
        Else
            ' 集計科目予算データの取得
            Dim kamokuYosanLogic As New ZaiMsYosanLogic
            gokeiYosanData = kamokuYosanLogic.GetGokeiKamokuYosanInfo(userContext, kiKbn)
            gokeiKamokuYosanHashtable.Add(kiKbn, gokeiYosanData)
        End If
        Return gokeiYosanData
    End Function

    ''' <summary>
    ''' 固定費率データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>ZaiKoteihiHiritsuData</returns>
    ''' <remarks></remarks>
    Private Function GetKoteihiHiritsuData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As ZaiKoteihiHiritsuData
        ' Fixed-cost rates are cached per kiKbn and shared by every file in the call.
        If koteihiHiritsuHashtable Is Nothing Then
            koteihiHiritsuHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim koteihiData As ZaiKoteihiHiritsuData
        ' すでに情報取得がある場合、それを返却する
        If koteihiHiritsuHashtable.ContainsKey(kiKbn) Then
            koteihiData = CType(koteihiHiritsuHashtable(kiKbn), ZaiKoteihiHiritsuData)
        Else
            ' 固定費率データの取得
            koteihiData = kaikeiDataChushutsuDac.GetKoteiHiritsuData(userContext, kiKbn)
            koteihiHiritsuHashtable.Add(kiKbn, koteihiData)
        End If
        Return koteihiData
    End Function

    ''' <summary>
    ''' 部門科目予算データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <returns>CZaiBumonKamokuYosanData</returns>
    ''' <remarks></remarks>
    Private Function GetBumonKamokuYosanData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal bumonCode As String) As CZaiBumonKamokuYosanData
        ' The key is the year division plus the department code, so columns with the same year and
        ' department share one query.
        If bumonKamokuYosanHashtable Is Nothing Then
            bumonKamokuYosanHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim bumonKamokuYosanData As CZaiBumonKamokuYosanData
        ' すでに情報取得がある場合、それを返却する
        If bumonKamokuYosanHashtable.ContainsKey(kiKbn.ToString() + bumonCode) Then
            ' Example key: kiKbn 1 and department code "A01" give "1A01". The result is cached per
            ' year and department for the rest of the call.
            bumonKamokuYosanData = CType(bumonKamokuYosanHashtable(kiKbn.ToString() + bumonCode), CZaiBumonKamokuYosanData)
        Else
            ' 部門予算のために相似の複数部門内部ID IN形式の生成
            Dim returnIds() As Integer
            returnIds = Me.GetBumonNaibuID(userContext, bumonCode)
            ' Nothing is returned without being cached, so a code with no internal IDs is looked
            ' up again on every call. Callers treat Nothing as "no department" and print 0.
            If returnIds Is Nothing Then
                Return Nothing
            Else
                ' 部門科目予算データの取得
                Dim bumonYosanLogic As New ZaiMsYosanLogic
                ' All internal IDs for the code are passed together, so the budget covers the
                ' whole department code.
                bumonKamokuYosanData = bumonYosanLogic.GetBumonYosanInfo(userContext, returnIds, kiKbn)
                bumonKamokuYosanHashtable.Add(kiKbn.ToString() + bumonCode, bumonKamokuYosanData)
            End If
        End If
        Return bumonKamokuYosanData
    End Function

    ''' <summary>
    ''' 集計部門科目残高データを取得する 配賦無し
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="kessanShiwake">決算処理区分</param>
    ''' <returns>CZaiBumonGokeiZandakaData</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiZandakaShukeiHaifuNoneData(ByVal userContext As UserContextData, _
                                                             ByVal kiKbn As Integer, _
                                                             ByVal bumonCode As String, _
                                                             ByVal kessanShiwake As String) As CZaiBumonGokeiZandakaData

        ' ハッシュテーブルの生成
        If bumonGokeiZandakaShukeiHaifuNoneHashtable Is Nothing Then
            bumonGokeiZandakaShukeiHaifuNoneHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim bumonGokeiZandakaShukeiHaifuNoneData As CZaiBumonGokeiZandakaData
        ' すでに情報取得がある場合、それを返却する
        If bumonGokeiZandakaShukeiHaifuNoneHashtable.ContainsKey(kiKbn.ToString() + kessanShiwake + bumonCode) Then
            ' Example key: kiKbn 1, kessanShiwake "0" and department code "A01" give "10A01". The
            ' allocation-free and allocation-included results are kept in separate tables, so the
            ' same key can exist in both.
            bumonGokeiZandakaShukeiHaifuNoneData = CType(bumonGokeiZandakaShukeiHaifuNoneHashtable(kiKbn.ToString() + kessanShiwake + bumonCode), CZaiBumonGokeiZandakaData)
        Else
            ' 部門選択による相似部門群の部門内部ID配列の取得
            Dim bumonNaibuIDs As Integer()
            bumonNaibuIDs = Me.GetBumonNaibuID(userContext, bumonCode)

            ' 該当部門がない場合は集計対象にしない
            If bumonNaibuIDs Is Nothing Then
                ' Unknown codes are not cached, so the lookup repeats on every call for that code.
                Return Nothing
            End If

            ' 部門集計残高検索を集計関数で行う
            Dim kamokuZandakaLogic As New ZaiFw2ZandakaLogic

            ' All internal IDs that share the department code are summed in one query, so the
            ' figures are for the whole code, not for a single ID.
            bumonGokeiZandakaShukeiHaifuNoneData = kamokuZandakaLogic.GetGokeiBumonZandakaInfo(userContext, kiKbn, bumonNaibuIDs, kessanShiwake, HaifuFlagNone)
            bumonGokeiZandakaShukeiHaifuNoneHashtable.Add(kiKbn.ToString() + kessanShiwake + bumonCode, bumonGokeiZandakaShukeiHaifuNoneData)
        End If

        Return bumonGokeiZandakaShukeiHaifuNoneData
    End Function


    ''' <summary>
    ''' 集計部門科目残高データを取得する 配賦有り
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="kessanShiwake">決算処理区分</param>
    ''' <returns>CZaiBumonGokeiZandakaData</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiZandakaShukeiHaifuExistsData(ByVal userContext As UserContextData, _
                                                               ByVal kiKbn As Integer, _
                                                               ByVal bumonCode As String, _
                                                               ByVal kessanShiwake As String) As CZaiBumonGokeiZandakaData
        ' ハッシュテーブルの生成
        If bumonGokeiZandakaShukeiHaifuExistsHashtable Is Nothing Then
            bumonGokeiZandakaShukeiHaifuExistsHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim bumonGokeiZandakaShukeiHaifuExistsData As CZaiBumonGokeiZandakaData
        ' すでに情報取得がある場合、それを返却する
        If bumonGokeiZandakaShukeiHaifuExistsHashtable.ContainsKey(kiKbn.ToString() + kessanShiwake + bumonCode) Then
            bumonGokeiZandakaShukeiHaifuExistsData = CType(bumonGokeiZandakaShukeiHaifuExistsHashtable(kiKbn.ToString() + kessanShiwake + bumonCode), CZaiBumonGokeiZandakaData)
        Else
            ' 部門選択による相似部門群の部門内部ID配列の取得
            Dim bumonNaibuIDs As Integer()
            bumonNaibuIDs = Me.GetBumonNaibuID(userContext, bumonCode)

            ' 該当部門がない場合は集計対象にしない
            If bumonNaibuIDs Is Nothing Then
                Return Nothing
            End If

            ' 部門集計残高検索を集計関数で行う
            Dim kamokuZandakaLogic As New ZaiFw2ZandakaLogic
            ' This is the same query as the allocation-free variant, with HaifuFlagExists. It
            ' feeds the types 13 to 16.
            bumonGokeiZandakaShukeiHaifuExistsData = kamokuZandakaLogic.GetGokeiBumonZandakaInfo(userContext, kiKbn, _
                                                                    bumonNaibuIDs, kessanShiwake, HaifuFlagExists)
            bumonGokeiZandakaShukeiHaifuExistsHashtable.Add(kiKbn.ToString() + kessanShiwake + bumonCode, bumonGokeiZandakaShukeiHaifuExistsData)
        End If
        Return bumonGokeiZandakaShukeiHaifuExistsData
    End Function

    ''' <summary>
    ''' 部門集計科目予算データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <returns>CZaiBumonGokeiKamokuYosanData</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiKamokuYosanShukeiData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal bumonCode As String) As CZaiBumonGokeiKamokuYosanData
        ' This is keyed on year plus department code like the account budget cache. A code with no
        ' internal IDs is not cached.
        If bumonGokeiKamokuYosanShukeiHashtable Is Nothing Then
            bumonGokeiKamokuYosanShukeiHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim bumonYosanData As CZaiBumonGokeiKamokuYosanData
        ' すでに情報取得がある場合、それを返却する
        If bumonGokeiKamokuYosanShukeiHashtable.ContainsKey(kiKbn.ToString() + bumonCode) Then
            bumonYosanData = CType(bumonGokeiKamokuYosanShukeiHashtable(kiKbn.ToString() + bumonCode), CZaiBumonGokeiKamokuYosanData)
        Else
            ' 部門予算のために相似の複数部門内部ID IN形式の生成
            Dim returnIds() As Integer
            returnIds = Me.GetBumonNaibuID(userContext, bumonCode)

            ' 該当部門がない場合は集計対象にしない
            If returnIds Is Nothing Then
                Return Nothing
            Else
                ' 部門集計科目予算の取得
                Dim bumonYosanLogic As New ZaiMsYosanLogic
                ' All internal IDs for the code are passed together.
                bumonYosanData = bumonYosanLogic.GetGokeiBumonYosanInfo(userContext, returnIds, kiKbn)
                bumonGokeiKamokuYosanShukeiHashtable.Add(kiKbn.ToString() + bumonCode, bumonYosanData)
            End If
        End If
        Return bumonYosanData
    End Function

    ''' <summary>
    ''' 補助科目残高データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>CZaiKamokuZandakaData</returns>
    ''' <remarks></remarks>
    Private Function GetHojoZandakaData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuZandakaData
        ' Sub-account balances are cached per kiKbn. The current-year entry also drives which rows
        ' are written.
        If hojoZandakaHashtable Is Nothing Then
            hojoZandakaHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim hojoZandakaData As CZaiKamokuZandakaData
        ' すでに情報取得がある場合、それを返却する
        If hojoZandakaHashtable.ContainsKey(kiKbn) Then
            hojoZandakaData = CType(hojoZandakaHashtable(kiKbn), CZaiKamokuZandakaData)
        Else
            ' 補助科目残高データの取得
            Dim kamokuZandakaLogic As New ZaiFw2ZandakaLogic
            hojoZandakaData = kamokuZandakaLogic.GetHojoZandakaInfo(userContext, kiKbn, Nothing, Nothing, 0)
            hojoZandakaHashtable.Add(kiKbn, hojoZandakaData)
        End If
        Return hojoZandakaData
    End Function

    ''' <summary>
    ''' 資金繰り表データを取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>CZaiShikinGuriMeisaiData </returns>
    ''' <remarks></remarks>
    Private Function GetShikinGuriMeisaiData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiShikinGuriMeisaiData
        ' The key is kiKbn only. The industry division passed to the query is fixed for the whole
        ' call by InitData, so it does not need to be part of the key.
        If shikinGuriMeisaiHashtable Is Nothing Then
            shikinGuriMeisaiHashtable = New Hashtable
        End If

        ' 戻り値の生成
        Dim shikinGuriMeisaiData As CZaiShikinGuriMeisaiData
        ' すでに情報取得がある場合、それを返却する
        If shikinGuriMeisaiHashtable.ContainsKey(kiKbn) Then
            shikinGuriMeisaiData = CType(shikinGuriMeisaiHashtable(kiKbn), CZaiShikinGuriMeisaiData)
        Else
            ' 資金繰り表データの取得
            shikinGuriMeisaiData = kaikeiDataChushutsuDac.GetShikinGuriMeisaiData(userContext, shikinguriGyoshuKbn, kiKbn)
            shikinGuriMeisaiHashtable.Add(kiKbn, shikinGuriMeisaiData)
        End If
        Return shikinGuriMeisaiData
    End Function

    ''' <summary>
    ''' 勘定科目予算データ行を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kamokuZandakaRow">勘定科目残高データ行</param>
    ''' <returns>CZaiKamokuYosanData.C_ZaiKamokuYosanRow 科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuYosanRow(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
        ' Finds the budget row for an account by internal ID, in the column's year. The account
        ' row comes from the current year, so budgets still match when another year lists its
        ' accounts in a different order.
        Dim kanjoKamokuYosanData As CZaiKamokuYosanData
        Dim targetkamokuYosanRows() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        '勘定科目予算データを取得
        kanjoKamokuYosanData = GetKanjoKamokuYosanData(userContext, kiKbn)
        ' 科目と同じ科目内部IDのデータを求める
        targetkamokuYosanRows = CType(kanjoKamokuYosanData.C_ZaiKamokuYosan.Select("KamokuNaibuID = " & kamokuZandakaRow.KamokuNaibuID), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

        ' The first budget row with the same internal ID is used. No row gives Nothing, which the
        ' budget helper turns into "0".
        If targetkamokuYosanRows.Length > 0 Then
            Return targetkamokuYosanRows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 集計科目予算データ行を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="gokeiKamokuZandakaRow">集計科目残高データ行</param>
    ''' <returns>CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow 集計科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosanRow(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
        ' Finds the summary budget row by GokeiNaibuID, in the column's year.
        Dim gokeiKamokuYosanData As CZaiGokeiKamokuYosanData
        Dim targetGokeiKamokuYosanRows() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow

        '集計科目予算データを取得
        gokeiKamokuYosanData = GetGokeiKamokuYosanData(userContext, kiKbn)
        ' 集計科目残高と同じ集計科目内部IDを求める
        targetGokeiKamokuYosanRows = CType(gokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.Select("GokeiNaibuID = " & gokeiKamokuZandakaRow.GokeiNaibuID), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

        ' The first match is used. No row means the summary budget columns print "0".
        If targetGokeiKamokuYosanRows.Length > 0 Then
            Return targetGokeiKamokuYosanRows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 部門科目予算データ行を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonGokeiShukeiRow">部門集計科目残高データ行</param>
    ''' <returns>CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow</returns>
    ''' <remarks></remarks>
    Private Function GetBumonKamokuYosanRow(ByVal userContext As UserContextData, ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, ByVal kiKbn As Integer, ByVal bumonGokeiShukeiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow
        ' Finds the department budget row whose KamokuNaibuID equals the department row's
        ' GokeiNaibuID, within the budget for the column's year and department.
        Dim bumonKamokuYosanData As CZaiBumonKamokuYosanData
        Dim targetBumonKamokuYosanrow() As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow

        ' 部門科目予算データを取得
        bumonKamokuYosanData = GetBumonKamokuYosanData(userContext, kiKbn, shosaiRow.BumonCode)
        ' A missing department returns here, before bumonGokeiShukeiRow is used. Both Nothing
        ' cases come from GetBumonNaibuID finding no IDs for the same code.
        If bumonKamokuYosanData Is Nothing Then Return Nothing

        ' 部門科目残高と科目内部IDが一致する予算を求める
        targetBumonKamokuYosanrow = CType(bumonKamokuYosanData.C_ZaiBumonKamokuYosan.Select("KamokuNaibuID = " & bumonGokeiShukeiRow.GokeiNaibuID), CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow())
        If targetBumonKamokuYosanrow.Length > 0 Then
            Return targetBumonKamokuYosanrow(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 部門集計科目予算データ行を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="shosaiRow">出力表示項目行</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonGokeiShukeiRow">部門集計科目残高データ行</param>
    ''' <returns>CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiKamokuYosanRow(ByVal userContext As UserContextData, ByVal shosaiRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow, ByVal kiKbn As Integer, ByVal bumonGokeiShukeiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' The same lookup for summary budgets, matched on GokeiNaibuID.
        Dim bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData
        Dim targetBumonGokeiKamokuYosanrow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' 部門集計科目予算データを取得
        bumonGokeiKamokuYosanData = GetBumonGokeiKamokuYosanShukeiData(userContext, kiKbn, shosaiRow.BumonCode)
        ' This returns before bumonGokeiShukeiRow is read when the department has no internal IDs,
        ' for the same reason as in GetBumonKamokuYosanRow.
        If bumonGokeiKamokuYosanData Is Nothing Then Return Nothing

        ' 部門集計科目残高と集計科目内部IDが一致する予算を求める
        targetBumonGokeiKamokuYosanrow = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select("GokeiNaibuID = " & bumonGokeiShukeiRow.GokeiNaibuID), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())
        ' The first match is used. No row means "0".
        If targetBumonGokeiKamokuYosanrow.Length > 0 Then
            Return targetBumonGokeiKamokuYosanrow(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 勘定科目データ行を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="bumonGokeiZandakaRow">部門集計科目残高データ行</param>
    ''' <returns>ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow</returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuRow(ByVal userContext As UserContextData, ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kanjyoKamokuRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' Loaded lazily on first use and kept until DisposeData.
        If kanjoKamokuData Is Nothing Then
            ' The master is read by office ID and client ID.
            Dim kanjoKamokuDac As New ZaiKanjoKamokuDac
            kanjoKamokuData = kanjoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        End If
        ' This looks up the account master by the department row's GokeiNaibuID, so it relies on
        ' that field holding the account's internal ID. The master is loaded once per call and
        ' cleared in DisposeData.
        kanjyoKamokuRows = CType(kanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & bumonGokeiZandakaRow.GokeiNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        If kanjyoKamokuRows.Length > 0 Then
            Return kanjyoKamokuRows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 集計科目データ行を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="bumonZandakaRow">部門集計科目残高データ行</param>
    ''' <returns>ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuRow(ByVal userContext As UserContextData, ByVal bumonZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        Dim gokeiKamokuRows() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

        ' Loaded lazily on first use and kept until DisposeData.
        If gokeikamokuData Is Nothing Then
            ' The summary account master is loaded once per GetResultData call and then reused for
            ' every row and file.
            gokeikamokuData = kaikeiDataChushutsuDac.GetGoukeiKamokuData(userContext)
        End If
        gokeiKamokuRows = CType(gokeikamokuData.M_ZaiGokeiKamoku.Select("GokeiNaibuID = " & bumonZandakaRow.GokeiNaibuID), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        ' The first match is used. With no match, the debit/credit and BS/PL columns are left
        ' blank.
        If gokeiKamokuRows.Length > 0 Then
            Return gokeiKamokuRows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 部門の人数データの取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="targetBumonNinzuRow">ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow</param>
    ''' <returns>decimal 人数</returns>
    ''' <remarks></remarks>
    Private Function GetBumonNinzu(ByVal targetNTsukisu As Integer, ByVal targetBumonNinzuRow As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow) As Decimal
        Dim tempbumonNinzu As Decimal = 0
        ' Months outside 1 to 13 give 0. That includes 0, which GetNTsukisu returns when the month
        ' cannot be found.
        Select Case targetNTsukisu
            Case 1
                ' Example: targetNTsukisu 5 returns Tsuki5.
                tempbumonNinzu = targetBumonNinzuRow.Tsuki1
            Case 2
                tempbumonNinzu = targetBumonNinzuRow.Tsuki2
            Case 3
                tempbumonNinzu = targetBumonNinzuRow.Tsuki3
            Case 4
                tempbumonNinzu = targetBumonNinzuRow.Tsuki4
            Case 5
                tempbumonNinzu = targetBumonNinzuRow.Tsuki5
            Case 6
                tempbumonNinzu = targetBumonNinzuRow.Tsuki6
            Case 7
                tempbumonNinzu = targetBumonNinzuRow.Tsuki7
            Case 8
                tempbumonNinzu = targetBumonNinzuRow.Tsuki8
            Case 9
                tempbumonNinzu = targetBumonNinzuRow.Tsuki9
            Case 10
                tempbumonNinzu = targetBumonNinzuRow.Tsuki10
            Case 11
                tempbumonNinzu = targetBumonNinzuRow.Tsuki11
            Case 12
                tempbumonNinzu = targetBumonNinzuRow.Tsuki12
            Case 13
                tempbumonNinzu = targetBumonNinzuRow.Tsuki13
        End Select
        Return tempbumonNinzu
    End Function


    ''' <summary>
    ''' 全社人数データの取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="targetZenshaNinzuRow">個々の年度の全社人数行</param>
    ''' <returns>decimal 人数</returns>
    ''' <remarks></remarks>
    Private Function GetZenshaNinzu(ByVal targetNTsukisu As Integer, ByVal targetZenshaNinzuRow As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow) As Decimal
        Dim tempZenshaNinzu As Decimal = 0
        ' Months outside 1 to 13 give 0, for the same reason as for departments.
        Select Case targetNTsukisu
            Case 1
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki1
            Case 2
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki2
            Case 3
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki3
            Case 4
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki4
            Case 5
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki5
            Case 6
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki6
            Case 7
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki7
            Case 8
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki8
            Case 9
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki9
            Case 10
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki10
            Case 11
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki11
            Case 12
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki12
            Case 13
                tempZenshaNinzu = targetZenshaNinzuRow.Tsuki13
        End Select
        Return tempZenshaNinzu
    End Function

    ''' <summary>
    ''' 勘定科目残高の残高部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="kamokuZandakaRow">勘定科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaZandakaGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn True reads the plain fields, and False reads the KessanNashi fields. Months
        ' outside 1 to 13 give 0, including the combined month 14.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka1
                Else
                    tempGaku = kamokuZandakaRow.Zandaka1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka2
                Else
                    tempGaku = kamokuZandakaRow.Zandaka2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka3
                Else
                    tempGaku = kamokuZandakaRow.Zandaka3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka4
                Else
                    tempGaku = kamokuZandakaRow.Zandaka4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka5
                Else
                    tempGaku = kamokuZandakaRow.Zandaka5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka6
                Else
                    tempGaku = kamokuZandakaRow.Zandaka6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka7
                Else
                    tempGaku = kamokuZandakaRow.Zandaka7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka8
                Else
                    tempGaku = kamokuZandakaRow.Zandaka8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka9
                Else
                    tempGaku = kamokuZandakaRow.Zandaka9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka10
                Else
                    tempGaku = kamokuZandakaRow.Zandaka10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka11
                Else
                    tempGaku = kamokuZandakaRow.Zandaka11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka12
                Else
                    tempGaku = kamokuZandakaRow.Zandaka12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.Zandaka13
                Else
                    tempGaku = kamokuZandakaRow.Zandaka13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 勘定科目残高の借方発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="kamokuZandakaRow">勘定科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaKarikataHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn selects the plain or KessanNashi field. Month 14 adds months 12 and 13. Other
        ' months outside 1 to 14 give 0.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku1
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku2
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku3
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku4
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku5
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku6
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku7
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku8
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku9
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku10
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku11
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku12
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku13
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku12 + kamokuZandakaRow.KarikataHasseiGaku13
                Else
                    tempGaku = kamokuZandakaRow.KarikataHasseiGaku12KessanNashi + kamokuZandakaRow.KarikataHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 勘定科目残高の貸方発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="kamokuZandakaRow">勘定科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaKashikataHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' The same field rule applies as for debit flows. Month 14 is the sum of months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku1
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku2
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku3
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku4
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku5
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku6
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku7
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku8
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku9
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku10
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku11
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku12
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku13
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku12 + kamokuZandakaRow.KashikataHasseiGaku13
                Else
                    tempGaku = kamokuZandakaRow.KashikataHasseiGaku12KessanNashi + kamokuZandakaRow.KashikataHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 勘定科目残高の発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="kamokuZandakaRow">勘定科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' The same field rule applies. Month 14 adds the month 12 and month 13 flows.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku1
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku2
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku3
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku4
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku5
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku6
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku7
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku8
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku9
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku10
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku11
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku12
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku13
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = kamokuZandakaRow.HasseiGaku12 + kamokuZandakaRow.HasseiGaku13
                Else
                    tempGaku = kamokuZandakaRow.HasseiGaku12KessanNashi + kamokuZandakaRow.HasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 勘定科目予算の予算額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kamokuYosanRow">勘定科目予算データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetkamokuYosanYosanGaku(ByVal targetNTsukisu As Integer, ByVal kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow) As Decimal
        Dim tempGaku As Decimal = 0

        ' 科目予算がない場合は0
        If kamokuYosanRow Is Nothing Then Return tempGaku

        ' Only months 1 to 12 carry a budget. 13, 14 and 0 give 0.
        Select Case targetNTsukisu
            Case 1
                tempGaku = kamokuYosanRow.YosanGaku1
            Case 2
                tempGaku = kamokuYosanRow.YosanGaku2
            Case 3
                tempGaku = kamokuYosanRow.YosanGaku3
            Case 4
                tempGaku = kamokuYosanRow.YosanGaku4
            Case 5
                tempGaku = kamokuYosanRow.YosanGaku5
            Case 6
                tempGaku = kamokuYosanRow.YosanGaku6
            Case 7
                tempGaku = kamokuYosanRow.YosanGaku7
            Case 8
                tempGaku = kamokuYosanRow.YosanGaku8
            Case 9
                tempGaku = kamokuYosanRow.YosanGaku9
            Case 10
                tempGaku = kamokuYosanRow.YosanGaku10
            Case 11
                tempGaku = kamokuYosanRow.YosanGaku11
            Case 12
                tempGaku = kamokuYosanRow.YosanGaku12
            Case Else
                tempGaku = 0
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 集計科目残高の残高部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="gokeikamokuZandakaRow">集計科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaZandakaGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal gokeikamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the plain or KessanNashi balance. Months outside 1 to 13, including 14,
        ' give 0.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka1
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka2
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka3
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka4
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka5
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka6
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka7
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka8
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka9
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka10
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka11
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka12
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.Zandaka13
                Else
                    tempGaku = gokeikamokuZandakaRow.Zandaka13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 集計科目残高の借方発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="gokeikamokuZandakaRow">集計科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaKarikataHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal gokeikamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku1
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku2
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku3
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku4
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku5
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku6
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku7
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku8
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku9
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku10
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku11
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku12
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku13
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku12 + gokeikamokuZandakaRow.KarikataHasseiGaku13
                Else
                    tempGaku = gokeikamokuZandakaRow.KarikataHasseiGaku12KessanNashi + gokeikamokuZandakaRow.KarikataHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 集計科目残高の貸方発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="gokeikamokuZandakaRow">集計科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaKashikataHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal gokeikamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku1
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku2
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku3
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku4
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku5
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku6
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku7
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku8
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku9
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku10
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku11
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku12
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku13
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku12 + gokeikamokuZandakaRow.KashikataHasseiGaku13
                Else
                    tempGaku = gokeikamokuZandakaRow.KashikataHasseiGaku12KessanNashi + gokeikamokuZandakaRow.KashikataHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 集計科目残高の発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="gokeiKamokuZandakaRow">集計科目残高データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, ByVal gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku1
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku2
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku3
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku4
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku5
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku6
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku7
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku8
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku9
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku10
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku11
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku12
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku13
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku12 + gokeiKamokuZandakaRow.HasseiGaku13
                Else
                    tempGaku = gokeiKamokuZandakaRow.HasseiGaku12KessanNashi + gokeiKamokuZandakaRow.HasseiGaku13KessanNashi
                End If
        End Select

        Return tempGaku
    End Function

    ''' <summary>
    ''' 集計科目予算の予算額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="gokeiKamokuYosanRow">集計科目予算データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetGokeikamokuYosanYosanGaku(ByVal targetNTsukisu As Integer, ByVal gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow) As Decimal
        Dim tempGaku As Decimal = 0

        ' The caller has already returned "0" for a Nothing row, so the row is read without a
        ' check.
        Select Case targetNTsukisu
            Case 1
                tempGaku = gokeiKamokuYosanRow.YosanGaku1
            Case 2
                tempGaku = gokeiKamokuYosanRow.YosanGaku2
            Case 3
                tempGaku = gokeiKamokuYosanRow.YosanGaku3
            Case 4
                tempGaku = gokeiKamokuYosanRow.YosanGaku4
            Case 5
                tempGaku = gokeiKamokuYosanRow.YosanGaku5
            Case 6
                tempGaku = gokeiKamokuYosanRow.YosanGaku6
            Case 7
                tempGaku = gokeiKamokuYosanRow.YosanGaku7
            Case 8
                tempGaku = gokeiKamokuYosanRow.YosanGaku8
            Case 9
                tempGaku = gokeiKamokuYosanRow.YosanGaku9
            Case 10
                tempGaku = gokeiKamokuYosanRow.YosanGaku10
            Case 11
                tempGaku = gokeiKamokuYosanRow.YosanGaku11
            Case 12
                tempGaku = gokeiKamokuYosanRow.YosanGaku12
            Case Else
                tempGaku = 0
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目の予算額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="bumonZandakaRow">部門科目予算データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonKamokuYosanYosanGaku(ByVal targetNTsukisu As Integer, ByVal bumonZandakaRow As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow) As Decimal
        ' This helper has no Nothing check of its own, because GetBumonKamokuYosan returns before
        ' calling it when the row is Nothing. Only months 1 to 12 carry a budget.
        Dim tempGaku As Decimal = 0
        Select Case targetNTsukisu
            Case 1
                tempGaku = bumonZandakaRow.YosanGaku1
            Case 2
                tempGaku = bumonZandakaRow.YosanGaku2
            Case 3
                tempGaku = bumonZandakaRow.YosanGaku3
            Case 4
                tempGaku = bumonZandakaRow.YosanGaku4
            Case 5
                tempGaku = bumonZandakaRow.YosanGaku5
            Case 6
                tempGaku = bumonZandakaRow.YosanGaku6
            Case 7
                tempGaku = bumonZandakaRow.YosanGaku7
            Case 8
                tempGaku = bumonZandakaRow.YosanGaku8
            Case 9
                tempGaku = bumonZandakaRow.YosanGaku9
            Case 10
                tempGaku = bumonZandakaRow.YosanGaku10
            Case 11
                tempGaku = bumonZandakaRow.YosanGaku11
            Case 12
                tempGaku = bumonZandakaRow.YosanGaku12
            Case Else
                tempGaku = 0
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の予算額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="bumonZandakaShukeiRow">部門集計科目予算データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonKamokuYosanShukeiYosanGaku(ByVal targetNTsukisu As Integer, ByVal bumonZandakaShukeiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal
        ' Its caller also guards against a Nothing row. Only months 1 to 12 carry a budget.
        Dim tempGaku As Decimal = 0
        Select Case targetNTsukisu
            Case 1
                tempGaku = bumonZandakaShukeiRow.YosanGaku1
            Case 2
                tempGaku = bumonZandakaShukeiRow.YosanGaku2
            Case 3
                tempGaku = bumonZandakaShukeiRow.YosanGaku3
            Case 4
                tempGaku = bumonZandakaShukeiRow.YosanGaku4
            Case 5
                tempGaku = bumonZandakaShukeiRow.YosanGaku5
            Case 6
                tempGaku = bumonZandakaShukeiRow.YosanGaku6
            Case 7
                tempGaku = bumonZandakaShukeiRow.YosanGaku7
            Case 8
                tempGaku = bumonZandakaShukeiRow.YosanGaku8
            Case 9
                tempGaku = bumonZandakaShukeiRow.YosanGaku9
            Case 10
                tempGaku = bumonZandakaShukeiRow.YosanGaku10
            Case 11
                tempGaku = bumonZandakaShukeiRow.YosanGaku11
            Case 12
                tempGaku = bumonZandakaShukeiRow.YosanGaku12
            Case Else
                tempGaku = 0
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の残高部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiZandakaGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the plain or KessanNashi balance. Months outside 1 to 13 give 0.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka1
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka2
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka3
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka4
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka5
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka6
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka7
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka8
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka9
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka10
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka11
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka12
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.Zandaka13
                Else
                    tempGaku = bumonGokeiZandakaRow.Zandaka13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の借方発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiKarikataHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku1
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku2
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku3
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku4
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku5
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku6
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku7
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku8
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku9
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku10
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku11
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku12
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku12 + bumonGokeiZandakaRow.KarikataHasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.KarikataHasseiGaku12KessanNashi + bumonGokeiZandakaRow.KarikataHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の貸方発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiKashikataHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku1
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku2
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku3
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku4
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku5
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku6
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku7
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku8
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku9
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku10
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku11
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku12
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku12 + bumonGokeiZandakaRow.KashikataHasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.KashikataHasseiGaku12KessanNashi + bumonGokeiZandakaRow.KashikataHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku1
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku2
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku3
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku4
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku5
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku6
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku7
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku8
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku9
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku10
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku11
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku12
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku12 + bumonGokeiZandakaRow.HasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.HasseiGaku12KessanNashi + bumonGokeiZandakaRow.HasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の配賦発生額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiHaifuHasseiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the field. Month 14 sums the month 12 and month 13 allocation flows.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku1
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku2
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku3
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku4
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku5
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku6
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku7
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku8
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku9
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku10
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku11
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku12
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku12 + bumonGokeiZandakaRow.HaifuHasseiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuHasseiGaku12KessanNashi + bumonGokeiZandakaRow.HaifuHasseiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 部門科目集計の配賦累計部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiHaifuRuikeiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' This reads the stored per-month cumulative allocation, not a sum. Months outside 1 to 13
        ' give 0.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku1
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku2
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku3
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku4
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku5
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku6
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku7
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku8
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku9
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku10
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku11
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku12
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku13
                Else
                    tempGaku = bumonGokeiZandakaRow.HaifuRuikeiGaku13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 資金繰り表の実績額部分金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="shikinGuriMeisaiRow">資金繰り表データ</param>
    ''' <returns>decimal 金額</returns>
    ''' <remarks></remarks>
    Private Function GetShikinguriJissekiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
    ByVal shikinGuriMeisaiRow As CZaiShikinGuriMeisaiData.C_ZaiShikinGuriMeisaiRow) As Decimal
        Dim tempGaku As Decimal = 0
        ' kessanKbn picks the plain or KessanNashi actual amount. Month 14 sums months 12 and 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki1
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki1KessanNashi
                End If
            Case 2
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki2
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki2KessanNashi
                End If
            Case 3
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki3
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki3KessanNashi
                End If
            Case 4
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki4
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki4KessanNashi
                End If
            Case 5
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki5
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki5KessanNashi
                End If
            Case 6
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki6
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki6KessanNashi
                End If
            Case 7
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki7
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki7KessanNashi
                End If
            Case 8
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki8
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki8KessanNashi
                End If
            Case 9
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki9
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki9KessanNashi
                End If
            Case 10
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki10
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki10KessanNashi
                End If
            Case 11
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki11
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki11KessanNashi
                End If
            Case 12
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki12
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki12KessanNashi
                End If
            Case 13
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki13
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki13KessanNashi
                End If
            Case 14       '12月+13月の場合
                If kessanKbn Then
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki12 + shikinGuriMeisaiRow.ShikinGuriJisseki13
                Else
                    tempGaku = shikinGuriMeisaiRow.ShikinGuriJisseki12KessanNashi + shikinGuriMeisaiRow.ShikinGuriJisseki13KessanNashi
                End If
        End Select
        Return tempGaku
    End Function

    ''' <summary>
    ''' 補助科目残高の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="hojoZandakaRow">補助科目残高データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetHojoZandakaGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                        ByVal dataType As String, ByVal hojoZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As String
        ' Uses the same dispatch as GetKamokuZandakaGaku, with a Nothing row guard first.
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If hojoZandakaRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '補助科目残高(残高)
        If dataType = DataTypeZandaka Then
            ' Sub-account rows share the account balance row type, so the account helpers are
            ' reused here.
            returnGaku = Me.GetKamokuZandakaZandakaGaku(targetNTsukisu, kessanKbn, hojoZandakaRow).ToString()

            '補助科目残高(期首残高)
        ElseIf dataType = DataTypeKishuZandaka Then
            returnGaku = hojoZandakaRow.KishuZandaka.ToString()

            '補助科目残高(借方発生額)
        ElseIf dataType = DataTypeKarikataHassei Then
            returnGaku = Me.GetKamokuZandakaKarikataHasseiGaku(targetNTsukisu, kessanKbn, hojoZandakaRow).ToString()

            '補助科目残高(貸方発生額)
        ElseIf dataType = DataTypeKashikataHassei Then
            returnGaku = Me.GetKamokuZandakaKashikataHasseiGaku(targetNTsukisu, kessanKbn, hojoZandakaRow).ToString()

            '補助科目残高(発生額)
        ElseIf dataType = DataTypeHassei Then
            returnGaku = Me.GetKamokuZandakaHasseiGaku(targetNTsukisu, kessanKbn, hojoZandakaRow).ToString()

            '補助科目残高(借方累計)
        ElseIf dataType = DataTypeKarikataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetKamokuZandakaKarikataHasseiGaku(tempNTsukisu, kessanKbn, hojoZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '補助科目残高(貸方累計)
        ElseIf dataType = DataTypeKashiKataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetKamokuZandakaKashikataHasseiGaku(tempNTsukisu, kessanKbn, hojoZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '補助科目残高(発生累計)
        ElseIf dataType = DataTypeHasseiRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetKamokuZandakaHasseiGaku(tempNTsukisu, kessanKbn, hojoZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

        End If

        Return returnGaku

    End Function

    ''' <summary>
    ''' 部門科目残高の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                        ByVal dataType As String, ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As String
        Dim returnGaku As String = "0"

        ' Types 15 and 16 call the same flow helper as 07 and 08. The allocation is already
        ' included because the caller passes the data set fetched with HaifuFlagExists.
        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer


        '部門科目(残高)
        If dataType = DataTypeZandaka Then
            ' Month 14 gives 0 for a balance.
            returnGaku = Me.GetBumonZandakaShukeiZandakaGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(借方発生額)
        ElseIf dataType = DataTypeKarikataHassei Then
            returnGaku = Me.GetBumonZandakaShukeiKarikataHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(貸方発生額)
        ElseIf dataType = DataTypeKashikataHassei Then
            returnGaku = Me.GetBumonZandakaShukeiKashikataHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(発生額)
        ElseIf dataType = DataTypeHassei Then
            returnGaku = Me.GetBumonZandakaShukeiHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(配賦額発生)
        ElseIf dataType = DataTypeHaifuGakuHassei Then
            ' Type 13 reads the stored allocation flow for one month.
            returnGaku = Me.GetBumonZandakaShukeiHaifuHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(配賦額累計)
        ElseIf dataType = DataTypeHaifuGakuRuikei Then
            ' Type 14 reads the stored cumulative allocation directly, unlike types 04, 06 and 08,
            ' which add up months.
            returnGaku = Me.GetBumonZandakaShukeiHaifuRuikeiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(発生+配賦)
        ElseIf dataType = DataTypeHasseiHaifu Then
            returnGaku = Me.GetBumonZandakaShukeiHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門科目(借方累計)
        ElseIf dataType = DataTypeKarikataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiKarikataHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '部門科目(貸方累計)
        ElseIf dataType = DataTypeKashiKataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiKashikataHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '部門科目(発生累計)
        ElseIf dataType = DataTypeHasseiRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '部門科目(発生累計+配賦累計)
        ElseIf dataType = DataTypeHasseiRuikeiHaifu Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()
        End If

        Return returnGaku

    End Function

    ''' <summary>
    ''' 部門科目予算の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="bumonZandakaRow">部門科目予算データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonKamokuYosan(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                         ByVal dataType As String, ByVal bumonZandakaRow As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow) As String
        ' Returns the department budget text for types 09, 10 and 11. A Nothing row gives "0".
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If bumonZandakaRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '月次予算
        If dataType.Equals(DataTypeTsukiYosan) Then
            ' The closing month has no monthly budget, so "0" is returned.
            If targetNTsukisu = TsukiSu13 Then
                Return returnGaku
            End If
            ' Month 14 gives 0 through Case Else.
            returnGaku = Me.GetBumonKamokuYosanYosanGaku(targetNTsukisu, bumonZandakaRow).ToString()

            '年間予算
        ElseIf dataType.Equals(DataTypeNenkanYosan) Then
            tempGaku = 0
            For tempNTsukisu = 1 To TsukiSu12
                tempGaku = tempGaku + Me.GetBumonKamokuYosanYosanGaku(tempNTsukisu, bumonZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '累計予算
        ElseIf dataType.Equals(DataTypeRuikeiYosan) Then
            tempGaku = 0
            ' Month 13 is capped at 12, so its cumulative budget equals the annual budget.
            If targetNTsukisu = TsukiSu13 Then
                targetNTsukisu = TsukiSu12
            End If
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonKamokuYosanYosanGaku(tempNTsukisu, bumonZandakaRow)
            Next
            returnGaku = tempGaku.ToString()
        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 部門集計科目残高の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="bumonGokeiZandakaRow">部門科目集計データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonZandakaShukeiGaku(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                               ByVal dataType As String, ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As String
        ' Every type the callers pass has a branch here. A type without a branch would leave an
        ' empty field rather than "0".
        Dim returnGaku As String = ""

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '部門集計科目(残高)
        If dataType = DataTypeZandaka Then
            returnGaku = Me.GetBumonZandakaShukeiZandakaGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(借方発生額)
        ElseIf dataType = DataTypeKarikataHassei Then
            returnGaku = Me.GetBumonZandakaShukeiKarikataHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(貸方発生額)
        ElseIf dataType = DataTypeKashikataHassei Then
            returnGaku = Me.GetBumonZandakaShukeiKashikataHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(発生額)
        ElseIf dataType = DataTypeHassei Then
            returnGaku = Me.GetBumonZandakaShukeiHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(配賦額発生)
        ElseIf dataType = DataTypeHaifuGakuHassei Then
            returnGaku = Me.GetBumonZandakaShukeiHaifuHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(配賦額累計)
        ElseIf dataType = DataTypeHaifuGakuRuikei Then
            returnGaku = Me.GetBumonZandakaShukeiHaifuRuikeiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(発生+配賦)
        ElseIf dataType = DataTypeHasseiHaifu Then
            returnGaku = Me.GetBumonZandakaShukeiHasseiGaku(targetNTsukisu, kessanKbn, bumonGokeiZandakaRow).ToString()

            '部門集計科目(借方累計)
        ElseIf dataType = DataTypeKarikataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiKarikataHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '部門集計科目(貸方累計)
        ElseIf dataType = DataTypeKashiKataRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiKashikataHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '部門集計科目(発生累計)
        ElseIf dataType = DataTypeHasseiRuikei Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()

            '部門集計科目(発生累計+配賦累計)
        ElseIf dataType = DataTypeHasseiRuikeiHaifu Then
            tempGaku = 0
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonZandakaShukeiHasseiGaku(tempNTsukisu, kessanKbn, bumonGokeiZandakaRow)
            Next
            returnGaku = tempGaku.ToString()
        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 部門集計科目予算の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="bumonZandakaShukeiRow">部門集計科目予算データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetBumonKamokuYosanShukei(ByVal targetNTsukisu As Integer, ByVal kessanKbn As Boolean, _
                                               ByVal dataType As String, ByVal bumonZandakaShukeiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As String
        ' Returns the summary department budget text, following the same rules as
        ' GetBumonKamokuYosan.
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If bumonZandakaShukeiRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '月次予算
        If dataType.Equals(DataTypeTsukiYosan) Then
            ' The closing month has no monthly budget.
            If targetNTsukisu = TsukiSu13 Then
                Return returnGaku
            End If
            returnGaku = Me.GetBumonKamokuYosanShukeiYosanGaku(targetNTsukisu, bumonZandakaShukeiRow).ToString()

            '年間予算
        ElseIf dataType.Equals(DataTypeNenkanYosan) Then
            tempGaku = 0
            For tempNTsukisu = 1 To TsukiSu12
                tempGaku = tempGaku + Me.GetBumonKamokuYosanShukeiYosanGaku(tempNTsukisu, bumonZandakaShukeiRow)
            Next
            returnGaku = tempGaku.ToString()

            '累計予算
        ElseIf dataType.Equals(DataTypeRuikeiYosan) Then
            tempGaku = 0
            ' Month 13 is capped at 12, so its cumulative budget equals the annual budget.
            If targetNTsukisu = TsukiSu13 Then
                targetNTsukisu = TsukiSu12
            End If
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetBumonKamokuYosanShukeiYosanGaku(tempNTsukisu, bumonZandakaShukeiRow)
            Next
            returnGaku = tempGaku.ToString()
        End If

        Return returnGaku
    End Function

    ''' <summary>
    ''' 資金繰り項目の金額の取得
    ''' </summary>
    ''' <param name="targetNTsukisu">n月</param>
    ''' <param name="kessanKbn">決算処理区分</param>
    ''' <param name="dataType">データ種類</param>
    ''' <param name="shikinGuriMeisaiRow">資金繰り表データ</param>
    ''' <returns>String 金額</returns>
    ''' <remarks></remarks>
    Private Function GetShikinGuriMeisaiGaku(ByVal targetNTsukisu As Integer, _
                                             ByVal kessanKbn As Boolean, _
                                             ByVal dataType As String, _
                                             ByVal shikinGuriMeisaiRow As CZaiShikinGuriMeisaiData.C_ZaiShikinGuriMeisaiRow) As String
        ' Returns the cash-flow text for type 07, one month's actual amount, and for type 08, the
        ' sum of months 1 to the column's month.
        Dim returnGaku As String = "0"

        'データ行がない場合は‘0’を返す
        If shikinGuriMeisaiRow Is Nothing Then
            Return returnGaku
        End If

        Dim tempGaku As Decimal
        Dim tempNTsukisu As Integer

        '資金繰り表(発生額)
        If dataType = DataTypeHassei Then
            returnGaku = Me.GetShikinguriJissekiGaku(targetNTsukisu, kessanKbn, shikinGuriMeisaiRow).ToString()

            '資金繰り表(累計額)
        ElseIf dataType = DataTypeHasseiRuikei Then
            tempGaku = 0
            ' Example: month 2 with actual amounts 300 and -100 gives 200.
            For tempNTsukisu = 1 To targetNTsukisu
                tempGaku = tempGaku + Me.GetShikinguriJissekiGaku(tempNTsukisu, kessanKbn, shikinGuriMeisaiRow)
            Next
            returnGaku = tempGaku.ToString()

        End If

        Return returnGaku
    End Function

End Class
