' Drives two sub-editors, ZaiBmRengetsuOutputFormEigyoEdit and ZaiBmRengetsuOutputFormSeizoEdit,
' against the same report. When OutputDataFlg is set, it walks the header array and sends each
' usable entry to one editor according to TitleKbn (1 or 2). It does this only when the matching
' detail set has rows. Otherwise it runs each editor at most once at index 0, as selected by
' SonnekiOutputKbn and SeizoOutputKbn. Before every call, HairetsuNumber is set and the data is
' written back to info, so the editor receives the chosen index.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data

<ClassVersionAttribute("1.5.0")> _
Public Class ZaiBmRengetsuOutputFormEditControl
    Inherits ZaiFwEditBase

    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim customInfo As ZaiBmRengetsuOutputFormResultData
        customInfo = DirectCast(info.Customize, ZaiBmRengetsuOutputFormResultData)

        ' Both editors are created once and reused for every index, and UserContext is copied into
        ' each one just before it runs.
        Dim eigyoEdit As New ZaiBmRengetsuOutputFormEigyoEdit
        Dim seizoEdit As New ZaiBmRengetsuOutputFormSeizoEdit

        If customInfo.OutputDataFlg = True Then
            For intCnt As Integer = 0 To customInfo.RengetsuOutputFormHeaderDs.Length - 1
                ' Null entries and headers without rows are skipped. Only row 0's TitleKbn decides
                ' the routing, so any value other than 1 or 2 produces no output for that index.
                If Not (customInfo.RengetsuOutputFormHeaderDs(intCnt) Is Nothing) Then
                    If customInfo.RengetsuOutputFormHeaderDs(intCnt).C_ZaiBumonRengetsuOutputFormHeader.Count <> 0 Then
                        If customInfo.RengetsuOutputFormHeaderDs(intCnt).C_ZaiBumonRengetsuOutputFormHeader.Item(0).TitleKbn = 1 Then
                            If CType(customInfo.RengetsuOutputFormMeisaiDs(intCnt).C_ZaiBumonRengetsuOutputFormMeisai.Count, Integer) > 0 Then
                                customInfo.HairetsuNumber = intCnt
                                info.Customize = customInfo
                                eigyoEdit.UserContext = Me.UserContext
                                eigyoEdit.OutputEdit(report, info)
                            End If
                        End If
                        If customInfo.RengetsuOutputFormHeaderDs(intCnt).C_ZaiBumonRengetsuOutputFormHeader.Item(0).TitleKbn = 2 Then
                            If CType(customInfo.RengetsuOutputFormMeisaiDs(intCnt).C_ZaiBumonRengetsuOutputFormMeisai.Count, Integer) > 0 Then
                                customInfo.HairetsuNumber = intCnt
                                info.Customize = customInfo
                                seizoEdit.UserContext = Me.UserContext
                                seizoEdit.OutputEdit(report, info)
                            End If
                        End If
                    End If
                End If
            Next
        Else
            ' Both flags can be true, and then both editors run against entry 0 in turn.
            If customInfo.SonnekiOutputKbn = True Then
                customInfo.HairetsuNumber = 0
                info.Customize = customInfo
                eigyoEdit.UserContext = Me.UserContext
                eigyoEdit.OutputEdit(report, info)
            End If
            If customInfo.SeizoOutputKbn = True Then
                customInfo.HairetsuNumber = 0
                info.Customize = customInfo
                seizoEdit.UserContext = Me.UserContext
                seizoEdit.OutputEdit(report, info)
            End If
        End If
    End Sub
End Class
