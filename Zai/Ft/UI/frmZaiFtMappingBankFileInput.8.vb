' Moves account-mapping rows between the in-memory mapping table and the dgdKamokuMapping grid,
' for one account and one in/out kind at a time. SetData empties the grid and writes one grid row
' per matching record in Renban order. IsCredit decides whether bank cells or credit cells are
' filled. Account, sub-account and department codes are looked up through the guide controls.
' GetData goes the other way: it drops the table's records for that account and in/out kind, then
' rebuilds them from every non-empty grid row, numbering Renban from 1.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway


Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "内部変数"

#End Region

#Region "列挙定数"

#End Region

#Region "UI初期化＆パラメータ取得＆データバインド"

#End Region

#Region "画面"

    ''' <summary>
    ''' 画面へのデータバインド(M_Data => 画面)
    ''' </summary>
    Private Sub SetData()
        ' Redraw is switched off inside Try and back on in Finally, so the grid repaints even if
        ' loading throws. Resetting Modified at the end keeps the load from counting as a user
        ' change, and ErrorCheck only removes empty rows when Modified is set.
        Try
            '描画停止
            Me.dgdKamokuMapping.Redraw = False
            ' The grid is emptied first. If no record matches, AddEmptyMRow appends at index 0, so
            ' the user always sees at least one blank row.
            Me.dgdKamokuMapping.MaxMRows = 0

            ' Only the account ID and the combo's in/out kind filter the records below.
            Dim tmpKamokuNaibuID As Integer = Me.uclAccountKamokuHojo.GetKamokuNaibuID
            Dim tmpHojoNaibuID As Integer = Me.uclAccountKamokuHojo.GetHojoNaibuID
            Dim hojoShiyoKbn As Boolean
            If tmpHojoNaibuID <> -1 Then
                hojoShiyoKbn = CType(Me.uclAccountKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HojoShiyoKbn
            End If

            ' The tax setting is rebuilt from the client data on every load, before any row is
            ' filled.
            _shohizeiSetting = New ZaiShohizeiSetting(Me.komonsakiInfoData, Me.basicInfo, Me.komonsakiEarlyShohizeiData)

            Dim InOutKbn As String = NullReplace.NStr(Me.cboInOutKbn.SelectedItem.Value)


            '明細データ作成
            Dim mappingDetailData = From mappingBankFile In Me.mappingBankFileData.M_ZaiFintechMappingBankFile
                                    Where
                                    mappingBankFile.AccountKamokuNaibuID = tmpKamokuNaibuID AndAlso
                                    mappingBankFile.NInOutKbn = InOutKbn
                                    Order By
                                    mappingBankFile.Renban

            '明細データが0件なら空行を１行追加
            If mappingDetailData.Count = 0 Then
                '空行を１行追加
                AddEmptyMRow()
            Else
                '行数を一気に設定した方が早い
                Me.dgdKamokuMapping.MaxMRows = mappingDetailData.Count
                '画面制御情報を初期化
                Me.dgdKamokuMapping.Controller.InitSheet()

                ' The condition cell positions are looked up once. SetSheetValue then takes the
                ' record index i with the same column and row for each record.
                Dim cellPosSummaryConditions As CellPosition
                Dim cellPosRiyoStoreConditions As CellPosition
                Dim cellPosCreditSummaryConditions As CellPosition
                Dim cellPosTekiyoConditions As CellPosition
                Dim cellPosTokurei As CellPosition

                '摘要条件
                cellPosSummaryConditions = GetIndex(CellName.SummaryConditions)
                '利用店名条件
                cellPosRiyoStoreConditions = GetIndex(CellName.RiyoStoreConditions)
                'クレジット摘要条件
                cellPosCreditSummaryConditions = GetIndex(CellName.CreditSummaryConditions)
                '振込先条件
                cellPosTekiyoConditions = GetIndex(CellName.TekiyoConditions)
                '特例有無
                cellPosTokurei = GetIndex(CellName.Tokurei)

                ' Count and mappingDetailData(i) each enumerate the query over the table again, so
                ' record i is the i-th record in Renban order.
                For i = 0 To mappingDetailData.Count - 1
                    Dim RowData As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow
                    RowData = mappingDetailData(i)
                    '摘要
                    If Not IsCredit Then
                        ' Bank sheets keep the summary in the Summary cell. GetData reads the same
                        ' cell back.
                        Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.Summary, i), RowData.NSummary)
                        UIUtil.SetSheetValue(dgdKamokuMapping, i, cellPosSummaryConditions.Column, cellPosSummaryConditions.Row, RowData.NSummaryConditions)
                    Else
                        '利用店名
                        Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.RiyoStoreName, i), RowData.NRiyoStoreName)
                        ' Credit sheets add the store name and its condition.
                        UIUtil.SetSheetValue(dgdKamokuMapping, i, cellPosRiyoStoreConditions.Column, cellPosRiyoStoreConditions.Row, RowData.NRiyoStoreConditions)
                        '摘要
                        Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.CreditSummary, i), RowData.NSummary)
                        ' The record's single NSummary field goes to the CreditSummary cell on
                        ' credit sheets. GetData reads it back from there.
                        UIUtil.SetSheetValue(dgdKamokuMapping, i, cellPosCreditSummaryConditions.Column, cellPosCreditSummaryConditions.Row, RowData.NSummaryConditions)
                    End If
                    Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                    ' A DBNull account ID becomes -1, and the result may then be Nothing. Both
                    ' cases are handled below.
                    kamokuRow = Me.guiKamoku.GetSelectRow(If(IsDBNull(RowData.NKamokuNaibuID), -1, RowData.KamokuNaibuID))

                    If kamokuRow IsNot Nothing Then
                        Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.KamokuCode, i), kamokuRow.NKamokuCode)
                    Else
                        Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.KamokuCode, i), DBNull.Value)
                    End If

                    ' SetKamoku is called even when kamokuRow is Nothing.
                    SetKamoku(i, kamokuRow)

                    If kamokuRow IsNot Nothing Then
                        ' Sub-account cells are filled only when the account uses sub-accounts.
                        ' Otherwise they are left as the new row has them.
                        If kamokuRow.HojoShiyoKbn Then
                            Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                            ' A missing or unknown sub-account gives empty code and name cells
                            ' rather than an error.
                            hojoRow = Me.guiHojo.GetSelectRow(If(IsDBNull(RowData.NHojoNaibuID), -1, RowData.HojoNaibuID))

                            If hojoRow IsNot Nothing Then
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.HojoCode, i), hojoRow.HojoCode)
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.HojoName, i), hojoRow.HyojiName)
                            Else
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.HojoCode, i), String.Empty)
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.HojoName, i), String.Empty)
                            End If
                        End If

                        ' Department cells are filled when departments are in use and the account
                        ' uses them, or when projects are in use and the account uses projects.
                        If (isBumonUsing AndAlso kamokuRow.BumonShiyoKbn) OrElse (isProjectUsing AndAlso kamokuRow.ProjectShiyoKbn) Then
                            Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                            bumonRow = Me.guiBumon.GetSelectRow(If(IsDBNull(RowData.NBumonNaibuID), -1, RowData.BumonNaibuID))

                            If bumonRow IsNot Nothing Then
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.BumonCode, i), bumonRow.BumonCode)
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.BumonName, i), bumonRow.BumonName)
                            Else
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.BumonCode, i), String.Empty)
                                Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.BumonName, i), String.Empty)
                            End If
                        End If
                    End If
                    '摘要
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.Tekiyo, i), RowData.NTekiyo)
                    UIUtil.SetSheetValue(dgdKamokuMapping, i, cellPosTekiyoConditions.Column, cellPosTekiyoConditions.Row, RowData.NTekiyoConditions)
                    '入力区分
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.InputKbn, i), RowData.NInputKbn)
                    ' The stored kind goes into both the display cell and its Value cell. GetData
                    ' saves from the Value cell, and ProcEnteredCell copies it into the editable
                    ' cell when the cell is entered.
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.InputKbnValue, i), RowData.NInputKbn)
                    '税率区分
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.ZeiritsuKbn, i), RowData.NZeiritsuKbn)
                    ' On entry, ProcEnteredCell turns this stored value into its input number.
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.ZeiritsuKbnValue, i), RowData.NZeiritsuKbn)
                    '課税区分
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.KazeiKbn, i), RowData.NKazeiKbn)
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.KazeiKbnValue, i), RowData.NKazeiKbn)
                    '請求書区分
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.SeikyuKbn, i), RowData.NSeikyuKbn)
                    ' On entry, ProcEnteredCell looks this stored value up in seikyuKbnList.
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.SeikyuKbnValue, i), RowData.NSeikyuKbn)
                    '特例有無
                    UIUtil.SetSheetValue(dgdKamokuMapping, i, cellPosTokurei.Column, cellPosTokurei.Row, RowData.NTokureiName)
                    ' The special-case name is written three ways. GetData reads it back only from
                    ' TokureiNameValue.
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.Tokurei, i), RowData.NTokureiName)
                    Me.dgdKamokuMapping.Controller.SetDBValue(GetMPosition(CellName.TokureiNameValue, i), RowData.NTokureiName)

                    ' Tax data is set only after all of the row's kind cells are filled.
                    SetShohizeiData(i, False)

                    '１行ずつ終わらせる
                    RowData = Nothing
                Next
            End If

            'クリア
            Me.dgdKamokuMapping.Modified = False

        Finally
            '描画開始
            Me.dgdKamokuMapping.Redraw = True

        End Try
    End Sub

    ''' <summary>
    ''' 画面からのデータ取得(画面 => M_Data)
    ''' </summary>
    Private Sub GetData(ByVal accountKamokuNaibuID As Integer, ByVal accountHojoNaibuID As Integer, ByVal inOutKbn As String)
        ''科目・補助をもとに情報を取得する必要がある。
        Dim accountKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim hojoShiyoKbn As Boolean

        '科目が選択されていない場合
        If accountKamokuNaibuID = -1 AndAlso accountHojoNaibuID = -1 Then
            ' With no account and no sub-account selected, the table is left untouched. A -1
            ' account with a selected sub-account still goes on.
            Exit Sub
        End If

        accountKamokuRow = Me.uclAccountKamokuHojo.KamokuGuideData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, accountKamokuNaibuID)
        If accountKamokuRow IsNot Nothing Then
            hojoShiyoKbn = accountKamokuRow.HojoShiyoKbn
        End If

        If inOutKbn = String.Empty Then
            ' An empty inOutKbn falls back to the combo's current selection.
            inOutKbn = NullReplace.NStr(Me.cboInOutKbn.SelectedItem.Value)
        End If


        ' The sub-account ID is not part of this filter, so every record for the account and
        ' in/out kind is replaced.
        Dim delRows = From mappingBankFileData In Me.mappingBankFileData.M_ZaiFintechMappingBankFile
                      Where
                      mappingBankFileData.AccountKamokuNaibuID = accountKamokuNaibuID AndAlso
                      mappingBankFileData.NInOutKbn = inOutKbn
                      Order By mappingBankFileData.Renban Descending

        '対象データの削除
        For Each delRow In delRows
            delRow.Delete()
        Next
        ' AcceptChanges drops the deleted rows from the table outright and marks every remaining
        ' row Unchanged.
        Me.mappingBankFileData.M_ZaiFintechMappingBankFile.AcceptChanges()

        Me.guiBumon.IsProject = True
        Me.guiBumon.IsKansetsuhi = True

        ' Renban counts only the rows that are saved, so the numbers have no gaps. For example,
        ' with grid rows 0, 1 and 2 and row 1 empty, the saved rows get Renban 1 and 2.
        Dim renban As Integer = 1


        For i = 0 To Me.dgdKamokuMapping.MaxMRows - 1
            ' IsEmptyRow judges only the text and code cells, so a row filled only in conditions
            ' or tax cells is dropped here.
            If IsEmptyRow(i) Then
                Continue For
            End If


            ' The new row is added to the table only after every field has been set.
            Dim row As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow = Me.mappingBankFileData.M_ZaiFintechMappingBankFile.NewM_ZaiFintechMappingBankFileRow

            row.JimushoID = Me.UserContext.JimushoID
            row.NaibuID = Me.UserContext.Komonsaki.NaibuID


            row.AccountKamokuNaibuID = accountKamokuNaibuID
            ' A missing sub-account (-1) is stored as 0, not DBNull.
            row.AccountHojoNaibuID = If(accountHojoNaibuID = -1, 0, accountHojoNaibuID)
            row.NInOutKbn = inOutKbn

            row.Renban = renban


            If Not IsCredit Then
                row.NSummary = Me.dgdKamokuMapping.Controller.GetDBValue(GetMPosition(CellName.Summary, i))

                ' Blank summary text, meaning only spaces or CR/LF, stores condition "0" whatever
                ' the condition cell holds.
                If GetCellValueForJudgmentEmpty(CellName.Summary, i) = String.Empty Then
                    row.NSummaryConditions = "0"
                Else
                    row.NSummaryConditions = UIUtil.GetCellValue(GetMCell(CellName.SummaryConditions, i))
                End If
                row.DataType = IsDatatype
            Else
                row.NSummary = Me.dgdKamokuMapping.Controller.GetDBValue(GetMPosition(CellName.CreditSummary, i))

                If GetCellValueForJudgmentEmpty(CellName.CreditSummary, i) = String.Empty Then
                    row.NSummaryConditions = "0"
                Else
                    row.NSummaryConditions = UIUtil.GetCellValue(GetMCell(CellName.CreditSummaryConditions, i))
                End If

                row.DataType = IsDatatype

                '利用店名
                row.NRiyoStoreName = Me.dgdKamokuMapping.Controller.GetDBValue(GetMPosition(CellName.RiyoStoreName, i))

                If GetCellValueForJudgmentEmpty(CellName.RiyoStoreConditions, i) = String.Empty Then
                    row.NRiyoStoreConditions = "0"
                Else
                    row.NRiyoStoreConditions = UIUtil.GetCellValue(GetMCell(CellName.RiyoStoreConditions, i))
                End If
            End If


            Dim kamokuNaibuID As Integer
            Dim hojoNaibuID As Integer
            ' The code text goes through NInt before the lookup. -1 means the code is not in the
            ' master and is stored as DBNull.
            kamokuNaibuID = Me.guiKamoku.GetKamokuNaibuID(NullReplace.NInt(Me.GetMCell(CellName.KamokuCode, i).Text))
            row.NKamokuNaibuID = IIf(kamokuNaibuID = -1, DBNull.Value, kamokuNaibuID)
            ' guiHojo is pointed at this row's account before the sub-account code is resolved.
            Me.guiHojo.KamokuNaibuID = kamokuNaibuID
            hojoNaibuID = Me.GetHojoNaibuID(NullReplace.NStr(Me.GetMCell(CellName.HojoCode, i).Text))
            row.NHojoNaibuID = IIf(hojoNaibuID = -1, DBNull.Value, hojoNaibuID)
            Dim bumonRows As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
            ' Single quotes are doubled so that a code holding one keeps the filter valid. For
            ' example, A'1 becomes BumonCode='A''1'. Only the first match is used.
            bumonRows = CType(Me.guiBumon.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", NullReplace.NStr(Me.GetMCell(CellName.BumonCode, i).Text).Replace("'", "''"))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
            ' No matching department stores DBNull.
            row.NBumonNaibuID = If(bumonRows.Length = 0, DBNull.Value, bumonRows(0).NBumonNaibuID)

            row.NTekiyo = Me.dgdKamokuMapping.Controller.GetDBValue(GetMPosition(CellName.Tekiyo, i))
            ' Blank description text stores condition "0", the same rule as the summary.
            If GetCellValueForJudgmentEmpty(CellName.Tekiyo, i) = String.Empty Then
                row.NTekiyoConditions = "0"
            Else
                row.NTekiyoConditions = UIUtil.GetCellValue(GetMCell(CellName.TekiyoConditions, i))
            End If
            row.LastUpdateUserID = Me.UserContext.User.UserID
            '入力区分
            row.NInputKbn = If(GetMCell(CellName.InputKbnValue, i).Value Is Nothing, DBNull.Value, GetMCell(CellName.InputKbnValue, i).Value)
            '税率区分
            row.NZeiritsuKbn = If(GetMCell(CellName.ZeiritsuKbnValue, i).Value Is Nothing, DBNull.Value, GetMCell(CellName.ZeiritsuKbnValue, i).Value)
            '課税区分
            row.NKazeiKbn = If(GetMCell(CellName.KazeiKbnValue, i).Value Is Nothing, DBNull.Value, GetMCell(CellName.KazeiKbnValue, i).Value)
            '請求書区分
            row.NSeikyuKbn = If(GetMCell(CellName.SeikyuKbnValue, i).Value Is Nothing, DBNull.Value, GetMCell(CellName.SeikyuKbnValue, i).Value)
            '特例項目名称
            If GetCellValueForJudgmentEmpty(CellName.TokureiNameValue, i) = String.Empty Then
                ' A blank special-case name is stored as DBNull, not "0".
                row.NTokureiName = DBNull.Value
            Else
                row.NTokureiName = UIUtil.GetCellValue(GetMCell(CellName.TokureiNameValue, i))
            End If

            Me.mappingBankFileData.M_ZaiFintechMappingBankFile.AddM_ZaiFintechMappingBankFileRow(row)

            ' Renban advances only after a row is added.
            renban = renban + 1

        Next
    End Sub

#End Region

#Region "チェック"

    ''' <summary>
    ''' 入力チェックを行う
    ''' </summary>
    Private Function ErrorCheck() As Boolean
        ' Runs the full check with isClose False. The result is True only when every row passes.
        Return ErrorCheck(False)
    End Function


#End Region

End Class
