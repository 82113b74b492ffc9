' Fills in and checks the consumption-tax fields (input, rate, taxation and seikyu kubun) on the
' Kari and Kashi sides of a journal-entry form, and commits the input-area row to the detail grid.
' SetKariDefultShohizeiKbn and SetKashiDefultShohizeiKbn first call CallShohizeiKbnDefault and
' CallKazeiKbnErrCheckLogic. Each of those builds a one-row ZaiShiwakeDenpyoData from the current
' input area through GetInputAreaShiwakeDenpyo and hands it, with the form's master datasets, to
' ZaiFw2ShohizeiKbnLogicGW. AddAffirmation and EditAffirmation validate the row, add or update it,
' scroll the list and return focus to the Kari account field. IsInputAreaModifiedState decides
' whether an update is needed by comparing a copy of the current row with what the input area
' holds.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

#Region " Windows フォーム デザイナ で必要です。 "

       'NOTE: Windows フォーム デザイナ で必要です。
       'メモ: 以下のプロシージャは Windows フォーム デザイナ で必要です。
       'Windows フォーム デザイナ を使用して変更できます。  
       'コード エディタ を使って変更しないでください。

#End Region

       '自動設定時、制御のため

       '消費税刈り 自動設定コード SET 引数 Enumに則り整理 KV2008-5058、2008-5715 20080522
       Private Sub SetKariDefultShohizeiKbn(ByVal updateKbn As CodeUpdateKbn)
           ' The defaults are requested in KariKashi mode, so one result carries values for both
           ' sides; the Kashi values in it are used again in the Add/Insert block further down.
           Dim ksInput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)

           'エラー項目がある場合、消費税区分設定する
           Dim shohizeiError As Integer = Me.CallKazeiKbnErrCheckLogic(True)
           ' GetSelectRow can give Nothing when no account or Hojo is chosen, which is why every
           ' condition below tests for Nothing before reading these rows.
           Dim shiwakeKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
           Dim shiwakeHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow()

           ' The whole Kari tax set is overwritten in three cases: the account changed; the Kari
           ' error bit is set in the mask from CallKazeiKbnErrCheckLogic; or the Hojo changed
           ' while the account's KazeiKbn equals KazeiMikakutei and the Hojo row has its own
           ' KazeiKbn. Because of the error-bit test, a Bumon change also overwrites all four
           ' fields when the current Kari values fail the check.
           If updateKbn = CodeUpdateKbn.Kamoku OrElse (shohizeiError And kariShohizeiKbnError) <> 0 _
                  OrElse (updateKbn = CodeUpdateKbn.Hojo AndAlso shiwakeKamoku IsNot Nothing _
                             AndAlso shiwakeKamoku.KazeiKbn = KazeiMikakutei AndAlso shiwakeHojoKamoku IsNot Nothing AndAlso shiwakeHojoKamoku.IsKazeiKbnNull = False) Then

               Me.uclKariInputKbn.DBValue = ksInput.KariInputKbn
               Me.uclKariZeiritsuKbn.DBValue = ksInput.KariZeiritsuKbn
               Me.uclKariKazeiKbn.DBValue = ksInput.KariKazeiKbn
               Me.uclKariSeikyuKbn.DBValue = ksInput.KariSeikyuKbn
               'ここではMODEがADD(行追加)且つ税率区分にセットのみの為、MODIFYモードで考えて可とする　KV2008-6842 20080521

               Me.tabStopKariZeiritsuKbn = ksInput.KariZeiritsuKbnTabStopKbn
               ' Only the rate and taxation tab stops are refreshed here; the seikyu tab stop
               ' keeps its earlier value and is read as it stands by the coloring call below.
               Me.tabStopKariKazeiKbn = ksInput.KariKazeiKbnTabStopKbn

               ' Must run after the taxation kubun is assigned, because the seikyu field's back
               ' color is derived from the taxation value just written.
               Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)

           ElseIf updateKbn = CodeUpdateKbn.Hojo AndAlso shiwakeKamoku IsNot Nothing _
               AndAlso shiwakeHojoKamoku IsNot Nothing AndAlso shiwakeHojoKamoku.IsSeikyuKbnNull = False Then

               ' A Hojo whose SeikyuKbn is "2" leaves the Kari seikyu field as the user set it;
               ' any other non-null value resets it to the default.
               If shiwakeHojoKamoku.SeikyuKbn <> "2" Then

                   Me.uclKariSeikyuKbn.DBValue = ksInput.KariSeikyuKbn
                   Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)

               End If

           ElseIf updateKbn = CodeUpdateKbn.Bumon AndAlso Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn _
           AndAlso Me.BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") AndAlso Not Me.uclKariInputKbn.DBValue.Equals("0") AndAlso ksInput.KariKazeiKbn >= 10 AndAlso ksInput.KariKazeiKbn <= 29 Then
               ' 事業区分導入団体で課税区分が空欄（区分が切り替わっていない）で消費税付一体で推移している場合は、部門のKAZEI_KBNから変わった場合のみ課税区分を設定 KV2009-1571 20090109
               Me.uclKariKazeiKbn.DBValue = ksInput.KariKazeiKbn
               ' Only the taxation kubun and its tab stop change in the Bumon case; input, rate
               ' and seikyu stay. Example: a default taxation kubun of 15 is written, but 9 or 30
               ' falls outside 10 to 29 and leaves the field untouched.
               Me.tabStopKariKazeiKbn = ksInput.KariKazeiKbnTabStopKbn
           End If

           ' 中科目ガイドの場合、科目NOTEを拡張摘要にセット
           If updateKbn = CodeUpdateKbn.Kamoku AndAlso shiwakeKamoku IsNot Nothing Then
               ' The account's own SeikyuKbn selects a seikyu entry; when its ControlKbn is "1"
               ' and the account has a TokureiName, that name replaces the extended memo text. The
               ' Kashi method writes the same text box, so whichever side changed last sets it.
               Dim kariSeikyu As ZaiFwSeikyuKbnData = GetSeikyuKbnData(shiwakeKamoku.SeikyuKbn)
               If kariSeikyu IsNot Nothing _
                   AndAlso kariSeikyu.ControlKbn = "1" _
                   AndAlso shiwakeKamoku.TokureiName <> String.Empty Then

                   Me.txtKakuchoTekiyo.Text = shiwakeKamoku.TokureiName
               End If
           End If

           ' 中補助ガイドの場合、補助NOTEを拡張摘要にセット
           If updateKbn = CodeUpdateKbn.Hojo AndAlso shiwakeHojoKamoku IsNot Nothing Then
               ' Same rule as above, driven by the Hojo row's SeikyuKbn and TokureiName, and
               ' applied only on a Hojo change.
               Dim kariSeikyu As ZaiFwSeikyuKbnData = GetSeikyuKbnData(shiwakeHojoKamoku.SeikyuKbn)
               If kariSeikyu IsNot Nothing _
                   AndAlso kariSeikyu.ControlKbn = "1" _
                   AndAlso shiwakeHojoKamoku.TokureiName <> String.Empty Then

                   Me.txtKakuchoTekiyo.Text = shiwakeHojoKamoku.TokureiName
               End If
           End If

           ' The opposite side is refilled only while a row is being added or inserted; in other
           ' modes a Kari change leaves the Kashi fields alone.
           If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
               '貸方の科目IDが設定されていれば初期表示を行う
               If Me.uclKashiKamokuCode.GetKamokuNaibuID() <> -1 Then

                   '貸方の消費税区分を取得
                   Dim ksOtherInput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KashikataOnly)
                   ' Becomes True when the Kashi input kubun is reset to "0"; if it is still True
                   ' further down, the Kashi seikyu field is forced to "2" instead of taking the
                   ' default.
                   Dim setKariSeikyuKbn As Boolean = False

                   ' A Kashi field is overwritten only when it is empty, or when it still equals
                   ' what the Kashi side alone would default to (ksOtherInput), so values the user
                   ' changed by hand survive. Example: field "1", Kashi-only default "1", so it is
                   ' replaced; field "2", default "1", so it is kept.
                   If uclKashiInputKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KashiInputKbn.Equals(NStr(uclKashiInputKbn.DBValue)) Then
                       uclKashiInputKbn.DBValue = ksInput.KashiInputKbn
                       If ksInput.KashiInputKbn.Equals("0") Then
                           setKariSeikyuKbn = True
                       End If
                   End If

                   If uclKashiZeiritsuKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KashiZeiritsuKbn.Equals(NStr(uclKashiZeiritsuKbn.DBValue)) Then
                       uclKashiZeiritsuKbn.DBValue = ksInput.KashiZeiritsuKbn
                       tabStopKashiZeiritsuKbn = ksInput.KashiZeiritsuKbnTabStopKbn
                   End If


                   ' The taxation kubun is compared as an integer through NInt. Overwriting it
                   ' clears the flag, because the new default then governs the seikyu field.
                   If uclKashiKazeiKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KashiKazeiKbn = NInt(uclKashiKazeiKbn.DBValue) Then
                       uclKashiKazeiKbn.DBValue = ksInput.KashiKazeiKbn
                       tabStopKashiKazeiKbn = ksInput.KashiKazeiKbnTabStopKbn
                       setKariSeikyuKbn = False
                   ElseIf setKariSeikyuKbn Then
                       ' Reached when the user-set Kashi taxation kubun was kept and the input
                       ' kubun became "0". The matching taxation row is looked up by office,
                       ' client and the current value.
                       Dim otherKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow()
                       Dim kazeiKbn As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NInt(uclKashiKazeiKbn.DBValue))
                       ' The taxation kubun is reset to 0 and the flag kept only when the Kashi
                       ' account is neither of the two consumption-tax accounts and the found
                       ' taxation row is marked KazeiYukoKbn.
                       If otherKamoku IsNot Nothing _
                           AndAlso otherKamoku.KamokuNaibuID <> Me.KariukeShohizeiNaibuID AndAlso otherKamoku.KamokuNaibuID <> Me.KaribaraiShohizeiNaibuID _
                           AndAlso kazeiKbn IsNot Nothing AndAlso kazeiKbn.KazeiYukoKbn = True Then
                           ' KV2008-10230 課税区分に２が表示されているにも関わらず、請求カナ印字可へ自動変更していた不具合を修正
                           uclKashiKazeiKbn.DBValue = 0
                       Else
                           ' Clearing the flag here stops the seikyu field below from being forced
                           ' to "2".
                           setKariSeikyuKbn = False
                       End If
                   End If
                   ' The seikyu field follows the same empty-or-still-default rule; otherwise a
                   ' surviving flag sets it to "2". Each path recolors the field from the taxation
                   ' value now shown.
                   If uclKashiSeikyuKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KashiSeikyuKbn.Equals(NStr(uclKashiSeikyuKbn.DBValue)) Then
                       uclKashiSeikyuKbn.DBValue = ksInput.KashiSeikyuKbn
                       Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, Me.tabStopKashiSeikyuKbn, Me.uclKashiKazeiKbn.DBValue)
                   ElseIf setKariSeikyuKbn Then
                       uclKashiSeikyuKbn.DBValue = "2"
                       Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, Me.tabStopKashiSeikyuKbn, Me.uclKashiKazeiKbn.DBValue)
                   End If
               End If
           End If
       End Sub

       '消費税貸し 自動設定コード SET 引数 Enumに則り整理 KV2008-5058、2008-5715 20080522
       Private Sub SetKashiDefultShohizeiKbn(ByVal updateKbn As CodeUpdateKbn)

           ' Mirror of the Kari method with the sides swapped. Its Add/Insert block asks for
           ' KarikataOnly defaults to judge whether the Kari fields still hold untouched defaults.
           Dim ksInput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)

           'エラー項目がある場合、消費税区分設定する
           Dim shohizeiError As Integer = Me.CallKazeiKbnErrCheckLogic(True)
           Dim shiwakeKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow()
           Dim shiwakeHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKashiHojoCode.GetSelectRow()

           ' Same three overwrite triggers as on the Kari side, with the Kashi error bit tested in
           ' the mask.
           If updateKbn = CodeUpdateKbn.Kamoku OrElse (shohizeiError And kashiShohizeiKbnError) <> 0 _
                   OrElse (updateKbn = CodeUpdateKbn.Hojo AndAlso shiwakeKamoku IsNot Nothing _
                   AndAlso shiwakeKamoku.KazeiKbn = KazeiMikakutei AndAlso shiwakeHojoKamoku IsNot Nothing AndAlso shiwakeHojoKamoku.IsKazeiKbnNull = False) Then

               Me.uclKashiInputKbn.DBValue = ksInput.KashiInputKbn
               Me.uclKashiZeiritsuKbn.DBValue = ksInput.KashiZeiritsuKbn
               Me.uclKashiKazeiKbn.DBValue = ksInput.KashiKazeiKbn
               Me.uclKashiSeikyuKbn.DBValue = ksInput.KashiSeikyuKbn
               'ここではMODEがADD(行追加)且つ税率区分にセットのみの為、MODIFYモードで考えて可とする　KV2008-6842 20080521

               Me.tabStopKashiZeiritsuKbn = ksInput.KashiZeiritsuKbnTabStopKbn
               Me.tabStopKashiKazeiKbn = ksInput.KashiKazeiKbnTabStopKbn

               ' Runs after the taxation assignment so the color reflects the new Kashi taxation
               ' kubun.
               Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, Me.tabStopKashiSeikyuKbn, Me.uclKashiKazeiKbn.DBValue)

           ElseIf updateKbn = CodeUpdateKbn.Hojo AndAlso shiwakeKamoku IsNot Nothing AndAlso shiwakeHojoKamoku IsNot Nothing _
           AndAlso shiwakeHojoKamoku.IsSeikyuKbnNull = False Then

               ' A Hojo SeikyuKbn of "2" keeps the Kashi seikyu field unchanged.
               If shiwakeHojoKamoku.SeikyuKbn <> "2" Then

                   Me.uclKashiSeikyuKbn.DBValue = ksInput.KashiSeikyuKbn
                   Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, Me.tabStopKashiSeikyuKbn, Me.uclKashiKazeiKbn.DBValue)

               End If

           ElseIf updateKbn = CodeUpdateKbn.Bumon AndAlso Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn _
           AndAlso Me.BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") AndAlso Not Me.uclKashiInputKbn.DBValue.Equals("0") AndAlso ksInput.KashiKazeiKbn >= 10 AndAlso ksInput.KashiKazeiKbn <= 29 Then
               ' 事業区分導入団体で課税区分が空欄（区分が切り替わっていない）で消費税付一体で推移している場合は、部門のKAZEI_KBNから変わった場合のみ課税区分を設定 KV2009-1571 20090109
               Me.uclKashiKazeiKbn.DBValue = ksInput.KashiKazeiKbn
               ' Only the Kashi taxation kubun and its tab stop change, and only for defaults from
               ' 10 to 29 inclusive.
               Me.tabStopKashiKazeiKbn = ksInput.KashiKazeiKbnTabStopKbn
           End If

           ' 中科目ガイドの場合、科目NOTEを拡張摘要にセット
           If updateKbn = CodeUpdateKbn.Kamoku AndAlso shiwakeKamoku IsNot Nothing Then
               ' The account's TokureiName goes into the shared extended memo field when its
               ' seikyu entry has ControlKbn "1".
               Dim kashiSeikyu As ZaiFwSeikyuKbnData = GetSeikyuKbnData(shiwakeKamoku.SeikyuKbn)
               If kashiSeikyu IsNot Nothing _
                   AndAlso kashiSeikyu.ControlKbn = "1" _
                   AndAlso shiwakeKamoku.TokureiName <> String.Empty Then

                   Me.txtKakuchoTekiyo.Text = shiwakeKamoku.TokureiName
               End If
           End If

           ' 中補助ガイドの場合、補助NOTEを拡張摘要にセット
           If updateKbn = CodeUpdateKbn.Hojo AndAlso shiwakeHojoKamoku IsNot Nothing Then
               ' Same as above for the Hojo row, only on a Hojo change.
               Dim kashiSeikyu As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(shiwakeHojoKamoku.SeikyuKbn)
               If kashiSeikyu IsNot Nothing _
                   AndAlso kashiSeikyu.ControlKbn = "1" _
                   AndAlso shiwakeHojoKamoku.TokureiName <> String.Empty Then

                   Me.txtKakuchoTekiyo.Text = shiwakeHojoKamoku.TokureiName
               End If
           End If
           ' Kari fields are refilled only in Add or Insert mode, and only when a Kari account is
           ' already chosen (ID not -1).
           If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
               '借方の科目IDが設定されていれば初期表示を行う
               If Me.uclKariKamokuCode.GetKamokuNaibuID() <> -1 Then

                   '借方の消費税区分を取得
                   Dim ksOtherInput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KarikataOnly)
                   ' Tracks whether the Kari input kubun was reset to "0", which later decides if
                   ' the Kari seikyu field is forced to "2".
                   Dim setKashiSeikyuKbn As Boolean = False

                   ' A Kari field is replaced only if it is empty or still equals the Kari-only
                   ' default, which protects values the user typed.
                   If uclKariInputKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KariInputKbn.Equals(NStr(uclKariInputKbn.DBValue)) Then
                       uclKariInputKbn.DBValue = ksInput.KariInputKbn
                       If ksInput.KariInputKbn.Equals("0") Then
                           setKashiSeikyuKbn = True
                       End If
                   End If
                   If uclKariZeiritsuKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KariZeiritsuKbn.Equals(NStr(uclKariZeiritsuKbn.DBValue)) Then
                       uclKariZeiritsuKbn.DBValue = ksInput.KariZeiritsuKbn
                       tabStopKariZeiritsuKbn = ksInput.KariZeiritsuKbnTabStopKbn
                   End If

                   ' Replacing the taxation kubun with the default clears the flag, so the seikyu
                   ' field then follows its own default.
                   If uclKariKazeiKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KariKazeiKbn = NInt(uclKariKazeiKbn.DBValue) Then
                       uclKariKazeiKbn.DBValue = ksInput.KariKazeiKbn
                       tabStopKariKazeiKbn = ksInput.KariKazeiKbnTabStopKbn
                       setKashiSeikyuKbn = False
                   ElseIf setKashiSeikyuKbn Then
                       ' Looks up the kept Kari taxation kubun for this office and client to see
                       ' whether it is marked KazeiYukoKbn.
                       Dim otherKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
                       Dim kazeiKbn As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NInt(uclKariKazeiKbn.DBValue))
                       If otherKamoku IsNot Nothing _
                           AndAlso otherKamoku.KamokuNaibuID <> Me.KariukeShohizeiNaibuID AndAlso otherKamoku.KamokuNaibuID <> Me.KaribaraiShohizeiNaibuID _
                           AndAlso kazeiKbn IsNot Nothing AndAlso kazeiKbn.KazeiYukoKbn = True Then
                           ' KV2008-10230 課税区分に２が表示されているにも関わらず、請求カナ印字可へ自動変更していた不具合を修正
                           uclKariKazeiKbn.DBValue = 0
                       Else
                           ' Any failed test (no account, one of the consumption-tax accounts, no
                           ' row, or not KazeiYukoKbn) cancels forcing seikyu to "2".
                           setKashiSeikyuKbn = False
                       End If
                   End If

                   ' The Kari seikyu field takes the default when empty or unchanged; otherwise a
                   ' surviving flag forces "2". Both paths recolor the field.
                   If uclKariSeikyuKbn.DBValue Is DBNull.Value OrElse ksOtherInput.KariSeikyuKbn.Equals(NStr(uclKariSeikyuKbn.DBValue)) Then
                       uclKariSeikyuKbn.DBValue = ksInput.KariSeikyuKbn
                       Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)
                   ElseIf setKashiSeikyuKbn Then
                       uclKariSeikyuKbn.DBValue = "2"
                       Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)
                   End If
               End If
           End If
       End Sub

       ''' <summary>
       ''' 表示できるデータ件数を取得します。
       ''' </summary>
       ''' <returns></returns>
       ''' <remarks></remarks>
       Private Function GetDispRowCount() As Integer
           ' Integer division drops any partly visible row. Example: a grid height of 205 with
           ' MRowHeight 20 gives 10.
           Return Me.dgdShiwakeJishoMeisai.Size.Height \ MRowHeight
       End Function

       ''' <summary>
       ''' 新規の仕訳データ明細用のデータ行を作成します。
       ''' </summary>
       ''' <returns></returns>
       ''' <remarks></remarks>
       Private Function NewShiwakeJishoMeisaiRow() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
           ' The row is created from the view's table but not added to it; the caller decides
           ' whether to add it.
           Dim row As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow _
               = Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
           ' Only the office, client and JishoID keys are preset; every other column is left for
           ' the caller to fill.
           row.JimushoID = Me.UserContext.JimushoID
           row.NaibuID = Me.UserContext.Komonsaki.NaibuID
           row.JishoID = Me.KanriJishoID
           Return row
       End Function

       ''' <summary>
       ''' 追加時、追加後の初期処理
       ''' </summary>
       ''' <remarks></remarks>
       Private Sub AddAffirmation()

           ' An invalid row is not added: the flag is set to False and no scrolling or focus
           ' change happens.
           If IsValidInputDenpyo() = False Then
               Me.isValidDenpyo = False
               Exit Sub
           End If

           ' The index is captured before the add so the list can scroll to the position right
           ' after it.
           Dim current As Integer = Me.CurrentMeisaiIndex

           Me.AddInputDenpyo()

           ' The scroll bar range is widened to the new row count so the added row can be reached.
           Me.vsbDenpyoIchiran.Maximum = Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count

           Me.ScrollDenpyo(current + 1)
           ' Focus returns to the Kari account field, ready for the next entry.
           Me.uclKariKamokuCode.Focus()

           Me.isMeisaiModified = True

       End Sub

       ''' <summary>
       ''' 修正後の処理
       ''' </summary>
       ''' <remarks></remarks>
       Private Sub EditAffirmation()

           ' An invalid row leaves the data unchanged and marks the denpyo invalid.
           If IsValidInputDenpyo() = False Then
               Me.isValidDenpyo = False
               Exit Sub
           End If

           ' Only the Modified state updates the data. UnChange, and Added (no current row), skip
           ' the update but still scroll.
           If Me.IsInputAreaModifiedState = ModifiedStateType.Modified Then
               '変更があった場合、データの更新をする
               Me.UpdateInputDenpyo()
           End If

           ' Moves the list one row down from the scroll bar's current position.
           Me.ScrollDenpyo(Me.vsbDenpyoIchiran.Value + 1)
           Me.uclKariKamokuCode.Focus()

           Me.isMeisaiModified = True

       End Sub

       ''' <summary>
       ''' 入力エリアの仕訳伝票行に変更があったか否かを調査します。
       ''' </summary>
       ''' <returns></returns>
       ''' <remarks></remarks>
       Private Function IsInputAreaModifiedState() As ModifiedStateType

           '新規行を追加した場合
           If Me.CurrentShiwakeDenpyo Is Nothing Then
               ' With no current row, the input area holds a new row, so it counts as added.
               Return ModifiedStateType.Added
           End If

           Dim origDenpyo As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Me.CurrentShiwakeDenpyo
           Dim newDenpyo As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
           ' Copying ItemArray into a detached row lets GetInputAreaTannitsuDenpyo write the input
           ' area onto the copy. The original stays untouched, and columns outside the input area
           ' keep their values, so they compare equal.
           newDenpyo.ItemArray = origDenpyo.ItemArray
           newDenpyo = Me.GetInputAreaTannitsuDenpyo(newDenpyo)

           ' Any single difference in the listed columns makes the row Modified. The amount, tax
           ' amount and invoice number are compared with Equals rather than "=".
           If newDenpyo.KariKamokuNaibuID = origDenpyo.KariKamokuNaibuID _
            AndAlso newDenpyo.KariHojoNaibuID = origDenpyo.KariHojoNaibuID _
            AndAlso newDenpyo.KariBumonNaibuID = origDenpyo.KariBumonNaibuID _
            AndAlso newDenpyo.KariInputKbn = origDenpyo.KariInputKbn _
            AndAlso newDenpyo.KariZeiritsuKbn = origDenpyo.KariZeiritsuKbn _
            AndAlso newDenpyo.KariKazeiKbn = origDenpyo.KariKazeiKbn _
            AndAlso newDenpyo.KariSeikyuKbn = origDenpyo.KariSeikyuKbn _
            AndAlso newDenpyo.KashiKamokuNaibuID = origDenpyo.KashiKamokuNaibuID _
            AndAlso newDenpyo.KashiHojoNaibuID = origDenpyo.KashiHojoNaibuID _
            AndAlso newDenpyo.KashiBumonNaibuID = origDenpyo.KashiBumonNaibuID _
            AndAlso newDenpyo.KashiInputKbn = origDenpyo.KashiInputKbn _
            AndAlso newDenpyo.KashiZeiritsuKbn = origDenpyo.KashiZeiritsuKbn _
            AndAlso newDenpyo.KashiKazeiKbn = origDenpyo.KashiKazeiKbn _
            AndAlso newDenpyo.KashiSeikyuKbn = origDenpyo.KashiSeikyuKbn _
            AndAlso newDenpyo.NKingaku.Equals(origDenpyo.NKingaku) _
            AndAlso newDenpyo.NShohizeiKingaku.Equals(origDenpyo.NShohizeiKingaku) _
            AndAlso newDenpyo.Tekiyo = origDenpyo.Tekiyo _
            AndAlso newDenpyo.TokureiName = origDenpyo.TokureiName _
            AndAlso newDenpyo.IsZeigakuOverWrite = origDenpyo.IsZeigakuOverWrite _
            AndAlso newDenpyo.NInvoiceNumber.Equals(origDenpyo.NInvoiceNumber) Then

               Return ModifiedStateType.UnChange

           Else
               '伝票行が変更された場合

               Return ModifiedStateType.Modified
           End If
       End Function

#Region " 消費税コントロールの制御 "

       ''' <summary>
       ''' 消費税区分の必須エラーチェックロジックを呼び出します。
       ''' </summary>
       ''' <param name="isAllCheck">True:すべてのエラーチェックを行う。 False:可能な限り処理を行う。</param>
       ''' <returns></returns>
       ''' <remarks>第２め</remarks>
       Private Function CallKazeiKbnErrCheckLogic(Optional ByVal isAllCheck As Boolean = False) As Integer
           ' Builds a one-row denpyo dataset from the input area for the error-check logic.
           Dim ksInput As ZaiFw2ShiwakeKazeiKbnErrCheckInputData _
             = New ZaiFw2ShiwakeKazeiKbnErrCheckInputData

           ksInput.CShiwakeDs = New ZaiShiwakeDenpyoData

           Dim drNewRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow _
               = ksInput.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

           drNewRow.JimushoID = Me.UserContext.JimushoID
           drNewRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
           ' SerialNumber 0 and the form's ValidDate are set before GetInputAreaShiwakeDenpyo
           ' fills in the remaining columns from the input area.
           drNewRow.SerialNumber = 0
           drNewRow.DenpyoDate = Me.ValidDate
           drNewRow = GetInputAreaShiwakeDenpyo(drNewRow)
           ksInput.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(drNewRow)

           ksInput.KazeiKbnDs = Me.KazeiKbnData
           ksInput.KazeiKbnSetteiDs = Me.KazeiKbnSetteiData
           ksInput.ZeiritsuDs = Me.ZeiritsuData
           ' ShoriKbn and UseBeforeTermNewTax are both passed as 0.
           ksInput.ShoriKbn = 0
           ksInput.UseBeforeTermNewTax = 0

           Dim kanjoKamokuData As ZaiKanjoKamokuData = Me.GetKanjoKamokuData
           Dim hojoKamokuData As ZaiHojoKamokuData = Me.GetHojoKamokuData

           Dim gw As New ZaiFw2ShohizeiKbnLogicGW

           ' The returned integer is a bit mask; callers test it with And against
           ' kariShohizeiKbnError or kashiShohizeiKbnError, and zero means no flagged side.
           Return gw.IsShiwakeKazeiKbnErrorDBLess2(Me.UserContext _
                                                 , ksInput _
                                                 , Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID, Me.YosoShikibetsuShohizeiKbnData, kanjoKamokuData, hojoKamokuData _
                                                 , Me.KomonsakiInfoData, Me.KomonsakiEarlyShohizeiInfo, Me.BasicInfoData, Me.SeikyuKbnData, isAllCheck)
       End Function

       ''' <summary>
       ''' Returns default tax kubun for the entry now in the input area. KariKashi mode computes
       ''' both sides; the one-sided modes blank the other side so the logic works as if only one
       ''' side were entered.
       ''' </summary>
       Private Function CallShohizeiKbnDefault(ByVal mode As ShohizeiKbnDefaultMode) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
           Dim ksInput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData _
            = New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData

           ksInput.CShiwakeDs = New ZaiShiwakeDenpyoData

           Dim drNewRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow _
               = ksInput.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

           drNewRow.JimushoID = Me.UserContext.JimushoID
           drNewRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
           drNewRow.SerialNumber = 0
           drNewRow = GetInputAreaShiwakeDenpyo(drNewRow)

           '行不覚 20080512
           If mode = ShohizeiKbnDefaultMode.KarikataOnly Then
               ' Kashi account and Hojo IDs become -1, so the defaults come from the Kari side
               ' alone.
               drNewRow.KashiKamokuNaibuID = -1
               drNewRow.KashiHojoNaibuID = -1
           ElseIf mode = ShohizeiKbnDefaultMode.KashikataOnly Then
               ' Kari account and Hojo IDs become -1, so the defaults come from the Kashi side
               ' alone.
               drNewRow.KariKamokuNaibuID = -1
               drNewRow.KariHojoNaibuID = -1
           End If

           ' The row is added to the dataset only after the mode adjustment, so the gateway sees
           ' the blanked IDs.
           ksInput.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(drNewRow)
           ksInput.KomonsakiInfoDs = Me.KomonsakiInfoData
           ksInput.KazeiKbnDs = Me.KazeiKbnData
           ksInput.KazeiKbnSetteiDs = Me.KazeiKbnSetteiData
           ksInput.BasicInfoDs = Me.BasicInfoData

           Dim kanjoKamokuData As ZaiKanjoKamokuData = Me.GetKanjoKamokuData
           Dim hojoKamokuData As ZaiHojoKamokuData = Me.GetHojoKamokuData
           Dim bumonData As CmmZaiKomonsakiBumonInfoData = Me.GetBumonData()

           Dim gw As New ZaiFw2ShohizeiKbnLogicGW

           ' The account, Hojo and Bumon data, the consumption-tax account IDs and
           ' m_DefaultSetZeiritsuData are passed alongside the one-row input.
           Return gw.GetShiwakeShohizeiKbnDefaultDBLess2(Me.UserContext _
                                                       , ksInput _
                                                       , Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID, Me.YosoShikibetsuShohizeiKbnData, kanjoKamokuData, hojoKamokuData, bumonData _
                                                       , Me.KomonsakiEarlyShohizeiInfo, m_DefaultSetZeiritsuData)
       End Function

       ''' <summary>
       ''' 課税区分別消費税区分初期設定ロジックを呼び出します。(VB.NET)
       ''' </summary>
       ''' <param name="yosoKbn">以下の関数の引数から返される文字列のいずれかを定数 YOSO_KBN_SHIWAKE_INPUT～YOSO_KBN_SHIWAKE_SERACHに指定してください。</param>
       ''' <param name="inputKbn"></param>
       ''' <param name="zeiritsuKbn"></param>
       ''' <param name="kazeiKbn"></param>
       ''' <param name="seikyuKbn"></param>
       ''' <returns>ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData</returns>
       ''' <remarks></remarks>
       Private Function CallKazeiKbnBetsuShohizeiKbnDefault(ByVal yosoKbn As String, ByVal inputKbn As String, ByVal zeiritsuKbn As String, _
            ByVal kazeiKbn As Integer, ByVal seikyuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

           ' Unlike the other two wrappers, no denpyo row is built; the four kubun values are
           ' passed to the gateway directly.
           Dim kkbInput As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData

           kkbInput.KazeiKbnDs = Me.KazeiKbnData

           ' ShoriKbn is set as the string "0" and KiKbn is fixed to Ki1.
           kkbInput.ShoriKbn = "0"
           kkbInput.InputKbn = inputKbn
           kkbInput.ZeiritsuKbn = zeiritsuKbn
           kkbInput.KazeiKbn = kazeiKbn
           kkbInput.SeikyuKbn = seikyuKbn
           kkbInput.KiKbn = ZaiFwConst.KiKbn.Ki1

           Dim gw As New ZaiFw2ShohizeiKbnLogicGW

           ' ValidDate and the caller's yosoKbn are passed here as separate arguments.
           Return gw.GetKazeiKbnbetsuShohizeiKbnDefault(Me.UserContext, kkbInput, Me.ValidDate, Me.KomonsakiInfoData, Me.KomonsakiEarlyShohizeiInfo, _
               Me.BasicInfoData, yosoKbn)
       End Function

#End Region


   End Class
