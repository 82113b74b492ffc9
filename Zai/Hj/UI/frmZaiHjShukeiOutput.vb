' Collects the options for an account report, checks them and, when F9 is pressed, sends them to
' ZaiHjShukeiOutputCreateLogicGW and prints the result. The options are the period type and month,
' closing entries, amount unit, zero-balance accounts, an account code range, and up to ten code
' boxes. On Load the form fills the report list and pre-fills the month from the last processed
' term month. IsValidInputData runs first on F9: it copies the radio choices into the m_ fields
' and rebuilds m_ShiteiKamokuData from the code boxes. Every check function returns True on
' failure after showing a message and marking and focusing the failing control. The three
' output-account radios decide whether the range boxes apply and whether the ten boxes list
' accounts to exclude or accounts to print.
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' The base form (or its bases) supplies GetReportList, ShowProgress, CloseProgress,
''' ReportStartCallingAuto, UserContext and the function-key events handled below.
''' </summary>
Public Class frmZaiHjShukeiOutput
    Inherits frmZaiFwPrintShijiBase

#Region "定数定義"

    ''' <summary>
    ''' Value of SaishuShoriTsukiToki meaning no month has been processed yet; Load leaves the month
    ''' box alone in that case.
    ''' </summary>
    Private Const ShoriTsukiNashi As Integer = 0
    ''' <summary>
    ''' These codes are what SetZaiHjShukeiOutputData stores in the m_ fields and F9 passes on to
    ''' CreateReportData.
    ''' </summary>
    Private Const KessanShiwakeY As Integer = 0
    Private Const KessanShiwakeN As Integer = 1
    Private Const Yen As Integer = 0
    Private Const Sen As Integer = 1
    Private Const ZankamokuKbnY As Integer = 0
    Private Const ZankamokuKbnN As Integer = 1

    'メッセージID
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"    '出力データがありません。
    Private Const ErrKamokuCode As String = "Zai_Err_KamokuCode"        '科目コード＋補助コードが入力されていません。
    Private Const ErrHojoCode As String = "Zai_Err_HojoCode"            '補助コードが入力されていません。
    Private Const ErrJiOver As String = "Zai_Err_JiOver"                '範囲の指定が正しくありません。始めの値が終わりの値を超えています。
    Private Const ErrAppointKamokuHanni As String = "Zai_Err_AppointKamokuHanni"    '指定科目が科目範囲内にあります。
    Private Const ErrDuplication As String = "Zai_Err_DuplicationKanjoCode"         '勘定科目コード　がダブっています。
    ''' <summary>
    ''' ErrTsukiHanni is shown when the month box has no value; ErrJigyoNendoHanni is shown when
    ''' HasTsukiInputCheck rejects the month for the chosen period type.
    ''' </summary>
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"        '出力月範囲外です
    Private Const ErrJigyoNendoHanni As String = "Zai_Err_JigyonendoHanni"  '事業年度範囲外です

    'スクロールフラグ定数
    Private Const ScrollUp As Boolean = True
    ''' <summary>
    ''' Passed to every PageScroll call: True from the SF2 (forward) handler, False from the SF3
    ''' (back) handler.
    ''' </summary>
    Private Const ScrollDown As Boolean = False

#End Region

#Region "メンバー変数定義"

    ''' <summary>
    ''' Report group name handed to GetReportList on Load.
    ''' </summary>
    Private Const HjShukei As String = "HjShukei"

    '確定する処理内容
    Private m_KiKbn As Integer                      '期区分
    ''' <summary>
    ''' These fields are written during IsValidInputData and read only by the F9 handler when it
    ''' calls CreateReportData.
    ''' </summary>
    Private m_KessanShiwake As Integer              '決算仕訳出力
    Private m_KingakuTani As Integer                '金額単位
    Private m_ZankamokuKbn As Integer               '残高のない科目
    Private m_OutputKamokuKbn As Integer            '出力科目
    ''' <summary>
    ''' Holds one row per enabled, filled code box as of the last validation; GetJogaiKamokuIchiran
    ''' replaces it on every call.
    ''' </summary>
    Private m_ShiteiKamokuData As CZaiShiteiKamokuData
#End Region

    ''' <summary>
    ''' m_ShiteiKamokuData is created here so the field is not Nothing before the first validation.
    ''' </summary>
    Sub New()
        MyBase.New()

        'メンバー変数の初期化
        m_ShiteiKamokuData = New CZaiShiteiKamokuData

        InitializeComponent()

    End Sub

    Private Sub frmZaiHjShukeiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Dim groups(0) As String
            groups(0) = HjShukei
            ' Loads the reports of the HjShukei group into the base form.
            GetReportList(groups)


            '基本情報の取得
            Dim basicInfoGW As New ZaiFwBasicInfoLogicGW
            Dim basicInfoData As ZaiBasicInfoData = basicInfoGW.GetBasicInfoData(UserContext)
            ' The range boxes start disabled; only selecting optOutputKamoku1 enables them.
            gpbKamokuHanni.Enabled = False

            '前回出力月が、項目定義に設定された期間内の有効値なら、表示する。
            If basicInfoData.M_ZaiBasicInfo(0).IsSaishuShoriTsukiTokiNull = False Then
                If basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> ShoriTsukiNashi Then
                    Dim tsukisuGW As New ZaiFwTsukisuCalcLogicGW()
                    ' The last month is checked against the term period type; an invalid month
                    ' leaves the box empty, which CheckOutputMonth rejects at print time.
                    If tsukisuGW.HasTsukiInputCheck(Me.UserContext, ZaiFwConst.KiKbn.Toki, basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) = False Then
                        uclOutputMonth.Value = Nothing
                    Else
                        uclOutputMonth.Value = CStr(basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki)
                    End If

                End If
            End If

        Catch ex As Exception
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)

        End Try
    End Sub

    Private Sub frmZaiHjShukeiOutput_F9KeyDown() Handles Me.F9KeyDown

        Try

            ' Runs pending control validation; if that fails, nothing is printed.
            If Me.Validate = False Then
                Exit Sub
            End If

            ' IsValidInputData returns True when a check failed; it also fills the m_ fields and
            ' m_ShiteiKamokuData used below, so it must run before CreateReportData.
            If Me.IsValidInputData Then
                Exit Sub
            End If

            ShowProgress()

            'データ取得
            Dim shukeiOutputGW As New ZaiHjShukeiOutputCreateLogicGW
            Dim OutputData As New ZaiHjShukeiOutputResultData

            ' The From and To texts are passed as typed whatever the output-account option,
            ' together with m_OutputKamokuKbn.
            OutputData = shukeiOutputGW.CreateReportData(UserContext, m_KiKbn, uclOutputMonth.GetTsukisu, m_KessanShiwake, _
                                                                        m_KingakuTani, m_ZankamokuKbn, m_OutputKamokuKbn, _
                                                                        uclFromKamokuCode.Text, uclToKamokuCode.Text, m_ShiteiKamokuData)

            ' Progress is closed before the no-data message; the Finally block closes it again,
            ' which also covers the exception path.
            CloseProgress()

            'データが１件もなかった時のメッセージ表示
            If OutputData.OutputDataFlg = False Then
                ' OutputDataFlg False means the gateway produced nothing to print.
                UIUtil.ShowMessage(UserContext, ErrOutputNoData, "", "", "", "", "", "")
                Exit Sub
            End If

            Dim printInfo As New PrintShijiDataInfo
            ' The result is registered under the ZaiHjShukeiOutputEdit key, and the base form
            ' starts printing from it.
            printInfo.Add("ZaiHjShukeiOutputEdit", Nothing, OutputData)
            ReportStartCallingAuto(printInfo)
            printInfo = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        Finally
            CloseProgress()
        End Try

    End Sub

    ''' <summary>
    ''' F12 closes only this form, whereas SF12 closes every form through FormController.
    ''' </summary>
    Private Sub frmZaiHjShukeiOutput_F12KeyDown() Handles Me.F12KeyDown

        Try

            Me.Close()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)

        End Try
    End Sub

    ''' <summary>
    ''' ＳＦ２前進ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiHjShukeiOutput_SF2KeyDown() Handles Me.SF2KeyDown

        Try

            '前進キー押下制限
            If uclFunction.SF2Enabled = False Then
                Exit Sub
            End If

            ' SF2 is forwarded to every input control with ScrollUp, whichever control has focus;
            ' the only gate is whether the SF2 key is enabled.
            uclOutputMonth.PageScroll(ScrollUp)

            uclFromKamokuCode.PageScroll(ScrollUp)
            uclToKamokuCode.PageScroll(ScrollUp)
            uclKamokuCode1.PageScroll(ScrollUp)
            uclKamokuCode2.PageScroll(ScrollUp)
            uclKamokuCode3.PageScroll(ScrollUp)
            uclKamokuCode4.PageScroll(ScrollUp)
            uclKamokuCode5.PageScroll(ScrollUp)
            uclKamokuCode6.PageScroll(ScrollUp)
            uclKamokuCode7.PageScroll(ScrollUp)
            uclKamokuCode8.PageScroll(ScrollUp)
            uclKamokuCode9.PageScroll(ScrollUp)
            uclKamokuCode10.PageScroll(ScrollUp)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' ＳＦ３後退ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiHjRengetsuOutput_SF3KeyDown() Handles Me.SF3KeyDown

        Try

            '後退キー押下制限
            If uclFunction.SF3Enabled = False Then
                Exit Sub
            End If

            ' Mirrors the SF2 handler with ScrollDown, gated by SF3Enabled.
            uclOutputMonth.PageScroll(ScrollDown)

            uclFromKamokuCode.PageScroll(ScrollDown)
            uclToKamokuCode.PageScroll(ScrollDown)
            uclKamokuCode1.PageScroll(ScrollDown)
            uclKamokuCode2.PageScroll(ScrollDown)
            uclKamokuCode3.PageScroll(ScrollDown)
            uclKamokuCode4.PageScroll(ScrollDown)
            uclKamokuCode5.PageScroll(ScrollDown)
            uclKamokuCode6.PageScroll(ScrollDown)
            uclKamokuCode7.PageScroll(ScrollDown)
            uclKamokuCode8.PageScroll(ScrollDown)
            uclKamokuCode9.PageScroll(ScrollDown)
            uclKamokuCode10.PageScroll(ScrollDown)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex)

        End Try

    End Sub

    Private Sub frmZaiHjShukeiOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try

            ' Pending validation must pass before FormController closes all forms.
            If Me.Validate = False Then
                Exit Sub
            End If

            '全終了
            FormController.Instance.AllClose()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Option 0 disables the range, and the boxes are excluded accounts. Option 1 enables the
    ''' range, and the boxes are excluded accounts that must fall inside it. Option 2 disables the
    ''' range, and the boxes list specified accounts. IsValidInputData maps the same options to
    ''' m_OutputKamokuKbn 0, 1 and 2.
    ''' </summary>
    Private Sub setKamokuRadioButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles optOutputKamoku2.Click, optOutputKamoku1.Click, optOutputKamoku0.Click

        If optOutputKamoku0.Checked = True Then

            gpbKamokuHanni.Enabled = False
            gpbJogaiShiteiKamoku.Text = "除外科目"
        ElseIf optOutputKamoku1.Checked = True Then

            gpbKamokuHanni.Enabled = True
            uclFromKamokuCode.Enabled = True
            uclToKamokuCode.Enabled = True
            txtFromKamokuName.Enabled = True
            txtToKamokuName.Enabled = True
            gpbJogaiShiteiKamoku.Text = "除外科目"
        ElseIf optOutputKamoku2.Checked = True Then

            gpbKamokuHanni.Enabled = False
            gpbJogaiShiteiKamoku.Text = "指定科目"
        Else

            ' Reached only when none of the three options is checked.
            Throw New Pap05ArgumentException("科目範囲ラジオボタンにエラーデータがあります。")
        End If

    End Sub

    '勘定科目名表示をする
    Private Sub setKamokuCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKamokuCode10.TextChanged, uclKamokuCode9.TextChanged, uclKamokuCode8.TextChanged, uclKamokuCode7.TextChanged, uclKamokuCode6.TextChanged, uclKamokuCode5.TextChanged, uclKamokuCode4.TextChanged, uclKamokuCode3.TextChanged, uclKamokuCode2.TextChanged, uclKamokuCode1.TextChanged

        ' One handler serves all ten code boxes, so the sender decides which name box to update.
        Dim kamokuCodeEditor As ZaiFwKamokuIDTextEditor = DirectCast(sender, ZaiFwKamokuIDTextEditor)

        ' The suffix after the shared prefix pairs each code box with its name box. uclKamokuCode1
        ' has 14 characters, so Substring(13) gives "1" for uclKamokuCode1 and "10" for
        ' uclKamokuCode10. txtHyojiName1 has 13, so Substring(12) of txtHyojiName10 also gives
        ' "10".
        Dim currentName As String = (kamokuCodeEditor.Name.Substring(uclKamokuCode1.Name.Length - 1))
        For Each ctrl As Control In gpbJogaiShiteiKamoku.Controls
            ' Only text editors in the group are compared, and handling stops at the first name
            ' box whose suffix matches.
            If TypeOf ctrl Is JalnorexTextEditor Then
                Dim hyojiCode As String = ctrl.Name.Substring(txtHyojiName1.Name.Length - 1)
                If hyojiCode.Equals(currentName) Then

                    ' An empty code clears the name instead of looking one up.
                    If 0 < kamokuCodeEditor.Text.Length Then
                        ctrl.Text = kamokuCodeEditor.GetKamokuname
                    Else
                        ctrl.Text = String.Empty
                    End If

                    '次の入力可否処理
                    If kamokuCodeEditor Is uclKamokuCode10 Then
                        Exit For
                    Else
                        ' Enables the next control in tab order, so the boxes unlock one after
                        ' another as codes are entered; uclKamokuCode10 has no successor to
                        ' unlock.
                        Me.GetNextControl(DirectCast(kamokuCodeEditor, Control), True).Enabled = True
                        Exit Sub
                    End If

                End If
            End If
        Next

    End Sub

    '勘定科目名表示をする
    Private Sub uclKamokuCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.TextChanged, uclToKamokuCode.TextChanged

        Try

            ' Both names are refreshed whenever either range code changes.
            txtFromKamokuName.Text = uclFromKamokuCode.GetKamokuname
            txtToKamokuName.Text = uclToKamokuCode.GetKamokuname

        Catch ex As Exception

            UIUtil.ShowErrorMessage("科目名表示処理でエラーが発生しました。", ex)

        End Try

    End Sub

    '期間区分クリック時
    Private Sub optOutputKbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKbn0.Click, optOutputKbn1.Click

        ' Keeps the month box's KiKbn in step with the period radio; SetZaiHjShukeiOutputData
        ' reads the same radios into m_KiKbn.
        If optOutputKbn0.Checked Then
            uclOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
        ElseIf optOutputKbn1.Checked Then
            uclOutputMonth.KiKbn = ZaiFwConst.KiKbn.Jigyou
        End If

    End Sub

    '２．３．月（期）範囲指定テキストボックス＆案内
    Private Sub uclOutputMonth_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclOutputMonth.GuideSelected, uclToKamokuCode.GuideSelected, uclKamokuCode10.GuideSelected, uclKamokuCode9.GuideSelected, uclKamokuCode8.GuideSelected, uclKamokuCode7.GuideSelected, uclKamokuCode6.GuideSelected, uclKamokuCode5.GuideSelected, uclKamokuCode4.GuideSelected, uclKamokuCode3.GuideSelected, uclKamokuCode2.GuideSelected, uclKamokuCode1.GuideSelected, uclFromKamokuCode.GuideSelected

        '次のコントロールにカーソルを移す
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

    End Sub

#Region "入力チェック処理"

    ''' <summary>
    ''' 入力チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean

        'エラーがある全部のコントロールに赤丸を表示するため、個々で塗るようにする
        uclOutputMonth.ClearError()
        ' Every box is cleared first, so only errors from this run stay marked.
        uclFromKamokuCode.ClearError()
        uclToKamokuCode.ClearError()
        uclKamokuCode1.ClearError()
        uclKamokuCode2.ClearError()
        uclKamokuCode3.ClearError()
        uclKamokuCode4.ClearError()
        uclKamokuCode5.ClearError()
        uclKamokuCode6.ClearError()
        uclKamokuCode7.ClearError()
        uclKamokuCode8.ClearError()
        uclKamokuCode9.ClearError()
        uclKamokuCode10.ClearError()

        Dim jogaiIntList As New ArrayList

        ' Builds the sorted code list and rebuilds m_ShiteiKamokuData before any check runs, so
        ' the data is refreshed even when validation then fails.
        jogaiIntList = GetJogaiKamokuIchiran(jogaiIntList)

        ' Copies the radio choices into the m_ fields; if a group has no selection it throws
        ' Pap05ArgumentException, which the F9 Catch reports.
        SetZaiHjShukeiOutputData()

        If optOutputKamoku0.Checked = True Then

            ' m_OutputKamokuKbn 0, 1 and 2 follow optOutputKamoku0, 1 and 2; if none is checked,
            ' the field keeps its earlier value and no account check runs.
            m_OutputKamokuKbn = 0

            '指定科目が別の指定科目と重複していないかチェック
            If CheckOutputKamokuChoufuku(jogaiIntList) Then
                Return True
            End If

        ElseIf optOutputKamoku1.Checked = True Then

            m_OutputKamokuKbn = 1

            '科目範囲チェック
            If CheckOutputKamokuHanni() Then
                Return True
            End If

            ' For the range option, the From and To checks come first, then every listed code must
            ' lie inside the range, and duplicates are checked last.
            If CheckOutputKamokuHanni2() Then
                Return True
            End If

            If CheckOutputKamokuChoufuku(jogaiIntList) Then
                Return True
            End If

        ElseIf optOutputKamoku2.Checked = True Then

            m_OutputKamokuKbn = 2

            '必須チェック
            If CheckOutputKamokuChoufuku(jogaiIntList) Then
                Return True
            End If

            ' For specified accounts, at least one box must be filled; the duplicate check runs
            ' before this and passes on an empty list.
            If CheckOutputKamokuAllEmpty() Then
                Return True
            End If


        End If

        '出力月範囲についての範囲チェック
        If CheckOutputMonth() Then
            Return True
        End If

        '月（期）と期区分の関連についての範囲チェック
        If CheckKikbn() Then
            Return True
        End If


        ' False means every check passed and F9 may go on to print.
        Return False

    End Function

#Region "入力チェック内での関数"

    ''' <summary>
    ''' 入力項目をデータに移す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZaiHjShukeiOutputData()

        '期区分
        If optOutputKbn0.Checked = True Then
            ' optOutputKbn0 maps to the term type and optOutputKbn1 to the business year, the same
            ' mapping optOutputKbn_Click applies to the month box.
            m_KiKbn = ZaiFwConst.KiKbn.Toki
        ElseIf optOutputKbn1.Checked = True Then
            m_KiKbn = ZaiFwConst.KiKbn.Jigyou
        Else

            Throw New Pap05ArgumentException("期区分にエラーデータがあります。")
        End If

        '決算仕訳
        If optKessanShiwake1.Checked = True Then
            ' optKessanShiwake1 stores KessanShiwakeY (0) and optKessanShiwake0 stores
            ' KessanShiwakeN (1), so the radio index and the stored value are opposite.
            m_KessanShiwake = KessanShiwakeY
        ElseIf optKessanShiwake0.Checked = True Then
            m_KessanShiwake = KessanShiwakeN
        Else

            Throw New Pap05ArgumentException("決算仕訳にエラーデータがあります。")
        End If

        '金額単位
        If optOutputTanni0.Checked = True Then
            m_KingakuTani = Yen
        ElseIf optOutputTanni1.Checked = True Then
            m_KingakuTani = Sen
        Else

            Throw New Pap05ArgumentException("金額単位にエラーデータがあります。")
        End If

        '残高のない科目
        If optZandakaNashiKamoku0.Checked = True Then
            m_ZankamokuKbn = ZankamokuKbnY
        ElseIf optZandakaNashiKamoku1.Checked = True Then
            m_ZankamokuKbn = ZankamokuKbnN
        Else

            Throw New Pap05ArgumentException("残高のない科目にエラーデータがあります。")
        End If


    End Sub

    ''' <summary>
    ''' 除外する指定科目を抽出する
    ''' </summary>
    ''' <param name="jogaiIntList">除外する指定科目のリスト</param>
    ''' <remarks></remarks>
    Public Function GetJogaiKamokuIchiran(ByVal jogaiIntList As ArrayList) As ArrayList

        ' renban starts at the Integer default 0 and numbers rows in Controls collection order,
        ' not in sorted code order.
        Dim renban As Integer
        Dim shiteiKamoku As CZaiShiteiKamokuData = New CZaiShiteiKamokuData

        Dim shiteiKamolRow As CZaiShiteiKamokuData.C_ZaiShiteiKamokuRow
        For Each ctrl As Control In gpbJogaiShiteiKamoku.Controls

            If TypeOf ctrl Is ZaiFwKamokuIDTextEditor Then

                Dim ctrlKamoku As ZaiFwKamokuIDTextEditor = DirectCast(ctrl, ZaiFwKamokuIDTextEditor)

                ' Disabled boxes are skipped, so a box not yet unlocked by
                ' setKamokuCode_TextChanged never contributes a code.
                If ctrlKamoku.Enabled AndAlso 0 < ctrlKamoku.Text.Length Then

                    ' CInt needs numeric text; a non-numeric code raises an exception, which the
                    ' F9 handler reports.
                    jogaiIntList.Add(CInt(ctrlKamoku.Text))

                    'C_ZaiShiteiKamokuにコード値を投入
                    shiteiKamolRow = shiteiKamoku.C_ZaiShiteiKamoku.NewC_ZaiShiteiKamokuRow
                    shiteiKamolRow.KamokuCode = CInt(ctrlKamoku.Text)
                    shiteiKamolRow.Renban = renban
                    shiteiKamoku.C_ZaiShiteiKamoku.AddC_ZaiShiteiKamokuRow(shiteiKamolRow)
                    renban += 1

                End If

            End If

        Next

        ' The list and the new rows hold the same codes; the field is replaced on every call.
        m_ShiteiKamokuData = shiteiKamoku

        ' Sorting puts equal codes next to each other. For example, boxes holding 500, 120 and 500
        ' give [120, 500, 500], while the rows keep Renban 0, 1 and 2 in box order.
        jogaiIntList.Sort()

        Return jogaiIntList

    End Function

    ''' <summary>
    ''' 指定科目範囲に重複する指定科目があればエラー表示
    ''' </summary>
    ''' <param name="jogaiIntList">指定された科目のリスト</param>
    ''' <returns>重複していればTrueを返す</returns>
    ''' <remarks></remarks>
    Private Function CheckOutputKamokuChoufuku(ByVal jogaiIntList As ArrayList) As Boolean

        ' Every pair is compared; with fewer than two codes the outer loop does not run and the
        ' result is False. For [120, 500, 500], pair (1, 2) matches.
        For counterZengo As Integer = 0 To jogaiIntList.Count - 1 - 1
            For counterKouhoku As Integer = counterZengo + 1 To jogaiIntList.Count - 1

                If CInt(jogaiIntList(counterZengo)) = CInt(jogaiIntList(counterKouhoku)) Then

                    UIUtil.ShowMessage(UserContext, ErrDuplication, "", "", "", "", "", "")

                    ' Marks and focuses the first box, in Controls order, whose code equals the
                    ' duplicate; unlike the list, this search does not skip disabled boxes.
                    For Each ctrl As Control In gpbJogaiShiteiKamoku.Controls

                        If TypeOf ctrl Is ZaiFwKamokuIDTextEditor Then

                            Dim ctrlKamoku As ZaiFwKamokuIDTextEditor = DirectCast(ctrl, ZaiFwKamokuIDTextEditor)
                            If 0 < ctrlKamoku.Text.Length Then
                                If CInt(ctrlKamoku.Text) = CInt(jogaiIntList(counterZengo)) Then
                                    ctrlKamoku.SetError()
                                    ctrlKamoku.Focus()
                                    Return True
                                End If
                            End If

                        End If

                    Next

                End If

            Next
        Next

        Return False

    End Function

    ''' <summary>
    ''' 科目範囲選択時の科目必須チェック(科目の大小関係チェック含む)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckOutputKamokuHanni() As Boolean

        '科目：必須チェック
        If uclFromKamokuCode.Text.Length = 0 Then
            'エラーメッセージ表示
            UIUtil.ShowMessage(UserContext, ErrKamokuCode, "", "", "", "", "", "")
            ' Each missing end is reported on its own, From before To. When all checks pass, the
            ' function reaches its end and returns False, the Boolean default.
            Me.uclFromKamokuCode.SetError()
            uclFromKamokuCode.Focus()
            Return True
        End If

        '科目：必須チェック
        If uclToKamokuCode.Text.Length = 0 Then
            'エラーメッセージ表示
            UIUtil.ShowMessage(UserContext, ErrKamokuCode, "", "", "", "", "", "")
            Me.uclToKamokuCode.SetError()
            uclToKamokuCode.Focus()
            Return True
        End If

        '科目のチェック 科目コード
        If String.Compare(uclToKamokuCode.Text, uclFromKamokuCode.Text) < 0 Then
            '科目範囲の大小チェック
            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
            ' The comparison is on text, so codes of equal length order as numbers. For example,
            ' From 200 and To 150 fails: both boxes are marked and From gets focus.
            Me.uclFromKamokuCode.SetError()
            Me.uclToKamokuCode.SetError()
            Me.uclFromKamokuCode.Focus()
            Return True
        End If

    End Function

    ''' <summary>
    ''' 科目指定選択時の科目必須チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckOutputKamokuHanni2() As Boolean

        ' Each enabled, filled box must satisfy From <= code <= To by text comparison, and the
        ' first one outside is marked. With From 100 and To 300, the code 350 fails and 250
        ' passes.
        For Each ctrl As Control In gpbJogaiShiteiKamoku.Controls

            If TypeOf ctrl Is ZaiFwKamokuIDTextEditor Then

                Dim ctrlKamoku As ZaiFwKamokuIDTextEditor = DirectCast(ctrl, ZaiFwKamokuIDTextEditor)
                If ctrlKamoku.Enabled AndAlso 0 < ctrlKamoku.Text.Length AndAlso (String.Compare(uclToKamokuCode.Text, ctrlKamoku.Text) < 0 Or String.Compare(ctrlKamoku.Text, uclFromKamokuCode.Text) < 0) Then
                    '科目範囲の大小チェック
                    UIUtil.ShowMessage(UserContext, ErrAppointKamokuHanni, "", "", "", "", "", "")
                    ctrlKamoku.SetError()
                    ctrlKamoku.Focus()
                    Return True
                End If

            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' 指定科目未入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckOutputKamokuAllEmpty() As Boolean

        ' The concatenation stays empty only when every enabled box is empty.
        Dim allConcat As String = String.Empty

        For Each ctrl As Control In gpbJogaiShiteiKamoku.Controls

            If TypeOf ctrl Is ZaiFwKamokuIDTextEditor Then

                Dim ctrlKamoku As ZaiFwKamokuIDTextEditor = DirectCast(ctrl, ZaiFwKamokuIDTextEditor)

                If ctrlKamoku.Enabled Then
                    allConcat &= ctrlKamoku.Text
                End If

            End If

        Next

        If allConcat.Length = 0 Then

            UIUtil.ShowMessage(UserContext, ErrKamokuCode, "", "", "", "", "", "")
            uclKamokuCode1.SetError()
            uclKamokuCode1.Focus()
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 月形式指定範囲のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckOutputMonth() As Boolean

        ' Load sets Value to Nothing when the last processed month fails HasTsukiInputCheck, so an
        ' untouched form stops here.
        If uclOutputMonth.Value Is Nothing Then
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclOutputMonth.SetError()
            uclOutputMonth.Focus()
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 月期と期区分の関連チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckKikbn() As Boolean

        ' Uses m_KiKbn, so SetZaiHjShukeiOutputData must run first; the month value goes through
        ' NullReplace.NInt. With neither radio checked, or when the month fits the period type,
        ' the function reaches its end and returns False.
        If optOutputKbn1.Checked Or optOutputKbn0.Checked Then
            Dim tsukisuGW As New ZaiFwTsukisuCalcLogicGW()
            If tsukisuGW.HasTsukiInputCheck(UserContext, m_KiKbn, NullReplace.NInt(uclOutputMonth.Value)) = False Then
                UIUtil.ShowMessage(UserContext, ErrJigyoNendoHanni, "", "", "", "", "", "")
                uclOutputMonth.SetError()
                uclOutputMonth.Focus()

                Return True
            End If
        End If

    End Function

#End Region

#End Region

End Class
