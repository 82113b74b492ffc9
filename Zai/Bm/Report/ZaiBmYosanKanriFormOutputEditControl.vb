' Drives the budget management report by calling ZaiBmYosanKanriFormEigyoOutputEdit and
' ZaiBmYosanKanriFormSeizoOutputEdit, each of which draws one page per call. With OutputDataFlg
' set, it walks every index of YosanKanriHeaderDs. At each index it draws the Eigyo page and then
' the Seizo page, each only when its flag is on and the detail set there has rows with HyoKbn 1 or
' 2 respectively. Otherwise each enabled page is drawn once for index 0.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 予算管理表_帳票出力 帳票定義コントロールクラス
''' </summary>
<ClassVersionAttribute("1.5.0")> _
Public Class ZaiBmYosanKanriFormOutputEditControl
    Inherits ZaiFwEditBase
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim actualDataRow As ZaiBmYosanKanriFormOutputResultData = CType(info.Customize, ZaiBmYosanKanriFormOutputResultData)
        Dim Eigyo As ZaiBmYosanKanriFormEigyoOutputEdit = New ZaiBmYosanKanriFormEigyoOutputEdit
        Dim Seizo As ZaiBmYosanKanriFormSeizoOutputEdit = New ZaiBmYosanKanriFormSeizoOutputEdit

        If actualDataRow.OutputDataFlg = True Then

            ' YosanKanriMeisaiDs is indexed within the header array's bounds, so it must be at
            ' least as long as YosanKanriHeaderDs.
            For gyo As Integer = 0 To actualDataRow.YosanKanriHeaderDs.Length - 1

                If actualDataRow.SonnekiOutputKbn Then
                    If Not actualDataRow.YosanKanriMeisaiDs(gyo) Is Nothing AndAlso 0 <> DirectCast(actualDataRow.YosanKanriMeisaiDs(gyo).C_ZaiBumonYosanKanriFormOutputMeisai, CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiDataTable).Select("HyoKbn = 1").Length Then
                        ' HairetsuNumber on the shared result object tells the page editor which
                        ' index to draw; UserContext is copied in each time because the page
                        ' editor prints the client ID and name from it.
                        actualDataRow.HairetsuNumber = gyo
                        info.Customize = actualDataRow
                        Eigyo.UserContext = Me.UserContext
                        Eigyo.OutputEdit(report, info)
                    End If
                End If

                If actualDataRow.SeizoOutputKbn Then
                    If Not actualDataRow.YosanKanriMeisaiDs(gyo) Is Nothing AndAlso 0 <> DirectCast(actualDataRow.YosanKanriMeisaiDs(gyo).C_ZaiBumonYosanKanriFormOutputMeisai, CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiDataTable).Select("HyoKbn = 2").Length Then
                        actualDataRow.HairetsuNumber = gyo
                        info.Customize = actualDataRow
                        Seizo.UserContext = Me.UserContext
                        Seizo.OutputEdit(report, info)
                    End If
                End If
            Next

        Else

            ' Without per-department data no detail rows are checked; index 0 still supplies the
            ' period and submission header fields.
            If actualDataRow.SonnekiOutputKbn Then
                actualDataRow.HairetsuNumber = 0
                info.Customize = actualDataRow
                Eigyo.UserContext = Me.UserContext
                Eigyo.OutputEdit(report, info)
            End If
            If actualDataRow.SeizoOutputKbn Then
                actualDataRow.HairetsuNumber = 0
                info.Customize = actualDataRow
                Seizo.UserContext = Me.UserContext
                Seizo.OutputEdit(report, info)
            End If

        End If

    End Sub
End Class
