' Moves the report settings of the first row of the report order table between that row and the
' option buttons and text boxes of the form. ChohyoSettei fills the controls from the row, mapping
' each code string to its option button, and ChohyoOrderSave writes the controls back into the
' same row. Both methods use ChohyoNumber to choose the name text boxes: reports 7, 8 and 9 use
' the P/M name pair, and every other number uses the H/P/M display names, and only where those
' boxes are enabled. ChohyoNameSettei builds the subject name shown while loading, wrapping it in
' the bracket pair picked by a bracket code.
Partial Public Class frmZaiSpShosaiSettei
    Inherits Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "内部定数"

    ''' <summary>
    ''' Members take the default values 0 to 3 and are compared with the row's NameOutPutPos column
    ''' when loading and saving.
    ''' </summary>
    Private Enum NameOutPutPos
        Lv0
        Lv1
        Lv2
        Lv3
    End Enum

#End Region '内部定数

#Region "内部メソッド"

    ''' <summary>
    ''' Needs at least one row in M_ZaiChohyoOrder, since Item(0) is read directly. A code that
    ''' matches no case leaves that group's option buttons as they were.
    ''' </summary>
    Private Sub ChohyoSettei()

        txtKamokuCode.Value = GyoRenban

        Dim ichiran As Fw.Data.ZaiChohyoOrderData.M_ZaiChohyoOrderRow = ZaiChohyoOrder.M_ZaiChohyoOrder.Item(0)

        ' With NameKbn "0" the quoted subject name is shown with the row's own bracket code. With
        ' "1" a designated name from the row is shown and bracket code "0" is passed, so it never
        ' gets brackets. For example, bracket code "2" turns a name X into 〔X〕.
        If ichiran.NameKbn.Equals("0") Then
            optNameKbn0.Checked = True
            txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, ichiran.NameKakkoKbn)
        ElseIf ichiran.NameKbn.Equals("1") Then
            optNameKbn1.Checked = True
            ' Report 11 takes the H display name, reports 7 to 9 take ShiteiNameP, and all other
            ' numbers take the P display name.
            Select Case ChohyoNumber
                Case 7, 8, 9
                    txtKamokuName.Text = ChohyoNameSettei(ichiran.ShiteiNameP, "0")
                Case 11
                    txtKamokuName.Text = ChohyoNameSettei(ichiran.ShiteiHyojiNameH, "0")
                Case Else
                    txtKamokuName.Text = ChohyoNameSettei(ichiran.ShiteiHyojiNameP, "0")
            End Select
        End If

        ' For reports 7 to 9 both name boxes are always loaded. For other reports a disabled box
        ' is skipped and keeps whatever it already shows.
        Select Case ChohyoNumber
            Case 7, 8, 9
                txtShiteiNameP.DBValue = ichiran.NShiteiNameP
                txtShiteiNameM.DBValue = ichiran.NShiteiNameM
            Case Else
                If txtShiteiHyojiNameH.Enabled Then txtShiteiHyojiNameH.DBValue = ichiran.NShiteiHyojiNameH
                If txtShiteiHyojiNameP.Enabled Then txtShiteiHyojiNameP.DBValue = ichiran.NShiteiHyojiNameP
                If txtShiteiHyojiNameM.Enabled Then txtShiteiHyojiNameM.DBValue = ichiran.NShiteiHyojiNameM
        End Select

        ' "P" selects the first button and "M" selects the second. Any other value leaves both
        ' buttons unchanged.
        If ichiran.SeifuKbn.Equals("P") Then
            optSeiFuKbn0.Checked = True
        ElseIf ichiran.SeifuKbn.Equals("M") Then
            optSeiFuKbn1.Checked = True
        End If

        ' Each code group below works the same way: code "n" checks the button with suffix n.
        Select Case ichiran.NameKakkoKbn
            Case "0"
                optNameKakkoKbn0.Checked = True
            Case "1"
                optNameKakkoKbn1.Checked = True
            Case "2"
                optNameKakkoKbn2.Checked = True
            Case "3"
                optNameKakkoKbn3.Checked = True
        End Select

        Select Case ichiran.KingakuKakkoKbn
            Case "0"
                optKingakuKakkoKbn0.Checked = True
            Case "1"
                optKingakuKakkoKbn1.Checked = True
            Case "2"
                optKingakuKakkoKbn2.Checked = True
            Case "3"
                optKingakuKakkoKbn3.Checked = True
        End Select

        Select Case ichiran.KasenKbn
            Case "0"
                optKasenKbn0.Checked = True
            Case "1"
                optKasenKbn1.Checked = True
            Case "2"
                optKasenKbn2.Checked = True
        End Select

        Select Case ichiran.HasseiHyogenKbn
            Case "0"
                optHasseiHyogenKbn0.Checked = True
            Case "1"
                optHasseiHyogenKbn1.Checked = True
            Case "2"
                optHasseiHyogenKbn2.Checked = True
            Case "3"
                optHasseiHyogenKbn3.Checked = True
        End Select

        Select Case ichiran.ZeroOutputKbn
            Case "0"
                optZeroOutputKbn0.Checked = True
            Case "1"
                optZeroOutputKbn1.Checked = True
            Case "2"
                optZeroOutputKbn2.Checked = True
        End Select

        If ichiran.CodeOutputKbn.Equals("0") Then
            optCodeOutputKbn0.Checked = True
        ElseIf ichiran.CodeOutputKbn.Equals("1") Then
            optCodeOutputKbn1.Checked = True
        End If

        ' This column is a Boolean, not a code string. False checks button 0 and True checks
        ' button 1.
        If ichiran.KingakuOutputKbn = False Then
            optKingakuOutputKbn0.Checked = True
        ElseIf ichiran.KingakuOutputKbn = True Then
            optKingakuOutputKbn1.Checked = True
        End If

        ' The letters L, R and C map to buttons 0, 1 and 2, in that order.
        If ichiran.HaichiKbn.Equals("L") Then
            optHaichiKbn0.Checked = True
        ElseIf ichiran.HaichiKbn.Equals("R") Then
            optHaichiKbn1.Checked = True
        ElseIf ichiran.HaichiKbn.Equals("C") Then
            optHaichiKbn2.Checked = True
        End If

        ' The value is matched against the enum, so 0 checks button 0 and 3 checks button 3.
        Select Case ichiran.NameOutPutPos
            Case NameOutPutPos.Lv0
                optMeishoShutsuryokuIchiKbn0.Checked = True
            Case NameOutPutPos.Lv1
                optMeishoShutsuryokuIchiKbn1.Checked = True
            Case NameOutPutPos.Lv2
                optMeishoShutsuryokuIchiKbn2.Checked = True
            Case NameOutPutPos.Lv3
                optMeishoShutsuryokuIchiKbn3.Checked = True
        End Select

    End Sub

    ''' <summary>
    ''' Edits row 0 in place. Nothing here writes the table anywhere else. Except for the name
    ''' output position, a group with no button checked sets its column to null and does not keep
    ''' the old value.
    ''' </summary>
    Private Sub ChohyoOrderSave()

        Dim ichiran As Fw.Data.ZaiChohyoOrderData.M_ZaiChohyoOrderRow = ZaiChohyoOrder.M_ZaiChohyoOrder.Item(0)

        If optNameKbn0.Checked Then
            ichiran.NameKbn = "0"
        ElseIf optNameKbn1.Checked Then
            ichiran.NameKbn = "1"
        Else
            ichiran.SetNameKbnNull()
        End If

        ' Uses the same report-number split as loading. A disabled box therefore does not
        ' overwrite its column, and the column keeps its earlier value.
        Select Case ChohyoNumber
            Case 7, 8, 9
                ichiran.NShiteiNameP = txtShiteiNameP.DBValue
                ichiran.NShiteiNameM = txtShiteiNameM.DBValue
            Case Else
                If txtShiteiHyojiNameH.Enabled Then ichiran.NShiteiHyojiNameH = txtShiteiHyojiNameH.DBValue
                If txtShiteiHyojiNameP.Enabled Then ichiran.NShiteiHyojiNameP = txtShiteiHyojiNameP.DBValue
                If txtShiteiHyojiNameM.Enabled Then ichiran.NShiteiHyojiNameM = txtShiteiHyojiNameM.DBValue
        End Select

        ' The letter written here is the same letter that ChohyoSettei checks when loading.
        If optSeiFuKbn0.Checked Then
            ichiran.SeifuKbn = "P"
        ElseIf optSeiFuKbn1.Checked Then
            ichiran.SeifuKbn = "M"
        Else
            ichiran.SetSeifuKbnNull()
        End If

        If optNameKakkoKbn0.Checked Then
            ichiran.NameKakkoKbn = "0"
        ElseIf optNameKakkoKbn1.Checked Then
            ichiran.NameKakkoKbn = "1"
        ElseIf optNameKakkoKbn2.Checked Then
            ichiran.NameKakkoKbn = "2"
        ElseIf optNameKakkoKbn3.Checked Then
            ichiran.NameKakkoKbn = "3"
        Else
            ichiran.SetNameKakkoKbnNull()
        End If

        If optKingakuKakkoKbn0.Checked Then
            ichiran.KingakuKakkoKbn = "0"
        ElseIf optKingakuKakkoKbn1.Checked Then
            ichiran.KingakuKakkoKbn = "1"
        ElseIf optKingakuKakkoKbn2.Checked Then
            ichiran.KingakuKakkoKbn = "2"
        ElseIf optKingakuKakkoKbn3.Checked Then
            ichiran.KingakuKakkoKbn = "3"
        Else
            ichiran.SetKingakuKakkoKbnNull()
        End If

        If optKasenKbn0.Checked Then
            ichiran.KasenKbn = "0"
        ElseIf optKasenKbn1.Checked Then
            ichiran.KasenKbn = "1"
        ElseIf optKasenKbn2.Checked Then
            ichiran.KasenKbn = "2"
        Else
            ichiran.SetKasenKbnNull()
        End If

        If optHasseiHyogenKbn0.Checked Then
            ichiran.HasseiHyogenKbn = "0"
        ElseIf optHasseiHyogenKbn1.Checked Then
            ichiran.HasseiHyogenKbn = "1"
        ElseIf optHasseiHyogenKbn2.Checked Then
            ichiran.HasseiHyogenKbn = "2"
        ElseIf optHasseiHyogenKbn3.Checked Then
            ichiran.HasseiHyogenKbn = "3"
        Else
            ichiran.SetHasseiHyogenKbnNull()
        End If

        If optZeroOutputKbn0.Checked Then
            ichiran.ZeroOutputKbn = "0"
        ElseIf optZeroOutputKbn1.Checked Then
            ichiran.ZeroOutputKbn = "1"
        ElseIf optZeroOutputKbn2.Checked Then
            ichiran.ZeroOutputKbn = "2"
        Else
            ichiran.SetZeroOutputKbnNull()
        End If

        If optCodeOutputKbn0.Checked Then
            ichiran.CodeOutputKbn = "0"
        ElseIf optCodeOutputKbn1.Checked Then
            ichiran.CodeOutputKbn = "1"
        Else
            ichiran.SetCodeOutputKbnNull()
        End If

        ' Button 0 stores False and button 1 stores True. These are the values that ChohyoSettei
        ' reads back.
        If optKingakuOutputKbn0.Checked Then
            ichiran.KingakuOutputKbn = False
        ElseIf optKingakuOutputKbn1.Checked Then
            ichiran.KingakuOutputKbn = True
        Else
            ichiran.SetKingakuOutputKbnNull()
        End If

        If optHaichiKbn0.Checked Then
            ichiran.HaichiKbn = "L"
        ElseIf optHaichiKbn1.Checked Then
            ichiran.HaichiKbn = "R"
        ElseIf optHaichiKbn2.Checked Then
            ichiran.HaichiKbn = "C"
        Else
            ichiran.SetHaichiKbnNull()
        End If

        ' This column is never set to null. If none of the first three buttons is checked, it
        ' falls through to Lv3.
        If optMeishoShutsuryokuIchiKbn0.Checked Then
            ichiran.NameOutPutPos = NameOutPutPos.Lv0
        ElseIf optMeishoShutsuryokuIchiKbn1.Checked Then
            ichiran.NameOutPutPos = NameOutPutPos.Lv1
        ElseIf optMeishoShutsuryokuIchiKbn2.Checked Then
            ichiran.NameOutPutPos = NameOutPutPos.Lv2
        Else
            ichiran.NameOutPutPos = NameOutPutPos.Lv3
        End If

    End Sub

    ''' <summary>
    ''' Returns the name wrapped in the bracket pair chosen by the code. Code "0" returns the name
    ''' unchanged, and "3" turns X into （X）. Any other code, including null, leaves temp empty, so
    ''' an empty string is returned.
    ''' </summary>
    Private Function ChohyoNameSettei(ByVal inyoKamokuName As String, ByVal nameKakkoKbn As String) As String

        Dim temp As String = ""

        Select Case nameKakkoKbn
            Case "0"
                temp = inyoKamokuName
            Case "1"
                temp = "【" & inyoKamokuName & "】"
            Case "2"
                temp = "〔" & inyoKamokuName & "〕"
            Case "3"
                temp = "（" & inyoKamokuName & "）"
        End Select

        Return temp

    End Function
#End Region
End Class
