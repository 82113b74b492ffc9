Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '============================================================================
    Private Sub WriteTsukiToCZaiBumonZandaka()
        ' データがない場合ははなにもしない
        If IsNothing(shtBumonKamokuZandakaTsuki(0, 0).Value) = True Then Exit Sub
        ' The month selector is checked before any pattern is examined, so a missing selection
        ' skips the write even for patterns 1 and 2, which do not read it.
        If IsNothing(uclKeikaTsuki.Value) Then
            Exit Sub
        End If

        For I = 0 To shtBumonKamokuZandakaTsuki.MaxRows - 1
            With cKamokuZandakaData.C_ZaiBumonZandaka(I)
                ' Pattern 1 uses only column 4. Patterns 2 and 3 map columns 2, 3 and 4 to the
                ' KarikataHasseiGaku, KashikataHasseiGaku and Zandaka keys. Pattern 4 or any other
                ' value leaves the record untouched.
                If sheetDataPattern = 1 Then
                    .Item("KishuZandaka") = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(4, I))
                ElseIf sheetDataPattern = 2 Then
                    ' The month suffix is shiwakeInputKaishiTsukisu minus one; for example, a
                    ' value of 4 writes KarikataHasseiGaku3 and KarikataHasseiGaku3KessanNashi
                    ' from the same cell.
                    .Item("KarikataHasseiGaku" & CStr(shiwakeInputKaishiTsukisu - 1)) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(2, I))
                    .Item("KashikataHasseiGaku" & CStr(shiwakeInputKaishiTsukisu - 1)) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(3, I))
                    .Item("Zandaka" & CStr(shiwakeInputKaishiTsukisu - 1)) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(4, I))
                    .Item(String.Format("KarikataHasseiGaku{0}KessanNashi", shiwakeInputKaishiTsukisu - 1)) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(2, I))
                    .Item(String.Format("KashikataHasseiGaku{0}KessanNashi", shiwakeInputKaishiTsukisu - 1)) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(3, I))
                    .Item(String.Format("Zandaka{0}KessanNashi", shiwakeInputKaishiTsukisu - 1)) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(4, I))
                ElseIf sheetDataPattern = 3 Then
                    ' Here the suffix is the month number that GetTsukisu returns for the selected
                    ' month, rather than one derived from shiwakeInputKaishiTsukisu.
                    .Item("KarikataHasseiGaku" & CStr(GetTsukisu(uclKeikaTsuki.Value))) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(2, I))
                    .Item("KashikataHasseiGaku" & CStr(GetTsukisu(uclKeikaTsuki.Value))) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(3, I))
                    .Item("Zandaka" & CStr(GetTsukisu(uclKeikaTsuki.Value))) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(4, I))
                    .Item(String.Format("KarikataHasseiGaku{0}KessanNashi", GetTsukisu(uclKeikaTsuki.Value))) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(2, I))
                    .Item(String.Format("KashikataHasseiGaku{0}KessanNashi", GetTsukisu(uclKeikaTsuki.Value))) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(3, I))
                    .Item(String.Format("Zandaka{0}KessanNashi", GetTsukisu(uclKeikaTsuki.Value))) = shtBumonKamokuZandakaTsuki.GetDBValue(New Position(4, I))
                End If
            End With
        Next
    End Sub

    '============================================================================
    Private Sub WriteRengetsuToCZaiBumonZandakaData()
        ' データがない場合ははなにもしない
        If IsNothing(shtBumonKamokuZandakaRengetsu(0, 0).Value) = True Then Exit Sub

        For I = 0 To shtBumonKamokuZandakaRengetsu.MaxRows - 1
            With cKamokuZandakaData.C_ZaiBumonZandaka(I)
                If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then
                    For J = 0 To 11
                        ' Disabled month columns are skipped, so the matching record keys keep
                        ' whatever they held before.
                        If shtBumonKamokuZandakaRengetsu.Columns(2 + J).Enabled = True Then
                            .Item("HasseiGaku" & CStr(J + 1)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(2 + J, I))
                            .Item(String.Format("HasseiGaku{0}KessanNashi", J + 1)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(2 + J, I))
                        End If
                    Next
                    ' Column 14 is written after the loop, whether or not it is enabled. For
                    ' example, if KessanTsuki is 3 and column 4 is enabled, the column 4 value
                    ' stored under HasseiGaku3 is replaced by the column 14 value.
                    .Item("HasseiGaku" & CStr(KessanTsuki)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(14, I))
                    .Item(String.Format("HasseiGaku{0}KessanNashi", KessanTsuki)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(14, I))
                ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then
                    For J = 0 To 11
                        If shtBumonKamokuZandakaRengetsu.Columns(2 + J).Enabled = True Then
                            .Item("Zandaka" & CStr(J + 1)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(2 + J, I))
                            .Item(String.Format("Zandaka{0}KessanNashi", J + 1)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(2 + J, I))
                        End If
                    Next
                    ' The same order applies to the balance keys: column 14 replaces the month
                    ' column whose number equals KessanTsuki.
                    .Item("Zandaka" & CStr(KessanTsuki)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(14, I))
                    .Item(String.Format("Zandaka{0}KessanNashi", KessanTsuki)) = shtBumonKamokuZandakaRengetsu.GetDBValue(New Position(14, I))
                End If
            End With
        Next
    End Sub

    '============================================================================
    Private Function IsModifiedTsuki() As Boolean
        ' A row counts as changed when any of columns 2 to 4 differs from the column three places
        ' to its right, with both values passed through NDec. The first difference returns True,
        ' and an empty grid returns False.
        With shtBumonKamokuZandakaTsuki
            For I As Integer = 0 To .MaxRows - 1
                For J As Integer = 0 To 2
                    If NDec(.Item(2 + J, I).Value) <> NDec(.Item(5 + J, I).Value) Then Return True
                Next
            Next
        End With
        Return False
    End Function

    '============================================================================
    Private Function IsModifiedRengetsu() As Boolean
        With shtBumonKamokuZandakaRengetsu
            For I As Integer = 0 To .MaxRows - 1
                For J As Integer = 0 To 11
                    ' Enabled month columns 2 to 13 are compared with rengetsuDataTaihi, which is
                    ' indexed by month first and row second.
                    If shtBumonKamokuZandakaRengetsu.Columns(2 + J).Enabled = True AndAlso NDec(.Item(2 + J, I).Value) <> NDec(rengetsuDataTaihi(J, I)) Then Return True
                Next
                ' Unlike the month columns, column 14 is compared even when disabled, matching the
                ' write method, which always stores it.
                If NDec(.Item(14, I).Value) <> NDec(rengetsuKessanTsukiTaihi(I)) Then Return True
            Next
        End With
        Return False
    End Function

End Class
