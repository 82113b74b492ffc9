' Moves trial-balance output-style settings both ways between the shared rowOutputStyleData row
' and the page's option buttons. SetData fills the controls in two steps. First come the settings
' common to every form style: display, reservation settlement and unit, and the sticky-note check
' and colour. Then, by PaperType 0 to 3, it fills only the controls of that form style. PageSave
' runs GetData, which writes the controls back into the same row; it picks the form-style section
' by which panel is visible, not by a paper-type value, so SetData and the panel visibility must
' agree for edits to be saved. Row fields that the active section does not read keep their earlier
' values.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Extensions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.WorkBook
Imports System.Windows.Forms.ToolTip
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class frmZaiFw2ShisanhyoYoshikiSettei
    Inherits TreePageBase2

#Region "データセット"


    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <param name="PaperType">[IN]帳票ID
    ''' 0:発生主義
    ''' 1:精算
    ''' 2:もちよる
    ''' 3:営業用フォーム</param>
    Private Sub SetData(ByVal PaperType As Integer)

        '試算表の表示区分
        If rowOutputStyleData.ShisanhyoZandakaNashiKamokuKbn = True Then
            ' A True flag checks option 1 and False checks option 0; GetData reverses this
            ' exactly, so the two methods must change together.
            optShisanhyoZandakaNashiKamokuKbn1.Checked = True
        Else
            optShisanhyoZandakaNashiKamokuKbn0.Checked = True
        End If

        '試算表の予約決算・仕訳区分
        If rowOutputStyleData.ShisanhyoPrintYoyakuKessanSiwakeKbn = "1" Then
            ' This mapping is inverted: a stored "1" checks option 0, and any other value,
            ' including "0", checks option 1. GetData writes "1" for option 0 and "0" otherwise,
            ' so any stored value other than "1" comes back as "0".
            optShisanhyoPrintYoyakuKessanSiwakeKbn0.Checked = True
        Else
            optShisanhyoPrintYoyakuKessanSiwakeKbn1.Checked = True
        End If

        '試算表の予約単位区分
        If rowOutputStyleData.ShisanhyoPrintYoyakuTaniKbn = "1" Then
            ' Here the order is direct: "1" checks option 1 and anything else checks option 0. On
            ' save, option 0 writes "0" and otherwise "1", so an unknown stored value returns as
            ' "0".
            optShisanhyoPrintYoyakuTaniKbn1.Checked = True
        Else
            optShisanhyoPrintYoyakuTaniKbn0.Checked = True
        End If

        'ふせんチェック区分（仕訳伝票印刷/出力オプション画面）
        If rowOutputStyleData.FusenCheckKbn = True Then
            ' Turning the sticky-note check on enables the colour filter and colour-choice
            ' controls; in the Else branch both are disabled, but their ColorType is left as it
            ' was.
            optShiwakeDenpyoFusenCheckKbn1.Checked = True
            uclNarrowFusen.Enabled = True
            uclIroShiteiKbn.Enabled = True
            Select Case rowOutputStyleData.ColorKbn
                ' ColorKbn is translated to the control's ColorType: "0" becomes 8, and "1" to "4"
                ' become 0 to 3, e.g. a stored "3" sets ColorType 2. Any other code matches no
                ' Case and leaves ColorType at its previous value.
                Case "0" : uclNarrowFusen.ColorType = 8
                Case "1" : uclNarrowFusen.ColorType = 0
                Case "2" : uclNarrowFusen.ColorType = 1
                Case "3" : uclNarrowFusen.ColorType = 2
                Case "4" : uclNarrowFusen.ColorType = 3
            End Select
        Else
            optShiwakeDenpyoFusenCheckKbn0.Checked = True
            uclNarrowFusen.Enabled = False
            uclIroShiteiKbn.Enabled = False
        End If

        ' Only the controls of the chosen form style are filled; a PaperType outside 0 to 3
        ' matches no Case, so only the common settings above are loaded. Fields such as
        ' JimushoNameOutputKbn are shown by a different option pair in each style, so each Case
        ' writes to its own pair.
        Select Case PaperType
            Case 0
                '発生主義

                '【帳票】
                '　試算表
                '　帳票様式（発生主義）

                '現預金取扱有無フラグ
                If rowOutputStyleData.ShisanhyoGensonSonshituKbn = True Then
                    ' The cash-and-deposit and profit/loss option pairs are shared with paper type
                    ' 2, and the profit/loss pair also with type 1, unlike the per-style pairs
                    ' below.
                    optShisanhyoGensonSonshituKbn1.Checked = True
                Else
                    optShisanhyoGensonSonshituKbn0.Checked = True
                End If

                '損益帳区分
                If rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "1" Then
                    optShisanhyoSonekiKariKashiKbn1.Checked = True
                Else
                    optShisanhyoSonekiKariKashiKbn0.Checked = True
                End If

                '顧問先番号出力区分
                If rowOutputStyleData.KomonsakiNumberOutputKbn = False Then
                    ' The output flags below are stored as False for option 0 and True for option
                    ' 1, matching the Else branches in GetData's Hakushi section.
                    optHakushiKomonsakiNumberOutputKbn0.Checked = True
                Else
                    optHakushiKomonsakiNumberOutputKbn1.Checked = True
                End If

                '事務所名出力区分
                If rowOutputStyleData.JimushoNameOutputKbn = False Then
                    optHakushiJimushoNameOutputKbn0.Checked = True
                Else
                    optHakushiJimushoNameOutputKbn1.Checked = True
                End If

                '科目コード出力区分
                If rowOutputStyleData.KamokuCodeOutputKbn = False Then
                    optHakushiKamokuCodeOutputKbn0.Checked = True
                Else
                    optHakushiKamokuCodeOutputKbn1.Checked = True
                End If

                '構成比の出力区分
                If rowOutputStyleData.KoseihiOutputKbn = False Then
                    optHakushiKoseihiOutputKbn0.Checked = True
                Else
                    optHakushiKoseihiOutputKbn1.Checked = True
                End If

                '構成比（赤字）の出力区分
                If rowOutputStyleData.ShisanhyoRedKouseihiKbn = False Then
                    optHakushiShisanhyoRedKouseihiKbn0.Checked = True
                Else
                    optHakushiShisanhyoRedKouseihiKbn1.Checked = True
                End If

                '複合勘定区分
                If rowOutputStyleData.ShisanhyoFukugokanjoKbn = True Then
                    optHakushiShisanhyoFukugokanjoKbn1.Checked = True
                Else
                    optHakushiShisanhyoFukugokanjoKbn0.Checked = True
                End If

                '補助科目を印刷するか
                If rowOutputStyleData.ShisanhyoHojoMeisaiKbn = True Then
                    optHakushiShisanhyoHojoMeisaiKbn1.Checked = True
                Else
                    optHakushiShisanhyoHojoMeisaiKbn0.Checked = True
                End If

                '該当ゼロの補助科目は印刷しない
                If rowOutputStyleData.ShisanhyoZandakaNashiHojoKbn = True Then
                    optHakushiShisanhyoZandakaNashiHojoKbn1.Checked = True
                Else
                    optHakushiShisanhyoZandakaNashiHojoKbn0.Checked = True
                End If

                '罫線区分
                If rowOutputStyleData.ShisanhyoGyokanKbn = "1" Then
                    ' The ruled-line code has four options: "1" to "3" pick the matching option,
                    ' and any other value falls to option 0, so an unknown code is saved back as
                    ' "0" from this group.
                    optHakushiShisanhyoGyokanKbn1.Checked = True
                ElseIf rowOutputStyleData.ShisanhyoGyokanKbn = "2" Then
                    optHakushiShisanhyoGyokanKbn2.Checked = True
                ElseIf rowOutputStyleData.ShisanhyoGyokanKbn = "3" Then
                    optHakushiShisanhyoGyokanKbn3.Checked = True
                Else
                    optHakushiShisanhyoGyokanKbn0.Checked = True
                End If

            Case 1
                '精算

                '【帳票】
                '　試算表
                '　帳票様式（精算）

                '損益帳区分
                If rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "1" Then
                    ' Paper type 1 loads only the profit/loss, client-number, office-name, red
                    ' composition-ratio and compound-account settings; controls for the other
                    ' styles keep their earlier state.
                    optShisanhyoSonekiKariKashiKbn1.Checked = True
                Else
                    optShisanhyoSonekiKariKashiKbn0.Checked = True
                End If

                '顧問先番号出力区分（帳票様式が精算の場合のみ）
                If rowOutputStyleData.KomonsakiNumberOutputKbn = False Then
                    ' The client and office flags use the optForm pairs here, not the optHakushi
                    ' pairs used for type 0, even though both read the same row fields.
                    optFormKomonsakiNumberOutputKbn0.Checked = True
                Else
                    optFormKomonsakiNumberOutputKbn1.Checked = True
                End If

                '事務所名出力区分（帳票様式が精算の場合のみ）
                If rowOutputStyleData.JimushoNameOutputKbn = False Then
                    optFormJimushoNameOutputKbn0.Checked = True
                Else
                    optFormJimushoNameOutputKbn1.Checked = True
                End If

                '構成比（赤字）の出力区分（精算用）
                If rowOutputStyleData.ShisanhyoRedKouseihiKbn = False Then
                    optFormShisanhyoRedKouseihiKbn0.Checked = True
                Else
                    optFormShisanhyoRedKouseihiKbn1.Checked = True
                End If

                '複合勘定区分
                If rowOutputStyleData.ShisanhyoFukugokanjoKbn = True Then
                    optFormShisanhyoFukugokanjoKbn1.Checked = True
                Else
                    optFormShisanhyoFukugokanjoKbn0.Checked = True
                End If

            Case 2
                'もちよる

                '【帳票】
                '　試算表
                '　帳票様式（もちよる）

                '現預金取扱有無フラグ
                If rowOutputStyleData.ShisanhyoGensonSonshituKbn = True Then
                    ' Type 2 loads the same row fields as type 0 apart from the ruled-line code,
                    ' but into the optHakushiA4 controls; the cash-and-deposit and profit/loss
                    ' pairs are the shared ones.
                    optShisanhyoGensonSonshituKbn1.Checked = True
                Else
                    optShisanhyoGensonSonshituKbn0.Checked = True
                End If

                '損益帳区分
                If rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "1" Then
                    optShisanhyoSonekiKariKashiKbn1.Checked = True
                Else
                    optShisanhyoSonekiKariKashiKbn0.Checked = True
                End If

                '顧問先番号出力区分（Hakushi）
                If rowOutputStyleData.KomonsakiNumberOutputKbn = False Then
                    optHakushiA4KomonsakiNumberOutputKbn0.Checked = True
                Else
                    optHakushiA4KomonsakiNumberOutputKbn1.Checked = True
                End If

                '事務所名出力区分(Hakushi)
                If rowOutputStyleData.JimushoNameOutputKbn = False Then
                    optHakushiA4JimushoNameOutputKbn0.Checked = True
                Else
                    optHakushiA4JimushoNameOutputKbn1.Checked = True
                End If

                '科目コード出力区分(Hakushi)
                If rowOutputStyleData.KamokuCodeOutputKbn = False Then
                    optHakushiA4KamokuCodeOutputKbn0.Checked = True
                Else
                    optHakushiA4KamokuCodeOutputKbn1.Checked = True
                End If

                '構成比の出力区分(Hakushi)
                If rowOutputStyleData.KoseihiOutputKbn = False Then
                    optHakushiA4KoseihiOutputKbn0.Checked = True
                Else
                    optHakushiA4KoseihiOutputKbn1.Checked = True
                End If

                '構成比（赤字）の出力区分(Hakushi)
                If rowOutputStyleData.ShisanhyoRedKouseihiKbn = False Then
                    optHakushiA4ShisanhyoRedKouseihiKbn0.Checked = True
                Else
                    optHakushiA4ShisanhyoRedKouseihiKbn1.Checked = True
                End If

                '複合勘定区分(Hakushi)
                If rowOutputStyleData.ShisanhyoFukugokanjoKbn = True Then
                    optHakushiA4ShisanhyoFukugokanjoKbn1.Checked = True
                Else
                    optHakushiA4ShisanhyoFukugokanjoKbn0.Checked = True
                End If

                '補助科目を印刷するか(Hakushi)
                If rowOutputStyleData.ShisanhyoHojoMeisaiKbn = True Then
                    optHakushiA4ShisanhyoHojoMeisaiKbn1.Checked = True
                Else
                    optHakushiA4ShisanhyoHojoMeisaiKbn0.Checked = True
                End If

                '該当ゼロの補助科目は印刷しない(Hakushi)
                If rowOutputStyleData.ShisanhyoZandakaNashiHojoKbn = True Then
                    optHakushiA4ShisanhyoZandakaNashiHojoKbn1.Checked = True
                Else
                    optHakushiA4ShisanhyoZandakaNashiHojoKbn0.Checked = True
                End If

            Case 3
                '営業用フォーム

                '事務所名出力区分(営業用フォーム)
                If rowOutputStyleData.JimushoNameOutputKbn = False Then
                    ' Type 3 loads only the office-name and compound-account flags, using the
                    ' optEigyoForm pairs.
                    optEigyoFormJimushoNameOutputKbn0.Checked = True
                Else
                    optEigyoFormJimushoNameOutputKbn1.Checked = True
                End If

                '複合勘定区分
                If rowOutputStyleData.ShisanhyoFukugokanjoKbn = True Then
                    optEigyoFormShisanhyoFukugokanjoKbn1.Checked = True
                Else
                    optEigyoFormShisanhyoFukugokanjoKbn0.Checked = True
                End If

        End Select

    End Sub

    ''' <summary>
    ''' 画面項目へのデータの格納
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        ' The whole save is delegated to GetData, which is Friend, so it can also be called from
        ' elsewhere in the assembly without going through PageSave.
        Call GetData()

        ' Assigning Nothing to a Boolean result yields False, so PageSave returns False after
        ' every call.
        PageSave = Nothing

    End Function

    Friend Sub GetData()
        ' With no row loaded, nothing is written and isNoSet is not cleared. Otherwise, the
        ' combo's SelectedIndex is used as a position in shisanhyoPaperKbnId, so the array's order
        ' must match the combo's item order; e.g. index 1 stores shisanhyoPaperKbnId(1).
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        '選択インデックスに対する帳票様式区分の取得
        rowOutputStyleData.ShisanhyoPaperKbn = shisanhyoPaperKbnId(cboShisanhyoPaperKbn.SelectedIndex)

        '試算表の表示区分
        If optShisanhyoZandakaNashiKamokuKbn1.Checked = True Then
            ' The common settings are always written, whatever panel is visible, using the reverse
            ' of SetData's mappings.
            rowOutputStyleData.ShisanhyoZandakaNashiKamokuKbn = True
        Else
            rowOutputStyleData.ShisanhyoZandakaNashiKamokuKbn = False
        End If

        '試算表の予約決算・仕訳区分
        If optShisanhyoPrintYoyakuKessanSiwakeKbn0.Checked = True Then
            ' Inverted as in SetData: option 0 stores "1" and option 1 stores "0".
            rowOutputStyleData.ShisanhyoPrintYoyakuKessanSiwakeKbn = "1"
        Else
            rowOutputStyleData.ShisanhyoPrintYoyakuKessanSiwakeKbn = "0"
        End If

        '試算表の予約単位区分
        If optShisanhyoPrintYoyakuTaniKbn0.Checked = True Then
            rowOutputStyleData.ShisanhyoPrintYoyakuTaniKbn = "0"
        Else
            rowOutputStyleData.ShisanhyoPrintYoyakuTaniKbn = "1"
        End If

        'ふせんチェック区分（仕訳伝票印刷/出力オプション画面）
        If optShiwakeDenpyoFusenCheckKbn1.Checked = True Then
            rowOutputStyleData.FusenCheckKbn = True
        Else
            rowOutputStyleData.FusenCheckKbn = False
        End If
        ' ColorKbn is written even when the sticky-note check is off, taken from the control's
        ' current ColorType. ColorType 8 becomes "0" and 0 to 3 become "1" to "4", e.g. 1 gives
        ' "2"; any other ColorType leaves ColorKbn as stored.
        If uclNarrowFusen.ColorType = 8 Then
            rowOutputStyleData.ColorKbn = "0"
        ElseIf uclNarrowFusen.ColorType = 0 Then
            rowOutputStyleData.ColorKbn = "1"
        ElseIf uclNarrowFusen.ColorType = 1 Then
            rowOutputStyleData.ColorKbn = "2"
        ElseIf uclNarrowFusen.ColorType = 2 Then
            rowOutputStyleData.ColorKbn = "3"
        ElseIf uclNarrowFusen.ColorType = 3 Then
            rowOutputStyleData.ColorKbn = "4"
        End If

        ' Exactly one form-style section is saved. Panels are tested in the order Hakushi, Form,
        ' HakushiA4, EigyoForm, and the first visible one wins; if none is visible, only the
        ' common settings above are saved. The sections read the same controls SetData fills for
        ' paper types 0, 1, 2 and 3 respectively.
        If pnlHakushi.Visible Then
            '発生主義

            '試算表の現預金取扱区分
            If gpbShisanhyoGensonSonshituKbn.Visible Then
                ' The cash-and-deposit flag is saved only while its group box is visible, so a
                ' hidden group leaves the stored flag unchanged.
                If optShisanhyoGensonSonshituKbn1.Checked = True Then
                    rowOutputStyleData.ShisanhyoGensonSonshituKbn = True
                Else
                    rowOutputStyleData.ShisanhyoGensonSonshituKbn = False
                End If
            End If

            '試算表の損益帳区分
            If optShisanhyoSonekiKariKashiKbn0.Checked = True Then
                ' The profit/loss option pair is shared by the Hakushi, Form and HakushiA4
                ' sections, so the same controls are read whichever of these is active.
                rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "0"
            Else
                rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "1"
            End If

            'Hakushi
            If optHakushiKomonsakiNumberOutputKbn1.Checked = True Then
                rowOutputStyleData.KomonsakiNumberOutputKbn = True
            Else
                rowOutputStyleData.KomonsakiNumberOutputKbn = False
            End If

            If optHakushiJimushoNameOutputKbn1.Checked = True Then
                rowOutputStyleData.JimushoNameOutputKbn = True
            Else
                rowOutputStyleData.JimushoNameOutputKbn = False
            End If

            If optHakushiKamokuCodeOutputKbn1.Checked = True Then
                rowOutputStyleData.KamokuCodeOutputKbn = True
            Else
                rowOutputStyleData.KamokuCodeOutputKbn = False
            End If

            If optHakushiKoseihiOutputKbn1.Checked = True Then
                rowOutputStyleData.KoseihiOutputKbn = True
            Else
                rowOutputStyleData.KoseihiOutputKbn = False
            End If

            If optHakushiShisanhyoRedKouseihiKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoRedKouseihiKbn = True
            Else
                rowOutputStyleData.ShisanhyoRedKouseihiKbn = False
            End If

            If optHakushiShisanhyoFukugokanjoKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = True
            Else
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = False
            End If

            If optHakushiShisanhyoHojoMeisaiKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoHojoMeisaiKbn = True
            Else
                rowOutputStyleData.ShisanhyoHojoMeisaiKbn = False
            End If

            If optHakushiShisanhyoZandakaNashiHojoKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoZandakaNashiHojoKbn = True
            Else
                rowOutputStyleData.ShisanhyoZandakaNashiHojoKbn = False
            End If

            ' If none of the four ruled-line options is checked, ShisanhyoGyokanKbn keeps its
            ' stored value.
            If optHakushiShisanhyoGyokanKbn0.Checked = True Then
                rowOutputStyleData.ShisanhyoGyokanKbn = "0"
            ElseIf optHakushiShisanhyoGyokanKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoGyokanKbn = "1"
            ElseIf optHakushiShisanhyoGyokanKbn2.Checked = True Then
                rowOutputStyleData.ShisanhyoGyokanKbn = "2"
            ElseIf optHakushiShisanhyoGyokanKbn3.Checked = True Then
                rowOutputStyleData.ShisanhyoGyokanKbn = "3"
            End If
        ElseIf pnlForm.Visible Then
            '精算

            '試算表の損益帳区分
            If optShisanhyoSonekiKariKashiKbn0.Checked = True Then
                ' The Form section saves only the five fields SetData loads for paper type 1; the
                ' account-code, composition-ratio, sub-account and ruled-line fields are left as
                ' stored.
                rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "0"
            Else
                rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "1"
            End If

            '顧問先番号出力区分
            If optFormKomonsakiNumberOutputKbn1.Checked = True Then
                rowOutputStyleData.KomonsakiNumberOutputKbn = True
            Else
                rowOutputStyleData.KomonsakiNumberOutputKbn = False
            End If

            '事務所名出力区分（帳票様式が精算の場合のみ）
            If optFormJimushoNameOutputKbn1.Checked = True Then
                rowOutputStyleData.JimushoNameOutputKbn = True
            Else
                rowOutputStyleData.JimushoNameOutputKbn = False
            End If

            '構成比（赤字）の出力区分（精算用）
            If optFormShisanhyoRedKouseihiKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoRedKouseihiKbn = True
            Else
                rowOutputStyleData.ShisanhyoRedKouseihiKbn = False
            End If

            '複合勘定区分
            If optFormShisanhyoFukugokanjoKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = True
            Else
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = False
            End If
        ElseIf pnlHakushiA4.Visible Then
            'もちより

            '試算表の現預金取扱区分
            If gpbShisanhyoGensonSonshituKbn.Visible Then
                ' The same visibility rule as in the Hakushi section applies: a hidden group box
                ' leaves ShisanhyoGensonSonshituKbn unchanged.
                If optShisanhyoGensonSonshituKbn1.Checked = True Then
                    rowOutputStyleData.ShisanhyoGensonSonshituKbn = True
                Else
                    rowOutputStyleData.ShisanhyoGensonSonshituKbn = False
                End If
            End If

            '試算表の損益帳区分
            If optShisanhyoSonekiKariKashiKbn0.Checked = True Then
                rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "0"
            Else
                rowOutputStyleData.ShisanhyoSonekiKariKashiKbn = "1"
            End If

            'Hakushi
            If optHakushiA4KomonsakiNumberOutputKbn1.Checked = True Then
                ' HakushiA4 saves the same fields as Hakushi except the ruled-line code, which
                ' therefore keeps its stored value.
                rowOutputStyleData.KomonsakiNumberOutputKbn = True
            Else
                rowOutputStyleData.KomonsakiNumberOutputKbn = False
            End If

            If optHakushiA4JimushoNameOutputKbn1.Checked = True Then
                rowOutputStyleData.JimushoNameOutputKbn = True
            Else
                rowOutputStyleData.JimushoNameOutputKbn = False
            End If

            If optHakushiA4KamokuCodeOutputKbn1.Checked = True Then
                rowOutputStyleData.KamokuCodeOutputKbn = True
            Else
                rowOutputStyleData.KamokuCodeOutputKbn = False
            End If

            If optHakushiA4KoseihiOutputKbn1.Checked = True Then
                rowOutputStyleData.KoseihiOutputKbn = True
            Else
                rowOutputStyleData.KoseihiOutputKbn = False
            End If

            If optHakushiA4ShisanhyoRedKouseihiKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoRedKouseihiKbn = True
            Else
                rowOutputStyleData.ShisanhyoRedKouseihiKbn = False
            End If

            If optHakushiA4ShisanhyoFukugokanjoKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = True
            Else
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = False
            End If

            If optHakushiA4ShisanhyoHojoMeisaiKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoHojoMeisaiKbn = True
            Else
                rowOutputStyleData.ShisanhyoHojoMeisaiKbn = False
            End If

            If optHakushiA4ShisanhyoZandakaNashiHojoKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoZandakaNashiHojoKbn = True
            Else
                rowOutputStyleData.ShisanhyoZandakaNashiHojoKbn = False
            End If
        ElseIf pnlEigyoForm.Visible Then
            '営業用フォーム

            '事務所名出力区分(営業用フォーム)
            If optEigyoFormJimushoNameOutputKbn1.Checked = True Then
                ' Only the office-name and compound-account flags are saved for this style; every
                ' other form-specific field keeps its stored value.
                rowOutputStyleData.JimushoNameOutputKbn = True
            Else
                rowOutputStyleData.JimushoNameOutputKbn = False
            End If

            '複合勘定区分
            If optEigyoFormShisanhyoFukugokanjoKbn1.Checked = True Then
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = True
            Else
                rowOutputStyleData.ShisanhyoFukugokanjoKbn = False
            End If
        End If

        ' This line is reached only after a non-null row has been written, so isNoSet stays
        ' unchanged on the early exit above.
        isNoSet = False
    End Sub

#End Region

End Class
