' Builds a ZaiKsKessanshoResultData ready for output from the client's stored data and the
' instruction data given to the constructor. execute loads the basic info and output setup, fixes
' the period range, reads account and total-account balances and sends them through a fixed chain
' of offset, merge and check steps. It then adds footnote rows and the control rows that say which
' sheets are produced. The paper-type code KessanYoshiShuruiKbn in the first output style row
' chooses both the report number and whether ProcKanjoshiki or ProcHokokushiki shapes the
' balances. Most steps take and return the same result object, so execute's call order decides
' which values each step can see.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
    Inherits BusinessLogicBase
    '----------------------------------------------------------------------------------------------------------------
    '
    '   定数宣言
    '
    '----------------------------------------------------------------------------------------------------------------
    '決算書作成ビジネスロジックキャッシュキー
    Private Const RangeKoteishisanKashidaore As String = "RangeKoteishisanKashidaore"

    '表示用勘定科目マスタFilter用文字列
    Private Const KoteishisanKashidaoreFilter As String = "YosoKbn = {0}"

    '----------------------------------------------------------------------------------------------------------------
    '
    '   変数定義
    '
    '----------------------------------------------------------------------------------------------------------------
    Private m_userContext As UserContextData = Nothing
    ''' <summary>
    ''' Instruction data given to the constructor and never Nothing afterwards. execute passes it to
    ''' GetTaJohoShutoku and ProcGassan; the other methods read instruction values from
    ''' kessanshoDs.KessanshoShiji instead.
    ''' </summary>
    Private m_shijiData As ZaiKsKessanshoShijiData = Nothing
    ''' <summary>
    ''' Created once per instance from the user context. The same object supplies both footnote
    ''' amounts, runs all three checks in CheckError, and provides YosoSikibetsuDs to ProcSosai and
    ''' ProcMeisaiDelete.
    ''' </summary>
    Private m_YosoShikibetsu As ZaiKsYosoShikibetsuBusinessLogic = Nothing
    ''' <summary>
    ''' Created with no arguments. GetFromTsukisu and GetToNendo use it to convert between dates and
    ''' month counts for the period range.
    ''' </summary>
    Private m_TsukisuCalc As ZaiKsTsukisuCalcLogic = Nothing
    '----------------------------------------------------------------------------------------------------------------
    '
    '   プロパティー
    '
    '----------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------
    '   ユーザーコンテキスト
    '------------------------------------------------------------------------------
    Protected ReadOnly Property UserContext() As UserContextData
        Get
            Return m_userContext
        End Get
    End Property
    '------------------------------------------------------------------------------
    '   決算書指示データ
    '------------------------------------------------------------------------------
    Protected ReadOnly Property ShijiData() As ZaiKsKessanshoShijiData
        Get
            Return m_shijiData
        End Get
    End Property
    '------------------------------------------------------------------------------
    '   予想識別管理
    '------------------------------------------------------------------------------
    Protected ReadOnly Property YosoKanri() As ZaiKsYosoShikibetsuBusinessLogic
        Get
            Return m_YosoShikibetsu
        End Get
    End Property
    '------------------------------------------------------------------------------
    '   月数計算
    '------------------------------------------------------------------------------
    Protected ReadOnly Property TsukisuKanri() As ZaiKsTsukisuCalcLogic
        Get
            Return m_TsukisuCalc
        End Get
    End Property
    '----------------------------------------------------------------------------------------------------------------
    '
    '   メソッド
    '
    '----------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------
    '   コンストラクタ
    '------------------------------------------------------------------------------
    Public Sub New(ByVal userContext As UserContextData, ByVal shijiData As ZaiKsKessanshoShijiData)
        '引数チェック
        If userContext Is Nothing Then
            ' Both arguments are checked before anything is stored, so a Nothing argument raises
            ' Pap05Exception and no instance is created.
            Throw New Pap05Exception("引数：ユーザーコンテキストがNothingです。")
        End If
        If shijiData Is Nothing Then
            Throw New Pap05Exception("引数：決算書指示データクラスがNothingです。")
        End If

        '引数をメンバに格納
        Me.m_userContext = userContext
        Me.m_shijiData = shijiData

        ' Must come after m_userContext is assigned, because it reads the UserContext property,
        ' which would still be Nothing before that assignment.
        Me.m_YosoShikibetsu = New ZaiKsYosoShikibetsuBusinessLogic(Me.UserContext)
        Me.m_TsukisuCalc = New ZaiKsTsukisuCalcLogic()
    End Sub
    ''' <summary>
    ''' Runs the whole build once and returns the filled result. Each call makes its own reads of
    ''' basic info, balances and report order, and creates new helper objects for them.
    ''' </summary>
    Public Overridable Function execute() As ZaiKsKessanshoResultData
        '基本情報の取得
        Dim clsBasic As New ZaiFw2BasicInfoDac
        ' Basic info is looked up by office ID and the client's internal ID, then given to
        ' ZaimuMenuConvert before any later step reads it.
        Dim basicinfo As ZaiBasicInfoData = clsBasic.SelectInfo(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID)
        Dim basicConv As New ZaiFwDataConvertLogic
        basicConv.ZaimuMenuConvert(UserContext, basicinfo)

        '帳表テーブル、集計テーブル、出力科目テーブル、出力スタイルテーブル、科目ID文字テーブルのデータ取得
        Dim kessanshoDs As ZaiKsKessanshoResultData = Me.GetTaJohoShutoku(UserContext, Me.ShijiData, False, basicinfo)
        ' Stored on the result because CreateSeigyoData later reads M_ZaiBasicInfo(0) through
        ' kessanshoDs rather than through this local variable.
        kessanshoDs.ZaiBasicInfoData = basicinfo

        '帳表№の設定
        kessanshoDs.ChohyoNumber = Me.GetChohyoNumber(kessanshoDs)
        '開始事業年度の設定
        kessanshoDs.FromNendo = Me.GetfromNendo(kessanshoDs, Ks.Data.ZaiKsConst.kikbn.honki)
        '開始月数の設定
        kessanshoDs.FromTsukisu = Me.GetFromTsukisu(kessanshoDs)
        '終了事業年度の設定
        kessanshoDs.ToNendo = Me.GetToNendo(kessanshoDs, Ks.Data.ZaiKsConst.kikbn.honki)
        '終了月数の設定
        kessanshoDs.ToTsukisu = Me.GetToTsukisu(kessanshoDs)

        ' Both balance sets are read here as loaded. The footnote amounts below are taken from
        ' this kamokuZandaka before ProcKamokuZanSosai replaces it, so they use the balances
        ' before offsetting.
        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        '科目残高取得
        Dim kamokuZandaka As Zai.Fw2.Data.CZaiKamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(UserContext, 1)

        '合計科目残高取得
        Dim gokeiZandaka As Fw2.Data.CZaiGokeiKamokuZandakaExData = zandakaLogic.GetGokeiKamokuZandakaInfoEx(UserContext, 1, 2)

        '縦覧注記が別紙でない場合は、脚注勘定金額1・2をセット
        If kessanshoDs.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
            ' Only the first rows of the output style and header tables are read, so each table
            ' needs at least one row. An amount is computed only when its Kbn flag is False; when
            ' the flag is True, the header row keeps the amount it already holds.
            If kessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku1Kbn = False Then
                kessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku1 = GetKyakuchuKingaku1(kessanshoDs, kamokuZandaka)
            End If
            If kessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku2Kbn = False Then
                kessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku2 = GetKyakuchuKingaku2(kessanshoDs, kamokuZandaka)
            End If
        End If

        '10.1.1 決算書用科目残高集計処理 科目残高の前期からの計算
        kamokuZandaka = Me.ProcKamokuZanSosai(kessanshoDs.ToTsukisu, kamokuZandaka)
        ' kamokuZandaka was replaced by its offset version on the line above, so the totals are
        ' rebuilt from the same offset figures. If the two lines were swapped, the totals would be
        ' recomputed from the balances before offsetting.
        gokeiZandaka = Me.ReCalcGokeiZandaka(kessanshoDs.ToTsukisu, kamokuZandaka, gokeiZandaka)

        ' ShihankiShori gets the result object and both recalculated balance sets. Nothing is
        ' assigned from it here, so any effect it has reaches execute only through those
        ' arguments.
        Call Me.ShihankiShori(kessanshoDs, kamokuZandaka, gokeiZandaka)


        '10.1.4 決算書用科目残高集計処理 帳票出力用データの作成 相殺処理メニューの表示項目を取得

        'VZaiChohyoOrderExDacを生成しプロパティSelectInfoKsVChohyoOrderExを実行
        '　【抽出条件】
        '　帳表№ = 10.1.3 決算書資料内容の加工処理.帳表№

        Dim chohyoOrder As VZaiChohyoOrderExData = Me.GetChohyouOrderData(kessanshoDs)

        '10.1.5 決算書用科目残高集計処理 帳票出力用データの作成 帳票用金額移送（補充情報対象のみ)、帳票出力用データの作成に必要な事業年度別科目残高を取得
        '　指定された帳票出力不足科目一覧のデータを作成
        '

        kessanshoDs.MishiteiKamokuListDs = Me.MishiteiKamokuCheck(Me.UserContext, kessanshoDs.ToTsukisu, False, chohyoOrder, kamokuZandaka, kessanshoDs.OutputStyleDs)

        '作成済み帳票出力用に出力枠位置による金額移送（補充情報対象のみ)を行う

        Dim zandakaOut As CZaiKessanshoZandakaData = Me.MergeOutputPositionZandaka(Me.UserContext, kessanshoDs.ToTsukisu, chohyoOrder, kamokuZandaka, gokeiZandaka)

        '10.1.6 決算書用科目残高集計処理 決算書残高データの作成
        'M_ZaiKamokuYoso に 10.1.4 で取得した出力枠位置No をキーにしてLEFT OUTER JOIN し、チェック結果リスト保持.データY
        '　データ行保持.データを＋、－処理（10.1.1 決算書用科目残高集計処理 科目残高の相殺計算参照）する

        zandakaOut = Me.ProcSosai(Me.UserContext, zandakaOut, kessanshoDs.OutputStyleDs, Me.YosoKanri.YosoSikibetsuDs)

        '10.1.7 決算書用科目残高集計処理 反復処理 1.内訳、明細の相殺 相殺処理（内訳、明細）（10.1.1 決算書用科目残高集計処理 内訳、明細の相殺参照）

        '10.1.7 決算書用科目残高集計処理 反復処理 2.経過項目表示無し選択時の明細内の科目表示制御
        '　10.1.1 内訳（明細）の値がセットされているかチェック 参照
        zandakaOut = Me.ProcMeisaiDelete(Me.UserContext, False, zandakaOut, kessanshoDs.OutputStyleDs, basicinfo, Me.YosoKanri.YosoSikibetsuDs)

        ' CheckError reads zandakaOut as it stands after offsetting and detail removal. ProcGassan
        ' then builds the version that RecalcKessanshoData formats, so the checks see the figures
        ' from before ProcGassan.
        kessanshoDs = Me.CheckError(kessanshoDs, zandakaOut)
        zandakaOut = ProcGassan(Me.UserContext, Me.ShijiData, kessanshoDs.OutputStyleDs, zandakaOut)
        ' Uses the same paper-type code as GetChohyoNumber, so any code that passed that method
        ' earlier in execute is also accepted here.
        kessanshoDs = Me.RecalcKessanshoData(kessanshoDs, zandakaOut)

        ' Footnote rows are built before control rows. CreateSeigyoData runs last because it
        ' chooses sheets from the row counts of tables filled by the earlier steps.
        kessanshoDs = Me.CreateKyakuchuData(kessanshoDs)
        kessanshoDs = Me.CreateSeigyoData(kessanshoDs)

        '帳表制御データに1件もレコードがない場合は、出力データ有無フラグをFalseとする。
        If kessanshoDs.ControlDataDs.C_ZaiKessanshoControl.Count <= 0 Then
            ' For example, if every output flag in the instruction data is off, CreateSeigyoData
            ' adds no rows, Count is 0, and the result is marked as having nothing to output.
            kessanshoDs.OutputDataUmuFlag = False
        End If

        ' Disposed only after CreateSeigyoData, the last reader of M_ZaiBasicInfo(0) in this
        ' method. The returned result still holds a reference to this same dataset through
        ' ZaiBasicInfoData.
        basicinfo.Dispose()
        Return kessanshoDs
    End Function
    '------------------------------------------------------------------------------
    '   帳表№の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanshoDs 決算書結果データクラス
    '------------------------------------------------------------------------------
    Protected Overridable Function GetChohyoNumber(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
        ' Maps the paper type in the first output style row: "0" or "1" gives 7, and "2" or "3"
        ' gives 8. Any other code throws Pap05Exception, which stops execute before any balance is
        ' read.
        Dim yoshiShurui As String = kessanshoDs.OutputStyleDs.M_ZaiOutputStyle(0).KessanYoshiShuruiKbn

        If yoshiShurui = "0" OrElse yoshiShurui = "1" Then
            Return 7
        ElseIf yoshiShurui = "2" OrElse yoshiShurui = "3" Then
            Return 8
        Else
            Throw New Pap05Exception("用紙種類区分による帳表Noの取得でエラーが発生しました。")
        End If
    End Function
    '------------------------------------------------------------------------------
    '   開始事業年度の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanshoDs 決算書結果データクラス
    '   　　　　　：ZaiKsConst.kikbn kikbn 期区分
    '------------------------------------------------------------------------------
    Protected Overridable Function GetfromNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As ZaiKsConst.kikbn) As String
        ' The result depends only on UserContext.Komonsaki.FromJigyoNendo; the kessanshoDs and
        ' kikbn arguments are not read. The date becomes a Japanese era date, and year, month and
        ' day are each left-padded with spaces to two characters. For example, era year 5, month
        ' 4, day 1 gives the era name followed by " 5年 4月 1日".
        Dim DateUtil As New DateUtil
        Dim wareki As JapaneseEra = DateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
        Dim gengo As String = String.Format("{0}{1}年{2}月{3}日", _
                                            wareki.Era, _
                                            wareki.Year.ToString().PadLeft(2, " "c), _
                                            wareki.Month.ToString().PadLeft(2, " "c), _
                                            wareki.Day.ToString().PadLeft(2, " "c))
        Return gengo
    End Function
    '------------------------------------------------------------------------------
    '   開始月数の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanshoDs 決算書結果データクラス
    '------------------------------------------------------------------------------
    Protected Overridable Function GetFromTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
        'TsukisuKanri.ConvertNengetsuToTsukisuから取得
        Dim FromTsukisu As Integer = TsukisuKanri.ConvertNengetsuToTsukisu(UserContext, UserContext.Komonsaki.FromJigyoNendo)
        ' Converts the same FromJigyoNendo value that GetfromNendo formats, so the start label and
        ' the start month count describe the same period start.
        Return FromTsukisu
    End Function
    '------------------------------------------------------------------------------
    '   終了事業年度の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanshoDs 決算書結果データクラス
    '------------------------------------------------------------------------------
    Protected Overridable Function GetToNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As Integer) As String
        'TsukisuKanri.ConvertTsukisuToDateから取得
        Dim ToNendo As DateTime = TsukisuKanri.ConvertTsukisuToDate(UserContext, kessanshoDs.KessanshoShiji.OutputTsukisu, kikbn)
        ' The end date comes from the instruction's OutputTsukisu and the period kind kikbn;
        ' execute passes kikbn.honki. The formatting matches GetfromNendo, so both labels share
        ' one layout.
        Dim DateUtil As New DateUtil
        Dim wareki As JapaneseEra = DateUtil.ToJapaneseEra(ToNendo)
        Dim gengo As String = String.Format("{0}{1}年{2}月{3}日", _
                                            wareki.Era, _
                                            wareki.Year.ToString().PadLeft(2, " "c), _
                                            wareki.Month.ToString().PadLeft(2, " "c), _
                                            wareki.Day.ToString().PadLeft(2, " "c))
        Return gengo
    End Function
    '------------------------------------------------------------------------------
    '   終了月数の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanshoDs 決算書結果データクラス
    '------------------------------------------------------------------------------
    Protected Overridable Function GetToTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
        Dim ToTsukisu As Integer
        ' Unlike the start month, the end month is OutputTsukisu taken as is, with no conversion.
        ' GetToNendo derives its date from this same value.
        ToTsukisu = kessanshoDs.KessanshoShiji.OutputTsukisu
        Return ToTsukisu
    End Function
    '------------------------------------------------------------------------------
    '   「帳表オーダー」取得
    '   パラメータ：ZaiKsKessanshoResultData kessanData
    '------------------------------------------------------------------------------
    Public Function GetChohyouOrderData(ByVal kessanData As Ks.Data.ZaiKsKessanshoResultData) As VZaiChohyoOrderExData
        ' Recomputes the report number from the paper type instead of reading
        ' kessanData.ChohyoNumber. It therefore works on a result whose ChohyoNumber is not set
        ' yet, and it throws for the same unknown codes as GetChohyoNumber.
        Dim chohyoNo As Integer = Me.GetChohyoNumber(kessanData)
        Dim da As New ZaiKsVChohyoOrderExDac()

        ' Rows are selected by office ID, the client's internal ID and the report number.
        ' DirectCast raises InvalidCastException if the query returns any other type.
        Return DirectCast(da.SelectInfoKsVChohyoOrderEx(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, chohyoNo), VZaiChohyoOrderExData)
    End Function
    '------------------------------------------------------------------------------
    '   摘要金額1の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanData 決算書結果データクラス
    '　　　　　：CZaiKamokuZandakaData kamokuZandaka 科目残高データクラス
    '戻り値：decimal
    '------------------------------------------------------------------------------
    Protected Function GetKyakuchuKingaku1(ByVal kessanData As Ks.Data.ZaiKsKessanshoResultData, ByVal kamokuZandaka As Zai.Fw2.Data.CZaiKamokuZandakaData) As Decimal
        ' Needs kessanData.ToTsukisu to be set already; execute sets it before calling either
        ' amount method.
        Return YosoKanri.GetKyakuchuKingaku1(kamokuZandaka, kessanData.ToTsukisu)
    End Function
    '------------------------------------------------------------------------------
    '   摘要金額2の取得
    '   パラメータ：ZaiKsKessanshoResultData kessanData 決算書結果データクラス
    '　　　　　：CZaiKamokuZandakaData kamokuZandaka 科目残高データクラス
    '戻り値：decimal
    '------------------------------------------------------------------------------
    Protected Function GetKyakuchuKingaku2(ByVal kessanData As ZaiKsKessanshoResultData, ByVal kamokuZandaka As Zai.Fw2.Data.CZaiKamokuZandakaData) As Decimal
        ' Same lookup as GetKyakuchuKingaku1, but for the second amount, using the same month
        ' input.
        Return YosoKanri.GetKyakuchuKingaku2(kamokuZandaka, kessanData.ToTsukisu)
    End Function
    '------------------------------------------------------------------------------
    '   決算書用データ編集
    '   パラメータ：ZaiKsKessanshoResultData kessanData 決算書結果データクラス
    '------------------------------------------------------------------------------
    Protected Function RecalcKessanshoData(ByVal kessanData As ZaiKsKessanshoResultData, ByVal zandaka As CZaiKessanshoZandakaData) As Ks.Data.ZaiKsKessanshoResultData
        ' ProcKanjoshiki handles codes "0" and "1", and ProcHokokushiki handles "2" and "3". This
        ' is the same split that GetChohyoNumber uses for report numbers 7 and 8.
        Dim YoshiShurui As String = kessanData.OutputStyleDs.M_ZaiOutputStyle(0).KessanYoshiShuruiKbn

        If YoshiShurui = "0" OrElse YoshiShurui = "1" Then
            Return ProcKanjoshiki(Me.UserContext, kessanData, zandaka)
        ElseIf YoshiShurui = "2" OrElse YoshiShurui = "3" Then
            Return ProcHokokushiki(Me.UserContext, kessanData, zandaka)
        Else
            Throw New Pap05Exception("勘定式又は報告式のデータに加工でエラーが発生しました")
        End If
    End Function
    ''' <summary>
    ''' Adds footnote rows only when KessanChukiBesshiKbn is False; otherwise the result is returned
    ''' unchanged. Rows are appended rather than replaced, so every call adds another set to
    ''' C_ZaiKessanshoKyakuchu.
    ''' </summary>
    Private Function CreateKyakuchuData(ByVal kessanData As ZaiKsKessanshoResultData) As ZaiKsKessanshoResultData
        If kessanData.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then  '縦覧注記の記載方法区分（別紙注記が False ）
            ' Created when missing, so the append below always has a table to write to.
            If kessanData.ZaiKessanshoKyakuchuDs Is Nothing Then
                Dim kyakuchuData As New CZaiKessanshoKyakuchuData()
                kessanData.ZaiKessanshoKyakuchuDs = kyakuchuData
            End If

            Dim kessanshoRow As Zai.Fw.Data.ZaiKessanshoData.M_ZaiKessanshoRow = kessanData.KessanshoDs.M_ZaiKessansho(0)
            ' The note and amount lists are compacted: blank notes and skipped amounts are left
            ' out. Index ii is therefore the ii-th kept entry, not the ii-th header field.
            Dim chuiColl As ArrayList = Me.CreateChuigakiArrayList(kessanshoRow)                         '縦覧注記（摘要）用リスト
            Dim kamokuColl As ArrayList = Me.CreateKamokuNameArrayList(kessanshoRow, kessanData.KessanshoShiji.KingakuTanni)    '勘定科目名称の内容用リスト
            Dim kingakuColl As ArrayList = Me.CreateKingakuArrayList(kessanshoRow, kessanData.KessanshoShiji.KingakuTanni)      '金額用リスト
            Dim datasCollection As CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuDataTable = kessanData.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu

            ' Makes one output row per entry of the longer of the note and amount lists. For
            ' example, 3 notes and 2 amounts give 3 rows, and the third row has an empty name, a
            ' DBNull amount and the third note. The name list is indexed by amount position, so it
            ' must hold at least as many entries as kingakuColl.
            Dim loopMax As Integer
            If chuiColl.Count > kingakuColl.Count Then
                loopMax = chuiColl.Count
            Else
                loopMax = kingakuColl.Count
            End If

            For ii As Integer = 0 To loopMax - 1
                Dim datas As CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuRow = kessanData.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.NewC_ZaiKessanshoKyakuchuRow()

                If ii <= kingakuColl.Count - 1 Then
                    '勘定科目 or 摘要
                    If kamokuColl(ii) Is Nothing Then
                        datas.KyakuchuKanjoName = ""
                    Else
                        datas.KyakuchuKanjoName = NullReplace.NStr(kamokuColl(ii))
                    End If

                    '金額
                    If kessanData.KessanshoShiji.KingakuTanni = 1 Then        '金額単位が千の場合
                        ' With KingakuTanni 1, the stored yen amount is divided here. For example,
                        ' 1,234,567 becomes 1234.567 and is then passed to RoundDownAfterPoint
                        ' with 0 places. Any other unit keeps the raw amount.
                        datas.KyakuchuKanjoToukiKingaku = Math.RoundDownAfterPoint(NullReplace.NDec(kingakuColl(ii)) / 1000, 0)
                    Else
                        datas.KyakuchuKanjoToukiKingaku = NullReplace.NDec(kingakuColl(ii))
                    End If

                Else
                    datas.KyakuchuKanjoName = ""
                    ' Rows past the last amount get an empty name, and NKyakuchuKanjoToukiKingaku
                    ' is given DBNull.Value instead of a zero.
                    datas.NKyakuchuKanjoToukiKingaku = DBNull.Value
                End If

                '縦覧注記(摘要)
                If ii <= chuiColl.Count - 1 Then
                    ' Rows past the last note leave KyakuchuChui unset.
                    datas.KyakuchuChui = NullReplace.NStr(chuiColl(ii))
                End If

                datasCollection.AddC_ZaiKessanshoKyakuchuRow(datas)
            Next
        End If

        Return kessanData
    End Function

    ''' <summary>
    ''' Appends one control row for each sheet to produce, each identified only by SyoriKbn. The
    ''' order is fixed: Hyoshi, the statement sheets for the paper type, Kabunushi, Chuki, Yakuin.
    ''' The table keeps that order. Existing rows are not removed, so a repeated call adds them
    ''' again.
    ''' </summary>
    Private Function CreateSeigyoData(ByVal kessanData As ZaiKsKessanshoResultData) As ZaiKsKessanshoResultData
        If kessanData.ControlDataDs Is Nothing Then
            Dim controlData As New CZaiKessanshoControlData
            kessanData.ControlDataDs = controlData
        End If
        Dim tb As CZaiKessanshoControlData.C_ZaiKessanshoControlDataTable = kessanData.ControlDataDs.C_ZaiKessanshoControl
        Dim row As CZaiKessanshoControlData.C_ZaiKessanshoControlRow = Nothing

        Dim ksStyle As ZaiOutputStyleData.M_ZaiOutputStyleRow = kessanData.OutputStyleDs.M_ZaiOutputStyle(0)
        Dim ksShiji As ZaiKsKessanshoShijiData = kessanData.KessanshoShiji

        ' Row 0 is added only when OutputShurui is 1 and KessanHyoshiHyodaiPosKbn is "1", and it
        ' always comes just before row 10. Row 10 is added whenever HyoshiOutputKbn is set.
        If ksShiji.HyoshiOutputKbn Then     '表紙出力の場合
            '表紙の出力がある場合その表示と会社法用表紙の表示
            If ksShiji.OutputShurui = 1 AndAlso _
               ksStyle.KessanHyoshiHyodaiPosKbn.Equals("1") Then

                row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                row.SyoriKbn = 0
                tb.AddC_ZaiKessanshoControlRow(row)
            End If
            row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
            row.SyoriKbn = 10
            tb.AddC_ZaiKessanshoControlRow(row)
        End If

        ' The two paper-type blocks are exclusive. Codes "0" and "1" can add rows 11, 21, 31, 41
        ' and 51; codes "2" and "3" can add 12, 22 and 52. In both blocks, a sheet's row needs its
        ' instruction flag and at least one row in its balance table.
        If ksStyle.KessanYoshiShuruiKbn = "0" OrElse _
           ksStyle.KessanYoshiShuruiKbn = "1" Then
            '勘定式のときの資産系勘定区分と異なるデータでのコントロール行追加
            If ksShiji.BsOutputKbn Then
                ' Row 11 is added when either of the two balance tables has rows, so an empty
                ' ShisanDs alone does not stop it.
                If kessanData.ShisanDs.C_ZaiKessanshoZandaka.Rows.Count > 0 OrElse _
                   kessanData.FusaiJunshisanDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 11
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If

            If ksShiji.PlOutputKbn Then
                If kessanData.SonekiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 21
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If

            If ksShiji.HanbaihiOutputKbn Then
                If kessanData.HankanhiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 31
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If

            ' Row 41 depends on HanbaihiOutputKbn together with TanaoroshiDs having rows.
            If ksShiji.HanbaihiOutputKbn Then
                If kessanData.TanaoroshiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 41
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If

            If ksShiji.SeizoOutputKbn Then
                If kessanData.SeizogenkaDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 51
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If

        End If

        If ksStyle.KessanYoshiShuruiKbn = "2" OrElse _
           ksStyle.KessanYoshiShuruiKbn = "3" Then '報告式の場合
            '借方と貸方の異なるレイアウトごとのコントロール行追加
            If ksShiji.BsOutputKbn AndAlso kessanData.TaishakuDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                row.SyoriKbn = 12
                tb.AddC_ZaiKessanshoControlRow(row)
            End If

            If ksShiji.PlOutputKbn Then
                If kessanData.SonekiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 22
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If

            If ksShiji.SeizoOutputKbn Then
                If kessanData.SeizogenkaDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                    row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                    row.SyoriKbn = 52
                    tb.AddC_ZaiKessanshoControlRow(row)
                End If
            End If
        End If

        ' At most one Kabunushi row is added. When KabunushiShihontoKeisanshoMakeKbn is not "1":
        ' KessanOutPutTypeKbn "0" gives 61; "2" gives 62 only if C_ZaiKessanshoKabuTateHokoku has
        ' rows; "1" gives 63; any other type adds nothing.
        If ksShiji.KabunushiOutputKbn Then
            If kessanData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn <> "1" Then
                Select Case ksStyle.KessanOutPutTypeKbn
                    Case "0"
                        row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                        row.SyoriKbn = 61

                        tb.AddC_ZaiKessanshoControlRow(row)
                    Case "2"
                        If kessanData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Rows.Count > 0 Then
                            row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                            row.SyoriKbn = 62
                            tb.AddC_ZaiKessanshoControlRow(row)
                        End If
                    Case "1"
                        row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                        row.SyoriKbn = 63
                        tb.AddC_ZaiKessanshoControlRow(row)
                End Select
            End If

            ' When the flag is "1", the row number follows the paper type: 64 for "0" or "1", and
            ' 65 for "2" or "3". Through execute, no other paper type reaches this point, because
            ' GetChohyoNumber has already thrown for it.
            If kessanData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
                row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()

                Select Case kessanData.OutputStyleDs.M_ZaiOutputStyle(0).KessanYoshiShuruiKbn
                    Case "0", "1"
                        row.SyoriKbn = 64
                    Case "2", "3"
                        row.SyoriKbn = 65
                End Select
                tb.AddC_ZaiKessanshoControlRow(row)
            End If
        End If

        If ksShiji.ChukiOutputKbn Then
            ' Row 70 needs at least one notes row. Row 80 below is added on the Yakuin flag alone,
            ' without checking any data.
            If kessanData.ZaiKessanshoChukiDs.C_ZaiKessanshoChuki.Rows.Count > 0 Then
                row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
                row.SyoriKbn = 70
                tb.AddC_ZaiKessanshoControlRow(row)
            End If
        End If

        If ksShiji.YakuinOutputKbn Then
            row = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow()
            row.SyoriKbn = 80
            tb.AddC_ZaiKessanshoControlRow(row)
        End If

        Return kessanData
    End Function
    '------------------------------------------------------------------------------
    '   エラー対象の検索
    '   パラメータ：ZaiKsKessanshoResultData kessandata
    '　　　　　：DataSet ds 科目集計済データ
    '------------------------------------------------------------------------------
    Private Function CheckError(ByVal kessandata As ZaiKsKessanshoResultData, ByVal ds As Data.CZaiKessanshoZandakaData) As Data.ZaiKsKessanshoResultData
        ' The three checks run in this order. Each takes the result returned by the one before,
        ' and all three read the same balance data ds.
        kessandata = Me.YosoKanri.CheckHonshitenKanjoZandak(kessandata, ds)                                                                       '７．１．４各得意先の本支店間勘定科目の差額チェック処理
        kessandata = Me.YosoKanri.CheckBalanceError(kessandata, ds)    '７．４．Ｃ貸借対照表の貸借差額算出処理
        kessandata = Me.YosoKanri.CheckTokiJunsoneki(kessandata, ds)

        Return kessandata
    End Function
    '------------------------------------------------------------------------------
    '   注記（摘要）用文字列の作成
    '　　　　　：ZaiKessanshoData.M_ZaiKessanshoRow row 摘要を保持している帳表へッダーテーブル
    '------------------------------------------------------------------------------
    Protected Function CreateChuigakiArrayList(ByVal row As Zai.Fw.Data.ZaiKessanshoData.M_ZaiKessanshoRow) As ArrayList
        ' Collects KyakuchuChui1 to KyakuchuChui3 in field order, skipping null and empty values.
        ' For example, if only fields 2 and 3 are filled, the list is [Chui2, Chui3], so Chui2
        ' goes into footnote row 0.
        Dim chuiamount As String
        Dim colManker As New ArrayList
        If row.IsKyakuchuChui1Null = False AndAlso row.KyakuchuChui1.Equals("") = False Then            '縦覧注記（摘要１）がある場合
            chuiamount = row.KyakuchuChui1
            colManker.Add(chuiamount)
        End If
        If row.IsKyakuchuChui2Null = False AndAlso row.KyakuchuChui2.Equals("") = False Then            '縦覧注記（摘要２）がある場合
            chuiamount = row.KyakuchuChui2
            colManker.Add(chuiamount)
        End If
        If row.IsKyakuchuChui3Null = False AndAlso row.KyakuchuChui3.Equals("") = False Then           '縦覧注記（摘要３）がある場合
            chuiamount = row.KyakuchuChui3
            colManker.Add(chuiamount)
        End If
        Return colManker
    End Function

    '------------------------------------------------------------------------------
    '   摘要金額用文字列の作成
    '　　　　　：ZaiKessanshoData.M_ZaiKessanshoRow row 摘要を保持している帳表へッダーテーブル
    '------------------------------------------------------------------------------
    Protected Function CreateKingakuArrayList(ByVal row As Zai.Fw.Data.ZaiKessanshoData.M_ZaiKessanshoRow, ByVal KingakuTanni As Integer) As ArrayList
        ' Collects the four footnote amounts in field order, skipping those whose shown value
        ' would be zero. The raw yen amount is always stored; CreateKyakuchuData does the division
        ' by 1000 later.
        Dim colManker As New ArrayList
        '金額単位：円の場合

        If KingakuTanni = 0 Then
            ' In yen mode (KingakuTanni 0), only an amount that is exactly zero is skipped.
            If row.KyakuchuKanjoKingaku1 <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku1)
            End If
            If row.KyakuchuKanjoKingaku2 <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku2)
            End If
            If row.KyakuchuKanjoKingaku3 <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku3)
            End If
            If row.KyakuchuKanjoKingaku4 <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku4)
            End If
        Else
            '金額単位：千円の場合
            If Math.RoundDownAfterPoint(NullReplace.NDec(row.KyakuchuKanjoKingaku1) / 1000, 0) <> Decimal.Zero Then
                ' Any KingakuTanni other than 0 takes this branch. An amount is kept only if its
                ' value divided by 1000 is non-zero after RoundDownAfterPoint; for example, 999
                ' gives 0.999 before rounding.
                colManker.Add(row.KyakuchuKanjoKingaku1)
            End If
            If Math.RoundDownAfterPoint(NullReplace.NDec(row.KyakuchuKanjoKingaku2) / 1000, 0) <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku2)
            End If

            If Math.RoundDownAfterPoint(NullReplace.NDec(row.KyakuchuKanjoKingaku3) / 1000, 0) <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku3)
            End If

            If Math.RoundDownAfterPoint(NullReplace.NDec(row.KyakuchuKanjoKingaku4) / 1000, 0) <> Decimal.Zero Then
                colManker.Add(row.KyakuchuKanjoKingaku4)
            End If
        End If

        ' Positions in this list stop matching the header fields once any amount is skipped. For
        ' example, yen amounts 0, 500, 0, 800 give [500, 800].
        Return colManker
    End Function
End Class
