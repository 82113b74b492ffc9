' Moves one report-line settings record between this edit form and its dataset row. ChohyoSettei
' copies the first row of ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon into text boxes and
' option-button groups, and ChohyoOrderSave writes the same controls back into that row. Both
' methods branch on ChohyoNumber in the same way: reports 7, 8 and 9 use the ShiteiName P/M boxes,
' and every other report uses the three ShiteiHyojiName boxes, but only those that are enabled.
' Each coded column maps to an option group through a code-to-index table, and the two methods
' must keep these tables identical. ChohyoNameSettei builds the shown name by wrapping text in the
' bracket style given by a bracket code.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiSpShosaiGenponSettei
    Inherits frmZaiFwFormBase

    '-----------------------------------------------------
    ' 名称出力位置
    '-----------------------------------------------------
    Private Enum NameOutPutPos
        ''' <summary>
        ''' These values are compared with the row's NameOutPutPos column and written back to it.
        ''' Lv0 to Lv3 pair by index with optMeishoShutsuryokuIchiKbn0 to
        ''' optMeishoShutsuryokuIchiKbn3.
        ''' </summary>
        Lv0 = 0
        Lv1 = 1
        Lv2 = 2
        Lv3 = 3
    End Enum

#Region "カスタムメソッド"

    ''' <summary>
    ''' 帳票行情報の表示設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChohyoSettei()

        '科目コード
        txtKamokuCode.Value = GyoRenban

        ' All reads come from row 0 only, so the table must already hold at least one row before
        ' this runs, or the index fails.
        With ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0)
            '名称区分.------------------------------------------------------------------------
            If .NameKbn.Equals("0") Then
                '0:科目名称
                Me.optNameKbn0.Checked = True
                ' In account-name mode the name takes the row's own bracket style. For example,
                ' NameKakkoKbn "3" turns ABC into （ABC）.
                Me.txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, .NameKakkoKbn)

            ' Designated-name mode always passes bracket code "0", so the text appears without
            ' brackets whatever NameKakkoKbn holds. A NameKbn other than "0" or "1" leaves both
            ' the name options and txtKamokuName as they were.
            ElseIf .NameKbn.Equals("1") Then
                '1:指定名称
                Me.optNameKbn1.Checked = True

                '黒字表示
                Select Case ChohyoNumber
                    ' Reports 7 to 9 show the plain designated name, report 11 shows the H display
                    ' name, and any other report shows the P display name.
                    Case 7, 8, 9
                        '当期補正予算 黒字時の指定名称.コードIDを戻さない
                        Me.txtKamokuName.Text = ChohyoNameSettei(CType(.ShiteiNameP, String), "0")
                    Case 11
                        '補正予算対比 一部は表示名称を使用
                        Me.txtKamokuName.Text = ChohyoNameSettei(CType(.ShiteiHyojiNameH, String), "0")
                    Case Else
                        '上記以外
                        Me.txtKamokuName.Text = ChohyoNameSettei(CType(.ShiteiHyojiNameP, String), "0")

                End Select
            End If

            '指定名称.文字コード--------------------------------------------------------------
            Select Case ChohyoNumber
                ' This branch must stay in step with the matching Select in ChohyoOrderSave, so
                ' that each DBValue is saved to the same N-prefixed column it was loaded from.
                Case 7, 8, 9
                    '黒字時、指定名称に文字コードのみIDを戻すのではなく、文字コードを表示し、マウスオンでIDを表示するよう変更(8630,8732)
                    Me.txtShiteiNameP.DBValue = .NShiteiNameP
                    Me.txtShiteiNameM.DBValue = .NShiteiNameM
                ' For other reports a box is filled only when it is enabled. A disabled box keeps
                ' what it showed, and ChohyoOrderSave skips it too, so its column in the row stays
                ' unchanged.
                Case Else
                    If Me.txtShiteiHyojiNameH.Enabled = True Then
                        Me.txtShiteiHyojiNameH.DBValue = .NShiteiHyojiNameH
                    End If
                    If Me.txtShiteiHyojiNameP.Enabled = True Then
                        Me.txtShiteiHyojiNameP.DBValue = .NShiteiHyojiNameP
                    End If
                    If Me.txtShiteiHyojiNameM.Enabled = True Then
                        Me.txtShiteiHyojiNameM.DBValue = .NShiteiHyojiNameM
                    End If
            End Select

            '正負区分.------------------------------------------------------------------------
            If .SeifuKbn.Equals("P") Then
                '0:正(P)
                Me.optSeiFuKbn0.Checked = True

            ' Sign codes are stored as the letters P and M rather than digits, and map to options
            ' 0 and 1. Any other value checks neither button.
            ElseIf .SeifuKbn.Equals("M") Then
                '1:負(M)
                Me.optSeiFuKbn1.Checked = True
            End If

            '括弧区分.------------------------------------------------------------------------
            Select Case .NameKakkoKbn
                ' Bracket codes 0 to 3 select the option with the same index. The same code is
                ' passed to ChohyoNameSettei above, so the two mappings must agree.
                Case "0"
                    '0:なし
                    Me.optNameKakkoKbn0.Checked = True
                Case "1"
                    '1:【】
                    Me.optNameKakkoKbn1.Checked = True
                Case "2"
                    '2:〔〕
                    Me.optNameKakkoKbn2.Checked = True
                Case "3"
                    '3:（）
                    Me.optNameKakkoKbn3.Checked = True
            End Select

            '金額括弧区分.--------------------------------------------------------------------
            Select Case .KingakuKakkoKbn
                ' Amount bracket codes reuse the name bracket numbering 0 to 3. Here they only set
                ' option buttons, and no text is wrapped.
                Case "0"
                    '0:なし
                    Me.optKingakuKakkoKbn0.Checked = True
                Case "1"
                    '1:【】
                    Me.optKingakuKakkoKbn1.Checked = True
                Case "2"
                    '2:〔〕
                    Me.optKingakuKakkoKbn2.Checked = True
                Case "3"
                    '3:（）
                    Me.optKingakuKakkoKbn3.Checked = True
            End Select

            '課千表示区分.--------------------------------------------------------------------
            Select Case .KasenKbn
                ' Codes 0 to 2 select options 0 to 2. An unlisted code leaves the group's previous
                ' selection in place.
                Case "0"
                    '0:表示しない
                    Me.optKasenKbn0.Checked = True
                Case "1"
                    '1:表示する
                    Me.optKasenKbn1.Checked = True
                Case "2"
                    '2:百万円単位
                    Me.optKasenKbn2.Checked = True
            End Select

            '発生表現区分.--------------------------------------------------------------------
            Select Case .HasseiHyogenKbn
                ' Codes 0 to 3 map by index. Code 3 is labelled for development use but is loaded
                ' like the others.
                Case "0"
                    '0:ボタン
                    Me.optHasseiHyogenKbn0.Checked = True
                Case "1"
                    '1:設定値
                    Me.optHasseiHyogenKbn1.Checked = True
                Case "2"
                    '2:年次一覧
                    Me.optHasseiHyogenKbn2.Checked = True
                Case "3"
                    '3:設定値（億）※開発用
                    Me.optHasseiHyogenKbn3.Checked = True
            End Select

            'ゼロ出力区分（マスタ無し、ダミー）.----------------------------------------------
            Select Case .ZeroOutputKbn
                ' Codes 0 to 2 map by index to the zero-output options.
                Case "0"
                    '0:しない
                    Me.optZeroOutputKbn0.Checked = True
                Case "1"
                    '1:する
                    Me.optZeroOutputKbn1.Checked = True
                Case "2"
                    '2:する（一部パターン）
                    Me.optZeroOutputKbn2.Checked = True
            End Select

            'コード出力区分（マスタ無し、ダミー）.--------------------------------------------
            If .CodeOutputKbn.Equals("0") Then
                '0:表示しない
                Me.optCodeOutputKbn0.Checked = True

            ' Only the strings "0" and "1" are recognised for code output.
            ElseIf .CodeOutputKbn.Equals("1") Then
                '1:表示する
                Me.optCodeOutputKbn1.Checked = True
            End If

            '金額出力区分.--------------------------------------------------------------------
            If .KingakuOutputKbn = False Then
                '0:しない
                Me.optKingakuOutputKbn0.Checked = True

            ' Unlike the string codes, this column is Boolean. False picks option 0 and True picks
            ' option 1.
            ElseIf .KingakuOutputKbn = True Then
                '1:する
                Me.optKingakuOutputKbn1.Checked = True
            End If

            '配置区分.------------------------------------------------------------------------
            If .HaichiKbn.Equals("L") Then
                '0:左付け
                Me.optHaichiKbn0.Checked = True

            ' Placement letters L, R and C map to options 0, 1 and 2.
            ElseIf .HaichiKbn.Equals("R") Then
                '1:右付け
                Me.optHaichiKbn1.Checked = True

            ElseIf .HaichiKbn.Equals("C") Then
                '2:中央
                Me.optHaichiKbn2.Checked = True
            End If

            '名称出力位置.--------------------------------------------------------------------
            Select Case .NameOutPutPos
                ' A column value outside 0 to 3 checks no position option.
                Case NameOutPutPos.Lv0
                    Me.optMeishoShutsuryokuIchiKbn0.Checked = True
                Case NameOutPutPos.Lv1
                    Me.optMeishoShutsuryokuIchiKbn1.Checked = True
                Case NameOutPutPos.Lv2
                    Me.optMeishoShutsuryokuIchiKbn2.Checked = True
                Case NameOutPutPos.Lv3
                    Me.optMeishoShutsuryokuIchiKbn3.Checked = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' 帳票行情報のデータセットへの反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChohyoOrderSave()

        ' Writes back into the same row 0 that ChohyoSettei read. In most groups below, if no
        ' button is checked, the column is set to null through its Set...Null method instead of
        ' keeping its old value.
        With ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0)
            '名称区分.------------------------------------------------------------------------
            If Me.optNameKbn0.Checked Then
                '0:科目名称
                .NameKbn = "0"

            ElseIf Me.optNameKbn1.Checked Then
                '1:指定名称
                .NameKbn = "1"

            Else
                ' Null records that neither name mode was chosen.
                .SetNameKbnNull()
            End If

            '指定名称.文字コード--------------------------------------------------------------
            Select Case ChohyoNumber
                ' Mirrors the display branch. Reports 7 to 9 store both ShiteiName boxes
                ' unconditionally, and other reports store only the enabled HyojiName boxes.
                Case 7, 8, 9
                    .NShiteiNameP = txtShiteiNameP.DBValue
                    .NShiteiNameM = txtShiteiNameM.DBValue
                Case Else
                    If Me.txtShiteiHyojiNameH.Enabled = True Then
                        .NShiteiHyojiNameH = Me.txtShiteiHyojiNameH.DBValue
                    End If
                    If Me.txtShiteiHyojiNameP.Enabled = True Then
                        .NShiteiHyojiNameP = Me.txtShiteiHyojiNameP.DBValue
                    End If
                    If Me.txtShiteiHyojiNameM.Enabled = True Then
                        .NShiteiHyojiNameM = Me.txtShiteiHyojiNameM.DBValue
                    End If
            End Select

            '正負区分.------------------------------------------------------------------------
            If Me.optSeiFuKbn0.Checked Then
                '0:正(P)
                .SeifuKbn = "P"

            ElseIf Me.optSeiFuKbn1.Checked Then
                '1:負(M)
                .SeifuKbn = "M"

            Else
                ' Neither sign button checked clears the sign column to null.
                .SetSeifuKbnNull()
            End If

            '括弧区分.------------------------------------------------------------------------
            If Me.optNameKakkoKbn0.Checked Then
                '0:なし
                .NameKakkoKbn = "0"

            ElseIf Me.optNameKakkoKbn1.Checked Then
                '1:【】
                .NameKakkoKbn = "1"

            ElseIf Me.optNameKakkoKbn2.Checked Then
                '2:〔〕
                .NameKakkoKbn = "2"

            ElseIf Me.optNameKakkoKbn3.Checked Then
                '3:（）
                .NameKakkoKbn = "3"

            Else
                ' The stored bracket code is what ChohyoSettei later passes to ChohyoNameSettei
                ' when account-name mode is active.
                .SetNameKakkoKbnNull()
            End If

            '金額括弧区分.--------------------------------------------------------------------
            If Me.optKingakuKakkoKbn0.Checked Then
                '0:なし
                .KingakuKakkoKbn = "0"

            ElseIf Me.optKingakuKakkoKbn1.Checked Then
                '1:【】
                .KingakuKakkoKbn = "1"

            ElseIf Me.optKingakuKakkoKbn2.Checked Then
                '2:〔〕
                .KingakuKakkoKbn = "2"

            ElseIf Me.optKingakuKakkoKbn3.Checked Then
                '3:（）
                .KingakuKakkoKbn = "3"

            Else
                ' No amount bracket chosen clears the column to null.
                .SetKingakuKakkoKbnNull()
            End If

            '課千表示区分.--------------------------------------------------------------------
            If Me.optKasenKbn0.Checked Then
                '0:表示しない
                .KasenKbn = "0"

            ElseIf Me.optKasenKbn1.Checked Then
                '1:表示する
                .KasenKbn = "1"

            ElseIf Me.optKasenKbn2.Checked Then
                '2:百万単位
                .KasenKbn = "2"

            Else
                ' No thousand-display option chosen clears the column to null.
                .SetKasenKbnNull()
            End If

            '発生表現区分.--------------------------------------------------------------------
            If Me.optHasseiHyogenKbn0.Checked Then
                '0:ボタン
                .HasseiHyogenKbn = "0"

            ElseIf Me.optHasseiHyogenKbn1.Checked Then
                '1:設定値
                .HasseiHyogenKbn = "1"

            ElseIf Me.optHasseiHyogenKbn2.Checked Then
                '2:年次一覧
                .HasseiHyogenKbn = "2"

            ElseIf Me.optHasseiHyogenKbn3.Checked Then
                '3:設定値（億）
                .HasseiHyogenKbn = "3"

            Else
                ' Code 3 is written like the other codes even though its label marks it for
                ' development.
                .SetHasseiHyogenKbnNull()
            End If


            'ゼロ出力区分（マスタ無し、ダミー）.----------------------------------------------
            If Me.optZeroOutputKbn0.Checked Then
                '0:しない
                .ZeroOutputKbn = "0"

            ElseIf Me.optZeroOutputKbn1.Checked Then
                '1:する
                .ZeroOutputKbn = "1"

            ElseIf Me.optZeroOutputKbn2.Checked Then
                '2:する（一部パターン）
                .ZeroOutputKbn = "2"

            Else
                ' No zero-output option chosen clears the column to null.
                .SetZeroOutputKbnNull()
            End If


            'コード出力区分（マスタ無し、ダミー）.--------------------------------------------
            If Me.optCodeOutputKbn0.Checked Then
                '0:表示しない
                .CodeOutputKbn = "0"

            ElseIf Me.optCodeOutputKbn1.Checked Then
                '1:表示する
                .CodeOutputKbn = "1"

            Else
                ' No code-output option chosen clears the column to null.
                .SetCodeOutputKbnNull()
            End If


            '金額出力区分.--------------------------------------------------------------------
            If Me.optKingakuOutputKbn0.Checked = True Then
                '0:しない
                .KingakuOutputKbn = False

            ElseIf Me.optKingakuOutputKbn1.Checked = True Then
                '1:する
                .KingakuOutputKbn = True

            Else
                ' Clearing to null is the only path by which this Boolean column ends up neither
                ' True nor False.
                .SetKingakuOutputKbnNull()
            End If

            '配置区分.------------------------------------------------------------------------
            If Me.optHaichiKbn0.Checked Then
                '0:左付け
                .HaichiKbn = "L"

            ElseIf Me.optHaichiKbn1.Checked Then
                '1:右付け
                .HaichiKbn = "R"

            ElseIf Me.optHaichiKbn2.Checked Then
                '2:中央
                .HaichiKbn = "C"

            Else
                ' No placement chosen clears the column to null, so ChohyoSettei will later check
                ' no placement option.
                .SetHaichiKbnNull()
            End If

            '名称出力位置.--------------------------------------------------------------------
            If Me.optMeishoShutsuryokuIchiKbn0.Checked Then
                ' Options 0 to 2 are tested in order, and the first checked one decides the stored
                ' value.
                .NameOutPutPos = NameOutPutPos.Lv0
            ElseIf Me.optMeishoShutsuryokuIchiKbn1.Checked Then
                .NameOutPutPos = NameOutPutPos.Lv1
            ElseIf Me.optMeishoShutsuryokuIchiKbn2.Checked Then
                .NameOutPutPos = NameOutPutPos.Lv2
            Else
                ' Unlike every other group, this one has no null branch. When none of options 0 to
                ' 2 is checked, Lv3 is stored, so the column always receives a value.
                .NameOutPutPos = NameOutPutPos.Lv3
            End If
        End With

    End Sub

    ''' <summary>
    ''' 帳票名称起動関数
    ''' </summary>
    ''' <param name="inyoKamokuName">科目名称</param>
    ''' <param name="nameKakkoKbn">括弧区分の値</param>
    ''' <returns>帳票名称</returns>
    ''' <remarks></remarks>
    Private Function ChohyoNameSettei(ByVal inyoKamokuName As String, ByVal nameKakkoKbn As String) As String

        ' Starts empty, so a bracket code outside 0 to 3 yields an empty string rather than the
        ' bare name.
        Dim retName As String = ""

        '名称,括弧区分によって、帳票名称の先頭または末尾に括弧を追加する.
        Select Case nameKakkoKbn
            ' Code 0 returns the name unchanged, which is why designated names pass "0" to get
            ' plain text.
            Case "0"
                retName = inyoKamokuName
            Case "1"
                ' For example, code 1 with name ABC gives 【ABC】. Codes 2 and 3 work the same way
                ' with 〔〕 and （）, adding one character at each end.
                retName = "【" & inyoKamokuName & "】"
            Case "2"
                retName = "〔" & inyoKamokuName & "〕"
            Case "3"
                retName = "（" & inyoKamokuName & "）"
        End Select

        ' ChohyoSettei assigns this value straight to txtKamokuName.Text.
        Return retName

    End Function

#End Region

End Class
