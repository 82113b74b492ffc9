' Provides the settings page for the three-period monthly graph within the parent
' frmZaiFw2PrintStyleInput form, with the first M_ZaiOutputStyle row of the parent's ResultData as
' its only shared state. PageAfterSelect copies that row into check boxes, combo boxes and radio
' buttons when the page is entered. PageBeforeSelect checks the item selection and then writes the
' controls back into the same row through PageSave and GetData. Color combos store codes one above
' their index, while pattern combos store the index itself; the form, totaling and unit groups use
' the string constants below. CheckPage repeats the leave-time rule as a separate call with its
' own result convention.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

'**************************************************************************************************
'*
'* クラス名       ： frmZaiFw2SankiTsukibetsuSettei
'* クラス日本語名 ： 月別設定画面
'*
'**************************************************************************************************
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.8.50")> _
Partial Public Class frmZaiFw2SankiTsukibetsuSettei
    Inherits Framework.UI.TreePageBase2

#Region "定数"

    '-----------------
    '形式区分
    '-----------------
    ''' <summary> 棒＆折れ線グラフ </summary>
    Private Const BouOre As String = "0"
    ''' <summary> 棒のみ </summary>
    Private Const Bou As String = "1"
    ''' <summary> 折れ線のみ </summary>
    Private Const Ore As String = "2"

    ''' <summary> 発生 </summary>
    Private Const Hassei As String = "0"
    ''' <summary> 累計 </summary>
    Private Const Ruikei As String = "1"

    ''' <summary> 円 </summary>
    Private Const Yen As String = "0"
    ''' <summary> 千円 </summary>
    Private Const SenYen As String = "1"
#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        'この呼び出しはデザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' ページに移動してきたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Any exception while loading is shown as an error message, and controls set before it
        ' keep their values. Examples are a ParentForm of another type, or a stored code that
        ' gives an index outside a combo's item range.
        Try
            'コントロールに値を設定する
            Dim cZaiOutputStyleData As ZaiOutputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            '何かしら値があれば
            If cZaiOutputStyleData.M_ZaiOutputStyle.Count > 0 Then

                ' Only Item(0) is read, and GetData writes back to the same Item(0), so the
                ' settings for this page live in that single row; with an empty table the controls
                ' keep their designer defaults.
                Dim cM_ZaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = cZaiOutputStyleData.M_ZaiOutputStyle.Item(0)

                ' Color columns hold codes one above the index, so a stored 3 selects index 2.
                ' Pattern columns hold the index itself, so 3 selects index 3. A color value that
                ' NInt turns into 0 gives index -1, which leaves that combo with no selection.
                With cM_ZaiOutputStyleRow

                    '三期月別グラフ出力区分
                    If .KbTsukibetsuGraphOutputKbn Then
                        chkKbTsukibetsuGraphOutputKbn.Checked = True
                    ElseIf .KbTsukibetsuGraphOutputKbn = False Then
                        chkKbTsukibetsuGraphOutputKbn.Checked = False
                    End If

                    '三期月別グラフ色(当期)
                    cboTsukibetsuGraphColorToki.SelectedIndex = NInt(.TsukibetsuGraphColorToki) - 1
                    '三期月別グラフ色(前期)
                    cboTsukibetsuGraphColorZenki.SelectedIndex = NInt(.TsukibetsuGraphColorZenki) - 1
                    '三期月別グラフ色(前々期)
                    cboTsukibetsuGraphColorZenzenki.SelectedIndex = NInt(.TsukibetsuGraphColorZenzenki) - 1
                    '三期月別グラフパターン（当期）
                    cboTsukibetsuGraphPatternToki.SelectedIndex = NInt(.TsukibetsuGraphPatternToki)
                    '三期月別グラフパターン（前期）
                    cboTsukibetsuGraphPatternZenki.SelectedIndex = NInt(.TsukibetsuGraphPatternZenki)
                    '三期月別グラフパターン（前々期）
                    cboTsukibetsuGraphPatternZenzenki.SelectedIndex = NInt(.TsukibetsuGraphPatternZenzenki)
                    '三期月別グラフ形式区分
                    If .TsukibetsuKeishikiKbn.Equals(BouOre) Then
                        ' A code that matches none of the three constants checks no button, so the
                        ' group keeps whatever state it already had; the totaling and unit groups
                        ' below behave the same way.
                        optTsukibetsuKeishikiKbn0.Checked = True
                    ElseIf .TsukibetsuKeishikiKbn.Equals(Bou) Then
                        optTsukibetsuKeishikiKbn1.Checked = True
                    ElseIf .TsukibetsuKeishikiKbn.Equals(Ore) Then
                        optTsukibetsuKeishikiKbn2.Checked = True
                    End If

                    '三期月別集計区分
                    If .TsukibetsuShukeiKbn.Equals(Hassei) Then
                        ' Hassei and Yen are both "0", and Ruikei and SenYen are both "1", so a
                        ' code is only meaningful together with the column it is compared against.
                        optTsukibetsuShukeiKbn0.Checked = True
                    ElseIf .TsukibetsuShukeiKbn.Equals(Ruikei) Then
                        optTsukibetsuShukeiKbn1.Checked = True
                    End If

                    '三期月別単位区分
                    If .TsukibetsuTanniKbn.Equals(Yen) Then
                        optTsukibetsuTanniKbn0.Checked = True
                    ElseIf .TsukibetsuTanniKbn.Equals(SenYen) Then
                        optTsukibetsuTanniKbn1.Checked = True
                    End If

                    ' The closing-entry option is a Boolean column shown as a pair of radio
                    ' buttons: False checks the first button and True the second, the same pairing
                    ' GetData writes back.
                    Select Case .TsukibetsuKessanShiwakeKbn
                        Case False
                            optTsukibetsuKessanShiwakeKbn0.Checked = True
                        Case True
                            optTsukibetsuKessanShiwakeKbn1.Checked = True
                    End Select

                    ' Each output flag is a Boolean column, and the two branches together set the
                    ' check box to exactly the stored value. The check box named Keijo is loaded
                    ' from the column named KeieiRieki.
                    If .TsukibetsuUriagedakaOutputKbn Then
                        chkTsukibetsuUriagedakaOutputKbn.Checked = True
                    ElseIf .TsukibetsuUriagedakaOutputKbn = False Then
                        chkTsukibetsuUriagedakaOutputKbn.Checked = False
                    End If

                    If .TsukibetsuUriageGenkaOutputKbn Then
                        chkTsukibetsuUriageGenkaOutputKbn.Checked = True
                    ElseIf .TsukibetsuUriageGenkaOutputKbn = False Then
                        chkTsukibetsuUriageGenkaOutputKbn.Checked = False
                    End If

                    If .TsukibetsuUriageRiekiOutputKbn Then
                        chkTsukibetsuUriageRiekiOutputKbn.Checked = True
                    ElseIf .TsukibetsuUriageRiekiOutputKbn = False Then
                        chkTsukibetsuUriageRiekiOutputKbn.Checked = False
                    End If

                    If .TsukibetsuHankanhiOutputKbn Then
                        chkTsukibetsuHankanhiOutputKbn.Checked = True
                    ElseIf .TsukibetsuHankanhiOutputKbn = False Then
                        chkTsukibetsuHankanhiOutputKbn.Checked = False
                    End If

                    If .TsukibetsuEigyoRiekiOutputKbn Then
                        chkTsukibetsuEigyoRiekiOutputKbn.Checked = True
                    ElseIf .TsukibetsuEigyoRiekiOutputKbn = False Then
                        chkTsukibetsuEigyoRiekiOutputKbn.Checked = False
                    End If

                    If .TsukibetsuKeieiRiekiOutputKbn Then
                        chkTsukibetsuKeijoRiekiOutputKbn.Checked = True
                    ElseIf .TsukibetsuKeieiRiekiOutputKbn = False Then
                        chkTsukibetsuKeijoRiekiOutputKbn.Checked = False
                    End If

                    If .TsukibetsuShiiredakaOutputKbn Then
                        chkTsukibetsuShiiredakaOutputKbn.Checked = True
                    ElseIf .TsukibetsuShiiredakaOutputKbn = False Then
                        chkTsukibetsuShiiredakaOutputKbn.Checked = False
                    End If

                    If .TsukibetsuSeizoGenkaOutputKbn Then
                        chkTsukibetsuSeizoGenkaOutputKbn.Checked = True
                    ElseIf .TsukibetsuSeizoGenkaOutputKbn = False Then
                        chkTsukibetsuSeizoGenkaOutputKbn.Checked = False
                    End If

                    If .TsukibetsuJinkenhiOutputKbn Then
                        chkTsukibetsuJinkenhiOutputKbn.Checked = True
                    ElseIf .TsukibetsuJinkenhiOutputKbn = False Then
                        chkTsukibetsuJinkenhiOutputKbn.Checked = False
                    End If

                    If .TsukibetsuSettaiKosaihiOutputKbn Then
                        chkTsukibetsuSettaiKosaihiOutputKbn.Checked = True
                    ElseIf .TsukibetsuSettaiKosaihiOutputKbn = False Then
                        chkTsukibetsuSettaiKosaihiOutputKbn.Checked = False
                    End If

                End With

            End If

        Catch ex As Exception
            ' The exception is reported here and does not propagate to whatever called
            ' PageAfterSelect.
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' If an exception reaches the Catch, the function ends without a Return, so it yields
        ' False, the Boolean default.
        Try

            ' Rule: when the monthly graph is switched on, at least one of the ten item check
            ' boxes must be ticked. With the graph off the items are not examined, so all ten may
            ' be clear. CheckPage holds the same condition, so a change to the item list has to be
            ' made in both places.
            If chkKbTsukibetsuGraphOutputKbn.Checked AndAlso _
            Not chkTsukibetsuUriagedakaOutputKbn.Checked AndAlso _
            Not chkTsukibetsuUriageGenkaOutputKbn.Checked AndAlso _
            Not chkTsukibetsuUriageRiekiOutputKbn.Checked AndAlso _
            Not chkTsukibetsuHankanhiOutputKbn.Checked AndAlso _
            Not chkTsukibetsuEigyoRiekiOutputKbn.Checked AndAlso _
            Not chkTsukibetsuKeijoRiekiOutputKbn.Checked AndAlso _
            Not chkTsukibetsuShiiredakaOutputKbn.Checked AndAlso _
            Not chkTsukibetsuSeizoGenkaOutputKbn.Checked AndAlso _
            Not chkTsukibetsuJinkenhiOutputKbn.Checked AndAlso _
            Not chkTsukibetsuSettaiKosaihiOutputKbn.Checked Then
                ' The message is chosen by key through the parent's UserContext, and the remaining
                ' six arguments are passed as empty strings.
                UIUtil.ShowMessage(CType(ParentForm, frmZaiFw2PrintStyleInput).UserContext, "Zai_Err_SankiTsukibetsuShuruiSelect", "", "", "", "", "", "")
                ' A failed check returns True, the same value as a successful PageSave. In this
                ' case PageSave is never reached, so nothing from the controls is written to the
                ' row.
                Return True
            End If

            '項目を値をクラスへ格納します
            If PageSave() Then
                ' PageSave's result is passed through unchanged, so the value returned here
                ' follows GetData.
                Return True
            End If

            Return False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

    ''' <summary>
    ''' 確認ボタンのクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            '行き先があれば
            If IsLastPage Then
                ' On the last page the button closes the parent form itself; this handler calls
                ' neither CheckPage nor GetData before closing.
                ParentForm.Close()
            Else
                '全てのエラーチェックが完了後に次の設定画面へ
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' 保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' PageSave only delegates to GetData. GetData contains no Return statement, so it yields
        ' the Boolean default False whenever it finishes, including after an exception it has
        ' reported. PageSave therefore returns False in those cases.
        If GetData() Then
            Return True
        End If

        Return False
    End Function

#Region "内部メソッド"
    ''' <summary>
    ''' コントロールの値を取得する関数
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>コントロールの値が不正な場合トラ返ります</remarks>
    Friend Function GetData() As Boolean
        ' One Catch covers a ParentForm of another type and any failure while setting columns.
        ' Columns assigned before the failure keep their new values.
        Try

            Dim cData As ZaiOutputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData


            '何かしら値があれば
            If cData.M_ZaiOutputStyle.Count > 0 Then

                ' Values go into Item(0), the row PageAfterSelect loaded from. With an empty table
                ' nothing is written, and the control values are not kept anywhere.
                Dim cM_ZaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = cData.M_ZaiOutputStyle.Item(0)

                ' Color codes are written as SelectedIndex + 1, so index 2 is passed to NStr as 3
                ' and a combo with no selection passes 0. Pattern codes are the index itself.
                ' These offsets mirror the -1 and the unchanged index used when loading.
                With cM_ZaiOutputStyleRow

                    '三期月別グラフ出力区分
                    If chkKbTsukibetsuGraphOutputKbn.Checked Then
                        .KbTsukibetsuGraphOutputKbn = True
                    ElseIf chkKbTsukibetsuGraphOutputKbn.Checked = False Then
                        .KbTsukibetsuGraphOutputKbn = False
                    End If

                    '三期月別グラフ色(当期)
                    .TsukibetsuGraphColorToki = NStr(cboTsukibetsuGraphColorToki.SelectedIndex + 1)
                    '三期月別グラフ色(前期)
                    .TsukibetsuGraphColorZenki = NStr(cboTsukibetsuGraphColorZenki.SelectedIndex + 1)
                    '三期月別グラフ色(前々期)
                    .TsukibetsuGraphColorZenzenki = NStr(cboTsukibetsuGraphColorZenzenki.SelectedIndex + 1)
                    '三期月別グラフパターン（当期）
                    .TsukibetsuGraphPatternToki = NStr(cboTsukibetsuGraphPatternToki.SelectedIndex)
                    '三期月別グラフパターン（前期）
                    .TsukibetsuGraphPatternZenki = NStr(cboTsukibetsuGraphPatternZenki.SelectedIndex)
                    '三期月別グラフパターン（前々期）
                    .TsukibetsuGraphPatternZenzenki = NStr(cboTsukibetsuGraphPatternZenzenki.SelectedIndex)
                    '三期月別グラフ形式区分
                    If optTsukibetsuKeishikiKbn0.Checked Then
                        ' In each radio group, if no button is checked the column keeps its
                        ' previous code. A reload then shows that older code.
                        .TsukibetsuKeishikiKbn = BouOre
                    ElseIf optTsukibetsuKeishikiKbn1.Checked Then
                        .TsukibetsuKeishikiKbn = Bou
                    ElseIf optTsukibetsuKeishikiKbn2.Checked Then
                        .TsukibetsuKeishikiKbn = Ore
                    End If
                    '三期月別集計区分
                    If optTsukibetsuShukeiKbn0.Checked Then
                        .TsukibetsuShukeiKbn = Hassei
                    ElseIf optTsukibetsuShukeiKbn1.Checked Then
                        .TsukibetsuShukeiKbn = Ruikei
                    End If

                    '三期月別単位区分
                    If optTsukibetsuTanniKbn0.Checked Then
                        .TsukibetsuTanniKbn = Yen
                    ElseIf optTsukibetsuTanniKbn1.Checked Then
                        .TsukibetsuTanniKbn = SenYen
                    End If

                    ' The first button stores False and the second True, matching the Select Case
                    ' in PageAfterSelect.
                    If optTsukibetsuKessanShiwakeKbn0.Checked Then
                        .TsukibetsuKessanShiwakeKbn = False
                    ElseIf optTsukibetsuKessanShiwakeKbn1.Checked Then
                        .TsukibetsuKessanShiwakeKbn = True
                    End If

                    ' Each Boolean column takes the check box state directly. The Keijo check box
                    ' feeds the KeieiRieki column, the same pairing PageAfterSelect reads back.
                    If chkTsukibetsuUriagedakaOutputKbn.Checked Then
                        .TsukibetsuUriagedakaOutputKbn = True
                    ElseIf chkTsukibetsuUriagedakaOutputKbn.Checked = False Then
                        .TsukibetsuUriagedakaOutputKbn = False
                    End If

                    If chkTsukibetsuUriageGenkaOutputKbn.Checked Then
                        .TsukibetsuUriageGenkaOutputKbn = True
                    ElseIf chkTsukibetsuUriageGenkaOutputKbn.Checked = False Then
                        .TsukibetsuUriageGenkaOutputKbn = False
                    End If

                    If chkTsukibetsuUriageRiekiOutputKbn.Checked Then
                        .TsukibetsuUriageRiekiOutputKbn = True
                    ElseIf chkTsukibetsuUriageRiekiOutputKbn.Checked = False Then
                        .TsukibetsuUriageRiekiOutputKbn = False
                    End If

                    If chkTsukibetsuHankanhiOutputKbn.Checked Then
                        .TsukibetsuHankanhiOutputKbn = True
                    ElseIf chkTsukibetsuHankanhiOutputKbn.Checked = False Then
                        .TsukibetsuHankanhiOutputKbn = False
                    End If

                    If chkTsukibetsuEigyoRiekiOutputKbn.Checked Then
                        .TsukibetsuEigyoRiekiOutputKbn = True
                    ElseIf chkTsukibetsuEigyoRiekiOutputKbn.Checked = False Then
                        .TsukibetsuEigyoRiekiOutputKbn = False
                    End If

                    If chkTsukibetsuKeijoRiekiOutputKbn.Checked Then
                        .TsukibetsuKeieiRiekiOutputKbn = True
                    ElseIf chkTsukibetsuKeijoRiekiOutputKbn.Checked = False Then
                        .TsukibetsuKeieiRiekiOutputKbn = False
                    End If

                    If chkTsukibetsuShiiredakaOutputKbn.Checked Then
                        .TsukibetsuShiiredakaOutputKbn = True
                    ElseIf chkTsukibetsuShiiredakaOutputKbn.Checked = False Then
                        .TsukibetsuShiiredakaOutputKbn = False
                    End If

                    If chkTsukibetsuSeizoGenkaOutputKbn.Checked Then
                        .TsukibetsuSeizoGenkaOutputKbn = True
                    ElseIf chkTsukibetsuSeizoGenkaOutputKbn.Checked = False Then
                        .TsukibetsuSeizoGenkaOutputKbn = False
                    End If

                    If chkTsukibetsuJinkenhiOutputKbn.Checked Then
                        .TsukibetsuJinkenhiOutputKbn = True
                    ElseIf chkTsukibetsuJinkenhiOutputKbn.Checked = False Then
                        .TsukibetsuJinkenhiOutputKbn = False
                    End If

                    If chkTsukibetsuSettaiKosaihiOutputKbn.Checked Then
                        .TsukibetsuSettaiKosaihiOutputKbn = True
                    ElseIf chkTsukibetsuSettaiKosaihiOutputKbn.Checked = False Then
                        .TsukibetsuSettaiKosaihiOutputKbn = False
                    End If

                End With

            End If

        Catch ex As Exception
            ' After the message, GetData still falls through to its default False, the same value
            ' as a normal finish.
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

    ''' <summary>
    ''' 入力画面チェック（親から呼ばれる）
    ''' </summary>
    ''' <returns>True:問題なし、False:問題あり</returns>
    ''' <remarks>
    ''' </remarks>
    Friend Function CheckPage() As Boolean


        ' Same condition as in PageBeforeSelect, but here nothing is saved and only the result and
        ' the message come back.
        If chkKbTsukibetsuGraphOutputKbn.Checked AndAlso _
        Not chkTsukibetsuUriagedakaOutputKbn.Checked AndAlso _
        Not chkTsukibetsuUriageGenkaOutputKbn.Checked AndAlso _
        Not chkTsukibetsuUriageRiekiOutputKbn.Checked AndAlso _
        Not chkTsukibetsuHankanhiOutputKbn.Checked AndAlso _
        Not chkTsukibetsuEigyoRiekiOutputKbn.Checked AndAlso _
        Not chkTsukibetsuKeijoRiekiOutputKbn.Checked AndAlso _
        Not chkTsukibetsuShiiredakaOutputKbn.Checked AndAlso _
        Not chkTsukibetsuSeizoGenkaOutputKbn.Checked AndAlso _
        Not chkTsukibetsuJinkenhiOutputKbn.Checked AndAlso _
        Not chkTsukibetsuSettaiKosaihiOutputKbn.Checked Then
            UIUtil.ShowMessage(CType(ParentForm, frmZaiFw2PrintStyleInput).UserContext, "Zai_Err_SankiTsukibetsuShuruiSelect", "", "", "", "", "", "")
            ' Unlike PageBeforeSelect, which returns True on this failure, CheckPage returns
            ' False, so callers of the two methods must read the result with opposite meanings.
            Return False
        End If

        ' The check passes when graph output is off or at least one item is ticked.
        Return True

    End Function
#End Region

End Class
