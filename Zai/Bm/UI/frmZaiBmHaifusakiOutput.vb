' A print-instruction screen for the department allocation list, built on the framework print base
' form. On load it registers the report group "BmHaifusaki". F9 asks a service gateway for report
' data. It then either reports that there is no data or passes the data to the report engine. F12
' closes this screen, and SF12 closes every screen through the form controller.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway

''' <summary>
''' 部門別配賦先一覧表出力画面です.
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class frmZaiBmHaifusakiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " クラス内クラス定義 "

#End Region

#Region " クラス内定数定義 "

#End Region

#Region " クラス内変数定義 "

#End Region

#Region " イベント処理 "
    ''' <summary>
    ''' 画面Loadイベントを定義します
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiBmHaifusakiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '帳票のグループコードをセットする
            Me.GetReportList(New String() {"BmHaifusaki"})

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーF9が押下された時に処理を行います.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiBmHaifusakiOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            Dim resultData As ZaiBmHaifuShukeiOutputResultData = New ZaiBmHaifuShukeiOutputResultData
            Dim pF9Print As PrintShijiDataInfo
            Dim cmmZaiBmHaifuShukeiOutputCreateLogicGW As New ZaiBmHaifuShukeiOutputCreateLogicGW()
            '帳票データを設定
            pF9Print = New PrintShijiDataInfo()
            'デフォルトで1を指定
            Dim companyCode As Integer = 1
            ' The company code is fixed at 1 for every request made from this screen.
            resultData = cmmZaiBmHaifuShukeiOutputCreateLogicGW.CreateReportData(UserContext, companyCode)
            cmmZaiBmHaifuShukeiOutputCreateLogicGW = Nothing

            ' A false flag means there is nothing to print: the user gets the no-data message and
            ' no report is started.
            If resultData.OutputDataFlg = False Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
            Else
                '帳票に渡すパラメタを設定する
                pF9Print.Add("ZaiBmHaifusakiOutputEdit", CType(Nothing, DataSet), resultData)

                Me.ReportStartCallingAuto(pF9Print)
            End If

            resultData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーF12が押下された時に処理を行います.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiBmHaifusakiOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーSF12が押下された時に処理を行います.
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiBmHaifusakiOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Unlike F12, this closes every open screen, not only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
