' Picks one of three edit classes by the industry code in the passed result data, hands it this
' control's user context and lets it fill the report.
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 営業内容調べの帳票編集コントロール。経営分析の一括出力（frmZaiKbKeieiBunsekiOutput）が
''' ZaiKbEigyoNaiyoShirabeOutputResultData を渡す。業種区分で一般・医業類似・建設業の編集クラスを選ぶ
''' （ZaiKbKeieiNaiyoShirabeOutputEditControl と同じ分け方）。
''' </summary>
Public Class ZaiKbEigyoNaiyoShirabeOutputEditControl
    Inherits ZaiFwEditBase

    ' 業種区分
    Const Ippan = "0"       ' 一般
    Const Igyo = "1"        ' 医業類似行為
    Const Kensetsugyo = "2" ' 建設業

    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Customize must hold this result type, because any other type makes the cast throw.
        Dim reportData As ZaiKbEigyoNaiyoShirabeOutputResultData = _
            CType(info.Customize, ZaiKbEigyoNaiyoShirabeOutputResultData)

        ' A code other than "0", "1" or "2" matches no case, so nothing is written to the report
        ' and no error is raised.
        Select Case reportData.GyoshuKbn
            Case Ippan
                Dim edit As New ZaiKbEigyoNaiyoShirabeOutputEdit()
                ' The context is set before OutputEdit runs, so the chosen editor works under the
                ' same user as this control.
                edit.UserContext = UserContext
                edit.OutputEdit(report, info)
            Case Igyo
                Dim edit As New ZaiKbIgyoEigyoNaiyoShirabeOutputEdit()
                edit.UserContext = UserContext
                edit.OutputEdit(report, info)
            Case Kensetsugyo
                Dim edit As New ZaiKbKensetsuEigyoNaiyoShirabeOutputEdit()
                edit.UserContext = UserContext
                edit.OutputEdit(report, info)
        End Select

    End Sub

End Class
