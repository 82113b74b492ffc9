' Picks one of three report editors from the industry code in the output data and passes the same
' report engine and output info to it. This control draws nothing itself. It creates the chosen
' editor, gives it this control's UserContext, and then calls that editor's OutputEdit.
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 【BM】経営内容調査表（個別）
''' </summary>
''' <remarks>業種区分に応じた経営内容調査表を自動選択します。</remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbKeieiNaiyoShirabeOutputEditControl
    Inherits ZaiFwEditBase

    ' 【PAPMD-266】業種区分
    Const Ippan = "0"       ' 一般
    ''' <summary>
    ''' GyoshuKbn is compared as a string against these three codes. Any other value, including
    ''' Nothing, matches no Case, so no editor runs and the report gets no content from this call.
    ''' </summary>
    Const Igyo = "1"        ' 医業類似行為
    Const Kensetsugyo = "2" ' 建設業

    ''' <summary>
    ''' 日本語PDF帳票出力
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks>引数で渡されたReportをそのまま利用するため</remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim reportData As ZaiKbKeieiNaiyoShirabeOutputResultData = _
            CType(info.Customize, ZaiKbKeieiNaiyoShirabeOutputResultData)

        Select Case reportData.GyoshuKbn
            Case Ippan
                ' Pattern.Aの帳票編集
                Dim edit As New ZaiKbKeieiNaiyoShirabeOutputEdit()
                ' Each editor is a new instance, so UserContext is assigned before its OutputEdit
                ' runs.
                edit.UserContext = UserContext
                edit.OutputEdit(report, info)
            Case Igyo
                ' 【PAPMD-266】Pattern.Cの帳票編集
                Dim edit As New ZaiKbIgyoKeieiNaiyoShirabeOutputEdit()
                edit.UserContext = UserContext
                edit.OutputEdit(report, info)
            Case Kensetsugyo
                ' 【PAPMD-266】Pattern.Bの帳票編集
                Dim edit As New ZaiKbKensetsuKeieiNaiyoShirabeOutputEdit()
                edit.UserContext = UserContext
                edit.OutputEdit(report, info)
        End Select

    End Sub

End Class
