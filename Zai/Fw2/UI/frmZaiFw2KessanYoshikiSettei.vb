' Edits the financial-statement layout options on one page of the multi-page print-style form
' frmZaiFw2PrintStyleInput: paper type, cash and deposits, allowance and fixed-asset presentation,
' comparison years, composition ratios, cover and notes. The state these methods share is the
' first row of the parent form's ZaiOutputStyleData. PageAfterSelect copies that row's coded
' values into radio buttons, and PageBeforeSelect calls PageSave, which calls GetData to write the
' checked options back into the same row. Which groups are shown or enabled depends on the owner
' form's type name, the basic-info row and several CheckedChanged handlers. SetKeisenPattern
' refreshes the cover-design preview whenever the page loads or the design dialog closes with OK.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Each radio group maps one-to-one onto a code constant below, and the same mapping is applied in
''' PageAfterSelect (row to controls) and GetData (controls to row). A new option therefore has to
''' be added in both places and to the constants.
''' </summary>
Public Class frmZaiFw2KessanYoshikiSettei
    Inherits Framework.UI.TreePageBase2

#Region "定数"
    ''' <summary>
    ''' Paper-type codes "0" to "3", stored in KessanYoshiShuruiKbn. Option buttons 0 to 3 follow
    ''' the same order.
    ''' </summary>
    Const Kanjo As String = "0"
    Const KanjoAll As String = "1"
    Const Houkoku As String = "2"
    Const HoukokuAll As String = "3"

    ''' <summary>
    ''' Comparison paper-type codes. When the row is loaded, any value other than "0" selects the
    ''' second option.
    ''' </summary>
    Const HikakuKessan As String = "0"
    Const HikakuKessanAll As String = "1"

    ''' <summary>
    ''' Cash-and-deposits codes "0" to "2", mapped in order to optKessanGenkinYokinKbn0 to 2.
    ''' </summary>
    Const GenYoGassan As String = "0"
    Const GenYoNotGassan As String = "1"
    Const GenYoKamokuBetsu As String = "2"

    ''' <summary>
    ''' Presentation codes shared by the allowance group and the fixed-asset group. ChokusetsuKojo
    ''' ("2") on the fixed-asset group also forces and locks the impairment group.
    ''' </summary>
    Const KamokuKojo As String = "0"
    Const IkkatsuKojo As String = "1"
    Const ChokusetsuKojo As String = "2"


    ''' <summary>
    ''' Impairment settings are Booleans, and the mapping runs opposite to declaration order:
    ''' GensonGassan (True) is option 0 and GensonNotGassan (False) is option 1.
    ''' </summary>
    Const GensonNotGassan As Boolean = False
    Const GensonGassan As Boolean = True

    ''' <summary>
    ''' Target-year codes for comparison statements: "0" maps to option 0 and "1" to option 1.
    ''' </summary>
    Const TokiAndZenki As String = "0"
    Const ZenkiAndZenzenki As String = "1"

    ''' <summary>
    ''' Composition-ratio flag. OutputKoseihi (True) is option 0, and when the row is loaded any
    ''' other value selects option 1.
    ''' </summary>
    Const NotOutputKoseihi As Boolean = False
    Const OutputKoseihi As Boolean = True

    ''' <summary>
    ''' Denominator codes for the manufacturing-cost composition ratio. "1" selects option 1 on
    ''' load, and any other value falls back to option 0.
    ''' </summary>
    Const UriagedakaKei As String = "0"
    Const SeizoGenkaHokokusyoGokei As String = "1"

    ''' <summary>
    ''' Boolean flag shared by the office-name, client-name, fiscal-year and note-number groups.
    ''' Output (True) is always option 0.
    ''' </summary>
    Const NotOutput As Boolean = False
    Const Output As Boolean = True

    ''' <summary>
    ''' Cover title position codes, "0" for option 0 and "1" for option 1.
    ''' </summary>
    Const HyodaiLeft As String = "0"
    Const HyodaiRight As String = "1"

    ''' <summary>
    ''' The only cover-design codes SetKeisenPattern accepts. The code is also spliced into the
    ''' preview file name, so "3" gives KsHyoshi3.jpg.
    ''' </summary>
    Const Keisen0 As String = "0"
    Const Keisen1 As String = "1"
    Const Keisen2 As String = "2"
    Const Keisen3 As String = "3"
    Const Keisen4 As String = "4"
    Const Keisen5 As String = "5"

    ''' <summary>
    ''' Output-type codes "0" to "2", mapped in order to optKessanOutPutTypeKbn0 to 2.
    ''' </summary>
    Const Horizontal = "0"
    Const VirticalHyo = "1"
    Const VirticalHoukoku = "2"

    ''' <summary>
    ''' Separate-notes flag. Make (True) is option 0, and SetChukiStyleStatus enables the four note
    ''' groups only while option 0 is checked.
    ''' </summary>
    Const NotMake As Boolean = False
    Const Make As Boolean = True

    ''' <summary>
    ''' Label texts shown in lblKessanshoStyle. The first is used for the frmZaiKsOutput owner and
    ''' the second for any other recognized owner. Shadows hides any same-named member inherited
    ''' from the base page.
    ''' </summary>
    Shadows Const KessanItemHeader As String = "<<決算書の様式>>"
    Shadows Const HikakuKessanItemHeader As String = "<<比較決算書の様式>>"

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()

    End Sub
#End Region

#Region "abstractメソッド"

    ''' <summary>
    ''' ページ選択処理（移動前）
    ''' </summary>
    ''' <returns>True：中止、False：継続</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' GetData reports failure as True, so a failed save or any exception here returns True and
        ' keeps the user on this page.
        Try
            '入力チェック
            If PageSave() Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' ページ選択処理（移動後）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' All three objects come from the parent form's ResultData, so the cast fails and is
            ' caught below if the page is hosted by any other form. Row 0 of M_ZaiBasicInfo must
            ' exist.
            Dim outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
            outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            Dim basicInfoData As ZaiBasicInfoData
            basicInfoData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData

            Dim zaiBasicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow
            zaiBasicInfo = CType(basicInfoData.M_ZaiBasicInfo.Rows(0), ZaiBasicInfoData.M_ZaiBasicInfoRow)

            ' The owner's runtime type name decides the layout. Owners other than the two named
            ' below skip the visibility setup entirely and keep the designer defaults.
            Dim OnwerName As String
            OnwerName = ParentForm.Owner.GetType().Name

            If OnwerName.Equals("frmZaiKsOutput") OrElse _
               OnwerName.Equals("frmZaiKsHikakuOutput") Then

                Dim frm As frmZaiFw2PrintStyleInput = DirectCast(ParentForm, frmZaiFw2PrintStyleInput)
                ' The title-position group is disabled only when the holder is of this exact type
                ' and its OutputShurui is 0. Otherwise its enabled state is left as it is.
                If frm.DataHolder IsNot Nothing Then
                    If TypeOf (frm.DataHolder) Is ZaiFw2KessanYoshikiSetteiHolder Then
                        Dim shutuType As Integer = DirectCast(frm.DataHolder, ZaiFw2KessanYoshikiSetteiHolder).OutputShurui
                        If shutuType = 0 Then
                            gpbKessanHyoshiHyodaiPosKbn.Enabled = False
                        End If
                    End If
                End If

                ' frmZaiKsOutput gets the plain-statement layout. The comparison owner shows the
                ' comparison paper type, composition ratio and denominator groups instead. The
                ' target-year group is disabled only in the first branch and is not touched in the
                ' second.
                If "frmZaiKsOutput".Equals(OnwerName) Then
                    lblKessanshoStyle.Text = KessanItemHeader
                    gpbKessanYoshiShuruiKbn.Visible = True
                    gpbHikakuKessanYoshiShuruiKbn.Visible = False
                    gpbHikakuKessanTaishoNendo.Enabled = False
                    gpbHikakuKessanKoseihiKbn.Visible = False
                    gpbHikakuKessanSeizoGenkaKoseihiBunbo.Visible = False
                Else
                    lblKessanshoStyle.Text = HikakuKessanItemHeader
                    gpbKessanYoshiShuruiKbn.Visible = False
                    gpbHikakuKessanYoshiShuruiKbn.Visible = True
                    gpbHikakuKessanKoseihiKbn.Visible = True
                    gpbHikakuKessanSeizoGenkaKoseihiBunbo.Visible = True
                End If

                ' Code "1" disables the statement-of-changes label and the output-type group. "2"
                ' enables them and relabels the heading. Every other value, including an empty
                ' one, enables them with the existing label.
                Select Case zaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn
                    Case "1"
                        lblKabunushiShihonKeisanshoStyle.Enabled = False
                        gpbKessanOutPutTypeKbn.Enabled = False
                    Case "2"
                        lblKabunushiShihonKeisanshoStyle.Enabled = True
                        lblKabunushiShihonKeisanshoStyle.Text = "<<社員資本等変動計算書の様式>>"
                        gpbKessanOutPutTypeKbn.Enabled = True
                    Case Else
                        lblKabunushiShihonKeisanshoStyle.Enabled = True
                        gpbKessanOutPutTypeKbn.Enabled = True
                End Select
            End If

            ' Visibility is set before this check, so an empty style table still leaves the layout
            ' adjusted but all radio buttons untouched.
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Exit Sub
            End If

            Dim outputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
            ' For each group below, a recognized code checks one button, and an unknown code
            ' throws Pap05ArgumentException. The outer Catch shows the message, so every later
            ' group, the note-status update and the cover preview are skipped for that load.
            outputStyle = outputStyleData.M_ZaiOutputStyle(0)

            'ラジオボタン設定処理
            If outputStyle.NKessanYoshiShuruiKbn.Equals(Kanjo) Then
                optKessanYoshiShuruiKbn0.Checked = True
            ElseIf outputStyle.NKessanYoshiShuruiKbn.Equals(KanjoAll) Then
                optKessanYoshiShuruiKbn1.Checked = True
            ElseIf outputStyle.NKessanYoshiShuruiKbn.Equals(Houkoku) Then
                optKessanYoshiShuruiKbn2.Checked = True
            ElseIf outputStyle.NKessanYoshiShuruiKbn.Equals(HoukokuAll) Then
                optKessanYoshiShuruiKbn3.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("用紙の種類にエラーデータがあります。")
            End If

            ' This group has no error branch, so any code other than "0", including an unexpected
            ' one, silently selects the second option.
            If outputStyle.HikakuKessanYoshiShuruiKbn.Equals(HikakuKessan) Then
                optHikakuKessanYoshiShuruiKbn0.Checked = True
            Else
                optHikakuKessanYoshiShuruiKbn1.Checked = True
            End If

            If outputStyle.NKessanGenkinYokinKbn.Equals(GenYoGassan) Then
                optKessanGenkinYokinKbn0.Checked = True
            ElseIf outputStyle.NKessanGenkinYokinKbn.Equals(GenYoNotGassan) Then
                optKessanGenkinYokinKbn1.Checked = True
            ElseIf outputStyle.NKessanGenkinYokinKbn.Equals(GenYoKamokuBetsu) Then
                optKessanGenkinYokinKbn2.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("現金・預金にエラーデータがあります。")
            End If

            If outputStyle.NKessanKashidaoreHikiatekinKbn.Equals(KamokuKojo) Then
                optKessanKashidaoreHikiatekinKbn0.Checked = True
            ElseIf outputStyle.NKessanKashidaoreHikiatekinKbn.Equals(IkkatsuKojo) Then
                optKessanKashidaoreHikiatekinKbn1.Checked = True
            ElseIf outputStyle.NKessanKashidaoreHikiatekinKbn.Equals(ChokusetsuKojo) Then
                optKessanKashidaoreHikiatekinKbn2.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("貸倒引当金にエラーデータがあります。")
            End If

            If outputStyle.NKessanKoteiShisanKamokuKbn.Equals(KamokuKojo) Then
                optKessanKoteiShisanKamokuKbn0.Checked = True
            ElseIf outputStyle.NKessanKoteiShisanKamokuKbn.Equals(IkkatsuKojo) Then
                optKessanKoteiShisanKamokuKbn1.Checked = True
            ElseIf outputStyle.NKessanKoteiShisanKamokuKbn.Equals(ChokusetsuKojo) Then
                optKessanKoteiShisanKamokuKbn2.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("固定資産科目の表記にエラーデータがあります。")
            End If

            ' Compared against the Boolean constants, so GensonGassan selects option 0 even though
            ' it is declared second.
            If outputStyle.NKessanGensonSonshitsuRuikeigakuKbn.Equals(GensonGassan) Then
                optKessanGensonSonshitsuRuikeigakuKbn0.Checked = True
            ElseIf outputStyle.NKessanGensonSonshitsuRuikeigakuKbn.Equals(GensonNotGassan) Then
                optKessanGensonSonshitsuRuikeigakuKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("減損損失累計額にエラーデータがあります。")
            End If

            If outputStyle.NHikakuKessanTaishoNendo.Equals(TokiAndZenki) Then
                optHikakuKessanTaishoNendo0.Checked = True
            ElseIf outputStyle.NHikakuKessanTaishoNendo.Equals(ZenkiAndZenzenki) Then
                optHikakuKessanTaishoNendo1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("比較する対象年度にエラーデータがあります。")
            End If

            ' Only the Output value checks option 0; every other value selects "do not output".
            ' Checking option 1 fires its CheckedChanged handler, which disables the denominator
            ' group.
            If outputStyle.NHikakuKessanKoseihiKbn.Equals(OutputKoseihi) Then
                optHikakuKessanKoseihiKbn0.Checked = True
            Else
                optHikakuKessanKoseihiKbn1.Checked = True
            End If

            ' The default here is option 0 (UriagedakaKei): only "1" selects the
            ' manufacturing-cost total.
            If outputStyle.NHikakuKessanSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaHokokusyoGokei) Then
                optHikakuKessanSeizoGenkaKoseihiBunbo1.Checked = True
            Else
                optHikakuKessanSeizoGenkaKoseihiBunbo0.Checked = True
            End If

            ' Each of these groups accepts only the Output and NotOutput values; anything else
            ' throws and ends the load.
            If outputStyle.NKessanKaikeiJimushoHyoshiNameKbn.Equals(Output) Then
                optKessanKaikeiJimushoHyoshiNameKbn0.Checked = True
            ElseIf outputStyle.NKessanKaikeiJimushoHyoshiNameKbn.Equals(NotOutput) Then
                optKessanKaikeiJimushoHyoshiNameKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("会計事務所名（表紙）にエラーデータがあります。")
            End If

            If outputStyle.NKessanHyoshiHyodaiPosKbn.Equals(HyodaiLeft) Then
                optKessanHyoshiHyodaiPosKbn0.Checked = True
            ElseIf outputStyle.NKessanHyoshiHyodaiPosKbn.Equals(HyodaiRight) Then
                optKessanHyoshiHyodaiPosKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("表紙の表題の位置（A3の場合）にエラーデータがあります。")
            End If

            If outputStyle.NKessanOutPutTypeKbn.Equals(Horizontal) Then
                optKessanOutPutTypeKbn0.Checked = True
            ElseIf outputStyle.NKessanOutPutTypeKbn.Equals(VirticalHyo) Then
                optKessanOutPutTypeKbn1.Checked = True
            ElseIf outputStyle.NKessanOutPutTypeKbn.Equals(VirticalHoukoku) Then
                optKessanOutPutTypeKbn2.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("出力形式にエラーデータがあります。")
            End If

            If outputStyle.NKessanChukiBesshiKbn.Equals(Make) Then
                optKessanChukiBesshiKbn0.Checked = True
            ElseIf outputStyle.NKessanChukiBesshiKbn.Equals(NotMake) Then
                optKessanChukiBesshiKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("注記を別紙で作成にエラーデータがあります。")
            End If
            ' Must run after the separate-notes buttons are set, so that the four note groups
            ' below are enabled or disabled to match the loaded value before their own buttons are
            ' set.
            SetChukiStyleStatus()

            If outputStyle.NKessanKomonsakiNameKbn.Equals(Output) Then
                optKessanKomonsakiNameKbn0.Checked = True
            ElseIf outputStyle.NKessanKomonsakiNameKbn.Equals(NotOutput) Then
                optKessanKomonsakiNameKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("顧問先名にエラーデータがあります。")
            End If

            If outputStyle.NKessanJigyoNendoKbn.Equals(Output) Then
                optKessanJigyoNendoKbn0.Checked = True
            ElseIf outputStyle.NKessanJigyoNendoKbn.Equals(NotOutput) Then
                optKessanJigyoNendoKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("事業年度にエラーデータがあります。")
            End If

            If outputStyle.NKessanKaikeiJimushoNameKbn.Equals(Output) Then
                optKessanKaikeiJimushoNameKbn0.Checked = True
            ElseIf outputStyle.NKessanKaikeiJimushoNameKbn.Equals(NotOutput) Then
                optKessanKaikeiJimushoNameKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("会計事務所名にエラーデータがあります。")
            End If

            If outputStyle.NKessanChukiNumberKbn.Equals(Output) Then
                optKessanChukiNumberKbn0.Checked = True
            ElseIf outputStyle.NKessanChukiNumberKbn.Equals(NotOutput) Then
                optKessanChukiNumberKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("注記項目の通し番号にエラーデータがあります。")
            End If

            ' Runs last, so it only happens when every group above loaded without error. It may
            ' itself throw for an unknown design code.
            SetKeisenPattern()

        Catch ex As Exception
            ' Any failure during loading, including the validation throws above, ends up here.
            ' Controls set before the failure keep their new state.
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "イベント"

    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnAffirmation.Click
        Try

            '最後のページなら
            If IsLastPage Then
                ' On the last page the confirm button closes the hosting form directly. On any
                ' other page it advances to the next page.
                Dim printForm As frmZaiFw2PrintStyleInput
                printForm = DirectCast(ParentForm, frmZaiFw2PrintStyleInput)
                printForm.Close()
            Else
                '入力チェック
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Options 0 and 1 only re-enable the impairment group. They leave its selection as option 2
    ''' forced it.
    ''' </summary>
    Private Sub optKessanKoteiShisanKamokuKbn0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optKessanKoteiShisanKamokuKbn0.CheckedChanged
        If optKessanKoteiShisanKamokuKbn0.Checked Then
            gpbKessanGensonSonshitsuRuikeigakuKbn.Enabled = True
        End If
    End Sub

    Private Sub optKessanKoteiShisanKamokuKbn1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optKessanKoteiShisanKamokuKbn1.CheckedChanged
        If optKessanKoteiShisanKamokuKbn1.Checked Then
            gpbKessanGensonSonshitsuRuikeigakuKbn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button being cleared, so each handler acts only when its
    ''' own button becomes checked.
    ''' </summary>
    Private Sub optKessanKoteiShisanKamokuKbn2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optKessanKoteiShisanKamokuKbn2.CheckedChanged
        ' Choosing ChokusetsuKojo forces the impairment setting to GensonGassan and locks the
        ' group, so GetData can then only save True for that field.
        If optKessanKoteiShisanKamokuKbn2.Checked Then
            optKessanGensonSonshitsuRuikeigakuKbn0.Checked = True
            gpbKessanGensonSonshitsuRuikeigakuKbn.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' [比較する場合の構成比] changedイベント
    ''' </summary>
    Private Sub optHikakuKessanKoseihiKbn1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHikakuKessanKoseihiKbn1.CheckedChanged
        ' Owner is read before the Try body does anything else. If it is missing, the resulting
        ' exception is reported by the Catch below.
        Try
            '決算書名の取得
            Dim OnwerName As String = ParentForm.Owner.GetType().Name

            ' This also runs when PageAfterSelect checks the button, so the denominator group's
            ' enabled state follows the loaded composition-ratio value.
            If optHikakuKessanKoseihiKbn1.Checked = True Then
                '「構成比＝出力しない」の場合、「製造原価報告書の構成比の分母（gpbHikakuKessanSeizoGenkaKoseihiBunbo）」Enable = False
                gpbHikakuKessanSeizoGenkaKoseihiBunbo.Enabled = False
            Else
                '上記以外の場合、「製造原価報告書の構成比の分母（gpbHikakuKessanSeizoGenkaKoseihiBunbo）」EnabledはTrue
                gpbHikakuKessanSeizoGenkaKoseihiBunbo.Enabled = True
            End If

            ' Re-hides the denominator group for the plain-statement owner. This holds whatever
            ' the Enabled toggle above did.
            If "frmZaiKsOutput".Equals(OnwerName) Then
                gpbHikakuKessanSeizoGenkaKoseihiBunbo.Visible = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("構成比のラジオボタン変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Option 1 is the only other button in the pair, so changing it also clears option 0 and
    ''' raises this event. One handler therefore covers both directions.
    ''' </summary>
    Private Sub optKessanChukiBesshiKbn0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKessanChukiBesshiKbn0.CheckedChanged
        SetChukiStyleStatus()
    End Sub

    Private Sub btnKessanshoHyoshiDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKessanshoHyoshiDesign.Click
        Try
            ' Uses the same shared row as the rest of the page. An empty table makes the button do
            ' nothing.
            Dim outputStyleData As ZaiOutputStyleData
            outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Exit Sub
            End If

            Dim outputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
            outputStyle = outputStyleData.M_ZaiOutputStyle(0)

            ' The dialog starts on the current design code. The Using block disposes it whether or
            ' not the user confirms.
            Using designSelect As New frmZaiFw2KessanYoshikiDesignSelect
                designSelect.Pattern = outputStyle.KessanshoHyoshiDesignKbn

                If DialogResult.OK.Equals(FormController.Instance.ShowDialog( _
                        designSelect, _
                        CType(ParentForm, frmZaiFw2PrintStyleInput), _
                        Nothing)) Then
                    ' Only an OK result writes the chosen pattern into the row and refreshes the
                    ' preview. Cancelling leaves both unchanged.
                    outputStyle.KessanshoHyoshiDesignKbn = designSelect.Pattern
                    SetKeisenPattern()
                End If
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("デザイン画面呼び出しの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region "メソッド"
    ''' <summary>
    ''' Shows the preview image for the row's cover-design code, for example code "2" loads
    ''' KsHyoshi2.jpg from the CRF file folder. An empty table leaves the preview as it is. An
    ''' unrecognized code blanks the preview and throws to the caller.
    ''' </summary>
    Private Sub SetKeisenPattern()

        Dim outputStyleData As ZaiOutputStyleData
        outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
            Exit Sub
        End If

        Dim outputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
        outputStyle = outputStyleData.M_ZaiOutputStyle(0)

        ' The N-prefixed value is only checked against the six codes. The file name is built from
        ' KessanshoHyoshiDesignKbn, so both must hold the same code.
        Dim designKbn As Object = outputStyle.NKessanshoHyoshiDesignKbn
        If designKbn.Equals(Keisen0) OrElse designKbn.Equals(Keisen1) OrElse designKbn.Equals(Keisen2) OrElse _
           designKbn.Equals(Keisen3) OrElse designKbn.Equals(Keisen4) OrElse designKbn.Equals(Keisen5) Then
            Dim imgPath As String

            Dim contextData As UserContextData = CType(ParentForm, frmZaiFw2PrintStyleInput).UserContext
            imgPath = PathInfo.GetCrfFilePath(False, contextData.SubSystemID, contextData.SubSystemVersion, True) + "KsHyoshi" + outputStyle.KessanshoHyoshiDesignKbn + ".jpg"

            ' In cloud mode the file is downloaded first, and the path that FileDownload returns
            ' replaces the local path.
            If AccessController.Instance.isCloud Then
                Dim cloud As New CloudUtil
                imgPath = cloud.FileDownload(imgPath)
            End If

            '表紙罫線パターン
            Dim shohinNoImage As Image
            ' Image.FromFile keeps the file open for as long as the Image lives, which is why the
            ' replaced image is disposed below.
            shohinNoImage = Image.FromFile(imgPath)

            ' The new image is assigned before the old one is disposed, so the PictureBox never
            ' holds a disposed image while it may repaint.
            Dim oldImage As Image = picKessanshoHyoshiDesign.Image
            picKessanshoHyoshiDesign.Image = shohinNoImage
            If oldImage IsNot Nothing Then
                oldImage.Dispose()
            End If
            picKessanshoHyoshiDesign.Enabled = True
            picKessanshoHyoshiDesign.BackColor = Color.FromArgb(237, 242, 242)
        Else
            ' The preview is blanked and greyed out before throwing, so the user sees the invalid
            ' state as well as the error message from the caller's Catch.
            picKessanshoHyoshiDesign.Image = Nothing
            picKessanshoHyoshiDesign.Enabled = False
            picKessanshoHyoshiDesign.BackColor = Color.DarkGray
            Throw New Framework.Library.Pap05ArgumentException("表紙の罫線パターンにエラーデータがあります。")
        End If

    End Sub

    ''' <summary>
    ''' Follows the base-page convention where True means stop: a failure reported by GetData blocks
    ''' navigation, and success allows it.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        If GetData() Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Writes every radio group into the properties of row 0 that lack the N prefix. It returns
    ''' False on success, and shows a message and returns True on any error. The groups are written
    ''' in order, so the fields handled before a throw keep their new values in the row.
    ''' </summary>
    Friend Function GetData() As Boolean


        Try

            Dim outputStyleData As ZaiOutputStyleData
            outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' With no style row the function exits with its default False, so navigation proceeds
            ' with nothing saved.
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Exit Function
            End If

            Dim outputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
            ' Each group below must have one checked button, otherwise Pap05ArgumentException is
            ' thrown. The Catch turns it into a message and a True result.
            outputStyle = outputStyleData.M_ZaiOutputStyle(0)

            '決算書用紙の種類(KessanYoshiShuruiKbn)取得処理
            If optKessanYoshiShuruiKbn0.Checked Then
                outputStyle.KessanYoshiShuruiKbn = Kanjo
            ElseIf optKessanYoshiShuruiKbn1.Checked Then
                outputStyle.KessanYoshiShuruiKbn = KanjoAll
            ElseIf optKessanYoshiShuruiKbn2.Checked Then
                outputStyle.KessanYoshiShuruiKbn = Houkoku
            ElseIf optKessanYoshiShuruiKbn3.Checked Then
                outputStyle.KessanYoshiShuruiKbn = HoukokuAll
            Else
                Throw New Framework.Library.Pap05ArgumentException("用紙の種類にエラーデータがあります。")
            End If

            ' This group has no error branch: if neither button is checked, the row keeps its
            ' previous comparison paper type.
            If optHikakuKessanYoshiShuruiKbn0.Checked Then
                outputStyle.HikakuKessanYoshiShuruiKbn = HikakuKessan
            ElseIf optHikakuKessanYoshiShuruiKbn1.Checked Then
                outputStyle.HikakuKessanYoshiShuruiKbn = HikakuKessanAll
            End If

            '現金・預金(KessanGenkinYokinKbn)取得処理
            If optKessanGenkinYokinKbn0.Checked Then
                outputStyle.KessanGenkinYokinKbn = GenYoGassan
            ElseIf optKessanGenkinYokinKbn1.Checked Then
                outputStyle.KessanGenkinYokinKbn = GenYoNotGassan
            ElseIf optKessanGenkinYokinKbn2.Checked Then
                outputStyle.KessanGenkinYokinKbn = GenYoKamokuBetsu
            Else
                Throw New Framework.Library.Pap05ArgumentException("現金・預金にエラーデータがあります。")
            End If

            '貸倒引当金(KessanKashidaoreHikiatekinKbn)取得処理
            If optKessanKashidaoreHikiatekinKbn0.Checked Then
                outputStyle.KessanKashidaoreHikiatekinKbn = KamokuKojo
            ElseIf optKessanKashidaoreHikiatekinKbn1.Checked Then
                outputStyle.KessanKashidaoreHikiatekinKbn = IkkatsuKojo
            ElseIf optKessanKashidaoreHikiatekinKbn2.Checked Then
                outputStyle.KessanKashidaoreHikiatekinKbn = ChokusetsuKojo
            Else
                Throw New Framework.Library.Pap05ArgumentException("貸倒引当金にエラーデータがあります。")
            End If

            '固定資産科目の表記(KessanKoteiShisanKamokuKbn)取得処理
            If optKessanKoteiShisanKamokuKbn0.Checked Then
                outputStyle.KessanKoteiShisanKamokuKbn = KamokuKojo
            ElseIf optKessanKoteiShisanKamokuKbn1.Checked Then
                outputStyle.KessanKoteiShisanKamokuKbn = IkkatsuKojo
            ElseIf optKessanKoteiShisanKamokuKbn2.Checked Then
                outputStyle.KessanKoteiShisanKamokuKbn = ChokusetsuKojo
            Else
                Throw New Framework.Library.Pap05ArgumentException("固定資産科目の表記にエラーデータがあります。")
            End If

            '減損損失累計額(KessanGensonSonshitsuRuikeigakuKbn)取得処理
            If optKessanGensonSonshitsuRuikeigakuKbn0.Checked Then
                ' Booleans again: option 0 stores GensonGassan (True) and option 1 stores
                ' GensonNotGassan (False), matching how PageAfterSelect reads them.
                outputStyle.KessanGensonSonshitsuRuikeigakuKbn = GensonGassan
            ElseIf optKessanGensonSonshitsuRuikeigakuKbn1.Checked Then
                outputStyle.KessanGensonSonshitsuRuikeigakuKbn = GensonNotGassan
            Else
                Throw New Framework.Library.Pap05ArgumentException("減損損失累計額にエラーデータがあります。")
            End If

            '比較する対象年度(HikakuKessanTaishoNendo)取得処理
            If optHikakuKessanTaishoNendo0.Checked Then
                outputStyle.HikakuKessanTaishoNendo = TokiAndZenki
            ElseIf optHikakuKessanTaishoNendo1.Checked Then
                outputStyle.HikakuKessanTaishoNendo = ZenkiAndZenzenki
            Else
                Throw New Framework.Library.Pap05ArgumentException("比較する対象年度にエラーデータがあります。")
            End If

            '構成比(HikakuKessanKoseihiKbn)取得処理
            If optHikakuKessanKoseihiKbn0.Checked Then
                outputStyle.HikakuKessanKoseihiKbn = OutputKoseihi
            ElseIf optHikakuKessanKoseihiKbn1.Checked Then
                outputStyle.HikakuKessanKoseihiKbn = NotOutputKoseihi
            Else
                Throw New Framework.Library.Pap05ArgumentException("構成比にエラーデータがあります。")
            End If

            '製造原価報告書の構成比の分母(HikakuKessanSeizoGenkaKoseihiBunbo)取得処理
            If optHikakuKessanSeizoGenkaKoseihiBunbo0.Checked Then
                outputStyle.HikakuKessanSeizoGenkaKoseihiBunbo = UriagedakaKei
            ElseIf optHikakuKessanSeizoGenkaKoseihiBunbo1.Checked Then
                outputStyle.HikakuKessanSeizoGenkaKoseihiBunbo = SeizoGenkaHokokusyoGokei
            Else
                Throw New Framework.Library.Pap05ArgumentException("製造原価報告書の構成比の分母にエラーデータがあります。")
            End If

            '会計事務所名（表紙）(KessanKaikeiJimushoHyoshiNameKbn)取得処理
            If optKessanKaikeiJimushoHyoshiNameKbn0.Checked Then
                outputStyle.KessanKaikeiJimushoHyoshiNameKbn = Output
            ElseIf optKessanKaikeiJimushoHyoshiNameKbn1.Checked Then
                outputStyle.KessanKaikeiJimushoHyoshiNameKbn = NotOutput
            Else
                Throw New Framework.Library.Pap05ArgumentException("会計事務所名（表紙）にエラーデータがあります。")
            End If

            '表紙の表題の位置（A3の場合）(KessanHyoshiHyodaiPosKbn)取得処理
            If optKessanHyoshiHyodaiPosKbn0.Checked Then
                outputStyle.KessanHyoshiHyodaiPosKbn = HyodaiLeft
            ElseIf optKessanHyoshiHyodaiPosKbn1.Checked Then
                outputStyle.KessanHyoshiHyodaiPosKbn = HyodaiRight
            Else
                Throw New Framework.Library.Pap05ArgumentException("表紙の表題の位置（A3の場合）にエラーデータがあります。")
            End If

            '出力形式(KessanOutPutTypeKbn)取得処理
            If optKessanOutPutTypeKbn0.Checked Then
                outputStyle.KessanOutPutTypeKbn = Horizontal
            ElseIf optKessanOutPutTypeKbn1.Checked Then
                outputStyle.KessanOutPutTypeKbn = VirticalHyo
            ElseIf optKessanOutPutTypeKbn2.Checked Then
                outputStyle.KessanOutPutTypeKbn = VirticalHoukoku
            Else
                Throw New Framework.Library.Pap05ArgumentException("出力形式にエラーデータがあります。")
            End If

            '注記を別紙で作成(KessanChukiBesshiKbn)取得処理
            If optKessanChukiBesshiKbn0.Checked Then
                outputStyle.KessanChukiBesshiKbn = Make
            ElseIf optKessanChukiBesshiKbn1.Checked Then
                outputStyle.KessanChukiBesshiKbn = NotMake
            Else
                Throw New Framework.Library.Pap05ArgumentException("注記を別紙で作成にエラーデータがあります。")
            End If

            '顧問先名(KessanKomonsakiNameKbn)取得処理
            If optKessanKomonsakiNameKbn0.Checked Then
                outputStyle.KessanKomonsakiNameKbn = Output
            ElseIf optKessanKomonsakiNameKbn1.Checked Then
                outputStyle.KessanKomonsakiNameKbn = NotOutput
            Else
                Throw New Framework.Library.Pap05ArgumentException("顧問先名にエラーデータがあります。")
            End If

            '事業年度(KessanJigyoNendoKbn)取得処理
            If optKessanJigyoNendoKbn0.Checked Then
                outputStyle.KessanJigyoNendoKbn = Output
            ElseIf optKessanJigyoNendoKbn1.Checked Then
                outputStyle.KessanJigyoNendoKbn = NotOutput
            Else
                Throw New Framework.Library.Pap05ArgumentException("事業年度にエラーデータがあります。")
            End If

            '会計事務所名(KessanKaikeiJimushoNameKbn)取得処理
            If optKessanKaikeiJimushoNameKbn0.Checked Then
                outputStyle.KessanKaikeiJimushoNameKbn = Output
            ElseIf optKessanKaikeiJimushoNameKbn1.Checked Then
                outputStyle.KessanKaikeiJimushoNameKbn = NotOutput
            Else
                Throw New Framework.Library.Pap05ArgumentException("会計事務所名にエラーデータがあります。")
            End If

            '注記項目の通し番号(KessanChukiNumberKbn)取得処理
            If optKessanChukiNumberKbn0.Checked Then
                outputStyle.KessanChukiNumberKbn = Output
            ElseIf optKessanChukiNumberKbn1.Checked Then
                outputStyle.KessanChukiNumberKbn = NotOutput
            Else
                Throw New Framework.Library.Pap05ArgumentException("注記項目の通し番号にエラーデータがあります。")
            End If

            ' False signals success to PageSave, and so to PageBeforeSelect.
            Return False

        Catch ex As Exception
            ' The message is shown here, so callers only act on the True result and do not report
            ' the error again.
            UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' The client-name, fiscal-year, office-name and note-number groups are usable only while
    ''' "create notes on a separate sheet" (option 0) is checked. Their saved values are still
    ''' written by GetData when the groups are disabled.
    ''' </summary>
    Private Sub SetChukiStyleStatus()
        If optKessanChukiBesshiKbn0.Checked Then
            gpbKessanKomonsakiNameKbn.Enabled = True
            gpbKessanJigyoNendoKbn.Enabled = True
            gpbKessanKaikeiJimushoNameKbn.Enabled = True
            gpbKessanChukiNumberKbn.Enabled = True
        Else
            gpbKessanKomonsakiNameKbn.Enabled = False
            gpbKessanJigyoNendoKbn.Enabled = False
            gpbKessanKaikeiJimushoNameKbn.Enabled = False
            gpbKessanChukiNumberKbn.Enabled = False
        End If
    End Sub
#End Region

End Class
