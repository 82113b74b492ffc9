' Drives the budget-management report by running the page editors once for each detail dataset
' that holds a table. It points the shared result object's HairetsuNumber at each index in turn,
' and the editors read that index back through the same info.Customize object, so it must be set
' before each call.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data.Ado
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKaYosanKanriFormOutputEditControl
    Inherits ZaiFwEditBase

#Region "Member"

    '帳票データ
    Private m_CustomInfo As New ZaiKaYosanKanriFormOutputResultData

#End Region

#Region "OutputEdit：出力処理"

    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        Try

            Dim I As Integer
            Dim editSeizo As ZaiKaYosanKanriFormSeizoOutputEdit
            Dim editOperating As ZaiKaYosanKanriFormEigyoOutputEdit


            '印刷情報を取得
            m_CustomInfo = DirectCast(info.Customize, ZaiKaYosanKanriFormOutputResultData)

            'データの数、セット
            For I = 0 To m_CustomInfo.YosanKanriFormMeisaiDs.Count - 1

                'データがある場合
                If m_CustomInfo.YosanKanriFormMeisaiDs(I).C_ZaiYosanKanriFormOutputMeisai IsNot Nothing Then
                    '配列に順番に取り込み
                    'カウンタ
                    m_CustomInfo.HairetsuNumber = I

                    '予算管理表　営業外設定帳票データ出力
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).YosanKanriHyoSonnekiOutput = True Then

                        ' A fresh editor per dataset receives this control's UserContext, which
                        ' its header reads for the client ID and name; the operating page prints
                        ' before the manufacturing page for the same index.
                        editOperating = New ZaiKaYosanKanriFormEigyoOutputEdit()
                        editOperating.UserContext = UserContext
                        editOperating.OutputEdit(Report, info)

                    End If

                    '製造原価明細表　営業外設定帳票データ出力
                    If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).YosanKanriHyoSeizoOutput = True Then

                        ' Runs independently of the flag above, so one dataset can yield zero, one
                        ' or two pages.
                        editSeizo = New ZaiKaYosanKanriFormSeizoOutputEdit()
                        editSeizo.UserContext = UserContext
                        editSeizo.OutputEdit(Report, info)

                    End If
                End If
            Next

        Catch ex As Exception
            Throw

        End Try
    End Sub

#End Region

End Class
