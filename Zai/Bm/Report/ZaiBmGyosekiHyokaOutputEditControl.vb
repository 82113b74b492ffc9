' Runs ZaiBmGyosekiHyokaOutputEdit once per header array index. HairetsuNumber on the shared
' customization object tells each new instance which index to print, or -1 for a single blank form
' when there are no header arrays.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.0.0")> _
Public Class ZaiBmGyosekiHyokaOutputEditControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase


    ''' <summary>印刷用固有データ</summary>
    Private customInfo As ZaiBmGyosekiHyokaOutputResultData

    ''' <summary>
    ''' 出力編集を行います.
    ''' </summary>
    ''' <param name="Report">レポート操作オブジェクト</param>
    ''' <param name="Info">出力情報アイテム</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Me.customInfo = CType(info.Customize, ZaiBmGyosekiHyokaOutputResultData)
        ' Reset to 0 so the loop starts at the first index; Edit reads this same object through
        ' info.Customize.
        customInfo.HairetsuNumber = 0

        If customInfo.GyosekiHyokaOutputHeaderDs Is Nothing OrElse customInfo.GyosekiHyokaOutputHeaderDs.Length = 0 Then

            Dim editClass As New ZaiBmGyosekiHyokaOutputEdit

            customInfo.HairetsuNumber = -1
            editClass.UserContext = Me.UserContext
            editClass.OutputEdit(Report, info)

        Else
            Dim counter As Integer
            For counter = 0 To customInfo.GyosekiHyokaOutputHeaderDs.Length - 1
                Dim editClass As New ZaiBmGyosekiHyokaOutputEdit

                editClass.UserContext = Me.UserContext
                editClass.OutputEdit(Report, info)
                ' Incremented after each call, so the next instance prints the next index.
                customInfo.HairetsuNumber += 1
            Next counter
        End If

    End Sub

End Class
