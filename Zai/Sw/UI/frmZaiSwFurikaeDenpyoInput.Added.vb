' 振替伝票入力: 金額欄の制御(.28.vb の KingakuAreaControl から)
Partial Public Class frmZaiSwFurikaeDenpyoInput

    ''' <summary>消費税額を上書き可能にし、税抜金額欄を表示する(財務2の仕訳入力 KingakuAreaControl の同じ場合と同じ表示)</summary>
    Private Sub ViewShohizei()
        ' Opens the consumption tax amount for typing, in overwrite mode, and puts it in the Tab
        ' order, so the tax can be entered instead of only shown.
        txtShohizeigaku.ViewOnly = False
        txtShohizeigaku.UseOverWrite = True
        txtShohizeigaku.TabStop = True
        txtShohizeigaku.DisplayFormat.Zero = "0"
        ' The error provider is used here as a marker icon carrying ZaiSwConst.MsgUwagaki on the
        ' tax field.
        epdShohizeigaku.SetError(txtShohizeigaku, ZaiSwConst.MsgUwagaki)
        epdShohizeigaku.SetIconAlignment(txtShohizeigaku, ErrorIconAlignment.TopLeft)
        ' The negative padding pulls the icon over the field's top-left corner instead of beside
        ' it.
        epdShohizeigaku.SetIconPadding(txtShohizeigaku, -14)
        txtZeinukiKingaku.Visible = True
        txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 4, 1)
    End Sub

    ''' <summary>情報ペイン(ShowInfoPanel)が表示されているか</summary>
    Private ReadOnly Property InfoPanelIsShown As Boolean
        Get
            Return Me.pnlInfo.Visible
        End Get
    End Property

    ''' <summary>引用中の辞書明細を入力欄に引用する(辞書引用中の ShowInputAreaByIndex が ConvertJishoMeisaiToTannitsuRow で入力欄に出す)</summary>
    Private Sub inyoJishoData()
        ' Redisplays the voucher at CurrentDenpyoIndex, so the quoted dictionary line goes through
        ' the normal input-area display path.
        Me.ShowInputAreaByIndex(Me.CurrentDenpyoIndex)
    End Sub

    ''' <summary>登録番号の判定結果から借方・貸方の請求区分を設定(財務2の仕訳入力 frmZaiSwZaimu2InputBase.SetTorihikisakiSeikyuKbn と同じ)</summary>
    ''' <param name="isSeikyu">適格請求書発行事業者でない(GetTorihikisakiInvoiceTipText の isNoInvoice と同じ判定)</param>
    Private Sub SetTorihikisakiSeikyuKbn(ByVal isSeikyu As Boolean, ByVal isKarikata As Boolean, ByVal isKashikata As Boolean,
                                         ByVal webResult As WebInvoiceNumberResult, ByVal kikan As Integer, ByVal tipText As String)
        ' This is the first billing kind whose ControlKbn is "3", or Nothing if none exists. With
        ' Nothing, neither side's billing kind changes, but the back colour is still set.
        Dim keikasochiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.ControlKbn = "3")
        ' The two sides are checked independently, so both can be updated in one call.
        If isKarikata Then
            SetTorihikisakiSeikyuKbn(uclKariKazeiKbn, uclKariSeikyuKbn, isSeikyu, keikasochiSeikyu, tipText)
        End If
        If isKashikata Then
            SetTorihikisakiSeikyuKbn(uclKashiKazeiKbn, uclKashiSeikyuKbn, isSeikyu, keikasochiSeikyu, tipText)
        End If
    End Sub

    Private Sub SetTorihikisakiSeikyuKbn(ByVal kazeiKbn As Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor, ByVal seikyuKbn As Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor, ByVal isSeikyu As Boolean,
                                         ByVal keikasochiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData, ByVal tipText As String)
        Dim kazei As Zai.Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                UserContext.Komonsaki.NaibuID,
                                                                                                                                Framework.Library.NullReplace.NInt(kazeiKbn.DBValue))
        ' An unknown tax category, or one where billing is not valid, returns before the back
        ' colour is set.
        If kazei Is Nothing OrElse Not kazei.SeikyuYukoKbn Then Return
        Dim current As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbn.DBValue.ToString)
        ' The value is replaced only when the current billing kind is unknown or has ControlKbn
        ' "0". For example, with isSeikyu True and a current ControlKbn of "0", the "3" entry is
        ' written in.
        If isSeikyu AndAlso keikasochiSeikyu IsNot Nothing AndAlso (current Is Nothing OrElse current.ControlKbn = "0") Then
            seikyuKbn.DBValue = keikasochiSeikyu.SeikyuKbn
            ' The amount area is rebuilt because the billing kind it depends on has just changed.
            KingakuAreaControl()
        End If
        SetSeikyuKbnBackColor(seikyuKbn, tipText)
    End Sub

    ''' <summary>資金区分の見出しを表示する。振替伝票入力には資金区分の見出しがないので、何もしない</summary>
    Private Sub DispShikinKbnTitle()
    End Sub

End Class
