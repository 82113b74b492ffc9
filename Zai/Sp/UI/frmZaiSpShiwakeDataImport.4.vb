' Normalises one imported journal-entry field value and copies it both into a typed import row and
' into two string arrays that hold the row's raw values for error display. The item name is
' matched in two passes. First the value is cleaned: code fields are zero-padded, the description
' keeps its leading spaces, and everything else is fully trimmed. Then a Select Case routes the
' cleaned value to its row column, cut to that column's width with MidB. The arrays are passed
' ByVal but are reference types, so the caller sees every element written here; errorImportData
' needs index 21 and errorShohizeiData needs index 7.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Partial Public Class frmZaiSpShiwakeDataImport
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' 削除フラグフィールド名称
    ''' </summary>
    Private Const DeleteKbnField As String = "削除フラグ"

    ''' <summary>
    ''' 伝票日付フィールド名称
    ''' </summary>
    Private Const DenpyoDateField As String = "年月日"

    ''' <summary>
    ''' 借方勘定科目フィールド名称
    ''' </summary>
    Private Const KariKamokuCodeField As String = "借方勘定科目コード"

    ''' <summary>
    ''' 貸方勘定科目フィールド名称
    ''' </summary>
    Private Const KashiKamokuCodeField As String = "貸方勘定科目コード"

    ''' <summary>
    ''' 金額フィールド名称
    ''' </summary>
    Private Const KingakuField As String = "金額"

    ''' <summary>
    ''' 借方仮受消費税フィールド名称
    ''' </summary>
    Private Const KariKariUkeShohizeiField As String = "借方仮受消費税"

    ''' <summary>
    ''' 借方仮払消費税フィールド名称
    ''' </summary>
    Private Const KariKariBaraiShohizeiField As String = "借方仮払消費税"

    ''' <summary>
    ''' 貸方仮受消費税フィールド名称
    ''' </summary>
    Private Const KashiKariUkeShohizeiField As String = "貸方仮受消費税"

    ''' <summary>
    ''' 貸方仮払消費税フィールド名称
    ''' </summary>
    Private Const KashiKariBaraiShohizeiField As String = "貸方仮払消費税"

    ''' <summary>
    ''' 特例法名称フィールド名称
    ''' </summary>
    Private Const TokureiNameField As String = "帳簿のみ保存の特例"

    ''' <summary>
    ''' 税額上書区分フィールド名称
    ''' </summary>
    Private Const IsZeigakuOverWriteField As String = "税額上書区分"

    ''' <summary>
    ''' 税抜仕訳省略区分フィールド名称
    ''' </summary>
    Private Const IsZeigakuDenpyoOmitField As String = "税抜仕訳省略区分"

    ''' <summary>
    ''' 摘要のサイズ（バイト）
    ''' </summary>
    Private Const TekiyoSize As Integer = 74

    ''' <summary>
    ''' 確認マークのカラムインデックス
    ''' </summary>
    Private Const KakuninMarkColumn As Integer = 14

    ''' <summary>
    ''' 借方仮払消費税のカラムインデックス
    ''' </summary>
    Private Const KariKariBaraiShohizeiColumn As Integer = 19

    ''' <summary>
    ''' 仕訳インポートデフォルト補助コード
    ''' </summary>
    Private Const DefaultHojoCode As String = "   "

    ''' <summary>
    ''' 仕訳項目のデフォルトデータ設定を行う
    ''' </summary>
    ''' <param name="rowImport">仕訳伝票インポート行データクラス</param>
    ''' <param name="importItem">インポート項目</param>
    ''' <param name="importData">インポートデータ</param>
    ''' <param name="errorImportData">エラー行データ設定配列</param>
    ''' <param name="errorShohizeiData">エラー消費税データ設定配列</param>
    Private Sub SetShiwakeDefaultData(ByVal rowImport As Data.CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow,
                                    ByVal importItem As String,
                                    ByVal importData As String,
                                    ByVal errorImportData() As String,
                                    ByVal errorShohizeiData() As String,
                                    Optional ByVal isSeikyuKbn As Boolean = False)
        ' Sub-account and department codes are neither trimmed nor padded with spaces here; they
        ' only get zero-padding, so a value such as " 5" stays as it is.
        If importItem.Equals(KariHojoCodeField) OrElse
           importItem.Equals(KashiHojoCodeField) OrElse
           importItem.Equals(KariBumonCodeField) OrElse
           importItem.Equals(KashiBumonCodeField) Then
            ' IsNumeric rejects an empty string, so empty codes skip padding and fall through to
            ' the default or null handling below.
            If IsNumeric(importData) AndAlso
                InStr(importData, " ") = 0 AndAlso
                Len(importData) < 3 Then
                ' Short numeric codes are padded to three digits, so "7" becomes "007" and "12"
                ' becomes "012". Values of three or more characters are kept unchanged.
                importData = String.Format("{0:000}", CInt(importData))
            End If
        Else
            ' The description only loses trailing whitespace, so intentional leading spaces
            ' survive into the stored text.
            If importItem.Equals(TekiyoField) Then
                importData = importData.TrimEnd
            Else
                ' All other fields are fully trimmed, so a value of only spaces becomes empty and
                ' takes the empty-value branches below.
                importData = importData.Trim
            End If
        End If

        ' This match uses the trimmed item name, while the normalisation above compared the
        ' untrimmed name. An item name with stray spaces therefore skips padding or trimming but
        ' still lands in its case here. Names that match no case are silently ignored.
        Select Case importItem.Trim
            Case DeleteKbnField
                ' Each errorImportData index is a fixed slot for the raw cleaned value, so an
                ' error row can show what the file actually contained.
                errorImportData(0) = importData
                rowImport.DeleteKbn = Strings.MidB(importData, 1, 1)
            Case DenpyoDateField
                errorImportData(1) = importData
                rowImport.DenpyoDate = Strings.MidB(importData, 1, 8)
            Case NaibuTorihikiKbnField
                errorImportData(4) = importData 'MOD 2020/01/23 輸入対応（選択以外も登録可能に）
                ' An empty value means False. Only a leading "1" or "0" sets the flag. Any other
                ' leading character leaves the row's current value untouched.
                If importData.Equals(String.Empty) Then
                    rowImport.NaibuTorihikiKbn = False
                ElseIf Strings.MidB(importData, 1, 1).Equals("1") Then
                    rowImport.NaibuTorihikiKbn = True
                ElseIf Strings.MidB(importData, 1, 1).Equals("0") Then
                    rowImport.NaibuTorihikiKbn = False
                End If
            Case KariKamokuCodeField
                errorImportData(5) = importData
                rowImport.KariKamokuCode = Strings.MidB(importData, 1, 4)
            Case KashiKamokuCodeField
                errorImportData(9) = importData
                rowImport.KashiKamokuCode = Strings.MidB(importData, 1, 4)
            Case KingakuField
                errorImportData(13) = importData
                Dim tempKingakuBites As Integer = 12
                ' Twelve characters are kept, plus one more when the value starts with a minus
                ' sign. For example, "-1234567890123" keeps "-123456789012", so a negative amount
                ' keeps as many digits as a positive one.
                If importData.StartsWith("-") Then
                    tempKingakuBites = tempKingakuBites + 1
                End If
                rowImport.Kingaku = Strings.MidB(importData, 1, tempKingakuBites)
            Case KessanKbnField
                errorImportData(2) = importData
                ' An empty closing-entry category defaults to "0" in both the error slot and the
                ' row, so neither one ends up blank.
                If importData.Equals(String.Empty) Then
                    errorImportData(2) = "0"
                    rowImport.KessanKbn = "0"
                Else
                    rowImport.KessanKbn = Strings.MidB(importData, 1, 1)
                End If
            Case DenpyoNumberField
                errorImportData(3) = importData
                ' An empty voucher number is stored as DB null rather than an empty string. The
                ' number column is set only when a value exists.
                If importData.Equals(String.Empty) Then
                    rowImport.SetDenpyoNumberNull()
                Else
                    rowImport.DenpyoNumber = Strings.MidB(importData, 1, 6) 'MOD 2019/07/05 対応No.723
                End If
            Case KariHojoCodeField
                errorImportData(6) = importData
                ' An empty sub-account code becomes DefaultHojoCode (three spaces) instead of
                ' null, unlike the department code, which is nulled.
                If importData.Equals(String.Empty) Then
                    rowImport.KariHojoCode = DefaultHojoCode
                Else
                    rowImport.KariHojoCode = Strings.MidB(importData, 1, 3)
                End If
            Case KariBumonCodeField
                errorImportData(7) = importData
                If importData.Equals(String.Empty) Then
                    rowImport.SetKariBumonCodeNull()
                Else
                    rowImport.KariBumonCode = Strings.MidB(importData, 1, 3)
                End If
            Case KariInputKbnField
                errorShohizeiData(0) = importData
                rowImport.KariInputKbn = Strings.MidB(importData, 1, 1)
            Case KariZeiritsuKbnField
                errorShohizeiData(1) = importData
                rowImport.KariZeiritsuKbn = Strings.MidB(importData, 1, 1)
            Case KariKazeiKbnField
                errorShohizeiData(2) = importData
                ' The taxation category is written to both arrays, because it appears in the tax
                ' error detail and in the general error row.
                errorImportData(8) = importData
                rowImport.KariKazeiKbn = Strings.MidB(importData, 1, 2)
            Case KariSeikyuKbnField
                errorShohizeiData(3) = importData
                errorImportData(16) = importData
                ' isSeikyuKbn picks the target column: a one-character category when True, or a
                ' two-character code when False (the default).
                If isSeikyuKbn Then
                    rowImport.KariSeikyuKbn = Strings.MidB(importData, 1, 1)
                Else
                    rowImport.KariSeikyuCode = Strings.MidB(importData, 1, 2)
                End If
            Case KashiHojoCodeField
                errorImportData(10) = importData
                If importData.Equals(String.Empty) Then
                    ' The credit side follows the same rule as the debit side: an empty
                    ' sub-account code gets the three-space default.
                    rowImport.KashiHojoCode = DefaultHojoCode
                Else
                    rowImport.KashiHojoCode = Strings.MidB(importData, 1, 3)
                End If
            Case KashiBumonCodeField
                errorImportData(11) = importData
                If importData.Equals(String.Empty) Then
                    rowImport.SetKashiBumonCodeNull()
                Else
                    rowImport.KashiBumonCode = Strings.MidB(importData, 1, 3)
                End If
            Case KashiInputKbnField
                errorShohizeiData(4) = importData
                rowImport.KashiInputKbn = Strings.MidB(importData, 1, 1)
            Case KashiZeiritsuKbnField
                errorShohizeiData(5) = importData
                rowImport.KashiZeiritsuKbn = Strings.MidB(importData, 1, 1)
            Case KashiKazeiKbnField
                errorShohizeiData(6) = importData
                errorImportData(12) = importData
                rowImport.KashiKazeiKbn = Strings.MidB(importData, 1, 2)
            Case KashiSeikyuKbnField
                errorShohizeiData(7) = importData
                ' Unlike the neighbouring cases, this slot comes from the named constant
                ' KashiSeikyuKbnColumn, so the caller's array must reach that index.
                errorImportData(KashiSeikyuKbnColumn) = importData
                If isSeikyuKbn Then
                    rowImport.KashiSeikyuKbn = Strings.MidB(importData, 1, 1)
                Else
                    rowImport.KashiSeikyuCode = Strings.MidB(importData, 1, 2)
                End If
            Case TekiyoField
                ' The description is the only field recorded in neither error array.
                If importData.Equals(String.Empty) Then
                    rowImport.SetTekiyoNull()
                Else
                    ' Tabs become single spaces before truncation. Without a newline the limit is
                    ' TekiyoSize minus 2, so 72; with vbNewLine present the full 74 is allowed.
                    rowImport.Tekiyo = Strings.MidB(Replace(importData, vbTab, Space(1)), 1, TekiyoSize - If(importData.IndexOf(vbNewLine) = -1, 2, 0))
                End If
            Case KakuninMarkField
                errorImportData(KakuninMarkColumn) = importData
                ' An empty confirmation mark becomes null. Otherwise its first two positions are
                ' kept, and the raw value goes to slot KakuninMarkColumn (14).
                If importData.Equals(String.Empty) Then
                    rowImport.SetKakuninMarkNameNull()
                Else
                    rowImport.KakuninMarkName = Strings.MidB(importData, 1, 2)
                End If
            Case InputStyleKbnField 'UPD 2020/01/23 輸入対応（未記入の場合は手入力の区分が自動でセットされるように）
                ' Only the exact values "1" or "2" are kept. Empty or any other input falls back
                ' to "0", and this field is not recorded in the error arrays.
                If importData.Equals(String.Empty) OrElse
                    (Not "1".Equals(importData) AndAlso Not "2".Equals(importData)) Then
                    rowImport.InputStyleKbn = "0"
                Else
                    rowImport.InputStyleKbn = Strings.MidB(importData, 1, 1)
                End If
            Case KariKariUkeShohizeiField
                ' All four consumption-tax amount fields below use the same 12-plus-sign width
                ' rule as the main amount. Their raw values go to slots 18 to 21.
                errorImportData(18) = importData
                Dim tempKariKariUkeShohizeiBites As Integer = 12
                If importData.StartsWith("-") Then
                    tempKariKariUkeShohizeiBites = tempKariKariUkeShohizeiBites + 1
                End If
                rowImport.KariKariUkeShohizei = Strings.MidB(importData, 1, tempKariKariUkeShohizeiBites)
            Case KariKariBaraiShohizeiField
                errorImportData(KariKariBaraiShohizeiColumn) = importData
                Dim tempKariKariBaraiShohizeiBites As Integer = 12
                If importData.StartsWith("-") Then
                    tempKariKariBaraiShohizeiBites = tempKariKariBaraiShohizeiBites + 1
                End If
                rowImport.KariKariBaraiShohizei = Strings.MidB(importData, 1, tempKariKariBaraiShohizeiBites)
            Case KashiKariUkeShohizeiField
                errorImportData(20) = importData
                Dim tempKashiKariUkeShohizeiBites As Integer = 12
                If importData.StartsWith("-") Then
                    tempKashiKariUkeShohizeiBites = tempKashiKariUkeShohizeiBites + 1
                End If
                rowImport.KashiKariUkeShohizei = Strings.MidB(importData, 1, tempKashiKariUkeShohizeiBites)
            Case KashiKariBaraiShohizeiField
                errorImportData(21) = importData
                Dim tempKashiKariBaraiShohizeiBites As Integer = 12
                If importData.StartsWith("-") Then
                    tempKashiKariBaraiShohizeiBites = tempKashiKariBaraiShohizeiBites + 1
                End If
                rowImport.KashiKariBaraiShohizei = Strings.MidB(importData, 1, tempKashiKariBaraiShohizeiBites)
            Case TokureiNameField
                errorImportData(15) = importData
                ' Unlike the other optional text fields, an empty special-rule name is stored as
                ' String.Empty rather than null.
                If importData.Equals(String.Empty) Then
                    rowImport.TokureiName = String.Empty
                Else
                    rowImport.TokureiName = Strings.MidB(importData, 1, 18)
                End If
            Case IsZeigakuOverWriteField
                ' Only the exact string "1" sets True. Empty, "0", or any other value yields
                ' False, and the value is not recorded in the error arrays.
                If importData.Equals("1") Then
                    rowImport.IsZeigakuOverWrite = True
                Else
                    rowImport.IsZeigakuOverWrite = False
                End If
            Case IsZeigakuDenpyoOmitField
                ' The same exact-"1" rule applies here. The flag is always written, so a previous
                ' True is cleared whenever the field is present.
                If importData.Equals("1") Then
                    rowImport.IsZeigakuDenpyoOmit = True
                Else
                    rowImport.IsZeigakuDenpyoOmit = False
                End If
        End Select
    End Sub

End Class
