' When the report starts, the output info's Customize object is cast to the result data, and one
' detail report is added for each non-empty entry of NikiHikakuSonnekiMeisaiDs. HairetsuNumber is
' set to that entry's index just before each AddDocument call.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 二期比較損益計算書のコントロールクラス
''' </summary>
<ClassVersion("1.5.0")> _
Public Class ZaiGtNikiHikakuSonnekiOutputEditControl
    Inherits AREditControllerBase

    ''' <summary>
    ''' 帳票作成開始時に呼ばれます
    ''' </summary>
    ''' <param name="sender">イベントの送信オブジェクト</param>
    ''' <param name="e">イベント引数（このイベントでは使用しません）</param>
    Private Sub ZaiGtNikiHikakuSonnekiOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' 出力情報オブジェクトを取得
        Dim data As ZaiGtNikiHikakuSonnekiOutputResultData = DirectCast(Me.OutputInfo.Customize, ZaiGtNikiHikakuSonnekiOutputResultData)

        ' 二期比較損益計算書のデータに基づいてページを作成
        For i As Integer = 0 To data.NikiHikakuSonnekiMeisaiDs.Length - 1

            ' Entries with a zero detail count are skipped. For example, counts 5, 0, 2 add two
            ' documents, at indexes 0 and 2.
            If 0 < data.NikiHikakuSonnekiMeisaiDs(i).C_ZaiNikiHikakuSonnekiMeisai.Count Then

                ' 配列番号（枝番）を設定
                data.HairetsuNumber = i

                ' A new edit instance is made for every entry, while the one data object's
                ' HairetsuNumber is overwritten on each loop.
                Dim ed As New ZaiGtNikiHikakuSonnekiOutputEdit

                '明細レポート(説)
                Me.AddDocument(ed, Me.OutputInfo)
            End If
        Next

    End Sub

End Class
