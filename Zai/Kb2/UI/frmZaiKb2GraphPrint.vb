' Print dialog for one graph report: the constructor stores the edit class with the graph images
' in m_Info and lists that report, and F9 passes m_Info to ReportStartCallingAuto. Only the 部数
' field (Etc1) is shown; the submission, copy and page-side options are hidden.
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' グラフ画面の印刷指示: 出力の種類を選び、F9 でグラフの帳票(075、グラフの画像とデータ)を出力します。
''' </summary>
Public Class frmZaiKb2GraphPrint
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Filled once in the constructor and reused if F9 is pressed again.
    ''' </summary>
    Private ReadOnly m_Info As New PrintShijiDataInfo()

    Public Sub New(ByVal editClassName As String, ByVal title As String, ByVal images As List(Of Jalnorex.Ixvorio.Framework.UI.GraphImageDataHolder))
        MyBase.New()
        Me.Name = "frmZaiKb2GraphPrint"
        Me.Text = title & "印刷"
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.TeishutsuVisible = False
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        m_Info.Add(editClassName, Nothing, images)
        GetReportList(New PrintShijiManualSettingInfo() {New PrintShijiManualSettingInfo() With {.ClassNameOmote = editClassName, .FormName = title, .Etc1Use = True}}, True)
    End Sub

    Private Sub frmZaiKb2GraphPrint_F9KeyDown() Handles Me.F9KeyDown
        Try
            ReportStartCallingAuto(m_Info)
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKb2GraphPrint_F12KeyDown() Handles Me.F12KeyDown
        Me.Close()
    End Sub

End Class
