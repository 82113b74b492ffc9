' Supports a slip-entry form in the partial class frmZaiSwFurikaeDenpyoInput, built on
' frmZaiSwShiwakeInputBase, with the following jobs: clearing error marks on the input controls,
' defaulting the tax-related codes on one side of an entry, sizing the list grid, creating new
' single-entry rows and assigning slip numbers. When an account code, sub-account code or
' department changes, SetShohizeiKbn sends the work to the Kari-side or Kashi-side defaulting
' method, then refreshes the tax flow. In Add mode, those defaulting methods also update the
' opposite side's fields, but only where that side is still empty or still holds its own default.
' Slip numbers come either from the highest number among the loaded rows in ShiwakeInterfaceData
' or from ZaiSwShiwakeInputLogicGW, depending on BasicInfoData's numbering setting.
Imports System.Data.SqlTypes
Imports Jalnorex.Ixvorio.Framework.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle


Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "定数"

#End Region

#Region "変数"

#End Region

#Region "エラーのクリア処理"


    ''' <summary>
    ''' すべてのエラーを消す。画像上のエラーも消す。
    ''' </summary>
    ''' <param name="isSeikyuKbnClear">請求区分をクリアするかどうか(保留解除時に使用)</param>
    ''' <remarks></remarks>
    Private Sub ClearErrorInputArea(ByVal isSeikyuKbnClear As Boolean)

        '伝票番号
        Me.txtDenpyoNumber.ClearError()
        '伝票日付
        Me.txtDenpyoDateMonth.ClearError() : Me.txtDenpyoDateDay.ClearError()
        '科目コード
        Me.uclKariKamokuCode.ClearError()
        '補助科目
        Me.uclKariHojoCode.ClearError()
        '部門
        Me.uclKariBumonCode.ClearError()
        '入力区分
        Me.uclKariInputKbn.ClearError()
        '税率区分
        Me.uclKariZeiritsuKbn.ClearError()
        '課税区分
        Me.uclKariKazeiKbn.ClearError()
        '請求区分のエラー
        Me.uclKariSeikyuKbn.ClearError()

        '科目コード
        Me.uclKashiKamokuCode.ClearError()
        '補助科目
        Me.uclKashiHojoCode.ClearError()
        '部門
        Me.uclKashiBumonCode.ClearError()
        '入力区分
        Me.uclKashiInputKbn.ClearError()
        '税率区分
        Me.uclKashiZeiritsuKbn.ClearError()
        '課税区分
        Me.uclKashiKazeiKbn.ClearError()
        '請求区分
        Me.uclKashiSeikyuKbn.ClearError()
        '金額
        Me.txtKingaku.ClearError()

        ' epdImage is cleared on every call, whatever the argument.
        Me.epdImage.Clear()

        ' The two SeikyuKbn error providers are cleared only on request, so a caller passing False
        ' keeps their marks while every other error on the form is removed.
        If isSeikyuKbnClear = True Then
            Me.epdKariSeikyuKbn.Clear()
            Me.epdKashiSeikyuKbn.Clear()
        End If

    End Sub

#End Region

#Region "消費税の処理"
    ''' <summary>
    ''' False selects the Kari side and True the Kashi side. When IsUseShohizei returns False,
    ''' nothing on the form changes. Defaults are applied before the tab stops, the amount area and
    ''' the tax amount are refreshed, so those later steps see the new codes.
    ''' </summary>
    Private Sub SetShohizeiKbn(ByVal kariKashiKbn As Boolean, updateKbn As CodeUpdateKbn)
        If IsUseShohizei(Nothing) Then
            '消費税を使用する場合
            If Not kariKashiKbn Then 'kariKashiKbn のtrueは貸方。
                SetKariDefultShohizeiKbn(updateKbn)
                ' The side just updated passes its KazeiKbn first and the other side's second; the
                ' Kashi branch below swaps the order.
                AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))

            Else
                SetKashiDefultShohizeiKbn(updateKbn)
                AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))
            End If
            SetShohizeiTabStopKbn()
            KingakuAreaControl(True)
            CalcShohizeigaku(False)
        End If

    End Sub
    ''' <summary>
    ''' 入力時(まだ仮伝票としても登録されていない状態)の消費税区分をセットする。
    ''' </summary>
    Private Sub SetKariDefultShohizeiKbn(updateKbn As CodeUpdateKbn)

        ' Kari and Kashi defaults are computed once, up front, in KariKashi mode. The same output
        ' feeds both the Kari fields and any later propagation to the Kashi fields.
        Dim defaultOutput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)
        Dim errorKbn As Integer

        ' The returned bit mask is tested against 60 in the first condition below.
        errorKbn = CallKazeiKbnErrCheckLogic(True)

        Dim kariKamokuSelectRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow

        Dim kariHojoKamokuSelectRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow


        ' A full reset of all four Kari codes and both tab stops happens in any of these cases:
        ' the account changed; the check returned a bit within 60; or the sub-account changed,
        ' both rows exist, and either the sub-account has no KazeiKbn and a SeikyuKbn other than
        ' "2", or the account is KazeiMikakutei and the sub-account has a KazeiKbn. Example: the
        ' sub-account changes, its KazeiKbn is null and its SeikyuKbn is "1", which gives a full
        ' reset.
        If updateKbn = CodeUpdateKbn.Kamoku _
            OrElse (errorKbn And 60) <> 0 _
            OrElse (updateKbn = CodeUpdateKbn.Hojo AndAlso Not kariKamokuSelectRow Is Nothing AndAlso Not kariHojoKamokuSelectRow Is Nothing _
                AndAlso ((kariHojoKamokuSelectRow.IsKazeiKbnNull() AndAlso kariHojoKamokuSelectRow.SeikyuKbn <> "2") _
                    OrElse (kariKamokuSelectRow.KazeiKbn = KazeiMikakutei AndAlso Not kariHojoKamokuSelectRow.IsKazeiKbnNull))) Then

            uclKariInputKbn.DBValue = defaultOutput.KariInputKbn
            uclKariZeiritsuKbn.DBValue = defaultOutput.KariZeiritsuKbn
            uclKariKazeiKbn.DBValue = defaultOutput.KariKazeiKbn
            uclKariSeikyuKbn.DBValue = defaultOutput.KariSeikyuKbn

            Me.tabStopKariZeiritsuKbn = defaultOutput.KariZeiritsuKbnTabStopKbn
            Me.tabStopKariKazeiKbn = defaultOutput.KariKazeiKbnTabStopKbn

            SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")

        ElseIf updateKbn = CodeUpdateKbn.Hojo AndAlso Not kariKamokuSelectRow Is Nothing AndAlso Not kariHojoKamokuSelectRow Is Nothing AndAlso Not kariHojoKamokuSelectRow.IsSeikyuKbnNull() AndAlso kariHojoKamokuSelectRow.SeikyuKbn <> "2" Then
            ' Only SeikyuKbn is replaced here; the input, rate and tax codes the user entered stay
            ' as they are.
            uclKariSeikyuKbn.DBValue = defaultOutput.KariSeikyuKbn
            SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")

        ElseIf updateKbn = CodeUpdateKbn.Bumon _
            AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") _
            AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn _
            AndAlso BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") _
            AndAlso Not uclKariInputKbn.DBValue.Equals("0") _
            AndAlso defaultOutput.KariKazeiKbn >= 10 AndAlso defaultOutput.KariKazeiKbn <= 29 Then
            ' A department change replaces only KazeiKbn, and only when the first KomonsakiInfo
            ' and BasicInfo rows meet the listed flags, the input kind is not "0", and the default
            ' falls in 10 to 29 inclusive. A default of 35 leaves the field untouched.
            uclKariKazeiKbn.DBValue = defaultOutput.KariKazeiKbn
            Me.tabStopKariKazeiKbn = defaultOutput.KariKazeiKbnTabStopKbn
        End If

        ' The TokureiName is copied into the extended description only when its SeikyuKbn data has
        ' ControlKbn "1" and the name is non-empty; otherwise the existing text is kept.
        If updateKbn = CodeUpdateKbn.Kamoku AndAlso Not kariKamokuSelectRow Is Nothing Then
            Dim dSeikyuKbn As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(kariKamokuSelectRow.SeikyuKbn) '科目マスタから請求区分を取得する。
            If Not dSeikyuKbn Is Nothing AndAlso dSeikyuKbn.ControlKbn = "1" AndAlso kariKamokuSelectRow.TokureiName <> String.Empty Then
                Me.txtKakuchoTekiyo.Text = kariKamokuSelectRow.TokureiName
            End If
        End If

        ' This is the same rule as above, driven by the sub-account row on a sub-account change.
        If updateKbn = CodeUpdateKbn.Hojo AndAlso Not kariHojoKamokuSelectRow Is Nothing Then
            Dim dSeikyuKbn As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(kariHojoKamokuSelectRow.SeikyuKbn) '補助科目マスタから請求区分を取得する。
            If Not dSeikyuKbn Is Nothing AndAlso dSeikyuKbn.ControlKbn = "1" AndAlso kariHojoKamokuSelectRow.TokureiName <> String.Empty Then
                Me.txtKakuchoTekiyo.Text = kariHojoKamokuSelectRow.TokureiName
            End If
        End If

        ' This runs only in Add mode once a Kashi account is chosen, that is, when its internal ID
        ' is not -1. Each Kashi field is overwritten only if it is empty or still equals the
        ' Kashi-only default, so values the user changed survive. The comparison uses
        ' KashikataOnly defaults, but the written values come from the combined output.
        If CurrentInputAreaMode = InputAreaMode.Add AndAlso Me.uclKashiKamokuCode.GetKamokuNaibuID <> -1 Then

            '貸方が入力済みの場合
            Dim defaultOutputKashi As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KashikataOnly)

            ' The flag records that the Kashi input kind was just set to "0". The flag can later
            ' force KazeiKbn to 0 and SeikyuKbn to "2", and it is cleared whenever those fields
            ' are taken from the defaults instead.
            Dim changedKashiKamokuzeikbn0flag As Boolean = False
            If uclKashiInputKbn.DBValue Is DBNull.Value OrElse defaultOutputKashi.KashiInputKbn.Equals(NStr(uclKashiInputKbn.DBValue)) Then '現在貸方が入力されてない か 貸方をデフォルトのままにしてる場合
                uclKashiInputKbn.DBValue = defaultOutput.KashiInputKbn
                If defaultOutput.KashiInputKbn.Equals("0") Then
                    changedKashiKamokuzeikbn0flag = True
                End If
            End If

            If uclKashiZeiritsuKbn.DBValue Is DBNull.Value OrElse defaultOutputKashi.KashiZeiritsuKbn.Equals(NStr(uclKashiZeiritsuKbn.DBValue)) Then
                uclKashiZeiritsuKbn.DBValue = defaultOutput.KashiZeiritsuKbn
                Me.tabStopKashiZeiritsuKbn = defaultOutput.KashiZeiritsuKbnTabStopKbn
            End If
            ' KazeiKbn is compared as an integer via NInt, while the other codes are compared as
            ' strings via NStr.
            If uclKashiKazeiKbn.DBValue Is DBNull.Value OrElse defaultOutputKashi.KashiKazeiKbn = NInt(uclKashiKazeiKbn.DBValue) Then
                uclKashiKazeiKbn.DBValue = defaultOutput.KashiKazeiKbn
                Me.tabStopKashiKazeiKbn = defaultOutput.KashiKazeiKbnTabStopKbn
                changedKashiKamokuzeikbn0flag = False
            ElseIf changedKashiKamokuzeikbn0flag = True Then
                Dim kashiKamokuSelectRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow
                ' The lookup uses the office, the client NaibuID and the current KazeiKbn. No
                ' matching row means the flag is cleared below.
                Dim shohizeiKbnData As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
                    Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NInt(uclKashiKazeiKbn.DBValue))

                ' KazeiKbn is forced to 0 only for an account other than the two provisional-tax
                ' accounts whose current tax code has KazeiYukoKbn True.
                If Not kashiKamokuSelectRow Is Nothing AndAlso _
                    kashiKamokuSelectRow.KamokuNaibuID <> KariukeShohizeiNaibuID AndAlso _
                    kashiKamokuSelectRow.KamokuNaibuID <> KaribaraiShohizeiNaibuID AndAlso _
                    Not shohizeiKbnData Is Nothing AndAlso _
                    shohizeiKbnData.KazeiYukoKbn = True Then '仮受仮払消費税以外の科目でかつ消費税区分を入力している
                    uclKashiKazeiKbn.DBValue = 0
                Else
                    changedKashiKamokuzeikbn0flag = False
                End If

            End If

            ' SeikyuKbn follows the default when untouched. Otherwise, a pending flag from the
            ' step above sets it to "2".
            If uclKashiSeikyuKbn.DBValue Is DBNull.Value OrElse defaultOutputKashi.KashiSeikyuKbn.Equals(NStr(uclKashiSeikyuKbn.DBValue)) Then
                uclKashiSeikyuKbn.DBValue = defaultOutput.KashiSeikyuKbn
                SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
            ElseIf changedKashiKamokuzeikbn0flag Then
                uclKashiSeikyuKbn.DBValue = "2"
                SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
            End If

        End If


    End Sub


    ''' <summary>
    ''' 入力時(まだ仮伝票としても登録されていない状態)の消費税区分をセットする。
    ''' </summary>
    Private Sub SetKashiDefultShohizeiKbn(updateKbn As CodeUpdateKbn)

        ' Mirrors SetKariDefultShohizeiKbn with the sides swapped; the defaults are computed once
        ' for both sides.
        Dim defaultOutput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)
        Dim errorKbn As Integer

        errorKbn = CallKazeiKbnErrCheckLogic(True)

        Dim kashiKamokuSelectRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow
        Dim kashiHojoKamokuSelectRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKashiHojoCode.GetSelectRow

        ' The error test here uses the KashiShohizeiKbnError mask, whereas the Kari method tests
        ' the literal 60.
        If updateKbn = CodeUpdateKbn.Kamoku _
            OrElse (errorKbn And KashiShohizeiKbnError) <> 0 _
            OrElse (updateKbn = CodeUpdateKbn.Hojo AndAlso Not kashiKamokuSelectRow Is Nothing AndAlso Not kashiHojoKamokuSelectRow Is Nothing _
                AndAlso ((kashiHojoKamokuSelectRow.IsKazeiKbnNull() AndAlso kashiHojoKamokuSelectRow.SeikyuKbn <> "2") _
                    OrElse (kashiKamokuSelectRow.KazeiKbn = KazeiMikakutei AndAlso Not kashiHojoKamokuSelectRow.IsKazeiKbnNull))) Then

            uclKashiInputKbn.DBValue = defaultOutput.KashiInputKbn
            uclKashiZeiritsuKbn.DBValue = defaultOutput.KashiZeiritsuKbn
            uclKashiKazeiKbn.DBValue = defaultOutput.KashiKazeiKbn
            uclKashiSeikyuKbn.DBValue = defaultOutput.KashiSeikyuKbn

            Me.tabStopKashiZeiritsuKbn = defaultOutput.KashiZeiritsuKbnTabStopKbn
            Me.tabStopKashiKazeiKbn = defaultOutput.KashiKazeiKbnTabStopKbn

            SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")

        ElseIf updateKbn = CodeUpdateKbn.Hojo AndAlso Not kashiKamokuSelectRow Is Nothing AndAlso Not kashiHojoKamokuSelectRow Is Nothing AndAlso Not kashiHojoKamokuSelectRow.IsSeikyuKbnNull() AndAlso kashiHojoKamokuSelectRow.SeikyuKbn <> "2" Then
            ' Only SeikyuKbn is replaced; the Kashi input, rate and tax codes stay as entered.
            uclKashiSeikyuKbn.DBValue = defaultOutput.KashiSeikyuKbn
            SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")

        ElseIf updateKbn = CodeUpdateKbn.Bumon _
            AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") _
            AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn _
            AndAlso BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") _
            AndAlso Not uclKashiInputKbn.DBValue.Equals("0") _
            AndAlso defaultOutput.KashiKazeiKbn >= 10 AndAlso defaultOutput.KashiKazeiKbn <= 29 Then
            ' This applies the same 10 to 29 department rule as the Kari method, to the Kashi
            ' field.
            uclKashiKazeiKbn.DBValue = defaultOutput.KashiKazeiKbn
            Me.tabStopKashiKazeiKbn = defaultOutput.KashiKazeiKbnTabStopKbn
        End If

        ' The account's TokureiName overwrites the extended description only under the ControlKbn
        ' "1", non-empty rule.
        If updateKbn = CodeUpdateKbn.Kamoku AndAlso Not kashiKamokuSelectRow Is Nothing Then
            Dim dSeikyuKbn As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(kashiKamokuSelectRow.SeikyuKbn) '科目マスタから請求区分を取得する。
            If Not dSeikyuKbn Is Nothing AndAlso dSeikyuKbn.ControlKbn = "1" AndAlso kashiKamokuSelectRow.TokureiName <> String.Empty Then
                Me.txtKakuchoTekiyo.Text = kashiKamokuSelectRow.TokureiName
            End If
        End If

        If updateKbn = CodeUpdateKbn.Hojo AndAlso Not kashiHojoKamokuSelectRow Is Nothing Then
            Dim dSeikyuKbn As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(kashiHojoKamokuSelectRow.SeikyuKbn) '補助科目マスタから請求区分を取得する。
            If Not dSeikyuKbn Is Nothing AndAlso dSeikyuKbn.ControlKbn = "1" AndAlso kashiHojoKamokuSelectRow.TokureiName <> String.Empty Then
                Me.txtKakuchoTekiyo.Text = kashiHojoKamokuSelectRow.TokureiName
            End If
        End If

        ' Propagation to the Kari side runs only in Add mode with a Kari account chosen. Each
        ' field is overwritten only when it is empty or still equal to the Kari-only default.
        If CurrentInputAreaMode = InputAreaMode.Add AndAlso Me.uclKariKamokuCode.GetKamokuNaibuID <> -1 Then

            '借方が入力済みの場合
            Dim defaultOutputKari As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KarikataOnly)

            Dim changedKarikamokuzeikbn0flag As Boolean = False
            If uclKariInputKbn.DBValue Is DBNull.Value OrElse defaultOutputKari.KariInputKbn.Equals(NStr(uclKariInputKbn.DBValue)) Then '現在借方が入力されてない か 借方をデフォルトのままにしてる場合
                uclKariInputKbn.DBValue = defaultOutput.KariInputKbn
                If defaultOutput.KariInputKbn.Equals("0") Then '税抜で0になった場合
                    changedKarikamokuzeikbn0flag = True
                End If
            End If

            If uclKariZeiritsuKbn.DBValue Is DBNull.Value OrElse defaultOutputKari.KariZeiritsuKbn.Equals(NStr(uclKariZeiritsuKbn.DBValue)) Then
                uclKariZeiritsuKbn.DBValue = defaultOutput.KariZeiritsuKbn
                Me.tabStopKariZeiritsuKbn = defaultOutput.KariZeiritsuKbnTabStopKbn
            End If

            ' Resetting KazeiKbn from the defaults clears the flag, so SeikyuKbn is not forced to
            ' "2" afterwards.
            If uclKariKazeiKbn.DBValue Is DBNull.Value OrElse defaultOutputKari.KariKazeiKbn = NInt(uclKariKazeiKbn.DBValue) Then
                uclKariKazeiKbn.DBValue = defaultOutput.KariKazeiKbn
                Me.tabStopKariKazeiKbn = defaultOutput.KariKazeiKbnTabStopKbn
                changedKarikamokuzeikbn0flag = False
            ElseIf changedKarikamokuzeikbn0flag Then
                Dim kariKamokuSelectRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow
                Dim shohizeiKbnData As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
                    Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NInt(uclKariKazeiKbn.DBValue))

                ' Unlike the Kashi-side counterpart, this test also requires the Kari input kind
                ' to be "0" at this point.
                If uclKariInputKbn.DBValue.Equals("0") AndAlso _
                    Not kariKamokuSelectRow Is Nothing AndAlso _
                    kariKamokuSelectRow.KamokuNaibuID <> KariukeShohizeiNaibuID AndAlso _
                    kariKamokuSelectRow.KamokuNaibuID <> KaribaraiShohizeiNaibuID AndAlso _
                    Not shohizeiKbnData Is Nothing AndAlso _
                    shohizeiKbnData.KazeiYukoKbn = True Then '税抜かつ仮受仮払消費税以外の科目でかつ消費税区分を入力している
                    uclKariKazeiKbn.DBValue = 0
                Else
                    changedKarikamokuzeikbn0flag = False
                End If
            End If


            ' An untouched SeikyuKbn takes the default; otherwise a surviving flag sets it to "2".
            If uclKariSeikyuKbn.DBValue Is DBNull.Value OrElse defaultOutputKari.KariSeikyuKbn.Equals(NStr(uclKariSeikyuKbn.DBValue)) Then
                uclKariSeikyuKbn.DBValue = defaultOutput.KariSeikyuKbn
                SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
            ElseIf changedKarikamokuzeikbn0flag Then
                uclKariSeikyuKbn.DBValue = "2"
                SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
            End If

        End If


    End Sub
#End Region

#Region "表示行数"

    ''' <summary>
    ''' 一覧に表示できる行数を取得する
    ''' </summary>
    Private Function GetDispRowCount() As Integer

        Dim headerHeight As Integer = 0

        ' The column header height is subtracted only when the implant guide area is not in use.
        If Not Me.UseImplantGuideArea Then
            Dim headerSize As Size = Me.dgdDenpyoList.ColumnHeaders(0, 0).Size
            headerHeight = headerSize.Height
        End If

        ' Integer division drops partial rows. For example, a height of 400, a header of 40 and
        ' MRowHeight 30 give (400-40)\30 = 12.
        Return (Me.dgdDenpyoList.Size.Height - headerHeight) \ MRowHeight

    End Function

#End Region

#Region "新規追加の場合に追加する"

    Private Function NewTannitsuDenpyoRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        Dim rtnrow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' The new row is returned without being added to C_ZaiTannitsuInfo here; the caller
        ' decides when to insert it.
        rtnrow = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

        ' The ID is one above the current maximum, so a maximum of 7 gives 8.
        rtnrow.TanitsuUIKanriID = GetMaxTannitsuUIKanriID() + 1
        rtnrow.JimushoID = UserContext.JimushoID
        rtnrow.NaibuID = UserContext.Komonsaki.NaibuID


        ' KessanKbn becomes "1" for the GetsujiKessan selection or a current slip already marked
        ' "1". It becomes "2" when the Getsuji selection spans only month 13. Otherwise the row
        ' keeps its default.
        If Me.GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) OrElse
            (Not Me.CurrentFurikaeDenpyo Is Nothing AndAlso Me.CurrentFurikaeDenpyo.KessanKbn.Equals("1")) Then
            '決算月の場合

            rtnrow.KessanKbn = "1"
            rtnrow.KessanKbnName = "決"

        ElseIf Me.GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) AndAlso FromTsukiEx = 13 AndAlso ToTsukiEx = 13 Then
            rtnrow.KessanKbn = "2"
            rtnrow.KessanKbnName = "決"
        End If


        ' The FukugoKari input type fills the Kashi account with the ShokutiKamokuNaibuID row, and
        ' FukugoKashi fills the Kari side. Other types leave both accounts blank.
        If Me.InputType = TorihikiType.FukugoKari Then
            rtnrow.NKashiKamokuNaibuID = ShokutiKamokuNaibuID
            rtnrow.NKashiKamokuCode = Me.ShokuchiKamokuRow.NKamokuCode
            rtnrow.NKashiKamokuName = Me.ShokuchiKamokuRow.NHyojiName
        ElseIf Me.InputType = TorihikiType.FukugoKashi Then
            rtnrow.NKariKamokuNaibuID = ShokutiKamokuNaibuID
            rtnrow.NKariKamokuCode = Me.ShokuchiKamokuRow.NKamokuCode
            rtnrow.NKariKamokuName = Me.ShokuchiKamokuRow.NHyojiName
        End If

        Return rtnrow

    End Function


    ''' <summary>
    ''' 伝票番号を採番する処理
    ''' </summary>
    Private Function CallDenpyoNumbering(Optional ByVal inputTsuki As Integer = 0) As Integer

        ' The value 1 is returned unchanged when the service is not called.
        Dim ret As Integer = 1
        Dim denpyoNumSaibanKbn As String = BasicInfoData.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn
        Dim tsuki As Integer = inputTsuki
        Dim numberingexecuteFlg As Boolean = False

        ' Setting "0" numbers locally from the loaded rows, and inputTsuki is ignored.
        If denpyoNumSaibanKbn.Equals("0") Then
            '表示している仮伝票の中で最大の番号を取得
            ret = GetMaxDenpyoNumberWithDispData()

        Else
            ' The month sent to the service comes from inputTsuki, then from
            ' PreFurikaeDenpyoNoDelete, then from a single-month range, in that order. If none
            ' applies, no call is made. For example, numbering kind "1", no previous slip and
            ' FromTsuki 4 with ToTsuki 6 return 1.
            If denpyoNumSaibanKbn.Equals("2") OrElse inputTsuki <> 0 Then

                '常に採番する場合
                numberingexecuteFlg = True

            ElseIf (Not PreFurikaeDenpyoNoDelete Is Nothing) Then
                numberingexecuteFlg = True

                If 13 = PreFurikaeDenpyoNoDelete.Tsukisu Then
                    tsuki = 13
                Else
                    ' Month 13 is kept as is; any other month is derived from the previous slip's
                    ' date and the input start month.
                    tsuki = TsukisuCalcGW.ConvertNengetsuToTsukiDBLess(UserContext, PreFurikaeDenpyoNoDelete.DenpyoDate, ShiwakeInputStartMonth)
                End If
            ElseIf FromTsuki = ToTsuki Then

                numberingexecuteFlg = True
                tsuki = FromTsuki
            End If

            If numberingexecuteFlg Then

                ' The period kind, the chosen month, the shared interface data and the numbering
                ' kind are passed to the gateway.
                ret = New ZaiSwShiwakeInputLogicGW() _
                 .GetDenpyoNumbering(UserContext _
                                   , CInt(KiKbn), tsuki, ShiwakeInterfaceData _
                                   , denpyoNumSaibanKbn)

            End If

        End If

        Return ret

    End Function

    ''' <summary>
    ''' 表示している仮伝票の中で最大の番号を取得する関数
    ''' </summary>
    Private Function GetMaxDenpyoNumberWithDispData() As Integer

        Dim denpyoKessanKbnFilter As String

        Dim eTyokugoTsukiFrom As DateTime
        Dim eTyokugoTsukiTo As DateTime
        Dim retval As Integer
        Dim denpyoDateErrInfo As DenpyoDateErr
        Dim denpyoDateExInt As Integer = 0
        Dim denpyoDateFilter As String

        ' The month number is computed only for a valid slip date; otherwise it stays 0.
        denpyoDateErrInfo = CheckDenpyoDate()

        If denpyoDateErrInfo = DenpyoDateErr.Success Then
            denpyoDateExInt = GetTsukisu( _
                                      CInt(txtDenpyoDateMonth.CalculateValue) _
                                        , CInt(txtDenpyoDateDay.CalculateValue) _
                                        )
        End If

        ' KessanKbn '2' takes priority when either the slip date or FromTsukiEx is month 13. Next
        ' comes '1' for the GetsujiKessan selection, and '0' applies otherwise.
        If (denpyoDateExInt = 13 OrElse FromTsukiEx = 13) Then
            denpyoKessanKbnFilter = "KessanKbn = '2'"

        ElseIf Me.GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) Then
            denpyoKessanKbnFilter = "KessanKbn = '1'"
        Else
            denpyoKessanKbnFilter = "KessanKbn = '0'"
        End If

        If denpyoDateErrInfo = DenpyoDateErr.Success Then

            ' The date range comes from the expansion row for KiKbnEx and that month. If no row
            ' matches, both bounds keep DateTime's default value.
            Dim tsukisuExpansionRows As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow() _
                =
                   DirectCast(
                       Me.GetsujiSelector1.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(
                           String.Format("KiKbn = {0} AND Tsukisu = {1}", CInt(KiKbnEx), denpyoDateExInt)), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())

            If 0 < tsukisuExpansionRows.Length Then
                eTyokugoTsukiFrom = tsukisuExpansionRows(0).KikanFrom
                eTyokugoTsukiTo = tsukisuExpansionRows(0).KikanTo
            End If

        Else
            ' With an invalid slip date, the whole range shown in the month selector is used
            ' instead.
            eTyokugoTsukiFrom = Me.GetGetsujiSelectorFromDate
            eTyokugoTsukiTo = Me.GetGetsujiSelectorToDate
        End If

        ' The bounds are written as literal dates running from the start of the first day to the
        ' end of the last, for the DataTable filter.
        denpyoDateFilter = String.Format("'{0}' <= DenpyoDate AND DenpyoDate <= '{1}'", eTyokugoTsukiFrom.ToString("yyyy/MM/dd 00:00:00"), eTyokugoTsukiTo.ToString("yyyy/MM/dd 23:59:59"))

        ' MAX is taken only over rows that are not deleted, that match the KessanKbn filter and
        ' that fall in the date range.
        retval = NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("MAX(DenpyoNumber)", String.Format("DeleteKbn = 0 AND {0} AND {1}", denpyoKessanKbnFilter, denpyoDateFilter)))

        ' Numbers wrap, so a maximum of 999999 yields 1, while a maximum of 41 yields 42.
        If retval = 999999 Then
            retval = 0  '再採番
        End If

        Return retval + 1
    End Function

#End Region
End Class
