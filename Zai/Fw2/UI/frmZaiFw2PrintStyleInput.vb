' Lets the user edit print-style settings for whichever report screen opened this form, with one
' tree node per settings page. On Load it fetches all master data through the service gateway and
' keeps copies of the masters. It then builds the tree from the owner's type name. On Closing it
' pulls the open page's values into ResultData and may cancel the close if the page's own check
' fails. It saves only when the output-style table differs from the copy taken at Load. It also
' shows or hides a red balloon warning about tax-amount output, depending on the client's tax
' settings.
Option Explicit On
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Infragistics.Win.UltraWinTree

Public Class frmZaiFw2PrintStyleInput

    '行バージョンカラム
    Private Const RowVersion As String = "RowVersion"
    '最終更新者IDカラム
    Private Const LastUpdateUserID As String = "LastUpdateUserID"
    '最終更新日時カラム
    Private Const LastUpdateTime As String = "LastUpdateTime"

    ''' <summary>
    ''' 受け渡し用処理結果データセット
    ''' </summary>
    Private m_ZaiFw2PrintStyleInputResultData As ZaiFw2PrintStyleInputResultData
    ''' <summary>
    ''' 受け渡し用処理結果データセット
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ResultData() As ZaiFw2PrintStyleInputResultData
        Get
            ' This is the same dataset the gateway returned on Load and the one Closing sends to
            ' SetData. IsSaveCheck compares its output-style table against the Load copy, so edits
            ' only lead to a save if they end up in this object.
            Return m_ZaiFw2PrintStyleInputResultData
        End Get
        Set(ByVal value As ZaiFw2PrintStyleInputResultData)
            ' Assigning a new dataset replaces the whole result, but the master copies taken on
            ' Load are not refreshed. A later save check therefore compares the new dataset
            ' against the data loaded at startup.
            m_ZaiFw2PrintStyleInputResultData = value
        End Set
    End Property

#Region "格納の定義"
    '出力様式マスタ格納用
    Private zaiOutputStyle As ZaiOutputStyleData
    '款項目名存在マスタ格納用
    Private zaiKbnNameInfo As ZaiKbnNameInfoData
    '財務事業主体基本情報マスタ格納用
    Private zaiBasicInfo As ZaiBasicInfoData
    '顧問先情報マスタ格納用
    Private cmmKomonsakiInfo As CmmKomonsakiInfoData
#End Region

    ''' <summary>
    ''' The steps run in a fixed order: fetch data, snapshot the masters, build the tree nodes, then
    ''' call CreateInstance and expand the tree. SetNode reads zaiBasicInfo and ResultData, so it
    ''' must not run before the fetch and the copies.
    ''' </summary>
    Private Sub frmZaiFw2PrintStyleInput_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Any exception in these steps is shown as a startup error and is not rethrown, so the
        ' form stays open with whatever nodes were added before the failure.
        Try
            'データの取得をおこなう
            Dim spbl As New ServiceGateway.ZaiFw2PrintStyleInputBusinessLogicGW
            ' GetData fills the whole result dataset for the current user context in one call.
            ' Every table used later by this form is read from it.
            m_ZaiFw2PrintStyleInputResultData = spbl.GetData(Me.UserContext)
            ' Drops the gateway reference once the data is in hand; Closing creates a new gateway
            ' for the save.
            spbl = Nothing

            '各マスタの格納
            zaiOutputStyle = CType(ResultData.ZaiOutputStyleData.Copy, ZaiOutputStyleData)
            ' Like the output-style copy on the line above, these are copies rather than shared
            ' references. zaiOutputStyle is the baseline for the close-time change check.
            ' zaiBasicInfo and cmmKomonsakiInfo are read, row 0 only, by SetNode and
            ' CheckZeigakuGedanOutput.
            zaiKbnNameInfo = CType(ResultData.ZaiKbnNameInfoData.Copy, ZaiKbnNameInfoData)
            zaiBasicInfo = CType(ResultData.ZaiBasicInfoData.Copy, ZaiBasicInfoData)
            cmmKomonsakiInfo = CType(ResultData.CmmKomonsakiInfoData.Copy, CmmKomonsakiInfoData)

            ' Adds the root node and the child nodes chosen by the owner form's type. If Owner is
            ' Nothing, the type lookup throws and the error handler below reports it.
            SetNode()

            CreateInstance()

            ' Expands every node so all settings pages under the root are visible at once.
            Me.treBase.ExpandAll()

        Catch ex As Exception
            ' The message is shown with the exception and OK/Error buttons; the form is not closed
            ' here.
            Call UIUtil.ShowErrorMessage("出力様式登録・訂正を起動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Only the page currently shown is asked for its data. Three page types can stop the close,
    ''' and the save happens only when the output-style table changed.
    ''' </summary>
    Private Sub frmZaiFw2PrintStyleInput_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing

        ' If an exception occurs before e.Cancel is set, it stays False, so the form still closes
        ' after the error message and no save is made.
        Try
            'ユーザーコントロールの画面遷移には用意されていないため、
            '帳表の情報は格納のポリシーと反するが、ここで取得
            Select Case CurrentPage.Name
                Case GetType(frmZaiFw2ShiwakeNikkichoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShiwakeNikkichoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShisanhyoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShisanhyoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2FuriKaeDenpyoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2FuriKaeDenpyoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2SoKanjoMotochoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2SoKanjoMotochoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2NikiHikakuShisanhyoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2NikiHikakuShisanhyoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2RengetsuTaishakuYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2RengetsuTaishakuYoshikiSettei).GetData()
                Case GetType(frmZaiFw2RengetsuSonnekiYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2RengetsuSonnekiYoshikiSettei).GetData()
                Case GetType(frmZaiFw2KeieiBunsekiOutputList).Name
                    DirectCast(CurrentPage, frmZaiFw2KeieiBunsekiOutputList).GetData()
                Case GetType(frmZaiFw2KeieiHyoshiYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2KeieiHyoshiYoshikiSettei).GetData()
                Case GetType(frmZaiFw2EigyoNaiyoShirabeYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2EigyoNaiyoShirabeYoshikiSettei).GetData()
                Case GetType(frmZaiFw2KeieiNaiyoShirabeYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2KeieiNaiyoShirabeYoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShikinguriJikokinyu1YoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShikinguriJikokinyu1YoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShikinguriJikokinyu2YoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShikinguriJikokinyu2YoshikiSettei).GetData()
                Case GetType(frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei).GetData()
                Case GetType(frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei).GetData()
                Case GetType(frmZaiFw2YoyakuGokiBSPLYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2YoyakuGokiBSPLYoshikiSettei).GetData()
                Case GetType(frmZaiFw2RengetsuSonnekihyoYoshikiSettei).Name
                    ' When CheckPage returns False, the close is cancelled and the method exits
                    ' before GetData and before the save, so the user stays on the page to correct
                    ' it.
                    If Not DirectCast(CurrentPage, frmZaiFw2RengetsuSonnekihyoYoshikiSettei).CheckPage Then
                        e.Cancel = True
                        Exit Sub
                    Else
                        DirectCast(CurrentPage, frmZaiFw2RengetsuSonnekihyoYoshikiSettei).GetData()
                    End If
                Case GetType(frmZaiFw2KessanKomokuYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2KessanKomokuYoshikiSettei).GetData()
                Case GetType(frmZaiFw2GokiTaihiSonnekiYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2GokiTaihiSonnekiYoshikiSettei).GetData()
                Case GetType(frmZaiFw2GokiTaihiTaishakuYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2GokiTaihiTaishakuYoshikiSettei).GetData()
                Case GetType(frmZaiFw2SankiHikakuSonnekiYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2SankiHikakuSonnekiYoshikiSettei).GetData()
                Case GetType(frmZaiFw2KessanYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2KessanYoshikiSettei).GetData()
                Case GetType(frmZaiFw2YosanKanriYoshikiSettei).Name
                    ' For this page, GetData itself returns the verdict, and its sense is the
                    ' reverse of CheckPage: True cancels the close and skips the save.
                    If DirectCast(CurrentPage, frmZaiFw2YosanKanriYoshikiSettei).GetData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case GetType(frmZaiFw2HikakuSonnekiBunkitenSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2HikakuSonnekiBunkitenSettei).GetData()
                Case GetType(frmZaiFw2GyosekiSuiiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2GyosekiSuiiSettei).GetData()
                Case GetType(frmZaiFw2BsPlKoseiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2BsPlKoseiSettei).GetData()
                Case GetType(frmZaiFw2SankiHikakuBsKoseiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2SankiHikakuBsKoseiSettei).GetData()
                Case GetType(frmZaiFw2SankiHikakuPlKoseiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2SankiHikakuPlKoseiSettei).GetData()
                Case GetType(frmZaiFw2ZChartSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ZChartSettei).GetData()
                Case GetType(frmZaiFw2SankiTsukibetsuSettei).Name
                    ' Same pattern as the monthly profit-and-loss page above: a failed CheckPage
                    ' cancels the close and skips both GetData and the save.
                    If Not DirectCast(CurrentPage, frmZaiFw2SankiTsukibetsuSettei).CheckPage Then
                        e.Cancel = True
                        Exit Sub
                    Else
                        DirectCast(CurrentPage, frmZaiFw2SankiTsukibetsuSettei).GetData()
                    End If
                Case GetType(frmZaiFw2KeieiBunsekiOutputList).Name
                    DirectCast(CurrentPage, frmZaiFw2KeieiBunsekiOutputList).GetData()
                Case GetType(frmZaiFw2GokiUriageRiekiKankeiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2GokiUriageRiekiKankeiSettei).GetData()
                Case GetType(frmZaiFw2NikiHikakuTaishakuSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2NikiHikakuTaishakuSettei).GetData()
                Case GetType(frmZaiFw2NikiHikakuSonnekiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2NikiHikakuSonnekiSettei).GetData()
                Case GetType(frmZaiFw2DaichoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2DaichoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShKeisanUchiwakeYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShKeisanUchiwakeYoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShKamokuShukeihyoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShKamokuShukeihyoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2BumonNikiHikakuSonnekiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2BumonNikiHikakuSonnekiSettei).GetData()
                Case GetType(frmZaiFw2BumonSankiHikakuSonnekiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2BumonSankiHikakuSonnekiSettei).GetData()
                Case GetType(frmZaiFw2CheckListYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2CheckListYoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShohyoHozonchoYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShohyoHozonchoYoshikiSettei).GetData()
                Case GetType(frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei).Name
                    DirectCast(CurrentPage, frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei).GetData()
            End Select

            ' The gateway is called only when the output-style table differs from the Load copy.
            ' If nothing changed, closing makes no server call.
            If IsSaveCheck() Then
                Dim spbl As New ServiceGateway.ZaiFw2PrintStyleInputBusinessLogicGW
                ' The whole ResultData dataset is sent, not only the changed rows.
                spbl.SetData(Me.UserContext, ResultData)
                spbl = Nothing
            End If
        Catch ex As Exception
            ' Covers failures in page GetData calls, in the change check and in the save alike,
            ' reporting them all with the same closing message.
            Call UIUtil.ShowErrorMessage("出力様式登録・訂正を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F10実印押下時に実行するタスクです
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2PrintStyleInput_F10KeyDown() Handles Me.F10KeyDown

        Try
            ' Looks up a control named btnAffirmation on the current page and moves focus to it. A
            ' page without that control is left unchanged. A control of a different type makes
            ' DirectCast throw, and the catch below reports that.
            Dim affirmationButton As JalnorexButton = DirectCast(UIUtil.FindControl(Me.CurrentPage, "btnAffirmation"), JalnorexButton)
            If affirmationButton IsNot Nothing Then
                affirmationButton.Focus()
            End If
            affirmationButton = Nothing
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F10押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F12取消押下時に実行するタスクです
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2PrintStyleInput_F12KeyDown() Handles MyBase.F12KeyDown

        Try
            ' Failures raised while closing through F12 are reported by the message below instead
            ' of escaping the key handler.
            CloseMe()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 自エンジンのノードを設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNode()
        ' The root node uses the key "PrintStyle", and every child added below passes that key as
        ' its parent argument. Each page node passes its page class name as both the first and the
        ' third argument, and Closing matches pages by that same class name.
        NodeAdd("PrintStyle", "出力様式登録・訂正", "", Nothing, Nothing, NodeStyle.Default, CheckState.Indeterminate, Nothing, False)

        'パラメータ文字列の設定
        Select Case Owner.GetType.Name
            Case "frmZaiSwFurikaeDenpyoOutput"
                '振替伝票出力様式設定
                NodeAdd("frmZaiFw2FuriKaeDenpyoYoshikiSettei", "振替伝票出力様式設定", "frmZaiFw2FuriKaeDenpyoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtShiwakeNikkichoOutput", "frmZaiSwNikkichoHyojiShiji"
                '仕訳日記帳出力様式設定
                NodeAdd("frmZaiFw2ShiwakeNikkichoYoshikiSettei", "仕訳日記帳出力様式設定", "frmZaiFw2ShiwakeNikkichoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiSwMotochoHyojiShiji", "frmZaiGtMotochoOutput", "frmZaiGtHojoMotochoOutput", "frmZaiBmMotochoOutput", "frmZaiGtSuitochoOutput"
                '元帳・補助簿出力様式設定
                NodeAdd("frmZaiFw2SoKanjoMotochoYoshikiSettei", "元帳・補助簿・出納帳出力様式設定", "frmZaiFw2SoKanjoMotochoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtShisanhyoOutput"
                '試算表出力様式設定
                NodeAdd("frmZaiFw2ShisanhyoYoshikiSettei", "試算表出力様式設定", "frmZaiFw2ShisanhyoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtNikiHikakuShisanhyoOutput"
                '二期比較試算表出力様式設定
                NodeAdd("frmZaiFw2NikiHikakuShisanhyoYoshikiSettei", "二期比較試算表出力様式設定", "frmZaiFw2NikiHikakuShisanhyoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtRengetsuTaishakuOutput"
                '連月貸借対照表出力様式設定
                NodeAdd("frmZaiFw2RengetsuTaishakuYoshikiSettei", "連月貸借対照表出力様式設定", "frmZaiFw2RengetsuTaishakuYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtRengetsuSonnekiOutput"
                '連月損益計算書
                NodeAdd("frmZaiFw2RengetsuSonnekiYoshikiSettei", "連月損益計算書出力様式設定", "frmZaiFw2RengetsuSonnekiYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            ' The management-analysis owner gets the longest list, which includes several pages
            ' that other owners show singly. Nodes are added in the order written, and that order
            ' is the order in the tree.
            Case "frmZaiKbKeieiBunsekiOutput"
                '経営分析資料
                NodeAdd("frmZaiFw2KeieiBunsekiOutputList", "経営分析資料出力帳表一覧", "frmZaiFw2KeieiBunsekiOutputList", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2KeieiHyoshiYoshikiSettei", "経営分析資料表紙出力様式設定", "frmZaiFw2KeieiHyoshiYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2EigyoNaiyoShirabeYoshikiSettei", "営業内容しらべ出力様式設定", "frmZaiFw2EigyoNaiyoShirabeYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2KeieiNaiyoShirabeYoshikiSettei", "経営内容しらべ出力様式設定", "frmZaiFw2KeieiNaiyoShirabeYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2ShikinguriJikokinyu1YoshikiSettei", "資金繰りと自己金融力No.１出力様式設定", "frmZaiFw2ShikinguriJikokinyu1YoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2ShikinguriJikokinyu2YoshikiSettei", "資金繰りと自己金融力No.２出力様式設定", "frmZaiFw2ShikinguriJikokinyu2YoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei", "連月限界利益推移表出力様式設定", "frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei", "五期比較限界利益推移表出力様式設定", "frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2YoyakuGokiBSPLYoshikiSettei", "要約五期対比ＢＳ／ＰＬ出力様式設定", "frmZaiFw2YoyakuGokiBSPLYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                '連月損益表（一般のみ)　詳細は下記の条件文内に記載
                If ZaiFw2BasicInfoUtility.IsMatchGyoshu(zaiBasicInfo.M_ZaiBasicInfo(0), _
                                    ZaiFw2BasicInfoUtility.GyoshuType.Ippan) Then
                    ' This node appears only when row 0 of the basic-info master matches the Ippan
                    ' business type. If that table has no rows, the lookup throws and Load's
                    ' handler reports it.
                    NodeAdd("frmZaiFw2RengetsuSonnekihyoYoshikiSettei", "連月損益表出力様式設定", "frmZaiFw2RengetsuSonnekihyoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                End If
                NodeAdd("frmZaiFw2HikakuSonnekiBunkitenSettei", "比較損益分岐点図出力様式設定", "frmZaiFw2HikakuSonnekiBunkitenSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2GyosekiSuiiSettei", "業績推移図出力様式設定", "frmZaiFw2GyosekiSuiiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2BsPlKoseiSettei", "ＢＳ／ＰＬ構成図出力様式設定", "frmZaiFw2BsPlKoseiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2SankiHikakuBsKoseiSettei", "三期比較ＢＳ構成図出力様式設定", "frmZaiFw2SankiHikakuBsKoseiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2SankiHikakuPlKoseiSettei", "三期比較ＰＬ構成図出力様式設定", "frmZaiFw2SankiHikakuPlKoseiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2ZChartSettei", "比較Ｚチャート出力様式設定", "frmZaiFw2ZChartSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2SankiTsukibetsuSettei", "三期月別図表出力様式設定", "frmZaiFw2SankiTsukibetsuSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                NodeAdd("frmZaiFw2GokiUriageRiekiKankeiSettei", "五期売上・利益関係図表出力様式設定", "frmZaiFw2GokiUriageRiekiKankeiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKsOutput", "frmZaiKsHikakuOutput"
                '決算書
                NodeAdd("frmZaiFw2KessanYoshikiSettei", "決算書出力様式設定", "frmZaiFw2KessanYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKsSankiHikakuSonnekiOutput"
                '三期比較損益計算書
                NodeAdd("frmZaiFw2SankiHikakuSonnekiYoshikiSettei", "三期比較損益計算書出力様式設定", "frmZaiFw2SankiHikakuSonnekiYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKsGokiTaihiTaishakuOutput"
                '五期対比貸借対照表
                NodeAdd("frmZaiFw2GokiTaihiTaishakuYoshikiSettei", "五期対比貸借対照表出力様式設定", "frmZaiFw2GokiTaihiTaishakuYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKsGokiTaihiSonnekiOutput"
                '五期対比損益計算書
                NodeAdd("frmZaiFw2GokiTaihiSonnekiYoshikiSettei", "五期対比損益計算書出力様式設定", "frmZaiFw2GokiTaihiSonnekiYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKaYosanKanriOutput"
                '予算管理表
                NodeAdd("frmZaiFw2YosanKanriYoshikiSettei", "予算管理表出力様式設定", "frmZaiFw2YosanKanriYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKbKessanKomokuOutput"
                '决算书项目内容
                NodeAdd("frmZaiFw2KessanKomokuYoshikiSettei", "決算書項目内容出力様式設定", "frmZaiFw2KessanKomokuYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2HikakuSonnekiBunkiten"
                '比較損益分岐点図
                NodeAdd("frmZaiFw2HikakuSonnekiBunkitenSettei", "比較損益分岐点図出力様式設定", "frmZaiFw2HikakuSonnekiBunkitenSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2GyosekiSuii"
                '業績推移図
                NodeAdd("frmZaiFw2GyosekiSuiiSettei", "業績推移図出力様式設定", "frmZaiFw2GyosekiSuiiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2BsPlKosei"
                'ＢＳ／ＰＬ構成図
                NodeAdd("frmZaiFw2BsPlKoseiSettei", "ＢＳ／ＰＬ構成図出力様式設定", "frmZaiFw2BsPlKoseiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2SankiHikakuBsKosei"
                '三期比較ＢＳ構成図
                NodeAdd("frmZaiFw2SankiHikakuBsKoseiSettei", "三期比較ＢＳ構成図出力様式設定", "frmZaiFw2SankiHikakuBsKoseiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2SankiHikakuPlKosei"
                '三期比較ＰＬ構成図
                NodeAdd("frmZaiFw2SankiHikakuPlKoseiSettei", "三期比較ＰＬ構成図出力様式設定", "frmZaiFw2SankiHikakuPlKoseiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2ZChart"
                '比較Ｚチャート
                NodeAdd("frmZaiFw2ZChartSettei", "比較Ｚチャート出力様式設定", "frmZaiFw2ZChartSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2SankiTsukibetsu"
                '三期月別図表
                NodeAdd("frmZaiFw2SankiTsukibetsuSettei", "三期月別図表出力様式設定", "frmZaiFw2SankiTsukibetsuSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiKb2GokiUriageRiekiKankei"
                '五期売上・利益関係図表
                NodeAdd("frmZaiFw2GokiUriageRiekiKankeiSettei", "五期売上・利益関係図表出力様式設定", "frmZaiFw2GokiUriageRiekiKankeiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtNikiHikakuTaishakuOutput"
                '二期比較貸借対照表
                NodeAdd("frmZaiFw2NikiHikakuTaishakuSettei", "二期比較貸借対照表出力様式設定", "frmZaiFw2NikiHikakuTaishakuSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiGtNikiHikakuSonnekiOutput"
                '二期比較損益計算書
                NodeAdd("frmZaiFw2NikiHikakuSonnekiSettei", "二期比較損益計算書出力様式設定", "frmZaiFw2NikiHikakuSonnekiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiPjDaichoOutput"
                '計画台帳
                NodeAdd("frmZaiFw2DaichoYoshikiSettei", "プロジェクト台帳出力様式設定", "frmZaiFw2DaichoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            ' The print-summary owner builds its node list from the ZaiPrintYoyaku table instead
            ' of fixed calls. A filter chosen by the system kind limits which summary groups
            ' appear.
            Case "frmZaiMsPrintYoyakuInput"
                Dim strWhere As String = ""
                Dim systemKbn As FwkConst.ZaiSystemKbn
                ' isZaimu returns the system kind for this user context, and that value decides
                ' the row filter below.
                systemKbn = AccessController.Instance.isZaimu(UserContext)

                If (systemKbn = FwkConst.ZaiSystemKbn.SystemStandard) OrElse _
                   (systemKbn = FwkConst.ZaiSystemKbn.Bumon) OrElse _
                   (systemKbn = FwkConst.ZaiSystemKbn.Kessan) OrElse _
                   (systemKbn = FwkConst.ZaiSystemKbn.KessanHikaku) Then
                    ' The standard, department, settlement and settlement-comparison kinds are
                    ' limited to these six group codes.
                    strWhere = "YoyakuGroupCode IN ('DummyShisanhyo', 'GtRengetsuTaishaku', 'GtRengetsuSonneki', 'DummyYosanKanri', 'GtNikiHikakuTaishaku', 'GtNikiHikakuSonneki')"
                    If (systemKbn = FwkConst.ZaiSystemKbn.KessanHikaku) Then
                        ' The string holds only one ")", so Replace extends the IN list in place.
                        ' For example, "...'GtNikiHikakuSonneki')" becomes
                        ' "...'GtNikiHikakuSonneki', 'KsSankiHikakuSonneki',
                        ' 'KsGokiTaihiTaishaku', 'KsGokiTaihiSonneki')", giving nine codes.
                        strWhere = strWhere.Replace(")", ", 'KsSankiHikakuSonneki', 'KsGokiTaihiTaishaku', 'KsGokiTaihiSonneki')")
                    End If
                Else
                    ' With an empty filter, DataTable.Select returns every row, so any other
                    ' system kind sees all summary groups.
                    strWhere = String.Empty
                End If

                'ソート番号順にノードに追加します
                Dim rows() As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
                ' Rows come back ordered by SortNumber ascending, so the tree order follows the
                ' master data rather than the code.
                rows = CType(ResultData.ZaiPrintYoyakuData.M_ZaiPrintYoyaku.Select(strWhere, _
                                                                                   "SortNumber ASC"), ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow())
                For Each row As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow In rows
                    ' Each row's OutputStyleUIClassName serves as both the node key and the page
                    ' class, and OutputStyleTreeNodeName is the label shown in the tree.
                    NodeAdd(row.OutputStyleUIClassName, row.OutputStyleTreeNodeName, row.OutputStyleUIClassName, Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
                Next
            Case "frmZaiShKeisanOutput"
                '消費税計算内訳表
                NodeAdd("frmZaiFw2ShKeisanUchiwakeYoshikiSettei", "消費税計算内訳表出力様式設定", "frmZaiFw2ShKeisanUchiwakeYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiShKamokuShukeihyoOutput"
                '消費税科目別集計表
                NodeAdd("frmZaiFw2ShKamokuShukeihyoYoshikiSettei", "消費税科目別集計表出力様式設定", "frmZaiFw2ShKamokuShukeihyoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiBmNikiHikakuSonnekiOutput"
                '部門別二期比較損益計算書
                NodeAdd("frmZaiFw2BumonNikiHikakuSonnekiSettei", "部門別二期比較損益計算書出力様式設定", "frmZaiFw2BumonNikiHikakuSonnekiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiBmSankiHikakuSonnekiOutput"
                '部門別三期比較損益計算書
                NodeAdd("frmZaiFw2BumonSankiHikakuSonnekiSettei", "部門別三期比較損益計算書出力様式設定", "frmZaiFw2BumonSankiHikakuSonnekiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiSwCheckListOutput"
                '仕訳チェックリスト
                NodeAdd("frmZaiFw2CheckListYoshikiSettei", "仕訳チェックリスト出力様式設定", "frmZaiFw2CheckListYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiShShohyoHozonchoOutput"
                '証憑保存帳
                NodeAdd("frmZaiFw2ShohyoHozonchoYoshikiSettei", "証憑保存帳出力様式設定", "frmZaiFw2ShohyoHozonchoYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
            Case "frmZaiShKamokuOutput"
                '科目内訳
                NodeAdd("frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei", "消費税科目内訳明細書出力様式設定", "frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei", Nothing, Nothing, NodeStyle.Default, CheckState.Checked, "PrintStyle", True)
        End Select
    End Sub

    ''' <summary>
    ''' 保存が必要かの判定を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsSaveCheck() As Boolean

        '出力様式マスタでの処理
        Dim CheckOutputStyleDs As ZaiOutputStyleData
        ' A fresh copy of the current output-style data is compared with the copy taken at Load.
        ' Changes in the other masters are never checked, so they alone do not cause a save.
        CheckOutputStyleDs = CType(ResultData.ZaiOutputStyleData.Copy, ZaiOutputStyleData)
        If IsChangeCheck(zaiOutputStyle, CheckOutputStyleDs) Then
            'データセットが変更されていた場合、処理終了
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' データセット同士の変更点の探索
    ''' </summary>
    ''' <param name="beforeChangeDs">変更前データセット</param>
    ''' <param name="afterChangeDs">変更後データセット</param>
    ''' <returns>差異の有無</returns>
    ''' <remarks></remarks>
    Private Function IsChangeCheck(ByVal beforeChangeDs As DataSet, ByVal afterChangeDs As DataSet) As Boolean
        ' Only the case where both datasets are Nothing returns False here. If just one is
        ' Nothing, the table access below throws, and the exception reaches the Closing handler.
        If beforeChangeDs Is Nothing AndAlso afterChangeDs Is Nothing Then
            Return False
        End If
        Dim bi As Integer
        Dim ai As Integer
        ' Only the first table is compared. Rows are paired by index up to the snapshot's row
        ' count, so the check assumes both tables hold the same rows in the same order.
        For bi = 0 To beforeChangeDs.Tables(0).Rows.Count - 1 Step 1
            Dim beforerowData As DataRow = beforeChangeDs.Tables(0).Rows(bi)
            Dim afterrowData As DataRow = afterChangeDs.Tables(0).Rows(bi)

            '列の数だけ回す
            For ai = 0 To beforerowData.ItemArray.Length - 1 Step 1
                ' Columns are also taken by index from the snapshot's table, and the same index is
                ' read from the paired row in the other dataset.
                Dim ColumnsName As DataColumn = beforerowData.Table.Columns(ai)
                ' The three bookkeeping columns are skipped. For example, if only RowVersion
                ' differs between the rows, this loop finds no change and the method returns
                ' False.
                If ColumnsName.ColumnName <> RowVersion AndAlso _
                                                   ColumnsName.ColumnName <> LastUpdateUserID AndAlso _
                                                   ColumnsName.ColumnName <> LastUpdateTime Then
                    ' Values are compared after passing through NStr, and the first mismatch
                    ' returns True at once. For example, a style column holding "1" before and "2"
                    ' after returns True without looking at any later row.
                    If NStr(beforerowData(ai)) <> NStr(afterrowData(ai)) Then
                        Return True
                    End If
                End If
            Next
        Next

        ' Reached only when every compared, non-bookkeeping cell matched.
        Return False

    End Function

    ''' <summary>
    ''' 税額下段出力時の注意メッセージを表示します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CheckZeigakuGedanOutput(obj As Windows.Forms.Control)
        ' The warning is shown only when all three tests pass: the client's ToJigyoNendo is on or
        ' after the cutoff date coded here, the client KazeiKbn is not "1", and
        ' ShohizeiCalcMethodKbn in basic-info row 0 is not "2". Pages call this with the control
        ' the balloon should point at.
        If Me.UserContext.Komonsaki.ToJigyoNendo >= New Date(2023, 10, 1) AndAlso _
            Not Me.cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso _
            Me.zaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn <> "2" Then
            ' The caption and text are set on every call, so the tip always shows the same red
            ' warning wherever it is anchored.
            myTipInfo.Icon = GrapeCity.Win.Input.IconType.Warning
            myTipInfo.Caption = "＜注意＞"
            myTipInfo.Text = "適格請求書等保存方式では、帳簿に税込仕訳の消費税額を出力しない場合は、" & vbCrLf & _
                "消費税申告書で仕入の「積上計算方式」は認められない場合があります。"
            myTipInfo.CaptionForeColor = Color.Red
            myTipInfo.TextForeColor = Color.Red
            ' A new Font is created only when the current font is not already bold at size 12, so
            ' repeated calls reuse the existing font.
            If Not (myTipInfo.TextFont.Bold AndAlso myTipInfo.TextFont.Size = 12) Then
                myTipInfo.TextFont = New Font(myTipInfo.TextFont.Name, 12, FontStyle.Bold)
            End If
            myTipInfo.Span = 20000
            ' The balloon is anchored to the control passed in by the calling page.
            myballoonTip.Show(obj, myTipInfo)
        Else
            ' When any of the three tests fails, the balloon is hidden, so a warning left from an
            ' earlier call does not stay visible after the settings no longer warrant it.
            ZeigakuGedanBalloonTipClose()
        End If
    End Sub

    ''' <summary>
    ''' バルーンメッセージ情報
    ''' </summary>
    Private myTipInfo As New GrapeCity.Win.Input.BalloonTipInfo
    ''' <summary>
    ''' バルーンメッセージ
    ''' </summary>
    WithEvents myballoonTip As New GrapeCity.Win.Input.BalloonTip With {.UseFading = False}
    ''' <summary>
    ''' This is public so settings pages can dismiss the warning themselves. CheckZeigakuGedanOutput
    ''' also calls it whenever its tests fail.
    ''' </summary>
    Public Sub ZeigakuGedanBalloonTipClose()
        myballoonTip.Hide()
    End Sub

End Class
