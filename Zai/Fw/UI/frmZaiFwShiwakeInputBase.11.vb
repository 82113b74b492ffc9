' Supplies shared helpers for the form: a color pass that restyles one control by its concrete
' type, placement and hiding of the Calculator1 pop-up over a numeric editor, a rule that rewrites
' the seikyu kbn editor (and sometimes the input, tax-rate and kazei kbn editors), and the
' invoice-number checks. GetJalnorexIDThread runs on the thread held in jalnorexIDThread and
' writes its login status and credentials into ShiwakeInputBaseDataHolder. CheckWebInvoiceNumber
' first asks CheckInvoiceNumberMain to decide from the cached TodayInvoiceInfoData. Only when the
' cache cannot decide does it wait for that thread, query the service, merge the rows into the
' cache and call itself once more with isReprocessing set.
Imports Jalnorex.Ixvorio.Framework.Library
Imports jalnorex.Ixvorio.Framework.UI
Imports System.Threading
Imports GrapeCity.Win.Input
Imports Newtonsoft.Json

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    ''' <summary>
    '''色の設定処理
    ''' </summary>
    ''' <param name="ctrl"></param>
    ''' <remarks></remarks>
    Public Sub ctrlChangeColor(ctrl As Object)

        ' Only the first branch whose type test passes runs, so the order of these tests decides
        ' the colors of a control that matches more than one type. A control of any other type is
        ' left untouched. Every value comes from the form's form*Color fields, so those should
        ' hold their final values before this is called.
        If (TypeOf (ctrl) Is JalnorexLabel) Then
            Dim lbl As JalnorexLabel = DirectCast(ctrl, JalnorexLabel)
            lbl.BackColor = formLabelBackColor
            lbl.ForeColor = formForeColor
            ' The disabled and normal appearance fore colors both take formForeColor, so the label
            ' text looks the same whether or not the label is enabled.
            lbl.Appearance.ForeColorDisabled = formForeColor
            lbl.Appearance.ForeColor = formForeColor
            lbl.Appearance.BorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is JalnorexLine) Then
            Dim uclLine As JalnorexLine = DirectCast(ctrl, JalnorexLine)
            uclLine.BackColor = formBackColor
            uclLine.LineColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is JalnorexTextEditor) Then
            Dim uclTextEditor As JalnorexTextEditor = DirectCast(ctrl, JalnorexTextEditor)
            uclTextEditor.BackColor = formBackColor
            uclTextEditor.ForeColor = formForeColor
            uclTextEditor.DisabledBackColor = formDisabledBackColor
            uclTextEditor.DisabledForeColor = formDisabledForeColor
            ' The focus colors equal the normal colors, so gaining focus does not change how the
            ' editor looks; only the disabled state gets separate colors. The same pattern repeats
            ' in most editor branches below.
            uclTextEditor.FocusBackColor = formBackColor
            uclTextEditor.FocusForeColor = formForeColor
            uclTextEditor.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwEqualLayoutWithColon) Then
            Dim uclEqulLayLabelWithColon As ZaiFwEqualLayoutWithColon = DirectCast(ctrl, ZaiFwEqualLayoutWithColon)
            uclEqulLayLabelWithColon.BackColor = formLabelBackColor
            uclEqulLayLabelWithColon.ForeColor = formForeColor
        ElseIf (TypeOf (ctrl) Is JalnorexNumericEditor) Then
            Dim nmeEditingNumeric As JalnorexNumericEditor = DirectCast(ctrl, JalnorexNumericEditor)
            nmeEditingNumeric.BackColor = formBackColor
            nmeEditingNumeric.ForeColor = formForeColor
            nmeEditingNumeric.DisabledBackColor = formDisabledBackColor
            nmeEditingNumeric.DisabledForeColor = formDisabledForeColor
            nmeEditingNumeric.FocusBackColor = formBackColor
            nmeEditingNumeric.FocusForeColor = formForeColor
            nmeEditingNumeric.SingleBorderColor = formSingleBorderColor
            ' Negative values, focused or not, are drawn in formForeColor, so negative amounts get
            ' no separate color.
            nmeEditingNumeric.NegativeColor = formForeColor
            nmeEditingNumeric.FocusNegativeColor = formForeColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwKamokuIDTextEditor) Then
            Dim uclKamokuID As ZaiFwSwKamokuIDTextEditor = DirectCast(ctrl, ZaiFwSwKamokuIDTextEditor)
            uclKamokuID.BackColor = formBackColor
            uclKamokuID.ForeColor = formForeColor
            uclKamokuID.FocusBackColor = formBackColor
            uclKamokuID.FocusForeColor = formForeColor
            uclKamokuID.DisabledBackColor = formDisabledBackColor
            uclKamokuID.DisabledForeColor = formDisabledForeColor
            uclKamokuID.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwHojoIDTextEditor) Then
            Dim uclHojoID As ZaiFwSwHojoIDTextEditor = DirectCast(ctrl, ZaiFwSwHojoIDTextEditor)
            uclHojoID.BackColor = formBackColor
            uclHojoID.ForeColor = formForeColor
            uclHojoID.FocusBackColor = formBackColor
            uclHojoID.FocusForeColor = formForeColor
            uclHojoID.DisabledBackColor = formDisabledBackColor
            uclHojoID.DisabledForeColor = formDisabledForeColor
            uclHojoID.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwBumonIDTextEditor) Then
            Dim uclBumonID As ZaiFwSwBumonIDTextEditor = DirectCast(ctrl, ZaiFwSwBumonIDTextEditor)
            uclBumonID.BackColor = formBackColor
            uclBumonID.ForeColor = formForeColor
            uclBumonID.FocusBackColor = formBackColor
            uclBumonID.FocusForeColor = formForeColor
            uclBumonID.DisabledBackColor = formDisabledBackColor
            uclBumonID.DisabledForeColor = formDisabledForeColor
            uclBumonID.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwInputKbnTextEditor) Then
            Dim uclInputKbn As ZaiFwSwInputKbnTextEditor = DirectCast(ctrl, ZaiFwSwInputKbnTextEditor)
            uclInputKbn.BackColor = formBackColor
            uclInputKbn.ForeColor = formForeColor
            uclInputKbn.FocusBackColor = formBackColor
            uclInputKbn.FocusForeColor = formForeColor
            uclInputKbn.DisabledBackColor = formDisabledBackColor
            uclInputKbn.DisabledForeColor = formDisabledForeColor
            uclInputKbn.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwZeiRitsuKbnTextEditor) Then
            Dim uclZeiRitsuKbn As ZaiFwSwZeiRitsuKbnTextEditor = DirectCast(ctrl, ZaiFwSwZeiRitsuKbnTextEditor)
            uclZeiRitsuKbn.BackColor = formBackColor
            uclZeiRitsuKbn.ForeColor = formForeColor
            uclZeiRitsuKbn.FocusBackColor = formBackColor
            uclZeiRitsuKbn.FocusForeColor = formForeColor
            uclZeiRitsuKbn.DisabledBackColor = formDisabledBackColor
            uclZeiRitsuKbn.DisabledForeColor = formDisabledForeColor
            uclZeiRitsuKbn.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwKazeiKbnTextEditor) Then
            Dim uclKazeiKbn As ZaiFwSwKazeiKbnTextEditor = DirectCast(ctrl, ZaiFwSwKazeiKbnTextEditor)
            uclKazeiKbn.BackColor = formBackColor
            uclKazeiKbn.ForeColor = formForeColor
            uclKazeiKbn.FocusBackColor = formBackColor
            uclKazeiKbn.FocusForeColor = formForeColor
            uclKazeiKbn.DisabledBackColor = formDisabledBackColor
            uclKazeiKbn.DisabledForeColor = formDisabledForeColor
            uclKazeiKbn.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwSeikyuKbnTextEditor) Then
            Dim uclSeikyuKbn As ZaiFwSwSeikyuKbnTextEditor = DirectCast(ctrl, ZaiFwSwSeikyuKbnTextEditor)
            uclSeikyuKbn.BackColor = formBackColor
            uclSeikyuKbn.ForeColor = formForeColor
            uclSeikyuKbn.FocusBackColor = formBackColor
            uclSeikyuKbn.FocusForeColor = formForeColor
            uclSeikyuKbn.DisabledBackColor = formDisabledBackColor
            uclSeikyuKbn.DisabledForeColor = formDisabledForeColor
            uclSeikyuKbn.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwTekiyoTextEditor) Then
            Dim uclTekiyo As ZaiFwSwTekiyoTextEditor = DirectCast(ctrl, ZaiFwSwTekiyoTextEditor)
            uclTekiyo.BackColor = formBackColor
            uclTekiyo.ForeColor = formForeColor
            uclTekiyo.FocusBackColor = formBackColor
            uclTekiyo.FocusForeColor = formForeColor
            uclTekiyo.DisabledBackColor = formDisabledBackColor
            uclTekiyo.DisabledForeColor = formDisabledForeColor
            uclTekiyo.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwKakuninMarkComboEditor) Then
            Dim uclKakuninMark As ZaiFwKakuninMarkComboEditor = DirectCast(ctrl, ZaiFwKakuninMarkComboEditor)
            uclKakuninMark.BackColor = formBackColor
            uclKakuninMark.ForeColor = formForeColor
            uclKakuninMark.FocusBackColor = formBackColor
            uclKakuninMark.FocusForeColor = formForeColor
            uclKakuninMark.DisabledBackColor = formDisabledBackColor
            uclKakuninMark.DisabledForeColor = formDisabledForeColor
            uclKakuninMark.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwClipNoteButton) Then
            Dim uclnoteButton As ZaiFwClipNoteButton = DirectCast(ctrl, ZaiFwClipNoteButton)
            ' Every color of this button, fore and focus fore included, is formBackColor; only the
            ' border uses formSingleBorderColor.
            uclnoteButton.BackColor = formBackColor
            uclnoteButton.ForeColor = formBackColor
            uclnoteButton.FocusBackColor = formBackColor
            uclnoteButton.FocusForeColor = formBackColor
            uclnoteButton.Appearance.BackColorDisabled = formBackColor
            uclnoteButton.Appearance.BorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwGetsujiSelector) Then
            Dim uclGetsujiSelector As ZaiFwGetsujiSelector = DirectCast(ctrl, ZaiFwGetsujiSelector)
            uclGetsujiSelector.BackColor = formBackColor
            uclGetsujiSelector.ForeColor = formForeColor
            uclGetsujiSelector.FocusBackColor = formBackColor
            uclGetsujiSelector.FocusForeColor = formForeColor
            uclGetsujiSelector.DisabledBackColor = formDisabledBackColor
            uclGetsujiSelector.DisabledForeColor = formDisabledForeColor
            ' The selector's Kikan button takes the label background and the form fore color, not
            ' the editor colors used for the rest of the selector.
            uclGetsujiSelector.KikanButtonColor = formLabelBackColor
            uclGetsujiSelector.KikanButtonForeColor = formForeColor
            uclGetsujiSelector.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwTannitsuJishoTextEditor) Then
            Dim uclTannitsuJisho As ZaiFwSwTannitsuJishoTextEditor = DirectCast(ctrl, ZaiFwSwTannitsuJishoTextEditor)
            uclTannitsuJisho.BackColor = formBackColor
            uclTannitsuJisho.ForeColor = formForeColor
            uclTannitsuJisho.FocusBackColor = formBackColor
            uclTannitsuJisho.FocusForeColor = formForeColor
            uclTannitsuJisho.DisabledBackColor = formDisabledBackColor
            uclTannitsuJisho.DisabledForeColor = formDisabledForeColor
            uclTannitsuJisho.SingleBorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwZandakaPopup.BorderLabel) Then
            ' For this nested label type only the back, fore and border colors are set.
            Dim uclBorderLabel As ZaiFwZandakaPopup.BorderLabel = DirectCast(ctrl, ZaiFwZandakaPopup.BorderLabel)
            uclBorderLabel.BackColor = formBackColor
            uclBorderLabel.ForeColor = formForeColor
            uclBorderLabel.BorderColor = formSingleBorderColor
        ElseIf (TypeOf (ctrl) Is ZaiFwSwShiwakeStackerTextEditor) Then
            Dim uclShiwakeStackTextEditor As ZaiFwSwShiwakeStackerTextEditor = DirectCast(ctrl, ZaiFwSwShiwakeStackerTextEditor)
            uclShiwakeStackTextEditor.BackColor = formBackColor
            uclShiwakeStackTextEditor.ForeColor = formForeColor
            uclShiwakeStackTextEditor.FocusBackColor = formBackColor
            uclShiwakeStackTextEditor.FocusForeColor = formForeColor
            uclShiwakeStackTextEditor.DisabledBackColor = formDisabledBackColor
            uclShiwakeStackTextEditor.DisabledForeColor = formDisabledForeColor
            uclShiwakeStackTextEditor.SingleBorderColor = formSingleBorderColor
        End If
    End Sub

#Region "電卓処理"
    ''' <summary>
    ''' 電卓表示処理
    ''' </summary>
    ''' <param name="ctrl">配置対象のコントロール</param>
    ''' <remarks></remarks>
    Public Sub ShowCalculator(ctrl As JalnorexNumericEditor)

        ' コントロールを保存
        calculatorControl = ctrl
        ' The counter is reset on every call, so nothing carries over from an earlier opening of
        ' the calculator.
        calculatorEnterCount = 0

        ' 電卓の表示位置を算出
        Dim basePoint As Point = Me.PointToClient(Me.calculatorControl.PointToScreen(New Point(0, 0)))
        ' The control's top-left corner is mapped from its own coordinates through the screen into
        ' this form's client coordinates. The calculator's right edge is then lined up with the
        ' control's right edge and its bottom with the control's top. Example: a control at (300,
        ' 200) with width 120 and a 200 by 150 calculator gives (300+120-200, 200-150) = (220,
        ' 50).
        Me.Calculator1.Location = New Point(basePoint.X + Me.calculatorControl.Width - Me.Calculator1.Width, basePoint.Y - Me.Calculator1.Height)
        ' Bringing it to the front keeps sibling controls from drawing over it.
        Me.Calculator1.BringToFront()
        ' 電卓を表示
        Me.Calculator1.Visible = True
        ' Focus moves to the calculator first. Its text is then seeded from the saved control's
        ' Value through NullReplace.NDec and ToString, which formats with the current thread's
        ' culture.
        Me.Calculator1.Focus()
        ' 電卓に初期化値をセット
        Me.Calculator1.Text = NullReplace.NDec(calculatorControl.Value).ToString()
    End Sub

    ''' <summary>
    ''' 電卓クローズ処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CloseCalculator()
        ' Only hides the calculator; calculatorControl keeps referring to the last editor until
        ' ShowCalculator replaces it.
        Me.Calculator1.Visible = False
    End Sub

#End Region

    ''' <summary>
    ''' 請求区分チェック
    ''' </summary>
    ''' <remarks>請求区分の変更があった場合にチェックを実施する</remarks>
    Public Function SeikyuKbnCheckToSet(ByRef uclInputKbn As ZaiFwSwInputKbnTextEditor, ByRef uclZeiritsuKbn As ZaiFwSwZeiRitsuKbnTextEditor, ByRef uclKazeiKbn As ZaiFwSwKazeiKbnTextEditor, ByRef uclSeikyuKbn As ZaiFwSwSeikyuKbnTextEditor, ByVal beforeSeikyuKbn As Data.ZaiFwSeikyuKbnData) As Boolean

        ' The editors are passed ByRef but never reassigned; only their DBValue properties change.
        ' When the kazei kbn editor has no selected row, or its SeikyuYukoKbn is not "1", the
        ' function returns False and changes nothing.
        Dim kazeiKbnData = uclKazeiKbn.GetSelectRow()

        If kazeiKbnData IsNot Nothing AndAlso kazeiKbnData.SeikyuYukoKbn = "1" Then
            'チェック区分が「1:チェック」

            Dim afterSeikyuKbn As Data.ZaiFwSeikyuKbnData = Nothing
            If beforeSeikyuKbn IsNot Nothing Then
                ' The new seikyu kbn is the SeikyuKbnData entry whose ControlNo equals the
                ' previous one's, both compared after CInt, so "02" and "2" match. With no
                ' previous value the search is skipped and afterSeikyuKbn stays Nothing.
                afterSeikyuKbn = SeikyuKbnData.FirstOrDefault(Function(x) CInt(beforeSeikyuKbn.ControlNo) = CInt(x.ControlNo))
            End If
            'データがなかった場合
            If afterSeikyuKbn Is Nothing Then
                '計上日チェック有の判定
                If ToKeikasochi < Me.ValidDate AndAlso beforeSeikyuKbn IsNot Nothing Then
                    'コントロールNo2:内税は手入力
                    Dim controlKbn As String = beforeSeikyuKbn.ControlKbn
                    ' This runs only when no match was found, a previous value exists and
                    ' ToKeikasochi is earlier than ValidDate. For control kbn "2" or "3" the
                    ' input, tax-rate, kazei and seikyu kbn are reset together and the function
                    ' returns at once, so the later rules do not run. The kazei kbn gets the
                    ' integer 0, while the other editors get strings.
                    If controlKbn = "2" OrElse controlKbn = "3" Then
                        '入力区分:内税
                        uclInputKbn.DBValue = "0"
                        '税率区分:内税
                        uclZeiritsuKbn.DBValue = "0"
                        '課税区分:非課税（対象外）
                        uclKazeiKbn.DBValue = CInt(0)
                        '請求区分:除外（チェック有）
                        uclSeikyuKbn.DBValue = "2"

                        Return True
                    End If
                End If

                ' This branch and the lines after it both store "1", so any unmatched case not
                ' caught above ends with seikyu kbn "1" and True.
                If Me.FromKeikasochi > Me.ValidDate AndAlso beforeSeikyuKbn IsNot Nothing Then
                    '請求区分:対象外（チェック有）
                    uclSeikyuKbn.DBValue = "1"
                    Return True
                End If

                '請求区分:対象外（チェック有）
                uclSeikyuKbn.DBValue = "1"

                Return True
            Else
                '請求区分をコントロールNo順で探して、あったらセット
                uclSeikyuKbn.DBValue = afterSeikyuKbn.SeikyuKbn
                ' When a match exists, its SeikyuKbn is copied directly and no date rule is
                ' applied.
                Return True
            End If
        End If

        ' False tells the caller that no seikyu-kbn rule was applied.
        Return False
    End Function

#Region "エッサムID・請求書番号チェック"

    ''' <summary>
    ''' エッサムIDチェック処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetJalnorexIDThread()
        ' The results reach CheckWebInvoiceNumber only through ShiwakeInputBaseDataHolder, which
        ' is why that method joins this thread before reading IsInvalidJalnorexID.
        Try
            ' Culture is a per-thread setting, so it is set here for any formatting and resource
            ' lookups done on this thread.
            Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ja-JP", False)
            Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ja-JP", False)

            'Web連携取引先基本マスタに登録あり、且つ請求書番号連携が「する(1)」かチェック
            Dim isWebconnec As Boolean = fintechUILogic.GetWebConnectFintech(UserContext)
            ' Without Web connect the status becomes "8", the same code as no network, so
            ' CheckWebInvoiceNumber takes its no-network branch and no login is attempted. Exit
            ' Sub still passes through Finally.
            If Not isWebconnec Then
                'Web連携取引先基本マスタに登録なしならエッサムIDチェック不要
                ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "8"    'ネット未接続扱いとする（仕分けからのフロー制御のため）
                ShiwakeInputBaseDataHolder.IsWebConnectFintech = False
                Exit Sub
            Else
                ShiwakeInputBaseDataHolder.IsWebConnectFintech = True
            End If

            ' ReturnCode "00" stores HirobaUserID and HirobaPassword before setting status "0", so
            ' a reader who sees "0" after Join also finds the credentials. An empty code gives
            ' "9", and any other code gives "1".
            Dim result As Data.ZaiFwFintechResultModel = fintechUILogic.GetLogin(UserContext)
            If result.ReturnCode = "00" Then
                '正常
                ShiwakeInputBaseDataHolder.JalnorexID = fintechUILogic.HirobaUserID
                ShiwakeInputBaseDataHolder.Password = fintechUILogic.HirobaPassword
                ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "0"
            ElseIf result.ReturnCode = String.Empty Then
                ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "9"   'ログインチェック失敗でエラー終了
            Else
                '不正
                ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "1"
            End If

        Catch ex As Exception
            ' On an exception only a log line is written, and the status keeps whatever value it
            ' held before this run. A value other than "0", "1", "8" or "9" sends
            ' CheckWebInvoiceNumber to its final no-network branch.
            Logger.Instance.WriteLine(LogLevel.Error, "エッサムID取得時エラー：{0}", ex.ToString())
        Finally
            ' Clearing the field in Finally marks the thread as finished, whether it ended
            ' normally, by Exit Sub or through an exception.
            jalnorexIDThread = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Web連携取引先請求書番号チェック
    ''' </summary>
    ''' <param name="invoiceNumber">請求書番号</param>
    ''' <param name="targetDate">処理日</param>
    ''' <param name="isReprocessing">再処理判断</param>
    ''' <returns></returns>
    ''' <remarks>サーバで計算したチェック結果を取得します</remarks>
    Public Function CheckWebInvoiceNumber(invoiceNumber As String, targetDate As Date, Optional isReprocessing As Boolean = False) As WebInvoiceNumberResult
        '2023/10/1
        If targetDate < New Date(2023, 10, 1) Then
            ' Dates before the fixed cutoff return -1 at once with no lookup, the same value
            ' CheckTorihikisakiInvoiceNumber gives for those dates.
            Dim errResValue = New WebInvoiceNumberResult
            errResValue.Result = -1
            errResValue.IsPastHistory = False
            errResValue.ErrorMessage = String.Empty
            Return errResValue
        End If

        '請求書番号が入っていなければ0を返す
        If String.Equals(invoiceNumber.Trim, String.Empty) Then
            ' A blank or all-space number returns 0 with no lookup. invoiceNumber is trimmed here,
            ' so it must not be Nothing.
            Dim resultValue = New WebInvoiceNumberResult
            resultValue.Result = 0
            resultValue.IsPastHistory = False
            resultValue.ErrorMessage = String.Empty

            Return resultValue
        End If

        '先頭にTを付ける
        invoiceNumber = If(invoiceNumber.ToUpper.StartsWith("T"), invoiceNumber, "T" & invoiceNumber)

        ' The prefix test ignores case but keeps the number as written: "123" becomes "T123",
        ' while "t123" stays "t123" and is matched against cached rows as is. Any result other
        ' than Integer.MinValue from CheckInvoiceNumberMain is final.
        Dim resultBef As WebInvoiceNumberResult = CheckInvoiceNumberMain(invoiceNumber, targetDate)

        '判定できる結果だったら返す
        If Not resultBef.Result.Equals(Integer.MinValue) Then
            Return resultBef
        End If

        '再処理でない
        If Not isReprocessing Then
            '判定できない場合は該当取引先の登録番号情報をマージして再チェックする
            resultBef.Result = Integer.MinValue
            resultBef.IsPastHistory = False
            resultBef.ErrorMessage = String.Empty
            ' On a first pass the cache is refreshed only when a second table exists and its first
            ' cell, read through NullReplace.NInt, is non-zero. The same cached lookup is then
            ' repeated.
            If ShiwakeInputBaseDataHolder.TodayInvoiceInfoData.Tables.Count > 1 AndAlso NullReplace.NInt(ShiwakeInputBaseDataHolder.TodayInvoiceInfoData.Tables(1).Rows(0).Item(0)) <> 0 Then
                '登録番号情報マージチェック
                RefreshTodayInvoiceInfo()
                resultBef = CheckInvoiceNumberMain(invoiceNumber, targetDate)
            End If

            If Not resultBef.Result.Equals(Integer.MinValue) Then
                Return resultBef
            End If

            Try
                'エッサムID取得処理
                Dim loginThread = jalnorexIDThread
                ' The local copy keeps Join from seeing Nothing if the thread's Finally clears the
                ' field between the test and the call.
                If Not loginThread Is Nothing Then
                    ' Blocks the calling thread until the background login has written
                    ' IsInvalidJalnorexID, so the status codes below are final.
                    loginThread.Join()
                    ' The field is also cleared here after Join; the thread's own Finally may
                    ' already have done so.
                    jalnorexIDThread = Nothing
                End If

                'XVTで実行
                '返値 0:正常、1:エッサムIDまたはパスワードが不正、8:ネット未接続、9:サーバエラー
                If ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "1" Then
                    ' Status "1" and status "8" both give result 8 and differ only in the message;
                    ' status "9" gives result 7 with an empty message.
                    resultBef.Result = 8
                    resultBef.IsPastHistory = False
                    resultBef.ErrorMessage = "エッサムID又はパスワードが不正"
                    Return resultBef
                ElseIf ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "8" Then
                    '取得前に取得結果がネット未接続だった（連携する取引先基本が空ならスキップする）
                    resultBef.Result = 8
                    resultBef.IsPastHistory = False
                    resultBef.ErrorMessage = "ネット未接続"
                    Return resultBef
                ElseIf ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "9" Then
                    resultBef.Result = 7   ' ログイン不正
                    resultBef.IsPastHistory = False
                    resultBef.ErrorMessage = String.Empty
                    Return resultBef
                ElseIf ShiwakeInputBaseDataHolder.IsInvalidJalnorexID = "0" Then
                    'API呼び出し
                    Dim getRegisteredNumbers As New Data.ZaiFwGetRegistratedNumberModel With {
                        .UserID = ShiwakeInputBaseDataHolder.JalnorexID,
                        .GetHistory = True,
                        .RegistratedNumbers = New List(Of String) From {invoiceNumber}}
                    Dim result As String

                    Dim todayInvoiceInfoData As New Data.ZaiTodayInvoiceInfoData

                    ' The service is asked about this single number, with history. The returned
                    ' string is used only as the error message when no rows come back.
                    result = fintechUILogic.GetTodayInvoiceInfoData(getRegisteredNumbers, todayInvoiceInfoData)
                    If todayInvoiceInfoData.T_ZaiTodayInvoiceInfo.Rows.Count <> 0 Then
                        Dim torihikisakiLogicGW As New ServiceGateway.ZaiFwTorihikisakiLogicGW
                        ' Fetched rows go to MargeTodayInvoiceInfoData with the user context and
                        ' are then merged into the in-memory cache, so the recursive call below
                        ' can find them through CheckInvoiceNumberMain.
                        torihikisakiLogicGW.MargeTodayInvoiceInfoData(UserContext, todayInvoiceInfoData)
                        ShiwakeInputBaseDataHolder.TodayInvoiceInfoData.T_ZaiTodayInvoiceInfo.Merge(todayInvoiceInfoData.T_ZaiTodayInvoiceInfo)
                        ' The call passes isReprocessing as True, so it recurses at most once. If
                        ' the merged rows still leave the result undecided, the reprocessing
                        ' branch at the end returns 9 instead of querying again.
                        Return CheckWebInvoiceNumber(invoiceNumber, targetDate, True)
                    Else
                        ' When the service returns no rows, the result is 9 and the service's
                        ' returned text becomes the message.
                        resultBef.Result = 9
                        resultBef.IsPastHistory = False
                        resultBef.ErrorMessage = result
                        Return resultBef
                    End If
                Else
                    ' Any other status, such as one left unchanged by a failed login thread, is
                    ' reported as no network.
                    resultBef.Result = 8
                    resultBef.IsPastHistory = False
                    resultBef.ErrorMessage = "ネット未接続"
                    Return resultBef
                End If

            Catch ex As Exception
                ' Errors from Join, the service call or the merge are logged and turned into
                ' result 9 with the exception message, so the caller still receives a result
                ' object.
                Framework.Library.Logger.Instance.WriteLine(Framework.Library.LogLevel.Error, ex.Message & vbNewLine & ex.ToString())
                resultBef.Result = 9
                resultBef.IsPastHistory = False
                resultBef.ErrorMessage = ex.Message

                Return resultBef
            End Try
        Else '再処理
            ' A second pass that is still undecided ends with 9 and an empty message, which ends
            ' the recursion.
            resultBef.Result = 9
            resultBef.IsPastHistory = False
            resultBef.ErrorMessage = String.Empty

            Return resultBef
        End If

    End Function

    ''' <summary>
    ''' 請求書番号チェックMain処理
    ''' </summary>
    ''' <param name="invoiceNumber">請求書番号</param>
    ''' <param name="targetDate">処理日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckInvoiceNumberMain(invoiceNumber As String, targetDate As Date) As WebInvoiceNumberResult
        ' The result's Result is set on every path below.
        Dim result As New WebInvoiceNumberResult
        result.IsPastHistory = False
        result.ErrorMessage = String.Empty

        '最新差分を判定
        Dim invoiceInfoRow = ShiwakeInputBaseDataHolder.TodayInvoiceInfoData.T_ZaiTodayInvoiceInfo _
            .Where(Function(row) row.InvoiceNumber = invoiceNumber) _
            .OrderByDescending(Function(row) CDate(row.ItemArray(15))) _
            .FirstOrDefault

        ' Both queries filter the same rows, so either both are Nothing or both are set. The first
        ' picks the newest row by the value in item 15 and the second by UpdateDate, and the two
        ' can be different rows.
        Dim dataRowTorihiki = DirectCast(ShiwakeInputBaseDataHolder.TodayInvoiceInfoData.T_ZaiTodayInvoiceInfo _
            .Where(Function(row) row.InvoiceNumber = invoiceNumber) _
            .OrderByDescending(Function(row) row.UpdateDate) _
            .FirstOrDefault, Data.ZaiTodayInvoiceInfoData.T_ZaiTodayInvoiceInfoRow)


        ' When neither query finds a row, Result is Integer.MinValue, which CheckWebInvoiceNumber
        ' reads as undecided.
        If invoiceInfoRow Is Nothing Then
            If dataRowTorihiki Is Nothing Then
                result.Result = Integer.MinValue
            Else
                result.Result = 0
                If dataRowTorihiki.UpdateDate > targetDate Then
                    result.IsPastHistory = True
                End If
            End If
        Else
            ' The number counts as 1 when the chosen row has neither a disposal nor an expire
            ' date, or when either date lies after targetDate; otherwise the result is 0. Example:
            ' an expire date one day after targetDate with no disposal date gives 1. With no
            ' disposal date and an expire date on targetDate, the result is 0.
            If (invoiceInfoRow.IsDisposalDateNull AndAlso invoiceInfoRow.IsExpireDateNull) _
                OrElse (Not invoiceInfoRow.IsDisposalDateNull AndAlso invoiceInfoRow.DisposalDate > targetDate) _
                OrElse (Not invoiceInfoRow.IsExpireDateNull AndAlso invoiceInfoRow.ExpireDate > targetDate) Then
                result.Result = 1
            Else
                result.Result = 0
            End If

            ' IsPastHistory is set when the newest row by item 15 differs in UpdateDate from the
            ' newest row by UpdateDate. dataRowTorihiki cannot be Nothing here, because it shares
            ' its filter with invoiceInfoRow.
            If Not invoiceInfoRow.UpdateDate.Equals(dataRowTorihiki.UpdateDate) Then
                result.IsPastHistory = True
            End If
        End If

        '登録番号が一致する取引先
        If Me.TorihikisakiData IsNot Nothing Then
            ' Customers whose registered number equals invoiceNumber exactly, after the same
            ' T-prefix rule, are listed by TorihikisakiID. Blank numbers are skipped and the final
            ' comparison is case-sensitive. When TorihikisakiData is Nothing the list is not set.
            result.AppropriatelyTorihikisakiCodeList = Me.TorihikisakiData.M_CmmTorihikisaki _
                .Where(Function(row) row.InvoiceNumber <> String.Empty AndAlso If(row.InvoiceNumber.ToUpper.StartsWith("T"), row.InvoiceNumber, "T" & row.InvoiceNumber) = invoiceNumber) _
                .Select(Function(row) row.TorihikisakiID).ToList()
        End If

        Return result
    End Function

    ''' <summary>
    ''' 取引選択時に存在する請求書番号の判定を行います。
    ''' </summary>
    ''' <param name="rowTorihikisai">選択した取引先データのデータ行</param>
    ''' <param name="targetDate">判定日付</param>
    ''' <returns>判定結果</returns>
    ''' <remarks></remarks>
    Public Function CheckTorihikisakiInvoiceNumber(rowTorihikisai As Data.CmmTorihikisakiData.M_CmmTorihikisakiRow, targetDate As Date) As Integer
        Dim result As Integer

        '2023/10/1
        If targetDate < New Date(2023, 10, 1) Then
            ' A Nothing row also gives -1, so callers cannot tell a missing row from a date before
            ' the cutoff.
            Return -1
        End If

        If rowTorihikisai Is Nothing Then
            result = -1
        Else
            ' The result is 1 only when TorokuDate is set and not after targetDate, and
            ' TorokuTorikeshiDate is either unset or after targetDate; every other case gives 0.
            ' Example: registration on targetDate with cancellation a month later gives 1, while
            ' cancellation on targetDate itself gives 0.
            If rowTorihikisai.IsTorokuDateNull Then
                result = 0
            ElseIf rowTorihikisai.TorokuDate > targetDate Then
                result = 0
            Else
                If rowTorihikisai.IsTorokuTorikeshiDateNull Then
                    result = 1
                ElseIf rowTorihikisai.TorokuTorikeshiDate > targetDate Then
                    result = 1
                Else
                    result = 0
                End If
            End If
        End If

        Return result
    End Function

#End Region

End Class
