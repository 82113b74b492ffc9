' Draws a bottom border on one cell through the Excel report engine, choosing the border value
' from a line-classification code.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

    '------------------------------------------------------------
    'アンダーラインの設定、官庁の警告集計表で使用する(新設）
    Private Sub SetUnderLien(ByVal kasenKbn As String, ByVal CellPos As String, ByVal engExcel As EngineExcel, ByVal isHokoku As Boolean)
        ' Codes other than "0", "1" and "2" match no case, so no border is set and the cell is
        ' left unchanged.
        Select Case kasenKbn
            Case "0" '加線区分が「なし」の場合（細線）
                engExcel.LineSetting(CellPos, FwkConst.LinePosition.xlEdgeBottom, 0, 8)
            Case "1" '加線区分が「1年目」の場合（細線）
                engExcel.LineSetting(CellPos, FwkConst.LinePosition.xlEdgeBottom, 16777216, 8)
            Case "2" '加線区分が「2年目」の場合（細線）
                ' Only the year-two case looks at isHokoku; for codes "0" and "1" the flag is
                ' ignored.
                If isHokoku Then
                    '市体報告用(単位%)の場合
                    engExcel.LineSetting(CellPos, FwkConst.LinePosition.xlEdgeBottom, 100663296, 8)
                Else
                    ' Non-report output passes a different third argument, while the fourth stays
                    ' 8 in every branch.
                    engExcel.LineSetting(CellPos, FwkConst.LinePosition.xlEdgeBottom, 33554432, 8)
                End If
        End Select
    End Sub

End Class
