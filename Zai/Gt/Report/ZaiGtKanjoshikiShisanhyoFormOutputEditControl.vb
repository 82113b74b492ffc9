' Drives multi-page output. For each header dataset, the current index is exposed as
' HairetsuNumber, and the same report and info are handed to up to three sub-editors, chosen by
' the OutputTaiKbn, OutputSonKbn and OutputMeisaiKbn selections. Each sub-editor is created fresh
' and given this editor's UserContext.
#Region " Option宣言 "

Option Explicit On
Option Strict On

#End Region

#Region " Imports "

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports JalnorexException = Jalnorex.Ixvorio.Framework.Library.Exception.JalnorexException
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data

#End Region

''' <summary>
''' 貸借対照表フォームの帳票クラスです
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("10.1.0")> Public Class ZaiGtKanjoshikiShisanhyoFormOutputEditControl
    Inherits ZaiFwEditBase

#Region "Const"
    ''' <summary>クラス名</summary>
    Private Const ClassName As String = "ZaiGtKanjoshikiShisanhyoFormOutputEditControl"

#End Region

#Region " Private変数 "

    ''' <summary>
    ''' レポート用データクラス
    ''' </summary>
    Private customInfo As ZaiGtShisanhyoFormOutputResultData

#End Region

    ''' <summary>
    ''' 帳票データを印刷する
    ''' </summary>
    ''' <param name="Report">出力するレポートを示すオブジェクト</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        '帳票データの取得
        customInfo = CType(info.Customize, ZaiGtShisanhyoFormOutputResultData)

        '配列番号の初期化
        customInfo.HairetsuNumber = 0

        ' An empty header array produces no output at all. The loop index i and HairetsuNumber
        ' stay equal throughout, because both start at 0 and advance once per pass.
        For i As Integer = 0 To CInt(customInfo.ShisanhyoFormHeaderDs.Length) - 1

            '他団体用貸借対照表帳票クラス呼出
            If customInfo.OutputTaiKbn.Equals(RadioButtons.ChoiceKbn.Select) Then

                'レポート編集クラスの生成
                Dim ZaiGtKanjoshikiShisanhyoFormTaiOutputEditX As New ZaiGtKanjoshikiShisanhyoFormTaiOutputEdit
                ' The new instance receives this editor's UserContext before OutputEdit runs, so
                ' it works under the same context.
                ZaiGtKanjoshikiShisanhyoFormTaiOutputEditX.UserContext() = Me.UserContext
                '帳票データ印刷
                ZaiGtKanjoshikiShisanhyoFormTaiOutputEditX.OutputEdit(Report, info)

            End If

            '資金収支計算書帳票クラス呼出
            If customInfo.OutputSonKbn.Equals(RadioButtons.ChoiceKbn.Select) Then

                'レポート編集クラスの生成
                Dim ZaiGtKanjoshikiShisanhyoFormSonOutputEditX As New ZaiGtKanjoshikiShisanhyoFormSonOutputEdit
                ' All the sub-editors called in pass i see the same HairetsuNumber, because the
                ' increment happens only after all of them.
                ZaiGtKanjoshikiShisanhyoFormSonOutputEditX.UserContext() = Me.UserContext
                '帳票データ印刷
                ZaiGtKanjoshikiShisanhyoFormSonOutputEditX.OutputEdit(Report, info)

            End If

            'ZaiKanjoshikiShisanhyoFormUchiMeisaiDataより取得した配列分帳票を複数印刷する
            If customInfo.OutputMeisaiKbn.Equals(RadioButtons.ChoiceKbn.Select) Then
                ' データ抽出フラグがTrue かつ、0行データの場合出力しない
                If (customInfo.OutputDataFlg AndAlso customInfo.ShisanhyoFormUchiMeisaiDs(i).C_ZaiShisanhyoFormUchiMeisai.Count = 0) Then

                Else
                    'レポート編集クラスの生成
                    Dim ZaiGtShisanhyoFormMeisaiOutputEditX As New ZaiGtShisanhyoFormMeisaiOutputEdit
                    ' This branch is reached unless OutputDataFlg is True and dataset i has zero
                    ' rows, so with the flag False an empty breakdown still goes to the detail
                    ' editor.
                    ZaiGtShisanhyoFormMeisaiOutputEditX.UserContext() = Me.UserContext
                    '帳票データ印刷
                    ZaiGtShisanhyoFormMeisaiOutputEditX.OutputEdit(Report, info)
                End If
            End If

            '配列番号のカウントアップ
            customInfo.HairetsuNumber += 1

        Next

    End Sub

End Class
