' Collects the output conditions for an annual aggregate report: period (当期 or 翌期), month, a
' from/to range of account and sub codes, whether closing entries are included, a title and the
' money unit. On load it gets the report list and may preset the month from the basic info. F9
' runs the form's Validate, then IsValidInputData, which returns True as soon as a check fails.
' Only when every check passes does it build the input data, send it to the report-creation
' gateway and hand the result to the base class's print flow. The other function keys close this
' form, page the three input guides, or close all forms.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.Input

Public Class frmZaiHjNenkanShukeiOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase


#Region "定数"
    Private Const ShoriTsukiNashi As Integer = 0 '処理月無し

    ''' <summary>
    ''' Report list key passed to GetReportList when the form loads.
    ''' </summary>
    Private Const HjNenkanShukei = "HjNenkanShukei"
    '///////////////////////////////////////////////////////////////////////////////
    ' メッセージコード
    '///////////////////////////////////////////////////////////////////////////////
    '月範囲エラーメッセージ
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"
    '勘定科目エラーメッセージ
    Private Const ErrKamokuCode As String = "Zai_Err_KamokuCode"
    '補助科目エラーメッセージ
    Private Const ErrHojoCode As String = "Zai_Err_HojoCode"
    '次工程左オーバーエラーメッセージ
    Private Const ErrJiOver As String = "Zai_Err_JiOver"

    ''' <summary>
    ''' Shown by F9 when the gateway returns Nothing or a result whose OutputDataFlg is false.
    ''' </summary>
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"



    '仕訳区分 1:含まない
    Private Const Fukumanai As Integer = 1
    '          0:含む
    Private Const Fukumu As Integer = 0

    '金額単位　0 円
    Private Const Yen As Integer = 0
    '        　1 千円
    Private Const SenYen As Integer = 1

#End Region

    Public Sub New()
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub


#Region "画面ロード時処理"

    ''' <summary>
    ''' Loads the report list and presets the month. Any exception is shown as a load error, and the
    ''' form stays open.
    ''' </summary>
    Private Sub frmZaiHjNenkanShukeiOutput_Load(ByVal sender As Object,
                                         ByVal e As System.EventArgs) Handles Me.Load
        Try
            '　リスト項目定義
            Dim ZaiReprotInfo() As String = {HjNenkanShukei}
            Me.GetReportList(ZaiReprotInfo)
            Dim bmd As ZaiBasicInfoData
            Dim bgw As New ZaiFwBasicInfoLogicGW
            bmd = bgw.GetBasicInfoData(Me.UserContext)
            ' Presets the month only when a last processing month exists (0 means none) and it is
            ' valid for TOKI, the period of the default-checked optOutputKbn0. Otherwise the
            ' month stays empty. This reads row 0 of the basic info; any error is caught below.
            If Not bmd.M_ZaiBasicInfo(0).IsSaishuShoriTsukiTokiNull Then
                If bmd.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> ShoriTsukiNashi Then
                    Dim tcalc As New ZaiFwTsukisuCalcLogicGW
                    If Not tcalc.HasTsukiInputCheck(Me.UserContext, ZaiFwConst.KiKbn.TOKI, bmd.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) Then
                        uclOutputMonth.Value = Nothing
                    Else
                        ' The month is stored as a string. CheckOutputMonthKikbn converts it back
                        ' with NullReplace.NInt before checking the range.
                        uclOutputMonth.Value = CStr(bmd.M_ZaiBasicInfo(0).SaishuShoriTsukiToki)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors from GetReportList, the basic info gateway or the month check all end here.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' The month editor's period must follow this button so its guide and checks use the same
    ''' period as CheckOutputMonthKikbn and SetZaiHjNenkanShukeiInputData. All three places map
    ''' optOutputKbn0 (当期) to TOKI and optOutputKbn1 (翌期) to YOKUKI and must stay in step.
    ''' </summary>
    Private Sub optOutputKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optOutputKbn0.CheckedChanged
        If optOutputKbn0.Checked Then
            uclOutputMonth.KiKbn = ZaiFwConst.KiKbn.TOKI
        Else
            uclOutputMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
        End If
    End Sub

    ''' <summary>
    ''' Each time focus leaves the from-account control, its account name overwrites the title,
    ''' including any text the user typed. A custom title must therefore be entered after the
    ''' from-account is chosen.
    ''' </summary>
    Private Sub uclFromKamokuCode_ChildLeave(sender As Object, e As EventArgs, hasGuide As Boolean) Handles uclFromKamokuCode.ChildLeave
        txtOutputTitle.Text = uclFromKamokuCode.GetKamokuName()
    End Sub

    Private Sub uclToKamokuCode_KamokuKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclToKamokuCode.KamokuKeyExit
        ' Acts only for the exit key whose ExitKeys value is 3.
        If CType(e.Key, ExitKeys) = CType(3, ExitKeys) Then
            ' When the to-account is empty (-1), it takes the from-account's code if that code is
            ' set. The sub code is copied even when the from-account is empty. For example, from
            ' 1100/"01" with an empty to-account gives a to-account of 1100/"01".
            If uclToKamokuCode.KamokuCode = -1 Then
                If Not uclFromKamokuCode.KamokuCode = -1 Then uclToKamokuCode.KamokuCode = uclFromKamokuCode.KamokuCode
                uclToKamokuCode.HojoCode = uclFromKamokuCode.HojoCode
            End If
        End If
    End Sub

    Private Sub uclToKamokuCode_HojoKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclToKamokuCode.HojoKeyExit
        If CType(e.Key, ExitKeys) = CType(3, ExitKeys) Then
            ' A blank to sub code takes the from sub code only when both accounts are the same.
            ' This avoids tripping CheckToHojoEmpty for the usual single-account range.
            If uclToKamokuCode.HojoCode.Length = 0 Then
                If uclFromKamokuCode.KamokuCode.Equals(uclToKamokuCode.KamokuCode) Then
                    uclToKamokuCode.HojoCode = uclFromKamokuCode.HojoCode
                End If
            End If
        End If
    End Sub

#Region "F9キーがクリックされた時の処理"
    ''' <summary>
    ''' Order matters: control validation first, then the form's own checks, then building the input
    ''' data, then the gateway call. Exceptions from any step, including the Pap05ArgumentException
    ''' thrown while building the input data, are shown as a print error.
    ''' </summary>
    Private Sub frmZaiHjShukeiOutput_F9KeyDown() Handles Me.F9KeyDown
        Dim hjNenkanShukeiInput As ZaiHjNenkanShukeiInputData
        Dim reportGateWay As ZaiHjNenkanShukeiOutputCreateLogicGW
        Dim reportData As ZaiHjNenkanShukeiOutputResultData
        Try
            ' バリデーションチェック
            If Validate() Then
                ' IsValidInputData returns True when a check failed, so output goes ahead only on
                ' False.
                If Not IsValidInputData() Then
                    Me.ShowProgress()

                    hjNenkanShukeiInput = SetZaiHjNenkanShukeiInputData()

                    '　データベース接続
                    reportGateWay = New ZaiHjNenkanShukeiOutputCreateLogicGW()
                    reportData = New ZaiHjNenkanShukeiOutputResultData()

                    reportData = reportGateWay.CreateReportData(Me.UserContext, hjNenkanShukeiInput)
                    ' The progress dialog is closed before any result or message is shown. Finally
                    ' closes it again, so it is also removed when an exception occurs.
                    Me.CloseProgress()

                    ' A non-null result is not enough: OutputDataFlg must also be true, or the
                    ' user gets the no-data message instead of a print.
                    If reportData IsNot Nothing AndAlso reportData.OutputDataFlg Then
                        Dim printShijiInfo As New PrintShijiDataInfo

                        ' Registers the result under this key and starts the base class's
                        ' automatic print call.
                        printShijiInfo.Add("ZaiHjNenkanShukeiOutputEdit", Nothing, reportData)
                        Me.ReportStartCallingAuto(printShijiInfo)
                        printShijiInfo = Nothing
                    Else
                        UIUtil.ShowMessage(Me.UserContext, ErrOutputNoData, "", "", "", "", "", "")
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。",
                                     ex,
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Error,
                                     False)
        Finally
            '進捗ダイアログを消去する
            Me.CloseProgress()
        End Try
    End Sub
#End Region

#Region " F12が押された時の処理 "
    Private Sub frmZaiHjShukeiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, through the base class.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。",
                                     ex,
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Error,
                                     False)
        End Try
    End Sub
#End Region

#Region "SF2キーが押された時の処理"
    Private Sub frmZaiHjShukeiOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Pages the guides of all three input controls forward together. SF3 below pages them
            ' back.
            uclOutputMonth.PageScroll(True)
            uclFromKamokuCode.PageScroll(True)
            uclToKamokuCode.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。",
                                     ex,
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Error,
                                     False)
        End Try
    End Sub
#End Region

#Region "SF3キーが押された時の処理"
    Private Sub frmZaiHjShukeiOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            uclOutputMonth.PageScroll(False)
            uclFromKamokuCode.PageScroll(False)
            uclToKamokuCode.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。",
                                     ex,
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Error,
                                     False)
        End Try
    End Sub
#End Region

#Region "SF12キーが押された時の処理(全終了)"
    Private Sub frmZaiHjShukeiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Close-all goes ahead only if the form's Validate succeeds.
            If Validate() Then
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。",
                                     ex,
                                     MessageBoxButtons.OK,
                                     MessageBoxIcon.Error,
                                     False)
        End Try
    End Sub
#End Region

#Region "ガイドから選択された時の処理"

    Private Sub uclOutputMonth_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclOutputMonth.GuideSelected
        ' After a guide pick, focus moves forward to the next tab stop, including nested controls
        ' and wrapping past the last one.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    Private Sub uclKamokuCode_GuideSelected() Handles uclToKamokuCode.GuideSelected, uclFromKamokuCode.GuideSelected
        ' Shared by the from- and to-account controls.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

#End Region

#Region "対象データの設定"
    ''' <summary>
    ''' 年間日別集計表出力ロジックに渡す対象データを設定します。
    ''' </summary>
    ''' <returns>設定した対象データクラス（ZaiHjNenkanShukeiInputData)</returns>
    Private Function SetZaiHjNenkanShukeiInputData() As ZaiHjNenkanShukeiInputData
        ' Each option group must have one button checked. Otherwise a Pap05ArgumentException is
        ' thrown, which the F9 handler catches. The period mapping must stay in step with
        ' optOutputKbn0_CheckedChanged and CheckOutputMonthKikbn.
        Dim returnObject As ZaiHjNenkanShukeiInputData = New ZaiHjNenkanShukeiInputData()

        '期区分
        If optOutputKbn0.Checked Then
            returnObject.KiKbn = CInt(ZaiFwConst.KiKbn.TOKI)
        ElseIf optOutputKbn1.Checked Then
            returnObject.KiKbn = CInt(ZaiFwConst.KiKbn.YOKUKI)
        Else
            Throw New Pap05ArgumentException("期区分にエラーデータがあります。")
        End If

        '月数
        returnObject.Tsukisu = uclOutputMonth.GetTsukisu()

        '決算仕訳区分
        If optKessanShiwake0.Checked Then
            returnObject.KessanShiwakeKbn = Fukumu
        ElseIf optKessanShiwake1.Checked Then
            returnObject.KessanShiwakeKbn = Fukumanai
        Else
            Throw New Pap05ArgumentException("決算仕訳にエラーデータがあります。")
        End If

        ' The codes are passed as entered, with no ordering applied. Range order has already been
        ' checked by CheckFromToKamoku and CheckFromToHojo.
        returnObject.KamokuCodeFrom = uclFromKamokuCode.KamokuCode()
        returnObject.HojoCodeFrom = uclFromKamokuCode.HojoCode()
        returnObject.KamokuCodeTo = uclToKamokuCode.KamokuCode()
        returnObject.HojoCodeTo = uclToKamokuCode.HojoCode()

        'タイトル
        returnObject.Title = txtOutputTitle.Text

        '金額単位
        If optKingakuTanni.Checked Then
            ' Written as literals that equal the Yen (0) and SenYen (1) constants.
            returnObject.KingakuTanni = 0  '円
        ElseIf optKingakuTanni1.Checked Then
            returnObject.KingakuTanni = 1  '千円
        Else
            Throw New Pap05ArgumentException("金額単位にエラーデータがあります。")
        End If

        Return returnObject
    End Function
#End Region

#Region "入力チェック"
    ''' <summary>
    ''' Clears earlier error marks, then runs the checks in a fixed order and stops at the first one
    ''' that fails. Each failing check shows its message, marks its control and moves focus to it.
    ''' The order matters: the month must be known before its range is checked, and the
    ''' empty-account checks run before CheckFromToKamoku reads the selected account rows. The
    ''' from-account emptiness check runs before the from sub-code check.
    ''' </summary>
    Private Function IsValidInputData() As Boolean

        uclOutputMonth.ClearError()
        uclFromKamokuCode.ClearError()
        uclToKamokuCode.ClearError()

        If CheckOutputMonthEmpty() Then Return True
        If CheckOutputMonthKikbn() Then Return True
        If CheckFromKamokuEmpty() Then Return True
        If CheckFromHojoEmpty() Then Return True
        If CheckToKamokuEmpty() Then Return True
        If CheckFromToKamoku() Then Return True
        If CheckToHojoEmpty() Then Return True
        If CheckFromToHojo() Then Return True
        Return False
    End Function
    ''' <summary>
    ''' A month value of Nothing means no month was entered.
    ''' </summary>
    Private Function CheckOutputMonthEmpty() As Boolean

        ' 出力月の入力のチェック
        If uclOutputMonth.Value Is Nothing Then
            UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclOutputMonth.SetError()
            uclOutputMonth.Focus()
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' The month must be valid for the period chosen by the option buttons, which is the same
    ''' period the month editor uses.
    ''' </summary>
    Private Function CheckOutputMonthKikbn() As Boolean

        ' 出力月の範囲チェック
        Dim kikbn As Integer = -1
        If optOutputKbn0.Checked Then
            kikbn = ZaiFwConst.KiKbn.TOKI
        ElseIf optOutputKbn1.Checked Then
            kikbn = ZaiFwConst.KiKbn.YOKUKI
        End If
        ' If neither period button is checked, kikbn stays -1 and the range check is skipped.
        If -1 < kikbn Then

            'チェックのためのLogicGWを作成
            Dim tsukiKbnClass As New ZaiFwTsukisuCalcLogicGW()

            '期区分の通月がない場合
            If Not tsukiKbnClass.HasTsukiInputCheck(Me.UserContext, kikbn, NullReplace.NInt(uclOutputMonth.Value)) Then
                UIUtil.ShowMessage(Me.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                uclOutputMonth.SetError()
                uclOutputMonth.Focus()
                Return True
            End If
        End If
        Return False
    End Function
    Private Function CheckFromKamokuEmpty() As Boolean

        ' 勘定科目１
        If uclFromKamokuCode.KamokuCode = -1 Then
            UIUtil.ShowMessage(Me.UserContext, ErrKamokuCode, "", "", "", "", "", "")
            uclFromKamokuCode.SetError()
            uclFromKamokuCode.Focus()
            Return True
        End If
        Return False
    End Function
    Private Function CheckToKamokuEmpty() As Boolean

        ' 勘定科目２
        If uclToKamokuCode.KamokuCode = -1 Then
            UIUtil.ShowMessage(Me.UserContext, ErrKamokuCode, "", "", "", "", "", "")
            uclToKamokuCode.SetError()
            uclToKamokuCode.Focus()
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' Compares the character forms of the two account codes from the rows each control has
    ''' selected, using culture-sensitive String.Compare. Example: from "1100" and to "1050" gives
    ''' Compare("1050","1100") &lt; 0, so both controls are marked and focus goes to the
    ''' from-account. Both accounts are already known to be set here.
    ''' </summary>
    Private Function CheckFromToKamoku() As Boolean

        ' 勘定科目１と勘定科目２の大小関係
        Dim kamokuCode1 As String = CType(uclFromKamokuCode.GetSelectKamokuRow(), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuCodeChar
        Dim kamokuCode2 As String = CType(uclToKamokuCode.GetSelectKamokuRow(), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuCodeChar

        If String.Compare(kamokuCode2, kamokuCode1) < 0 Then
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            uclFromKamokuCode.SetError()
            uclToKamokuCode.SetError()
            uclFromKamokuCode.Focus()
            Return True
        End If

        Return False
    End Function
    ''' <summary>
    ''' For a single-account range, a to sub code without a from sub code is rejected. Example: both
    ''' accounts 1100, from "" and to "02" gives an error on the from-account. When the accounts
    ''' differ, sub codes are not checked at all.
    ''' </summary>
    Private Function CheckFromHojoEmpty() As Boolean
        ' 補助科目
        Dim hojocode1 As String = uclFromKamokuCode.HojoCode
        Dim hojocode2 As String = uclToKamokuCode.HojoCode

        If uclFromKamokuCode.KamokuCode.Equals(uclToKamokuCode.KamokuCode) Then
            If hojocode1.Length = 0 AndAlso 0 < hojocode2.Length Then
                UIUtil.ShowMessage(Me.UserContext, ErrHojoCode, "", "", "", "", "", "")
                uclFromKamokuCode.SetError()
                uclFromKamokuCode.Focus()
                Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' The mirror of CheckFromHojoEmpty: same account, from sub code set and to sub code blank
    ''' gives an error on the to-account.
    ''' </summary>
    Private Function CheckToHojoEmpty() As Boolean

        ' 補助科目
        Dim hojocode1 As String = uclFromKamokuCode.HojoCode
        Dim hojocode2 As String = uclToKamokuCode.HojoCode

        If uclFromKamokuCode.KamokuCode.Equals(uclToKamokuCode.KamokuCode) Then
            If hojocode2.Length = 0 AndAlso 0 < hojocode1.Length Then
                UIUtil.ShowMessage(Me.UserContext, ErrHojoCode, "", "", "", "", "", "")
                uclToKamokuCode.SetError()
                uclToKamokuCode.Focus()
                Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Runs only for the same account, after the two blank checks. At this point both sub codes are
    ''' blank (Compare is 0, so the check passes) or both are set. Example: from "05" and to "02"
    ''' gives Compare &gt; 0, so both controls are marked.
    ''' </summary>
    Private Function CheckFromToHojo() As Boolean

        ' 補助科目１と補助科目２の大小関係
        Dim hojocode1 As String = uclFromKamokuCode.HojoCode
        Dim hojocode2 As String = uclToKamokuCode.HojoCode
        If uclFromKamokuCode.KamokuCode.Equals(uclToKamokuCode.KamokuCode) Then
            If 0 < String.Compare(hojocode1, hojocode2) Then
                UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
                uclFromKamokuCode.SetError()
                uclToKamokuCode.SetError()
                uclFromKamokuCode.Focus()
                Return True
            End If
        End If
        Return False
    End Function
#End Region

End Class
