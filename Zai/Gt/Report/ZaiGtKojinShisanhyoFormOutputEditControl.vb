' Edits the form by looping over the customization data's header sets and, for each one, running
' up to three sub-editors selected by output flags. The customization data's array number stays
' equal to the loop counter and reaches each sub-editor through info.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' 個人財産の財産債務調書(2015年度以降)表面に関するクラスです
''' </summary>
<ClassVersion("10.1.0")>
Public Class ZaiGtKojinShisanhyoFormOutputEditControl

    Inherits ZaiFwEditBase

    Const ClassName As String = "ZaiGtKojinShisanhyoFormOutputEditControl"

    Dim customInfo As ZaiGtShisanhyoFormOutputResultData

#Region " Public methods "

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        'カスタマイズデータ
        customInfo = CType(info.Customize, ZaiGtShisanhyoFormOutputResultData)

        '帳票編集で使う配列番号
        customInfo.HairetsuNumber = 0
        ' An empty header array produces no editing.
        For hairetsuNumber = 0 To customInfo.ShisanhyoFormHeaderDs.Length - 1

            ' A flag value of 0 enables a part and any other value skips it; each pass creates a
            ' fresh editor that carries this control's UserContext.
            If customInfo.OutputTaiKbn.Equals(0) Then
                Dim taiOutputEdit As New ZaiGtKojinShisanhyoFormTaiOutputEdit
                taiOutputEdit.UserContext = UserContext
                taiOutputEdit.OutputEdit(Report, info)
            End If

            If customInfo.OutputSonKbn.Equals(0) Then
                Dim sonOutputEdit As New ZaiGtKojinShisanhyoFormSonOutputEdit
                sonOutputEdit.UserContext = UserContext
                sonOutputEdit.OutputEdit(Report, info)
            End If

            If customInfo.OutputMeisaiKbn.Equals(0) Then
                ' With OutputDataFlg False the detail is always edited; otherwise it is edited
                ' only when this index has detail rows, so True with a count of 0 skips it.
                If customInfo.OutputDataFlg = False OrElse customInfo.ShisanhyoFormUchiMeisaiDs(hairetsuNumber).C_ZaiShisanhyoFormUchiMeisai.Count <> 0 Then
                    Dim meisaiOutputEdit As New ZaiGtShisanhyoFormMeisaiOutputEdit
                    meisaiOutputEdit.UserContext = UserContext
                    meisaiOutputEdit.OutputEdit(Report, info)
                End If
            End If

            '帳票編集で使う配列番号をカウントアップ
            customInfo.HairetsuNumber += 1
        Next

    End Sub

#End Region

End Class
