' Drives a search-pattern settings form: Load fetches one result object through a service gateway,
' keeps its master-data parts in fields, and sets up the controls from row 0 of KomonsakiInfoData
' and BasicInfoData. BumonKanriShiyoKbn and ProjectKanriShiyoKbn decide which code kinds the
' From/To department controls accept and whether the department inputs are disabled; KazeiKbn and
' MenzeiShohizeiCalcKbn decide whether the tax inputs are disabled. The other handlers manage
' paired From/To range inputs for the Kari and Kashi account/sub-account, slip number, amount and
' department. Pressing Enter on an empty From field clears the To field and moves focus past it,
' while Enter on an empty To field copies the From value. Every handler catches its own exceptions
' and passes them to UIUtil.ShowErrorMessage.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' 仕訳エラー検索パターン設定画面
''' </summary>
Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits frmZaiFwFormBase

#Region "プロパティ"
    ''' <summary>
    ''' 仕訳エラー検索パターン設定結果データ
    ''' </summary>
    Protected Property ShiwakeErrorSearchPatternSetteiResultData As ZaiKcShiwakeErrorSearchPatternSetteiResultData
        Get
            Return m_ShiwakeErrorSearchPatternSetteiResultData
        End Get
        Set(ByVal value As ZaiKcShiwakeErrorSearchPatternSetteiResultData)
            m_ShiwakeErrorSearchPatternSetteiResultData = value
        End Set
    End Property
    ''' <summary>
    ''' Private accessor pair over m_NikkiChoRenzokuSearchPatternData with no logic in either the
    ''' getter or the setter.
    ''' </summary>
    Private Property NikkiChoRenzokuSearchPatternData As ZaiNikkiChoRenzokuSearchPatternData
        Get
            Return m_NikkiChoRenzokuSearchPatternData
        End Get
        Set(ByVal value As ZaiNikkiChoRenzokuSearchPatternData)
            m_NikkiChoRenzokuSearchPatternData = value
        End Set
    End Property
#Region "マスタデータ"
    ''' <summary>区分名称マスタデータ</summary>
    Public ReadOnly Property KbnNameInfoData As ZaiKbnNameInfoData
        Get
            ' Read-only to callers; the backing field is assigned in Load from the gateway result,
            ' so its value reflects whatever GetData returned.
            Return m_KbnNameInfoData
        End Get
    End Property

    ''' <summary>
    ''' 顧問先マスタデータ
    ''' </summary>
    Protected ReadOnly Property KomonsakiInfoData As CmmKomonsakiInfoData
        Get
            Return m_KomonsakiInfoData
        End Get
    End Property

    ''' <summary>
    ''' 財務基本情報マスタデータ
    ''' </summary>
    Protected ReadOnly Property BasicInfoData As ZaiBasicInfoData
        Get
            Return m_BasicInfoData
        End Get
    End Property

#End Region

#End Region

#Region "イベント"


#Region "画面単位"
    ''' <summary>
    ''' ロード
    ''' </summary>
    Private Sub frmZaiKcShiwakeErrorSearchPatternSettei_Load(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every master-data field below is taken from this single result, so GetData must
            ' return a non-Nothing object; otherwise the next line throws and control goes
            ' straight to the Catch at the end of Load.
            Me.ShiwakeErrorSearchPatternSetteiResultData = New ServiceGateway.ZaiKcShiwakeErrorSearchPatternSetteiBusinessLogicGW().GetData(Me.UserContext)

            '区分名称マスタデータの取得
            Me.m_KbnNameInfoData = Me.ShiwakeErrorSearchPatternSetteiResultData.ZaiKbnNameInfo
            '日記帳連続検索パターンデータの取得
            Me.m_ZaiNikkiChoRenzokuSearchPattern = Me.ShiwakeErrorSearchPatternSetteiResultData.ZaiNikkiChoRenzokuSearchPattern
            '財務基本情報マスタデータの取得
            Me.m_BasicInfoData = Me.ShiwakeErrorSearchPatternSetteiResultData.ZaiBasicInfo
            '顧問先マスタデータの取得
            Me.m_KomonsakiInfoData = Me.ShiwakeErrorSearchPatternSetteiResultData.CmmKomonsakiInfo
            '消費税率の参照日付設定
            uclZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.DENPYO)

            '事業分類区分名称設定
            uclFromKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' Row 0 of M_CmmKomonsakiInfo is read throughout Load, so that table needs at least
            ' one row; an empty table throws here and skips all the remaining setup.
            uclToKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

            '区分名称マスタから区分選択肢項目設定
            InitKbnNameInfoComboItems()

            '特例項目設定
            SetCmbTokurei()

            '検索パターン名無し項目の削除
            DeleteSearchPatternNameItem()

            '#Region "プロジェクト管理使用区分"
            '財務基本情報.部門管理使用区分が「不使用」の場合
            If Not Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then

                'プロジェクト管理使用区分のチェック=true
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then

                    '発生部門(自)は対象外
                    Me.uclFromBumonCode.IsHasseiBumon = False
                    '共通費部門(自)は対象外
                    Me.uclFromBumonCode.IsKyotsuhiBumon = False
                    'プロジェクト(自)は対象
                    Me.uclFromBumonCode.IsProject = True
                    '間接費(自)は対象
                    Me.uclFromBumonCode.IsKansetsuhi = True

                    ' In this branch BumonKanriShiyoKbn is off and ProjectKanriShiyoKbn is on, so
                    ' only IsProject and IsKansetsuhi are true. The To control gets the same four
                    ' flags as the From control in every branch. When both usage flags are off,
                    ' none of the eight flags is set in this block, and the department controls
                    ' are disabled further down instead.
                    Me.uclToBumonCode.IsHasseiBumon = False
                    Me.uclToBumonCode.IsKyotsuhiBumon = False
                    Me.uclToBumonCode.IsProject = True
                    Me.uclToBumonCode.IsKansetsuhi = True

                End If
            Else

                'プロジェクト管理使用区分のチェック=true
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then

                    '発生部門(自)は対象
                    Me.uclFromBumonCode.IsHasseiBumon = True
                    '共通費部門(自)は対象
                    Me.uclFromBumonCode.IsKyotsuhiBumon = True
                    'プロジェクト(自)は対象
                    Me.uclFromBumonCode.IsProject = True
                    '間接費(自)は対象
                    Me.uclFromBumonCode.IsKansetsuhi = True

                    ' Both usage flags are on, so all four kinds are accepted on each end of the
                    ' range.
                    Me.uclToBumonCode.IsHasseiBumon = True
                    Me.uclToBumonCode.IsKyotsuhiBumon = True
                    Me.uclToBumonCode.IsProject = True
                    Me.uclToBumonCode.IsKansetsuhi = True
                Else
                    '発生部門(自)は対象
                    Me.uclFromBumonCode.IsHasseiBumon = True
                    '共通費部門(自)は対象
                    Me.uclFromBumonCode.IsKyotsuhiBumon = True
                    'プロジェクト(自)は対象外
                    Me.uclFromBumonCode.IsProject = False
                    '間接費(自)は対象外
                    Me.uclFromBumonCode.IsKansetsuhi = False

                    ' Department usage is on and project usage is off, so IsHasseiBumon and
                    ' IsKyotsuhiBumon are true while IsProject and IsKansetsuhi are false, the
                    ' reverse of the first branch.
                    Me.uclToBumonCode.IsHasseiBumon = True
                    Me.uclToBumonCode.IsKyotsuhiBumon = True
                    Me.uclToBumonCode.IsProject = False
                    Me.uclToBumonCode.IsKansetsuhi = False
                End If
            End If
            '#End Region

            Me.SetHolderData()
            ' The name box is checked only after SetHolderData has run, so ClearSearchFilter is
            ' called when the name is still empty at that point.
            If txtSearchPatternName.Text.Equals(String.Empty) Then
                Me.ClearSearchFilter()
            End If

            ' This is the combination the flag block above left untouched: with both usage flags
            ' off, the department inputs are disabled. Because this runs after SetHolderData and
            ' ClearSearchFilter, the -1 selection below is the final state of
            ' cboBumonKariKashiKbn.
            If Not Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso Not Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                '部門関連の項目を無効化
                Me.uclBumonCode.Enabled = False
                Me.cboBumonKariKashiKbn.Enabled = False
                ' SelectedIndex -1 leaves the combo with no selected item, so the disabled control
                ' shows no leftover choice.
                Me.cboBumonKariKashiKbn.SelectedIndex = -1
                Me.uclFromBumonCode.Enabled = False
                Me.lblBumonCodeFromTo.Enabled = False
                Me.uclToBumonCode.Enabled = False

            End If

            '免税事業者等の場合
            If Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso _
             Not Me.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
                '消費税関連の項目を無効化
                Me.uclInputKbn.Enabled = False
                ' The condition above requires KazeiKbn to be the string "0" and
                ' MenzeiShohizeiCalcKbn to be off. Each disabled KariKashi and Match combo also
                ' has its selection cleared with -1, while the user controls and panels are only
                ' disabled.
                Me.cboInputKariKashiKbn.Enabled = False
                Me.cboInputKariKashiKbn.SelectedIndex = -1
                Me.cboInputMatchKbn.Enabled = False
                Me.cboInputMatchKbn.SelectedIndex = -1
                Me.pnlInputKbn.Enabled = False
                Me.uclZeiritsu.Enabled = False
                Me.cboZeiritsuKariKashiKbn.Enabled = False
                Me.cboZeiritsuKariKashiKbn.SelectedIndex = -1
                Me.cboZeiritsuMatchKbn.Enabled = False
                Me.cboZeiritsuMatchKbn.SelectedIndex = -1
                Me.uclZeiritsuKbn.Enabled = False
                Me.uclKazeiKbn.Enabled = False
                Me.cboKazeiKariKashiKbn.Enabled = False
                Me.cboKazeiKariKashiKbn.SelectedIndex = -1
                Me.cboKazeiMatchKbn.Enabled = False
                Me.cboKazeiMatchKbn.SelectedIndex = -1

                ' The From/To KazeiKbn range and the seikyu inputs are disabled as well. The range
                ' controls get no value reset here, and the KazeiType set on them just below is
                ' still applied.
                Me.uclFromKazeiKbn.Enabled = False
                Me.lblKazeiKbnFromTo.Enabled = False
                Me.uclToKazeiKbn.Enabled = False
                Me.uclSeikyuKbn.Enabled = False
                Me.cboSeikyuKariKashiKbn.Enabled = False
                Me.cboSeikyuKariKashiKbn.SelectedIndex = -1
                Me.cboSeikyuMatchKbn.Enabled = False
                Me.cboSeikyuMatchKbn.SelectedIndex = -1
                Me.cmbSeikyuKbn.Enabled = False

                Me.uclZeikomiSanmanKbn.Enabled = False
                Me.pnlZeikomiSanmanKbn.Enabled = False
                ' gpbTokurei is disabled here, and the date check at the end of Load can also
                ' disable it, so either condition alone is enough.
                Me.gpbTokurei.Enabled = False


            End If

            '課税区分設定
            Dim cmbKazei = Me.m_KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            '自課税区分設定
            uclFromKazeiKbn.KazeiType = cmbKazei

            '至課税区分設定
            uclToKazeiKbn.KazeiType = cmbKazei

            '自事業分類区分名称設定
            uclFromKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            '至事業分類区分名称設定
            uclToKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn


            '参照日付=2023/10/1より以前の場合　特例項目を無効化
            If uclZeiritsuKbn.ValidDate < New System.DateTime(2023, 10, 1) Then
                ' ValidDate was set near the start of Load from ZaiFwUIUtil.GetZeiritsuValidDate.
                ' A date before the one in this comparison disables the tokurei group even if the
                ' tax block left it enabled, and nothing later in Load enables it again.
                Me.gpbTokurei.Enabled = False

            End If


        Catch ex As Exception
            ' A failure at any step from the gateway call onward lands here, and the steps after
            ' the failing line are skipped, so the form can be shown only partly set up.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "左辺コントロール"


#Region "借方科目補助科目(自)"
    ''' <summary>
    ''' KeyExit（明細処理）※ただし勘定科目のみ
    ''' </summary>
    Private Sub uclFromKariKamokuHojo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKariKamokuHojo.KamokuKeyExit
        Try
            ' Handles Enter on an empty From account, where KamokuCode is -1, the value the later
            ' comments treat as not entered. It clears the To account and its HojoCode and moves
            ' focus straight to uclFromKashiKamokuHojo, skipping the To pair. Any other key, or a
            ' From account that is filled, does nothing here.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso _
                     Me.uclFromKariKamokuHojo.KamokuCode = -1 Then
                ' The To account is reset through SetKamokuNaibuIDDBValue rather than by assigning
                ' KamokuCode, while the sub-account is cleared through HojoCode.
                Me.uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(-1)
                Me.uclToKariKamokuHojo.HojoCode = String.Empty
                Me.uclFromKashiKamokuHojo.Focus()
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("借方科目(自)Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Enter（明細処理）
    ''' </summary>
    Private Sub uclFromKariKamokuHojo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKariKamokuHojo.Enter
        Try

            ' Each account and department Enter handler in this form calls EnabledFunction_Guide,
            ' and the matching From Leave and To Leave handlers call DisabledFunction_Guide.
            EnabledFunction_Guide()

        Catch ex As Exception
            '基本的にはメッセージを出さないで何もしない。（必要な場合には下記メッセージを変更して使用）
            UIUtil.ShowErrorMessage("借方科目(自)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Leave（明細処理）
    ''' </summary>
    Private Sub uclFromKariKamokuHojo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKariKamokuHojo.Leave
        Try
            ' A From sub-account internal ID of 0 disables the To control and resets both of its
            ' IDs to -1, so no To range is kept. Any other ID re-enables a To control that was
            ' disabled.
            If Me.uclFromKariKamokuHojo.GetHojoNaibuID = 0 Then
                If Me.uclToKariKamokuHojo.Enabled = True Then
                    Me.uclToKariKamokuHojo.Enabled = False
                    Me.uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(-1)
                    Me.uclToKariKamokuHojo.SetHojoNaibuIDDBValue(-1)
                    ' Focus may already be inside the control that was just disabled. In that case
                    ' SelectNextControl is called with forward, tab-stop-only, nested and wrap all
                    ' true, which moves focus to the next tab stop after it.
                    If Me.ActiveControl Is Me.uclToKariKamokuHojo Then
                        Me.SelectNextControl(Me.uclToKariKamokuHojo, True, True, True, True)
                    End If
                End If
            Else
                If Me.uclToKariKamokuHojo.Enabled = False Then
                    Me.uclToKariKamokuHojo.Enabled = True
                    ' When the From account is set (not -1), focus moves to the next tab stop
                    ' after From, and the re-enabled To control can now be that stop.
                    If Me.uclFromKariKamokuHojo.GetKamokuNaibuID <> -1 Then
                        Me.SelectNextControl(Me.uclFromKariKamokuHojo, True, True, True, True)
                    End If
                End If
            End If
            ' Called on both paths, after the enabled state of the To control has been settled.
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自)からフォーカスが外れる時に例外が発生しました。", ex)

        End Try
    End Sub

#End Region

#Region "借方科目補助科目(至)"
    ''' <summary>
    ''' KeyExit（明細処理）※ただし勘定科目のみ
    ''' </summary>
    Private Sub uclToKariKamokuHojo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKariKamokuHojo.KamokuKeyExit
        Try
            ' On Enter with an empty To account, the From account is copied only when it is set,
            ' but HojoCode is copied in either case. For example, From 100 with sub-account "2"
            ' and an empty To gives To 100/"2". If From is -1, the To account stays -1 and only
            ' From's HojoCode is copied.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.uclToKariKamokuHojo.KamokuCode = -1 Then
                If Me.uclFromKariKamokuHojo.KamokuCode <> -1 Then
                    '勘定科目(至)が未入力なら、勘定科目(自)と同じ値を設定する
                    Me.uclToKariKamokuHojo.KamokuCode = Me.uclFromKariKamokuHojo.KamokuCode
                End If
                '補助科目も勘定科目(自)側と同じ値を設定
                Me.uclToKariKamokuHojo.HojoCode = Me.uclFromKariKamokuHojo.HojoCode
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("借方科目(至)勘定科目Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter（明細処理）
    ''' </summary>
    Private Sub uclToKariKamokuHojo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKariKamokuHojo.Enter
        Try

            EnabledFunction_Guide()

        Catch ex As Exception
            '基本的にはメッセージを出さないで何もしない。（必要な場合には下記メッセージを変更して使用）
            UIUtil.ShowErrorMessage("借方科目(至)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Leave（明細処理）
    ''' </summary>
    Private Sub uclToKariKamokuHojo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKariKamokuHojo.Leave
        Try


            ' The To side has no enable/disable logic of its own; leaving it only calls
            ' DisabledFunction_Guide.
            DisabledFunction_Guide()

        Catch ex As Exception
            '基本的にはメッセージを出さないで何もしない。（必要な場合には下記メッセージを変更して使用）
            UIUtil.ShowErrorMessage("借方科目(至)からフォーカスが外れる時に例外が発生しました。", ex)

        End Try
    End Sub

    ''' <summary>
    ''' Checks no key, so it runs on any exit key from the To sub-account. When the To HojoCode is
    ''' empty and both ends have the same account, it copies the From HojoCode, giving a range of
    ''' one sub-account; with different accounts an empty To sub-account is left as it is.
    ''' </summary>
    Private Sub uclToKariKamokuHojo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKariKamokuHojo.HojoKeyExit
        Try
            If uclToKariKamokuHojo.HojoCode.Equals(String.Empty) And _
               uclFromKariKamokuHojo.KamokuCode = uclToKariKamokuHojo.KamokuCode Then
                uclToKariKamokuHojo.HojoCode = uclFromKariKamokuHojo.HojoCode
            End If

        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("借方科目(至)補助科目Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region


#Region "貸方科目補助科目(自)"
    ''' <summary>
    ''' KeyExit（明細処理）※ただし勘定科目のみ
    ''' </summary>
    Private Sub uclFromKashiKamokuHojo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKashiKamokuHojo.KamokuKeyExit
        Try
            ' Follows the same rule as the Kari From handler, but focus moves with
            ' SelectNextControl starting from uclToKashiKamokuHojo, landing on the next tab stop
            ' after the To control instead of on a fixed control.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso _
              Me.uclFromKashiKamokuHojo.KamokuCode = -1 Then
                Me.uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(-1)
                Me.uclToKashiKamokuHojo.HojoCode = String.Empty
                Me.SelectNextControl(Me.uclToKashiKamokuHojo, True, True, True, True)
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("貸方科目(自)Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter（明細処理）
    ''' </summary>
    Private Sub uclFromKashiKamokuHojo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKashiKamokuHojo.Enter
        Try

            EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)にフォーカスする時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>
    ''' Leave（明細処理）
    ''' </summary>
    Private Sub uclFromKashiKamokuHojo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKashiKamokuHojo.Leave
        Try
            ' Mirrors the Kari From Leave: an ID of 0 disables and resets the To pair, and any
            ' other ID re-enables it and moves focus forward when an account is set.
            If Me.uclFromKashiKamokuHojo.GetHojoNaibuID = 0 Then
                If Me.uclToKashiKamokuHojo.Enabled = True Then
                    Me.uclToKashiKamokuHojo.Enabled = False
                    Me.uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(-1)
                    Me.uclToKashiKamokuHojo.SetHojoNaibuIDDBValue(-1)
                    If Me.ActiveControl Is Me.uclToKashiKamokuHojo Then
                        Me.SelectNextControl(Me.uclToKashiKamokuHojo, True, True, True, True)
                    End If
                End If
            Else
                If Me.uclToKashiKamokuHojo.Enabled = False Then
                    Me.uclToKashiKamokuHojo.Enabled = True
                    If Me.uclFromKashiKamokuHojo.GetKamokuNaibuID <> -1 Then
                        Me.SelectNextControl(Me.uclFromKashiKamokuHojo, True, True, True, True)
                    End If
                End If
            End If
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)からフォーカスが外れる時に例外が発生しました。", ex)

        End Try
    End Sub

#End Region

#Region "貸方科目補助科目(至)"
    ''' <summary>
    ''' KeyExit（明細処理）※ただし勘定科目のみ
    ''' </summary>
    Private Sub uclToKashiKamokuHojo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKashiKamokuHojo.KamokuKeyExit
        Try
            ' Uses the same copy rule as the Kari To handler: the account is copied only when From
            ' is set, and HojoCode is always copied.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.uclToKashiKamokuHojo.KamokuCode = -1 Then
                If Me.uclFromKashiKamokuHojo.KamokuCode <> -1 Then
                    '勘定科目(至)が未入力なら、勘定科目(自)と同じ値を設定する
                    Me.uclToKashiKamokuHojo.KamokuCode = Me.uclFromKashiKamokuHojo.KamokuCode
                End If
                '補助科目も勘定科目(自)側と同じ値を設定
                Me.uclToKashiKamokuHojo.HojoCode = Me.uclFromKashiKamokuHojo.HojoCode
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("貸方科目(至)勘定科目Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter（明細処理）
    ''' </summary>
    Private Sub uclToKashiKamokuHojo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKashiKamokuHojo.Enter
        Try

            EnabledFunction_Guide()

        Catch ex As Exception
            '基本的にはメッセージを出さないで何もしない。（必要な場合には下記メッセージを変更して使用）
            UIUtil.ShowErrorMessage("貸方科目(至)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Leave（明細処理）
    ''' </summary>
    Private Sub uclToKashiKamokuHojo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKashiKamokuHojo.Leave
        Try


            ' As on the Kari side, leaving the To control only calls DisabledFunction_Guide.
            DisabledFunction_Guide()

        Catch ex As Exception
            '基本的にはメッセージを出さないで何もしない。（必要な場合には下記メッセージを変更して使用）
            UIUtil.ShowErrorMessage("貸方科目(至)からフォーカスが外れる時に例外が発生しました。", ex)

        End Try
    End Sub

    ''' <summary>
    ''' On any exit key, copies the From HojoCode when the To HojoCode is empty and both accounts
    ''' match, as on the Kari side.
    ''' </summary>
    Private Sub uclToKashiKamokuHojo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKashiKamokuHojo.HojoKeyExit
        Try
            If uclToKashiKamokuHojo.HojoCode.Equals(String.Empty) And _
               uclFromKashiKamokuHojo.KamokuCode = uclToKashiKamokuHojo.KamokuCode Then
                uclToKashiKamokuHojo.HojoCode = uclFromKashiKamokuHojo.HojoCode
            End If

        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("貸方科目(至)補助科目Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region


#End Region

#Region "真ん中のテキストボックス"

#Region "伝票番号"

    ''' <summary>
    ''' Enter on an empty From slip number clears the To number and moves focus straight to
    ''' txtFromKingaku, skipping the To box. A filled From number does nothing here.
    ''' </summary>
    Private Sub txtFromDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromDenpyoNumber.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso txtFromDenpyoNumber.Text.Equals(String.Empty) Then
                txtToDenpyoNumber.Text = String.Empty
                Me.txtFromKingaku.Focus()
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("伝票番号(自)Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号KeyExitイベント
    ''' </summary>
    Private Sub txtToDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToDenpyoNumber.KeyExit
        Try
            ' Enter on an empty To number copies the From text, so From "120" gives the range 120
            ' to 120. If From is also empty, To simply stays empty.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso txtToDenpyoNumber.Text.Equals(String.Empty) Then
                txtToDenpyoNumber.Text = txtFromDenpyoNumber.Text
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("伝票番号(至)Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "金額"

    Private Sub txtFromKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromKingaku.KeyExit
        Try
            ' Uses the same pattern for the amount: an empty From clears the To amount and focus
            ' jumps to txtTekiyo1.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso txtFromKingaku.Text.Equals(String.Empty) Then
                txtToKingaku.Text = String.Empty
                Me.txtTekiyo1.Focus()
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("金額(自)enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub txtToKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToKingaku.KeyExit
        Try
            ' An empty To amount takes the From text, so From "5000" gives the range 5000 to 5000.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso txtToKingaku.Text.Equals(String.Empty) Then
                txtToKingaku.Text = txtFromKingaku.Text
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("金額Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#End Region

#Region "部門コード"

#Region "部門コード(自)"
    ''' <summary>
    ''' KeyExit
    ''' </summary>
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' Unlike the other From handlers, this one always moves focus itself on Enter. When
            ' From is empty it clears To and goes to cboInputKariKashiKbn, past the To box;
            ' otherwise it goes into uclToBumonCode.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If Me.uclFromBumonCode.Text.Equals(String.Empty) Then
                    Me.uclToBumonCode.Text = String.Empty
                    Me.cboInputKariKashiKbn.Focus()
                Else
                    Me.uclToBumonCode.Focus()
                End If
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("部門(自)Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Enter（明細処理）
    ''' </summary>
    Private Sub uclFromBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Enter
        Try
            EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Leave（明細処理）
    ''' </summary>
    Private Sub uclFromBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Leave
        Try
            '部門コード(自)が全部門（ゼロ）かをチェックする
            If Me.uclFromBumonCode.GetBumonNaibuID = 0 Then
                ' When From holds that value, a To control that is enabled is disabled and its
                ' internal ID is reset to -1. If focus was already inside To, it is moved on to
                ' the next tab stop.
                If Me.uclToBumonCode.Enabled Then
                    Me.uclToBumonCode.Enabled = False
                    Me.uclToBumonCode.SetNaibuIDDBValue(-1)
                    If Me.ActiveControl Is Me.uclToBumonCode Then
                        Me.SelectNextControl(Me.uclToBumonCode, True, True, True, True)
                    End If
                End If
            Else
                ' Otherwise a disabled To control is re-enabled. When From holds a code (ID not
                ' -1), CheckBumonCodeUclTo is posted with BeginInvoke, so it runs from the message
                ' queue after this Leave event has finished rather than inside it.
                If Not Me.uclToBumonCode.Enabled Then
                    Me.uclToBumonCode.Enabled = True
                    If Me.uclFromBumonCode.GetBumonNaibuID <> -1 Then

                        Me.BeginInvoke(New MethodInvoker(AddressOf CheckBumonCodeUclTo))
                    End If
                End If
            End If
            ' Called on every path after the To department state has been adjusted, just as in the
            ' account Leave handlers.
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)からフォーカスが外れる時に例外が発生しました。", ex)

        End Try
    End Sub

#End Region

#Region "部門コード(至)"
    ''' <summary>
    ''' KeyExit
    ''' </summary>
    Private Sub uclToBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        Try
            ' Enter on an empty To department copies the From text, giving a range of one
            ' department; a To value that is already filled is kept.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.uclToBumonCode.Text.Equals(String.Empty) Then
                Me.uclToBumonCode.Text = Me.uclFromBumonCode.Text
            End If
        Catch ex As Exception
            '例外が発生した場合はエラーメッセージを表示
            UIUtil.ShowErrorMessage("部門(至)Enter押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

#End Region

End Class
