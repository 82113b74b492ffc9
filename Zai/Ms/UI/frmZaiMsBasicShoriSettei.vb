' A settings page, hosted inside frmZaiMsBasicInfoInput, that edits the first M_ZaiBasicInfo row
' of the parent's result data. Load caches the user context, the basic info, the profit
' disposition name data, the system kind and a license flag, all taken from the parent.
' PageAfterSelect copies the row into radio buttons and the check box, then enables or hides
' groups by user kind, system kind, license and past-year mode. PageBeforeSelect and PageSave both
' lead to Getdata, which writes the control states back into the same row. Load must run before
' PageAfterSelect, because PageAfterSelect reads the cached fields.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Partial Public Class frmZaiMsBasicShoriSettei

    ''' <summary>
    ''' These are the string codes stored in ChohyoFontOriginalKbn. PageAfterSelect treats any
    ''' stored value other than "1" as normal.
    ''' </summary>
    Private Const FontNormal As String = "0"
    Private Const FontBold As String = "1"

    '画面項目に表示するプロパティ
    Private userContext As UserContextData
    ''' <summary>
    ''' PageAfterSelect reads the row through this cached reference, while Getdata fetches the row
    ''' again from the parent's ResultData.
    ''' </summary>
    Private basicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' Getdata refills this only when the disposition statement option is chosen and this field is
    ''' Nothing or its table has no rows.
    ''' </summary>
    Private riekikinName As ZaiKessanshoRiekikinShobunNameData
    ''' <summary>
    ''' PageAfterSelect compares this against 1, 2, 7 and 8 to decide whether the change statement
    ''' group can be used.
    ''' </summary>
    Private isZaimu As FwkConst.ZaiSystemKbn
    ''' <summary>
    ''' Stays False unless slot 2 of the option license array is 1. When False, PageAfterSelect
    ''' disables three groups.
    ''' </summary>
    Private haveH24KKLicense As Boolean = False

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#Region "フォーム操作"
    ''' <summary>
    ''' フォーム読込イベント
    ''' </summary>
    ''' <param name="sender"> </param>
    ''' <param name="e"> </param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub frmZaiMsBasicShiwakeInputMonth_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If anything here throws, the fields keep their defaults, and PageAfterSelect's own
        ' handler then reports the null access.
        Try
            'ユーザーコンテキストの取得
            Me.userContext = CType(Me.ParentForm, frmZaiMsBasicInfoInput).UserContext
            ' All three values come from the parent cast to frmZaiMsBasicInfoInput. Hosting this
            ' page under any other form type throws here.
            Me.basicInfo = CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiBasicInfoData
            Me.riekikinName = CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiKessanshoRiekikinShobunNameData
            Me.isZaimu = AccessController.Instance.isZaimu(Me.userContext)
            'ライセンス(財務出力)
            Dim enableOption() As Integer = ZaiFwUIUtil.GetOptionLicense(Me.userContext, Nothing)
            ' Only index 2 is read, so the array needs at least three elements. A shorter array
            ' throws, and the Catch below reports it.
            If enableOption(2) = 1 Then
                Me.haveH24KKLicense = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(" データを取得し、コントロールへセットを行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' 確認ボタン押下イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) Handles btnAffirmation.Click
        ' Errors from moving to the next page are shown in a message box rather than passed up to
        ' the caller.
        Try
            '次へ進む
            Me.MoveNext()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "設定反映処理"
    ''' <summary>
    ''' ページ選択後イベント
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Users flagged IsKomonsakiUser cannot change the year-update settings.
            If Me.userContext.User.IsKomonsakiUser = True Then
                Me.gpbNendoUpdate.Enabled = False
            Else
                Me.gpbNendoUpdate.Enabled = True
            End If

            ' With no rows, every option keeps its designer default. The license and past-year
            ' rules below still apply.
            If Me.basicInfo.M_ZaiBasicInfo.Count <> 0 Then
                'ベースのID
                Dim basicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = Me.basicInfo.M_ZaiBasicInfo(0)

                '処理年度更新時の設定
                '次年度へ更新時に仕分伝票を消去するか
                Me.optNendoUpdateDeleteShiwakeClearKbn1.Checked = basicInfoRow.NendoUpdateDeleteShiwakeClearKbn
                ' Each pair is set from one Boolean and its negation, so exactly one button of the
                ' pair is checked. For these year-update pairs, button "1" means True. Getdata
                ' reads the same button back.
                Me.optNendoUpdateDeleteShiwakeClearKbn0.Checked = Not basicInfoRow.NendoUpdateDeleteShiwakeClearKbn
                '次年度へ更新時の仕分入力確定区分
                Me.optNendoUpdateShiwakeKakuteiKbn1.Checked = basicInfoRow.NendoUpdateShiwakeKakuteiKbn
                Me.optNendoUpdateShiwakeKakuteiKbn0.Checked = Not basicInfoRow.NendoUpdateShiwakeKakuteiKbn

                '特定期間課税事業者判定金額の計算
                '上期課税売上高
                Me.optKamikiKazeiUriageShukeiKbn0.Checked = basicInfoRow.KamikiKazeiUriageShukeiKbn
                ' Unlike the year-update pairs, here button "0" stands for True. Getdata follows
                ' the same mapping.
                Me.optKamikiKazeiUriageShukeiKbn1.Checked = Not basicInfoRow.KamikiKazeiUriageShukeiKbn
                '上期給与等支払額
                Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.Checked = basicInfoRow.KamikiKyuyoShiharaiGakuShukeiKbn
                Me.optKamikiKyuyoShiharaiGakuShukeiKbn1.Checked = Not basicInfoRow.KamikiKyuyoShiharaiGakuShukeiKbn
                '判定メッセージ
                Me.optHanteiMessageKbn0.Checked = basicInfoRow.KazeiGyoshaCheckExecKbn
                Me.optHanteiMessageKbn1.Checked = Not basicInfoRow.KazeiGyoshaCheckExecKbn

                '2012/06/08
                '決算期の場合
                If CType(Me.ParentForm, FormBase).UserContext.Komonsaki.Kubun = 0 Then

                    '株主資本等変動計算書
                    Me.gpbHendoKeisan.Visible = True

                Else
                    '株主資本等変動計算書
                    Me.gpbHendoKeisan.Visible = False

                End If

                ' For example, isZaimu = 7 enables the group and 3 disables it. Visibility is
                ' decided separately above, by Komonsaki.Kubun.
                If isZaimu = 1 OrElse isZaimu = 2 OrElse isZaimu = 7 OrElse isZaimu = 8 Then
                    Me.gpbHendoKeisan.Enabled = True
                Else
                    Me.gpbHendoKeisan.Enabled = False
                End If

                '株主資本等変動計算書のの作成
                If (basicInfoRow.KabunushiShihontoKeisanshoMakeKbn = "1") Then
                    ' "1" selects the disposition statement and is the only case that enables the
                    ' net assets group. "2" selects the other statement. Any other stored value
                    ' falls to the change statement, and Getdata saves that case as "0".
                    Me.optIsCreateShobunKeisansho.Checked = True
                    Me.gpbJunshisanControl.Enabled = True
                ElseIf (basicInfoRow.KabunushiShihontoKeisanshoMakeKbn = "2") Then
                    Me.optIsCreateShainKeisansho.Checked = True
                    Me.gpbJunshisanControl.Enabled = False
                Else
                    Me.optIsCreateHendoKeisansho.Checked = True
                    Me.gpbJunshisanControl.Enabled = False
                End If

                'リーフ権限出力制御
                '株主資本行の出力
                Me.optKabuShihonOutputKbn0.Checked = basicInfoRow.RiekikinKabunushiShihonOutputKbn
                Me.optKabuShihonOutputKbn1.Checked = Not basicInfoRow.RiekikinKabunushiShihonOutputKbn
                'うち当期純利益の出力
                Me.optUchiTokiRiekiOutputKbn0.Checked = basicInfoRow.RiekikinUchiTokiJunriekiOutputKbn
                Me.optUchiTokiRiekiOutputKbn1.Checked = Not basicInfoRow.RiekikinUchiTokiJunriekiOutputKbn

                '金額太字設定
                'システム太字設定に従うか
                If basicInfoRow.ChohyoFontOriginalActionKbn Then     '0:しない,1:する
                    '項目を使用出来ない
                    Me.chkUseSystemSettei.Checked = True
                    ' With the system setting in force, the bold/normal panel is locked, but its
                    ' buttons still show the stored value.
                    Me.pnlBoldKbn.Enabled = False
                Else
                    '項目を有効にする
                    Me.chkUseSystemSettei.Checked = False
                    Me.pnlBoldKbn.Enabled = True
                End If
                '太字設定区分　0:標準　1:太字
                If Me.basicInfo.M_ZaiBasicInfo(0).ChohyoFontOriginalKbn = FontBold Then
                    Me.optFontBold.Checked = True
                Else
                    Me.optFontNormal.Checked = True
                End If

            End If

            'ライセンスで使用不可の場合
            If Me.haveH24KKLicense = False Then
                ' This runs after the row-based settings, so it overrides them. For example,
                ' gpbHendoKeisan enabled for isZaimu = 1 becomes disabled without the license.
                Me.gpbTokuteiKikanKazeiJigyoshaHantei.Enabled = False
                Me.gpbHendoKeisan.Enabled = False
                Me.gpbPrintOutBoldSettei.Enabled = False
            End If
            ' 過年度処理
            If CType(Me.ParentForm, frmZaiMsBasicInfoInput).IsPastNoEdit Then
                ' Collects the names of the confirm button and the bold-print group to hand to
                ' SetPastNoEdit together with this page.
                Dim noEditControlNames As New List(Of String)
                noEditControlNames.Add(Me.btnAffirmation.Name)
                noEditControlNames.Add(Me.gpbPrintOutBoldSettei.Name)
                ZaiFwUIUtil.SetPastNoEdit(Me, noEditControlNames)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前イベント
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Saving before leaving the page means the row holds the current control states when
            ' the parent or another page reads it.
            Me.PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ保存処理前イベント
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Delegates entirely to Getdata, which has no failure path of its own beyond exceptions.
        Call Me.Getdata()
    End Function

    ''' <summary>
    ''' 画面の入力値をドメインオブジェクトに格納する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub Getdata()
        'ベースのID
        Dim basicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0)

        '処理年度更新時の設定
        '次年度へ更新時に仕分伝票を消去するか
        basicInfoRow.NendoUpdateDeleteShiwakeClearKbn = Me.optNendoUpdateDeleteShiwakeClearKbn1.Checked
        '次年度へ更新時の仕分入力確定区分
        basicInfoRow.NendoUpdateShiwakeKakuteiKbn = Me.optNendoUpdateShiwakeKakuteiKbn1.Checked

        '特定期間課税事業者判定金額の計算
        '上期課税売上高
        basicInfoRow.KamikiKazeiUriageShukeiKbn = Me.optKamikiKazeiUriageShukeiKbn0.Checked
        '上期給与等支払額
        basicInfoRow.KamikiKyuyoShiharaiGakuShukeiKbn = Me.optKamikiKyuyoShiharaiGakuShukeiKbn0.Checked
        '判定メッセージ
        basicInfoRow.KazeiGyoshaCheckExecKbn = Me.optHanteiMessageKbn0.Checked

        '株主資本等変動計算書の作成、利益金処分計算書の作成表示・非表示
        If (Me.optIsCreateShobunKeisansho.Checked = True) Then
            ' The codes "1", "2" and "0" mirror the ones PageAfterSelect reads, so a save followed
            ' by a reload restores the same radio button.
            basicInfoRow.KabunushiShihontoKeisanshoMakeKbn = "1"
        ElseIf (Me.optIsCreateShainKeisansho.Checked = True) Then
            basicInfoRow.KabunushiShihontoKeisanshoMakeKbn = "2"
        Else
            basicInfoRow.KabunushiShihontoKeisanshoMakeKbn = "0"
        End If

        '株主資本行の出力
        '有効の時は,0:出力するをチェック,無効の時は,1:出力しないをチェック
        basicInfoRow.RiekikinKabunushiShihonOutputKbn = Me.optKabuShihonOutputKbn0.Checked
        '0:出力する。そうでない場合は出力しない。
        basicInfoRow.RiekikinUchiTokiJunriekiOutputKbn = Me.optUchiTokiRiekiOutputKbn0.Checked

        If (Me.optIsCreateShobunKeisansho.Checked = True) Then
            ' The name data is fetched through the gateway and kept only in this field, not in the
            ' parent's ResultData.
            If (Me.riekikinName Is Nothing) OrElse (Me.riekikinName.M_ZaiKessanshoRiekikinShobunName.Rows.Count = 0) Then
                Dim ms As New ZaiMsBasicInfoBusinessLogicGW
                Me.riekikinName = ms.GetRiekikinShobunNameData(Me.userContext)
            End If
        End If

        '金額太字設定
        'システム太字設定に従うか
        'チェック有りの場合は１
        basicInfoRow.ChohyoFontOriginalActionKbn = Me.chkUseSystemSettei.Checked
        '太字設定区分　0:標準　1:太字
        If Me.optFontBold.Checked Then
            ' The font choice is stored even when chkUseSystemSettei is checked, so the locked
            ' panel's selection is still saved.
            basicInfoRow.ChohyoFontOriginalKbn = FontBold
        Else
            basicInfoRow.ChohyoFontOriginalKbn = FontNormal
        End If
    End Sub


    ''' <summary>
    ''' 金額太字設定コントロール設定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkUseSystemSettei_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseSystemSettei.CheckedChanged

        '金額太字設定
        If Me.chkUseSystemSettei.Checked = True Then                                         'チェック有り
            '項目を使用出来ない
            Me.pnlBoldKbn.Enabled = False
        Else                                                                                 'チェック無し
            '項目を有効にする
            Me.pnlBoldKbn.Enabled = True
        End If

    End Sub
#End Region

#Region "UI制御処理"
    ''' <summary>
    ''' 株主資本等変動計算書を作成クリック時にコントロールを動かす処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optKabuHendoKeisan_CheckedChanged(sender As Object, e As EventArgs) Handles optIsCreateShobunKeisansho.CheckedChanged
        ' Only optIsCreateShobunKeisansho is wired to this handler. Choosing another radio button
        ' in its group unchecks it and fires this too, so the net assets group stays enabled only
        ' for the disposition option, matching PageAfterSelect.
        Try
            If Me.optIsCreateShobunKeisansho.Checked Then
                '作成しない場合は
                Me.gpbJunshisanControl.Enabled = True
            Else
                '作成する場合は

                Me.gpbJunshisanControl.Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("利益金処分計算書の作成を選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
