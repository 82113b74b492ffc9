' Maps rows of the CSV financial-statement sheets (balance sheet, profit and loss, manufacturing
' cost, shareholders' equity and notes) to e-Tax account items and builds the mapping data to be
' saved. GetFillter turns a tab index into an industry code and a category range, and the
' GetETaxData overloads use it to look up rows in resultData.eTaxKanjoKamokuData. IsValidInputData
' runs before saving: it looks for unmapped rows on visible sheets, then checks that the child
' items chosen on the notes sheet are allowed for their repeating group. CreateSaveData copies the
' loaded mapping data and calls GetSheetData once per visible tab, which writes each sheet row's
' chosen e-Tax item into a mapping row. The methods share the form's resultData, the five sheets,
' the mstMapping tabs and isKabunushiShihon, and rely on tab index 0 to 4 matching those sheets in
' order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle.Formula
Imports System.Text
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "Control"

#End Region

#Region "Define"


#End Region

#Region "Member"


#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' データチェック用業種及び大科目範囲を取得する
    ''' </summary>
    ''' <param name="selectTabIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetFillter(ByVal selectTabIndex As Integer) As FillterValue

        ' Tabs 0 and 1 take the industry from the selected cboIndustry item and add a category
        ' range. Tabs 2 to 4 use a fixed industry code and an empty range. Any other index returns
        ' Nothing.
        Select Case selectTabIndex
            ' SelectedItem is cast to ListItemBase and read directly, so an industry must be
            ' selected before tabs 0 or 1 are asked for.
            Case 0
                '貸借対照表('A00' To 'C99')
                Return New FillterValue With {
                    .Industry = CType(cboIndustry.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value.ToString(),
                    .CategoryFrom = "A00",
                    .CategoryTo = "C99"}
            Case 1
                '損益計算書('D00' To 'F99')
                Return New FillterValue With {
                    .Industry = CType(cboIndustry.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value.ToString(),
                    .CategoryFrom = "D00",
                    .CategoryTo = "F99"}
            ' The empty range is never compared, because GetETaxData matches tabs 2 to 4 on input
            ' number and industry only.
            Case 2
                '製造原価報告書(無し)
                Return New FillterValue With {
                    .Industry = "SC",
                    .CategoryFrom = String.Empty,
                    .CategoryTo = String.Empty}
            ' isKabunushiShihon picks the industry: "1" gives SR and "2" gives SE. Any other
            ' value, including an unset one, falls through to SS.
            Case 3
                '株主資本等変動計算書(科目は計算)
                '株主資本等の属性(資本金=SR、資本剰余金=SE、利益剰余金=SS)
                If isKabunushiShihon = "1" Then
                    Return New FillterValue With {
                        .Industry = "SR",
                        .CategoryFrom = String.Empty,
                        .CategoryTo = String.Empty}
                ElseIf isKabunushiShihon = "2" Then
                    Return New FillterValue With {
                        .Industry = "SE",
                        .CategoryFrom = String.Empty,
                        .CategoryTo = String.Empty}
                Else
                    Return New FillterValue With {
                        .Industry = "SS",
                        .CategoryFrom = String.Empty,
                        .CategoryTo = String.Empty}
                End If
            Case 4
                '注記(科目無し)
                Return New FillterValue With {
                    .Industry = "NT",
                    .CategoryFrom = String.Empty,
                    .CategoryTo = String.Empty}
            Case Else
                Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' 電子申告の勘定科目（e-Tax勘定科目）データが無いか（SetKessanshoData はこのとき計算書情報シートを更新しない）
    ''' </summary>
    Private Function CheckDenshi() As Boolean
        ' Returns True when no e-Tax item rows are loaded at all, whatever the industry.
        Return resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.Count = 0
    End Function

    ''' <summary>
    ''' Needs an exact match on industry, category and code. If several rows match, the first in
    ''' table order is returned. If none match, the result is Nothing.
    ''' </summary>
    Private Function GetETaxData(industry As String, category As String, code As String) As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Return resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(x) x.Industry = industry _
                                                                                     AndAlso x.Category = category _
                                                                                     AndAlso x.Code = code)
    End Function

    ''' <summary>
    ''' Only the category range is taken from the filter, while the industry is the caller's
    ''' argument. For tabs 0 and 1 the category is compared as a string, so on tab 0 "B10" falls
    ''' between "A00" and "C99" and matches, but "D05" does not. Tabs 2 to 4 ignore the category,
    ''' and any other index returns Nothing without touching the filter.
    ''' </summary>
    Private Function GetETaxData(industry As String, inputNumber As Integer, SelectTabIndex As Integer) As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Dim fillter As FillterValue = GetFillter(SelectTabIndex)

        Select Case SelectTabIndex
            Case 0, 1
                Return resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(x) x.InputNumber = inputNumber _
                                                                                             AndAlso x.Industry = industry _
                                                                                             AndAlso x.Category >= fillter.CategoryFrom _
                                                                                             AndAlso x.Category <= fillter.CategoryTo)
            Case 2, 3, 4
                Return resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(x) x.InputNumber = inputNumber _
                                                                                             AndAlso x.Industry = industry)
        End Select
        Return Nothing
    End Function

    Private Function GetETaxData(industry As String, inputNumber As Integer, sht As Sheet) As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        ' sht must be one of the form's JalnorexSheetEx sheets, because the cast throws for any
        ' other sheet type.
        Return GetETaxData(industry, inputNumber, GetSheetToTabIndex(CType(sht, JalnorexSheetEx)))
    End Function

    ''' <summary>
    ''' Only non-title rows with industry SS or SE get a suffix, and only when their category has an
    ''' entry in kabunushiETaxParentName. For example, kamokuName "X" with parent "Y" becomes "X
    ''' (Y)". SR rows, title rows and unmatched categories get the name back unchanged.
    ''' </summary>
    Private Function GetEtaxName(ByVal kamokuName As String, ByVal industry As String, ByVal category As String, ByVal isTitle As Boolean) As String

        If industry = "SS" OrElse industry = "SE" Then
            If isTitle = False Then
                'サブジェクトの科目名は追加文字を付与する
                If kabunushiETaxParentName.ContainsKey(category) Then
                    Return String.Format("{0} ({1})", kamokuName, kabunushiETaxParentName(category))
                End If
            End If
        End If

        Return kamokuName
    End Function


    ''' <summary>
    ''' The text is split only on CRLF pairs, so a lone LF stays inside a line. StringDivide then
    ''' cuts each line into pieces of up to 80, and the pieces are joined with vbNewLine with no
    ''' leading break. The local resultData shadows the form's field of the same name.
    ''' </summary>
    Private Function GetChukiNaiyo(ByVal value As String) As String
        Dim rows() As String
        Dim column As String
        Dim resultData As New StringBuilder
        Dim resultSubData As String

        '注記内容で改行されている場合は入力欄に折り返し表示を行う。
        rows = Split(value, vbCrLf)
        For Each column In rows
            For Each resultSubData In ZaiFwUIUtil.StringDivide(column, 80)
                resultData.Append(If(resultData.Length = 0, "", vbNewLine) & resultSubData)
            Next
        Next

        Return resultData.ToString()

    End Function
#End Region

#Region "Sheetイベント"


    ''' <summary>行背景色取得処理</summary>
    ''' <param name="rowIndex">行番号</param>
    ''' <param name="sheet">シート</param>
    ''' <param name="dataRow">データXMLの行位置</param>
    ''' <remarks></remarks>
    Private Overloads Function GetBackColor(ByRef rowIndex As Integer, Optional ByRef sheet As JalnorexSheetEx = Nothing, Optional ByRef dataRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow = Nothing) As Color

        ' Both optional arguments are ByRef, so the caller's variables receive the active sheet
        ' and the looked-up row. The lookup uses rowIndex straight into the DataSource table, so
        ' sheet row indexes must match data row indexes.
        If sheet Is Nothing Then
            sheet = CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx)
        End If

        If dataRow Is Nothing Then
            dataRow = CType(sheet.DataSource, CZaiCSVKessanshoData).C_ZaiCSVKessansho(rowIndex)
        End If

        ' DataType 0 is a title and 2 is a total. Any other value is a detail row, and on the
        ' notes sheet an Indent of 0 makes it a title. Color.Empty means no colour of its own.
        Select Case dataRow.DataType
            Case 0
                Return Me.BackColor_Title
            Case 2   '合計
                Return Me.BackColor_Total
            Case Else   '明細
                '注記のタイトル行はタイトル背景色にする
                If sheet Is shtChuki AndAlso dataRow.Indent = 0 Then
                    Return Me.BackColor_Title
                End If
        End Select
        Return Color.Empty
    End Function


    ''' <summary>
    ''' ワーニングメッセージの表示
    ''' </summary>
    ''' <param name="checkType"></param>
    ''' <remarks></remarks>
    Private Sub ShowCheckMessage(ByVal checkType As CodeCheck)
        Dim messageCode As String

        ' Turns each check result into a message resource key, which is then shown with all
        ' placeholder arguments empty.
        Select Case checkType
            Case CodeCheck.NotExistCode
                messageCode = "Zai_Err_Code"
            Case CodeCheck.NoneTitle
                messageCode = "Zai_Err_CSVKessanTitleSet"
            Case CodeCheck.NoneDetail
                messageCode = "Zai_Err_CSVKessanUnTitleSet"
            Case CodeCheck.MajorSetAny
                messageCode = "Zai_Err_CSVKessanMajorNoSetAnyAttribute"
            Case CodeCheck.MajorSetUpper
                messageCode = "Zai_Err_CSVKessanMajorNoSetUpperAttribute"
            Case CodeCheck.MinorSetUpper
                messageCode = "Zai_Err_CSVKessanMinorNoSetUpperAttribute"
        End Select

        UIUtil.ShowMessage(Me.UserContext, messageCode, "", "", "", "", "", "")
    End Sub

    ''' <summary>
    ''' ワーニングメッセージの表示（非同期実装）
    ''' </summary>
    ''' <param name="checkType"></param>
    ''' <remarks></remarks>
    Private Sub ShowReserveCheckMessage(ByVal checkType As CodeCheck)

        'メッセージを標準処理後に表示する
        Me.BeginInvoke(New InvokeMessageDelegate(AddressOf ShowCheckMessage), checkType)

    End Sub


    ''' <summary>
    ''' Returns True when saving must stop, either because the user declined to continue with
    ''' unmapped rows or because the notes sheet has disallowed child items. Returns False when
    ''' saving may go on.
    ''' </summary>
    Private Function IsValidInputData() As Boolean
        Dim rowIndex As Integer = -1
        Dim sheet As JalnorexSheetEx = Nothing
        Dim subRowIndex As Integer = -1
        Dim title As String


        'シートに表示されているデータにコードが設定されていない場合、入力をさせる
        'XMLの状態(非表示の場合は未設定のデータを持っている場合があるので対象外とする)
        Dim sheetList As New List(Of JalnorexSheetEx) From {
                Me.shtTaishaku,
                Me.shtSoneki,
                Me.shtSeizo,
                Me.shtKabunushi,
                Me.shtChuki
            }
        ' Sheets are scanned in tab order and hidden ones are skipped. The first row whose column
        ' 5 input number is 0 or null ends both loops, so only the earliest unmapped row is
        ' reported.
        For Each sheetData As JalnorexSheetEx In sheetList
            If sheetData.Visible Then
                For rowIndex = 0 To sheetData.Rows.Count - 1
                    '科目コードが設定されていない時
                    If NullReplace.NInt(sheetData(5, rowIndex).Value) = 0 Then
                        subRowIndex = rowIndex
                        sheet = sheetData
                        Exit For
                    End If
                Next
            End If
            If subRowIndex <> -1 Then
                Exit For
            End If
        Next

        ' Moves to that sheet's tab and puts the cursor on column 5. Any answer but Yes returns
        ' True; Yes carries on to the notes check.
        If subRowIndex <> -1 Then
            mstMapping.Tabs(GetSheetToTabIndex(sheet)).Selected = True
            Me.dgdZaimu.ActiveSheet.ActivePosition = New Position(5, subRowIndex)

            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CSVKessanNoMapping", "", "", "", "", "", "") <> DialogResult.Yes Then
                Me.dgdZaimu.ActiveSheet.Select()

                Return True
            End If
        End If

        '注記の入力設定値チェック
        'シートに表示されているデータに入力項目が設定されていない場合、入力をさせる
        If shtChuki.Visible Then
            ' Reset so that a row found by the first phase is not taken as a notes error.
            subRowIndex = -1
            Dim saveData As New ZaiEtaxKanjoKamokuMappingData

            ' Fills a fresh, empty mapping set from the current notes sheet, so the check sees the
            ' on-screen choices and not the saved ones.
            GetSheetData(resultData.CSVDataChuki, shtChuki, saveData)

            For Each chukiRow In resultData.CSVDataChuki.C_ZaiCSVKessansho.Where(Function(rec) True)
                Dim attributeRow As ZaiEtaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMappingRow
                Dim chukiKeyRow As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
                ' Not CBool(DataType) is True only for DataType 0, the same title rule
                ' GetSheetData uses when it creates the key.
                attributeRow = saveData.M_ZaiEtaxKanjoKamokuMapping.FirstOrDefault(Function(rec) rec.JimushoID = Me.UserContext.JimushoID _
                                                                                  AndAlso rec.NaibuID = Me.UserContext.Komonsaki.NaibuID _
                                                                                  AndAlso rec.YosoKbn = chukiRow.YosoKbn _
                                                                                  AndAlso rec.IsTitle = Not CBool(chukiRow.DataType))

                'アタッチメント通りのキーが揃っていない場合、注記のアタッチメントに属性を追加できないので処理をスキップ
                If attributeRow Is Nothing Then
                    Continue For
                End If

                '注記のキー(****-****)となっている入力項目とサブジェクトになっている科目の入力項目が合致しない場合エラー
                Dim codeParts As String() = chukiRow.Code.Split("-"c)
                title = codeParts(0)
                chukiKeyRow = resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(rec) rec.Code = title)

                If chukiKeyRow IsNot Nothing AndAlso chukiKeyRow.RepeatSetKbn = 1 AndAlso
                   codeParts.Length = 2 Then

                    ' The returned list is used as the set of input numbers allowed under this
                    ' repeating item.
                    Dim childInputNumbers As List(Of Integer) = chukiCheckChildEnabled(chukiKeyRow.InputNumber)

                    ' Picks detail rows of the same YosoKbn that have nonzero RepeatNaibuNum and
                    ' ItemNumber, which are the repeated child entries.
                    For Each detailRow In resultData.CSVDataChuki.C_ZaiCSVKessansho.Where(Function(rec) rec.YosoKbn = chukiRow.YosoKbn _
                                                                                       AndAlso rec.RepeatNaibuNum <> 0 _
                                                                                       AndAlso rec.ItemNumber <> 0)
                        attributeRow = saveData.M_ZaiEtaxKanjoKamokuMapping.FirstOrDefault(Function(rec) rec.JimushoID = Me.UserContext.JimushoID _
                                                              AndAlso rec.NaibuID = Me.UserContext.Komonsaki.NaibuID _
                                                              AndAlso rec.YosoKbn = detailRow.YosoKbn _
                                                              AndAlso rec.IsTitle = Not CBool(detailRow.DataType))

                        'アタッチメント通りのキーが揃っていない場合、注記のアタッチメントに属性を追加できないので処理をスキップ
                        If attributeRow Is Nothing Then
                            Continue For
                        End If

                        Dim detailKeyRow As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
                        ' Resolves the e-Tax item the user mapped for this child row, using
                        ' industry, category and code.
                        detailKeyRow = resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(rec) rec.Industry = attributeRow.Industry _
                                                                                                   AndAlso rec.Category = attributeRow.Category _
                                                                                                   AndAlso rec.Code = attributeRow.Code)

                        ' A mapped, nonzero input number outside the allowed list marks column 5
                        ' of row Renban as an error. Otherwise the error mark is cleared, so a
                        ' fixed row loses an earlier mark on the next check. Renban is used as the
                        ' sheet row index, and only the first offending row is kept for the
                        ' cursor.
                        If detailKeyRow IsNot Nothing AndAlso
                           detailKeyRow.InputNumber <> 0 AndAlso
                           childInputNumbers.Contains(detailKeyRow.InputNumber) = False Then
                            If subRowIndex = -1 Then
                                subRowIndex = detailRow.Renban
                            End If
                            '使用できない科目
                            shtChuki.Controller.SetCellError(New Position(5, detailRow.Renban))
                        Else
                            shtChuki.Controller.ClearCellError(New Position(5, detailRow.Renban))
                        End If
                    Next
                End If
            Next

            ' Tab 4 is the notes tab. Any disallowed child item blocks saving here, with no option
            ' to continue.
            If subRowIndex <> -1 Then
                mstMapping.Tabs(4).Selected = True
                Me.shtChuki.ActivePosition = New Position(5, subRowIndex)

                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_CSVKessanDifferentDependentSubject", "", "", "", "", "", "")
                Me.shtChuki.Select()
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Starts from a copy of the loaded mapping data, so that mappings for hidden tabs and for keys
    ''' not on screen are carried over unchanged.
    ''' </summary>
    Private Function CreateSaveData() As ZaiEtaxKanjoKamokuMappingData
        Dim saveData As New ZaiEtaxKanjoKamokuMappingData
        saveData = CType(resultData.eTaxKanjoKamokuMappingData.Copy, ZaiEtaxKanjoKamokuMappingData)

        ' Tab index and sheet pairs must stay in step with GetSheetToTabIndex. Hidden tabs are
        ' skipped so their data cannot clear existing mappings.
        If mstMapping.Tabs(0).Visible Then
            GetSheetData(resultData.CSVDataTaishaku, shtTaishaku, saveData)
        End If
        If mstMapping.Tabs(1).Visible Then
            GetSheetData(resultData.CSVDataSoneki, shtSoneki, saveData)
        End If
        If mstMapping.Tabs(2).Visible Then
            GetSheetData(resultData.CSVDataSeizo, shtSeizo, saveData)
        End If
        If mstMapping.Tabs(3).Visible Then
            GetSheetData(resultData.CSVDataKabuRieki, shtKabunushi, saveData)
        End If
        If mstMapping.Tabs(4).Visible Then
            GetSheetData(resultData.CSVDataChuki, shtChuki, saveData)
        End If

        Return saveData
    End Function

    ''' <summary>
    ''' 引数シートのデータを保存用データXMLに格納する
    ''' </summary>
    ''' <param name="data">タブに紐づくデータXML</param>
    ''' <param name="sheet">タブでTrack設定されて居る列を持つシート</param>
    ''' <param name="SaveData">保存用データXML</param>
    ''' <remarks></remarks>
    Private Sub GetSheetData(ByRef data As CZaiCSVKessanshoData, ByRef sheet As JalnorexSheetEx, ByRef SaveData As ZaiEtaxKanjoKamokuMappingData)

        ' Sheet row N is read together with data row N, so the data table needs at least as many
        ' rows as the sheet. Column 5 holds the input number and column 4 holds the industry.
        For rowIndex As Integer = 0 To sheet.Rows.Count - 1
            Dim inputNumber As Integer = NullReplace.NInt(sheet(5, rowIndex).Value)
            Dim industry As String = NullReplace.NStr(sheet(4, rowIndex).Value)
            Dim row As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow = data.C_ZaiCSVKessansho(rowIndex)
            Dim attributeRow As ZaiEtaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMappingRow
            Dim kamoku As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow

            'タブでのマッピングキーが一致するものを取得
            attributeRow = SaveData.M_ZaiEtaxKanjoKamokuMapping.FindByJimushoIDNaibuIDYosoKbnIsTitle(Me.UserContext.JimushoID,
                                                                                                     Me.UserContext.Komonsaki.NaibuID,
                                                                                                     row.YosoKbn,
                                                                                                     row.DataType = 0)

            '対象のマッピングデータが存在しない場合、新規にマッピング情報を作成する
            If attributeRow Is Nothing Then
                ' A new row gets only its key columns here; its e-Tax columns are set or nulled
                ' below.
                attributeRow = SaveData.M_ZaiEtaxKanjoKamokuMapping.NewM_ZaiEtaxKanjoKamokuMappingRow
                attributeRow.JimushoID = Me.UserContext.JimushoID
                attributeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                attributeRow.YosoKbn = row.YosoKbn
                attributeRow.IsTitle = row.DataType = 0
                SaveData.M_ZaiEtaxKanjoKamokuMapping.AddM_ZaiEtaxKanjoKamokuMappingRow(attributeRow)
            End If

            '画面に入力されている入力項目とタブから取得したE-TaxのデータからE-Tax科目を取得する。
            kamoku = GetETaxData(industry, inputNumber, sheet)

            '取得した科目をマッピング情報に格納する
            If kamoku IsNot Nothing Then
                ' Code, Category and Industry are always copied together, so the mapping always
                ' names a complete e-Tax row.
                attributeRow.Industry = kamoku.Industry
                attributeRow.Category = kamoku.Category
                attributeRow.Code = kamoku.Code
            Else
                '未設定なのでマッピング情報をクリア
                attributeRow.SetIndustryNull()
                attributeRow.SetCategoryNull()
                attributeRow.SetCodeNull()
            End If
        Next
    End Sub


#End Region

End Class
