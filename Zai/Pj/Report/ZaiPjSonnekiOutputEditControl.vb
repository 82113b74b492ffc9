' When the report starts, this walks every month count from the start month count to the end month
' count. For each month it loops over the selected output target categories and picks the
' unfinished or finished detail dataset. It adds one document for that month only when that
' dataset has rows for it. Along the way it overwrites the category and start month count on the
' shared output info.
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕掛プロジェクト損益計算明細表用編集コントロールクラスです。
''' </summary>
<ClassVersionAttribute("1.7.0")>
Public Class ZaiPjSonnekiOutputEditControl
    Inherits AREditControllerBase

    '出力対象区分
    Private Const Misei As Integer = 0
    Private Const Kansei As Integer = 1
    Private Const MiseiKansei As Integer = 2

    ''' <summary>
    ''' レポート出力開始イベントハンドルメソッドです。
    ''' </summary>
    Private Sub ZaiPjSonnekiOutputEditControl_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        Dim OutputInfo As ZaiPjSonnekiOutputResultData = DirectCast(Me.OutputInfo.Customize, ZaiPjSonnekiOutputResultData)

        Dim SonnekiOutputMeisaiDs As CZaiPjSonnekiOutputMeisaiData
        Dim SonnekiOutputEdit As ZaiPjSonnekiOutputEdit

        '月数
        Dim Tsukisu As Integer = OutputInfo.ToTsukisu() - OutputInfo.FromTsukisu()

        '処理開始月対象区分の設定
        Dim OutputTargetKbnF As Integer = OutputInfo.OutputTargetKbn()
        Dim OutputTargetKbnT As Integer = OutputInfo.OutputTargetKbn()

        ' The combined value is widened to the range 0 to 1, so both categories are output; any
        ' other value gives a single pass.
        If (OutputInfo.OutputTargetKbn() = MiseiKansei) Then
            OutputTargetKbnF = Misei
            OutputTargetKbnT = Kansei
        End If

        ' The range is inclusive: a start of 3 and an end of 5 give a difference of 2, which means
        ' three passes.
        For i As Integer = 0 To Tsukisu

            For OutputTargetKbn As Integer = OutputTargetKbnF To OutputTargetKbnT
                '出力情報の設定
                OutputInfo.OutputTargetKbn() = OutputTargetKbn

                '明細データの取得
                If (OutputInfo.OutputTargetKbn = Misei) Then
                    SonnekiOutputMeisaiDs = OutputInfo.MiseiSonnekiOutputMeisaiDs()
                Else
                    SonnekiOutputMeisaiDs = OutputInfo.KanseiSonnekiOutputMeisaiDs()
                End If

                '採用月毎にレポートを作成
                If (SonnekiOutputMeisaiDs.C_ZaiPjSonnekiOutputMeisai.Select(String.Format("Tsukisu = {0}", OutputInfo.FromTsukisu)).Length > 0) Then
                    SonnekiOutputEdit = New ZaiPjSonnekiOutputEdit
                    AddDocument(SonnekiOutputEdit, Me.OutputInfo)
                End If
            Next

            ' Advancing this moves the month filter forward.
            OutputInfo.FromTsukisu() += 1

        Next

    End Sub
End Class
