' Adds two private helpers to the partial ZaiGtMotochoLogic class that build one row of the
' provisional-payment/provisional-receipt ledger result. SetMotochoRow copies one side of a single
' journal row into the "Ji" (own side) columns of a result row and the opposite side into the
' "Aite" (counterpart) columns. isJiKari chooses which side is the own side: the debit (Kari) side
' or the credit (Kashi) side. SetMotochoOtherColumn then works on the result row at index
' setteimaisu. It reads the account, sub-account, department and kind IDs already stored on that
' row and looks them up in the master datasets to fill codes and names, tax rate and tax category
' names, the upper and lower print labels, the color flag and the sticky-note color name. Neither
' method keeps state of its own; all results are written straight into the result row.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "主関数"

#Region "サブ関数"

#Region "規約外・その他関数"

    ''' <summary>
    ''' 規約外項目以外のカラムの値を設定する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="setteimaisu">設定対象行位置</param>
    ''' <param name="shoriKbn">処理区分（法人税学業版）</param>
    ''' <param name="choBoKamoku">措置法_勘定科目ID（法人税学業版）</param>
    ''' <param name="choBoHojoKamoku">措置法_補助科目ID（法人税学業版）</param>
    ''' <param name="choBoBumon">措置法_部門ID（法人税学業版）</param>
    ''' <param name="IsMenzei">免税事業者かどうか</param>
    ''' <param name="shireKojoAnbunKbn">仕入控除の按分かどうか</param>
    ''' <param name="cZaiMotochoResult">仮払仮受分計算結果データセット[OUT]</param>
    ''' <param name="outputStyleDs">お客様設定データセット</param>
    ''' <param name="colorSearchShiji">表示色指示データセット</param>
    ''' <param name="kanjokamoku">勘定科目データセット</param>
    ''' <param name="hojoKamoku">補助科目データセット</param>
    ''' <param name="zaiBumon">部門データセット</param>
    ''' <param name="zaiZeiritsu">税率データセット</param>
    ''' <param name="zaiKazeiKbn">課税区分データセット</param>
    ''' <param name="inputKbnNameData">入力区分名称マスタデータ</param>
    ''' <param name="basicDs">基本情報データセット</param>
    ''' <param name="fusenColorNameData">フラグ色区分名マスタデータ</param>
    ''' <param name="seikyuKbnData">請求区分マスタデータ</param>
    Private Sub SetMotochoOtherColumn( _
        ByVal userContext As UserContextData, _
        ByVal setteimaisu As Integer, _
        ByVal shoriKbn As Integer, _
        ByVal choBoKamoku As Integer, _
        ByVal choBoHojoKamoku As Integer, _
        ByVal choBoBumon As Integer, _
        ByVal IsMenzei As Boolean, _
        ByVal shireKojoAnbunKbn As Boolean, _
        ByVal cZaiMotochoResult As CZaiMotochoResultData, _
        ByVal outputStyleDs As ZaiOutputStyleData, _
        ByVal colorSearchShiji As ZaiFwColorSearchShijiData, _
        ByVal kanjokamoku As ZaiKanjoKamokuData, _
        ByVal hojoKamoku As ZaiHojoKamokuData, _
        ByVal zaiBumon As CmmZaiKomonsakiBumonInfoData, _
        ByVal zaiZeiritsu As ZaiZeiritsuData, _
        ByVal zaiKazeiKbn As ZaiKazeiKbnData, _
        ByVal inputKbnNameData As ZaiKbnNameInfoData, _
        ByVal basicDs As ZaiBasicInfoData, _
        ByVal fusenColorNameData As ZaiKbnNameInfoData, _
        ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData))

        ' Every ".X" below refers to the row at index setteimaisu, so that index must already
        ' exist. KessanKbn "2" maps KessanTsukiKbn to "1", and every other value, including an
        ' empty one, maps it to "0".
        With cZaiMotochoResult.C_ZaiMotochoResult(setteimaisu)


#Region " 仮払仮受処理 "

            '決算基準FROM区分
            If cZaiMotochoResult.C_ZaiMotochoResult(setteimaisu).KessanKbn.Equals("2") Then
                '決算基準FROM区分が「上期」の場合、決算対象月区分は「1」（1.決算対象月のみ）とする
                cZaiMotochoResult.C_ZaiMotochoResult(setteimaisu).KessanTsukiKbn = "1"
            Else
                '決算基準FROM区分が「上期」以外の場合、決算対象月区分は「0」（0.決算対象月以降）とする
                cZaiMotochoResult.C_ZaiMotochoResult(setteimaisu).KessanTsukiKbn = "0"
            End If

            '自社情報を設定
            Dim jiInfoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = SelectDataRowByKamokuNaibuID(kanjokamoku.M_ZaiKanjoKamoku, .JiKamokuNaibuID)
            ' Holds the account master's own tax category for the own-side account. It stays 0
            ' when the account is not found, and it is used later, in the numeric-code output
            ' mode, to decide whether the upper label is left blank.
            Dim jiKazeiKbn As Integer = 0
            ' The own-side account is looked up by JiKamokuNaibuID. When it is missing, all three
            ' usage flags become False, so the sub-account and department steps below null their
            ' columns instead of doing lookups.
            If Not jiInfoRow Is Nothing Then
                .JiKamokuCode = jiInfoRow.KamokuCode ' 勘定科目コード（数） (M_ZaiKanjoKamoku)
                .JiKamokuCodeChar = jiInfoRow.KamokuCodeChar ' 勘定科目コード（文） (M_ZaiKanjoKamoku)
                .JiHyojiName = jiInfoRow.HyojiName   ' 表示用名称 (M_ZaiKanjoKamoku)
                .JiHojoShiyoKbn = jiInfoRow.HojoShiyoKbn ' 補助科目使用区分 (M_ZaiKanjoKamoku)
                .JiBumonShiyoKbn = jiInfoRow.BumonShiyoKbn ' 部門使用区分 (M_ZaiKanjoKamoku)
                .JiProjectShiyoKbn = jiInfoRow.ProjectShiyoKbn ' プロジェクト使用区分 (M_ZaiKanjoKamoku)
                ' This is the master's tax category, not the row's JiKazeiKbn; the two are
                ' compared only in the code-output branch of the upper label.
                jiKazeiKbn = jiInfoRow.KazeiKbn
            Else
                ' On a missing account the display text becomes empty strings rather than null.
                ' JiKamokuCode is not assigned here, so it keeps whatever value the row already
                ' had.
                .JiKamokuCodeChar = String.Empty
                .JiHyojiName = String.Empty
                .JiHojoShiyoKbn = False
                .JiBumonShiyoKbn = False
                .JiProjectShiyoKbn = False
            End If
            ' The sub-account lookup needs both the account ID and the sub-account ID, because
            ' sub-accounts are keyed within their parent account.
            If .JiHojoShiyoKbn Then
                Dim jiHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = SelectDataRowByHojoKamokuNaibuID(hojoKamoku.M_ZaiHojoKamoku, .JiKamokuNaibuID, .JiHojoNaibuID)
                If Not jiHojoRow Is Nothing Then
                    .JiHojoCode = jiHojoRow.HojoCode ' 補助科目コード (M_ZaiHojokamoku)
                    .JiHojoHyojiName = jiHojoRow.HyojiName ' 表示用名称 (M_ZaiHojokamoku)
                Else
                    ' The sub-account flag is set, but no matching sub-account row was found, so
                    ' its code and name are nulled the same way as for an account without
                    ' sub-accounts.
                    .SetJiHojoCodeNull()
                    .SetJiHojoHyojiNameNull()
                End If
            Else
                '無ければnull
                .SetJiHojoCodeNull() ' 補助科目コード (M_ZaiHojokamoku)
                .SetJiHojoHyojiNameNull() ' 表示用名称 (M_ZaiHojokamoku)
            End If
            '部門・プロジェクト情報を作成
            If .JiBumonShiyoKbn OrElse .JiProjectShiyoKbn Then
                ' Department and project share one code/name pair; the returned array holds the
                ' code at index 0 and the name at index 1. When the lookup returns Nothing, the
                ' own-side department columns are left unchanged.
                Dim jiBumonCodeName() As String = ConvertBumonNaibuIDToCodeNameArray(zaiBumon, .JiBumonNaibuID)
                If Not jiBumonCodeName Is Nothing Then
                    .JiBumonCode = jiBumonCodeName(0) ' コード(M_ZaiKomonsakiBumon, M_ZaiComProject)
                    .JiBumonName = jiBumonCodeName(1) ' 表示用名称(M_ZaiKomonsakiBumon, M_ZaiComProject)
                End If
            Else
                '部門・プロジェクトの使用がない科目の場合、null（空）を設定
                .SetJiBumonNaibuIDNull()
                .SetJiBumonCodeNull() ' コード(M_ZaiKomonsakiBumon, M_ZaiComProject)
                .SetJiBumonNameNull() ' 表示用名称(M_ZaiKomonsakiBumon, M_ZaiComProject)
            End If


            '入力区分名称を取得 
            Dim jiInputKbnNameRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = _
                       inputKbnNameData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID( _
                       userContext.JimushoID, 1, .JiInputKbn)
            ' The input-kind name is looked up under name kind 1 for the user's office
            ' (JimushoID). A missing entry yields an empty string, so later string concatenation
            ' never sees Nothing.
            .JiInputKbnName = If(jiInputKbnNameRow IsNot Nothing, jiInputKbnNameRow.KbnNameItemName2, String.Empty) ' 入力区分名称

            '税率区分コードから名称を取得（画面と同じ桁数にする）
            If Not .IsDenpyoDateNull Then
                ' The rate lookup needs the voucher date, so it runs only when DenpyoDate is
                ' present. With a null date, JiZeiritsu and JiZeiritsuKbnName keep their prior
                ' values.
                Dim jizeiritu As ZaiFwZeiritsuListData = GetZeiritsu(userContext, zaiZeiritsu, basicDs, .DenpyoDate, .JiZeiritsuKbn)
                ' An unknown rate kind still gives defined values: rate 0 and an empty name.
                If jizeiritu Is Nothing Then
                    .JiZeiritsu = 0 ' 税率
                    .JiZeiritsuKbnName = String.Empty ' 税率区分名称
                Else
                    .JiZeiritsu = jizeiritu.Zeiritsu ' 税率
                    .JiZeiritsuKbnName = jizeiritu.ZeiritsuName ' 税率区分名称
                End If
            End If


            ' When no tax-category dataset is supplied, both own-side category names keep their
            ' prior values. HyojiName2 goes into JiKazeiKbnName, which the upper-label logic below
            ' reads and may rewrite.
            If Not zaiKazeiKbn Is Nothing Then
                Dim jiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = SelectDataRowByKazeiKubun(zaiKazeiKbn.M_ZaiKazeiKbn, .JiKazeiKbn)
                If Not jiKazeiKbnRow Is Nothing Then
                    .JiKazeiKbnName = jiKazeiKbnRow.HyojiName2  '課税区分名称
                    .JiKazeiKbnName2 = jiKazeiKbnRow.ShiwakeKazeiName  '課税区分名称（仕訳課税名称）
                Else
                    .JiKazeiKbnName = String.Empty  '課税区分名称
                    .JiKazeiKbnName2 = String.Empty  '課税区分名称（仕訳課税名称）
                End If
            End If

            '相手情報を設定
            Dim aiteInfoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = SelectDataRowByKamokuNaibuID(kanjokamoku.M_ZaiKanjoKamoku, .AiteKamokuNaibuID)
            ' Counterpart side. Unlike the own side, the sub-account and department decisions here
            ' read the found master row's flags directly and sit inside the found branch.
            If Not aiteInfoRow Is Nothing Then
                .AiteKamokuCode = aiteInfoRow.KamokuCode ' 勘定科目コード（数）
                .AiteKamokuCodeChar = aiteInfoRow.KamokuCodeChar ' 勘定科目コード（文）
                .AiteHyojiName = aiteInfoRow.HyojiName   ' 表示用名称 (M_ZaiKanjoKamoku)
                .AiteHojoShiyoKbn = aiteInfoRow.HojoShiyoKbn       ' 補助科目使用区分 (M_ZaiKanjoKamoku)
                .AiteBumonShiyoKbn = aiteInfoRow.BumonShiyoKbn     ' 部門使用区分 (M_ZaiKanjoKamoku)
                .AiteProjectShiyoKbn = aiteInfoRow.ProjectShiyoKbn ' プロジェクト使用区分 (M_ZaiKanjoKamoku)
                If aiteInfoRow.HojoShiyoKbn Then
                    Dim jiHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = SelectDataRowByHojoKamokuNaibuID(hojoKamoku.M_ZaiHojoKamoku, .AiteKamokuNaibuID, .AiteHojoNaibuID)
                    If Not jiHojoRow Is Nothing Then
                        .AiteHojoCode = jiHojoRow.HojoCode ' 補助科目コード (M_ZaiHojokamoku)
                        .AiteHojoHyojiName = jiHojoRow.HyojiName ' 表示用名称 (M_ZaiHojokamoku)
                    Else
                        .SetAiteHojoCodeNull()
                        .SetAiteHojoHyojiNameNull()
                    End If
                Else
                    '無ければnull
                    .SetAiteHojoCodeNull() ' 補助科目コード (M_ZaiHojokamoku)
                    .SetAiteHojoHyojiNameNull() ' 表示用名称 (M_ZaiHojokamoku)
                End If
                '部門・プロジェクト情報を作成
                If aiteInfoRow.BumonShiyoKbn OrElse aiteInfoRow.ProjectShiyoKbn Then
                    ' When the department/project lookup fails, the counterpart nulls its ID, code
                    ' and name. This differs from the own side, which leaves those columns
                    ' unchanged in the same case.
                    Dim aiteBumonCodeName() As String = ConvertBumonNaibuIDToCodeNameArray(zaiBumon, .AiteBumonNaibuID)
                    If Not aiteBumonCodeName Is Nothing Then
                        .AiteBumonCode = aiteBumonCodeName(0) ' コード(M_ZaiKomonsakiBumon, M_ZaiComProject)
                        .AiteBumonName = aiteBumonCodeName(1) ' 表示用名称(M_ZaiKomonsakiBumon, M_ZaiComProject)
                    Else
                        .SetAiteBumonNaibuIDNull()
                        .SetAiteBumonCodeNull() ' コード(M_ZaiKomonsakiBumon, M_ZaiComProject)
                        .SetAiteBumonNameNull() ' 表示用名称(M_ZaiKomonsakiBumon, M_ZaiComProject)
                    End If

                Else
                    '部門・プロジェクトの使用がない科目の場合、null（空）を設定
                    .SetAiteBumonNaibuIDNull()
                    .SetAiteBumonCodeNull() ' コード(M_ZaiKomonsakiBumon, M_ZaiComProject)
                    .SetAiteBumonNameNull() ' 表示用名称(M_ZaiKomonsakiBumon, M_ZaiComProject)
                End If
            Else
                ' With no counterpart account, every dependent column is cleared in one place,
                ' because none of the nested lookups above ran.
                .AiteKamokuCodeChar = String.Empty
                .AiteHyojiName = String.Empty
                .AiteHojoShiyoKbn = False
                .AiteBumonShiyoKbn = False
                .AiteProjectShiyoKbn = False
                .SetAiteHojoCodeNull()
                .SetAiteHojoHyojiNameNull()
                .SetAiteBumonNaibuIDNull()
                .SetAiteBumonCodeNull()
                .SetAiteBumonNameNull()
            End If

            '入力区分名称を取得 
            Dim aiteInputKbnNameRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = _
                       inputKbnNameData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID( _
                       userContext.JimushoID, 1, .AiteInputKbn)

            '税率区分コードから名称を取得（画面と同じ桁数にする）
            Dim aiteZeiritu As ZaiFwZeiritsuListData = If(.IsDenpyoDateNull, Nothing, GetZeiritsu(userContext, zaiZeiritsu, basicDs, .DenpyoDate, .AiteZeiritsuKbn))

            ' Only the names are set for the counterpart. The rate name is empty when the date is
            ' null or the rate is unknown, and no counterpart rate value or HyojiName2-based
            ' category name is assigned.
            .AiteInputKbnName = If(aiteInputKbnNameRow IsNot Nothing, aiteInputKbnNameRow.KbnNameItemName2, String.Empty) ' 入力区分名称
            .AiteZeiritsuKbnName = If(Not aiteZeiritu Is Nothing, aiteZeiritu.ZeiritsuName, String.Empty) ' 税率区分名称
            Dim aiteKazeiKbnName2Row As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = If(zaiKazeiKbn Is Nothing, Nothing, SelectDataRowByKazeiKubun(zaiKazeiKbn.M_ZaiKazeiKbn, .AiteKazeiKbn))
            .AiteKazeiKbnName2 = If(Not aiteKazeiKbnName2Row Is Nothing, aiteKazeiKbnName2Row.ShiwakeKazeiName, String.Empty)   '課税区分名称（仕訳課税名称）

            '仮払仮受基本情報の課税区分名称の取得を行う

            If IsMenzei Then
                'xls項目:上段課税区分名称
                .JiJodanInputKazeiKbnName = Space(5)
                'xls項目:下段仕入税額控除名称
                .JiGedanZeiritsuKbnName = Space(6)
            Else
                'xls項目:上段課税区分名称


                Dim jiSettlementKazeKbnName As String
                ' The tax category of the ledger's own account (choBoKamoku/choBoHojoKamoku). Its
                ' name is compared with the row's category name to decide whether the upper label
                ' is blanked. It stays 0 when shoriKbn is outside 1–4 or the lookups find nothing.
                Dim jiSettlementKazeKbnNo As Integer = 0

                ' shoriKbn 1 or 3 always takes the account's category. shoriKbn 2 or 4 takes the
                ' sub-account's category only when the account's category is 99, and otherwise
                ' falls back to the account's category.
                Select Case shoriKbn
                    Case 1, 3
                        '仮払処理区分が１（通常）の時
                        '勘定科目マスタの課税区分コードから区分名称を取得
                        Dim mcF As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                        mcF = SelectDataRowByKamokuNaibuID(kanjokamoku.M_ZaiKanjoKamoku, choBoKamoku)
                        If mcF IsNot Nothing Then
                            jiSettlementKazeKbnNo = mcF.KazeiKbn

                        End If
                    Case 2, 4
                        '補助科目の場合
                        Dim mkF As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = SelectDataRowByKamokuNaibuID(kanjokamoku.M_ZaiKanjoKamoku, choBoKamoku)
                        ' For example, an account with KazeiKbn 99 uses the matching sub-account's
                        ' KazeiKbn (0 if that sub-account is missing), while an account with
                        ' KazeiKbn 5 simply yields 5.
                        If mkF IsNot Nothing AndAlso mkF.KazeiKbn.Equals(99) Then
                            Dim mhF As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                            mhF = SelectDataRowByHojoKamokuNaibuID(hojoKamoku.M_ZaiHojoKamoku, choBoKamoku, choBoHojoKamoku)
                            If Not mhF Is Nothing Then
                                jiSettlementKazeKbnNo = mhF.KazeiKbn

                            End If
                        Else
                            '勘定科目マスタの課税区分コードから区分名称を取得
                            Dim mcF As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                            mcF = SelectDataRowByKamokuNaibuID(kanjokamoku.M_ZaiKanjoKamoku, choBoKamoku)
                            If mcF IsNot Nothing Then
                                jiSettlementKazeKbnNo = mcF.KazeiKbn

                            End If
                        End If

                End Select

                ' This stays Nothing when no category row matches. VB string "=" treats Nothing as
                ' equal to "", so an empty row category name still counts as matching in the
                ' comparison below.
                jiSettlementKazeKbnName = Nothing
                Dim zaiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = If(zaiKazeiKbn Is Nothing, Nothing, SelectDataRowByKazeiKubun(zaiKazeiKbn.M_ZaiKazeiKbn, jiSettlementKazeKbnNo))
                If Not zaiKazeiKbnRow Is Nothing Then
                    jiSettlementKazeKbnName = zaiKazeiKbnRow.HyojiName2 '課税区分名称
                End If

                '課税区分は以下の場合のみ名称を取得しているので、以下以外の名称が入っていた場合は課税区分名は取得しない
                If shireKojoAnbunKbn = False Then
                    ' When shireKojoAnbunKbn is False, the symbols "＊", "＃" and "＄" collapse to
                    ' "課", and "＆", "∬" and "§" collapse to "特", before the label is built. When
                    ' it is True, the symbol itself reaches the label.
                    If .JiKazeiKbnName.Equals("＊") OrElse .JiKazeiKbnName.Equals("＃") OrElse .JiKazeiKbnName.Equals("＄") Then
                        .JiKazeiKbnName = "課"
                    End If

                    If .JiKazeiKbnName.Equals("＆") OrElse .JiKazeiKbnName.Equals("∬") OrElse .JiKazeiKbnName.Equals("§") Then
                        .JiKazeiKbnName = "特"
                    End If
                End If

                ' Only the first output-style row is read. A value of "0" prints category names;
                ' any other value prints numeric category codes.
                If outputStyleDs.M_ZaiOutputStyle(0).MotoKazeiKbnOutputKbn.Equals("0") Then
                    ' For "不", "輸", "ヒ", "非" or an empty name, the label carries no input-kind
                    ' name; every other name is prefixed with the input-kind name and one space.
                    If .JiKazeiKbnName.Equals("不") OrElse .JiKazeiKbnName.Equals("輸") OrElse _
                        .JiKazeiKbnName.Equals("ヒ") OrElse .JiKazeiKbnName.Equals("非") OrElse .JiKazeiKbnName.Equals("") Then

                        ' The label is blanked only when the abbreviated-form flag is "1" and the
                        ' row's name equals the ledger account's category name. For example,
                        ' ledger "非" with row "非" gives five spaces; row "輸" gives "輸" followed by
                        ' three spaces.
                        If jiSettlementKazeKbnName = .JiKazeiKbnName AndAlso outputStyleDs.M_ZaiOutputStyle(0).MotoKazeiKbnRyakuShikiOutputKbn.Equals("1") Then
                            .JiJodanInputKazeiKbnName = Space(5)
                        Else
                            .JiJodanInputKazeiKbnName = .JiKazeiKbnName & Space(3)
                        End If
                    Else
                        ' For example, input-kind name "X" and category name "課" give "X 課". An
                        ' empty input-kind name still leaves the leading space.
                        .JiJodanInputKazeiKbnName = _
                             .JiInputKbnName & Space(1) & .JiKazeiKbnName
                    End If
                Else
                    If .JiKazeiKbnName.Equals("不") OrElse .JiKazeiKbnName.Equals("輸") OrElse _
                        .JiKazeiKbnName.Equals("ヒ") OrElse .JiKazeiKbnName.Equals("非") OrElse .JiKazeiKbnName.Equals("") Then

                        ' In code mode, the label is blanked only when the row's code is 0, the
                        ' own-side account master's code is also 0 (which includes the
                        ' account-not-found case), and the abbreviated-form flag is "1".
                        If .JiKazeiKbn = 0 AndAlso .JiKazeiKbn = jiKazeiKbn AndAlso outputStyleDs.M_ZaiOutputStyle(0).MotoKazeiKbnRyakuShikiOutputKbn.Equals("1") Then
                            .JiJodanInputKazeiKbnName = Space(5)
                        Else
                            ' The code is right-aligned to five characters; for example, 3 becomes
                            ' four spaces followed by "3".
                            .JiJodanInputKazeiKbnName = .JiKazeiKbn.ToString.PadLeft(5)
                        End If
                    Else
                        ' Here the code is padded to two characters; for example, input-kind name
                        ' "X" with code 3 gives "X  3".
                        .JiJodanInputKazeiKbnName = _
                             .JiInputKbnName & Space(1) & .JiKazeiKbn.ToString.PadLeft(2)
                    End If
                End If

                'xls項目:下段仕入税額控除名称

                'パターン0 上段課税区分名称が五桁空白の場合
                If .JiJodanInputKazeiKbnName = Space(5) Then
                    ' A fully blank upper label pairs with a six-space lower label, so both print
                    ' cells stay empty but keep their fixed widths.
                    .JiGedanZeiritsuKbnName = Space(6)
                    'パターン1～　上段課税区分名称が五桁空白以外の場合
                    '仮払仮受基本情報（税率区分）に０以外の値が入っている場合
                ElseIf .JiZeiritsuKbn <> "0" Then

                    '請求区分マスタから制御区分０以外、制御区分による昇順並び最初のデータを取得 
                    Dim jiSeikyuKbnData As ZaiFwSeikyuKbnData
                    ' This takes the first entry, in collection order, whose ControlKbn is not
                    ' "0". The same entry is used for every row, whatever the row's own
                    ' JiSeikyuKbn is.
                    jiSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(data) data.ControlKbn <> "0")


                    ' The lower label is the rate-kind name, with each "0%" and then each ".0%"
                    ' replaced by "%", followed by that entry's abbreviation. When no such entry
                    ' exists, only the name part remains.
                    .JiGedanZeiritsuKbnName = .JiZeiritsuKbnName.Replace("0%", "%").Replace(".0%", "%") & _
                                                    If(jiSeikyuKbnData Is Nothing OrElse jiSeikyuKbnData.ControlKbn = "0", String.Empty, jiSeikyuKbnData.Ryakusho)

                    'パターン2　上記以外
                Else
                    ' A rate kind of "0" gives an empty lower label, not spaces.
                    .JiGedanZeiritsuKbnName = String.Empty

                End If

            End If


            '印字表示色判定
            If .JiInputKbn = colorSearchShiji.ColorInputKbn OrElse _
                .JiZeiritsuKbn = colorSearchShiji.ColorZeiritsuKbn OrElse _
                (.JiKazeiKbn >= colorSearchShiji.ColorKazeiKbnFrom AndAlso .JiKazeiKbn <= colorSearchShiji.ColorKazeiKbnTo) OrElse _
                .JiSeikyuKbn = colorSearchShiji.ColorSeikyuKbn Then
                '色を付ける
                .ColorFlg = True
            Else
                '色なし
                .ColorFlg = False
            End If


            '付箋色名称取得
            Dim fusenColorNameRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = _
                fusenColorNameData.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, _
                95, .FusenColorKbn)

            ' The sticky-note color name comes from name kind 95 in the separate sticky-note color
            ' dataset. A missing entry stores DBNull rather than an empty string.
            .NFusenColorKbnName = If(fusenColorNameRow IsNot Nothing, fusenColorNameRow.NKbnNameItemName1, DBNull.Value)

            '外部取引、外部金額に値を設定
            '基本情報項目:外部取引=falseを設定
            .IsOutsideData = False
            '基本情報項目:外部金額=nullを設定
            .SetOutsideKingakuNull()

            ' テスト用
            .IsFilterEdit = True
            ' テスト用


#End Region

        End With

    End Sub

    '2011/04/26 仮払仮受実施基準対応 add sta
#Region "仮払仮受明細編集"
    ''' <summary>
    ''' 仮払仮受明細を設定する
    ''' </summary>
    ''' <param name="isJiKari">True：仮払 False：仮受</param>
    ''' <param name="targetRow">仮払仮受明細データ[IN/OUT]</param>
    ''' <param name="baseRow">基本仕訳テーブル[IN]</param>
    ''' <param name="kariSeikyuData">借方消費税計算区分[IN]</param>
    ''' <param name="kashiSeikyuData">貸方消費税計算区分[IN]</param>
    Private Sub SetMotochoRow(ByVal isJiKari As Boolean, _
                                                ByRef targetRow As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                                                ByRef baseRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, _
                                                ByRef kariSeikyuData As ZaiFwSeikyuKbnData, _
                                                ByRef kashiSeikyuData As ZaiFwSeikyuKbnData)

        ' True makes the debit (Kari) side the own side and the credit (Kashi) side the
        ' counterpart; False mirrors this. The rows are reference objects, so every assignment
        ' lands in the caller's result row.
        If isJiKari Then
            targetRow.JiKamokuNaibuID = baseRow.KariKamokuNaibuID
            targetRow.JiHojoNaibuID = baseRow.KariHojoNaibuID
            targetRow.NJiBumonNaibuID = baseRow.NKariBumonNaibuID
            targetRow.JiInputKbn = baseRow.KariInputKbn
            targetRow.JiZeiritsuKbn = baseRow.KariZeiritsuKbn
            targetRow.JiKazeiKbn = baseRow.KariKazeiKbn
            targetRow.JiSeikyuKbn = baseRow.KariSeikyuKbn
            targetRow.NJiHyojiName = baseRow.NKariKamokuName
            targetRow.NJiHojoHyojiName = baseRow.NKariHojoName
            targetRow.JiInputKbnName = baseRow.KariInputKbnName
            targetRow.JiZeiritsuKbnName = baseRow.KariZeiritsuKbnName
            targetRow.JiKazeiKbnName = baseRow.KariKazeiKbnName
            targetRow.JiSeikyuKbnCode = baseRow.KariSeikyuKbnCode
            targetRow.JiSeikyuKbnName = baseRow.KariSeikyuKbnName
            ' The journal's single consumption-tax amount goes to the debit column on this path,
            ' but the common block at the end assigns this column again.
            targetRow.MotoKariShohizeiKingaku = baseRow.ShohizeiKingaku
            targetRow.IsMotoKashiShohizeiKingakuNull()

            ' The N-prefixed code and name columns are copied as stored text, not resolved from
            ' masters, unlike the columns filled by SetMotochoOtherColumn.
            targetRow.NJiKamokuCode = baseRow.NKariKamokuCode
            targetRow.NJiHyojiName = baseRow.NKariKamokuName
            targetRow.NJiHojoCode = baseRow.NKariHojoCode
            targetRow.NJiHojoHyojiName = baseRow.NKariHojoName
            targetRow.NJiBumonCode = baseRow.NKariBumonCode

            ' This receives the debit side's billing-kind data together with the special-case
            ' name, matching the side that became the own side.
            SetJiInvoiceAddName(targetRow, baseRow.TokureiName, kariSeikyuData)

            ' The counterpart IDs and kinds copied here are what SetMotochoOtherColumn later
            ' resolves. The counterpart category name is not copied; it is derived there from
            ' AiteKazeiKbn.
            targetRow.AiteKamokuNaibuID = baseRow.KashiKamokuNaibuID
            targetRow.AiteHojoNaibuID = baseRow.KashiHojoNaibuID
            targetRow.NAiteBumonNaibuID = baseRow.NKashiBumonNaibuID
            targetRow.NAiteHyojiName = baseRow.NKashiKamokuName
            targetRow.NAiteHojoHyojiName = baseRow.NKashiHojoName
            targetRow.AiteInputKbn = baseRow.KashiInputKbn
            targetRow.AiteInputKbnName = baseRow.KashiInputKbnName
            targetRow.AiteZeiritsuKbn = baseRow.KashiZeiritsuKbn
            targetRow.AiteZeiritsuKbnName = baseRow.KashiZeiritsuKbnName
            targetRow.AiteKazeiKbn = baseRow.KashiKazeiKbn
            targetRow.AiteSeikyuKbn = baseRow.KashiSeikyuKbn
            targetRow.AiteSeikyuKbnCode = baseRow.KashiSeikyuKbnCode
            targetRow.AiteSeikyuKbnName = baseRow.KashiSeikyuKbnName

        Else
            ' Mirror of the debit branch: the credit side becomes the own side and the debit side
            ' becomes the counterpart.
            targetRow.JiKamokuNaibuID = baseRow.KashiKamokuNaibuID
            targetRow.JiHojoNaibuID = baseRow.KashiHojoNaibuID
            targetRow.NJiBumonNaibuID = baseRow.NKashiBumonNaibuID
            targetRow.JiInputKbn = baseRow.KashiInputKbn
            targetRow.JiZeiritsuKbn = baseRow.KashiZeiritsuKbn
            targetRow.JiKazeiKbn = baseRow.KashiKazeiKbn
            targetRow.JiSeikyuKbn = baseRow.KashiSeikyuKbn
            targetRow.NJiHyojiName = baseRow.NKashiKamokuName
            targetRow.NJiHojoHyojiName = baseRow.NKashiHojoName
            targetRow.JiInputKbnName = baseRow.KashiInputKbnName
            targetRow.JiZeiritsuKbnName = baseRow.KashiZeiritsuKbnName
            targetRow.JiKazeiKbnName = baseRow.KashiKazeiKbnName
            targetRow.JiSeikyuKbnCode = baseRow.KashiSeikyuKbnCode
            targetRow.JiSeikyuKbnName = baseRow.KashiSeikyuKbnName
            targetRow.IsMotoKariShohizeiKingakuNull()
            ' On the credit path the single tax amount goes to the credit column, but the common
            ' block at the end overwrites it as well.
            targetRow.MotoKashiShohizeiKingaku = baseRow.ShohizeiKingaku


            targetRow.NJiKamokuCode = baseRow.NKashiKamokuCode
            targetRow.NJiHyojiName = baseRow.NKashiKamokuName
            targetRow.NJiHojoCode = baseRow.NKashiHojoCode
            targetRow.NJiHojoHyojiName = baseRow.NKashiHojoName
            targetRow.NJiBumonCode = baseRow.NKashiBumonCode

            ' The credit side's billing-kind data is passed here because the credit side is the
            ' own side on this path.
            SetJiInvoiceAddName(targetRow, baseRow.TokureiName, kashiSeikyuData)

            ' The debit-side IDs and kinds become the counterpart values that
            ' SetMotochoOtherColumn looks up later.
            targetRow.AiteKamokuNaibuID = baseRow.KariKamokuNaibuID
            targetRow.AiteHojoNaibuID = baseRow.KariHojoNaibuID
            targetRow.NAiteBumonNaibuID = baseRow.NKariBumonNaibuID
            targetRow.NAiteHyojiName = baseRow.NKariKamokuName
            targetRow.NAiteHojoHyojiName = baseRow.NKariHojoName
            targetRow.AiteInputKbn = baseRow.KariInputKbn
            targetRow.AiteInputKbnName = baseRow.KariInputKbnName
            targetRow.AiteZeiritsuKbn = baseRow.KariZeiritsuKbn
            targetRow.AiteZeiritsuKbnName = baseRow.KariZeiritsuKbnName
            targetRow.AiteKazeiKbn = baseRow.KariKazeiKbn
            targetRow.AiteSeikyuKbn = baseRow.KariSeikyuKbn
            targetRow.AiteSeikyuKbnCode = baseRow.KariSeikyuKbnCode
            targetRow.AiteSeikyuKbnName = baseRow.KariSeikyuKbnName

        End If

        '共通項目(旧区分含む)
        targetRow.MotoKariShohizeiKingaku = baseRow.KariKariUkeShohizei + baseRow.KariKariBaraiShohizei
        ' Both amount columns end up as per-side sums, whatever isJiKari is, because these
        ' assignments run after the branch. For example, debit provisional-receipt tax 100 plus
        ' debit provisional-payment tax 20 gives 120 in the debit column.
        targetRow.MotoKashiShohizeiKingaku = baseRow.KashiKariUkeShohizei + baseRow.KashiKariBaraiShohizei
        ' The special-case name, sticky-note kind and text, and confirmation mark are copied
        ' unchanged for either side.
        targetRow.NTokureiName = baseRow.TokureiName
        targetRow.NFusenColorKbn = baseRow.NFusenColorKbn
        targetRow.NFusenTitle = baseRow.NFusenText
        targetRow.NKakuninMarkNaibuID = baseRow.NKakuninMarkNaibuID
        targetRow.NKakuninMarkName = baseRow.NKakuninMarkName

    End Sub
#End Region
    '2011/04/26 仮払仮受実施基準対応 add end

#End Region

#End Region

#End Region

End Class
