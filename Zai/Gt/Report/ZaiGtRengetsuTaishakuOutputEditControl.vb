' Builds one report document per month that has detail data: on report start it takes the
' customize data from the output info, writes a running index into HairetsuNumber for each month,
' and adds a document whose edit class depends on KingakuTanni. On report end it drops the
' reference.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' [ZaiGtRengetsuTaishakuOutputEditControl] コントロールクラス
''' </summary>
''' <remarks>帳票設計ガイドにより仮IF。</remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtRengetsuTaishakuOutputEditControl
    Inherits AREditControllerBase

    Private customInfo As ZaiGtRengetsuTaishakuResultData

    Private Sub ZaiGtRengetsuTaishakuOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        customInfo = CType(Me.OutputInfo.Customize, ZaiGtRengetsuTaishakuResultData)

        Dim i As Integer = 0
        ' Counts only months with detail data, so with three headers where detail(1) is Nothing
        ' the two documents get 0 and 1.
        Dim hairetsuNum As Integer = 0

        ' The detail array is read with the header index, so when it is non-empty it must be at
        ' least as long as the header array.
        For i = 0 To customInfo.RengetsuTaishakuOutputHeaderDs.Length - 1

            ' 対象月データが存在する場合、インスタンスを作成する
            If (customInfo.RengetsuTaishakuOutputMeisaiDs.Length <> 0 AndAlso Not customInfo.RengetsuTaishakuOutputMeisaiDs(i) Is Nothing) Then
                Me.customInfo.HairetsuNumber = hairetsuNum
                Me.OutputInfo.Customize = Me.customInfo
                hairetsuNum += 1
                ' Any other KingakuTanni adds no document, but the counter has already advanced.
                If Me.customInfo.KingakuTanni = 0 Then
                    'Input画面で千円単位を選択された場合
                    Dim Edit As New ZaiGtRengetsuTaishakuOutputEdit
                    Me.AddDocument(Edit, Me.OutputInfo)

                ElseIf Me.customInfo.KingakuTanni = 1 Then
                    'Input画面で円単位を選択された場合
                    Dim Edit As New ZaiGtRengetsuTaishaku2OutputEdit
                    Me.AddDocument(Edit, Me.OutputInfo)

                End If
            End If
        Next

    End Sub

    Private Sub ZaiGtRengetsuTaishakuOutputEditControl_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        Me.customInfo = Nothing
    End Sub

End Class
