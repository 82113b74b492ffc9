''' <summary>
''' 【在庫】日計表出力
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.0")> _
Partial Public Class frmZaiSwNikkeiHyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase


    ''' <summary>
    ''' Holder received through DataHolder at load; the F9 handler reads the slip date and the
    ''' detail rows from it, so it stays Nothing if load fails before it is assigned, and F9 then
    ''' fails inside its own Try.
    ''' </summary>
    Private nikkeiHyoData As ZaiSwNikkeiHyoOutputHolder


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     コンストラクタ
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームロード時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>
    ''' フォームロード時のイベント
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiSwNikkeiHyoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If DataHolder is not a ZaiSwNikkeiHyoOutputHolder, the CType throws, the error message
        ' below is shown, and nikkeiHyoData is left unset.
        Try

            '画面パラメータをフォームのDataHolderから取得
            Dim pFormParam As ZaiSwNikkeiHyoOutputHolder = CType(Me.DataHolder, ZaiSwNikkeiHyoOutputHolder)

            '呼ばれは在庫メニューかどうかチェック
            If pFormParam.IsFromZaiMenu = False Then
                'SF12:終了はディセーブル
                Me.uclFunction.SF12Enabled = False
                ' The label is cleared as well as disabling the key, so when the screen is not
                ' opened from the inventory menu the SF12 slot shows nothing rather than a
                ' greyed-out caption.
                Me.uclFunction.SF12KeyText = String.Empty
            End If

            ' Assigned only after the menu check succeeds, so a failure in that check also leaves
            ' the field empty.
            Me.nikkeiHyoData = pFormParam

        Catch ex As Exception

            ' The last argument is False, as in every handler here, and the exception is not
            ' rethrown, so the form stays open after a load error.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("日計表出力画面起動時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F9:出力開始
    ''' </summary>
    ''' <remarks>
    ''' F9:出力開始
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiSwNikkeiHyoOutput_F9KeyDown() Handles Me.F9KeyDown

        Try

            'DataHolder作成
            Dim pParam As New Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwNikkeiHyoOutputData

            ' The request carries only these two values taken unchanged from the holder; nothing
            ' on the screen is read here.
            pParam.DenpyoDate = Me.nikkeiHyoData.DenpyoDate
            pParam.NikkeiHyoOutputMeisai = Me.nikkeiHyoData.NikkeiHyoOutputMeisai

            ' The gateway builds the report data from the user context and the request; its result
            ' is cast to ZaiSwNikkeiHyoOutputResultData, and a different type throws and is
            ' reported by the Catch below.
            Dim zaiSwNikkeiHyoOutputCreateLogicGW As New ServiceGateway.ZaiSwNikkeiHyoOutputCreateLogicGW

            'レポート用のデータを作成
            Dim pResult As Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwNikkeiHyoOutputResultData _
                = CType(zaiSwNikkeiHyoOutputCreateLogicGW.CreateReportData(Me.UserContext, pParam), Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwNikkeiHyoOutputResultData)

            'レポート出力の為のクラス
            Dim printParam As New Jalnorex.Ixvorio.Framework.Report.Engine.PrintShijiDataInfo
            'レポートデータ追加
            printParam.Add("ZaiSwNikkeiHyoOutputEdit", Nothing, pResult)

            'レポート出力処理をコール
            Me.ReportStartCallingAuto(printParam)

        Catch ex As Exception

            ' Any failure in building the request, creating the data or starting the report ends
            ' here, so no report is started.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F12:終了
    ''' </summary>
    ''' <remarks>
    ''' F12:終了
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiSwNikkeiHyoOutput_F12KeyDown() Handles Me.F12KeyDown

        Try

            ' Close affects only this form, unlike SF12, which goes through FormController to
            ' close all forms.
            Me.Close()

        Catch ex As Exception

            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     SF12:全終了
    ''' </summary>
    ''' <remarks>
    ''' SF12:全終了
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles Me.SF12KeyDown

        ' This key is reachable only when the load handler left SF12 enabled, that is, when the
        ' screen was opened from the inventory menu.
        Try

            'フォームコントローラをコール
            Jalnorex.Ixvorio.Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception

            ' If AllClose throws partway, the message is shown and nothing is retried.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try

    End Sub


End Class
