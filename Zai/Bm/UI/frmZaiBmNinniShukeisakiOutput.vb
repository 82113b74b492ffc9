' Print-instruction screen that loads the report list keyed "BmNinniShukeisaki" and produces it on
' F9, while F12 closes this form and SF12 closes every form through FormController. On F9 the
' output gateway builds report data with print type 2. If OutputDataFlg is False, the user gets a
' no-data message and nothing is printed. Otherwise the data is wrapped in a PrintShijiDataInfo
' and passed to ReportStartCallingAuto. Each handler reports its own exceptions through
' UIUtil.ShowErrorMessage rather than letting them escape.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway

''' <summary>
''' 部門別任意集計先一覧表出力
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.1")> _
Public Class frmZaiBmNinniShukeisakiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "部門別任意集計先一覧表Load"
        Private Sub frmZaiBmNinniShukeisakiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
            Try
                'リスト設定
                Dim [type](0) As String
                ' The one-element array is the key handed to GetReportList to fill the report
                ' list.
                [type](0) = "BmNinniShukeisaki"
                GetReportList([type])
                '印刷指示項目のタブ設定を行う
                optPrintOut.TabIndex = 0
                optPreview.TabIndex = 1
                optPdf.TabIndex = 2
                optSinglePage.TabIndex = 3
                optMultiPage.TabIndex = 4
                ' Tab order runs through the output options (print, preview, PDF), then the page
                ' options, then the report list.
                ReportListSheet.TabIndex = 5
            Catch ex As Exception
                UIUtil.ShowErrorMessage("部門別任意集計先一覧表出力を読込む時の処理でエラーが発生しました。", ex)
            End Try
        End Sub
#End Region

#Region "部門別任意集計先一覧表プレビュー処理"
    ''' <summary>
    ''' プレビュー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNinniShukeisakiOutput_F9KeyDown() Handles Me.F9KeyDown
            Try
            '集計表形式の判定
            Dim ninniShukeiOutputLogic As New ZaiBmHaifuShukeiOutputCreateLogicGW
            ' Print type 2 is passed unchanged to CreateReportData to select which data it builds.
            Dim printType As Integer = 2

            '========================================
            'データのセットを行う権利を所有する
            '========================================
            Dim data As ZaiBmHaifuShukeiOutputResultData
            data = ninniShukeiOutputLogic.CreateReportData(UserContext, printType)

            'インスタンスの開放
            ninniShukeiOutputLogic = Nothing

            '"対象データが存在しません。"
            If data.OutputDataFlg = False Then
                ' Returning here means the report engine is never called when there is no data, so
                ' no empty preview opens.
                Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
                data = Nothing
                Exit Sub
            End If

            '印刷データのIO（Input/Ouput）
            Dim dataInfo As New PrintShijiDataInfo
            ' The data is keyed by the edit name "ZaiBmNinniShukeisakiOutputEdit" with Nothing in
            ' the middle argument; this container is all ReportStartCallingAuto receives.
            dataInfo.Add("ZaiBmNinniShukeisakiOutputEdit", Nothing, data)
            '印刷プレビュー表示
            ReportStartCallingAuto(dataInfo)

            'インスタンスの開放
            data = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "部門別任意集計先一覧表終了"
    ''' <summary>
    ''' 画面を閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNinniShukeisakiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' 画面を閉じます
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
#End Region

#Region "すべて終了"
    ' すべて終了
    Private Sub frmZaiBmNinniShukeisakiOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            ' Unlike F12, which closes only this form, this asks FormController to close every
            ' open form.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
#End Region

End Class
