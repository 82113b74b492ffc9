' Builds the three-period comparison profit-and-loss report at report start by reading the
' customized output result and adding one edit document per non-empty detail dataset, writing that
' dataset's array index onto the shared result object just before each edit is added.
Imports Jalnorex.Ixvorio.Zai.Bm.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.2.0")> _
Public Class ZaiBmSankiHikakuSonnekiOutputEditControl
    Inherits Global.Jalnorex.Ixvorio.Framework.Report.Engine.AREditControllerBase

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' レポートエディットコントロール開始処理
    ''' </summary>
    Private Sub ZaiBmSankiHikakuSonnekiOutputEditControl_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        '出力情報取得
        Dim result As ZaiBmSankiHikakuSonnekiOutputResultData = _
            DirectCast(Me.OutputInfo.Customize, ZaiBmSankiHikakuSonnekiOutputResultData)


        ' With three datasets where index 1 has no detail rows, edits are added for indexes 0 and
        ' 2; an empty array adds none.
        For hairetsuNumber As Integer = 0 To result.SankiHikakuSonnekiMeisaiDs.Length - 1 Step 1
            '出力データが存在する場合のみ
            If 0 < result.SankiHikakuSonnekiMeisaiDs(hairetsuNumber).C_ZaiBumonSankiHikakuSonnekiOutputMeisai.Count Then

                '配列番号を設定
                result.HairetsuNumber = hairetsuNumber

                '三期比較損益エディット作成
                Dim Edit As New ZaiBmSankiHikakuSonnekiOutputEdit
                '出力情報を追加
                AddDocument(Edit, Me.OutputInfo)
            End If
        Next

    End Sub

End Class
