' Partial class of a journal-entry input base form that does three jobs: it turns two copy-journal
' stacker context-menu clicks into form events, it runs a pop-up calculator whose result is
' written back to a numeric input control, and it loads reference and master data into
' m_ShiwakeInputBaseDataHolder through gateway objects. GetCommonData fills each holder slot only
' while it is still empty (Nothing, zero or INVALID), so later calls reuse what is cached, while
' the public Refresh/Refrash methods reload their slot every time they are called. The calculator
' handlers share calculatorControl, the control that receives the result, and
' calculatorEnterCount, which counts Enter presses. GetCommonData's order matters: the data that
' ShohizeiSetting is built from is loaded before it, and YosoShikibetsu and KanjoKamoku are loaded
' before the account internal-ID lookups.
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "変数"
#End Region

#Region "Events"
    'ZAIF-855 Add Start 2024/07/18 コピー仕訳関連フォームの機能追加
    'ZAIF-855 Add End 2024/07/18 コピー仕訳関連フォームの機能追加

#End Region



#Region "EventHandlers"

    'ZAIF-855 Add Start 2024/07/18 コピー仕訳関連フォームの機能追加
    '-------------------------------------------------------------------
    ' コピー仕訳関連 Stacker コピー仕訳引用
    '-------------------------------------------------------------------
    Private Sub ContextMenuShiwakeStackerQuert_Click(sender As Object, e As EventArgs)

        Try
            ' Exceptions thrown by any subscriber to this event are caught below, not passed back
            ' to the menu.
            RaiseEvent ShiwakeStackerQuoteEvent()

        Catch ex As Exception

            ' A failure is reported with a stop icon and only an OK button, and the handler ends
            ' without retrying.
            UIUtil.ShowErrorMessage("入力欄のコピー仕訳引用処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
            Return

        End Try

    End Sub


    '-------------------------------------------------------------------
    ' コピー仕訳関連 Stacker コピー仕訳クリア
    '-------------------------------------------------------------------
    Private Sub ContextMenuShiwakeStackerClear_Click(sender As Object, e As EventArgs)

        Try
            ' Subscribers run here, so any exception they throw surfaces in the catch below.
            RaiseEvent ShiwakeStackerClearEvent()

        Catch ex As Exception

            ' Same reporting as the quote handler, with a message specific to clearing.
            UIUtil.ShowErrorMessage("入力欄のコピー仕訳クリア処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Stop, False)
            Return

        End Try

    End Sub
    'ZAIF-855 Add End 2024/07/18 コピー仕訳関連フォームの機能追加


#End Region

#Region "電卓EventHandlers"

    ''' <summary>
    ''' Arms the two-press Enter commit: a left click on the calculator's equals area counts as the
    ''' first press, so a single Enter after it commits the value.
    ''' </summary>
    Private Sub Calculator1_MouseClick(sender As Object, e As MouseEventArgs) Handles Calculator1.MouseClick
        Try

            If e.Button = MouseButtons.Left Then
                ' calculatorEqualRectangle is in the calculator's own client coordinates, matching
                ' e.Location.
                If calculatorEqualRectangle.Contains(e.Location) Then
                    ' Setting 1 means the next Enter makes the count 2 and triggers the write-back
                    ' in Calculator1_KeyDown.
                    calculatorEnterCount = 1
                Else
                    ' A left click anywhere else resets the count, so two Enter presses are needed
                    ' again.
                    calculatorEnterCount = 0
                End If
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Without this, Tab would be handled as focus navigation before Calculator1_KeyDown saw it,
    ''' and the Tab branch there would never run.
    ''' </summary>
    Private Sub Calculator1_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Calculator1.PreviewKeyDown
        Try

            '移動キーを使用可能にする
            If e.KeyCode = Keys.Tab Then
                e.IsInputKey = True
            End If

        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Key handling for the pop-up calculator. Escape and Tab return focus to the target control
    ''' without writing anything, Space writes the value at once, and Enter writes it only on the
    ''' second press in a row. Moving focus away causes Calculator1_Leave to hide the calculator.
    ''' Exceptions are swallowed, so a failed write leaves the target control unchanged.
    ''' </summary>
    Private Sub Calculator1_KeyDown(sender As Object, e As KeyEventArgs) Handles Calculator1.KeyDown
        Try

            If e.KeyCode = Keys.Escape Then
                DirectCast(calculatorControl, Control).Focus()
            ElseIf e.KeyCode = Keys.Space Then
                ' Write-back: NDec converts the calculator value to Decimal, RoundDown truncates
                ' it to 0 decimal places, and CutDecimal applies the bounds ±99,999,999,999. For
                ' example, 1234.56 is written as 1234 and -7.9 as -7.
                DirectCast(calculatorControl, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(RoundDown(NullReplace.NDec(Calculator1.Value), 0), 99999999999D, -99999999999D)
                ' Marking the control Modified makes the written value count as a user edit, the
                ' same as typing it.
                DirectCast(calculatorControl, EditBase).Modified = True
                DirectCast(calculatorControl, Control).Focus()
            ElseIf e.KeyCode = Keys.Enter Then
                ' Any key other than Escape, Space, Enter or Tab resets the count in the Else
                ' branch, so only Enter presses in a row accumulate.
                calculatorEnterCount = calculatorEnterCount + 1
                ' The write happens only when the count is exactly 2; a third Enter without a
                ' reset makes it 3 and writes nothing.
                If calculatorEnterCount = 2 Then
                    DirectCast(calculatorControl, GrapeCity.Win.Input.Number).Value = DecimalUtil.CutDecimal(RoundDown(NullReplace.NDec(Calculator1.Value), 0), 99999999999D, -99999999999D)
                    DirectCast(calculatorControl, EditBase).Modified = True
                    DirectCast(calculatorControl, Control).Focus()
                End If
            ElseIf e.KeyCode = Keys.Tab Then
                DirectCast(calculatorControl, Control).Focus()
            Else
                calculatorEnterCount = 0
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the calculator text in lblCalculatorDisplayKingaku with thousands separators on the
    ''' integer part. Any formatting exception is swallowed and the label keeps its old text.
    ''' </summary>
    Private Sub Calculator1_TextChanged(sender As Object, e As EventArgs) Handles Calculator1.TextChanged
        Try

            ' splitText(0) is the integer part and splitText(1), if present, is the fraction,
            ' which is shown exactly as typed.
            Dim splitText() As String = Calculator1.Text.Split("."c)
            ' Numeric formatting loses the sign of zero, so "-" is prefixed by hand when the
            ' integer part is written negative but equals 0: "-0.5" shows as "-0.5". "1234567.8"
            ' shows as "1,234,567.8", and "1234" shows as "1,234." because the format always
            ' includes the point.
            lblCalculatorDisplayKingaku.Text = If(splitText(0).TrimStart().StartsWith("-") AndAlso NullReplace.NDec(splitText(0)) = 0D, "-", "") & String.Format("{0:#,##0}.{1}", NullReplace.NDec(splitText(0)), If(splitText.Length > 1, splitText(1), ""))

        Catch ex As Exception
        End Try
    End Sub

    '2017/12/12 ADD： 電卓_Leaveイベントを追加する。
    Private Sub Calculator1_Leave(sender As Object, e As EventArgs) Handles Calculator1.Leave
        Try
            ' Hiding the calculator on Leave is what closes it after Escape, Tab, Space or the
            ' Enter commit moves focus back to calculatorControl.
            Calculator1.Visible = False
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "基礎データGW"

    ''' <summary>
    ''' 共通データロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetCommonData()

        'オプションライセンス
        If m_ShiwakeInputBaseDataHolder.OptionLicense Is Nothing Then
            ' Each block below loads its slot only while it is empty, so calling GetCommonData
            ' again does not repeat gateway calls for data already held.
            m_ShiwakeInputBaseDataHolder.OptionLicense = ZaiFwUIUtil.GetOptionLicense(UserContext, Nothing)
        End If


        '個人名
        If m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo Is Nothing Then
            Dim GW = New ZaiFwKomonsakiInfoLogicGW
            m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo = GW.GetKomonsakiInfoData(UserContext)
        End If

        '個人名(令和元プロ)
        If m_ShiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo Is Nothing Then
            Dim GW = New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW()
            m_ShiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo = GW.GetKomonsakiEarlyShohizeiInfoData(UserContext)
        End If

        '基礎情報
        If m_ShiwakeInputBaseDataHolder.BasicInfo Is Nothing Then
            ' Reloads BasicInfo only when it is missing; RefreshBasicInfo itself does not rebuild
            ' ShohizeiSetting.
            RefreshBasicInfo()
        End If

        ' ShohizeiSetting is rebuilt on every call from CmmKomonsakiInfo, BasicInfo and
        ' CmmKomonsakiEarlyShohizeiInfo, so those three have to be loaded before this line.
        RefreshShohizeiSetting()

        '勘定科目
        If m_ShiwakeInputBaseDataHolder.KanjoKamoku Is Nothing Then
            RefreshKanjoKamoku()
        End If

        '補助科目
        If m_ShiwakeInputBaseDataHolder.HojoKamoku Is Nothing Then
            RefreshHojoKamoku()
        End If

        '部門
        If m_ShiwakeInputBaseDataHolder.KomonsakiBumonInfo Is Nothing Then
            RefreshBumon()
        End If

        '予想識別
        If m_ShiwakeInputBaseDataHolder.YosoShikibetsu Is Nothing Then
            Dim GW = New ZaiFwYosoShikibetsuLogicGW
            m_ShiwakeInputBaseDataHolder.YosoShikibetsu = GW.SelectInfoYosoShikibetsuData(UserContext)
        End If

        '過年度課税区分
        If m_ShiwakeInputBaseDataHolder.KazeiKbn Is Nothing Then
            Dim GW = New ZaiFwKazeiKbnLogicGW
            m_ShiwakeInputBaseDataHolder.KazeiKbn = GW.GetKazeiKbn(UserContext)
        End If

        '過年度税率
        If m_ShiwakeInputBaseDataHolder.Zeiritsu Is Nothing Then
            Dim GW = New ZaiFwZeiritsuLogicGW
            m_ShiwakeInputBaseDataHolder.Zeiritsu = GW.GetZeiritsuData(UserContext)
        End If

        '入力区分
        If m_ShiwakeInputBaseDataHolder.InputKbnName Is Nothing Then
            Dim GW = New ZaiFwInputKbnLogicGW
            m_ShiwakeInputBaseDataHolder.InputKbnName = GW.GetInputKbn(UserContext)
        End If

        '課税区分設定
        If m_ShiwakeInputBaseDataHolder.KazeiKbnSettei Is Nothing Then
            Dim GW = New ZaiFwKazeiKbnSetteiLogicGW
            m_ShiwakeInputBaseDataHolder.KazeiKbnSettei = GW.GetKazeiKbnSettei(UserContext)
        End If

        '消費税区分
        If m_FwkZeiritsuData Is Nothing Then
            ' The guard here is m_FwkZeiritsuData, a form field, rather than a holder slot,
            ' because that is what GetSyouhizeiKbn fills.
            GetSyouhizeiKbn()
        End If

        'Invoice登録者情報
        If m_ShiwakeInputBaseDataHolder.InvoiceTokureiInfoData Is Nothing Then
            RefrashInvoiceTokureiInfo()
        End If

        '付箋
        If m_ShiwakeInputBaseDataHolder.FusenColorName Is Nothing Then
            Dim GW As New ZaiFwInputKbnLogicGW
            ' The argument 95 selects which set of classification names the gateway returns for
            ' this slot.
            m_ShiwakeInputBaseDataHolder.FusenColorName = New ZaiFwKbnNameInfoLogicGW().GetKbnNameDataByKbnNameID(UserContext, 95)
        End If

        '入力設定
        If m_ShiwakeInputBaseDataHolder.InputSetteiData Is Nothing Then
            RefrashInputSettei()
        End If

        '確定月の取得
        If m_ShiwakeInputBaseDataHolder.ShiwakeKakuteiTsukiData Is Nothing Then
            RefrashShiwakeKakuteiTsuki()
        End If

        '摘要連想
        If m_ShiwakeInputBaseDataHolder.TekiyoRenso Is Nothing Then
            RefreshTekiyoRenso()
        End If

        '摘要コード
        If m_ShiwakeInputBaseDataHolder.TekiyoCode Is Nothing Then
            RefreshTekiyoCode()
        End If

        '摘要KEY
        If m_ShiwakeInputBaseDataHolder.TekiyoKey Is Nothing OrElse m_ShiwakeInputBaseDataHolder.TekiyoKeyMeisai Is Nothing Then
            ' Header and detail are loaded together, so if either one is missing both are
            ' reloaded.
            RefreshTekiyoKey()
        End If

        '取引先マスタ情報
        If m_ShiwakeInputBaseDataHolder.TorihikisakiData Is Nothing Then
            RefreshTorihikisaki()
        End If

        'ZAI-1976 2020/07/02 ADD START
        '取引先使用有無データ
        If m_ShiwakeInputBaseDataHolder.TorihikisakiUseStatusData Is Nothing Then
            RefreshTorihikisakiUseStatus()
        End If
        'ZAI-1976 2020/07/02 ADD END

        '本日インボイス情報
        'ZAIF-225 MOD START 2023/05/11
        '取引メニューでもインボイス情報を使用するようにする
        If m_ShiwakeInputBaseDataHolder.TodayInvoiceInfoData Is Nothing Then
            RefreshTodayInvoiceInfo()
        End If
        'ZAIF-225 MOD END 2023/05/11


        '仕訳辞書と仕訳辞書明細
        If m_ShiwakeInputBaseDataHolder.ShiwakeJisho Is Nothing OrElse m_ShiwakeInputBaseDataHolder.ShiwakeJishoMeisai Is Nothing Then
            ' Uses the default EntryStyleKbn of 0; to load a different style, call
            ' RefrashShiwakeJisho directly.
            RefrashShiwakeJisho()
        End If

        '確認マーク
        If m_ShiwakeInputBaseDataHolder.KakuninMarkData Is Nothing Then
            RefrashKakuninMark()
        End If

        'メニューバー制御マスター
        If m_ShiwakeInputBaseDataHolder.MenuBarData Is Nothing Then
            Dim GW As New ZaiFwMenuBarControlLogicGW
            m_ShiwakeInputBaseDataHolder.MenuBarData = GW.GetMenuBarControlData(UserContext)
        End If

        'システム区分
        If m_ShiwakeInputBaseDataHolder.SystemKbn = FwkConst.ZaiSystemKbn.INVALID Then
            ' INVALID is the sentinel for "not yet determined", so the system kind is looked up
            ' only once.
            m_ShiwakeInputBaseDataHolder.SystemKbn = AccessController.Instance.isZaimu(UserContext)
        End If

        '勘定科目内部ID(諸口)
        If m_ShiwakeInputBaseDataHolder.ShokutiKamokuNaibuID = 0 Then
            ' The identifier is passed with its single quotes, in the same quoted-list form used
            ' by the multi-identifier lookup further down. This depends on YosoShikibetsu and
            ' KanjoKamoku already being loaded above.
            Dim KanjoKamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'ShokuchiKanjo'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu, m_ShiwakeInputBaseDataHolder.KanjoKamoku)
            ' Count is used as a Boolean: any row means a match, and the first row's internal ID
            ' is taken. If nothing matches, the ID stays 0 and the lookup runs again on the next
            ' call.
            If KanjoKamoku.M_ZaiKanjoKamoku.Count Then
                m_ShiwakeInputBaseDataHolder.ShokutiKamokuNaibuID = KanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            ' The lookup returns a temporary data set that is disposed once its ID has been
            ' copied.
            KanjoKamoku.Dispose()
        End If

        '勘定科目内部ID(複合)
        If m_ShiwakeInputBaseDataHolder.FukugoKamokuNaibuID = 0 Then
            Dim KanjoKamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'FukugoKanjo'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu, m_ShiwakeInputBaseDataHolder.KanjoKamoku)
            If KanjoKamoku.M_ZaiKanjoKamoku.Count Then
                m_ShiwakeInputBaseDataHolder.FukugoKamokuNaibuID = KanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            KanjoKamoku.Dispose()
        End If

        '勘定科目内部ID(仮受消費税)
        If m_ShiwakeInputBaseDataHolder.KariukeShohizeiNaibuID = 0 Then
            Dim KanjoKamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KariukeShohizei'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu, m_ShiwakeInputBaseDataHolder.KanjoKamoku)
            If KanjoKamoku.M_ZaiKanjoKamoku.Count Then
                m_ShiwakeInputBaseDataHolder.KariukeShohizeiNaibuID = KanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            KanjoKamoku.Dispose()
        End If

        '勘定科目内部ID(仮払消費税)
        If m_ShiwakeInputBaseDataHolder.KaribaraiShohizeiNaibuID = 0 Then
            Dim KanjoKamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KaribaraiShohizei'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu, m_ShiwakeInputBaseDataHolder.KanjoKamoku)
            If KanjoKamoku.M_ZaiKanjoKamoku.Count Then
                m_ShiwakeInputBaseDataHolder.KaribaraiShohizeiNaibuID = KanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            KanjoKamoku.Dispose()
        End If

        '勘定科目内部ID(未成工事支出金)
        If m_ShiwakeInputBaseDataHolder.MiseiKojiShisyutsukinNaibuID = 0 Then
            Dim KanjoKamoku = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'MiseiKojiShisyutsukin'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu, m_ShiwakeInputBaseDataHolder.KanjoKamoku)
            If KanjoKamoku.M_ZaiKanjoKamoku.Count Then
                m_ShiwakeInputBaseDataHolder.MiseiKojiShisyutsukinNaibuID = KanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            KanjoKamoku.Dispose()
        End If

        '予想識別(対象予想識別)
        '対象予想識別は固定値を利用する。
        If m_ShiwakeInputBaseDataHolder.YosoShikibetsuShohizeiKbn Is Nothing Then
            ' Built from a fixed set of four identifiers, not from a setting; the result is cached
            ' like the other slots.
            m_ShiwakeInputBaseDataHolder.YosoShikibetsuShohizeiKbn = ZaiFwUIUtil.GetYosoShikibestu( _
                                                                                                ZaiFwUIUtil.KamokuKbn.KanjoKamoku, _
                                                                                                "'KariukeShohizei','KaribaraiShohizei','RangeBS','RangeShueki'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu)
        End If

        '予想区分対象区分(売上計上)
        If m_ShiwakeInputBaseDataHolder.YosoKbnUriage Is Nothing Then

            ' Collects the YosoKbn of every account-kind row in the 'RangeShueki' range. The list
            ' is created before the loop, so a range with no rows still leaves an empty,
            ' non-Nothing list and is not loaded again.
            m_ShiwakeInputBaseDataHolder.YosoKbnUriage = New List(Of String)
            For Each row In ZaiFwUIUtil.GetYosoShikibestuRow(ZaiFwUIUtil.KamokuKbn.KanjoKamoku, "'RangeShueki'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu)
                m_ShiwakeInputBaseDataHolder.YosoKbnUriage.Add(row.YosoKbn)
            Next
        End If

        '予想区分対象区分(仕入計上)
        If m_ShiwakeInputBaseDataHolder.YosoKbnShire Is Nothing Then
            ' Same pattern as YosoKbnUriage, but for the 'RangeHiyo' range.
            m_ShiwakeInputBaseDataHolder.YosoKbnShire = New List(Of String)
            For Each row In ZaiFwUIUtil.GetYosoShikibestuRow(ZaiFwUIUtil.KamokuKbn.KanjoKamoku, "'RangeHiyo'", m_ShiwakeInputBaseDataHolder.YosoShikibetsu)
                m_ShiwakeInputBaseDataHolder.YosoKbnShire.Add(row.YosoKbn)
            Next
        End If

        '残高POPUP
        If m_ShiwakeInputBaseDataHolder.ZandakaPopupData Is Nothing Then
            RefreshZandakaPopupData()
        End If

        '法人格
        If m_ShiwakeInputBaseDataHolder.HojinkakuNameData Is Nothing Then
            Dim GW As New ZaiFwKbnNameInfoLogicGW
            ' The argument 94 selects the set of classification names kept in HojinkakuNameData.
            m_ShiwakeInputBaseDataHolder.HojinkakuNameData = GW.GetKbnNameDataByKbnNameID(UserContext, 94)
        End If

        '仕訳伝票拡張データ
        If m_ShiwakeInputBaseDataHolder.ShiwakeDenpyoExtension Is Nothing Then
            RefreshShiwakeDenpyoExtensionData()
        End If

        '請求区分データのマスタ

        _FromKeikasochi = seikyuKbnLogicGW.GetFromKeikasochi(UserContext)
        ' Unlike the slots above, these three billing-classification values are fetched on every
        ' call to GetCommonData and go to form fields, not the holder.
        _ToKeikasochi = seikyuKbnLogicGW.GetToKeikasochi(UserContext)
        ' The master is requested for the client's FromJigyoNendo and the tax-rate valid date of
        ' the new period (KiKbn.NewKi).
        _SeikyuDataMaster = seikyuKbnLogicGW.GetSeikyuKbnMaster(UserContext, UserContext.Komonsaki.FromJigyoNendo, ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.NewKi), True, True)

    End Sub

    ''' <summary>
    ''' 基本情報の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshBasicInfo()
        Dim GW As New ZaiFwBasicInfoLogicGW()
        ' Replaces BasicInfo only; call RefreshShohizeiSetting afterwards if the tax setting must
        ' reflect the new data.
        m_ShiwakeInputBaseDataHolder.BasicInfo = GW.GetBasicInfoData(UserContext)
    End Sub

    ''' <summary>
    ''' 消費税設定の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshShohizeiSetting()
        ' A new ZaiShohizeiSetting replaces the old one each time, built from the holder's current
        ' client info, basic info and early consumption-tax info.
        ShohizeiSetting = New ZaiShohizeiSetting(m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo, m_ShiwakeInputBaseDataHolder.BasicInfo,
                                                 m_ShiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo)
    End Sub

    ''' <summary>
    ''' 勘定科目マスタの取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshKanjoKamoku()
        Dim GW As New ZaiFwKanjoKamokuLogicGW
        m_ShiwakeInputBaseDataHolder.KanjoKamoku = GW.GetKanjoKamoku(UserContext)
    End Sub

    ''' <summary>
    ''' 補助科目マスタの取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshHojoKamoku()
        Dim GW As New ZaiFwHojoKamokuLogicGW
        m_ShiwakeInputBaseDataHolder.HojoKamoku = GW.GetHojoKamokuDataBySpaceHojoShiyoKbn(UserContext)
    End Sub


    ''' <summary>
    ''' 部門マスタの取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshBumon()
        Dim GW = New ZaiFwBumonLogicGW
        m_ShiwakeInputBaseDataHolder.KomonsakiBumonInfo = GW.GetKomonsakiBumonInfo_Level0(UserContext)
    End Sub

    ''' <summary>
    ''' 消費税・課税区分・課税区分設定の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefrashShohizei()
        ' Unlike GetCommonData, this reloads tax rates, taxation classes and the consumption-tax
        ' classes every time, even when they are already held.
        Dim GW = New ZaiFwZeiritsuLogicGW
        m_ShiwakeInputBaseDataHolder.Zeiritsu = GW.GetZeiritsuData(UserContext)
        Dim GW1 = New ZaiFwKazeiKbnLogicGW
        m_ShiwakeInputBaseDataHolder.KazeiKbn = GW1.GetKazeiKbn(UserContext)
        ' Runs after the two reloads above.
        GetSyouhizeiKbn()
    End Sub

    ''' <summary>
    ''' 入力設定の設定データを取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefrashInputSettei()
        Dim GW As New ZaiFwInputSetteiLogicGW
        m_ShiwakeInputBaseDataHolder.InputSetteiData = GW.SelectInputSetteiData(UserContext)
    End Sub

    ''' <summary>
    ''' 仕訳確定月を取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefrashShiwakeKakuteiTsuki()
        Dim GW As New ZaiFwShiwakeKakuteiTsukiLogicGW
        ' The data is replaced first; the loop below then edits only this in-memory copy.
        m_ShiwakeInputBaseDataHolder.ShiwakeKakuteiTsukiData = GW.SelectShiwakeKakuteiTsukiData(UserContext)

        '過年度更新対応 2016/04/05 START
        If IsPastNoEdit Then

            ' With IsPastNoEdit set, every finalization flag column in the first row, including
            ' the client-level ones, is forced to True. As a result every month reads as finalized
            ' for this form. This assumes the result holds at least one row.
            For Each col As DataColumn In m_ShiwakeInputBaseDataHolder.ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki.Columns

                ' Prefix matching covers every numbered column of both flag families without
                ' listing them.
                If col.ColumnName.StartsWith("KakuteiTsukiKbn") OrElse col.ColumnName.StartsWith("IsKomonsakiKakuteiTsukiKbn") Then
                    m_ShiwakeInputBaseDataHolder.ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)(col.ColumnName) = True
                End If

            Next

        End If
        '過年度更新対応 2016/04/05 END

    End Sub

    ''' <summary>
    ''' 摘要連想ID用のデータをロード
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTekiyoRenso()
        Dim GW As New ZaiFwTekiyoRensoLogicGW
        m_ShiwakeInputBaseDataHolder.TekiyoRenso = GW.GetRensoTekiyoData(UserContext)
    End Sub

    ''' <summary>
    ''' 摘要コード用のデータをロード
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTekiyoCode()
        Dim GW As New ZaiFwTekiyoCodeLogicGW
        m_ShiwakeInputBaseDataHolder.TekiyoCode = GW.GetTekiyoCodeData(UserContext)
    End Sub

    ''' <summary>
    ''' 摘要KEY用のデータをロード
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTekiyoKey()
        Dim GW As New ZaiFwTekiyoKeyLogicGW
        ' Header and detail come from the same gateway and are always replaced together, which
        ' keeps them consistent with each other.
        m_ShiwakeInputBaseDataHolder.TekiyoKey = GW.GetKeyTekiyoData(UserContext)
        m_ShiwakeInputBaseDataHolder.TekiyoKeyMeisai = GW.GetKeyTekiyoMeisaiData(UserContext)
    End Sub

    ''' <summary>
    ''' 仕訳辞書と仕訳辞書明細の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefrashShiwakeJisho(Optional ByVal EntryStyleKbn As Integer = 0)

        Dim GW As New ZaiFwShiwakeJishoLogicGW

        ' EntryStyleKbn filters only the dictionary header query; the detail below is loaded for
        ' the whole context whatever style is passed.
        m_ShiwakeInputBaseDataHolder.ShiwakeJisho = GW.GetZaiShiwakeJishoData(UserContext, EntryStyleKbn)
        m_ShiwakeInputBaseDataHolder.ShiwakeJishoMeisai = GW.GetVZaiShiwakeJishoMeisaiData(UserContext)

    End Sub


    ''' <summary>
    ''' 確認マークデータ取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefrashKakuninMark()
        Dim GW As New ZaiFwKakuninMarkLogicGW
        m_ShiwakeInputBaseDataHolder.KakuninMarkData = GW.GetKakuninMark(UserContext)
    End Sub

    '------------------------------------------------------------------
    ' インボイス登録者情報データロード
    '------------------------------------------------------------------
    Public Sub RefrashInvoiceTokureiInfo()
        Dim GW As New ZaiFwInvoiceTokureiInfoLogicGW
        ' Replaces InvoiceTokureiInfoData with whatever the gateway returns for the current
        ' UserContext.
        m_ShiwakeInputBaseDataHolder.InvoiceTokureiInfoData = GW.GetInvoiceTokureiInfo(UserContext)
    End Sub


    ''' <summary>
    ''' Reloads the data behind the balance pop-up unconditionally; GetCommonData calls it only
    ''' while ZandakaPopupData is empty.
    ''' </summary>
    Public Sub RefreshZandakaPopupData()
        Dim GW As New ZaiFwZandakaPopupLogicGW
        m_ShiwakeInputBaseDataHolder.ZandakaPopupData = GW.GetZandakaPopupData(UserContext)
    End Sub


    ''' <summary>
    ''' 仕訳EX情報の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshShiwakeDenpyoExtensionData()
        Dim GW = New ZaiFwShiwakeDenpyoExtensionLogicGW
        ' Replaces ShiwakeDenpyoExtension with whatever the gateway returns for the current
        ' UserContext.
        m_ShiwakeInputBaseDataHolder.ShiwakeDenpyoExtension = GW.GetShiwakeDenpyoExtensionData(UserContext)
    End Sub

    ''' <summary>
    ''' 取引先の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTorihikisaki()
        Dim GW As New ZaiFwTorihikisakiLogicGW
        ' Replaces TorihikisakiData with whatever the gateway returns for the current UserContext.
        m_ShiwakeInputBaseDataHolder.TorihikisakiData = GW.GetTorihikisakiData(UserContext)
    End Sub

    'ZAI-1976 2020/07/02 ADD START

    ''' <summary>
    ''' 取引先使用有無の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTorihikisakiUseStatus()
        Dim GW As New ZaiFwTorihikisakiLogicGW
        ' Uses the same gateway type as RefreshTorihikisaki but fills a separate slot, so
        ' reloading one does not reload the other.
        m_ShiwakeInputBaseDataHolder.TorihikisakiUseStatusData = GW.GetTorihikisakiUseStatusData(UserContext)
    End Sub
    'ZAI-1976 2020/07/02 ADD END

    'ZAIF-225 MOD START 2023/05/11
    '取引メニューでもインボイス情報を使用するようにする
    ''' <summary>
    ''' 本日インボイス情報データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RefreshTodayInvoiceInfo()

        Dim GW As New ZaiFwTorihikisakiLogicGW

        ' Replaced unconditionally; GetCommonData calls this only while TodayInvoiceInfoData is
        ' empty.
        m_ShiwakeInputBaseDataHolder.TodayInvoiceInfoData =
            GW.GetTodayInvoiceInfoData(UserContext)

    End Sub
    'ZAIF-225 MOD END 2023/05/11

#End Region

End Class
