' Drives a journal-entry input form's amount area and its billing-class fields. The code enables
' or disables the consumption-tax field and shows or hides the tax-exclusive amount field, based
' on the debit and credit billing classes, input classes and tax classes. It also writes a
' special-case text into the extended description, colours the billing-class editors, and turns
' invoice-number lookup results into billing-class settings. Other members open the description
' dialog, load stacked entries, toggle the settlement marker and step through the entry list.
' Several members share txtKakuchoTekiyo: KingakuAreaControl empties it whenever neither side's
' billing class has control class "1", so any text for that case must be written after
' KingakuAreaControl runs.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "<< フィールド・プロパティ >>"

#End Region  '<<フィールド・プロパティ>>

#Region "<< コントロールの設定 >>"

#End Region  '<<コントロールの設定>>

#Region "<< 処理 >>"

#Region "金額コントロールエリア設定"

    ''' <summary>金額エリアの各コントロールの設定を行います</summary>
    Protected Sub KingakuAreaControl(Optional ByVal isCalc As Boolean = True)

        ' Stays Nothing, so IsUseShohizei below is always asked without a date.
        Dim targetDate As Date? = Nothing

        ' Either lookup may return Nothing, so every flag below checks for Nothing before reading
        ' ControlKbn.
        Dim kariSeikyuKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKariSeikyuKbn.DBValue.ToString) '借方請求区分
        Dim kashiSeikyuKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKashiSeikyuKbn.DBValue.ToString)    '貸方請求区分

        ' Also decides at the end whether the extended description is kept or emptied.
        Dim isKaribaraiShohizeiControle As Boolean = False              '借方・貸方いずれかの請求区分の制御区分が"1"の場合True
        If (kariSeikyuKbn IsNot Nothing AndAlso kariSeikyuKbn.ControlKbn = "1") _
            OrElse (kashiSeikyuKbn IsNot Nothing AndAlso kashiSeikyuKbn.ControlKbn = "1") Then
            isKaribaraiShohizeiControle = True
        End If
        Dim isKaribaraiKazeiKbnControle As Boolean = False    '借方・貸方いずれかの請求区分の制御区分が"2"の場合True
        If (kariSeikyuKbn IsNot Nothing AndAlso kariSeikyuKbn.ControlKbn = "2") _
            OrElse (kashiSeikyuKbn IsNot Nothing AndAlso kashiSeikyuKbn.ControlKbn = "2") Then
            isKaribaraiKazeiKbnControle = True
        End If
        ' Despite its name, this is True when either side alone has input class "2".
        Dim isKariKashiBothGenzei As Boolean = False    '借方・貸方いずれかの入力区分が"2"の場合True
        If uclKariInputKbn.DBValue.Equals("2") OrElse uclKashiInputKbn.DBValue.Equals("2") Then
            isKariKashiBothGenzei = True
        End If
        ' Only evaluated when no side has "2", so "2" wins. For example, debit "1" with credit "2"
        ' sets only the flag above, never this one.
        Dim isKariKashiOneIsGenzei As Boolean = False
        If isKariKashiBothGenzei = False Then
            If uclKariInputKbn.DBValue.Equals("1") OrElse uclKashiInputKbn.DBValue.Equals("1") Then
                isKariKashiOneIsGenzei = True
            End If
        End If

        ' Every branch below sets ViewOnly, TabStop and the zero display format of the tax field
        ' as a group, so a new branch must set all three to avoid keeping the previous state.
        If IsUseShohizei(targetDate) Then
            If isKariKashiBothGenzei OrElse isKariKashiOneIsGenzei OrElse isKaribaraiKazeiKbnControle Then
                ' NullReplace.NInt turns an empty tax class into an integer so it can be looked up
                ' in KazeiKbnKamotsuList.
                Dim isKariKamotsu As Boolean = KazeiKbnKamotsuList.Contains(NullReplace.NInt(uclKariKazeiKbn.DBValue)) '借方課税区分が対象の場合True
                Dim isKashiKamotsu As Boolean = KazeiKbnKamotsuList.Contains(NullReplace.NInt(uclKashiKazeiKbn.DBValue)) '貸方課税区分が対象の場合True
                ' A listed tax class, or 99, on either side locks the tax field even when control
                ' class "2" or an input class applies, because this test comes first.
                If (isKariKamotsu OrElse isKashiKamotsu) OrElse _
                        ((uclKariKazeiKbn.DBValue).Equals(CType(99, Decimal)) OrElse (uclKashiKazeiKbn.DBValue).Equals(CType(99, Decimal))) Then
                    '消費税額入力項目を使用不可（ビュー、タブ制御）・内容クリア
                    txtShohizeigaku.ViewOnly = True
                    txtShohizeigaku.TabStop = False
                    txtShohizeigaku.DisplayFormat.Zero = ""
                    Me.epdShohizeigaku.Clear()
                    txtZeinukiKingaku.Visible = False
                    txtZeinukiKingaku.DBValue = DBNull.Value
                ElseIf isKaribaraiKazeiKbnControle AndAlso (isKariKashiBothGenzei OrElse isKariKashiOneIsGenzei) Then
                    '消費税額入力項目を使用可能（ビュー、タブ制御）・上書き可能
                    txtShohizeigaku.ViewOnly = False
                    ' Reached only when control class "2" is combined with input class "1" or "2".
                    ' It is the only branch that shows the tax-exclusive amount field.
                    txtShohizeigaku.UseOverWrite = True
                    txtShohizeigaku.TabStop = True
                    txtShohizeigaku.DisplayFormat.Zero = "0"
                    ' The error provider is used only as an on-screen note that the tax amount may
                    ' be overwritten. The negative padding pulls the icon over the field's
                    ' top-left corner.
                    Me.epdShohizeigaku.SetError(txtShohizeigaku, "上書き可能です。")
                    Me.epdShohizeigaku.SetIconAlignment(txtShohizeigaku, ErrorIconAlignment.TopLeft)
                    Me.epdShohizeigaku.SetIconPadding(Me.txtShohizeigaku, -14)

                    '税抜金額欄を表示
                    txtZeinukiKingaku.Visible = True
                    ' Moves the amount text to the top with a larger top margin. The check after
                    ' the branches restores the middle alignment once the tax-exclusive field is
                    ' hidden again.
                    txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
                    txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 4, 1)
                ElseIf isKariKashiOneIsGenzei Then
                    ' The tax field is editable here only if the tax-line entry is omitted. For a
                    ' new entry, with no current voucher, this comes from the basic-info setting;
                    ' otherwise it comes from the current voucher.
                    Dim isZeigakuDenpyoUnsanyo As Boolean = False
                    If CurrentShiwakeDenpyo Is Nothing AndAlso BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn = True Then
                        isZeigakuDenpyoUnsanyo = True
                    ElseIf CurrentShiwakeDenpyo IsNot Nothing AndAlso CurrentShiwakeDenpyo.IsZeigakuDenpyoOmit Then
                        isZeigakuDenpyoUnsanyo = True
                    End If

                    If isZeigakuDenpyoUnsanyo Then
                        '消費税額入力項目を使用可能（ビュー、タブ制御）
                        txtShohizeigaku.ViewOnly = False
                        txtShohizeigaku.UseOverWrite = False
                        txtShohizeigaku.TabStop = True
                        txtShohizeigaku.DisplayFormat.Zero = "0"
                    Else
                        '消費税額入力項目を使用不可（ビュー、タブ制御）
                        txtShohizeigaku.ViewOnly = True
                        txtShohizeigaku.TabStop = False
                        txtShohizeigaku.DisplayFormat.Zero = ""
                    End If
                    ' Both outcomes clear the overwrite note that the branch above may have left.
                    Me.epdShohizeigaku.Clear()
                    '税抜金額欄を非表示・内容クリア
                    txtZeinukiKingaku.Visible = False
                    txtZeinukiKingaku.DBValue = DBNull.Value
                Else
                    '消費税額入力項目を使用可能（ビュー、タブ制御）・上書き可能
                    txtShohizeigaku.ViewOnly = False
                    ' Reached when input class "2" applies without control class "2", or when
                    ' control class "2" applies with neither input class "1" nor "2". Overwrite is
                    ' allowed but the tax-exclusive field stays hidden.
                    txtShohizeigaku.UseOverWrite = True
                    txtShohizeigaku.TabStop = True
                    txtShohizeigaku.DisplayFormat.Zero = "0"
                    Me.epdShohizeigaku.SetError(txtShohizeigaku, "上書き可能です。")
                    Me.epdShohizeigaku.SetIconAlignment(txtShohizeigaku, ErrorIconAlignment.TopLeft)
                    Me.epdShohizeigaku.SetIconPadding(Me.txtShohizeigaku, -14)
                    '税抜金額欄を非表示・内容クリア
                    txtZeinukiKingaku.Visible = False
                    txtZeinukiKingaku.DBValue = DBNull.Value
                End If
            Else
                '消費税額入力項目を使用不可（ビュー、タブ制御）・内容クリア
                txtShohizeigaku.ViewOnly = True
                txtShohizeigaku.TabStop = False
                txtShohizeigaku.DisplayFormat.Zero = ""
                Me.epdShohizeigaku.Clear()
                '税抜金額欄を非表示・内容クリア
                txtZeinukiKingaku.Visible = False
                txtZeinukiKingaku.DBValue = DBNull.Value
            End If
        Else
            '消費税額入力項目を使用不可（ビュー、タブ制御）・内容クリア
            txtShohizeigaku.ViewOnly = True
            txtShohizeigaku.TabStop = False
            txtShohizeigaku.DisplayFormat.Zero = ""
            Me.epdShohizeigaku.Clear()
            '税抜金額欄を非表示・内容クリア
            txtZeinukiKingaku.Visible = False
            txtZeinukiKingaku.DBValue = DBNull.Value
        End If

        ' Skipped while the form is not visible, and only applied when the alignment differs, so
        ' an unchanged layout is not reassigned.
        If Me.Visible AndAlso Not txtZeinukiKingaku.Visible Then
            If txtKingaku.TextVAlign <> GrapeCity.Win.Input.AlignVertical.Middle Then
                txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
                txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
            End If
        End If

        ' Drops any special-case name written earlier once neither side has control class "1". For
        ' this reason SetInvoiceTokurei sets the text only after calling this method.
        If isKaribaraiShohizeiControle = False Then
            txtKakuchoTekiyo.Text = ""
        End If

        '消費税額の再計算
        If isCalc Then
            ' With isCalc False, a caller can change the layout without recalculating the tax
            ' amount.
            CalcShohizeigaku(False)
        End If

    End Sub

#End Region

#Region "インボイス特例"

    ''' <summary>特例情報設定処理</summary>
    ''' <param name="value">値</param>
    ''' <remarks>請求区分に特例を設定した場合、拡張摘要欄にセットする。</remarks>
    Public Overrides Sub SetInvoiceTokurei(value As String)

        ' 課税区分データを取得
        Dim kariKazei As Zai.Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                    UserContext.Komonsaki.NaibuID,
                                                                                                                                    NullReplace.NInt(uclKariKazeiKbn.DBValue))
        ' Both lookups use the user's office ID, the client's internal ID and the tax class as an
        ' integer. A miss leaves Nothing, which the test below treats as not billing-valid.
        Dim kashiKazei As Zai.Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                    UserContext.Komonsaki.NaibuID,
                                                                                                                                    NullReplace.NInt(uclKashiKazeiKbn.DBValue))

        ' 借方・貸方いずれかの課税区分が請求有効の場合
        If (kariKazei IsNot Nothing AndAlso kariKazei.SeikyuYukoKbn) _
            OrElse (kashiKazei IsNot Nothing AndAlso kashiKazei.SeikyuYukoKbn) Then

            ' Becomes True only when a side already has, or has just been given, the control class
            ' "1" billing class. Only then is value written to the extended description.
            Dim isSeikyu As Boolean = False

            ' 借方・貸方の請求区分データを取得
            Dim seikyuData As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = uclKariSeikyuKbn.DBValue.ToString)
            ' A missing billing class is replaced by an empty data object, so the control-class
            ' checks below never meet Nothing.
            Dim kariGenzeiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(seikyuData Is Nothing, New Zai.Fw.Data.ZaiFwSeikyuKbnData, seikyuData)
            seikyuData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = uclKashiSeikyuKbn.DBValue.ToString)
            Dim kashiGenzeiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(seikyuData Is Nothing, New Zai.Fw.Data.ZaiFwSeikyuKbnData, seikyuData)

            ' 制御区分が"1"の請求区分データを取得
            Dim tokureiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.ControlKbn = "1")
            ' The first billing class with control class "1" is used for both sides. If none is
            ' defined, nothing is changed and the description is not touched.
            If tokureiSeikyu IsNot Nothing Then

                ' If either side already has control class "1", no billing class is changed; only
                ' the description is set.
                If kariGenzeiSeikyu.ControlKbn = "1" OrElse kashiGenzeiSeikyu.ControlKbn = "1" Then
                    isSeikyu = True
                Else
                    ' 借方の課税区分が請求有効で、制御区分が"0"の請求区分の場合
                    If kariKazei IsNot Nothing AndAlso kariKazei.SeikyuYukoKbn AndAlso kariGenzeiSeikyu IsNot Nothing AndAlso kariGenzeiSeikyu.ControlKbn = "0" Then
                        '借方特例設定
                        uclKariSeikyuKbn.DBValue = tokureiSeikyu.SeikyuKbn
                        ' Re-run after each switch so the tax fields follow the new class. Because
                        ' a side now has control class "1", the call does not empty the extended
                        ' description. If both sides switch, the method runs twice.
                        KingakuAreaControl()
                        SetSeikyuKbnBackColor(uclKariSeikyuKbn)
                        isSeikyu = True
                    End If

                    ' 貸方の課税区分が請求有効で、制御区分が"0"の請求区分の場合
                    If kashiKazei IsNot Nothing AndAlso kashiKazei.SeikyuYukoKbn AndAlso kashiGenzeiSeikyu IsNot Nothing AndAlso kashiGenzeiSeikyu.ControlKbn = "0" Then
                        '貸方特例設定
                        uclKashiSeikyuKbn.DBValue = tokureiSeikyu.SeikyuKbn
                        KingakuAreaControl()
                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn)
                        isSeikyu = True
                    End If
                End If
            End If

            ' Written last, after every KingakuAreaControl call has finished, so none of them can
            ' clear it.
            If isSeikyu Then
                txtKakuchoTekiyo.Text = value
            End If
        End If
    End Sub

#End Region

#Region "請求区分背景色設定"

    ''' <summary>請求区分コントロール変更時背景色制御</summary>
    ''' <param name="target">請求区分コントロール</param>
    ''' <param name="errTxt">エラー表示テキスト</param>
    Protected Sub SetSeikyuKbnBackColor(target As Object, Optional errTxt As String = "")

        ' When ShiwakeColor is anything but "0", this method leaves the background and the
        ' control's own error state alone and only updates the error provider.
        Dim isSep As Boolean = Not (ShiwakeInputBaseDataHolder.ShiwakeColor = "0")

        ' target must be a ZaiFwSwSeikyuKbnTextEditor, otherwise CType throws.
        Dim seikyuKbnK As ZaiFwSwSeikyuKbnTextEditor = CType(target, ZaiFwSwSeikyuKbnTextEditor)

        Dim kariSeiKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbnK.DBValue.ToString)
        ' An unknown code becomes an empty data object, so the colour and expiry checks below run
        ' on its default values.
        Dim kariSeiKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(kariSeiKbnData Is Nothing, New Zai.Fw.Data.ZaiFwSeikyuKbnData, kariSeiKbnData)

        ' The default colour comes from the field's input setting. It is kept for control classes
        ' other than "1", "2" and "3".
        Dim backColor As Color = GetSkipColor(GetInputSettei(target))
        If kariSeiKbn IsNot Nothing Then

            ' Yellow for "1", orange for "2", yellow-green for "3".
            If isSep = False Then
                If kariSeiKbn.ControlKbn = "1" Then
                    backColor = Color.FromArgb(255, 255, 0)
                ElseIf kariSeiKbn.ControlKbn = "2" Then
                    backColor = Color.FromArgb(255, 140, 0)
                ElseIf kariSeiKbn.ControlKbn = "3" Then
                    backColor = Color.FromArgb(154, 205, 50)
                End If
            End If

            ' Any target other than the debit editor uses the credit-side provider.
            Dim epdC As ErrorProvider = If(target Is uclKariSeikyuKbn, epdKariSeikyuKbn, epdKashiSeikyuKbn)

            ' 経過措置の場合
            If kariSeiKbn.UseOutSide <= ValidDate Then
                errTxt = "期間を過ぎた経過措置です。" & vbCrLf & "確認してください。"
            End If

            ' The expiry message replaces any errTxt passed in. Clear runs before SetError so an
            ' old message never stays next to the new one.
            If errTxt <> "" Then
                epdC.Clear()
                epdC.SetError(seikyuKbnK, errTxt)
                epdC.SetIconAlignment(seikyuKbnK, ErrorIconAlignment.TopLeft)
                epdC.SetIconPadding(seikyuKbnK, -3)
            Else
                epdC.Clear()
            End If
        End If

        ' Clears the editor's own error state before setting the colour, so the billing-class
        ' colour is the one shown.
        If isSep = False Then

            If seikyuKbnK.IsError Then
                seikyuKbnK.ClearError()
            End If

            ' Assigned even when it equals the current colour.
            seikyuKbnK.BackColor = backColor

        End If

    End Sub

    ''' <summary>請求区分入力チェック</summary>
    ''' <param name="status">請求管理区分</param>
    ''' <returns>True、False</returns>
    Protected Function CheckSeikyuKbnControlKbn(status As SeikyuControlKbn) As Boolean

        ' A missing class on either side becomes an empty object, so a blank side simply does not
        ' match.
        Dim kariSeiKbnData As Zai.Fw.Data.ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKariSeikyuKbn.DBValue.ToString)
        Dim kariSeiKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(kariSeiKbnData Is Nothing, New Zai.Fw.Data.ZaiFwSeikyuKbnData, kariSeiKbnData)

        Dim kashiSeiKbnData As Zai.Fw.Data.ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKashiSeikyuKbn.DBValue.ToString)
        Dim kashiSeiKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = If(kashiSeiKbnData Is Nothing, New Zai.Fw.Data.ZaiFwSeikyuKbnData, kashiSeiKbnData)

        ' The enum is compared through its integer value as a string. A status with value 2
        ' matches ControlKbn "2" on either side.
        If kariSeiKbn.ControlKbn = CStr(CInt(status)) OrElse kashiSeiKbn.ControlKbn = CStr(CInt(status)) Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region "適用 特例名設定"

    ''' <summary>制御区分が「1」の請求区分を選択時に拡張摘要に特例名を設定する</summary>
    ''' <param name="seikyuKbn">請求区分</param>
    ''' <param name="tokureiName">特例名</param>
    Private Sub SetTekiyoTokureiName(ByVal seikyuKbn As String, tokureiName As String)
        ' Does nothing if the class is unknown, is not control class "1", or tokureiName is empty.
        ' In those cases any existing extended description is left as it is.
        Dim seikyuKbnRow As Zai.Fw.Data.ZaiFwSeikyuKbnData = GetSeikyuKbnData(seikyuKbn)

        If seikyuKbnRow IsNot Nothing Then
            If seikyuKbnRow.ControlKbn = "1" Then
                If tokureiName <> String.Empty Then
                    txtKakuchoTekiyo.Text = tokureiName
                End If
            End If
        End If
    End Sub

#End Region

#Region "インボイス関連"

    ''' <summary>請求区分の設定</summary>
    ''' <param name="invoiceNumber">登録番号</param>
    ''' <param name="isKarikata">借方フラグ</param>
    ''' <param name="isKashikata">貸方フラグ</param>
    ''' <param name="rowTorihikisaki">取引先情報行データ</param>
    ''' <param name="webResult">インボイス検索結果</param>
    Protected Sub CheckShiwakeInvoice(invoiceNumber As String, isKarikata As Boolean, isKashikata As Boolean, rowTorihikisaki As CmmTorihikisakiData.M_CmmTorihikisakiRow,
                                      webResult As WebInvoiceNumberResult)
        ' kikan is worked out from the business partner's stored invoice data at ValidDate. It is
        ' used when the web lookup gives no usable answer.
        Dim kikan As Integer = CheckTorihikisakiInvoiceNumber(rowTorihikisaki, ValidDate)
        Select Case webResult.Result
            Case -1
                ' HTTP通信異常
                ' インボイスチェックを実施しなかったケースであり、請求区分の設定も実施できない。処理終了
            Case 0, 1
                ' Result 0 counts as a qualified invoice issuer and 1 as not. Both use the lookup
                ' itself to build the description text.
                Dim isSeikyu As Boolean = (webResult.Result = 0)

                ' [適用の先頭にセットするテキスト]
                Dim tekiyoFirstText As String = GetTorihikisakiInvoiceTipText(isSeikyu, invoiceNumber, webResult, kikan)

                ' 税率判定
                SetTorihikisakiSeikyuKbn(isSeikyu, isKarikata, isKashikata, webResult, kikan, tekiyoFirstText)
            Case Else
                ' For any other result, only kikan 0 or 1 continues. For example, kikan 2 returns
                ' without changing either billing class.
                Select Case kikan
                    Case 0, 1
                        ' 処理継続

                    Case Else
                        ' 処理終了
                        Return
                End Select
                '国税庁の情報が取得できない場合、取引先情報の内容で設定

                ' 税率判定
                Dim isSeikyu As Boolean = (kikan = 0)
                ' [適用の先頭にセットするテキスト]
                Dim tekiyoFirstText As String = String.Empty
                ' For result 7 the description text stays empty. Otherwise it warns that the
                ' National Tax Agency data could not be read, followed by the error message in
                ' brackets, or a single space if there is none.
                If webResult.Result <> 7 Then
                    tekiyoFirstText = "国税庁の適格請求書発行事業者情報が取得できず、取引先情報の発行事業者情報の内容で設定されています。" & vbCrLf & "適時確認してください。" & If(webResult.ErrorMessage <> String.Empty, String.Format("[{0}]", webResult.ErrorMessage), " ")
                End If
                SetTorihikisakiSeikyuKbn(isSeikyu, isKarikata, isKashikata, webResult, kikan, tekiyoFirstText)
        End Select

    End Sub

#End Region


#End Region

#Region "<< View制御 >>"

    ''' <summary>適用入力表示</summary>
    Private Sub ShowTekiyoInput()
        ' Using disposes the dialog once it closes, whatever the result.
        Using frmTekiyo As New frmZaiSwTekiyoInput()
            ' The entry target depends on which guide is currently embedded: 1 for the key guide,
            ' 2 for the code guide, 0 otherwise. The key is passed only when the key guide has a
            ' selected header row.
            If CurrentImplantGuide Is KeyTekiyoGuide Then
                'キー適用
                frmTekiyo.TekiyoEntrySaki = 1
                'キー適用コードセット
                If KeyTekiyoGuide.GetSelectRow_Header() IsNot Nothing Then
                    frmTekiyo.KeyTekiyoKey = KeyTekiyoGuide.GetSelectRow_Header().KeyTekiyoKey
                End If
            ElseIf CurrentImplantGuide Is CodeTekiyoGuide Then
                'コード適用
                frmTekiyo.TekiyoEntrySaki = 2
            Else
                'その他
                frmTekiyo.TekiyoEntrySaki = 0
            End If
            '起動ウィンドウ区分
            frmTekiyo.InputWindowKbn = 0
            '科目内部ID
            frmTekiyo.KamokuNaibuID1 = uclKariKamokuCode.GetKamokuNaibuID()
            frmTekiyo.KamokuNaibuID2 = uclKashiKamokuCode.GetKamokuNaibuID()
            '適用
            frmTekiyo.Tekiyo = uclTekiyo.Text
            '適用フリガナ
            Dim furigana As String = uclTekiyo.GetFurigana.Replace(Environment.NewLine, String.Empty)
            ' Line breaks are removed first, then Strings.MidB cuts from position 1 with length
            ' 10. This way the breaks do not count toward the cut.
            furigana = Jalnorex.Ixvorio.Framework.Library.Strings.MidB(furigana, 1, 10)
            frmTekiyo.Furigana = furigana
            frmTekiyo.KariukeShohizeiNaibuID = KariukeShohizeiNaibuID       '仮受消費税内部ＩＤ
            frmTekiyo.KaribaraiShohizeiNaibuID = KaribaraiShohizeiNaibuID   '仮払消費税内部ＩＤ
            ' Only after OK is the guide for the updated description type reloaded from the
            ' database. Any other type reloads nothing.
            If FormController.Instance.ShowDialog(frmTekiyo, Me, Nothing) = DialogResult.OK Then
                Select Case frmTekiyo.UpdatetekiyoType
                    Case frmZaiSwTekiyoInput.TekiyoKbn.Renso '連想
                        RensoTekiyoGuide.GetDBtoGuideData()
                    Case frmZaiSwTekiyoInput.TekiyoKbn.Key 'キー
                        KeyTekiyoGuide.GetDBtoGuideData()
                    Case frmZaiSwTekiyoInput.TekiyoKbn.Code 'コード
                        CodeTekiyoGuide.GetDBtoGuideData()
                End Select
            End If
        End Using
    End Sub

    ''' <summary>フォーカス移動時の色指示</summary>
    Protected Overridable Sub ShowColorShiji()

    End Sub

#End Region

#Region "<< ValidatingイベントArgsデータ取得 >>"

#End Region

#Region "<< キー制御 >>"

#End Region

#Region "<< データアクセス：検索 >>"

#End Region

#Region "ファンクション制御"

#End Region

#Region "<< 仕訳一覧、入力エリアのチェック >>"

    ''' <summary>仕訳一覧、入力エリアのチェック</summary>
    Protected Overridable Sub CheckShiwakeListAndInputArea()

    End Sub

#End Region

#Region "<< 仕訳スタッカー呼出 >>"

    ''' <summary>仕訳スタッカー呼び出し時に選択データの表示を行う処理</summary>
    Protected Overrides Sub CallShiwakeStacker(Optional ByVal selects As List(Of Integer) = Nothing)
        ' When JishoInyoKbn is True, nothing is loaded and only the first input control is
        ' selected.
        If Not JishoInyoKbn Then
            '伝票番号が設定されていない場合は先頭の入力コントロールを選択
            If (selects Is Nothing AndAlso Me.uclShiwakeStackerEditor.GetNumber().Count = 0) OrElse
                (selects IsNot Nothing AndAlso selects.Count = 0) Then
                ' With no explicit selection the editor's numbers are used; an empty list of
                ' either kind loads nothing.
                SelectFirstInputControl()
                Exit Sub
            End If
            ' An explicit selects list takes precedence over the numbers typed into the stacker
            ' editor.
            Call MakeSiwakeStackerData(ShiwakeStackerGuide.GetSelectRow(If(selects Is Nothing, Me.uclShiwakeStackerEditor.GetNumber(), selects)))
            JishoDenpyoNumberNumbering = Me.uclShiwakeStackerEditor.DenpyoNumberNumbering
            ChangeImplantGuideArea(False)
            ' The base panel gets focus before the input area is redrawn for CurrentDenpyoIndex.
            ' Focus then moves to the amount field.
            pnlBaseInput.Focus()
            ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, False)
            txtKingaku.Focus()
            Me.uclShiwakeStackerEditor.Text = String.Empty
            pnlShiwakeJisho.Visible = False
            pnlShiwakeStacker.Visible = False
            ' The stacker panels are hidden and the editor text is cleared, so the next call
            ' starts empty. Shift+F2 becomes 引用スキップ and Shift+F3 is cleared.
            SetFunction(FunctionType.SF2Key, "引用スキップ")
            ClearFunction(FunctionType.SF3Key)
        Else
            SelectFirstInputControl()
        End If
    End Sub

#End Region

#Region "<< 決算チェック >>"

    ''' <summary>決算チェック</summary>
    Private Sub KessanKbnChange()

        Dim denpyoData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CurrentShiwakeDenpyo
        ' Only in add, edit or insert mode, and only for a new entry or one whose voucher is not
        ' marked deleted.
        If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Edit OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
            If denpyoData Is Nothing OrElse (denpyoData IsNot Nothing AndAlso denpyoData.DeleteKbn = False) Then
                ' No change is made when the month's calculated value is 13.
                If txtDenpyoDateMonth.CalculateValue <> 13 Then
                    ' Toggles the marker: "決" becomes empty and any other text, including empty,
                    ' becomes "決".
                    If txtKessanKbn.Text = "決" Then
                        txtKessanKbn.Text = String.Empty
                    Else
                        txtKessanKbn.Text = "決"
                    End If
                End If
            End If
        End If
    End Sub

#End Region

#Region "<< データアクセス：保存 >>"

#End Region

#Region "<< 補助関数 >>"

    ''' <summary>次のデータのインデックスを取得する</summary>
    ''' <param name="index">現在のインデックス</param>
    ''' <param name="isForward">順方向ならTrue、逆ならFalse</param>
    ''' <returns>次のインデックス</returns>
    Protected Overridable Function GetNextShiwakeIndex(ByVal index As Integer, ByVal isForward As Boolean) As Integer

        ' Steps one entry forward or back from index.
        Dim searchIndex As Integer = index + If(isForward, 1, -1)
        ' Returns -1 for any step outside 0 to Count-1. For example, with 5 rows, 4 forward and 0
        ' backward both give -1, and 2 forward gives 3. An empty view always gives -1.
        If 0 > searchIndex OrElse searchIndex > Me.ShiwakeDataView.Count - 1 Then
            Return -1
        End If

        Return searchIndex
    End Function

#End Region

End Class
