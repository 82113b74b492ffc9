' 仕訳入力(財務2): 取引先の登録番号判定(.18.vb の CheckShiwakeInvoice)から請求区分を設定する
Partial Public Class frmZaiSwZaimu2InputBase

    ''' <summary>登録番号の判定結果から借方・貸方の請求区分を設定</summary>
    ''' <param name="isSeikyu">適格請求書発行事業者でない(GetTorihikisakiInvoiceTipText の isNoInvoice と同じ判定)</param>
    ''' <param name="isKarikata">借方を設定する</param>
    ''' <param name="isKashikata">貸方を設定する</param>
    ''' <param name="webResult">Web判定結果</param>
    ''' <param name="kikan">取引先情報の判定結果</param>
    ''' <param name="tipText">請求区分に表示するテキスト</param>
    ''' <remarks>
    ''' 発行事業者でない取引先では、通常の請求区分(制御区分"0")の側を経過措置の請求区分(制御区分"3")にする
    ''' (SetInvoiceTokurei と同じく、課税区分が請求有効の側だけ)。テキストは請求区分の表示(SetSeikyuKbnBackColor)に出す。
    ''' </remarks>
    Protected Sub SetTorihikisakiSeikyuKbn(ByVal isSeikyu As Boolean, ByVal isKarikata As Boolean, ByVal isKashikata As Boolean,
                                           ByVal webResult As WebInvoiceNumberResult, ByVal kikan As Integer, ByVal tipText As String)
        ' Looked up once and shared by both sides; when no entry has control code "3", this is
        ' Nothing and neither side's value changes.
        Dim keikasochiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.ControlKbn = "3")
        If isKarikata Then
            SetTorihikisakiSeikyuKbn(uclKariKazeiKbn, uclKariSeikyuKbn, isSeikyu, keikasochiSeikyu, tipText)
        End If
        If isKashikata Then
            SetTorihikisakiSeikyuKbn(uclKashiKazeiKbn, uclKashiSeikyuKbn, isSeikyu, keikasochiSeikyu, tipText)
        End If
    End Sub

    Private Sub SetTorihikisakiSeikyuKbn(ByVal kazeiKbn As Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor, ByVal seikyuKbn As Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor, ByVal isSeikyu As Boolean,
                                         ByVal keikasochiSeikyu As Zai.Fw.Data.ZaiFwSeikyuKbnData, ByVal tipText As String)
        ' The tax row is keyed by the user's office, the client's internal ID and the tax code
        ' currently in this side's editor.
        Dim kazei As Zai.Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
                                                                                                                                UserContext.Komonsaki.NaibuID,
                                                                                                                                Framework.Library.NullReplace.NInt(kazeiKbn.DBValue))
        ' Returning here also skips SetSeikyuKbnBackColor, so a side with no tax row or an invalid
        ' one never shows tipText.
        If kazei Is Nothing OrElse Not kazei.SeikyuYukoKbn Then Return
        ' Matched by the code's string form; a code not in SeikyuKbnData yields Nothing, which the
        ' next test treats like control code "0".
        Dim current As Zai.Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbn.DBValue.ToString)
        ' Entries with any other control code, such as an existing "3", are kept as they are.
        If isSeikyu AndAlso keikasochiSeikyu IsNot Nothing AndAlso (current Is Nothing OrElse current.ControlKbn = "0") Then
            seikyuKbn.DBValue = keikasochiSeikyu.SeikyuKbn
            ' Runs only on this path, right after the value is replaced.
            KingakuAreaControl()
        End If
        ' Runs whether or not the value was replaced.
        SetSeikyuKbnBackColor(seikyuKbn, tipText)
    End Sub

End Class
