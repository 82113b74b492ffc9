' Shows the consumption tax rate periods from M_ZaiZeiritsu across five period controls and, when
' NaibuID is not 0, saves the user's row order and display choices. Load takes an exclusion lock
' on that path, fetches the rates through ZaiSpZeiritsuSetteiBusinessLogicGW, and gives each
' control the rows that share one start date, in ascending date order. Saving goes through
' SetZeiritsuSettei from the confirm button, F12 or the Closing event. It validates the five
' controls, chains their end dates, and sends only the rows that differ from the default as custom
' info rows. Closing saves unless Load failed or a save already finished, then releases the lock
' if Load took it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiSpSetShohizeiritsu : Inherits frmZaiFwFormBase

#Region "定数定義"

#End Region


#Region "メンバ定義"
    ''' <summary>更新処理が完了したかを表すフラグ</summary>
    ''' <remarks></remarks>
    Private IsUpdateDone As Boolean = False

    ''' <summary> Ver31のオプションライセンスの有無 </summary>
    Dim haveVer31License As Boolean = False

    ''' <summary> エラーによる画面終了か否かを表すフラグ </summary>
    ''' <remarks></remarks>
    Private isErrorEnd As Boolean = False

    ''' <summary> 排他の有無 </summary>
    Dim hasExclusion As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     Zai_消費税率表示設定画面のクラス デフォルトコンストラクタです。
    ''' </summary>
    ''' --------------------------------------------------------------------------------------------
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#End Region

#Region "ロード"

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     画面ロード時処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmZaiSpSetShohizeiritsu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A NaibuID of 0 takes the view-only path with a fixed title and no lock. Any other value
        ' locks the data first and closes the form if the lock cannot be taken.
        Try

            '管理者の場合参照
            If UserContext.Komonsaki.NaibuID = 0 Then
                '画面タイトル、業務名
                Me.Text = "消費税率確認"
                uclBaseHeader.GyomuName = "消費税率確認"
                lblTitle.Text = "消費税率確認"
            Else
                Me.HelpID = "frmZaiSpSetShohizeiritsu_zai"

                '排他制御
                If Not Me.SetExclusion() Then
                    ' CloseMe runs while hasExclusion is still False, so Closing will not release
                    ' a lock that was never held.
                    CloseMe()
                    Exit Sub
                End If
                hasExclusion = True

                uclBaseHeader.IsDisplayKomonInfo = True
            End If

            '消費税率を取得し画面にセット
            Dim businessLogicGW As New ZaiSpZeiritsuSetteiBusinessLogicGW
            Dim resultData As New ZaiSpZeiritsuSetteiResultData
            resultData = businessLogicGW.GetZeiritsuSettei(UserContext)
            ' Must be set before the SetUclZeiritsuSettei calls below, which read it both to
            ' enable focus and to pass it to each control.
            haveVer31License = ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver31") = FwkConst.OptionLicenceKbn.Valid

            Me.SuspendLayout()
            Dim dvZaiZeiritsu As DataView
            ' Sorting by start date and then rate class makes the view's row order the period
            ' order, so consecutive SetUclZeiritsuSettei calls fill the controls from the earliest
            ' period onward.
            Dim sort As String = "ZeiritsuTekiyoKikanFrom ASC, ZeiritsuKbn ASC"
            dvZaiZeiritsu = New DataView(resultData.ZaiSpZeiritsuSetteiDs.M_ZaiZeiritsu)
            dvZaiZeiritsu.Sort = sort
            '取得した消費税率設定をセットする為にindexを追加
            Dim index As Integer = 0
            ' index is a position in the non-'9' view and starts at 1, so the row at position 0 is
            ' not loaded into any control. Each call advances it (ByRef) past the rows it
            ' consumed.
            index += 1
            ' There are only five fixed controls. Once index passes the last row, the remaining
            ' controls are disabled, and periods beyond the fifth are not shown.
            SetUclZeiritsuSettei(dvZaiZeiritsu, index, uclZeiritsuSettei1)
            SetUclZeiritsuSettei(dvZaiZeiritsu, index, uclZeiritsuSettei2)
            SetUclZeiritsuSettei(dvZaiZeiritsu, index, uclZeiritsuSettei3)
            SetUclZeiritsuSettei(dvZaiZeiritsu, index, uclZeiritsuSettei4)
            SetUclZeiritsuSettei(dvZaiZeiritsu, index, uclZeiritsuSettei5)

            '帳票ガイド
            Dim guideData As FixGuideData = (New FwkFixGuideLogicGW).GetGuideData(UserContext, FormID)
            uclBaseFixGuide.Text = guideData.GetGuideinfo(FormID)

            '管理者の場合ボタンにフォーカスを設定
            If UserContext.Komonsaki.NaibuID = 0 OrElse haveVer31License = False Then
                ' Both branches blank and disable F5 and F6, so their handlers return at the
                ' Enabled check; only this branch also moves focus to the confirm button.
                Me.ActiveControl = btnBaseAffirmation
                uclBaseFunction.F5KeyText = ""
                uclBaseFunction.F6KeyText = ""
                uclBaseFunction.F5Enabled = False
                uclBaseFunction.F6Enabled = False
            Else
                uclBaseFunction.F5KeyText = ""
                uclBaseFunction.F6KeyText = ""
                uclBaseFunction.F5Enabled = False
                uclBaseFunction.F6Enabled = False
            End If


            Me.ResumeLayout()

        Catch ex As Exception
            ' Set before Close so that Closing skips the save step.
            isErrorEnd = True
            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.Close()
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     消費税率設定をデータセットにセットする
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub SetUclZeiritsuSettei(ByVal dv As DataView, ByRef index As Integer, ByVal ucl As ZaiSpZeiritsuSettei)
        '消費税率の表示データと消費税率設定画面の数が一致しないとき
        If index >= dv.Table.Select("ZeiritsuKbn<>'9'").Length Then
            '該当するコントロールを使用不可にする
            ucl.Enabled = False
            ' dv.Table.Select counts the non-'9' rows of the whole table, regardless of the view's
            ' current RowFilter. When index has reached that count, no period is left for this
            ' control, so it is disabled and gets no data. Example: with 4 such rows, an index of
            ' 4 disables the control.
            Exit Sub
        End If

        ' Only with a non-zero NaibuID and the Ver31 license are the control's rows made focusable
        ' for reordering.
        If UserContext.Komonsaki.NaibuID <> 0 AndAlso haveVer31License Then
            ucl.SetControlFocusEnable()
        End If

        Dim data As New ZaiZeiritsuData
        Dim newRow As ZaiZeiritsuData.M_ZaiZeiritsuRow
        ' Resetting the filter undoes the date filter left by the previous call, so index again
        ' refers to a position in the full sorted non-'9' list.
        dv.RowFilter = "ZeiritsuKbn<>'9'"

        '開始年月を取得
        Dim keyDate As String = Convert.ToDateTime(dv(index)("ZeiritsuTekiyoKikanFrom")).Date.ToString("yyyy/MM/dd")
        ' Narrows the view to every non-'9' row sharing the start date at position index; these
        ' rows form one period. Example: for sorted rows A(1997/04/01), B(2014/04/01),
        ' C(2019/10/01) and D(2019/10/01), an index of 2 picks C and D.
        dv.RowFilter = String.Format("ZeiritsuTekiyoKikanFrom = #{0}# and ZeiritsuKbn<>'9'", keyDate)

        ' Columns are read by ordinal 0 to 10, so this depends on the table's column order
        ' matching the fields assigned. The control receives a fresh ZaiZeiritsuData rather than
        ' rows of the fetched result table.
        For i As Integer = 0 To dv.Count - 1
            '消費税率をセット
            newRow = data.M_ZaiZeiritsu.NewM_ZaiZeiritsuRow
            newRow.JimushoID = Convert.ToString(dv(i)(0)) '事務所ID
            newRow.ZeiritsuTekiyoKikanFrom = Convert.ToDateTime(dv(i)(1)).Date '消費税率適用期間(FROM)
            newRow.ZeiritsuTekiyoKikanTo = Convert.ToDateTime(dv(i)(2)).Date  '消費税率適用期間(TO)
            newRow.ZeiritsuKbn = Convert.ToString(dv(i)(3))  '消費税率区分
            newRow.Zeiritsu = Convert.ToDecimal(dv(i)(4)) '消費税率
            newRow.ZeiritsuName = Convert.ToString(dv(i)(5))  '消費税率エリア名称
            newRow.NIsReducedTax = dv(i)(6)  '軽減税率フラグ
            newRow.NNationalTexRate = dv(i)(7)  '国単位消費税率
            newRow.NZeiritsuInputNo = dv(i)(8) '消費税率入力順
            newRow.NDisplayKbn = dv(i)(9)  '消費税率ユーザー表示区分
            newRow.NSelectDisplayKbn = dv(i)(10)  '消費税率ユーザー選択表示区分
            data.M_ZaiZeiritsu.AddM_ZaiZeiritsuRow(newRow)
        Next

        ucl.haveVer31License = haveVer31License
        ucl.SetData(data)
        ' Skips the whole period just loaded. In the example, index goes from 2 to 4, so the next
        ' call finds 4 >= 4 and disables its control.
        index += dv.Count
    End Sub

#End Region


#Region "ファンクションキー"

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     F5キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmZaiSpSetShohizeiritsu_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        ' F5 moves the selected row up inside whichever of the five controls has focus; nothing
        ' happens if focus is elsewhere.
        Try
            ' Both Load branches leave F5 disabled, so the handler ends here as the form is set
            ' up.
            If Not uclBaseFunction.F5Enabled Then
                Exit Sub
            End If

            '消費税率設定１にフォーカスが有る時上移動
            If Me.ActiveControl Is uclZeiritsuSettei1 Then
                uclZeiritsuSettei1.RowPositionUp()
                '消費税率設定２にフォーカスが有る時上移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei2 Then
                uclZeiritsuSettei2.RowPositionUp()
                '消費税率設定３にフォーカスが有る時上移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei3 Then
                uclZeiritsuSettei3.RowPositionUp()
                '消費税率設定４にフォーカスが有る時上移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei4 Then
                uclZeiritsuSettei4.RowPositionUp()
                '消費税率設定5にフォーカスが有る時上移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei5 Then
                uclZeiritsuSettei5.RowPositionUp()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     F6キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmZaiSpSetShohizeiritsu_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' Mirrors the F5 handler: it moves the selected row down in the focused control and
        ' returns at once while F6 is disabled, as Load leaves it.
        Try
            If Not uclBaseFunction.F6Enabled Then
                Exit Sub
            End If

            '消費税率設定１にフォーカスが有る時下移動
            If Me.ActiveControl Is uclZeiritsuSettei1 Then
                uclZeiritsuSettei1.RowPositionDown()
                '消費税率設定２にフォーカスが有る時下移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei2 Then
                uclZeiritsuSettei2.RowPositionDown()
                '消費税率設定３にフォーカスが有る時下移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei3 Then
                uclZeiritsuSettei3.RowPositionDown()
                '消費税率設定４にフォーカスが有る時下移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei4 Then
                uclZeiritsuSettei4.RowPositionDown()
                '消費税率設定5にフォーカスが有る時下移動
            ElseIf Me.ActiveControl Is uclZeiritsuSettei5 Then
                uclZeiritsuSettei5.RowPositionDown()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     F10キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmZaiSpSetShohizeiritsu_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' Only moves focus to the confirm button; nothing is saved.
        btnBaseAffirmation.Focus()
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     F12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmZaiSpSetShohizeiritsu_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Saves through SetZeiritsuSettei and closes only if that succeeded. An input error keeps
        ' the form open with focus on the failing control.
        Try
            If Not SetZeiritsuSettei() Then
                Exit Sub
            End If

            ' IsUpdateDone is already True here, or NaibuID is 0, so Closing does not save again.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     SF12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmZaiSpZandakaSaikeisan_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Asks FormController to close all forms, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     確認ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' Same path as the F12 handler.
        Try
            If Not SetZeiritsuSettei() Then
                Exit Sub
            End If
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "クローズ処理"
    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     Closing処理
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub frmfrmZaiSpSetShohizeiritsu_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' AndAlso short-circuits, so SetZeiritsuSettei runs only for a non-zero NaibuID when
            ' Load did not fail and no save has finished. If it returns False because of an input
            ' error, the close is cancelled and the lock is kept.
            If UserContext.Komonsaki.NaibuID <> 0 AndAlso Not isErrorEnd AndAlso Not IsUpdateDone AndAlso Not SetZeiritsuSettei() Then e.Cancel = True : Exit Sub
            '排他解除
            If hasExclusion Then
                ' Released after the save step, so the lock is still held while the update is
                ' sent.
                MyBase.ReleaseExclusion()
            End If

        Catch ex As Exception
            ' An exception here is only reported; e.Cancel stays False.
            UIUtil.ShowErrorMessage("Closing時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "その他処理"

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     消費税率設定サービスに更新依頼をする
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Function SetZeiritsuSettei() As Boolean
        ' Returns False when any control fails HasInputError and True otherwise. The update itself
        ' happens only for a non-zero NaibuID and ends by setting IsUpdateDone.
        Dim newRow As ZaiZeiritsuData.M_ZaiZeiritsuRow
        Dim emptyData As ZaiZeiritsuData
        Dim zeiritsuInfoData As ZaiZeiritsuCustomInfoData
        Dim newCustomRow As ZaiZeiritsuCustomInfoData.M_ZaiZeiritsuCustomInfoRow

        '各コントロールのデータを取得
        Dim data1 As ZaiZeiritsuData = uclZeiritsuSettei1.GetData
        Dim data2 As ZaiZeiritsuData = uclZeiritsuSettei2.GetData
        Dim data3 As ZaiZeiritsuData = uclZeiritsuSettei3.GetData
        Dim data4 As ZaiZeiritsuData = uclZeiritsuSettei4.GetData
        Dim data5 As ZaiZeiritsuData = uclZeiritsuSettei5.GetData

        '入力チェック
        If HasInputError(data1) Then
            ' Controls are checked in order 1 to 5, and only the first failing one gets focus and
            ' a message.
            uclZeiritsuSettei1.Focus()
            Return False
        End If
        If HasInputError(data2) Then
            uclZeiritsuSettei2.Focus()
            Return False
        End If
        If HasInputError(data3) Then
            uclZeiritsuSettei3.Focus()
            Return False
        End If
        If HasInputError(data4) Then
            uclZeiritsuSettei4.Focus()
            Return False
        End If
        If HasInputError(data5) Then
            uclZeiritsuSettei5.Focus()
            Return False
        End If

        '管理者の場合何もせず終了
        If UserContext.Komonsaki.NaibuID = 0 Then Return True

        '更新データを作成
        Dim businessLogicGW As New ZaiSpZeiritsuSetteiBusinessLogicGW
        ' The update set starts with one fixed row ahead of the control rows: 1901/1/1 to
        ' 9998/12/31, class "0", rate 0, input order "0".
        emptyData = New ZaiZeiritsuData

        newRow = emptyData.M_ZaiZeiritsu.NewM_ZaiZeiritsuRow
        newRow.JimushoID = UserContext.JimushoID
        newRow.ZeiritsuTekiyoKikanFrom = DateTime.Parse("1901/1/1")
        newRow.ZeiritsuTekiyoKikanTo = DateTime.Parse("9998/12/31")
        newRow.ZeiritsuKbn = "0"
        newRow.Zeiritsu = Convert.ToDecimal(0)

        newRow.ZeiritsuName = "0.00%"
        ' Class "0" equals input order "0" and DisplayKbn is True, so this base row never produces
        ' a custom info row below.
        newRow.ZeiritsuInputNo = "0"
        newRow.IsReducedTax = False
        newRow.NationalTexRate = 0D
        newRow.DisplayKbn = True
        newRow.SelectDisplayKbn = True
        emptyData.M_ZaiZeiritsu.AddM_ZaiZeiritsuRow(newRow)

        '消費税率設定情報を作成
        CreateZeiritsuSettei(emptyData, data1, data2, data3, data4, data5)

        ' Runs after CreateZeiritsuSettei has chained the end dates. Every end date, the base
        ' row's included, becomes 23:59:59 of its day, so each period covers its whole last day.
        ' Example: 2019/09/30 becomes 2019/09/30 23:59:59.
        For Each row As ZaiZeiritsuData.M_ZaiZeiritsuRow In emptyData.M_ZaiZeiritsu
            row.ZeiritsuTekiyoKikanTo = DateTime.Parse(row.ZeiritsuTekiyoKikanTo.Date.ToString("yyyy/MM/dd") & " 23:59:59")
        Next

        ' カスタム消費税率ユーザー情報の作成
        zeiritsuInfoData = New ZaiZeiritsuCustomInfoData
        ' Only rows that differ from the default are sent as custom info: an input order that
        ' differs from the rate class, or a hidden row. Example: class "2" with input order "1" is
        ' stored, while class "1" with order "1" that is shown is not. With no reordering and
        ' nothing hidden, the set stays empty.
        For Each deleteRow As ZaiZeiritsuData.M_ZaiZeiritsuRow In emptyData.M_ZaiZeiritsu.Rows
            If deleteRow.ZeiritsuKbn <> deleteRow.ZeiritsuInputNo OrElse Not deleteRow.DisplayKbn Then
                newCustomRow = zeiritsuInfoData.M_ZaiZeiritsuCustomInfo.NewM_ZaiZeiritsuCustomInfoRow
                newCustomRow.JimushoID = UserContext.JimushoID
                newCustomRow.NaibuID = UserContext.Komonsaki.NaibuID
                newCustomRow.ZeiritsuTekiyoKikanFrom = deleteRow.ZeiritsuTekiyoKikanFrom '消費税率適用期間(FROM)
                newCustomRow.ZeiritsuTekiyoKikanTo = deleteRow.ZeiritsuTekiyoKikanTo '消費税率適用期間(TO)
                newCustomRow.ZeiritsuKbn = deleteRow.ZeiritsuKbn  '消費税率区分
                newCustomRow.ZeiritsuInputNo = deleteRow.ZeiritsuInputNo '消費税率入力順
                newCustomRow.DisplayKbn = deleteRow.DisplayKbn  '消費税率ユーザー表示区分
                zeiritsuInfoData.M_ZaiZeiritsuCustomInfo.Rows.Add(newCustomRow)
            End If
        Next
        ' Called even when zeiritsuInfoData has no rows.
        businessLogicGW.DeleteInsertZeiritsuCustomInfo(UserContext, zeiritsuInfoData)

        ' Set only after the service call has returned. If the call throws, the flag stays False
        ' and the exception reaches the caller's catch.
        IsUpdateDone = True

        Return True
    End Function

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     入力のエラーチェックを行う
    ''' </summary>
    ''' <param name="data">設定データ</param>
    ''' <returns>True:エラーあり、False:エラーなし</returns>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Function HasInputError(ByVal data As ZaiZeiritsuData) As Boolean
        'データが存在する && ユーザー表示対象行がない時
        If data.M_ZaiZeiritsu.Rows.Count <> 0 AndAlso data.M_ZaiZeiritsu.Select("DisplayKbn=True").Length = 0 Then
            ' Reached when a control has rows but every one is hidden. A control with no rows,
            ' such as one disabled in Load, passes.
            UIUtil.ShowMessage(UserContext, "Zai_Err_SelectOneMore", "", "", "", "", "", "")
            Return True
        End If
        Return False
    End Function


    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     登録する消費税率情報を作成する
    ''' </summary>
    ''' <param name="setteiData">消費税率情報データセット（この関数で作成する）</param>
    ''' <param name="zeiritsuData1">消費税率情報１</param>
    ''' <param name="zeiritsuData2">消費税率情報２</param>
    ''' <param name="zeiritsuData3">消費税率情報３</param>
    ''' <param name="zeiritsuData4">消費税率情報４</param>
    ''' <param name="zeiritsuData5">消費税率情報５</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub CreateZeiritsuSettei(ByRef setteiData As ZaiZeiritsuData, ByRef zeiritsuData1 As ZaiZeiritsuData, ByRef zeiritsuData2 As ZaiZeiritsuData, ByRef zeiritsuData3 As ZaiZeiritsuData, ByRef zeiritsuData4 As ZaiZeiritsuData, ByRef zeiritsuData5 As ZaiZeiritsuData)
        ' Each filled control's rows get an end date one day before the next control's first start
        ' date, and the sets are appended to setteiData in control order after its base row. The
        ' first empty control ends the chain, so later controls are ignored, and the last filled
        ' set keeps the end dates it came with. Example: if control 2 starts on 2019/10/01, every
        ' control 1 row ends on 2019/09/30.
        Dim targetDate As DateTime

        '消費税率情報２～５にデータが設定されているかチェック
        '未設定なら消費税率情報１をそのままセット
        If zeiritsuData2.M_ZaiZeiritsu.Rows.Count <= 0 Then
            ' Only control 1 has data, so its end dates stay as they came.
            AddSetteiData(setteiData, zeiritsuData1)
            Exit Sub
        End If
        '消費税率情報１の消費税率適用期間終了日＝消費税率情報２の消費税率適用期間開始日の前日とする
        targetDate = Convert.ToDateTime(zeiritsuData2.M_ZaiZeiritsu.Rows(0)("ZeiritsuTekiyoKikanFrom")).AddDays(-1).Date
        For i As Integer = 0 To zeiritsuData1.M_ZaiZeiritsu.Rows.Count - 1
            ' Writes into the dataset returned by the control's GetData, before it is copied into
            ' setteiData.
            zeiritsuData1.M_ZaiZeiritsu.Rows(i)("ZeiritsuTekiyoKikanTo") = targetDate
        Next

        If zeiritsuData3.M_ZaiZeiritsu.Rows.Count <= 0 Then
            AddSetteiData(setteiData, zeiritsuData1)
            AddSetteiData(setteiData, zeiritsuData2)
            Exit Sub
        End If
        targetDate = Convert.ToDateTime(zeiritsuData3.M_ZaiZeiritsu.Rows(0)("ZeiritsuTekiyoKikanFrom")).AddDays(-1).Date
        For i As Integer = 0 To zeiritsuData2.M_ZaiZeiritsu.Rows.Count - 1
            zeiritsuData2.M_ZaiZeiritsu.Rows(i)("ZeiritsuTekiyoKikanTo") = targetDate
        Next

        If zeiritsuData4.M_ZaiZeiritsu.Rows.Count <= 0 Then
            AddSetteiData(setteiData, zeiritsuData1)
            AddSetteiData(setteiData, zeiritsuData2)
            AddSetteiData(setteiData, zeiritsuData3)
            Exit Sub
        End If
        targetDate = Convert.ToDateTime(zeiritsuData4.M_ZaiZeiritsu.Rows(0)("ZeiritsuTekiyoKikanFrom")).AddDays(-1).Date
        For i As Integer = 0 To zeiritsuData3.M_ZaiZeiritsu.Rows.Count - 1
            zeiritsuData3.M_ZaiZeiritsu.Rows(i)("ZeiritsuTekiyoKikanTo") = targetDate
        Next

        If zeiritsuData5.M_ZaiZeiritsu.Rows.Count <= 0 Then
            AddSetteiData(setteiData, zeiritsuData1)
            AddSetteiData(setteiData, zeiritsuData2)
            AddSetteiData(setteiData, zeiritsuData3)
            AddSetteiData(setteiData, zeiritsuData4)
            Exit Sub
        End If
        targetDate = Convert.ToDateTime(zeiritsuData5.M_ZaiZeiritsu.Rows(0)("ZeiritsuTekiyoKikanFrom")).AddDays(-1).Date
        For i As Integer = 0 To zeiritsuData4.M_ZaiZeiritsu.Rows.Count - 1
            zeiritsuData4.M_ZaiZeiritsu.Rows(i)("ZeiritsuTekiyoKikanTo") = targetDate
        Next

        AddSetteiData(setteiData, zeiritsuData1)
        AddSetteiData(setteiData, zeiritsuData2)
        AddSetteiData(setteiData, zeiritsuData3)
        AddSetteiData(setteiData, zeiritsuData4)
        AddSetteiData(setteiData, zeiritsuData5)
    End Sub

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    '''     消費税率情報をコピーする
    ''' </summary>
    ''' <param name="setteiData">消費税率情報データセット（この関数で作成する）</param>
    ''' <param name="addData">消費税率情報</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------------------
    Private Sub AddSetteiData(ByRef setteiData As ZaiZeiritsuData, ByVal addData As ZaiZeiritsuData)
        ' Rows are rebuilt field by field with setteiData's own NewM_ZaiZeiritsuRow, because an
        ' ADO.NET DataRow belongs to the table that created it and cannot be added to another
        ' table. The source set is not changed here.
        Dim newRow As ZaiZeiritsuData.M_ZaiZeiritsuRow
        For i As Integer = 0 To addData.M_ZaiZeiritsu.Rows.Count - 1
            newRow = setteiData.M_ZaiZeiritsu.NewM_ZaiZeiritsuRow
            newRow.JimushoID = addData.M_ZaiZeiritsu(i).JimushoID
            newRow.ZeiritsuTekiyoKikanFrom = addData.M_ZaiZeiritsu(i).ZeiritsuTekiyoKikanFrom
            newRow.ZeiritsuTekiyoKikanTo = addData.M_ZaiZeiritsu(i).ZeiritsuTekiyoKikanTo
            newRow.ZeiritsuKbn = addData.M_ZaiZeiritsu(i).ZeiritsuKbn
            newRow.Zeiritsu = addData.M_ZaiZeiritsu(i).Zeiritsu
            newRow.ZeiritsuName = addData.M_ZaiZeiritsu(i).ZeiritsuName
            newRow.ZeiritsuInputNo = addData.M_ZaiZeiritsu(i).ZeiritsuInputNo
            newRow.IsReducedTax = addData.M_ZaiZeiritsu(i).IsReducedTax
            newRow.NationalTexRate = addData.M_ZaiZeiritsu(i).NationalTexRate
            newRow.DisplayKbn = addData.M_ZaiZeiritsu(i).DisplayKbn
            newRow.SelectDisplayKbn = addData.M_ZaiZeiritsu(i).SelectDisplayKbn
            setteiData.M_ZaiZeiritsu.AddM_ZaiZeiritsuRow(newRow)
        Next
    End Sub

#End Region
End Class
