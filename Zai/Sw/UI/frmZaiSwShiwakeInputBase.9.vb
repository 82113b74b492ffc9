' The partial form class holds shared logic for the journal-entry input screen. It builds lookup
' data for detecting changes in the balance popup master, and it re-syncs the monthly selector
' buttons with the months that actually hold entries. It also turns a row's extension record into
' an additional-info kind that drives the input label, the list grid cell and the evidence image
' viewer. GetShiwakeDenpyoExtensionRow is the lookup behind both GetAdditionalInfoType and
' ShowReciptImage. SetAdditionalInfoControl sets IsCurrentInputReceiptMeisai, which
' ShowReciptImage checks before doing anything, and nowImageSerialNumber records whose image is on
' screen.
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits frmZaiFwShiwakeInputBase
    Implements System.Windows.Forms.IMessageFilter

#Region "定数"

#End Region

    '表示中の証憑イメージの通番

    '--------------------------------------------------------------------------
    '　共通処理
    '--------------------------------------------------------------------------

    ''' <summary>
    ''' 残高ポップアップの更新チェック用データを取得します
    ''' </summary>
    ''' <param name="isKamoku">科目単位で取得する場合True、補助科目単位で取得する場合False</param>
    Friend Function GetZandakaPopupUpdateCheckData(ByVal isKamoku As Boolean) As Dictionary(Of String, ZandakaPopupCheckData)
        ' Keys are the account internal ID as text in account mode, or "accountID:subAccountID" in
        ' sub-account mode. For example, account 12 with sub-account 3 gives "12:3", so snapshots
        ' taken at different times can be compared key by key.
        Dim Result As New Dictionary(Of String, ZandakaPopupCheckData)
        Dim dr As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim dr2 As ZaiZandakaPopupData.M_ZaiZandakaPopupRow
        Dim ZandakaPopupCheck As ZandakaPopupCheckData
        Dim dr3 As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim key As String
        Dim Zandaka2PopupCheck As ZandakaPopupCheckData

        ' Each popup row is resolved against the account master for the current office and client;
        ' a row whose account is not found adds nothing.
        For Each dr2 In ZandakaPopupData.M_ZaiZandakaPopup.Rows
            'マスタ情報取得
            dr = KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID( _
                UserContext.JimushoID, _
                UserContext.Komonsaki.NaibuID, _
                dr2.ZandakaKamokuNaibuID)

            If dr IsNot Nothing Then
                '残高表示科目ID
                If isKamoku Then
                    ' When several popup rows name the same account, only the first one met is
                    ' kept, so Add never meets a duplicate key.
                    If Not Result.ContainsKey(dr2.ZandakaKamokuNaibuID.ToString) Then
                        ZandakaPopupCheck = New ZandakaPopupCheckData
                        ' Only the code "1" counts as in use; any other value becomes False.
                        ZandakaPopupCheck.ShiyoKbn = If(dr.ShiyoKbn = "1", True, False)
                        'GUIへの項目設定値（文字列）
                        ZandakaPopupCheck.Code = dr.KamokuCodeChar
                        'GUIへの項目設定値（文字列）
                        ZandakaPopupCheck.Name = dr.HyojiName

                        Result.Add(dr2.ZandakaKamokuNaibuID.ToString, ZandakaPopupCheck)
                    End If
                Else
                    ' In sub-account mode, rows with a null sub-account ID are skipped because
                    ' there is nothing to look up at that level.
                    If Not dr2.IsZandakaHojoKamokuNaibuIDNull() Then
                        dr3 = HojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID( _
                            UserContext.JimushoID, _
                            UserContext.Komonsaki.NaibuID, _
                            dr2.ZandakaKamokuNaibuID, _
                            dr2.ZandakaHojoKamokuNaibuID)

                        If dr3 IsNot Nothing Then
                            '残高表示補助科目ID
                            key = String.Format("{0}:{1}", dr2.ZandakaKamokuNaibuID, dr2.ZandakaHojoKamokuNaibuID)
                            If Not Result.ContainsKey(key) Then
                                Zandaka2PopupCheck = New ZandakaPopupCheckData
                                ' The usage flag comes from the parent account row's HojoShiyoKbn
                                ' as stored, while code and name come from the sub-account row.
                                Zandaka2PopupCheck.ShiyoKbn = dr.HojoShiyoKbn
                                'GUIへの項目設定値（文字列）
                                Zandaka2PopupCheck.Code = dr3.HojoCode
                                'GUIへの項目設定値（文字列）
                                Zandaka2PopupCheck.Name = dr3.HyojiName

                                Result.Add(key, Zandaka2PopupCheck)
                            End If
                        End If
                    End If
                End If
            End If
        Next

        ' An empty popup table yields an empty dictionary.
        Return Result

    End Function

    ''' <summary>
    ''' 会計年度計選択時の月次セレクター更新処理
    ''' </summary>
    ''' <remarks>
    ''' ShiwakeInterfaceDataへの更新は行なわない。
    ''' </remarks>
    Friend Sub UpdateGetsujiSelecter()

        Try
            Dim tGetsujiButton As Type = GetType(ZaiFwGetsujiSelector)
            ' Set whenever at least one button state is rewritten, so the redraw below only
            ' happens on a real change.
            Dim ExistsTsukisu As Boolean = False    '月次セレクター選択状態変更があればTrueとする

            'UIの月次はセレクターは13月～と左寄せの月次が入れ替わっている場合があるので
            '決算期と年度の何月まであるか調べる
            Dim MaxKessan As Integer = NullReplace.NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("max(Tsukisu)", String.Format("DenpyoDate <=#{0}# and DeleteKbn = False", UserContext.Komonsaki.ToJigyoNendo)))
            ' MaxKessan is the highest month count among live entries dated on or before the
            ' fiscal year end, and MaxToshi is the highest after it. Compute returns DBNull when
            ' no row matches, and that result goes through NullReplace.NInt.
            Dim MaxToshi As Integer = NullReplace.NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("max(Tsukisu)", String.Format("Denpyodate > #{0}# and DeleteKbn = False", UserContext.Komonsaki.ToJigyoNendo)))

            ' If any live entry lies past the fiscal year end, every month up to KessanTsuki
            ' counts as present, and the later months are stacked on top. With KessanTsuki 12 and
            ' MaxToshi 2, MaxKessan becomes 12 and MaxToshi 14, so months 13 and 14 are allowed.
            If MaxToshi > 0 Then
                MaxKessan = KessanTsuki
                'ユーザ端末の仮会計年度、仮決算期を加算しておく
                MaxToshi = MaxToshi + KessanTsuki
            End If

            ' Walks the buttons from 16 down to 1 and reads each state through a reflected
            ' property; the {0:00} format builds names Button01DecisionState through
            ' Button16DecisionState, which must exist on ZaiFwGetsujiSelector.
            For i As Integer = 16 To 1 Step -1
                '月次セレクターの内パーツのインスタンスをリフレクションにより取得する
                'ZaiFwGetsujiSelector型の中に存在するプロパティを文字列として指定する必要がある
                Dim tPropertyInfo As PropertyInfo = tGetsujiButton.GetProperty(String.Format("Button{0:00}DecisionState", i))
                'i月に該当するセレクターの値を取得する
                Dim tState As ZaiFwGetsujiSelector.TsukiState = DirectCast(tPropertyInfo.GetValue(GetsujiSelector1, Nothing), ZaiFwGetsujiSelector.TsukiState)

                '未入力状態の月が選択可能ならよみがえらせる
                '未入力中かつ、決算期以内かつ表示月以内
                If tState = ZaiFwGetsujiSelector.TsukiState.Empty AndAlso ((i <= KessanTsuki AndAlso i <= MaxKessan) OrElse (i > KessanTsuki AndAlso i <= MaxToshi)) Then
                    '値をセットし、月次セレクターが課変更があったことを記録しておく
                    tPropertyInfo.SetValue(GetsujiSelector1, ZaiFwGetsujiSelector.TsukiState.Used, Nothing)
                    ' An Empty month inside the allowed range becomes Used. Continue For skips the
                    ' second test, which could not match a state that was Empty. With KessanTsuki
                    ' 12 and MaxKessan 9, an Empty month 9 turns Used, while a Used month 10 falls
                    ' to the test below and turns Empty.
                    ExistsTsukisu = True
                    Continue For
                End If

                '入力中状態の月が選択不可能な場合、未入力状態にする
                '決算期かつ表示月を超える、表示月を超える
                If tState = ZaiFwGetsujiSelector.TsukiState.Used AndAlso ((i <= KessanTsuki AndAlso i > MaxKessan) OrElse (i > KessanTsuki AndAlso i > MaxToshi)) Then
                    '値をセットし、月次セレクターが課変更があったことを記録しておく
                    tPropertyInfo.SetValue(GetsujiSelector1, ZaiFwGetsujiSelector.TsukiState.Empty, Nothing)
                    ' A Used month beyond the allowed range on either side of the fiscal year end
                    ' is reset to Empty.
                    ExistsTsukisu = True
                End If
            Next

            '変更が合った場合ラジオボタンを書き換え 
            If ExistsTsukisu = True Then
                ' Redraws the buttons so the rewritten states become visible.
                GetsujiSelector1.DrawNowStateButton()
            End If

            'ユーザー共有データの月次セレクターの更新
            If ZaiFwUIUtil.IsMultiUserEnable Then
                ' In multi-user mode the shared data is written whenever main or sub input is
                ' active, whether or not any button changed.
                If MainInputKbn OrElse SubInputKbn Then
                    WriteDB(True)
                End If
            End If

        Catch ex As Exception
            ' Any exception is shown and swallowed, so the selector may be left with only some
            ' months rewritten.
            UIUtil.ShowErrorMessage("月次セレクター選択状態更新時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "追加情報"

    ''' <summary>
    ''' 行の追加情報から追加情報の種別を取得します
    ''' </summary>
    ''' <returns>追加情報の取得結果</returns>
    ''' <param name="serialNumber">通番</param>
    Protected Function GetAdditionalInfoType(ByVal serialNumber As Integer) As AdditionalInfoResult

        ' The default result means no additional info and no evidence image. It is returned
        ' unchanged when neither input mode is active, when the row has no extension record, or
        ' when AnalysisPositionX is 0.
        Dim result As New AdditionalInfoResult
        result.InfoType = AdditionalInfoType.None
        result.IsEvidenceImage = False

        If Not MainInputKbn AndAlso Not SubInputKbn Then
            Return result
        End If

        '仕訳伝票拡張情報取得
        Dim tZaiShiwakeDenpyoExtension As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = _
                            GetShiwakeDenpyoExtensionRow(serialNumber)

        If tZaiShiwakeDenpyoExtension IsNot Nothing Then
            ' AnalysisPositionX 0 marks a row with no additional info.
            If tZaiShiwakeDenpyoExtension.AnalysisPositionX = 0 Then
                Return result
            End If
            ' AnalysisPositionX 1 together with ImageType "5" is promoted to ReceiptBooks; any
            ' other value is cast straight to AdditionalInfoType, so the enum values must match
            ' the stored numbers.
            If tZaiShiwakeDenpyoExtension.AnalysisPositionX = 1 AndAlso tZaiShiwakeDenpyoExtension.ImageType = "5" Then
                result.InfoType = AdditionalInfoType.ReceiptBooks
            Else
                result.InfoType = CType(tZaiShiwakeDenpyoExtension.AnalysisPositionX, AdditionalInfoType)
            End If
            ' ImageType is copied for every non-zero kind, not only for image kinds.
            result.ImageType = tZaiShiwakeDenpyoExtension.ImageType

            '証憑タイプ、証憑イメージ判定
            Select Case result.InfoType
                ' These four kinds always count as having an evidence image.
                Case AdditionalInfoType.ReceiptMeisai,
                     AdditionalInfoType.SmartStorage,
                     AdditionalInfoType.BillOneCSV,
                     AdditionalInfoType.ReceiptBooks
                    result.IsEvidenceImage = True
                    Exit Select
                Case AdditionalInfoType.SmartSeikyuKanri
                    '請求管理の場合、新規はリソースキー欄はスペースが設定されている
                    If tZaiShiwakeDenpyoExtension.ImageKey.Trim() = String.Empty OrElse tZaiShiwakeDenpyoExtension.ImageKey.Trim() = StrDup(5, "_") Then
                        Exit Select
                    End If
                    result.IsEvidenceImage = True

            End Select
        End If

        Return result
    End Function

    ''' <summary>
    ''' 追加情報の表示を設定します
    ''' </summary>
    ''' <param name="serialNumber">通番</param>
    ''' <param name="labelControl">設定先のコントロール</param>
    Protected Sub SetAdditionalInfoControl(ByVal serialNumber As Integer, _
                           ByVal labelControl As JalnorexLabel)

        ' Reset first so that rows of any other kind, including bank kinds and no info, leave the
        ' flag False; ShowReciptImage returns at once while it is False.
        IsCurrentInputReceiptMeisai = False
        Dim additionalType As AdditionalInfoResult = GetAdditionalInfoType(serialNumber)

        ' The shortcut hint is appended only when the web fintech connection is enabled; otherwise
        ' it is an empty string.
        Dim smartShiwakeImagePostfix As String = If(ShiwakeInputBaseDataHolder.IsWebConnectFintech, "(ALT+Z)", "")

        Select Case additionalType.InfoType
            Case AdditionalInfoType.ReceiptMeisai
                ' Receipt-style kinds set the flag so that the image viewer can be opened for this
                ' row.
                labelControl.Text = ReceiptMeisaiText + smartShiwakeImagePostfix
                labelControl.Appearance.BackColor = Me.ReceiptMeisaiBackColor
                IsCurrentInputReceiptMeisai = True
            Case AdditionalInfoType.ReceiptBooks
                labelControl.Text = ReceiptBooksText + smartShiwakeImagePostfix
                labelControl.Appearance.BackColor = Me.ReceiptMeisaiBackColor
                IsCurrentInputReceiptMeisai = True
            Case AdditionalInfoType.BankMeisai
                labelControl.Text = BankMeisaiText
                labelControl.Appearance.BackColor = Me.BankMeisaiBackColor
            Case AdditionalInfoType.BankFileMeisai
                labelControl.Text = BankMeisaiText
                labelControl.Appearance.BackColor = Me.BankFileMeisaiBackColor
            Case AdditionalInfoType.SmartStorage
                labelControl.Text = ReceiptMeisaiText + smartShiwakeImagePostfix
                labelControl.Appearance.BackColor = Color.MediumSlateBlue
                IsCurrentInputReceiptMeisai = True
            Case AdditionalInfoType.BillOneCSV
                labelControl.Text = ReceiptMeisaiText + smartShiwakeImagePostfix
                labelControl.Appearance.BackColor = Color.SteelBlue
                IsCurrentInputReceiptMeisai = True
            Case AdditionalInfoType.SmartSeikyuKanri
                ' The alternate billing text with the hint is used only when an image exists and
                ' the hint is enabled; otherwise the plain billing text is shown.
                labelControl.Text = If(additionalType.IsEvidenceImage AndAlso smartShiwakeImagePostfix <> String.Empty, SeikyuMeisaiText2 + smartShiwakeImagePostfix, SeikyuMeisaiText)
                labelControl.Appearance.BackColor = Color.SkyBlue
                IsCurrentInputReceiptMeisai = True
            ' No info or an unknown kind clears the label and restores either the custom form
            ' color or the system control color.
            Case Else
                labelControl.Text = String.Empty
                If Me.isFormColorChange Then
                    labelControl.Appearance.BackColor = Me.formBackColor
                Else
                    labelControl.Appearance.BackColor = SystemColors.Control
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 仕訳一覧の追加情報を表示します
    ''' </summary>
    ''' <param name="dgdShiwakeDenpyo">仕訳一覧</param>
    ''' <param name="addInfoPosition">追加情報の位置</param>
    ''' <param name="additionalType">追加情報の状態</param>
    Public Sub SetShiwakeListAdditionalInfo(ByVal dgdShiwakeDenpyo As JalnorexMultiRowSheetEx,
                                                 ByVal addInfoPosition As GrapeCity.Win.ElTabelle.MPosition,
                                                 ByVal additionalType As AdditionalInfoResult)
        ' The grid cell gets the same texts and colors as the input label but never the shortcut
        ' hint; BillOneCSV shows the fixed text "Web証憑". For no info and any other kind, the cell
        ' is left as it was.
        If additionalType.InfoType = AdditionalInfoType.ReceiptMeisai Then
            dgdShiwakeDenpyo(addInfoPosition).Value = ReceiptMeisaiText
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Me.ReceiptMeisaiBackColor)
        ElseIf additionalType.InfoType = AdditionalInfoType.BankMeisai Then
            dgdShiwakeDenpyo(addInfoPosition).Value = BankMeisaiText
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Me.BankMeisaiBackColor)
        ElseIf additionalType.InfoType = AdditionalInfoType.BankFileMeisai Then
            dgdShiwakeDenpyo(addInfoPosition).Value = BankMeisaiText
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Me.BankFileMeisaiBackColor)
        ElseIf additionalType.InfoType = AdditionalInfoType.SmartStorage Then
            dgdShiwakeDenpyo(addInfoPosition).Value = ReceiptMeisaiText
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Color.MediumSlateBlue)
        ElseIf additionalType.InfoType = AdditionalInfoType.BillOneCSV Then
            dgdShiwakeDenpyo(addInfoPosition).Value = "Web証憑"
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Color.SteelBlue)
        ElseIf additionalType.InfoType = AdditionalInfoType.SmartSeikyuKanri Then
            dgdShiwakeDenpyo(addInfoPosition).Value = SeikyuMeisaiText
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Color.SkyBlue)
        ElseIf additionalType.InfoType = AdditionalInfoType.ReceiptBooks Then
            dgdShiwakeDenpyo(addInfoPosition).Value = ReceiptBooksText
            dgdShiwakeDenpyo.Controller.SetCellBackColor(addInfoPosition, Me.ReceiptMeisaiBackColor)
        End If
    End Sub

#Region "証憑イメージの表示"

    ''' <summary>
    ''' 証憑イメージの表示
    ''' </summary>
    ''' <param name="serialNumber">通番</param>
    ''' <param name="targetControl">エラーアイコンの表示先コントロール</param>
    ''' <param name="isAlways">小窓表示されていなくても表示させる場合True:必ず表示する</param>
    Protected Sub ShowReciptImage(ByVal serialNumber As Integer, ByVal targetControl As Control, Optional ByVal isAlways As Boolean = False)

        ' Assigned only in the fintech branch below; iniScreenType stays False unless that
        ' assignment succeeded, which guards its use further down.
        Dim imageFiles As List(Of String)

        ' Only rows that SetAdditionalInfoControl flagged as receipt-like can show an image.
        If Not Me.IsCurrentInputReceiptMeisai Then
            Return
        End If

        Dim iniScreenType As Boolean = False
        Dim shiwakeDenpyoExtensionRow As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = Nothing

        ' Asking again for the row already shown closes the viewer as a toggle, unless isAlways
        ' forces a fresh display.
        If Me.IsShownReceiptImage Then
            'すでに小窓が出ている場合
            If nowImageSerialNumber = serialNumber AndAlso Not isAlways Then
                '同じImageIDの場合は、小窓を閉じる
                'ボタンクリックでサイドメニュー表示を行っている場合に小窓を閉じる
                CloseReciptImage()

                Exit Sub
            End If
        End If

        ' Images are fetched only when FixKomokuKbn is False and the web fintech connection is
        ' enabled; otherwise nothing is shown.
        If Not FixKomokuKbn AndAlso ShiwakeInputBaseDataHolder.IsWebConnectFintech Then

            Dim dr As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = GetShiwakeDenpyoExtensionRow(serialNumber)

            If dr IsNot Nothing Then
                ' The same blank or five-underscore test used for billing entries means no image
                ' key exists.
                If dr.ImageKey.Trim() <> String.Empty AndAlso dr.ImageKey.Trim() <> StrDup(5, "_") Then
                    Dim additionalType As AdditionalInfoResult = GetAdditionalInfoType(serialNumber)
                    ' For BillOneCSV the key is a web address. It is opened in the default browser
                    ' only when it parses as an absolute http or https URI. The row is recorded as
                    ' shown even when the address is rejected, and the embedded viewer is never
                    ' used.
                    If additionalType.InfoType = AdditionalInfoType.BillOneCSV Then
                        Dim imageUri As Uri = Nothing
                        If Uri.TryCreate(dr.ImageKey, UriKind.Absolute, imageUri) AndAlso
                            (imageUri.Scheme = Uri.UriSchemeHttp OrElse imageUri.Scheme = Uri.UriSchemeHttps) Then
                            Process.Start(dr.ImageKey)
                        End If
                        nowImageSerialNumber = serialNumber
                        Exit Sub
                    End If

                    If additionalType.IsEvidenceImage Then
                        ' Cleared before fetching, so a failed fetch leaves no row recorded as
                        ' shown.
                        nowImageSerialNumber = 0
                        Try

                            imageFiles = fintechUILogic.GetSmartShiwakeImages(UserContext, dr.ImageKey)
                            ' A null or empty list counts as a failure. With isAlways, the error
                            ' appears as an icon at the top left of targetControl; without it, a
                            ' message box is shown.
                            If imageFiles Is Nothing OrElse imageFiles.Count = 0 Then
                                If isAlways Then
                                    epdImage.Clear()
                                    epdImage.SetError(targetControl, "証憑イメージが取得できませんでした。")
                                    epdImage.SetIconAlignment(targetControl, ErrorIconAlignment.TopLeft)
                                    epdImage.SetIconPadding(targetControl, -3)
                                Else
                                    UIUtil.ShowMessage(UserContext, "Zai_Err_NoGetImage", "", "", "", "", "", "")
                                End If
                                Return
                            End If
                        Catch wex As System.Net.WebException
                            If wex.Status = Net.WebExceptionStatus.ProtocolError Then
                                Dim response As Net.HttpWebResponse = DirectCast(wex.Response, Net.HttpWebResponse)
                                If response.StatusCode = Net.HttpStatusCode.NotFound Then
                                    ' The cutoff is today minus seven years and then minus two
                                    ' months. A 404 for a client whose fiscal year end is earlier
                                    ' than that is reported as deleted after the retention period,
                                    ' not as a plain failure.
                                    Dim border As DateTime = Now.Date.AddYears(-7).AddMonths(-2)
                                    If UserContext.Komonsaki.ToJigyoNendo < border Then
                                        If isAlways Then
                                            epdImage.Clear()
                                            epdImage.SetError(targetControl, "保存期間を超え証憑イメージが削除されました。")
                                            epdImage.SetIconAlignment(targetControl, ErrorIconAlignment.TopLeft)
                                            epdImage.SetIconPadding(targetControl, -3)
                                        Else
                                            UIUtil.ShowMessage(UserContext, "Zai_Err_ImageExpired", "", "", "", "", "", "")
                                        End If
                                        Return
                                    End If
                                End If
                            End If
                            ' Every other web error, including a 404 for a recent fiscal year,
                            ' falls back to the generic could-not-get-image report.
                            If isAlways Then
                                epdImage.Clear()
                                epdImage.SetError(targetControl, "証憑イメージが取得できませんでした。")
                                epdImage.SetIconAlignment(targetControl, ErrorIconAlignment.TopLeft)
                                epdImage.SetIconPadding(targetControl, -3)
                            Else
                                UIUtil.ShowMessage(UserContext, "Zai_Err_NoGetImage", "", "", "", "", "", "")
                            End If
                            Return
                        Catch ex As Exception
                            ' Non-web exceptions are rethrown to the caller unchanged.
                            Throw
                        End Try

                        nowImageSerialNumber = serialNumber

                        ' Both values are set together; the display block below needs both the
                        ' image list and the row.
                        iniScreenType = True
                        shiwakeDenpyoExtensionRow = dr
                    End If
                End If

            End If

        End If

        If iniScreenType AndAlso (shiwakeDenpyoExtensionRow IsNot Nothing) Then

            ' Holds one empty entry per image page; only page AnalysisPositionY, which is 1-based,
            ' receives the stored AnalysisPositions text, and a value of 0 leaves every entry
            ' empty.
            Dim anaPosition As List(Of String) = Enumerable.Repeat(Of String)(String.Empty, imageFiles.Count).ToList
            If Not shiwakeDenpyoExtensionRow.IsAnalysisPositionsNull() AndAlso shiwakeDenpyoExtensionRow.AnalysisPositionY > 0 Then
                anaPosition(shiwakeDenpyoExtensionRow.AnalysisPositionY - 1) = shiwakeDenpyoExtensionRow.AnalysisPositions
            End If

            ' Setting "0" places a square panel, as tall as the base area, at its left edge, and
            ' "1" places it at the right edge; any other value opens a separate window.
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ImageDispPotision.Equals("0") OrElse
                Me.BasicInfoData.M_ZaiBasicInfo(0).ImageDispPotision.Equals("1") Then

                Me.pnlImage.Size = New Size(Me.pnlBaseArea.Height, Me.pnlBaseArea.Height)
                Dim imageLeft As Integer = Me.pnlBaseArea.Left
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ImageDispPotision.Equals("1") Then
                    imageLeft = Me.pnlBaseArea.Right - Me.pnlImage.Width
                End If
                Me.pnlImage.Location = New Point(imageLeft, Me.pnlBaseArea.Top)
                Me.picImage.ImageFiles = imageFiles
                Me.picImage.Page = shiwakeDenpyoExtensionRow.AnalysisPositionY
                Me.picImage.AnalysisPosition = anaPosition
                Me.pnlImage.Visible = True
                Me.pnlImage.BringToFront()

            Else
                '別ウィンドウを表示
                Dim isCreateWindow As Boolean = False
                ' The separate window is created once and reused, so later calls only replace its
                ' images, page and positions.
                If (Me.frmReciptImage Is Nothing) Then
                    Me.frmReciptImage = New frmZaiFwVoucherImage()
                    isCreateWindow = True
                End If

                Me.frmReciptImage.ImageFiles = imageFiles
                Me.frmReciptImage.Page = shiwakeDenpyoExtensionRow.AnalysisPositionY
                Me.frmReciptImage.AnalysisPosition = anaPosition
                If isCreateWindow Then
                    ' Before the main load finishes, the window is shown directly; afterwards,
                    ' showing it is queued with BeginInvoke so it runs after the current message
                    ' handling.
                    If Not isMainLoaded Then
                        ShowWindowReciptImage()

                    Else
                        Dim methodInvoker = New System.Windows.Forms.MethodInvoker(AddressOf ShowWindowReciptImage)
                        Me.BeginInvoke(methodInvoker)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ShowWindowReciptImage()

        ' Guards the deferred call queued by BeginInvoke, which runs later against whatever the
        ' field then holds.
        If Me.frmReciptImage Is Nothing Then
            Return
        End If
        Me.frmReciptImage.Show(Me)
    End Sub

    ''' <summary>
    ''' 証憑イメージの小窓を消す
    ''' </summary>
    Protected Sub CloseReciptImage()

        ' Hides the embedded panel and closes the separate window if one exists;
        ' nowImageSerialNumber is not touched here.
        If Me.pnlImage.Visible Then
            Me.pnlImage.Visible = False
        End If

        If (Not (Me.frmReciptImage) Is Nothing) Then

            Me.frmReciptImage.Close()
        End If
    End Sub


    ''' <summary>
    ''' 通番から仕訳伝票拡張情報行を取得します
    ''' </summary>
    ''' <param name="serialNumber">通番</param>
    Private Function GetShiwakeDenpyoExtensionRow(ByVal serialNumber As Integer) As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow

        Dim row As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow = Nothing

        ' Serial numbers of 0 or below, or a missing dataset, give Nothing, which callers treat as
        ' a row without additional info.
        If 0 < serialNumber AndAlso Me.ShiwakeDenpyoExtensionData IsNot Nothing Then
            'キーを検索
            row = Me.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.FindByJimushoIDNaibuIDSerialNumber(
                    Me.UserContext.JimushoID,
                    Me.UserContext.Komonsaki.NaibuID,
                    serialNumber)
        End If

        Return row
    End Function

#End Region

#End Region
End Class
