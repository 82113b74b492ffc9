' Drives a dialog where the user enters before and after values for bulk replacement of journal
' entries: account and sub-account, department or project code, tax and tax-rate categories,
' month, day and amount. Load pulls client, basic, department, tax and input-control data through
' gateway calls into fields that the read-only properties then expose. The Validated handlers keep
' the after-side department editor's enabled state and code-type flags consistent with the chosen
' sub-accounts and the before-side department code. The Chikan button runs a fixed chain of checks
' before IkkatsuChikan, and the form closes with OK only when that call reports success.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Partial Public Class frmZaiSpIkkatsuChikan
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase
    Implements IZaiFwBaseDataInterface

#Region "コンストラクタ"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Auto-implemented to satisfy IZaiFwBaseDataInterface; nothing in this file reads or writes
    ''' it.
    ''' </summary>
    Public Property IZaiFwBaseData As ZaiFwBaseInterfaceData Implements IZaiFwBaseDataInterface.IZaiFwBaseData

    ''' <summary>
    ''' Load passes this to both tax-category editors and to GetZeiritsuValidDate, so it must be
    ''' assigned before the form is shown for those controls to get the intended period.
    ''' </summary>
    Public Property KiKbn() As Integer
        Get
            Return m_KiKbn
        End Get
        Set(ByVal value As Integer)
            m_KiKbn = value
        End Set
    End Property

    Public Property DenpyoDateYearFrom() As Integer
        Get
            Return m_DenpyoDateYearFrom
        End Get
        Set(ByVal value As Integer)
            m_DenpyoDateYearFrom = value
        End Set
    End Property

    Public Property DenpyoDateMonthFrom() As Integer
        Get
            Return m_DenpyoDateMonthFrom
        End Get
        Set(ByVal value As Integer)
            m_DenpyoDateMonthFrom = value
        End Set
    End Property

    Public Property DenpyoDateYearTo() As Integer
        Get
            Return m_DenpyoDateYearTo
        End Get
        Set(ByVal value As Integer)
            m_DenpyoDateYearTo = value
        End Set
    End Property

    Public Property DenpyoDateMonthTo() As Integer
        Get
            Return m_DenpyoDateMonthTo
        End Get
        Set(ByVal value As Integer)
            m_DenpyoDateMonthTo = value
        End Set
    End Property

    ''' <summary>
    ''' 置換情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ChikanInfo() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
        Get
            ' Load reads this to pick the tax-setting date; Nothing and an empty result table are
            ' treated the same way.
            Return m_ChikanInfo
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData)
            m_ChikanInfo = value
        End Set
    End Property

    ''' <summary>
    ''' シリアル番号リスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SerialNumberList() As ArrayList
        Get
            Return m_SerialNumberList
        End Get
        Set(ByVal value As ArrayList)
            m_SerialNumberList = value
        End Set
    End Property

    '' 置換更新結果
    Friend Property ResultData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData
        Get
            ' Load overwrites this with the gateway's GetData result each time the form loads.
            Return m_IkkatsuChikanData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData)
            m_IkkatsuChikanData = value
        End Set
    End Property

    ''' <summary>
    ''' Stays Nothing until Load fetches it, and both management-flag properties below depend on it.
    ''' </summary>
    Private Property KomonsakiBasicInfo() As ZaiBasicInfoData
        Get
            Return m_KomonsakiZaimuBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_KomonsakiZaimuBasicInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 部門管理区分
    ''' </summary>
    Private ReadOnly Property BumonKanriShiyoKubun As Boolean
        Get
            ' Only the first row is consulted; before Load succeeds the field is Nothing and this
            ' getter throws, and an empty table throws on the index.
            Return KomonsakiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        End Get
    End Property

    ''' <summary>
    ''' プロジェクト管理区分(内部処理用としてBoolean型を保持)
    ''' </summary>
    Private ReadOnly Property ProjectKanriShiyoKubun As Boolean
        Get
            Return KomonsakiBasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn
        End Get
    End Property

    ''' <summary>
    ''' マスタデータへの参照情報 (行情報を返す)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KomonsakiCommonInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            ' Same first-row rule as the basic-info flags: it needs a successful
            ' GetKomonsakiInfoData call and at least one row.
            Return Me.m_KomonsakiCommonInfo.M_CmmKomonsakiInfo(0)
        End Get
    End Property

    ''' <summary>
    ''' 顧問先部門情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property BumonInfoData() As CmmZaiKomonsakiBumonInfoData
        Get
            ' The Closed handler disposes this object, so a reference obtained through this
            ' property must not be used after the form closes.
            Return m_BumonInfoData
        End Get
        Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
            m_BumonInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳金額「0」入力制御
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShiwakeKingakuZeroInputKbn As Boolean
        Get
            ' Reads from the control data fetched in Load, so it throws if called before that
            ' fetch succeeds.
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn
        End Get
    End Property

    ''' <summary>
    ''' 仕訳金額マイナス入力制御
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShiwakeKingakuMinusInputKbn As Boolean
        Get
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn
        End Get
    End Property

#End Region


#Region "イベント"
    ''' <summary>
    ''' フォームLoadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIkkatsuChikan_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' All loading runs in one Try, so the first failure skips every later step: for example,
        ' if GetBasicInfoData throws, department-editor setup, tax-control setup and ResultData
        ' are never set, and the form stays open after the message.
        Try
            '初期処理
            '◇データの取得
            ' '共通マスタへの参照情報
            '煩雑になるため、参照情報を直接ではなく、極力この変数を通して行うものとする。

            m_KomonsakiCommonInfo = New ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(Me.UserContext)

            ' 早期消費税計算処理情報
            m_KomonsakiEarlyShohizeiInfo = New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW().GetKomonsakiEarlyShohizeiInfoData(Me.UserContext)

            ' Must be fetched before the BumonCodeControl calls below, because those read
            ' BumonKanriShiyoKubun and ProjectKanriShiyoKubun from it.
            m_KomonsakiZaimuBasicInfo = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)

            ' Assigned here and disposed in the Closed handler, which gives this field a lifetime
            ' equal to the form's.
            m_BumonInfoData = New ZaiFwBumonLogicGW().GetKomonsakiBumonInfo(Me.UserContext)

            '税区分マスタ
            m_KazeiKbnInfoData = New ZaiFwKazeiKbnLogicGW().GetKazeiKbn(Me.UserContext)

            '「設定したシステム項目情報」から、「仕訳金額0入力設定」「仕訳金額マイナス入力設定」を取得
            m_ShiwakeKingakuInputControlData = New ZaiFwSystemInfoLogicGW().GetShiwakeKingakuInputControlData(Me.UserContext)

            '部門コードの活性制御
            BumonCodeControl(uclFromKamokuHojoCode)
            ' Run for both sides so the department editors start out enabled or disabled to match
            ' the initial sub-account selections and the master flags.
            BumonCodeControl(uclToKamokuHojoCode)

            '消費税率、税区分コントロール
            Dim zeiritsuMax As Date
            '表示項目初期値
            If Me.ChikanInfo Is Nothing OrElse _
                Me.ChikanInfo.C_ZaiShiwakeSearchKekkaInfo.Rows.Count = 0 Then
                ' With no search results there is no row date to use, so the validity date for
                ' period category 0 is used instead.
                zeiritsuMax = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, 0)
            Else
                ' Takes the newest ZeiritsuValidDate across all result rows; with three rows,
                ' whichever row carries the latest date decides. The emptiness check above
                ' guarantees that Max never runs on an empty sequence.
                zeiritsuMax = (From r In Me.ChikanInfo.C_ZaiShiwakeSearchKekkaInfo Select r.ZeiritsuValidDate).Max
            End If

            ' The settings in force at zeiritsuMax decide whether the tax controls are usable at
            ' all.
            Dim shohizeiInfo = _
                New ZaiShohizeiSetting(Me.m_KomonsakiCommonInfo, _
                                       Me.m_KomonsakiZaimuBasicInfo, _
                                       Me.m_KomonsakiEarlyShohizeiInfo _
                                       ).GetShohizeiSetting(zeiritsuMax)

            ' Only KazeiKbn "0" combined with a False MenzeiShohizeiCalcKbn disables the four tax
            ' controls; any other combination takes the configuring branch.
            If shohizeiInfo.KazeiKbn.Equals("0") AndAlso shohizeiInfo.MenzeiShohizeiCalcKbn = False Then
                '非課税
                uclFromKazeiKbn.Enabled = False
                uclToKazeiKbn.Enabled = False
                uclFromZeiritsuKbn.Enabled = False
                uclToZeiritsuKbn.Enabled = False
            Else
                '課税
                uclFromKazeiKbn.GuideType = "0"
                ' Both sides receive identical type, business-category and period settings, so the
                ' before and after guides offer the same choices.
                uclFromKazeiKbn.KazeiType = Me.KomonsakiCommonInfo.KazeiKbn
                uclFromKazeiKbn.JigyoBunnruiType = Me.KomonsakiCommonInfo.JigyobunruiKbn
                uclFromKazeiKbn.KiKbn = Me.KiKbn

                uclToKazeiKbn.GuideType = "0"
                uclToKazeiKbn.KazeiType = Me.KomonsakiCommonInfo.KazeiKbn
                uclToKazeiKbn.JigyoBunnruiType = Me.KomonsakiCommonInfo.JigyobunruiKbn
                uclToKazeiKbn.KiKbn = Me.KiKbn

                '税率区分の設定
                uclFromZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, Me.KiKbn)
                ' The rate editors take their validity date from KiKbn, independently of the
                ' zeiritsuMax date used to choose the branch above.
                uclToZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, Me.KiKbn)

            End If

            '置換情報生成処理
            Me.ResultData = New ZaiSpIkkatsuChikanBusinessLogicGW().GetData(Me.UserContext)

            '”諸口”勘定科目を取得
            kamokuListShokuchi = New ZaiFwKanjoKamokuLogicGW().GetKamokuDataByYosoShikibetsuID(Me.UserContext, "ShokuchiKanjo")

            Dim fukugoKanjokamokuList As ZaiKanjoKamokuData
            ' Looked up in the same way as the shokuchi account list just above, but only the
            ' internal ID of the first returned row is kept.
            fukugoKanjokamokuList = New ZaiFwKanjoKamokuLogicGW().GetKamokuDataByYosoShikibetsuID(Me.UserContext, "FukugoKanjo")

            ' When the lookup returns Nothing or no rows, kamokuFukugoKanjoNaibuID is left at
            ' whatever value it already held.
            If Not fukugoKanjokamokuList Is Nothing AndAlso fukugoKanjokamokuList.M_ZaiKanjoKamoku.Rows.Count <> 0 Then
                '”複合仕訳”勘定科目の内部ID取得
                kamokuFukugoKanjoNaibuID = fukugoKanjokamokuList.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目補助コードValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub KamokuHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuHojoCode.Validated, uclToKamokuHojoCode.Validated
        Try
            ' One handler serves both sub-account editors, and sender tells it which side changed.
            Dim kamokuHojoCode = CType(sender, ZaiFwKamokuHojoIDTextEditor)

            ' Recomputes enablement first, so the focus test below sees the department editor's
            ' new Enabled state.
            BumonCodeControl(kamokuHojoCode)
            If kamokuHojoCode Is uclToKamokuHojoCode Then
                ' Covers two cases after a To sub-account change: focus already sits on the To
                ' department editor that has just been disabled, or focus skipped to the amount
                ' box although the editor is now enabled. In both cases focus restarts from the
                ' sub-account editor, forward through tab stops with wrapping, so it lands on the
                ' department editor whenever that editor is enabled.
                If (Me.ActiveControl Is uclToBumonCode AndAlso uclToBumonCode.Enabled = False) OrElse _
                    (Me.ActiveControl Is txtFromKingaku AndAlso uclToBumonCode.Enabled) Then
                    Me.SelectNextControl(uclToKamokuHojoCode, True, True, True, True)
                End If
            End If

            ' Clears the exit key recorded by the GuideSelected and KamokuKeyExit handlers once
            ' this validation has consumed it.
            keyData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードの活性・非活性時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード制御情報取得処理
    ''' </summary>
    ''' <param name="kamokuHojoCode">科目補助コードパラメータ</param>
    ''' <remarks></remarks>
    Private Sub BumonCodeControl(ByVal kamokuHojoCode As ZaiFwKamokuHojoIDTextEditor)
        ' Returns no value; it works on whichever department editor pairs with the given
        ' sub-account editor, with any editor other than the From one mapping to the To side.
        Dim bumonCode As ZaiFwBumonIDTextEditor

        If kamokuHojoCode Is uclFromKamokuHojoCode Then
            bumonCode = uclFromBumonCode
        Else
            bumonCode = uclToBumonCode
        End If
        ' Level and the NinniShukeisaki flag are reset on every call, whatever the outcome below.
        bumonCode.BumonLevel = 0
        bumonCode.IsNinniShukeisaki = False

        Dim isBumonUse As Boolean
        Dim isProjUse As Boolean

        '科目補助=[登録なし]の場合
        If kamokuHojoCode.GetKamokuNaibuID.Equals(-1) Then
            '登録なしの場合はマスタの部門プロジェクト使用可否を設定
            isBumonUse = BumonKanriShiyoKubun
            ' With no sub-account chosen, the master-level flags alone decide both uses.
            isProjUse = ProjectKanriShiyoKubun

        Else '科目補助が選択されていた場合
            '科目マスタの部門利用可否を設定
            If BumonKanriShiyoKubun = True Then
                ' Both the master flag and the account's own flag must be True for department use;
                ' for example, master True with account False gives False, and master False always
                ' gives False whatever the account says.
                isBumonUse = DirectCast(kamokuHojoCode.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BumonShiyoKbn
            Else
                isBumonUse = False
            End If
            '科目マスタのプロジェクト利用可否
            If ProjectKanriShiyoKubun = True Then
                isProjUse = DirectCast(kamokuHojoCode.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).ProjectShiyoKbn
            Else
                isProjUse = False
            End If
        End If

        ' Only the To side applies this step: a From department code of type "0" or "1" switches
        ' project use off, and type "5" or "6" switches department use off. Example: both master
        ' flags and both account flags are True and the From type is "5", so the result is
        ' department use False and project use True.
        If kamokuHojoCode Is uclToKamokuHojoCode AndAlso ((uclFromBumonCode.GetKyotsuhiKbn() = "0") Or (uclFromBumonCode.GetKyotsuhiKbn() = "1")) Then
            isProjUse = False
        ElseIf kamokuHojoCode Is uclToKamokuHojoCode AndAlso ((uclFromBumonCode.GetKyotsuhiKbn() = "5") Or (uclFromBumonCode.GetKyotsuhiKbn() = "6")) Then
            isBumonUse = False
        End If
        ' When neither use applies, the text is cleared so that a disabled editor carries no code.
        If isBumonUse = False AndAlso isProjUse = False Then
            bumonCode.Text = String.Empty
            bumonCode.Enabled = False
        Else
            bumonCode.Enabled = True
            ' Each use turns on a pair of flags; in the type-"5" example above this gives
            ' IsHasseiBumon and IsKyotsuhiBumon False, and IsProject and IsKansetsuhi True.
            bumonCode.IsHasseiBumon = isBumonUse
            bumonCode.IsKyotsuhiBumon = isBumonUse
            bumonCode.IsProject = isProjUse
            bumonCode.IsKansetsuhi = isProjUse
        End If
    End Sub

    ''' <summary>
    ''' 部門コードValidatedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FromBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Validated
        ' The types are read before the Try, so the clearing rules below compare the values as
        ' they stood on entry, before any text is cleared.
        Dim fromHasseiKyotsuhiKbn As String = uclFromBumonCode.GetKyotsuhiKbn()
        Dim toHasseiKyotsuhiKbn As String = uclToBumonCode.GetKyotsuhiKbn()

        Try
            '置換前と置換後の部門区分が異なる場合、置換後の部門コードをクリア
            If Not fromHasseiKyotsuhiKbn Is Nothing AndAlso Not toHasseiKyotsuhiKbn Is Nothing Then
                ' The To code is cleared when it falls outside the From code's group: a From "0"
                ' with a To "5" is cleared, while a From "1" with a To "0" is kept. If either type
                ' is Nothing, nothing is cleared.
                If fromHasseiKyotsuhiKbn = "0" OrElse fromHasseiKyotsuhiKbn = "1" Then
                    If toHasseiKyotsuhiKbn <> "0" AndAlso toHasseiKyotsuhiKbn <> "1" Then
                        uclToBumonCode.Text = String.Empty
                    End If
                End If

                If fromHasseiKyotsuhiKbn = "5" OrElse fromHasseiKyotsuhiKbn = "6" Then
                    If toHasseiKyotsuhiKbn <> "5" AndAlso toHasseiKyotsuhiKbn <> "6" Then
                        uclToBumonCode.Text = String.Empty
                    End If
                End If
            End If

            '置換後の科目補助コードが選択されている場合
            If uclToKamokuHojoCode.GetKamokuNaibuID.Equals(-1) = False Then
                ' Here the account's own flags are used directly, without the master-flag gating
                ' that BumonCodeControl applies.
                Dim isBumonUse As Boolean = DirectCast(uclToKamokuHojoCode.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BumonShiyoKbn
                ' プロジェクト利用可否
                Dim isProjUse As Boolean = DirectCast(uclToKamokuHojoCode.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).ProjectShiyoKbn
                '発生部門の場合
                If fromHasseiKyotsuhiKbn = "0" OrElse fromHasseiKyotsuhiKbn = "1" Then
                    ' For From types "0" and "1", the To editor is limited to department-type
                    ' codes and is only enabled when the account allows departments.
                    If isBumonUse Then
                        '活性化
                        uclToBumonCode.Enabled = True

                        '値補正
                        uclToBumonCode.IsHasseiBumon = True
                        uclToBumonCode.IsKyotsuhiBumon = True
                        uclToBumonCode.IsProject = False
                        uclToBumonCode.IsKansetsuhi = False

                        'シフトキー以外はフォーカス設定
                        If Not isShiftKey Then
                            ' isShiftKey is updated by the From department editor's KeyDown and
                            ' KeyUp, so during Shift+Tab backward navigation focus is not forced
                            ' forward.
                            uclToBumonCode.Focus()
                        End If
                    Else
                        '非活性化
                        uclToBumonCode.Text = String.Empty
                        uclToBumonCode.Enabled = False

                        'シフトキー以外はフォーカス設定
                        If Not isShiftKey Then
                            txtFromKingaku.Focus()
                        End If
                    End If

                ElseIf fromHasseiKyotsuhiKbn = "5" OrElse fromHasseiKyotsuhiKbn = "6" Then
                    ' This mirrors the "0"/"1" branch but for project-type codes, gated by the
                    ' account's project flag.
                    If isProjUse Then
                        '活性化
                        uclToBumonCode.Enabled = True

                        '値補正
                        uclToBumonCode.IsHasseiBumon = False
                        uclToBumonCode.IsKyotsuhiBumon = False
                        uclToBumonCode.IsProject = True
                        uclToBumonCode.IsKansetsuhi = True

                        'シフトキー以外はフォーカス設定
                        If Not isShiftKey Then
                            uclToBumonCode.Focus()
                        End If
                    Else
                        '非活性化
                        uclToBumonCode.Text = String.Empty
                        uclToBumonCode.Enabled = False

                        'シフトキー以外はフォーカス設定
                        If Not isShiftKey Then
                            txtFromKingaku.Focus()
                        End If
                    End If
                Else '2次区分が「0」「1」「5」「6」以外のとき
                    '科目マスタの部門使用
                    If isBumonUse OrElse isProjUse Then
                        ' For other types this branch can only enable the editor; it never
                        ' disables it and leaves the code-type flags as they were.
                        uclToBumonCode.Enabled = True
                    End If
                End If

            Else '科目補助コードが選択されていないとき
                '部門コード未入力のとき
                If uclFromBumonCode.DBValue Is DBNull.Value = True Then
                    ' When no From code is entered, the To editor copies all four code-type flags
                    ' from the From editor.
                    uclToBumonCode.IsHasseiBumon = uclFromBumonCode.IsHasseiBumon
                    uclToBumonCode.IsKyotsuhiBumon = uclFromBumonCode.IsKyotsuhiBumon
                    uclToBumonCode.IsProject = uclFromBumonCode.IsProject
                    uclToBumonCode.IsKansetsuhi = uclFromBumonCode.IsKansetsuhi
                Else
                    ' When a From code is entered, its group decides the flags; a type outside
                    ' both groups leaves the To flags unchanged.
                    If uclFromBumonCode.GetKyotsuhiKbn() = "0" OrElse uclFromBumonCode.GetKyotsuhiKbn() = "1" Then
                        uclToBumonCode.IsHasseiBumon = True
                        uclToBumonCode.IsKyotsuhiBumon = True
                        uclToBumonCode.IsProject = False
                        uclToBumonCode.IsKansetsuhi = False
                    ElseIf uclFromBumonCode.GetKyotsuhiKbn() = "5" OrElse uclFromBumonCode.GetKyotsuhiKbn() = "6" Then
                        uclToBumonCode.IsHasseiBumon = False
                        uclToBumonCode.IsKyotsuhiBumon = False
                        uclToBumonCode.IsProject = True
                        uclToBumonCode.IsKansetsuhi = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード欄のガイド制御時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームKeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIkkatsuChikan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData carries the modifier bits, so only exact Shift+F2 or Shift+F3 match; F2 alone or
        ' Ctrl+Shift+F2 does nothing. All six guide editors page together, and the Return after
        ' paging forward skips the backward test.
        Try
            '「Shift + F2」前進キー押下
            If e.KeyData.Equals(Keys.F2 Or Keys.Shift) Then
                'ポップアップガイドの前進処理を行う
                uclFromKamokuHojoCode.PageScroll(True)
                uclToKamokuHojoCode.PageScroll(True)
                uclFromBumonCode.PageScroll(True)
                uclToBumonCode.PageScroll(True)
                uclFromKazeiKbn.PageScroll(True)
                uclToKazeiKbn.PageScroll(True)
                Return
            End If

            '「Shift + F3」後退キー押下
            If e.KeyData.Equals(Keys.F3 Or Keys.Shift) Then
                'ポップアップガイドの後退処理を行う
                uclFromKamokuHojoCode.PageScroll(False)
                uclToKamokuHojoCode.PageScroll(False)
                uclFromBumonCode.PageScroll(False)
                uclToBumonCode.PageScroll(False)
                uclFromKazeiKbn.PageScroll(False)
                uclToKazeiKbn.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進、後退時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 置換ボタンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnChikan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnChikan.Click
        ' The checks run in a fixed order and the first one that fails ends the click. Every
        ' Return still passes through Finally, so the progress display is always closed; on the
        ' normal path CloseProgress runs twice, once before the result test and again in Finally.
        Try
            'プログレスバー表示
            ShowProgress()
            '未入力チェック
            If IsUninputCheck() Then
                Return
            End If

            '1)部門整合性
            If IsBumonCodeErrCheck(uclFromKamokuHojoCode, uclFromBumonCode) Then
                Return
            End If
            If IsBumonCodeErrCheck(uclToKamokuHojoCode, uclToBumonCode) Then
                Return
            End If
            '2)仕訳金額
            If IsToKingakuErrorCheck() Then
                Return
            End If

            '3)PL BS区分整合性
            If IsChangedBSPLKbn() Then
                Return
            End If

            '4)置換元仕訳存在チェック
            If Not IsExistChikanDenpyo() Then
                ' Unlike the other checks, this one stops processing when it returns False,
                ' meaning no entries to replace were found.
                Return
            End If
            '5)適格請求書発行事業者（インボイス対応）
            If CheckInvoiceSiwake() Then
                Return
            End If

            '6)確定月整合性
            If KakuteiMonthErrorCheckBefore() Then
                Return
            End If

            '7)確定月整合性
            If KakuteiMonthErrorCheckAfter() Then
                Return
            End If
            '8)日付整合性
            If DateErrorCheck() Then
                Return
            End If

            '9)決算区分 整合性チェック
            If KessanErrorCheck() Then
                Return
            End If
            '10)補助科目 整合性チェック
            If HojoKamokuErrorCheck() Then
                Return
            End If
            '11）科目、部門、プロジェクト区分 整合性チェック
            If IsKanjoKamokuBumonProjectKbnCheck() Then
                Return
            End If
            '12）税率存在チェック
            If IsNotExistZeiritsu() Then
                Return
            End If
            '13）借方、貸方部門、プロジェクトコード（振替元関連）
            If IsShiwakeBumonProjectKbnCheck() Then
                Return
            End If

            '一括置換処理
            Dim result = IkkatsuChikan()

            ' The progress display is closed before the result is acted on, so it is no longer
            ' visible when the dialog closes or focus returns.
            CloseProgress()

            If result Then
                ' OK is set only when IkkatsuChikan returns True; a False result keeps the dialog
                ' open and sends focus back to the before-side month.
                Me.DialogResult = DialogResult.OK
                Me.Close()

            Else
                txtFromMonth.Select()
                Return
            End If

        Catch ex As Exception
            ' Any exception from the checks or the replacement goes to ChikanException, and
            ' Finally still closes the progress display afterwards.
            ChikanException(ex)

        Finally
            'プログレスバー非表示
            CloseProgress()
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタン Click イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Try
            ' Cancel lets the caller tell this close apart from a successful replacement.
            Me.DialogResult = DialogResult.Cancel
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("閉じるボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド内データ選択時に発生します。
    ''' </summary>
    ''' <param name="selectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub Guide_GuideSelected(ByVal selectData As System.Data.DataSet) Handles _
        uclFromBumonCode.GuideSelected, uclToBumonCode.GuideSelected, uclFromKazeiKbn.GuideSelected, uclToKazeiKbn.GuideSelected
        Try
            ' After a guide pick, focus moves to the next tab stop after the active control,
            ' wrapping at the end.
            Me.SelectNextControl(ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド内データ選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド選択時に発生します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKamokuHojoCodeGuide_GuideSelected() Handles uclFromKamokuHojoCode.GuideSelected, uclToKamokuHojoCode.GuideSelected
        Try
            ' The exit key is recorded before focus moves, so the Validated handler that the focus
            ' change triggers can see it.
            Me.keyData = CType(3, GrapeCity.Win.Input.ExitKeys)
            Me.SelectNextControl(ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド内データ選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Key情報取得
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuHojoCode_KamokuKeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuHojoCode.KamokuKeyExit
        Try
            ' Stores the key that ended editing in the To sub-account editor;
            ' KamokuHojoCode_Validated resets it to Nothing afterwards.
            keyData = e.Key

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Key情報取得時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月(置換前)入力確定イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtFromMonth_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtFromMonth.Validated
        Try
            ' Only the exact text "0" is cleared, so "00" or " 0" remain as typed; the same rule
            ' applies to the other three month and day boxes.
            If txtFromMonth.Text.Equals("0") Then
                txtFromMonth.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(置換前)入力確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月(置換後)入力確定イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtToMonth_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtToMonth.Validated
        Try
            If txtToMonth.Text.Equals("0") Then
                txtToMonth.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(置換後)入力確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日(置換前)入力確定イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtFromDay_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtFromDay.Validated
        Try
            If txtFromDay.Text.Equals("0") Then
                txtFromDay.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(置換前)入力確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日(置換後)入力確定イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtToDay_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtToDay.Validated
        Try
            If txtToDay.Text.Equals("0") Then
                txtToDay.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(置換後)入力確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズ時に発生します。(最後に発生するメソッド)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIkkatsuChikan_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' If Load failed before the department info was fetched, the field is Nothing, and the
        ' resulting exception is caught and shown as a message.
        Try
            'BumonInfoDataの破棄
            m_BumonInfoData.Dispose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フォームクローズ時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' キー押下時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uclFromBumonCode.KeyDown, uclFromBumonCode.KeyUp
        'シフトでタブを押下時の制御用
        isShiftKey = e.Shift
    End Sub

#End Region

End Class
'*******************************************************************************
'                                                         Update 2015/12/17
' End of File
'*******************************************************************************
