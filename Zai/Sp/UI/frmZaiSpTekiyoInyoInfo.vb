' Lets the user choose another client number, either by typing it or through the
' frmZaiSpTekiyoKomonsakiSelect dialog, and on F10 copies the checked kinds of 摘要 data from that
' client through ZaiSpTekiyoInyoInfoBusinessLogicGW. Load fetches the current client's basic info
' into m_basicInfoData and starts an empty ResultData. Each lookup of the entered number through
' SetDataKomonsakiInfo replaces ResultData with server data, and that data's KomonsakiNaibuID and
' per-kind UseKeikasochi values feed the F10 path. F10 runs HasErrorInput, then a confirmation, a
' multi-user lock check and the copy call, and closes the form on success. F12 closes this form
' and Shift+F12 closes all forms through FormController.
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.Input
Imports System.Windows.Forms

Public Class frmZaiSpTekiyoInyoInfo

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "変数定義"

    ''' <summary>
    ''' Holds the source client's lookup result; SetDataKomonsakiInfo replaces it wholesale, so
    ''' HasErrorInput and the F10 copy call read only the latest server response.
    ''' </summary>
    Private m_ResultData As ZaiSpTekiyoInyoInfoResultData
    ''' <summary>
    ''' Basic info of the current client, loaded once in Load; HasErrorInput reads the flags in its
    ''' row 0 to decide whether the per-kind transitional-measure checks run.
    ''' </summary>
    Private m_basicInfoData As ZaiBasicInfoData

#End Region

#Region "プロパティ定義"

    ''' <summary>結果データ</summary>
    Private Property ResultData() As ZaiSpTekiyoInyoInfoResultData
        Get
            Return m_ResultData
        End Get
        Set(ByVal Value As ZaiSpTekiyoInyoInfoResultData)
            m_ResultData = Value
        End Set
    End Property

#End Region
    ''' <summary>
    ''' ロード処理
    ''' </summary>
    Private Sub frmZaiSpTekiyoInyoInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '----- データセット
            m_basicInfoData = (New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW()).GetBasicInfoData(UserContext)
            ' Starts with an empty result so that btnSelect_Click can set KomonsakiNaibuID even
            ' before any lookup has run.
            ResultData = New ZaiSpTekiyoInyoInfoResultData
        Catch ex As Exception
            UIUtil.ShowErrorMessage("別顧問先からの摘要情報引用画面：Load処理でエラーが発生しました。", ex)
        End Try
    End Sub


#Region "ボタンClickイベント"

    ''' <summary>選択ボタンClick処理</summary>
    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelect.Click
        Try
            ' The dialog's selection and dataset are read inside the Using block, before the
            ' dialog is disposed.
            Using frmKomonsakiSelect As New frmZaiSpTekiyoKomonsakiSelect
                ''---モーダル画面（顧問先選択画面）呼び出し
                If (FormController.Instance.ShowDialog(frmKomonsakiSelect, Me) = Windows.Forms.DialogResult.OK) Then
                    ''--- 選択[OK]ボタン押下
                    Dim selectData As KomonsakiSelectData = frmKomonsakiSelect.KomonsakiSelectCollection.GetKomonsakiSelectData(0).Komonsaki
                    Dim dataRowList() As DataRow
                    ' CInt normalises the ID to an integer before it is written back as text; when
                    ' focus later leaves the button, the shared Leave handler runs
                    ' SetDataKomonsakiInfo and fetches ResultData again for this number.
                    txtKomonsakiNumber.Text = CInt(selectData.KomonsakiID)



                    '取得データセットから名称を

                    Dim dst As DataSet = frmKomonsakiSelect.KomonsakiDataset
                    ' The display name comes from the dialog's own dataset filtered by NaibuID; if
                    ' no row matches, dataRowList(0) throws and the Catch below reports it.
                    dataRowList = dst.Tables(0).Select("NaibuID = " & NullReplace.NStr(selectData.NaibuID))
                    txtKomonsakiName.Text = NullReplace.NStr(dataRowList(0).Item("HyojiName"))
                    ' Records the selected NaibuID in the current ResultData, which the next
                    ' SetDataKomonsakiInfo call replaces.
                    ResultData.KomonsakiNaibuID = selectData.NaibuID
                End If

            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("別顧問先からの摘要情報引用画面：選択ボタンClick処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "テキストボックスイベント"

    ''' <summary>
    ''' 顧問先Noテキストボックス Leave
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub txtKomonsakiNumber_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtKomonsakiNumber.Leave, btnSelect.Leave
        Try
            ' Shared by the number box and the select button, so the number is looked up and its
            ' name shown whenever focus moves off either one; the Boolean result is ignored
            ' because SetDataKomonsakiInfo shows its own messages.
            SetDataKomonsakiInfo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("別顧問先からの摘要情報引用画面：顧問先NoテキストボックスLeave処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ボタンイベント"

    ''' <summary>
    ''' F10キークリック処理(登録みたいなの)
    ''' </summary>
    ''' <remarks>データチェックを行い、登録処理を行う</remarks>
    Private Sub frmZaiSpTekiyoInyoInfo_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Validation runs first so that invalid input never reaches the confirmation prompt.
            If HasErrorInput() = True Then
                Return
            End If
            ' Any answer other than Yes cancels without changes.
            If Not UIUtil.ShowMessage(UserContext, "Zai_Con_SyoriStart") = Windows.Forms.DialogResult.Yes Then
                Return
            End If
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim dtblZaiBunsanControl As DataTable = (New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwMenuLogicGW()).GetBunsanControl(UserContext).M_ZaiBunsanControl
                ' In multi-user mode, a single control row with SubInputKbn = 1 is enough to block
                ' the copy.
                Dim rows() As DataRow = dtblZaiBunsanControl.Select("SubInputKbn = 1")

                If rows.Length <> 0 Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SubInputting")
                    Return
                End If
            End If

            ''-----摘要情報引用処理TranBLを実行
            Dim tranbl As New Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway.ZaiSpTekiyoInyoInfoBusinessLogicGW()
            ' The five check boxes are passed in the same order as to InyoDataZeiritsuCheck in
            ' HasErrorInput, and the NaibuID comes from the latest lookup.
            tranbl.InyoTekiyoInfo(Me.UserContext, _
                                  ResultData.KomonsakiNaibuID, _
                                  chkTekiyo0.Checked, _
                                  chkTekiyo1.Checked, _
                                  chkTekiyo2.Checked, _
                                  chkTekiyo3.Checked, _
                                  chkHojo.Checked)

            UIUtil.ShowMessage(UserContext, "Zai_Inf_ShoriEnd")

            ' The form closes only after the copy call returns; an exception skips the close and
            ' leaves the inputs in place.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("別顧問先からの摘要情報引用画面：F10KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キークリック処理
    ''' </summary>
    Private Sub frmZaiSpTekiyoInyoInfo_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("別顧問先からの摘要情報引用画面：F12KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キークリック処理
    ''' </summary>
    Private Sub frmZaiSpTekiyoInyoInfo_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("別顧問先からの摘要情報引用画面：SF12KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10キー(開始)押下時の各種エラーチェック
    ''' </summary>
    ''' <remarks>Trueのときエラーあり</remarks>
    Private Function HasErrorInput() As Boolean
        '**********************顧問先存在チェック用条件作成

        If txtKomonsakiNumber.Focused OrElse _
           btnSelect.Focused Then
            ' F10 can be pressed while focus is still in the number box or on the select button,
            ' before their Leave handler has run, so the lookup is repeated here; a failed lookup
            ' has already shown its message.
            If Not SetDataKomonsakiInfo() = True Then
                Return True
            End If
        End If
        '顧問先Noが入力されていない場合
        If txtKomonsakiNumber.Text.Equals(String.Empty) Then
            txtKomonsakiNumber.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KomonsakiNoInput")
            txtKomonsakiNumber.Focus()
            Return True
        End If

        'いずれのチェックも選択されていないときは、処理を抜ける
        If chkTekiyo0.Checked = False AndAlso _
           chkTekiyo1.Checked = False AndAlso _
           chkTekiyo2.Checked = False AndAlso _
           chkTekiyo3.Checked = False AndAlso _
           chkHojo.Checked = False Then

            ' At least one kind must be chosen, and focus goes to the first box.
            UIUtil.ShowMessage(UserContext, "Zai_Err_SelectInnyoInfo")
            chkTekiyo0.Focus()
            Return True
        End If

        ' Copying chkTekiyo3's data also requires chkHojo, so checking chkTekiyo3 alone is
        ' rejected.
        If chkTekiyo3.Checked = True AndAlso _
           chkHojo.Checked = False Then

            UIUtil.ShowMessage(UserContext, "Zai_Err_SelectInnyoHojoInfo")
            chkHojo.Focus()
            Return True
        End If

        '「連想摘要」データで使用不可税率があればエラー
        '「キー摘要」データで使用不可税率があればエラー
        '「コード摘要」データで使用不可税率があればエラー
        '「仕訳辞書」データで使用不可税率があればエラー
        '「補助科目」データで使用不可税率があればエラー


        Dim tranbl As New Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway.ZaiSpTekiyoInyoInfoBusinessLogicGW()
        ' The server returns per-kind error flags for the chosen source and kinds, and only row 0
        ' of the first table is read.
        Dim dst As DataSet = tranbl.InyoDataZeiritsuCheck(Me.UserContext, _
                                                          ResultData.KomonsakiNaibuID, _
                                                          chkTekiyo0.Checked, _
                                                          chkTekiyo1.Checked, _
                                                          chkTekiyo2.Checked, _
                                                          chkTekiyo3.Checked, _
                                                          chkHojo.Checked)

        Dim InyoZeiritsu As New List(Of String)

        If NullReplace.NBool(dst.Tables(0).Rows(0).Item("isRensoTekiyoError")) Then
            InyoZeiritsu.Add("連想摘要")
        End If
        If NullReplace.NBool(dst.Tables(0).Rows(0).Item("isKeyTekiyoError")) Then
            InyoZeiritsu.Add("キー摘要")
        End If
        If NullReplace.NBool(dst.Tables(0).Rows(0).Item("isCodeTekiyoError")) Then
            InyoZeiritsu.Add("コード摘要")
        End If
        If NullReplace.NBool(dst.Tables(0).Rows(0).Item("isShiwakeJishoError")) Then
            InyoZeiritsu.Add("仕訳辞書")
        End If
        If NullReplace.NBool(dst.Tables(0).Rows(0).Item("isHojoError")) Then
            InyoZeiritsu.Add("補助科目")
        End If


        ' Each true flag has added its kind's display name. For example, if isKeyTekiyoError and
        ' isHojoError are true, the list is キー摘要 and 補助科目, and they are joined as "キー摘要、補助科目" into
        ' the Name placeholder.
        If InyoZeiritsu.Count <> 0 Then
            'エラーメッセージ　「引用元顧問先に使用できない消費税コードが含まれています。」
            UIUtil.ShowMessage(UserContext, "Zai_Err_InyoZeiritsu", "Name", String.Join("、", InyoZeiritsu.ToArray))
            txtKomonsakiNumber.Focus()
            Return True
        End If

        InyoZeiritsu.Clear()

        '*****経過措置でエラー判定

        If Not m_basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide Then
            '※「連想摘要」データで経過措置マスタ該当データがなければエラー
            '※「キー摘要」データで経過措置マスタ該当データがなければエラー
            '※「コード摘要」データで経過措置マスタ該当データがなければエラー
            '※「仕訳辞書」データで経過措置マスタ該当データがなければエラー
            '※「補助科目」データで経過措置マスタ該当データがなければエラー

            If chkTekiyo0.Checked Then
                ' This block runs only when the current client's UseKeikasochiOutSide is off; each
                ' checked kind whose value in the source result is non-zero is listed.
                If Not m_ResultData.UseKeikasochiOutSide(0) = 0 Then
                    InyoZeiritsu.Add("連想摘要")
                End If
            End If
            If chkTekiyo1.Checked Then
                If Not m_ResultData.UseKeikasochiOutSide(1) = 0 Then
                    InyoZeiritsu.Add("キー摘要")
                End If
            End If
            If chkTekiyo2.Checked Then
                If Not m_ResultData.UseKeikasochiOutSide(2) = 0 Then
                    InyoZeiritsu.Add("コード摘要")
                End If
            End If
            If chkTekiyo3.Checked Then
                ' The indexes do not follow check-box order: chkTekiyo3 reads index 4 and chkHojo
                ' reads index 3. For example, chkTekiyo3 checked with UseKeikasochiOutSide(4) = 1
                ' lists 仕訳辞書.
                If Not m_ResultData.UseKeikasochiOutSide(4) = 0 Then
                    InyoZeiritsu.Add("仕訳辞書")
                End If
            End If
            If chkHojo.Checked Then
                If Not m_ResultData.UseKeikasochiOutSide(3) = 0 Then
                    InyoZeiritsu.Add("補助科目")
                End If
            End If

            ' The names are formatted into resource text and shown through ShowErrorMessage rather
            ' than through a message key.
            If InyoZeiritsu.Count <> 0 Then
                'エラーメッセージ　「引用元顧問先に使用できない消費税コードが含まれています。」
                UIUtil.ShowErrorMessage(String.Format(My.Resources.frmZaiSpTekiyoInyoInfo_UseKeikasochiOutSide, String.Join("、", InyoZeiritsu.ToArray)), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                txtKomonsakiNumber.Focus()
                Return True
            End If
        End If
        InyoZeiritsu.Clear()
        ' Same pattern for UseKeikasochiKimatsu with the same index mapping; it runs independently
        ' of whether the OutSide check ran.
        If Not m_basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu Then

            If chkTekiyo0.Checked Then
                If Not m_ResultData.UseKeikasochiKimatsu(0) = 0 Then
                    InyoZeiritsu.Add("連想摘要")
                End If
            End If
            If chkTekiyo1.Checked Then
                If Not m_ResultData.UseKeikasochiKimatsu(1) = 0 Then
                    InyoZeiritsu.Add("キー摘要")
                End If
            End If
            If chkTekiyo2.Checked Then
                If Not m_ResultData.UseKeikasochiKimatsu(2) = 0 Then
                    InyoZeiritsu.Add("コード摘要")
                End If
            End If
            If chkTekiyo3.Checked Then
                If Not m_ResultData.UseKeikasochiKimatsu(4) = 0 Then
                    InyoZeiritsu.Add("仕訳辞書")
                End If
            End If
            If chkHojo.Checked Then
                If Not m_ResultData.UseKeikasochiKimatsu(3) = 0 Then
                    InyoZeiritsu.Add("補助科目")
                End If
            End If

            If InyoZeiritsu.Count <> 0 Then
                'エラーメッセージ　「引用元顧問先に使用できない消費税コードが含まれています。」
                UIUtil.ShowErrorMessage(String.Format(My.Resources.frmZaiSpTekiyoInyoInfo_UseKeikasochiKimatsu, String.Join("、", InyoZeiritsu.ToArray)), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                txtKomonsakiNumber.Focus()
                Return True
            End If
        End If
        ' Reaching here means every check passed and F10 may proceed.
        Return False

    End Function

    ''' <summary>
    ''' 選択された顧問先情報取得処理
    ''' </summary>
    ''' <remarks>処理が成功したかどうかを返します</remarks>
    Private Function SetDataKomonsakiInfo() As Boolean
        '顧問先Noが入力されていない場合
        If txtKomonsakiNumber.Text().Equals(String.Empty) Then
            ' An empty number clears the name and counts as success, so leaving a blank box shows
            ' no message and HasErrorInput reports the missing number instead.
            txtKomonsakiName.Text = String.Empty
            Return True
        End If

        ' ResultData is replaced before its ErrorCode is checked, so even a failed lookup
        ' overwrites the earlier result, including any NaibuID set by btnSelect_Click.
        ResultData = (New ServiceGateway.ZaiSpTekiyoInyoInfoBusinessLogicGW()).GetInyoKomonsakiData(UserContext, Me.txtKomonsakiNumber.Text)


        If Not ResultData.ErrorCode.Equals(String.Empty) Then
            txtKomonsakiNumber.SetError()
            ' ErrorCode is itself the message key shown to the user.
            UIUtil.ShowMessage(UserContext, ResultData.ErrorCode)
            txtKomonsakiNumber.Focus()
            Return False
        End If

        ' The numbers are compared as integers, so an entry with leading zeros that equals the
        ' current client's ID is still rejected as the source.
        If CInt(txtKomonsakiNumber.Text) = CInt(UserContext.Komonsaki.KomonsakiID) Then
            txtKomonsakiNumber.SetError()
            UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki")
            txtKomonsakiNumber.Focus()
            Return False
        End If

        ' The name is shown only after both checks pass.
        txtKomonsakiName.Text = ResultData.KomonsakiName
        Return True

    End Function

#End Region

End Class
