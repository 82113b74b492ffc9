' Builds search conditions from the form's controls and narrows row arrays in memory. Three
' builders each take a shared StringBuilder, append text conditions that each begin with " AND ",
' and hand back that same instance, so the caller can run them one after another on one builder.
' SetTannitsuFilter writes conditions against paired Kari and Kashi columns. SetSuitoChoFilter
' writes conditions against Chobo and Aite columns. SetTokureiNameFilter can target either column
' set, chosen by its isTanitsu flag. Each builder sets the ByRef isShohizeiSelect to True when it
' adds a tax-related condition, and none of them ever sets it back to False, so the caller must
' initialise it. TekiyoShiborikomiTannitsu filters an array of rows by up to three fragments of
' the Tekiyo text.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.Text
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits frmZaiFw2HyojiShijiBase

    ''' <summary>
    ''' Reads every search control on the form and appends a condition to shiwakeFilter for each one
    ''' that is filled in. Every condition except the subject ones can target the Kari column, the
    ''' Kashi column, or both, as chosen by a matching KariKashi combo box. The builder is changed
    ''' in place, and the same instance is returned.
    ''' </summary>
    Private Function SetTannitsuFilter(ByVal shiwakeFilter As StringBuilder, _
                                        ByRef isShohizeiSelect As Boolean) As StringBuilder

        With Me
            ' kariInputKbn and kashiInputKbn are reused as scratch text by the input, tax-rate,
            ' kazei and seikyu sections. Each of those sections clears them before use, so text
            ' from one section never leaks into the next.
            Dim kariInputKbn As String
            Dim kariBumonKbn As String
            Dim kashiInputKbn As String
            Dim kashiBumonKbn As String
            Dim strInputKbn As String

            '**************************
            '***** 科目補助指定
            '**************************
            '科目指定時
            Select Case .uclKariKamokuHojoFrom.KamokuCode
                ' A KamokuCode of -1 means no subject was chosen, so no Kari subject condition is
                ' added at all.
                Case -1
                    '指定なし
                Case Else
                    ' When HojoCode is empty, only the subject's internal ID is matched, and rows
                    ' with any sub-account qualify.
                    If .uclKariKamokuHojoFrom.HojoCode.Equals(String.Empty) = True Then
                        shiwakeFilter.Append(" AND KariKamokuNaibuID = " & .uclKariKamokuHojoFrom.GetKamokuNaibuID & "")
                    Else
                        shiwakeFilter.Append(" AND KariKamokuNaibuID = " & .uclKariKamokuHojoFrom.GetKamokuNaibuID & "")
                        '補助指定時 (補助なし指定をできるようにする)
                        If .uclKariKamokuHojoFrom.GetHojoNaibuID() = 0 Then
                            ' A sub-account internal ID of 0 does not match by ID. It matches rows
                            ' whose KariHojoCode is three spaces, which lets the user search for
                            ' entries that have no sub-account.
                            shiwakeFilter.Append(" AND KariHojoCode='   '")
                        Else
                            shiwakeFilter.Append(" AND KariHojoNaibuID = " & .uclKariKamokuHojoFrom.GetHojoNaibuID & "")
                        End If
                    End If
            End Select

            '科目指定時
            Select Case .uclKashiKamokuHojoFrom.KamokuCode
                ' Handled exactly like the Kari side above, but with the Kashi control and
                ' columns. The two selections are independent, and both are ANDed when both are
                ' set.
                Case -1
                    '指定なし
                Case Else
                    If .uclKashiKamokuHojoFrom.HojoCode.Equals(String.Empty) = True Then
                        shiwakeFilter.Append(" AND KashiKamokuNaibuID = " & .uclKashiKamokuHojoFrom.GetKamokuNaibuID & "")
                    Else
                        shiwakeFilter.Append(" AND KashiKamokuNaibuID = " & .uclKashiKamokuHojoFrom.GetKamokuNaibuID & "")
                        '補助指定時
                        If .uclKashiKamokuHojoFrom.GetHojoNaibuID() = 0 Then
                            shiwakeFilter.Append(" AND KashiHojoCode='   '")
                        Else
                            shiwakeFilter.Append(" AND KashiHojoNaibuID = " & .uclKashiKamokuHojoFrom.GetHojoNaibuID & "")
                        End If
                    End If
            End Select

            ' 金額が指定され場合 条件に追加
            If .txtKingakuFrom.Value IsNot Nothing Then
                ' The control's Value only decides whether an amount was entered. The condition
                ' itself compares the Kingaku column against the quoted Text of the control,
                ' exactly as it is displayed.
                shiwakeFilter.Append(" AND Kingaku = '" & .txtKingakuFrom.Text & "'")
            End If

            '部門の条件を格納
            '入力がある場合のみ
            If .uclBumonCodeFrom.Enabled = True AndAlso .uclBumonCodeFrom.Text.Equals(String.Empty) = False Then
                ' These are cleared here because only the side or sides selected by
                ' cboBumonKariKashiKbn get filled below.
                kariBumonKbn = String.Empty
                kashiBumonKbn = String.Empty
                'カラ指定時カラ部門は「None」か否か
                If .cboBumonKariKashiKbn.SelectedIndex = 0 OrElse .cboBumonKariKashiKbn.SelectedIndex = 1 OrElse .cboBumonKariKashiKbn.SelectedIndex = 3 Then
                    ' A department code of three spaces stands for the blank department. It
                    ' becomes an empty-code match instead of an internal-ID match.
                    If .uclBumonCodeFrom.Text.Equals(Space(3)) Then
                        kariBumonKbn = "KariBumonCode=''"
                    Else
                        Dim bumonNaibuID As Integer = .uclBumonCodeFrom.GetBumonNaibuID
                        kariBumonKbn = String.Format("KariBumonNaibuID = {0}", bumonNaibuID)
                    End If
                End If
                'カシ指定時カラ部門は「None」か否か
                If .cboBumonKariKashiKbn.SelectedIndex = 0 OrElse .cboBumonKariKashiKbn.SelectedIndex = 2 OrElse .cboBumonKariKashiKbn.SelectedIndex = 3 Then
                    ' The Kashi side is built under the same rules as the Kari side, using index
                    ' 0, 2 or 3 of the KariKashi combo.
                    If .uclBumonCodeFrom.Text.Equals(Space(3)) Then
                        kashiBumonKbn = "KashiBumonCode=''"
                    Else
                        kashiBumonKbn = "KashiBumonNaibuID = " & .uclBumonCodeFrom.GetBumonNaibuID & ""
                    End If
                End If
                'カリカシ判定区分によって「カリ もしくは カシ」を格納
                If .cboBumonKariKashiKbn.SelectedIndex = 0 Then
                    ' Index 0 ORs the two sides, 1 keeps Kari only, 2 keeps Kashi only, and any
                    ' other index ANDs them. For example, index 0 with department ID 12 appends "
                    ' AND (KariBumonNaibuID = 12 OR KashiBumonNaibuID = 12)".
                    shiwakeFilter.Append(" AND (" & kariBumonKbn & " OR " & kashiBumonKbn & ")")
                ElseIf .cboBumonKariKashiKbn.SelectedIndex = 1 Then
                    shiwakeFilter.Append(" AND " & kariBumonKbn & "")
                ElseIf .cboBumonKariKashiKbn.SelectedIndex = 2 Then
                    shiwakeFilter.Append(" AND " & kashiBumonKbn & "")
                Else
                    '「カリ and カシ」を格納
                    shiwakeFilter.Append(" AND (" & kariBumonKbn & " AND " & kashiBumonKbn & ")")
                End If        'カリカシ区分判定の終了
            End If

            '入力区分の条件を格納
            If .pnlInputKbn.Enabled = True Then
                'ラジオボタン判定によって区分決定
                If .optInputKbn0.Checked Then
                    ' The three radio buttons map to the codes "0", "1" and "2". If none is
                    ' checked, the code is empty and the whole input section is skipped.
                    strInputKbn = CStr(0)
                ElseIf .optInputKbn1.Checked Then
                    strInputKbn = CStr(1)
                ElseIf .optInputKbn2.Checked Then
                    strInputKbn = CStr(2)
                Else
                    strInputKbn = String.Empty
                End If        'ラジオボタン判定の終了
                ' Only a chosen code produces a condition, and only that case raises
                ' isShohizeiSelect further down.
                If Not strInputKbn.Equals(String.Empty) Then
                    kariInputKbn = String.Empty
                    kashiInputKbn = String.Empty
                    'カラ指定時カラ入力区分は含む区分の場合
                    If .cboInputKariKashiKbn.SelectedIndex = 0 OrElse .cboInputKariKashiKbn.SelectedIndex = 1 OrElse .cboInputKariKashiKbn.SelectedIndex = 3 Then
                        ' Index 0 of cboInputMatchKbn means the column must equal the code. Any
                        ' other index turns the test into an inequality.
                        If .cboInputMatchKbn.SelectedIndex = 0 Then
                            kariInputKbn = String.Format("KariInputKbn = '{0}'", strInputKbn)
                        Else
                            kariInputKbn = String.Format("KariInputKbn <> '{0}'", strInputKbn)
                        End If
                    End If
                    'カシ指定時カラ入力区分は含む区分の場合
                    If .cboInputKariKashiKbn.SelectedIndex = 0 OrElse .cboInputKariKashiKbn.SelectedIndex = 2 OrElse .cboInputKariKashiKbn.SelectedIndex = 3 Then
                        If .cboInputMatchKbn.SelectedIndex = 0 Then
                            kashiInputKbn = String.Format("KashiInputKbn = '{0}'", strInputKbn)
                        Else
                            kashiInputKbn = String.Format("KashiInputKbn <> '{0}'", strInputKbn)
                        End If
                    End If
                    'カリカシ判定区分によって「カリ もしくは カシ」を格納
                    If .cboInputKariKashiKbn.SelectedIndex = 0 Then
                        '「(カリor)」
                        shiwakeFilter.Append(" AND (" & kariInputKbn & " OR " & kashiInputKbn & ")")
                    ' Same four-way Kari/Kashi combination rule as the department section, here
                    ' applied to the input-code conditions.
                    ElseIf .cboInputKariKashiKbn.SelectedIndex = 1 Then
                        '「(カリ)」
                        shiwakeFilter.Append(" AND " & kariInputKbn & "")
                    ElseIf .cboInputKariKashiKbn.SelectedIndex = 2 Then
                        '「(カシ)」
                        shiwakeFilter.Append(" AND " & kashiInputKbn & "")
                    Else
                        '「(カリand)」
                        shiwakeFilter.Append(" AND (" & kariInputKbn & " AND " & kashiInputKbn & ")")
                    End If        'カリカシ区分判定の終了
                    '課税対象「消費税」ON
                    isShohizeiSelect = True
                End If
            End If

            '消費税率の条件を格納
            If .uclZeiritsuKbn.Enabled = True AndAlso .uclZeiritsuKbn.SelectedIndex > 0 Then
                ' The enclosing test requires SelectedIndex > 0, so the first entry of
                ' uclZeiritsuKbn acts as "not specified" and adds nothing.
                kariInputKbn = String.Empty
                kashiInputKbn = String.Empty
                'カラ指定時カラ消費税率区分は含む区分の場合
                If .cboZeiritsuKariKashiKbn.SelectedIndex = 0 OrElse .cboZeiritsuKariKashiKbn.SelectedIndex = 1 OrElse .cboZeiritsuKariKashiKbn.SelectedIndex = 3 Then
                    If .cboZeiritsuMatchKbn.SelectedIndex = 0 Then
                        ' The rate is the selected item's Value converted with CStr and compared
                        ' as quoted text.
                        kariInputKbn = String.Format("KariZeiritsuKbn = '{0}'", CStr(.uclZeiritsuKbn.SelectedItem.Value))
                    Else
                        kariInputKbn = String.Format("KariZeiritsuKbn <> '{0}'", CStr(.uclZeiritsuKbn.SelectedItem.Value))
                    End If
                End If
                'カシ指定時カラ消費税率区分は含む区分の場合
                If .cboZeiritsuKariKashiKbn.SelectedIndex = 0 OrElse .cboZeiritsuKariKashiKbn.SelectedIndex = 2 OrElse .cboZeiritsuKariKashiKbn.SelectedIndex = 3 Then
                    If .cboZeiritsuMatchKbn.SelectedIndex = 0 Then
                        kashiInputKbn = String.Format("KashiZeiritsuKbn = '{0}'", CStr(.uclZeiritsuKbn.SelectedItem.Value))
                    Else
                        kashiInputKbn = String.Format("KashiZeiritsuKbn <> '{0}'", CStr(.uclZeiritsuKbn.SelectedItem.Value))
                    End If
                End If
                'カリカシ判定区分によって「カリ もしくは カシ」を格納
                If .cboZeiritsuKariKashiKbn.SelectedIndex = 0 Then
                    '「(カリor)」
                    shiwakeFilter.Append(" AND (" & kariInputKbn & " OR " & kashiInputKbn & ")")
                ElseIf .cboZeiritsuKariKashiKbn.SelectedIndex = 1 Then
                    '「(カリ)」
                    shiwakeFilter.Append(" AND " & kariInputKbn & "")
                ElseIf .cboZeiritsuKariKashiKbn.SelectedIndex = 2 Then
                    '「(カシ)」
                    shiwakeFilter.Append(" AND " & kashiInputKbn & "")
                Else
                    '「(カリand)」
                    shiwakeFilter.Append(" AND (" & kariInputKbn & " AND " & kashiInputKbn & ")")
                End If        'カリカシ区分判定の終了
                '課税対象「消費税」ON
                isShohizeiSelect = True
            End If

            '課税区分の条件を格納
            If .uclKazeiKbnFrom.Enabled = True AndAlso .uclKazeiKbnFrom.Value IsNot Nothing Then
                ' Entered only when the kazei control is enabled and holds a value. The scratch
                ' strings are cleared again because they still hold text from the tax-rate
                ' section.
                kariInputKbn = String.Empty
                kashiInputKbn = String.Empty
                'カラ指定時カラ課税区分は含む区分の場合
                If .cboKazeiKariKashiKbn.SelectedIndex = 0 OrElse .cboKazeiKariKashiKbn.SelectedIndex = 1 OrElse .cboKazeiKariKashiKbn.SelectedIndex = 3 Then
                    If .cboKazeiMatchKbn.SelectedIndex = 0 Then
                        ' The kazei code is converted with CInt and written without quotes, unlike
                        ' the other codes in this method, so the column is compared numerically.
                        kariInputKbn = String.Format("KariKazeiKbn = {0}", CInt(.uclKazeiKbnFrom.Value))
                    Else
                        kariInputKbn = String.Format("KariKazeiKbn <> {0}", CInt(.uclKazeiKbnFrom.Value))
                    End If
                End If
                'カシ指定時カラ課税区分は含む区分の場合
                If .cboKazeiKariKashiKbn.SelectedIndex = 0 OrElse .cboKazeiKariKashiKbn.SelectedIndex = 2 OrElse .cboKazeiKariKashiKbn.SelectedIndex = 3 Then
                    If .cboKazeiMatchKbn.SelectedIndex = 0 Then
                        kashiInputKbn = String.Format("KashiKazeiKbn = {0}", CInt(.uclKazeiKbnFrom.Value))
                    Else
                        kashiInputKbn = String.Format("KashiKazeiKbn <> {0}", CInt(.uclKazeiKbnFrom.Value))
                    End If
                End If
                'カリカシ判定区分によって「カリ もしくは カシ」を格納
                If .cboKazeiKariKashiKbn.SelectedIndex = 0 Then
                    '「(カリor)」
                    shiwakeFilter.Append(" AND (" & kariInputKbn & " OR " & kashiInputKbn & ")")
                ElseIf .cboKazeiKariKashiKbn.SelectedIndex = 1 Then
                    '「(カリ)」
                    shiwakeFilter.Append(" AND " & kariInputKbn & "")
                ElseIf .cboKazeiKariKashiKbn.SelectedIndex = 2 Then
                    '「(カシ)」
                    shiwakeFilter.Append(" AND " & kashiInputKbn & "")
                Else
                    '「(カリand)」
                    shiwakeFilter.Append(" AND (" & kariInputKbn & " AND " & kashiInputKbn & ")")
                End If        'カリカシ区分判定の終了
                '課税対象「消費税」ON
                isShohizeiSelect = True
            End If

            '請求区分の条件を格納
            If .cmbSeikyuKbn.Enabled = True Then
                ' GetSeikyuKbn returns an empty string when nothing usable is selected, and in
                ' that case no condition is built.
                strInputKbn = .cmbSeikyuKbn.GetSeikyuKbn
                If Not strInputKbn.Equals(String.Empty) Then
                    kariInputKbn = String.Empty
                    kashiInputKbn = String.Empty
                    'カラ指定時カラ入力区分は含む区分の場合
                    If .cboSeikyuKariKashiKbn.SelectedIndex = 0 OrElse .cboSeikyuKariKashiKbn.SelectedIndex = 1 OrElse .cboSeikyuKariKashiKbn.SelectedIndex = 3 Then
                        If .cboSeikyuMatchKbn.SelectedIndex = 0 Then
                            ' The seikyu code is quoted and compared as text. Otherwise the same
                            ' match and Kari/Kashi rules apply as in the input section.
                            kariInputKbn = String.Format("KariSeikyuKbn = '{0}'", strInputKbn)
                        Else
                            kariInputKbn = String.Format("KariSeikyuKbn <> '{0}'", strInputKbn)
                        End If
                    End If
                    'カシ指定時カラ入力区分は含む区分の場合
                    If .cboSeikyuKariKashiKbn.SelectedIndex = 0 OrElse .cboSeikyuKariKashiKbn.SelectedIndex = 2 OrElse .cboSeikyuKariKashiKbn.SelectedIndex = 3 Then
                        If .cboSeikyuMatchKbn.SelectedIndex = 0 Then
                            kashiInputKbn = String.Format("KashiSeikyuKbn = '{0}'", strInputKbn)
                        Else
                            kashiInputKbn = String.Format("KashiSeikyuKbn <> '{0}'", strInputKbn)
                        End If
                    End If
                    'カリカシ判定区分によって「カリ もしくは カシ」を格納
                    If .cboSeikyuKariKashiKbn.SelectedIndex = 0 Then
                        '「(カリor)」
                        shiwakeFilter.Append(" AND (" & kariInputKbn & " OR " & kashiInputKbn & ")")
                    ElseIf .cboSeikyuKariKashiKbn.SelectedIndex = 1 Then
                        '「(カリ)」
                        shiwakeFilter.Append(" AND " & kariInputKbn & "")
                    ElseIf .cboSeikyuKariKashiKbn.SelectedIndex = 2 Then
                        '「(カシ)」
                        shiwakeFilter.Append(" AND " & kashiInputKbn & "")
                    Else
                        '「(カリand)」
                        shiwakeFilter.Append(" AND (" & kariInputKbn & " AND " & kashiInputKbn & ")")
                    End If        'カリカシ区分判定の終了
                    '課税対象「消費税」ON
                    isShohizeiSelect = True
                End If
            End If
        End With

        ' The same StringBuilder that was passed in is returned, now with all the appended
        ' conditions.
        Return shiwakeFilter

    End Function

    ''' <summary>
    ''' Builds the conditions for the Chobo/Aite column set. The user's subject and attribute
    ''' selections are applied to the Aite columns, and the form's ChoboKamokuNaibuID and
    ''' ChoboHojoNaibuID fix the ledger account. There are no KariKashi combo boxes here. Each match
    ''' section also requires its match combo to have a selected item, and skips the condition
    ''' otherwise.
    ''' </summary>
    Private Function SetSuitoChoFilter(ByVal shiwakeFilter As StringBuilder, _
                                        ByRef isShohizeiSelect As Boolean) As StringBuilder


        With Me

            '**************************
            '***** 科目補助指定
            '**************************

            If ChoboKamokuNaibuID <> -1 Then
                ' A sub-account ID of -1 or 0 limits only the ledger subject. For example, subject
                ' 5 with sub-account 7 appends " AND (ChoboKamokuNaibuID = 5 AND ChoboHojoNaibuID
                ' = 7)".
                If ChoboHojoNaibuID = -1 OrElse
                    ChoboHojoNaibuID = 0 Then
                    shiwakeFilter.Append(" AND (ChoboKamokuNaibuID = " & ChoboKamokuNaibuID & ")")
                Else
                    shiwakeFilter.Append(" AND (ChoboKamokuNaibuID = " & ChoboKamokuNaibuID & "")
                    shiwakeFilter.Append(" AND ChoboHojoNaibuID = " & ChoboHojoNaibuID & ")")
                End If
            End If

            ' The subject picked in the Kari control is reused here as the filter on the Aite
            ' subject columns.
            Select Case .uclKariKamokuHojoFrom.KamokuCode
                Case -1
                    '指定なし
                Case Else
                    If .uclKariKamokuHojoFrom.HojoCode.Equals(String.Empty) = True Then
                        shiwakeFilter.Append(" AND (AiteKamokuNaibuID = " & .uclKariKamokuHojoFrom.GetKamokuNaibuID & ")")
                    Else
                        ' The parenthesis opened here is left open on purpose. The sub-account
                        ' condition appended on the next branch closes it, so subject and
                        ' sub-account stay grouped.
                        shiwakeFilter.Append(" AND (AiteKamokuNaibuID = " & .uclKariKamokuHojoFrom.GetKamokuNaibuID & "")
                        '補助指定時 (補助なし指定をできるようにする)
                        If .uclKariKamokuHojoFrom.GetHojoNaibuID() = 0 Then
                            ' A sub-account ID of 0 matches rows whose AiteHojoCode is three
                            ' spaces, and this line also closes the group opened above.
                            shiwakeFilter.Append(" AND AiteHojoCode='   ')")
                        Else
                            shiwakeFilter.Append(" AND AiteHojoNaibuID = " & .uclKariKamokuHojoFrom.GetHojoNaibuID & ")")
                        End If
                    End If
            End Select

            '金額が指定され場合 条件に追加
            If .txtKingakuFrom.Value IsNot Nothing Then
                ' The two appends form a single group, so the entered amount matches when it
                ' equals either NyukinKingaku or ShukkinKingaku.
                shiwakeFilter.Append(" AND (NyukinKingaku = '" & .txtKingakuFrom.Text & "'")
                shiwakeFilter.Append(" OR ShukkinKingaku = '" & .txtKingakuFrom.Text & "')")
            End If

            '部門の条件を格納
            If .uclBumonCodeFrom.Enabled = True AndAlso .uclBumonCodeFrom.Text.Equals(String.Empty) = False Then
                'カラ部門は「None」か否か
                If .uclBumonCodeFrom.Text.Equals(Space(3)) Then
                    ' As in the other builder, a department code of three spaces matches a blank
                    ' AiteBumonCode instead of an internal ID.
                    shiwakeFilter.Append(" AND AiteBumonCode=''")
                Else
                    shiwakeFilter.Append(" AND AiteBumonNaibuID = " & .uclBumonCodeFrom.GetBumonNaibuID & "")
                End If        'カリ部門区分判定の終了
            End If

            '入力区分の条件を格納
            Dim inputKbn As String
            ' The radio buttons map to codes exactly as in SetTannitsuFilter. inputKbn is reused
            ' further down for the seikyu code.
            If .pnlInputKbn.Enabled = True Then
                'ラジオボタン判定によって区分決定
                If .optInputKbn0.Checked Then
                    inputKbn = CStr(0)
                ElseIf .optInputKbn1.Checked Then
                    inputKbn = CStr(1)
                ElseIf .optInputKbn2.Checked Then
                    inputKbn = CStr(2)
                Else
                    inputKbn = String.Empty
                End If        'ラジオボタン判定の終了
                ' Both conditions are needed here: a chosen code, and a selected match item.
                If Not inputKbn.Equals(String.Empty) AndAlso .cboInputMatchKbn.SelectedItem IsNot Nothing Then
                    '一致区分判定によってAND条件付け
                    If .cboInputMatchKbn.SelectedIndex = 0 Then
                        '「等しい」場合
                        shiwakeFilter.Append(" AND AiteInputKbn = '" & inputKbn & "'")
                    Else
                        '「等しくない」場合
                        shiwakeFilter.Append(" AND AiteInputKbn <> '" & inputKbn & "'")
                    End If
                    '課税対象「消費税」ON
                    isShohizeiSelect = True
                End If
            End If

            '消費税率の条件を格納
            If .uclZeiritsuKbn.Enabled = True AndAlso .uclZeiritsuKbn.SelectedIndex > 0 AndAlso
                .cboZeiritsuMatchKbn.SelectedItem IsNot Nothing Then
                '一致区分判定によってAND条件付け
                If .cboZeiritsuMatchKbn.SelectedIndex = 0 Then
                    '「等しい」場合
                    shiwakeFilter.Append(" AND AiteZeiritsuKbn = '" & NullReplace.NStr(.uclZeiritsuKbn.SelectedItem.Value) & "'")
                Else
                    '「等しくない」場合
                    shiwakeFilter.Append(" AND AiteZeiritsuKbn <> '" & NullReplace.NStr(.uclZeiritsuKbn.SelectedItem.Value) & "'")
                End If
                '課税対象「消費税」ON
                isShohizeiSelect = True
            End If

            '課税区分の条件を格納
            If .uclKazeiKbnFrom.Enabled = True AndAlso .uclKazeiKbnFrom.Value IsNot Nothing AndAlso
                .cboKazeiMatchKbn.SelectedItem IsNot Nothing Then
                '一致区分判定によってAND条件付け
                If .cboKazeiMatchKbn.SelectedIndex = 0 Then
                    '「等しい」場合
                    shiwakeFilter.Append(" AND AiteKazeiKbn = " & CInt(.uclKazeiKbnFrom.Value) & "")
                Else
                    '「等しくない」場合
                    shiwakeFilter.Append(" AND AiteKazeiKbn <> " & CInt(.uclKazeiKbnFrom.Value) & "")
                End If
                '課税対象「消費税」ON
                isShohizeiSelect = True
            End If

            '請求区分の条件を格納
            If .cmbSeikyuKbn.Enabled = True Then
                ' GetSeikyuKbn overwrites inputKbn. An empty result, or no selected match item,
                ' leaves the filter unchanged.
                inputKbn = .cmbSeikyuKbn.GetSeikyuKbn
                If Not inputKbn.Equals(String.Empty) AndAlso .cboSeikyuMatchKbn.SelectedItem IsNot Nothing Then
                    '一致区分判定によってAND条件付け
                    If .cboSeikyuMatchKbn.SelectedIndex = 0 Then
                        '「等しい」場合
                        shiwakeFilter.Append(" AND AiteSeikyuKbn = '" & inputKbn & "'")
                    Else
                        '「等しくない」場合
                        shiwakeFilter.Append(" AND AiteSeikyuKbn <> '" & inputKbn & "'")
                    End If
                    '課税対象「消費税」ON
                    isShohizeiSelect = True
                End If
            End If
        End With

        ' The caller's StringBuilder is returned with the Chobo/Aite conditions added.
        Return shiwakeFilter

    End Function

    '******************************************************************************
    '
    '                T Ｏ Ｋ Ｕ Ｒ Ｅ Ｉ 摘 要 条 件 追 加
    '
    '             isTanitsu         [in]  単一値モード使用フラグ
    '******************************************************************************
    Private Function SetTokureiNameFilter(ByVal shiwakeFilter As StringBuilder, _
                                        ByVal isTanitsu As Boolean, _
                                        ByRef isShohizeiSelect As Boolean) As StringBuilder

        ' Nothing is appended unless cmbTokurei has a selection whose text splits into exactly two
        ' parts.
        With Me

            '
            '２）特例摘要コンボボックスが有効
            '
            If Me.cmbTokurei.SelectedIndex <> -1 Then
                '「名称:条件」 の形式のため終端文字コードで分割を行う
                Dim term As String = Me.cmbTokurei.SelectedItem.Content.ToString
                ' The item text has the form "name:condition". For example, "ABC:xyz" splits into
                ' "ABC" and "xyz".
                Dim termArray() As String = term.Split(New Char() {":"c})
                ' Text with no colon, or with more than one colon, gives a length other than 2,
                ' and the method then returns the builder untouched.
                If termArray.Length = 2 Then

                    '
                    '２－３）消費税区分名称取得
                    '
                    Dim zaiFwSeikyuKbnData As New ZaiFwSeikyuKbnLogicGW
                    Dim seikyuKbnDaArr As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
                    ' Fetches the seikyu code records valid at the tax-rate control's ValidDate.
                    ' These records tie each code to a TokureiName.
                    seikyuKbnDaArr = zaiFwSeikyuKbnData.GetSeikyuKbn(Me.UserContext, Me.uclZeiritsuKbn.ValidDate, True, True)

                    ' 消費税区分名称データ取得
                    Dim tokureiSeikyuKbnNameList As New List(Of String)
                    ' Gathers, each wrapped in single quotes, the seikyu codes whose TokureiName
                    ' equals the part before the colon, ready for an IN list.
                    For Each sDatas As ZaiFwSeikyuKbnData In seikyuKbnDaArr.Where(Function(p) p.TokureiName = termArray(0))
                        tokureiSeikyuKbnNameList.Add(String.Format("'{0}'", sDatas.SeikyuKbn))
                    Next

                    ' If no code matches, no condition is added and isShohizeiSelect is left as it
                    ' was.
                    If (0 < tokureiSeikyuKbnNameList.Count) Then
                        If isTanitsu Then
                            ' With isTanitsu set, the codes are tested against both the Kari and
                            ' Kashi columns. Otherwise they are tested against AiteSeikyuKbn.
                            ' Either way the text ends with an open " AND " inside an unclosed
                            ' parenthesis, which the branch below completes and closes. For codes
                            ' A and B this gives " AND ((KariSeikyuKbn IN('A','B') OR
                            ' KashiSeikyuKbn IN('B','B')) AND ".
                            shiwakeFilter.AppendFormat(" AND ((KariSeikyuKbn IN({0}) OR KashiSeikyuKbn IN({0})) AND ", String.Join(",", tokureiSeikyuKbnNameList.ToArray()))
                        Else
                            shiwakeFilter.AppendFormat(" AND (AiteSeikyuKbn IN({0})  AND ", String.Join(",", tokureiSeikyuKbnNameList.ToArray()))
                        End If

                        ' A first part of "*" selects rows whose TokureiName is non-blank and is
                        ' not among the names listed in TokureiData.M_ZaiInvoiceTokureiInfo.
                        If termArray(0) = "*" Then
                            Dim tokureiNameList As New List(Of String)
                            For Each sDatas As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In TokureiData.M_ZaiInvoiceTokureiInfo
                                tokureiNameList.Add(String.Format("'{0}'", sDatas.TokureiName))
                            Next
                            shiwakeFilter.AppendFormat("ISNULL(TokureiName,'')<>'' AND TokureiName NOT IN({0}))", String.Join(",", tokureiNameList.ToArray()))
                        ElseIf termArray(0) = Space(1) Then
                            ' A first part of one space selects rows whose TokureiName is NULL or
                            ' empty.
                            shiwakeFilter.Append("ISNULL(TokureiName,'')='')")
                        Else
                            ' In every other case, the part after the colon is compared with
                            ' TokureiName, and the group is closed.
                            shiwakeFilter.AppendFormat("TokureiName='{0}')", termArray(1))
                        End If
                        ' This is reached only when a condition was actually appended.
                        isShohizeiSelect = True
                    End If
                End If
            End If
        End With

        Return shiwakeFilter

    End Function

    ''' <summary>
    ''' Filters rows in memory by whether their Tekiyo text contains the texts entered in txtTekiyo1
    ''' to txtTekiyo3. Both sides go through StrConv with VbStrConv.Wide, so narrow and wide forms
    ''' of the same characters compare alike. Whether a row is kept is decided by TekiyoSearchCheck
    ''' from the three positions.
    ''' </summary>
    Private Function TekiyoShiborikomiTannitsu(ByVal value() As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()
        If txtTekiyo1.Text.Equals(string.Empty) And _
           txtTekiyo2.Text.Equals(string.Empty) And _
           txtTekiyo3.Text.Equals(string.Empty) Then
            ' When all three boxes are empty, the input array itself is returned, and no copy is
            ' made.
            Return value
        End If
        Dim arry As New ArrayList
        Dim i As Integer
        Dim r As Integer
        Dim t As Integer
        Dim u As Integer
        Dim strTekiyo As String
        Dim tekiyoShibori1 As String = StrConv(txtTekiyo1.Text, VbStrConv.Wide)
        Dim tekiyoShibori2 As String = StrConv(txtTekiyo2.Text, VbStrConv.Wide)
        Dim tekiyoShibori3 As String = StrConv(txtTekiyo3.Text, VbStrConv.Wide)
        ' Each row is tested independently, and the rows kept stay in their original order.
        For i = 0 To value.Length - 1
            strTekiyo = StrConv(value(i).Tekiyo, VbStrConv.Wide)
            ' r, t and u are reset for every row, because a box left empty never overwrites its
            ' variable.
            r = Zai.Fw.ConstantsData.ZERO
            t = Zai.Fw.ConstantsData.ZERO
            u = Zai.Fw.ConstantsData.ZERO
            ' With optTekiyoRonriKbn0 checked, an empty box leaves its position at -1 instead of
            ' ZERO. This is the same value IndexOf gives for "not found", and it changes what
            ' TekiyoSearchCheck receives for unused boxes.
            If optTekiyoRonriKbn0.Checked Then
                '該当行を追加
                r = -1
                t = -1
                u = -1
            End If
            If txtTekiyo1.Text.Equals(string.Empty) = False Then
                ' IndexOf returns the zero-based position of the first occurrence of the search
                ' text, or -1 when it is absent.
                r = strTekiyo.IndexOf(tekiyoShibori1)
            End If
            If txtTekiyo2.Text.Equals(string.Empty) = False Then
                t = strTekiyo.IndexOf(tekiyoShibori2)
            End If
            If txtTekiyo3.Text.Equals(string.Empty) = False Then
                u = strTekiyo.IndexOf(tekiyoShibori3)
            End If
            If TekiyoSearchCheck(r, t, u) = True Then
                ' ArrayList stores the rows as Object, so they are cast back to the row type when
                ' the result array is filled.
                arry.Add(value(i))
            End If
        Next i

        ' The upper bound is Count - 1, so when no row passes, the bound is -1 and the array has
        ' zero length rather than being Nothing.
        Dim zaiTannitsuInfoTable(arry.Count - 1) As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        For i = 0 To arry.Count - 1
            zaiTannitsuInfoTable(i) = CType(arry.Item(i), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
        Next i

        ' Returns a new array that holds only the matching rows, in input order.
        Return zaiTannitsuInfoTable
    End Function

End Class
