' Builds the print instruction for a budget management report: the user picks a period kind and a
' From/To month range, and F9 checks the range, asks a gateway to build the report data and hands
' the result to the base form's printing. On load, and again after the F6 style dialog closes, the
' saved output style is read. Its paper kind picks one of two group codes, and at print time that
' code decides which builder gateway runs and how an empty result is handled. The period kind
' chosen with the option buttons is kept in m_Kikbn and in both month controls, and both the range
' checks and the input data sent to the gateway read it.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway

Public Class frmZaiKaYosanKanriOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ' 画像項目の宣言
#Region " 画像項目"

    ''' <summary>
    ''' Period kind sent to the month range checks and copied into the report input data. It is set
    ''' only when the first option's checked state changes, so until then it holds the Integer
    ''' default of 0.
    ''' </summary>
    Private m_Kikbn As Integer

    ''' <summary>
    ''' Group codes passed to GetReportList and compared against GroupCode(0) at print time. Group0
    ''' goes with the plain-paper style and Group1 with the form-paper style.
    ''' </summary>
    Private Const Group0 As String = "KaYosanKanri"
    Private Const Group1 As String = "KaYosanKanriForm"

    ''' <summary>
    ''' Values of the style's YosanKanriHyoPaperKbn that choose between Group0 and Group1.
    ''' </summary>
    Private Const YoshiHakushi As String = "0"
    Private Const YoshiForm As String = "1"

    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni" ' ※1 月の範囲指定に間違いがある場合、エラーとする
    Private Const ErrJigyonendoHanni As String = "Zai_Err_JigyonendoHanni" ' ※2 事業年度範囲(1～12)の範囲内の月以外が、入力された場合、エラーとする
    Private Const ErrJiOver As String = "Zai_Err_JiOver" ' ※3 月From＞月Toの場合エラー
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData" ' ※4 出力データが１件も対象の項目がメッセージ（E1）

    ' データなし(Yes/No)
    Private Const ConOutputNoData As String = "Zai_Con_OutputNoData" ' ※7 月From～月toの間に出力データが0件の場合のメッセージ（C1）

#End Region

    '*************************************************************************************
    ' 機能      : 自身のインスタンスを生成します
    '
    ' 機能説明  : 
    '
    ' 備考      :
    '
    '*************************************************************************************
#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

    '*************************************************************************************
    ' 機能      : フォームの初期化処理
    '
    ' 引数　　　：sender :    起動オブジェクト
    '             e  :        イベントパラメータ
    '
    ' 機能説明  : フォームの初期化処理を実施します。
    '
    ' 備考      :
    '
    '*************************************************************************************
#Region "フォームロード"

    Private Sub frmZaiKaYosanKanriOutput_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' 画面OPEN時に出力様式を更新する
            Dim logic As New ZaiKaYosanKanriOutputBusinessLogicGW()
            ' The output style is updated before YosanKanriOutputData reads it, so the group code
            ' chosen below reflects that update.
            logic.UpdateOutputStyle(MyBase.UserContext)

            ' 画面項目の制御を行う
            YosanKanriOutputData()

        Catch ex As Exception
            ' If either step throws, including a failed style read, the form stays open and only
            ' this error message is shown.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

    '*************************************************************************************
    ' 機能      : 月ToでF4キーが押下されたときの処理を行う
    '
    ' 引数      : sender :       起動オブジェクト
    '             e      :       イベント引数
    '
    ' 機能説明  : 月ToでF4キーが押下されたときの処理を行う
    '
    ' 備考      :
    '
    '*************************************************************************************
#Region "月To"

    Private Sub uclToOutputMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit

        ' 月ToでF4キーを押下したとき
        If e.Key = CType(3, GrapeCity.Win.Input.ExitKeys) Then
            ' F4キーが押下された場合、月From、月Toをセットとする
            If uclToOutputMonth.Value Is Nothing Then
                ' An empty To month is filled from From, which turns the request into a
                ' single-month range. A To month that was already entered is left as it is.
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        End If

    End Sub

#End Region

    '*************************************************************************************
    ' 機能      : 出力区分でチェックした場合の処理を行う
    '
    ' 引数      : sender :       起動オブジェクト
    '             e      :       イベント引数
    '
    ' 機能説明  : 出力区分でチェック変更した場合の処理を行う
    '
    ' 備考      :
    '
    '*************************************************************************************
#Region "出力区分"

    Private Sub optOutputKbn0_CheckedChanged(sender As Object, e As System.EventArgs) Handles optOutputKbn0.CheckedChanged

        ' Whichever of the two options is checked sets the same period kind on both month controls
        ' and in m_Kikbn, so the range checks and the report input agree. If neither option is
        ' checked, the previous values stay.
        If optOutputKbn0.Checked = True Then
            uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Touki
            uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Touki
            m_Kikbn = ZaiFwConst.KiKbn.Touki
        ElseIf optOutputKbn1.Checked = True Then
            uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
            uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
            m_Kikbn = ZaiFwConst.KiKbn.Yokuki
        End If

    End Sub

#End Region

    '*************************************************************************************
    ' 機能      : F6キーを押下し、様式指定された場合の処理、返却される処理を記述する
    '
    ' 引数      :
    '
    ' 機能説明  : F6押下時
    '
    ' 備考      :
    '*************************************************************************************
#Region "DeterminteStyle"

    Private Sub frmZaiKaYosanKanriOutput_F6KeyDown() Handles Me.F6KeyDown

        Try
            ' 出力様式登録・訂正（ZAI030201）画面の呼び出し
            Using frm As New frmZaiFw2PrintStyleInput()
                ' The style dialog is modal, so the style is read again below only after the user
                ' has closed it.
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

            ' Re-reads the style so that a paper kind changed in the dialog switches the group
            ' code before the next print.
            YosanKanriOutputData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " F9キー押下時処理 "
    '*************************************************************************************
    ' 機能      : F9キー押下時処理
    '
    ' 引数      :
    '
    ' 機能説明  : F9キー押下時処理
    '
    ' 備考      :
    '
    '*************************************************************************************
    Private Sub frmZaiKaYosanKanriOutput_F9KeyDown() Handles Me.F9KeyDown

        Try
            ' バリデータにより入力チェックを行う
            If Not MyBase.Validate() Then
                ' A failed base validation returns before the progress display opens, so nothing
                ' needs closing.
                Return
            End If

            ' 進捗表示開始
            ShowProgress()

            ' 入力チェックを行う
            If Not Me.IsValidInputData() Then

                'INPUTDATA(Form->兼通クラス)作成  及び データ設定
                Dim objInputData As New ZaiKaYosanKanriInputData()

                ' 起票区分を設定
                objInputData.KiKbn = Me.m_Kikbn

                ' 月Fromを設定
                objInputData.TsukiSuFrom = uclFromOutputMonth.GetTsukisu()

                ' 月Toを設定
                objInputData.TsukiSuTo = uclToOutputMonth.GetTsukisu()

                ' グルーブコードの確認
                If 0 < Me.GroupCode.Length Then

                    ' The first group code picks the builder. Group0 prints only when data exists.
                    ' Group1 also lets the user print an empty result after a Yes/No question.
                    If Me.GroupCode(0).Equals(Group0) = True Then
                        'REPORT出力BL呼び出し
                        Dim renortData As New ZaiKaYosanKanriOutputResultData()
                        Dim logic As New ZaiKaYosanKanriOutputCreateLogicGW()
                        ' DirectCast throws if the gateway returns another result type, and that
                        ' exception reaches the print error message in the Catch below.
                        renortData = DirectCast(logic.CreateReportData(MyBase.UserContext, objInputData), ZaiKaYosanKanriOutputResultData)

                        ' 進捗表示終了
                        CloseProgress()

                        ' フラグないなら終了
                        If renortData IsNot Nothing AndAlso renortData.OutputDataFlg = True Then
                            Dim printData As New PrintShijiDataInfo

                            ' The result is registered under the text of the report list sheet's
                            ' current cell and passed to the base class's automatic report start.
                            printData.Add(Me.ReportListSheet.CellText, Nothing, renortData)

                            Me.ReportStartCallingAuto(printData)
                        Else
                            ' A missing result or a false OutputDataFlg both end with the no-data
                            ' error message, and nothing is printed.
                            UIUtil.ShowMessage(MyBase.UserContext, ErrOutputNoData, "", "", "", "", "", "")
                        End If

                    ElseIf Me.GroupCode(0).Equals(Group1) = True Then
                        'REPORT出力BL呼び出し
                        Dim renortData As New ZaiKaYosanKanriFormOutputResultData()
                        Dim logic As New ZaiKaYosanKanriFormOutputCreateLogicGW()
                        renortData = DirectCast(logic.CreateReportData(MyBase.UserContext, objInputData), ZaiKaYosanKanriFormOutputResultData)

                        ' 進捗表示終了
                        CloseProgress()

                        ' フラグないなら終了
                        If renortData IsNot Nothing AndAlso renortData.OutputDataFlg = True Then
                            Dim printData As New PrintShijiDataInfo
                            printData.Add(Me.ReportListSheet.CellText, Nothing, renortData)
                            Me.ReportStartCallingAuto(printData)
                        ElseIf UIUtil.ShowMessage(MyBase.UserContext, ConOutputNoData, "", "", "", "", "", "") = DialogResult.Yes Then
                            Dim printData As New PrintShijiDataInfo
                            printData.Add(Me.ReportListSheet.CellText, Nothing, renortData)
                            Me.ReportStartCallingAuto(printData)
                        End If

                    Else
                        ' 進捗表示終了
                        CloseProgress()
                        ' An unknown group code, or no group code at all, is raised as an
                        ' exception. The Catch below reports it as a print error.
                        Throw New Pap05Exception("規定外のグループコードが検出されました")
                    End If
                Else
                    ' 進捗表示終了
                    CloseProgress()
                    Throw New Pap05Exception("規定外のグループコードが検出されました")
                End If

            End If

        Catch ex As Exception
            'エラーフラグをたて、エラーメッセージを表示
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally
            ' 進捗表示終了
            CloseProgress()
        End Try

    End Sub
#End Region

#Region " 画面終了処理（F12 キー押下時処理）"
    '*************************************************************************************
    ' 機能      : 画面終了処理（F12 キー押下時処理）
    '
    ' 引数      :
    '
    ' 機能説明  : 画面終了処理（F12 キー押下時処理）
    '
    ' 備考      :
    '
    '*************************************************************************************
    Private Sub frmZaiKaYosanKanriOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, unlike Shift+F12, which closes every form.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region " システム全終了処理（Shift+F12 キー押下時処理）"
    '*************************************************************************************
    ' 機能      : システム全終了処理（Shift+F12 キー押下時処理）
    '
    ' 引数      :
    '
    ' 機能説明  : システム全終了処理（Shift+F12 キー押下時処理）
    '
    ' 備考      :
    '
    '*************************************************************************************
    Private Sub frmZaiKaYosanKanriOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            '入力チェック
            If Not MyBase.Validate() Then
                Return
            End If
            ' All forms are closed only after this form's validation passes. A failed validation
            ' leaves everything open.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

    '*************************************************************************************
    ' 機能      : 出力様式に従って選択項目を制御する。
    '
    ' 引数      :
    '
    ' 機能説明  : 出力様式の予算管理表用紙区分を取得し、値に応じてグループコードを制御する。
    '             「白紙」の場合、グループコードを「白紙」のものとする。
    '             「様式指定用」の場合、グループコードを「様式指定用」のものとする。
    '
    ' 備考      :
    '*************************************************************************************
#Region " 指示画面でグループコードの制御を行う "

    Private Sub YosanKanriOutputData()
        Dim ZaiFwPrintStyleInputLogic As New ZaiFw2PrintStyleInputBusinessLogicGW()
        ' Only the first row of the output style data is consulted.
        Dim styleData = DirectCast(ZaiFwPrintStyleInputLogic.GetData(Me.UserContext), ZaiFw2PrintStyleInputResultData)
        ZaiFwPrintStyleInputLogic = Nothing

        ' "0" selects the plain-paper group and "1" selects the form-paper group. Any other value
        ' leaves the group code as it was.
        If styleData.ZaiOutputStyleData.M_ZaiOutputStyle(0).YosanKanriHyoPaperKbn.Equals(YoshiHakushi) Then '0:白紙
            ' Split() with no arguments splits on white space, so each constant becomes a
            ' one-element array.
            Me.GetReportList(Group0.Split())
        ElseIf styleData.ZaiOutputStyleData.M_ZaiOutputStyle(0).YosanKanriHyoPaperKbn.Equals(YoshiForm) Then  '1:様式指定用
            Me.GetReportList(Group1.Split())
        End If

    End Sub

#End Region

    '*************************************************************************************
    ' 機能      : 画面の入力チェックを行う
    '
    ' 引数      : 
    '
    ' 機能説明  : バリデータにて入力チェック後に該当チェックを行う
    '
    ' 備考      :
    '
    '*************************************************************************************
#Region " 入力チェック "

    ''' <summary>
    ''' Returns True when an input error is found and False when every check passes, which is why
    ''' the F9 handler prints only on False. The checks run in order and stop at the first failure.
    ''' Each failure closes the progress display, marks the offending month control, shows one
    ''' message and moves focus there.
    ''' </summary>
    Private Function IsValidInputData() As Boolean

        ' チェック前のエラーをクリアする
        uclFromOutputMonth.ClearError()
        ' Error marks from an earlier attempt are cleared first, so only the current failure stays
        ' marked.
        uclToOutputMonth.ClearError()

        '月数算出用ロジック
        Dim logic As New ZaiFwTsukisuCalcLogicGW()

        ' ※1 月の範囲指定に間違いがある場合、エラーとする
        If uclFromOutputMonth.Value Is Nothing Then
            '  例）期が指定されていない場合（未指定項目として）
            ' 終了処理
            CloseProgress()

            ' An empty From month is rejected before the range check, which needs a value to
            ' convert to Integer.
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        End If

        '※2  事業年度範囲(1～12)の範囲内の月以外が、入力された場合、エラーとする
        If Not logic.HasTsukiInputCheck(MyBase.UserContext, Me.m_Kikbn, CType(uclFromOutputMonth.Value, Integer)) Then
            ' 終了処理
            CloseProgress()

            ' The From month is range-checked against the period kind in m_Kikbn, so the same
            ' month number can pass for one period kind and fail for the other.
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, ErrJigyonendoHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        End If

        ' ※1 月の範囲指定に間違いがある場合、エラーとする
        If uclToOutputMonth.Value Is Nothing Then
            '  例）期が指定されていない場合（未指定項目として）
            ' 終了処理
            CloseProgress()

            ' The To month gets the same empty check and range check as From.
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        '※2  事業年度範囲(1～12)の範囲内の月以外が、入力された場合、エラーとする
        If Not logic.HasTsukiInputCheck(MyBase.UserContext, Me.m_Kikbn, CType(uclToOutputMonth.Value, Integer)) Then
            ' 終了処理
            CloseProgress()

            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, ErrJigyonendoHanni, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If

        '※3 月From＞月Toの場合エラー
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            ' 終了処理
            CloseProgress()
            ' The order check compares the month counts from GetTsukisu, not the raw month values.
            ' For example, counts From 5 and To 3 fail because 3 < 5, while equal counts pass as a
            ' single month.
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        End If
        ' Reached only when both months are present, in range and in order.
        Return False
    End Function

#End Region

    '*************************************************************************************
    ' 機能      : ガイド選択後、次のコントロールへ移動する
    '
    ' 引数      : selectData :   選択データ
    '
    ' 機能説明  :
    '
    ' 備考      :
    '*************************************************************************************
#Region " 画面遷移処理 "
    Private Sub uclOutputMonth_GuideSelected(selectData As DataSet) Handles uclFromOutputMonth.GuideSelected, uclToOutputMonth.GuideSelected
        ' After a month is picked from the guide, focus moves forward to the next tab stop,
        ' looking into nested controls and wrapping past the last one.
        SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

#End Region


End Class
