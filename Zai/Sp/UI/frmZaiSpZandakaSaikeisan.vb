' Shows a form where the user picks a start month and runs a balance recalculation through
' ZaiFw2ZandakaCalcLogicGW. On load it fills read-only labels from the user context's fiscal-year
' dates, closing month and day, and from the first row of the basic-info data returned by
' ZaiFwBasicInfoLogicGW. F10 validates the input, checks the month range, runs the recalculation
' under a progress display and closes the form. SF2 and SF3 page the guide of the focused month
' editor, and they are enabled only while uclStartMonth holds focus, through its Enter and Leave
' handlers.
Imports System
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

''' <summary>
''' 残高再計算画面クラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiSpZandakaSaikeisan
	Inherits frmZaiFwFormBase

    ''' <summary>
    ''' Labels for the SF2 and SF3 keys, set by uclStartMonth_Enter and cleared to an empty string
    ''' by uclStartMonth_Leave.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

#Region " 変数 "

    ''' <summary>会社基本情報</summary>
    Private basicInfo As ZaiBasicInfoData
#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

    End Sub

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' Form Load イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both helpers are local and are set to Nothing in Finally whether or not loading fails.
        Dim Service As New ZaiFwBasicInfoLogicGW
        Dim dateUtil As New DateUtil

        Try
            '事業年度（自）の処理
            Dim frDate As Date = Me.UserContext.Komonsaki.FromJigyoNendo
            Dim frJap As JapaneseEra = dateUtil.ToJapaneseEra(frDate)
            ' Each part of the converted date goes into one label text, so an era value "X" with
            ' year 5, month 4 and day 1 gives "X5年4月1日".
            Me.lblFromJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日", frJap.Era, frJap.Year, frJap.Month, frJap.Day)

            '事業年度（至）の処理
            Dim toDate As Date = Me.UserContext.Komonsaki.ToJigyoNendo
            Dim toJap As JapaneseEra = dateUtil.ToJapaneseEra(toDate)
            Me.lblToJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日", toJap.Era, toJap.Year, toJap.Month, toJap.Day)

            Me.lblShimebiMonth.Text = Strings.RSetFormat(Me.UserContext.Komonsaki.ShimebiMonth, "##", 2)
            Me.lblShimebiDay.Text = Strings.RSetFormat(Me.UserContext.Komonsaki.ShimebiDay, "##", 2)

            Me.basicInfo = Service.GetBasicInfoData(Me.UserContext)
            ' Only row 0 is read, so an empty result fails here and is reported through the Catch
            ' below instead of leaving the form half filled.
            Me.lblShiwakeInputKaishiTsuki.Text = Strings.RSetFormat(Me.basicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, "##", 2)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Load処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Service = Nothing
            dateUtil = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 残高再計算実行
    ''' </summary>
	''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            '入力検証
            If Not Validate() Then
                Return
            End If

            ShowProgress()

            ' A month count of -1 is treated as an out-of-range month: the progress display is
            ' closed, the editor is marked in error, a message is shown and nothing is
            ' recalculated.
            If uclStartMonth.GetTsukisu() = -1 Then
                CloseProgress()
                Me.uclStartMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
                Return
            End If

            Dim zandakaLogic As New ZaiFw2ZandakaCalcLogicGW
            ' CInt is applied to the editor's Value, so a value that cannot convert throws, and
            ' the Catch reports it without the success message or the close.
            zandakaLogic.ZandakaReCalc(Me.UserContext, CInt(uclStartMonth.Value), "18", Nothing, Nothing, 0)

            CloseProgress()

            ' The completion message is shown only after ZandakaReCalc returns without throwing,
            ' and the form closes right after it.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")

            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンがクリックされた時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' This runs on every path, so the progress display is also closed when validation
            ' passes but the recalculation throws.
            CloseProgress()
        End Try

    End Sub

    ''' <summary>
    ''' 終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' UseValid is cleared on the start-month editor before the form closes; SF12 does the
            ' same before closing every form.
            Me.uclStartMonth.UseValid = False
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF2:案内
    ''' 前進イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' When focus is on any other control the key does nothing; True pages the guide
            ' forward, and SF3 passes False to page it back.
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                Dim tsukiComp As ZaiFwTsukiAppointTextEditor = DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                tsukiComp.PageScroll(True)
            End If
        Catch ex As System.Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内
    ''' 後退イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                Dim tsukiComp As ZaiFwTsukiAppointTextEditor = DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                tsukiComp.PageScroll(False)
            End If
        Catch ex As System.Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:すべて閉じるイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            Me.uclStartMonth.UseValid = False
            ' Closes all forms through the shared FormController, not only this one.
            FormController.Instance.AllClose()
        Catch ex As System.Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 開始月にフォーカスが移った時に実行されます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclStartMonth_Enter(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles uclStartMonth.Enter
        Try
            'F2,F3 の設定
            uclBaseFunction.SF2KeyText = SF2Text
            ' The keys are enabled only while the start-month editor has focus, which matches the
            ' check on ActiveControl in the SF2 and SF3 handlers.
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF3KeyText = SF3Text
            uclBaseFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("開始月にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 開始月からフォーカスが外れる時に実行されます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclStartMonth_Leave(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles uclStartMonth.Leave
        ' Clearing the text and disabling both keys on leave keeps SF2 and SF3 unavailable while
        ' any other control has focus.
        Try

            '共通機能.SF2キーテキストを String.Empty に設定する 
            uclBaseFunction.SF2KeyText = String.Empty
            '共通機能.SF2キー制御を False に設定する
            uclBaseFunction.SF2Enabled = False
            '共通機能.SF3キーテキストを String.Empty に設定する 
            uclBaseFunction.SF3KeyText = String.Empty
            '共通機能.SF3キー制御を False に設定する
            uclBaseFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("開始月からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
