' A menu form that takes a client-level exclusion lock when it loads and gives it up when it
' closes. Load fills exParam from UserContext with a new GUID and registers the lock. If
' registration fails, the form hides and closes itself. Otherwise it sets the header text from the
' data holder. Each menu button opens the form named by its FormID, passing on the same data
' holder. hasExclusion links Load to Closing so that the lock is released only if it was taken.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data


Public Class frmZaiFwKamokuTaikeiMenu
    Inherits MenuBase

    ''' <summary>
    ''' Filled once in Load and reused unchanged by ReleaseExclusion, so the release carries the
    ''' same GUID and IDs as the registration.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Becomes True only after SetExclusion succeeds, which keeps a failed registration from ever
    ''' being released.
    ''' </summary>
    Private hasExclusion As Boolean

    Public Sub New()
        hasExclusion = False

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#Region "イベント"
    ''' <summary>
    ''' フォームロードのイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントアグリケータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwKamokuTaikeiMenu_Load(
            ByVal sender As System.Object,
            ByVal e As System.EventArgs) Handles MyBase.Load

        'Exg排他【start】

        '排他する情報を格納
        exParam.ExclusionGuid = Guid.NewGuid().ToString
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "ZaiC"


        '排他処理
        If Not Me.SetExclusion Then
            '排他失敗の場合は終了
            WindowState = FormWindowState.Minimized
            ' The form is hidden before CloseMe so it never appears. Closing then runs with
            ' hasExclusion still False, so nothing is released.
            Hide()
            CloseMe()
            ' Skips the header setup, which only runs once the lock is held.
            Return
        Else
            hasExclusion = True
        End If

        'Exg排他【end】

        Dim holder As GeneralDataHolder = CType(Me.DataHolder, GeneralDataHolder)

        uclBaseHeader.IsDisplayKomonInfo = False
        ' Joins GeneralData items 1 and 4 with a space, so the holder must contain at least five
        ' items.
        uclBaseHeader.GyomuName = holder.GeneralData(1).ToString + " " + holder.GeneralData(4).ToString
    End Sub

    ''' <summary>
    ''' メニュー押下イベント（画面遷移）
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベントアグリケータ</param>
    ''' <remarks></remarks>
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKamokuInput.Click, btnTekiyoInput.Click, btnSyuturyokuSetteiInput.Click, btnKoteiHiritsuInput.Click
        Dim Holder As GeneralDataHolder = CType(Me.DataHolder, GeneralDataHolder)
        ' Only the four menu buttons use this handler. Each button's FormID picks the form that is
        ' opened in the "Zai" area with this form's holder.
        Dim Btn As JalnorexMenuButton = CType(sender, JalnorexMenuButton)
        UIUtil.OtherFormOpenByCommon("Zai", Btn.FormID, Me, Holder)
    End Sub

    ''' <summary>
    ''' F12：閉じるボタン押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFwKamokuTaikeiMenu_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            ' Any error from Close is rethrown wrapped, with the original as the inner exception.
            Throw New Pap05Exception("ボタンKeyDownの処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shift + F12：全フォームを閉じる(終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFwKamokuTaikeiMenu_SF12KeyDown() Handles Me.SF12KeyDown
        FormController.Instance.AllClose()
    End Sub

    ''' <summary>
    ''' クローズ前イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwKamokuTaikeiMenu_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        'Exg排他【start】
        If hasExclusion Then
            '排他解除処理          
            Me.ReleaseExclusion()
            ' Cleared so that a later Closing does not release the lock a second time.
            hasExclusion = False
        End If
        'Exg排他【end】
    End Sub
#End Region

#Region "排他処理"
    ''' <summary>
    ''' 排他をセットします
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetExclusion() As Boolean

        '排他処理
        Dim exController As New ExclusionController
        Dim result As ExclusionResultData = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Komonsaki, False)

        ' On failure the message is shown here, and Load does the closing.
        If result.CheckResult = False Then
            '既に情報が存在する場合はメッセージを上げて画面を終了します。
            UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
        End If

        Return result.CheckResult
    End Function

    ''' <summary>
    ''' 排他を解除します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()

        '排他解除処理
        Dim exController As New ExclusionController
        exController.ExclusionRelease(UserContext, exParam, True)
    End Sub
#End Region

End Class
