' Builds ledger report data and converts a single-entry journal row into ledger rows. Each public
' list method has an existence twin that calls the same builder, differing only in the final
' Boolean argument; the twin reduces the result to whether any row came back.
' ConvertTannitsuToMotocho reads only the first single-entry row and looks up tax settings and
' billing categories for its slip date. By processing kind, and by which side matches the
' collation key, it then fills one or two ledger rows or writes outside data. It ends by
' committing the ledger table's row states.
Imports System.Collections.ObjectModel

#Region "Zai.Application"
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
#End Region
#Region "Framework"
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.DataAccess
#End Region

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region " 定数 "
    '========================================================================================
    ' 定数 
    '========================================================================================

    ''' <summary>
    ''' 摘要文字列（累・計)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TekiyoRuikei As String = "　　　　　　　 累　　計"

    ''' <summary>
    ''' 摘要文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TekiyoZenkiKurikoshi As String = "　　　　　 前期より繰り越し"

    ''' <summary>
    ''' 摘要文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TekiyoZengetsuKurikoshi As String = "　　　　　 前月より繰り越し"

    ''' <summary>
    ''' 摘要文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TekiyoShohizeiTouFurikae As String = "　消費税等振替分"

    ''' <summary>
    ''' 摘要文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TekiyoJipageKurikoshi As String = "　　　　　　次頁へ繰り越し"

    ''' <summary>
    ''' 摘要文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TekiyoZenpageKurikoshi As String = "　　　　　 前頁より繰り越し"

    ''' <summary>
    ''' 発生累計区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Hassei As String = "0"

    ''' <summary>
    ''' 発生累計区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Ruikei As String = "1"

    ''' <summary>
    ''' 単一出力分を貸借分割する判断区分
    ''' </summary>
    ''' <remarks></remarks>
    Private tannitsuToMotochoKariKashiKbn As Integer

    ''' <summary>
    ''' 分割処理：決算
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' 合計転記区分用の値
    ''' </summary>
    ''' <remarks>1:元帳</remarks>
    Private Const GoukeiTenkiKubunMotocho As String = "1"

    ''' <summary>
    ''' 決算区分用の値
    ''' </summary>
    ''' <remarks>2:本決算</remarks>
    Private Const KessanKbnHonKessan As String = "2"

    ''' <summary>
    ''' 口座振替区分用の定数
    ''' </summary>
    Private Const DirectDebitKbnShinai As String = "0"
    ''' <summary>
    ''' Direct-debit category codes are strings, so they compare against text such as "1", not
    ''' integers. DirectDebitKbnShinai ("0") is the starting default in ConvertTannitsuToMotocho
    ''' before the debit account's own code replaces it.
    ''' </summary>
    Private Const DirectDebitKbnKobetsu As String = "1"
    Private Const DirectDebitKbnNen As String = "2"

    ''' <summary>
    ''' 課税区分用の値
    ''' </summary>
    ''' <remarks>0:免税/1:課税</remarks>
    Private Const KazeiKbnMenzei As String = "0"


    ''' <summary>
    ''' ビッグの消費税（税抜き）を表す文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShohizeiZeinuki As String = "0"


    ''' <summary>
    ''' 帳票出力設定.消費税分割区分用の定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const BunriShohizei As Integer = 2


    ''' <summary>
    ''' 貸借新設用の定数（仮）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KariKashiKbnKari As String = "0"

    ''' <summary>
    ''' 貸借新設用の定数（貸）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KariKashiKbnKashi As String = "1"


#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
    End Sub

#End Region

#Region "Publicメソッド"

    ''' <summary>
    ''' 元帳データを返す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="syoriKbn">処理区分</param>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="pageGyosu">1ページ行数</param>
    ''' <param name="zaiGtMotocho">元帳データ</param>
    ''' <returns>帳票初期データ</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function GetMotochoList( _
        ByVal userContext As UserContextData, _
        ByVal syoriKbn As Integer, _
        ByVal outputKbn As Integer, _
        ByVal pageGyosu As Integer, _
        ByVal zaiGtMotocho As ZaiGtMotochoData _
        ) As CZaiMotochoResultData

        ' Passes False as the final argument. IsMotochoList calls the same builder with identical
        ' inputs but True, so a change to the builder's signature or to the meaning of that flag
        ' affects both methods.
        Return CreateMotochoList( _
            userContext, _
            syoriKbn, _
            outputKbn, _
            pageGyosu, _
            zaiGtMotocho, _
            False _
        )
    End Function

    ''' <summary>
    ''' 元帳データが存在するかどうかを返す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="syoriKbn">処理区分</param>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="pageGyosu">1ページ行数</param>
    ''' <param name="zaiGtMotocho">元帳データ</param>
    ''' <returns>True/False</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function IsMotochoList( _
        ByVal userContext As UserContextData, _
        ByVal syoriKbn As Integer, _
        ByVal outputKbn As Integer, _
        ByVal pageGyosu As Integer, _
        ByVal zaiGtMotocho As ZaiGtMotochoData _
        ) As Boolean

        ' Starts False so that a missing result reads as no data.
        Dim result As Boolean = False
        Dim resultData As CZaiMotochoResultData
        ' Same inputs as GetMotochoList except that the trailing flag is True; only the row count
        ' of the result is used here.
        resultData = CreateMotochoList( _
            userContext, _
            syoriKbn, _
            outputKbn, _
            pageGyosu, _
            zaiGtMotocho, _
            True _
        )

        ' A Nothing result and an empty table both give False; any table with at least one row
        ' gives True. For example, 3 rows gives True and 0 rows gives False.
        If resultData Is Nothing Then
            result = False
        Else
            If resultData.C_ZaiMotochoResult.Count.Equals(0) Then
                result = False
            Else
                result = True
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 補助月計データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="pageGyosu">行数</param>
    ''' <param name="zaiGtMotocho">元帳論理データクラス</param>
    ''' <returns>補助月計データ</returns>
    ''' <remarks></remarks>
    Public Function GetHojoGokeiList( _
        ByVal userContext As UserContextData, _
        ByVal pageGyosu As Integer, _
        ByVal zaiGtMotocho As ZaiGtMotochoData _
        ) As CZaiMotochoHojoGokeiData

        ' Shares CreateHojoGokeiList with IsHojoGokeiList; the two calls differ only in the
        ' trailing Boolean, which is False here.
        Return CreateHojoGokeiList( _
            userContext, _
            pageGyosu, _
            zaiGtMotocho, _
            False _
        )
    End Function

    ''' <summary>
    ''' 補助月計データが存在するかどうかを返す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="pageGyosu">行数</param>
    ''' <param name="zaiGtMotocho">元帳論理データクラス</param>
    ''' <returns>True/False</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function IsHojoGokeiList( _
        ByVal userContext As UserContextData, _
        ByVal pageGyosu As Integer, _
        ByVal zaiGtMotocho As ZaiGtMotochoData _
        ) As Boolean

        Dim result As Boolean = False
        Dim resultData As CZaiMotochoHojoGokeiData

        ' Called with True as the final flag, unlike GetHojoGokeiList; the returned data matters
        ' here only for whether it has rows.
        resultData = CreateHojoGokeiList( _
            userContext, _
            pageGyosu, _
            zaiGtMotocho, _
            True _
        )

        ' Nothing, or zero rows in C_ZaiMotoHojoGokei, gives False; one or more rows gives True.
        If resultData Is Nothing Then
            result = False
        Else
            If resultData.C_ZaiMotoHojoGokei.Count.Equals(0) Then
                result = False
            Else
                result = True
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 単一出力〜元帳出力変換処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <param name="choboKamoku">丁合ターゲット科目</param>
    ''' <param name="choboHojoKamoku">丁合ターゲット補助科目</param>
    ''' <param name="choboBumon">丁合ターゲット部門</param>
    ''' <param name="cZaiTannitsuInfo">単一情報</param>
    ''' <param name="cZaiMotochoResult">元帳出力結果</param>
    ''' <param name="outputStyleDs">出力形式情報</param>
    ''' <param name="colorSearchShiji">色檢索指示テーブル</param>
    ''' <param name="komonsakiInfoData">顧問先情報</param>
    ''' <param name="komonsakiEarlyShohizeiInfo">顧問先前消費税情報</param>
    ''' <param name="basicDs">財務基本情報</param>
    ''' <param name="kanjoKamokuData">勘定科目情報</param>
    ''' <param name="hojoKamokuData">補助科目情報</param>
    ''' <param name="bumonData">部門情報</param>
    ''' <param name="zeiritsuData">税率</param>
    ''' <param name="kazeiKubunData">課税区分</param>
    ''' <param name="inputKbnNameData">入力区分名称テーブル</param>
    ''' <param name="fusenColorNameData">付箋色区分名称テーブル</param>
    ''' <param name="kariUkeNaibuID">仮受金科目内部ID</param>
    ''' <param name="kariBaraiNaibuID">仮払金科目内部ID</param>
    ''' <returns>変換済み元帳出力結果</returns>
    ''' <remarks></remarks>
    Public Function ConvertTannitsuToMotocho(ByVal userContext As UserContextData, ByVal shoriKbn As Integer, ByVal choboKamoku As Integer, ByVal choboHojoKamoku As Integer, ByVal choboBumon As Integer, ByVal cZaiTannitsuInfo As CZaiTannitsuInfoData, ByVal cZaiMotochoResult As CZaiMotochoResultData, ByVal outputStyleDs As ZaiOutputStyleData, ByVal colorSearchShiji As ZaiFwColorSearchShijiData, ByVal komonsakiInfoData As CmmKomonsakiInfoData, ByVal komonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData, ByVal basicDs As ZaiBasicInfoData, ByVal kanjoKamokuData As ZaiKanjoKamokuData, ByVal hojoKamokuData As ZaiHojoKamokuData, ByVal bumonData As CmmZaiKomonsakiBumonInfoData, ByVal zeiritsuData As ZaiZeiritsuData, ByVal kazeiKubunData As ZaiKazeiKbnData, ByVal inputKbnNameData As ZaiKbnNameInfoData, ByVal fusenColorNameData As ZaiKbnNameInfoData, ByVal kariUkeNaibuID As Integer, ByVal kariBaraiNaibuID As Integer) As CZaiMotochoResultData

        ' Starts at the direct-debit code "0" and is replaced just below by the KariKashiKbn of
        ' the debit-side account when that account exists. The resulting string is handed
        ' unchanged to every conversion call in the Select.
        Dim defaultDirectDebitKbnStr As String = DirectDebitKbnShinai
        Dim inputRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Every lookup in this method reads row 0 of C_ZaiTannitsuInfo, so the table must hold at
        ' least one row; indexing an empty DataRowCollection throws. Rows after the first are
        ' never read.
        inputRow = SelectDataRowByKamokuNaibuID(kanjoKamokuData.M_ZaiKanjoKamoku, cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID)
        ' When the debit account ID is not found in M_ZaiKanjoKamoku, the default "0" is kept.
        If inputRow IsNot Nothing Then
            defaultDirectDebitKbnStr = inputRow.KariKashiKbn
        End If

        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = Nothing
        ' Tax settings are built from client info, basic info and early tax info, then resolved
        ' for the first row's slip date. Only IsMenzei and ShirekojoAnbunKbn are passed on to the
        ' conversion helpers.
        Dim shohizeiSetting As New ZaiShohizeiSetting(komonsakiInfoData, basicDs, komonsakiEarlyShohizeiInfo)

        shohizeiInfo = shohizeiSetting.GetShohizeiSetting(cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).DenpyoDate)

        ' 請求区分取得
        Dim fwSeikyuKbnListRo As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Dim fwSeikyuKbnLogic As ZaiFwSeikyuKbnLogic
        fwSeikyuKbnLogic = New ZaiFwSeikyuKbnLogic
        ' Billing categories valid on the slip date are fetched once. They serve both the debit
        ' and credit category lookups in case 1 and the last argument of every conversion call.
        fwSeikyuKbnListRo = fwSeikyuKbnLogic.GetSeikyuKbn( _
            userContext, _
            cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).DenpyoDate, _
            True, _
            True _
            )


        '合計転記区分が元帳の時、分割処理する
        '決算の時、1件目を貸し、2件目を借りにする（伝票出力設定ではなく、この行のデータの貸借で判定する為）
        Select Case shoriKbn

            ' Case 1 keys on the account alone; cases 2, 3 and 4 add sub-account, department, or
            ' both. Any other shoriKbn matches no Case, so the ledger table stays as passed in
            ' apart from the final AcceptChanges.
            Case 1
                '単一の場合

                '分割する条件
                '1.出力区分が発生累計
                '2.貸借区分が「貸借」のデータ
                '3.貸借一致.消費税額=1(分割する) .税率 > 0の時に元帳側で分割をする

                Dim kariKashi_NotBlank As Boolean
                ' True when either side's input category equals Ruikei ("1"). With both sides at
                ' Hassei ("0"), or any other value, it is False.
                If (cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariInputKbn = Ruikei OrElse _
                    cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiInputKbn = Ruikei) Then
                    kariKashi_NotBlank = True
                Else
                    kariKashi_NotBlank = False
                End If

                ' 貸借一致する 消費税額非表示
                ' ※税率非表示時 / 金額がない かつ 
                ' 貸借一致 n貸借で入力された結果 
                '（※n貸借時の貸借区分に関わらず、
                '発生累計項目に数値を入力した場合、入力された行は元帳側が貸借区分と
                '関わらず貸借で表示する。
                '（表示時の貸借区分も貸借区分に関わらず貸借表示になる。）
                '（科目入力時に分による貸借区分が貸借か否かで相手科目入力可否が判断される）
                Dim isKariKashiIitchiShohizeiOmit As Boolean
                ' True only when the slip omits the tax amount and at least one side is
                ' cumulative. Together with the billing categories' ControlKbn, it decides whether
                ' the index-0 tax-split conversion runs.
                isKariKashiIitchiShohizeiOmit = (cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).IsZeigakuDenpyoOmit AndAlso kariKashi_NotBlank)

                ' 仮受抽出
                Dim seikyuKbnKariUkeRo As ZaiFwSeikyuKbnData = fwSeikyuKbnListRo.FirstOrDefault(Function(dataRo1) dataRo1.SeikyuKbn.Equals(cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariSeikyuKbn))
                ' データが1件も ないときの null回避
                seikyuKbnKariUkeRo = If(seikyuKbnKariUkeRo, New ZaiFwSeikyuKbnData)

                ' 仮払抽出
                Dim seikyuKbnKariBaraiRo As ZaiFwSeikyuKbnData = fwSeikyuKbnListRo.FirstOrDefault(Function(dataRo1) dataRo1.SeikyuKbn.Equals(cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiSeikyuKbn))
                ' データが1件も ないときの null回避
                seikyuKbnKariBaraiRo = If(seikyuKbnKariBaraiRo, New ZaiFwSeikyuKbnData)

                '丁合ターゲット科目（前）が借（後ろ）と同じかどうか判定する
                If _
                    (choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID) OrElse _
                    (choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID) Then

                    '変換を行う
                    cZaiMotochoResult = CreateTannitsuToMotocho( _
                                            userContext, _
                                            0, _
                                            shoriKbn, _
                                            defaultDirectDebitKbnStr, _
                                            choboKamoku, _
                                            choboHojoKamoku, _
                                            choboBumon, _
                                            shohizeiInfo.IsMenzei, _
                                            shohizeiInfo.ShirekojoAnbunKbn, _
                                            cZaiTannitsuInfo, _
                                            cZaiMotochoResult, _
                                            outputStyleDs, _
                                            colorSearchShiji, _
                                            kanjoKamokuData, _
                                            hojoKamokuData, _
                                            bumonData, _
                                            zeiritsuData, _
                                            kazeiKubunData, _
                                            inputKbnNameData, _
                                            basicDs, _
                                            fusenColorNameData, _
                                            fwSeikyuKbnListRo)

                    ' When both sides post to the same account, this ledger needs one row per
                    ' side. The second row starts as a copy of the first and is then filled by a
                    ' conversion call with index 1. Example: debit and credit both 501 with
                    ' choboKamoku 501 gives rows 0 and 1.
                    If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID Then
                        '借（前）と貸（後）が一致する場合
                        '行コピーして２行目にする
                        If cZaiMotochoResult.C_ZaiMotochoResult.Count = 1 Then
                            ' Copies only when exactly one row exists, so a second row already
                            ' present from an earlier pass is reused rather than a third being
                            ' added.
                            Dim rowcopy As CZaiMotochoResultData.C_ZaiMotochoResultRow
                            rowcopy = cZaiMotochoResult.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow()
                            ' ItemArray copies every column value of row 0, so the detached copy
                            ' is identical to row 0 until the index-1 conversion overwrites its
                            ' side-specific fields.
                            rowcopy.ItemArray = cZaiMotochoResult.C_ZaiMotochoResult(0).ItemArray()
                            rowcopy.JiKariKashiFlg = "1" '相手科目の表示されている欄だけに金額を表示させる。
                            ' The appended row has RowState Added until the AcceptChanges at the
                            ' end of the method.
                            cZaiMotochoResult.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(rowcopy)
                        End If

                        ' Index 1 converts the credit side into the second row, and the returned
                        ' dataset again replaces cZaiMotochoResult.
                        cZaiMotochoResult = CreateTannitsuToMotocho( _
                                                    userContext, _
                                                    1, _
                                                    shoriKbn, _
                                                    defaultDirectDebitKbnStr, _
                                                    choboKamoku, _
                                                    choboHojoKamoku, _
                                                    choboBumon, _
                                                    shohizeiInfo.IsMenzei, _
                                                    shohizeiInfo.ShirekojoAnbunKbn, _
                                                    cZaiTannitsuInfo, _
                                                    cZaiMotochoResult, _
                                                    outputStyleDs, _
                                                    colorSearchShiji, _
                                                    kanjoKamokuData, _
                                                    hojoKamokuData, _
                                                    bumonData, _
                                                    zeiritsuData, _
                                                    kazeiKubunData, _
                                                    inputKbnNameData, _
                                                    basicDs, _
                                                    fusenColorNameData, _
                                                    fwSeikyuKbnListRo)

                    Else
                        '借（前）と貸（後）が一致しない場合
                        If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                            ' With different accounts on the two sides, only one row belongs in
                            ' this ledger, so a leftover second row is deleted. Delete removes an
                            ' Added row at once but only marks any other row as Deleted. Count
                            ' still includes Deleted rows until AcceptChanges runs.
                            cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                        End If
                    End If

                ElseIf _
                    ((choboKamoku = kariUkeNaibuID) AndAlso _
                    ((Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariUkeShohizei = 0) OrElse _
                    (Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariUkeShohizei = 0))) OrElse _
                    ((choboKamoku = kariBaraiNaibuID) AndAlso _
                    ((Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariBaraiShohizei = 0) OrElse _
                    (Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariBaraiShohizei = 0))) Then
                    '科目「仮受金（消費税)」の時
                    '科目「仮払金（消費税)」の時

                    '処理は、科目「その他」内で行う

                    If kariKashi_NotBlank Then

                        ' 「貸借一致税額分割.税額分割=2」ならば、その他側が「消費税額」を持つ（NotNull)
                        If (isKariKashiIitchiShohizeiOmit = False) OrElse _
                        (seikyuKbnKariUkeRo.ControlKbn = KazeiKbnMenzei) OrElse _
                        (seikyuKbnKariBaraiRo.ControlKbn = KazeiKbnMenzei) Then

                            '変換を行う
                            CreateTannitsuToMotochoZeigakuShiwake( _
                                userContext, _
                                0, _
                                shoriKbn, _
                                defaultDirectDebitKbnStr, _
                                choboKamoku, _
                                shohizeiInfo.IsMenzei, _
                                shohizeiInfo.ShirekojoAnbunKbn, _
                                cZaiTannitsuInfo, _
                                cZaiMotochoResult, _
                                outputStyleDs, _
                                colorSearchShiji, _
                                kanjoKamokuData, _
                                hojoKamokuData, _
                                bumonData, _
                                zeiritsuData, _
                                kazeiKubunData, _
                                inputKbnNameData, _
                                basicDs, _
                                fusenColorNameData, _
                                kariUkeNaibuID, _
                                kariBaraiNaibuID, _
                                seikyuKbnKariUkeRo, _
                                seikyuKbnKariBaraiRo, _
                                fwSeikyuKbnListRo)

                        End If

                        ' Re-tests the provisional tax condition after the index-0 call. It is
                        ' true when the key equals kariUkeNaibuID and either side's KariUke tax is
                        ' nonzero, or the key equals kariBaraiNaibuID and either side's KariBarai
                        ' tax is nonzero. Example: key = kariUkeNaibuID with KariKariUkeShohizei 0
                        ' and KashiKariUkeShohizei 800 gives True. The index-0 call above is
                        ' skipped when the tax is omitted with cumulative input and neither
                        ' category's ControlKbn is "0". Its return is not assigned.
                        If (choboKamoku = kariUkeNaibuID) AndAlso _
                            ((Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariUkeShohizei = 0) OrElse _
                            (Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariUkeShohizei = 0)) _
                        OrElse _
                       ((choboKamoku = kariBaraiNaibuID) AndAlso _
                            ((Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariBaraiShohizei = 0) OrElse _
                            (Not cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariBaraiShohizei = 0))) Then
                            ' The tax split needs a second row for the other side. Copying only at
                            ' Count 1 keeps the table at two rows.
                            If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 1) Then
                                '行コピーして２行目にする
                                Dim rowcopy As CZaiMotochoResultData.C_ZaiMotochoResultRow
                                rowcopy = cZaiMotochoResult.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow()
                                ' Copies all column values of row 0 into the new row, which stays
                                ' detached until it is added below.
                                rowcopy.ItemArray = cZaiMotochoResult.C_ZaiMotochoResult(0).ItemArray()
                                rowcopy.JiKariKashiFlg = "1" ' 項目内容入力を表しているJiの金額を表示するという意味じゃない。相手科目の表示されている欄だけに金額を表示させる。
                                ' Attaches the copy as row 1 so that the index-1 tax-split call
                                ' has a target row.
                                cZaiMotochoResult.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(rowcopy)
                            End If

                            '変換を行う
                            CreateTannitsuToMotochoZeigakuShiwake( _
                                userContext, _
                                1, _
                                shoriKbn, _
                                defaultDirectDebitKbnStr, _
                                choboKamoku, _
                                shohizeiInfo.IsMenzei, _
                                shohizeiInfo.ShirekojoAnbunKbn, _
                                cZaiTannitsuInfo, _
                                cZaiMotochoResult, _
                                outputStyleDs, _
                                colorSearchShiji, _
                                kanjoKamokuData, _
                                hojoKamokuData, _
                                bumonData, _
                                zeiritsuData, _
                                kazeiKubunData, _
                                inputKbnNameData, _
                                basicDs, _
                                fusenColorNameData, _
                                kariUkeNaibuID, _
                                kariBaraiNaibuID, _
                                seikyuKbnKariUkeRo, _
                                seikyuKbnKariBaraiRo, _
                                fwSeikyuKbnListRo)
                        Else
                            If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                                ' Removes a leftover second row when the tax condition does not
                                ' hold at this point.
                                cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                            End If
                        End If

                    Else

                        ' With neither side cumulative, the tax-split path is bypassed. The row is
                        ' written through SetOutSideData for index 0, and the ledger keeps a
                        ' single row.
                        SetOutSideData(userContext, _
                               0, _
                               shohizeiInfo.IsMenzei, _
                               cZaiTannitsuInfo, _
                               cZaiMotochoResult, _
                               basicDs, _
                               kanjoKamokuData, _
                               hojoKamokuData, _
                               bumonData, _
                               inputKbnNameData, _
                               zeiritsuData, _
                               kazeiKubunData, _
                               fusenColorNameData)

                        ' Deletes a second row left by an earlier pass, since only index 0 is
                        ' filled here.
                        If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                            cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                        End If

                    End If

                Else

                    ' The key matches neither side's account, and the provisional tax test failed,
                    ' so only outside data for index 0 is written.
                    SetOutSideData(userContext, _
                                   0, _
                                   shohizeiInfo.IsMenzei, _
                                   cZaiTannitsuInfo, _
                                   cZaiMotochoResult, _
                                   basicDs, _
                                   kanjoKamokuData, _
                                   hojoKamokuData, _
                                   bumonData, _
                                   inputKbnNameData, _
                                   zeiritsuData, _
                                   kazeiKubunData, _
                                   fusenColorNameData)

                    ' Keeps the result to one row, because nothing was written for index 1.
                    If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                        cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                    End If

                End If

            ' In case 2 a side matches only when both its account and its sub-account equal the
            ' key. Example: with key 501/3, a debit of 501/3 matches even if the credit is 501/4.
            ' The sides then differ, so any second row is deleted.
            Case 2

                '科目＆補助科目を丁合キー項目のどちらにも指定している場合、目的元帳を作成
                If (((choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID) AndAlso (choboHojoKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariHojoNaibuID)) _
                OrElse _
                ((choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID) AndAlso (choboHojoKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiHojoNaibuID))) Then

                    ' Converts index 0, and the returned dataset becomes the new
                    ' cZaiMotochoResult.
                    cZaiMotochoResult = CreateTannitsuToMotocho( _
                                            userContext, _
                                            0, _
                                            shoriKbn, _
                                            defaultDirectDebitKbnStr, _
                                            choboKamoku, _
                                            choboHojoKamoku, _
                                            choboBumon, _
                                            shohizeiInfo.IsMenzei, _
                                            shohizeiInfo.ShirekojoAnbunKbn, _
                                            cZaiTannitsuInfo, _
                                            cZaiMotochoResult, _
                                            outputStyleDs, _
                                            colorSearchShiji, _
                                            kanjoKamokuData, _
                                            hojoKamokuData, _
                                            bumonData, _
                                            zeiritsuData, _
                                            kazeiKubunData, _
                                            inputKbnNameData, _
                                            basicDs, _
                                            fusenColorNameData, _
                                            fwSeikyuKbnListRo)

                    ' A second row is built only when both account and sub-account agree across
                    ' the two sides. Matching accounts with different sub-accounts yield one row.
                    If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID _
                    AndAlso _
                       cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariHojoNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiHojoNaibuID Then
                        '借（前）と貸（後）が一致する場合
                        '行コピーして２行目にする
                        If cZaiMotochoResult.C_ZaiMotochoResult.Count = 1 Then
                            ' Copying happens only at exactly one row, for the same reason as in
                            ' case 1: a reused second row must not become a third.
                            Dim rowcopy As CZaiMotochoResultData.C_ZaiMotochoResultRow
                            rowcopy = cZaiMotochoResult.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow()
                            ' Starts the copy with every column value of row 0.
                            rowcopy.ItemArray = cZaiMotochoResult.C_ZaiMotochoResult(0).ItemArray()
                            rowcopy.JiKariKashiFlg = "1"
                            ' Adds the copy as row 1 before the index-1 conversion fills it.
                            cZaiMotochoResult.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(rowcopy)
                        End If

                        ' Fills the copied second row from the credit side (index 1).
                        cZaiMotochoResult = CreateTannitsuToMotocho( _
                                                    userContext, _
                                                    1, _
                                                    shoriKbn, _
                                                    defaultDirectDebitKbnStr, _
                                                    choboKamoku, _
                                                    choboHojoKamoku, _
                                                    choboBumon, _
                                                    shohizeiInfo.IsMenzei, _
                                                    shohizeiInfo.ShirekojoAnbunKbn, _
                                                    cZaiTannitsuInfo, _
                                                    cZaiMotochoResult, _
                                                    outputStyleDs, _
                                                    colorSearchShiji, _
                                                    kanjoKamokuData, _
                                                    hojoKamokuData, _
                                                    bumonData, _
                                                    zeiritsuData, _
                                                    kazeiKubunData, _
                                                    inputKbnNameData, _
                                                    basicDs, _
                                                    fusenColorNameData, _
                                                    fwSeikyuKbnListRo)
                    Else
                        '借（前）と貸（後）が一致しない場合
                        If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                            ' The sides differ in account or sub-account, so a remaining second
                            ' row is deleted.
                            cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                        End If
                    End If
                Else
                    ' Neither side matches both key fields, so outside data is written for index 0
                    ' only.
                    SetOutSideData(userContext, _
                                  0, _
                                  shohizeiInfo.IsMenzei, _
                                  cZaiTannitsuInfo, _
                                  cZaiMotochoResult, _
                                  basicDs, _
                                  kanjoKamokuData, _
                                  hojoKamokuData, _
                                  bumonData, _
                                  inputKbnNameData, _
                                  zeiritsuData, _
                                  kazeiKubunData, _
                                  fusenColorNameData)


                    ' Leaves one row, because index 1 is not filled on this path.
                    If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                        cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                    End If
                End If


            ' Case 3 pairs the account with the department instead of the sub-account.
            ' choboHojoKamoku is still passed to the conversion but plays no part in the match.
            Case 3

                ' Example: with key 501/department 10, a credit of 501/10 matches even though the
                ' debit is 501/20.
                If (((choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID) AndAlso (choboBumon = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariBumonNaibuID)) _
                OrElse _
                ((choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID) AndAlso (choboBumon = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiBumonNaibuID))) Then

                    ' Index-0 conversion, identical in arguments to cases 1 and 2.
                    cZaiMotochoResult = CreateTannitsuToMotocho( _
                                            userContext, _
                                            0, _
                                            shoriKbn, _
                                            defaultDirectDebitKbnStr, _
                                            choboKamoku, _
                                            choboHojoKamoku, _
                                            choboBumon, _
                                            shohizeiInfo.IsMenzei, _
                                            shohizeiInfo.ShirekojoAnbunKbn, _
                                            cZaiTannitsuInfo, _
                                            cZaiMotochoResult, _
                                            outputStyleDs, _
                                            colorSearchShiji, _
                                            kanjoKamokuData, _
                                            hojoKamokuData, _
                                            bumonData, _
                                            zeiritsuData, _
                                            kazeiKubunData, _
                                            inputKbnNameData, _
                                            basicDs, _
                                            fusenColorNameData, _
                                            fwSeikyuKbnListRo _
                                            )

                    ' Two rows are produced only when account and department both agree between
                    ' debit and credit.
                    If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID _
                       AndAlso _
                       cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariBumonNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiBumonNaibuID Then
                        '借（前）と貸（後）が一致する場合

                        '行コピーして２行目にする
                        If cZaiMotochoResult.C_ZaiMotochoResult.Count = 1 Then
                            ' Copies row 0 only when it is the sole row, so repeated calls never
                            ' stack extra rows.
                            Dim rowcopy As CZaiMotochoResultData.C_ZaiMotochoResultRow
                            rowcopy = cZaiMotochoResult.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow()
                            ' The copy carries all of row 0's values until the index-1 conversion
                            ' overwrites them.
                            rowcopy.ItemArray = cZaiMotochoResult.C_ZaiMotochoResult(0).ItemArray()
                            rowcopy.JiKariKashiFlg = "1"
                            ' Appends the copy so that index 1 has a row to fill.
                            cZaiMotochoResult.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(rowcopy)
                        End If

                        ' Converts the credit side into the copied row.
                        cZaiMotochoResult = CreateTannitsuToMotocho( _
                                                    userContext, _
                                                    1, _
                                                    shoriKbn, _
                                                    defaultDirectDebitKbnStr, _
                                                    choboKamoku, _
                                                    choboHojoKamoku, _
                                                    choboBumon, _
                                                    shohizeiInfo.IsMenzei, _
                                                    shohizeiInfo.ShirekojoAnbunKbn, _
                                                    cZaiTannitsuInfo, _
                                                    cZaiMotochoResult, _
                                                    outputStyleDs, _
                                                    colorSearchShiji, _
                                                    kanjoKamokuData, _
                                                    hojoKamokuData, _
                                                    bumonData, _
                                                    zeiritsuData, _
                                                    kazeiKubunData, _
                                                    inputKbnNameData, _
                                                    basicDs, _
                                                    fusenColorNameData, _
                                                    fwSeikyuKbnListRo _
                                                    )

                    Else
                        '借（前）と貸（後）が一致しない場合
                        If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                            ' Account or department differs between the sides, so a second row is
                            ' dropped.
                            cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                        End If

                    End If

                Else
                    ' No side matches the account-and-department key, so outside data for index 0
                    ' is written.
                    SetOutSideData(userContext, _
                           0, _
                           shohizeiInfo.IsMenzei, _
                           cZaiTannitsuInfo, _
                           cZaiMotochoResult, _
                           basicDs, _
                           kanjoKamokuData, _
                           hojoKamokuData, _
                           bumonData, _
                           inputKbnNameData, _
                           zeiritsuData, _
                           kazeiKubunData, _
                           fusenColorNameData)

                    ' Ensures that only row 0 survives the final AcceptChanges.
                    If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                        cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                    End If

                End If


            ' Case 4 requires account, sub-account and department all to match on the same side.
            Case 4

                ' Example: key 501/3/10 matches a debit of 501/3/10. A debit of 501/3/11 with a
                ' credit of 502/3/10 matches neither side, so the Else path writes outside data.
                If (((choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID) AndAlso _
                     (choboHojoKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariHojoNaibuID) AndAlso _
                     (choboBumon = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariBumonNaibuID) _
                    ) OrElse _
                   ((choboKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID) AndAlso _
                    (choboHojoKamoku = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiHojoNaibuID) AndAlso _
                    (choboBumon = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiBumonNaibuID))) Then

                    ' Same index-0 conversion as the other cases, written on one line; the result
                    ' replaces cZaiMotochoResult.
                    cZaiMotochoResult = CreateTannitsuToMotocho(userContext, 0, shoriKbn, defaultDirectDebitKbnStr, choboKamoku, choboHojoKamoku, choboBumon, shohizeiInfo.IsMenzei, shohizeiInfo.ShirekojoAnbunKbn, cZaiTannitsuInfo, cZaiMotochoResult, outputStyleDs, colorSearchShiji, kanjoKamokuData, hojoKamokuData, bumonData, zeiritsuData, kazeiKubunData, inputKbnNameData, basicDs, fusenColorNameData, fwSeikyuKbnListRo)

                    ' A second row needs all three keys equal between debit and credit; a
                    ' difference in any one of them leaves a single row.
                    If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKamokuNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKamokuNaibuID _
                    AndAlso _
                    cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariHojoNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiHojoNaibuID _
                    AndAlso _
                    cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariBumonNaibuID = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiBumonNaibuID Then
                        '借（前）と貸（後）が一致する場合

                        '行コピーして２行目にする
                        If cZaiMotochoResult.C_ZaiMotochoResult.Count = 1 Then
                            ' Copies only when exactly one row exists, as in the earlier cases.
                            Dim rowcopy As CZaiMotochoResultData.C_ZaiMotochoResultRow
                            rowcopy = cZaiMotochoResult.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow()
                            ' Duplicates every column value of row 0 into the detached new row.
                            rowcopy.ItemArray = cZaiMotochoResult.C_ZaiMotochoResult(0).ItemArray()
                            rowcopy.JiKariKashiFlg = "1"
                            ' Attaches the copy as row 1 for the credit-side conversion.
                            cZaiMotochoResult.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(rowcopy)
                        End If

                        ' Fills row 1 from the credit side, reassigning the result as before.
                        cZaiMotochoResult = CreateTannitsuToMotocho(userContext, 1, shoriKbn, defaultDirectDebitKbnStr, choboKamoku, choboHojoKamoku, choboBumon, shohizeiInfo.IsMenzei, shohizeiInfo.ShirekojoAnbunKbn, cZaiTannitsuInfo, cZaiMotochoResult, outputStyleDs, colorSearchShiji, kanjoKamokuData, hojoKamokuData, bumonData, zeiritsuData, kazeiKubunData, inputKbnNameData, basicDs, fusenColorNameData, fwSeikyuKbnListRo)
                    Else
                        '借（前）と貸（後）が一致しない場合
                        If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                            ' At least one of the three keys differs between the sides, so a
                            ' second row is deleted.
                            cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                        End If
                    End If
                Else
                    ' No side matches all three keys, so only outside data for index 0 is written.
                    SetOutSideData(userContext, _
                                  0, _
                                  shohizeiInfo.IsMenzei, _
                                  cZaiTannitsuInfo, _
                                  cZaiMotochoResult, _
                                  basicDs, _
                                  kanjoKamokuData, _
                                  hojoKamokuData, _
                                  bumonData, _
                                  inputKbnNameData, _
                                  zeiritsuData, _
                                  kazeiKubunData, _
                                  fusenColorNameData)

                    If (cZaiMotochoResult.C_ZaiMotochoResult.Count = 2) Then
                        ' Leaves a single row, because index 1 is not filled on this path.
                        cZaiMotochoResult.C_ZaiMotochoResult.Item(1).Delete()
                    End If
                End If

        End Select

        'RowState = Addedとなったデータは、本来、転記されるべきデータではない。
        '　明示的にAddとRowStateを判定している処理で、RowState = Addedの行を本来は除外すべきにも
        '　関わらず、参照されている。振替仮受借方／返還の時の単一の２行目のデータを削除している処理がある。
        '　ここで、明示的にRowStateをAcceptChangesすることで回避する。
        'データセットをコミット
        cZaiMotochoResult.C_ZaiMotochoResult.AcceptChanges()

        ' Returns either the dataset that was passed in or the one returned by the last
        ' CreateTannitsuToMotocho call. Its changes are accepted by this point, so rows deleted
        ' above are gone and added rows read as Unchanged.
        Return cZaiMotochoResult

    End Function
#End Region
End Class
