' Dispatches one output request to up to two report editors. OutputEdit casts info.Customize to
' the business data. Each output flag that equals 0 makes it create the matching editor, give it
' this control's UserContext and run it on the same report and info. The first editor therefore
' always writes before the second.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine

<ClassVersionAttribute("1.0.0")>
Public Class ZaiGtEigyoShushihyoOutputEditControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

#Region "変数"

    ''' <summary>クラス名</summary>
    Private Const ClassName As String = "ZaiGtEigyoShushihyoOutputEditControl"

    '取得データ
    Private customInfo As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtEigyoShushihyoOutputResultData
#End Region

    ''' <summary>印刷処理を行う</summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        '業務データ取得
        customInfo = DirectCast(info.Customize, Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtEigyoShushihyoOutputResultData)

        ' The two checks are independent. With both flags 0 both editors write in turn, and with
        ' neither flag 0 nothing is output.
        If customInfo.EigyoShushihyoOutputKbn.Equals(0) = True Then
            Dim editTarget As New ZaiGtEigyoShushihyoOutputEdit

            '単独出力時は、自分設定したのを使う
            editTarget.UserContext = Me.UserContext
            editTarget.OutputEdit(Report, info)
        End If

        If customInfo.EigyoShushihyo2OutputKbn.Equals(0) = True Then
            Dim editTarget As New ZaiGtEigyoShushihyo2OutputEdit

            '単独出力時は、自分設定したのを使う
            editTarget.UserContext = Me.UserContext
            editTarget.OutputEdit(Report, info)
        End If

    End Sub

End Class
