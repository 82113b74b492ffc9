' Keeps a key list (shtTekiyoKey) and its detail grid (shtTekiyoKeyMeisai) in step with the
' in-memory typed tables tekiyoKeyData and tekiyoKeyMeisai, and turns detail combo cells between
' stored codes and display text. SetComboKbn writes codes into the grid as text, and GetKbn reads
' the text back into codes from the same lookup lists, so the two must stay inverse. KeyInputCheck
' validates an edited key against beforeChangeKeyTekiyoKey, the key text held when the row was
' entered. GetData then removes, adds or renames the key row, calls TekiyoKeyMeisaiSave to rebuild
' that key's details, and only then refreshes beforeChangeKeyTekiyoKey. CallShohizeiKbnLogic packs
' one detail row into the input for ZaiFw2ShohizeiKbnLogicGW and returns its default settings.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits TreePageBase2

#Region "定数"
    ' MSG
#End Region

#Region "メンバー"

#End Region

#Region "メソッド"
    ''' <summary>
    ''' Fills the display text of the detail row's combo columns from stored values, each by a
    ''' linear search in which the first match wins. An empty code clears its cell, but a non-empty
    ''' code with no match leaves the cell's previous text in place. For example, kariKashiKbn "1"
    ''' with an entry in rowKbnNameKariKashi whose KbnNameItemID is "1" shows that entry's
    ''' KbnNameItemName1.
    ''' </summary>
    Private Sub SetComboKbn(ByVal row As Integer,
                            ByVal zeiRitsuKbn As String,
                            ByVal kariKashiKbn As String,
                            ByVal inputKbn As String,
                            ByVal seikyuKbn As String,
                            ByVal tokureiName As String)
        ' Column indexes into shtTekiyoKeyMeisai. They must agree with the same constants in
        ' RowAddInsert, TekiyoKeyMeisaiSave and CallShohizeiKbnLogic. Column 3 is not set here.
        Const FwHaSKariKashi As Integer = 2        ' 借方/貸方
        Const FwHaSZeiritsuKbn As Integer = 4      ' 税率
        Const FwHaSNyuryokuKbn As Integer = 5      ' 入力
        Const FwHaSSeikyushoKbn As Integer = 6     ' 請求書区分
        Const FwHaSTokurei As Integer = 7          ' 特例

        Dim sTokureiName As String = tokureiName

        Dim i As Integer

        ' 税率区分
        If zeiRitsuKbn = String.Empty Then
            shtTekiyoKeyMeisai(FwHaSZeiritsuKbn, row).Text = String.Empty
        Else
            ' 税率区分を区分名に変換
            For i = 0 To zeiritsuList.Length - 1
                If zeiritsuList(i).ZeiritsuKbn = zeiRitsuKbn Then
                    ' Writes GetZeiritsuText(i), the same text GetKbn compares against, so a code
                    ' written here maps back to itself on save.
                    shtTekiyoKeyMeisai(FwHaSZeiritsuKbn, row).Text = GetZeiritsuText(i)
                    Exit For
                End If
            Next
        End If

        ' 借方/貸方
        If kariKashiKbn = String.Empty Then
            shtTekiyoKeyMeisai(FwHaSKariKashi, row).Text = String.Empty
        Else
            ' 貸借区分一覧より、区分値から名称設定
            For i = 0 To rowKbnNameKariKashi.Length - 1
                If rowKbnNameKariKashi(i).KbnNameItemID = kariKashiKbn Then
                    shtTekiyoKeyMeisai(FwHaSKariKashi, row).Text = rowKbnNameKariKashi(i).KbnNameItemName1
                    Exit For
                End If
            Next
        End If

        ' 入力区分
        If inputKbn = String.Empty Then
            shtTekiyoKeyMeisai(FwHaSNyuryokuKbn, row).Text = String.Empty
        Else
            ' 入力区分一覧より、区分値から名称設定
            For i = 0 To rowKbnNameInput.Length - 1
                If rowKbnNameInput(i).KbnNameItemID = inputKbn Then
                    shtTekiyoKeyMeisai(FwHaSNyuryokuKbn, row).Text = rowKbnNameInput(i).KbnNameItemName1
                    Exit For
                End If
            Next
        End If

        ' 請求書区分
        If seikyuKbn = String.Empty Then
            shtTekiyoKeyMeisai(FwHaSSeikyushoKbn, row).Text = String.Empty
        Else
            ' 請求書区分一覧より、区分値から名称設定
            Dim seikyuKbn2 As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbn)
            ' FirstOrDefault gives Nothing when no entry has this SeikyuKbn, and the cell then
            ' keeps its old text.
            If seikyuKbn2 IsNot Nothing Then
                shtTekiyoKeyMeisai(FwHaSSeikyushoKbn, row).Text = GetSeikyuKbnItemValue(seikyuKbn2)
            End If
        End If

        ' 特例
        Dim tokureiInfoRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(
            Function(X) X.TokureiName = sTokureiName)
        ' The special-case column is matched by TokureiName, not by a code, and unlike the other
        ' columns it is cleared whenever no row of M_ZaiInvoiceTokureiInfo has that name.
        If tokureiInfoRow IsNot Nothing Then
            ' 特例がある場合
            shtTekiyoKeyMeisai(FwHaSTokurei, row).Text = GetTokureiItemValue(tokureiInfoRow)
        Else
            ' 特例がない場合
            shtTekiyoKeyMeisai(FwHaSTokurei, row).Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Reverses SetComboKbn by turning display texts into codes, returned in the fixed order
    ''' KariKashi, Zeiritsu, Nyuryoku, Seikyu (indexes 0 to 3). A text with no match leaves its slot
    ''' String.Empty, which callers read as "leave unset". The special-case column is not handled
    ''' here.
    ''' </summary>
    Private Function GetKbn(ByVal kariKashi As String, ByVal zeiRitsu As String, ByVal input As String, ByVal seikyu As String) As String()

        Const FwHaKariKashiKbn As Integer = 0       ' 借方/貸方
        Const FwHaZeiritsuKbn As Integer = 1        ' 税率
        Const FwHaNyuryokuKbn As Integer = 2        ' 入力
        Const FwHaSeikyuKbn As Integer = 3          ' 請求書区分

        Dim sTokureiName As String = String.Empty


        ' Pre-filled with String.Empty so that unmatched slots are never Nothing, because
        ' TekiyoKeyMeisaiSave calls Equals on every slot.
        Dim sRtn As String() = New String(3) {String.Empty, String.Empty, String.Empty, String.Empty}
        Dim i As Integer

        ' 借方/貸方を区分値に変換
        For i = 0 To rowKbnNameKariKashi.Length - 1
            If kariKashi = rowKbnNameKariKashi(i).KbnNameItemName1 Then
                sRtn(FwHaKariKashiKbn) = rowKbnNameKariKashi(i).KbnNameItemID
                Exit For
            End If
        Next

        ' 税率を区分値に変換
        For i = 0 To zeiritsuList.Length - 1
            ' The text compared is rebuilt by GetZeiritsuText for each index, so it matches
            ' exactly what SetComboKbn put in the cell.
            If zeiRitsu = GetZeiritsuText(i) Then
                sRtn(FwHaZeiritsuKbn) = zeiritsuList(i).ZeiritsuKbn
                Exit For
            End If
        Next

        ' 入力を区分値に変換
        For i = 0 To rowKbnNameInput.Length - 1
            If input = rowKbnNameInput(i).KbnNameItemName1 Then
                sRtn(FwHaNyuryokuKbn) = rowKbnNameInput(i).KbnNameItemID
                Exit For
            End If
        Next

        ' The Seikyu text first goes through GetComboItemName, and that result is compared with
        ' GetSeikyuKbnItemValue of each entry. An empty result skips the lookup and leaves slot 3
        ' empty.
        sTokureiName = GetComboItemName(seikyu)
        If sTokureiName <> String.Empty Then
            Dim seikyuKbn As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) GetSeikyuKbnItemValue(x) = sTokureiName)
            If seikyuKbn IsNot Nothing Then
                sRtn(FwHaSeikyuKbn) = seikyuKbn.SeikyuKbn
            End If
        End If


        Return sRtn

    End Function

    ''' <summary>
    ''' 行Add時のSpread初期設定処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RowAddInsert(ByVal row As Integer)
        ' The column numbers match SetComboKbn's layout.
        Const FwHaSZeiritsuKbn As Integer = 4      ' 税率
        Const FwHaSNyuryokuKbn As Integer = 5      ' 入力
        Const FwHaSSeikyushoKbn As Integer = 6     ' 請求書区分

        ' With isShokiGrayOut set, SetKbnGrayOut decides the row's state. Otherwise the Zeiritsu
        ' and Nyuryoku cells are locked, and because the flag is False in this branch, the Seikyu
        ' cell ends up enabled before SetTokureiEnable handles the special-case cell.
        If isShokiGrayOut Then
            ' 課税区分のUseFlagがFalseの場合
            Call SetKbnGrayOut(row)
        Else
            ' 税率
            shtTekiyoKeyMeisai(FwHaSZeiritsuKbn, row).Enabled = False
            ' 入力
            shtTekiyoKeyMeisai(FwHaSNyuryokuKbn, row).Enabled = False
            ' 請求書区分
            shtTekiyoKeyMeisai(FwHaSSeikyushoKbn, row).Enabled = Not isShokiGrayOut
            ' 特例
            Call SetTokureiEnable(row)
        End If
    End Sub

    ''' <summary>
    ''' 範囲選択順を昇順に入れ替えます。
    ''' </summary>
    ''' <param name="selectRange">選択範囲</param>
    ''' <returns>入れ替え後選択範囲</returns>
    ''' <remarks></remarks>
    Private Function SortRange(ByVal selectRange() As GrapeCity.Win.ElTabelle.Range) As GrapeCity.Win.ElTabelle.Range()

        Dim wRange As GrapeCity.Win.ElTabelle.Range
        ' Insertion sort on TopRow that reorders the passed array in place and returns the same
        ' array. An empty or one-element array comes back unchanged. Example: TopRows 5, 2, 8
        ' become 2, 5, 8 after one swap at j = 1, and j = 2 stops at once because 8 >= 5.
        For j As Integer = 1 To selectRange.Length - 1
            For i As Integer = j To 1 Step -1
                ' Stopping on >= keeps ranges with equal TopRow in their original relative order.
                If selectRange(i).TopRow >= selectRange(i - 1).TopRow Then
                    Exit For
                End If
                wRange = selectRange(i)
                selectRange(i) = selectRange(i - 1)
                selectRange(i - 1) = wRange
            Next
        Next

        Return selectRange

    End Function

#End Region

#Region "ベースクラスオーバーライド"

    ''' <summary>摘要キーの入力内容をデータに反映します。</summary>
    Protected Overrides Function PageSave() As Boolean

        Call GetData()   ' データ取得

        ' The result does not depend on what GetData did, so the base class receives False on
        ' every call.
        Return False


    End Function
#End Region

#Region "摘要キー更新"

    ''' <summary>
    ''' Decides from beforeChangeKeyTekiyoKey and the active row's current text. An old non-blank
    ''' key with a now-blank cell removes the row, an old blank key with a non-blank cell adds a
    ''' row, and any other pair renames the row found by the old key. After the branch it always
    ''' calls TekiyoKeyMeisaiSave and then stores the active row's text as the new snapshot, so the
    ''' next call compares against this save.
    ''' </summary>
    Friend Sub GetData()

        Const FwHaTekiyokey As Integer = 0       ' 摘要キー

        ' 更新トランザクションがあった場合、ブランクで更新
        Dim row As Integer = shtTekiyoKey.ActivePosition.Row
        ' 比較前に文字列変換
        Dim editName As String = HenshuKeyTekiyoKey(beforeChangeKeyTekiyoKey)

        ' 削除処理
        If Not String.Empty.Equals(Trim(beforeChangeKeyTekiyoKey)) AndAlso String.Empty.Equals(Trim(shtTekiyoKey(FwHaTekiyokey, row).Text)) Then
            ' DBからの取得行があり、Spreadが空欄の場合 (削除処理)

            ' Spread上でラインからなくなった場合、dbから削除
            Dim dbTekiyoData As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", editName.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())

            ' DBが1件しかない前提で作っている。
            tekiyoKeyData.M_ZaiTekiyoKey.RemoveM_ZaiTekiyoKeyRow(dbTekiyoData(0))

        ElseIf String.Empty.Equals(Trim(beforeChangeKeyTekiyoKey)) AndAlso Not String.Empty.Equals(Trim(shtTekiyoKey(FwHaTekiyokey, row).Text)) Then
            ' DBからの取得行がなく、Spreadに値がある場合 (新規登録)

            ' Spread上で値がある行の場合
            Dim tekiyoItem As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select("", "KeyTekiyoNaibuID DESC"), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())

            ' The new KeyTekiyoNaibuID is one above the largest one present, read from the first
            ' row of a descending select; an empty table starts at 1. Example: existing IDs 1, 2
            ' and 5 give 6.
            Dim keyTNaibuID As Integer
            If tekiyoItem.Length = 0 Then
                ' 既存登録行がない場合
                keyTNaibuID = 1
            Else
                ' 既存登録行がある場合
                keyTNaibuID = tekiyoItem(0).KeyTekiyoNaibuID + 1
            End If

            ' JimushoID and NaibuID come from userContext, and the row is cast back to the typed
            ' row when it is added.
            Dim dbRowStatus As DataRow = tekiyoKeyData.M_ZaiTekiyoKey.NewM_ZaiTekiyoKeyRow
            dbRowStatus("JimushoID") = userContext.JimushoID
            dbRowStatus("NaibuID") = userContext.Komonsaki.NaibuID
            dbRowStatus("KeyTekiyoNaibuID") = keyTNaibuID
            ' Trailing blanks are trimmed because later lookups search with TrimEnd applied to the
            ' key text.
            dbRowStatus("KeyTekiyoKey") = shtTekiyoKey(FwHaTekiyokey, row).Text.TrimEnd()
            tekiyoKeyData.M_ZaiTekiyoKey.AddM_ZaiTekiyoKeyRow(DirectCast(dbRowStatus, ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow))

        Else
            ' Spreadの行が編集された場合

            Dim TekiyoItem As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", editName.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())

            ' DBのレコードが1件の前提にて作成
            If TekiyoItem.Length <> 0 Then
                ' Only the first matching row is renamed. When the old and new texts are equal,
                ' this writes the same value back.
                TekiyoItem(0).KeyTekiyoKey = shtTekiyoKey(FwHaTekiyokey, row).Text
            End If
        End If

        ' 行が選択されいる場合、行インサート処理以外は更新モード
        Call TekiyoKeyMeisaiSave()

        ' 再表示する際の判断を行う。
        beforeChangeKeyTekiyoKey = shtTekiyoKey(FwHaTekiyokey, shtTekiyoKey.ActivePosition.Row).Text

    End Sub


#Region "摘要キー明細更新"
    ''' <summary>
    ''' 摘要キー明細の更新内容を追加します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub TekiyoKeyMeisaiSave()
        ' FwHaKeyTekiyoKey indexes shtTekiyoKey and the other constants index shtTekiyoKeyMeisai,
        ' so the two zeros refer to different sheets.
        Const FwHaKeyTekiyoKey As Integer = 0      ' 摘要キー
        Const FwHaSTekiyo As Integer = 0           ' 摘要
        Const FwHaFurigana As Integer = 1          ' フリガナ
        Const FwHaSKariKashi As Integer = 2        ' 借方/貸方
        Const FwHaShohizeiKbn As Integer = 3       ' 課税区分
        Const FwHaSZeiritsuKbn As Integer = 4      ' 税率
        Const FwHaSNyuryokuKbn As Integer = 5      ' 入力
        Const FwHaSSeikyushoKbn As Integer = 6     ' 請求書区分
        Const FwHaSTokurei As Integer = 7          ' 特例

        ' 摘要キー明細内容判断用フラグ
        If Not isTekiyoKeyMeisai Then
            ' Runs only while isTekiyoKeyMeisai is set, and the method clears the flag at its end,
            ' so each setting of the flag produces one rebuild.
            Return
        End If

        ' 摘要キー名
        Dim keyTekiyonName As String = HenshuKeyTekiyoKey(shtTekiyoKey(FwHaKeyTekiyoKey, shtTekiyoKey.ActivePosition.Row).Text)

        ' 摘要キー名が存在しない場合は追加しない
        Dim tekiyoKeyItem As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select("KeyTekiyoKey =" & String.Format("'{0}'", keyTekiyonName.TrimEnd())),  _
                                                                                ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
        If tekiyoKeyItem.Length = 0 Then
            ' A key missing from tekiyoKeyData, such as one GetData has just removed, saves no
            ' details and leaves meisaiRowNumber and isTekiyoKeyMeisai unchanged.
            Return
        End If

        ' 摘要キー内部ID
        Dim KeyTekiyoNaibuID As Integer = tekiyoKeyItem(0).KeyTekiyoNaibuID
        ' DataSet行内の既存データ
        Dim rowDataMeisai As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow() = DirectCast(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select("KeyTekiyoNaibuID =" & KeyTekiyoNaibuID),  _
                                                                                ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())
        ' 明細データ
        Dim tekiyoKeyMeisaiUpdate As ZaiTekiyoKeyMeisaiData = New ZaiTekiyoKeyMeisaiData()
        Dim newMeisaiRowStatus As DataRow
        ' Existing details are copied by ItemArray into the scratch tekiyoKeyMeisaiUpdate before
        ' the originals are removed below, because the loop that follows still reads their
        ' UseCount.
        If rowDataMeisai.Length <> 0 Then
            ' 既存データがある場合

            ' 戻り用の明細を作成
            For i As Integer = 0 To rowDataMeisai.Length - 1
                newMeisaiRowStatus = tekiyoKeyMeisaiUpdate.M_ZaiTekiyoKeyMeisai.NewM_ZaiTekiyoKeyMeisaiRow
                newMeisaiRowStatus.ItemArray = rowDataMeisai(i).ItemArray

                tekiyoKeyMeisaiUpdate.M_ZaiTekiyoKeyMeisai.AddM_ZaiTekiyoKeyMeisaiRow(DirectCast(newMeisaiRowStatus, ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow))
            Next

            ' 既存の摘要キー明細を削除
            For i As Integer = tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Count - 1 To 0 Step -1
                ' Walks backward so that removing a row does not shift the indexes still to be
                ' visited.
                If tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai(i).KeyTekiyoNaibuID.Equals(KeyTekiyoNaibuID) Then
                    tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.RemoveM_ZaiTekiyoKeyMeisaiRow(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai(i))
                End If
            Next
        End If

        ' meisaiRowCount steps through meisaiRowNumber and the copied rows together. meisaiNo
        ' advances only for non-blank grid rows, so the stored numbers run 1, 2, 3… without gaps.
        Dim meisaiRowCount As Integer = 0
        Dim meisaiNo As Integer = 1
        For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1 Step 1
            Dim useCnt As Integer = 0

            ' 同じ行の場合、UseCount取得する。
            If meisaiRowNumber.Count <> 0 AndAlso meisaiRowCount < meisaiRowNumber.Count Then
                ' Grid row i takes the UseCount of the copy at position meisaiRowCount when i
                ' equals meisaiRowNumber(meisaiRowCount). With meisaiRowNumber as 0..n-1, the form
                ' this method leaves it in, the first n grid rows inherit the n old counts in
                ' order and the rest get 0. The counter also advances on rows that turn out blank.
                If tekiyoKeyMeisaiUpdate.M_ZaiTekiyoKeyMeisai.Count <> 0 AndAlso i.Equals(CInt(meisaiRowNumber(meisaiRowCount))) Then
                    useCnt = tekiyoKeyMeisaiUpdate.M_ZaiTekiyoKeyMeisai(meisaiRowCount).UseCount
                    meisaiRowCount += 1
                End If
            End If


            ' 行が存在する場合、スペースでないことを確認
            If Not Trim(shtTekiyoKeyMeisai(FwHaSTekiyo, i).Text) = String.Empty Then

                ' 摘要キーテーブル 
                Dim RowStatus As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow = tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.NewM_ZaiTekiyoKeyMeisaiRow
                RowStatus.NJimushoID = userContext.JimushoID
                RowStatus.NNaibuID = userContext.Komonsaki.NaibuID
                RowStatus.NKeyTekiyoNaibuID = KeyTekiyoNaibuID
                RowStatus.NKeyTekiyoNumber = meisaiNo
                RowStatus.NUseCount = useCnt

                ' 同じ行で表示要素が異なるため。

                RowStatus.NTekiyo = shtTekiyoKeyMeisai(FwHaSTekiyo, i).Value
                RowStatus.NFurigana = shtTekiyoKeyMeisai(FwHaFurigana, i).Value
                ' The Kazei column is read as its DB value through the controller, while the other
                ' combo columns are converted from text by GetKbn.
                RowStatus.NKazeiKbn = shtTekiyoKeyMeisai.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(FwHaShohizeiKbn, i))

                ' Converts the row's visible combo texts back into codes; the first slot holds the
                ' KariKashi code.
                Dim kbnList As String() = GetKbn(shtTekiyoKeyMeisai(FwHaSKariKashi, i).Text,
                                                 shtTekiyoKeyMeisai(FwHaSZeiritsuKbn, i).Text,
                                                 shtTekiyoKeyMeisai(FwHaSNyuryokuKbn, i).Text,
                                                 shtTekiyoKeyMeisai(FwHaSSeikyushoKbn, i).Text)


                ' An empty slot means no lookup match, so that property keeps the default of the
                ' new row.
                If Not kbnList(0).Equals(String.Empty) Then RowStatus.KariKashiKbn = kbnList(0)
                If Not kbnList(1).Equals(String.Empty) Then RowStatus.ZeiRituKbn = kbnList(1)
                If Not kbnList(2).Equals(String.Empty) Then RowStatus.InputKbn = kbnList(2)
                If Not kbnList(3).Equals(String.Empty) Then RowStatus.SeikyuKbn = kbnList(3)
                ' The special-case column is stored as a name, not a code, which is what
                ' SetComboKbn later matches on TokureiName.
                RowStatus.TokureiName = GetComboItemName(shtTekiyoKeyMeisai(FwHaSTokurei, i).Text)

                ' New rows go into tekiyoKeyMeisai itself; the scratch dataset only held the old
                ' copies.
                tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.AddM_ZaiTekiyoKeyMeisaiRow(RowStatus)

                meisaiNo += 1
            End If
        Next

        ' 更新用データに行を追加
        Dim findTekiyo As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow = updateTekiyoKeyMeisai.M_ZaiTekiyoKey.FindByJimushoIDNaibuIDKeyTekiyoNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, tekiyoKeyItem(0).KeyTekiyoNaibuID)
        ' The key row is copied into updateTekiyoKeyMeisai only once per JimushoID, NaibuID and
        ' KeyTekiyoNaibuID, so saving the same key again adds no duplicate.
        If findTekiyo Is Nothing Then
            Dim newMeisaiStatus As DataRow = updateTekiyoKeyMeisai.M_ZaiTekiyoKey.NewM_ZaiTekiyoKeyRow
            newMeisaiStatus.ItemArray = tekiyoKeyItem(0).ItemArray
            updateTekiyoKeyMeisai.M_ZaiTekiyoKey.AddM_ZaiTekiyoKeyRow(DirectCast(newMeisaiStatus, ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow))
        End If

        ' 明細データの抽出
        rowTekiyoKeyMeisaiData = DirectCast(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select(String.Format("keyTekiyoNaibuID = {0}", KeyTekiyoNaibuID)), ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())

        ' 明細行の取得位置をクリア
        meisaiRowNumber.Clear()
        ' 該当データセット行位置をメモリ
        For j As Integer = 0 To rowTekiyoKeyMeisaiData.Length - 1
            ' Records positions 0..n-1 for the n details now stored; the next call uses them to
            ' pair grid rows with UseCount. Two details give [0, 1].
            meisaiRowNumber.Add(j)
        Next

        ' 明細レコードにて更新をした場合の判断フラグ
        isTekiyoKeyMeisai = False
    End Sub
#End Region

#End Region

#Region "キーチェック関係"
    ''' <summary>
    ''' 摘要キー入力時、明細に登録されているか判断します。
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function KeyInputCheck() As Boolean

        ' 摘要キーカラムインデックス
        Const FwHASTekiyoKey As Integer = 0

        ' 摘要キーシートのバーポジ取得
        Dim row As Integer = shtTekiyoKey.ActivePosition.Row

        ' 摘要キー操作後、ラインが空になっている場合
        Dim TekiyoItem As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow()
        ' 何も入力がなく場合
        isFocusCancel = False
        ' Returns True, with isFocusCancel set, when the key edit must be refused, and False
        ' otherwise. A cleared key is refused only if details exist for the old key's
        ' KeyTekiyoNaibuID. A non-blank key is refused if another row has the same text.
        If Not String.Empty.Equals(Trim(beforeChangeKeyTekiyoKey)) AndAlso String.Empty.Equals(Trim(shtTekiyoKey.ActiveCell.Text)) Then
            ' 比較前に文字列変換
            Dim editName As String = HenshuKeyTekiyoKey(beforeChangeKeyTekiyoKey)
            ' 削除対象のデータベースの該当行を抽出
            TekiyoItem = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", editName.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())

            ' データーベースの摘要キー内容がないとき
            If TekiyoItem.Length.Equals(0) Then
                ' An old key that tekiyoKeyData does not contain has no details to protect, so
                ' clearing it is allowed.
                Return False
            End If

            ' DataSet行内の既存データ
            Dim rowDataMeisai As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow() = DirectCast(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select("KeyTekiyoNaibuID =" & TekiyoItem(0).KeyTekiyoNaibuID()),  _
                                                                                ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())

            ' データーベースに紐付く明細がある場合
            If rowDataMeisai.Length <> 0 Then
                ' Column 0 of the row is marked in error only while the message is shown, then
                ' cleared, and focus is returned to the key sheet.
                Dim pos As New GrapeCity.Win.ElTabelle.Position(0, row)
                shtTekiyoKey.ActivePosition = pos
                shtTekiyoKey.Controller.SetCellError(pos)
                isFocusCancel = True
                ' 明細ありの場合、エラーメッセージ表示し、更新中止
                UIUtil.ShowMessage(userContext, ErrInputTekiyo, "", "", "", "", "", "")
                shtTekiyoKey.Controller.ClearCellError(pos)
                shtTekiyoKey.Focus()
                Return True
            End If
        ElseIf Not String.Empty.Equals(Trim(shtTekiyoKey.ActiveCell.Text)) Then
            ' Every other row is compared after TrimEnd, so "ABC " and "ABC" count as duplicates.
            ' The first duplicate found stops the check.
            For i As Integer = 0 To shtTekiyoKey.MaxRows - 1 Step 1
                If Not row = i Then
                    ' i行に同じキー名がある場合はメッセージ表示
                    If Not Trim(shtTekiyoKey.ActiveCell.Text) = String.Empty AndAlso
                       shtTekiyoKey.ActiveCell.Text.TrimEnd().Equals(shtTekiyoKey(FwHASTekiyoKey, i).Text.TrimEnd()) Then

                        ' 摘要キー欄の値がユニークでない時
                        Dim pos As New GrapeCity.Win.ElTabelle.Position(0, row)
                        shtTekiyoKey.ActivePosition = pos
                        shtTekiyoKey.Controller.SetCellError(pos)
                        isFocusCancel = True
                        UIUtil.ShowMessage(userContext, ErrDuplicationTekiyoKey, "", "", "", "", "", "")
                        shtTekiyoKey.Controller.ClearCellError(pos)
                        shtTekiyoKey.Focus()
                        ' Selects the whole key text in the editor so the user can retype it at
                        ' once.
                        CType(shtTekiyoKey.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).SelectAll()
                        Return True
                    End If
                End If
            Next
            ' キー変更時以外
            If Not shtTekiyoKey.ActiveCell.Text.TrimEnd().Equals(beforeChangeKeyTekiyoKey.TrimEnd()) Then
                ' 比較前に文字列変換
                Dim editName As String = HenshuKeyTekiyoKey(beforeChangeKeyTekiyoKey)

                ' データベースの摘要キー明細を抽出
                TekiyoItem = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", editName.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
                ' 行登録時、更新処理
                If TekiyoItem.Length = 1 Then
                    ' The rename reaches tekiyoKeyData here only when exactly one row has the old
                    ' key; when no row matches, as for a newly typed key, nothing changes.
                    TekiyoItem(0).KeyTekiyoKey = shtTekiyoKey.ActiveCell.Text.TrimEnd()
                End If
            End If
        End If
        ' No refusal applied, so the caller may accept the edit.
        Return False

    End Function
#End Region

#Region "消費税区分の名称表示"

    ''' <summary>
    ''' Builds the gateway input from one detail row and returns the gateway's output unchanged.
    ''' ShoriKbn is fixed at "3", and the codes come from GetKbn applied to the row's combo texts.
    ''' </summary>
    Private Function CallShohizeiKbnLogic(ByVal row As Integer, ByVal kazeiKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        Const FwHaSZeiritsuKbn As Integer = 4      ' 税率
        Const FwHaSNyuryokuKbn As Integer = 5      ' 入力
        Const FwHaSSeikyushoKbn As Integer = 6     ' 請求書区分

        Dim inputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData = New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
        ' DirectCast requires the parent form to be a frmZaiMsTekiyoInput and throws
        ' InvalidCastException for any other form.
        inputData.KazeiKbnDs = DirectCast(Me.ParentForm, frmZaiMsTekiyoInput).KazeiKubunData
        inputData.ShoriKbn = "3"
        inputData.KazeiKbn = NullReplace.NInt(kazeiKbn)

        ' KariKashi is passed empty because only slots 1 to 3 of the result go into the input.
        Dim tmpStr As String() = GetKbn(String.Empty, shtTekiyoKeyMeisai(FwHaSZeiritsuKbn, row).Text,
                                        shtTekiyoKeyMeisai(FwHaSNyuryokuKbn, row).Text, shtTekiyoKeyMeisai(FwHaSSeikyushoKbn, row).Text)
        inputData.ZeiritsuKbn = tmpStr(1)
        inputData.InputKbn = tmpStr(2)
        inputData.SeikyuKbn = tmpStr(3)
        inputData.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

        Dim shohizeiKbnLogicGW As ZaiFw2ShohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW

        ' The valid date for the Zeiritsu lookup is fetched with KiKbn0 before the gateway call.
        Const kiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.KiKbn0

        Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = shohizeiKbnLogicGW.GetKazeiKbnbetsuShohizeiKbnDefault(
            userContext,
            inputData,
            ZaiFwUIUtil.GetZeiritsuValidDate(userContext, kiKbn),
            komonsakiInfoData,
            komonsakiEarlyShohizeiInfoData,
            basicInfoData,
            String.Empty)

        Return outputData


    End Function

#End Region

End Class
