' The form's partial class takes the rows of the kamoku sheet into the citation-setting table for
' the CF kamoku selected in the tree, saves both datasets through the service gateway, and adds
' new CF kamoku rows and sheet lines. The selected node's Key is the shared filter value that ties
' sheet rows to table rows, and column 7 of each sheet row holds the Renban used to match them.
' The three Convert functions compare cell text against label fields that comboBoxListCreate fills
' from the category-name data, so those labels must be loaded before any conversion can match.
' cfDataSave runs pending cell edits through SetSheetToTable before anything is sent.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiCfKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTreeFormBase

#Region "メンバー変数"
#End Region

#Region "プロパティー"
#End Region

#Region "CF科目データ設定"
    ''' <summary>
    ''' Walks every sheet row and, for the citation row with the same node key and Renban, writes
    ''' back only the columns whose sheet value differs from the stored value.
    ''' </summary>
    Private Sub SetSheetToTable()
        '現在の値でCf科目データを一旦すべて更新する
        cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.DefaultView.RowFilter = "CFKamokuNaibuID = " & treBase.SelectedNodes(0).Key

        '順番にソート
        cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.DefaultView.Sort = "Renban ASC"
        Dim inyoSetteiCount As Integer = cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.DefaultView.Count

        'すべての引用設定を取得する
        '科目データに反映。
        Dim cfKamokuInyoSetteiRow() As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow = Nothing

        ' Only the Renban is appended per row; with Key 12 and a Renban cell of 3 the filter
        ' becomes "CFKamokuNaibuID = 12 AND Renban = 3".
        Dim filter As String = "CFKamokuNaibuID = " & treBase.SelectedNodes(0).Key & " AND Renban = "
        For i As Integer = 0 To Me.shtKamokuList.MaxRows - 1
            ' Rows with an empty Renban cell have no table row to match and are skipped.
            If Not shtKamokuList(7, i).Text.Equals(String.Empty) Then
                '科目データの呼び出し
                cfKamokuInyoSetteiRow = cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Select(filter & shtKamokuList(7, i).Text)
                ' Becomes True when the kind column changed, which forces the code 1 and code 2
                ' blocks to rewrite and re-resolve their IDs even if the code text is unchanged.
                Dim inyoSame As Boolean = False
                ' When no citation row matches the Renban, the sheet row is ignored and no new row
                ' is created here.
                If cfKamokuInyoSetteiRow.Length > 0 Then
                    '識別科目区分
                    If Not ConvertShikibetsuKamokuKbnNameToKbn(shtKamokuList(0, i).Text).Equals(NStr(cfKamokuInyoSetteiRow(0).ShikibetsuKamokuKbn)) Then
                        cfKamokuInyoSetteiRow(0).ShikibetsuKamokuKbn = ConvertShikibetsuKamokuKbnNameToKbn(shtKamokuList(0, i).Text)
                        inyoSame = True
                    End If

                    '科目コード1
                    If Not (shtKamokuList(1, i).Text.Equals(NStr(cfKamokuInyoSetteiRow(0).KamokuCode1))) OrElse inyoSame Then
                        ' Kind "3" keeps the typed code text as is, while the other kinds store
                        ' the result of GetNumericCode.
                        If cfKamokuInyoSetteiRow(0).ShikibetsuKamokuKbn = "3" Then
                            'dataを書き換える。
                            cfKamokuInyoSetteiRow(0).KamokuCode1 = shtKamokuList(1, i).Text
                        Else
                            cfKamokuInyoSetteiRow(0).KamokuCode1 = GetNumericCode(shtKamokuList(1, i).Text)
                        End If
                        cfKamokuInyoSetteiRow(0).KamokuName1 = shtKamokuList(2, i).Text 'Item.shtKamokuの値を取得して設定
                        '必要なデータを取得する。
                        Select Case cfKamokuInyoSetteiRow(0).ShikibetsuKamokuKbn
                            Case "1"
                                ' Kind 1 looks up the internal ID in the kamoku guide and records
                                ' whether sub-accounts are used; the code 2 block reads that flag
                                ' afterwards.
                                cfKamokuInyoSetteiRow(0).ShikibetsuKamokuNaibuID = guiKamokuGuide.GetKamokuNaibuID(NInt(cfKamokuInyoSetteiRow(0).KamokuCode1))
                                cfKamokuInyoSetteiRow(0).HojoShiyoKbn = guiKamokuGuide.GetHojoUseKbn(cfKamokuInyoSetteiRow(0).ShikibetsuKamokuNaibuID)
                            Case "2"
                                cfKamokuInyoSetteiRow(0).ShikibetsuKamokuNaibuID = guiGokeiGuide.GetKamokuNaibuID(NInt(cfKamokuInyoSetteiRow(0).KamokuCode1))
                                cfKamokuInyoSetteiRow(0).NHojoShiyoKbn = DBNull.Value '補助を使用しないので、Null
                            Case "3"
                                ' For kind 3 the code 1 value is stored as ChoseiInputKbn, which
                                ' the code 2 block passes to the adjustment guide.
                                cfKamokuInyoSetteiRow(0).ChoseiInputKbn = cfKamokuInyoSetteiRow(0).KamokuCode1
                                cfKamokuInyoSetteiRow(0).NHojoShiyoKbn = DBNull.Value
                        End Select
                    End If

                    '科目コード2
                    If Not (shtKamokuList(3, i).Text.Equals(NStr(cfKamokuInyoSetteiRow(0).KamokuCode2))) OrElse inyoSame Then
                        cfKamokuInyoSetteiRow(0).KamokuCode2 = shtKamokuList(3, i).Text
                        cfKamokuInyoSetteiRow(0).KamokuName2 = shtKamokuList(4, i).Text
                        ' Stays -1 unless the sub-account guide is consulted.
                        Dim hojoNaibuID As Integer = -1
                        Select Case cfKamokuInyoSetteiRow(0).ShikibetsuKamokuKbn
                            Case "1"
                                If cfKamokuInyoSetteiRow(0).HojoShiyoKbn = True Then
                                    guiHojoGuide.KamokuNaibuID = cfKamokuInyoSetteiRow(0).ShikibetsuKamokuNaibuID
                                    hojoNaibuID = guiHojoGuide.GetHojoNaibuID(cfKamokuInyoSetteiRow(0).KamokuCode2)
                                    ' A result of -1 or 999 stores Null, and any other ID is
                                    ' stored as the sub-account internal ID.
                                    If hojoNaibuID = -1 Or hojoNaibuID = 999 Then
                                        '補助科目が設定されていないor配賦元科目・配賦対象科目が設定されている場合
                                        cfKamokuInyoSetteiRow(0).NHojoKamokuNaibuID = DBNull.Value 'Null設定
                                    Else
                                        '科目コード2に存在する科目内部IDを設定する
                                        cfKamokuInyoSetteiRow(0).HojoKamokuNaibuID = hojoNaibuID
                                    End If
                                Else
                                    '補助科目を使用しない場合
                                    cfKamokuInyoSetteiRow(0).NHojoKamokuNaibuID = DBNull.Value 'Null設定
                                End If
                            ' The guide's ChoseiInputKbn is set first so that the lookup of code 2
                            ' is made under the code 1 value saved above.
                            Case "3"
                                guiChoseiKamokuGuide.ChoseiInputKbn = cfKamokuInyoSetteiRow(0).ChoseiInputKbn
                                cfKamokuInyoSetteiRow(0).ShikibetsuKamokuNaibuID = guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(cfKamokuInyoSetteiRow(0).KamokuCode2)
                            ' Kind "2" and any other kind value, including empty, reach this
                            ' branch and clear both the adjustment input kind and the sub-account
                            ' ID.
                            Case Else
                                cfKamokuInyoSetteiRow(0).NChoseiInputKbn = DBNull.Value 'NULL設定
                                '補助は利用しない
                                cfKamokuInyoSetteiRow(0).NHojoKamokuNaibuID = DBNull.Value 'NULL設定
                        End Select
                    End If

                    '加減
                    If Not ((ConvertKagenToKagenKbn(shtKamokuList(5, i).Text).Equals(NStr(cfKamokuInyoSetteiRow(0).KagenKbn)))) Then
                        ' An unrecognised label converts to "0", so it is stored like the plus
                        ' label.
                        cfKamokuInyoSetteiRow(0).KagenKbn = ConvertKagenToKagenKbn(shtKamokuList(5, i).Text)
                    End If

                    '引用
                    If Not (ConvertInyoKbnNameToInyoKbn(shtKamokuList(6, i).Text).Equals(NStr(cfKamokuInyoSetteiRow(0).InyoKbn))) Then
                        Dim inyouItem As String = ConvertInyoKbnNameToInyoKbn(shtKamokuList(6, i).Text)
                        ' An unrecognised citation label converts to an empty string, and it is
                        ' stored as Null rather than as an empty value.
                        If inyouItem.Equals(String.Empty) Then
                            cfKamokuInyoSetteiRow(0).NInyoKbn = DBNull.Value 'Null設定
                        Else
                            cfKamokuInyoSetteiRow(0).InyoKbn = inyouItem
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Maps a displayed kind label to "1", "2" or "3", and returns an empty string for any other
    ''' text.
    ''' </summary>
    Friend Function ConvertShikibetsuKamokuKbnNameToKbn(ByVal shikibetsuKamokuName As String) As String
        Dim returnValue As String = String.Empty
        Select Case shikibetsuKamokuName
            Case kanjoKamokuMark
                returnValue = "1"
            Case gokeiKamokuMark
                returnValue = "2"
            Case choseiKamokuMark
                returnValue = "3"
        End Select
        Return returnValue
    End Function
    ''' <summary>
    ''' Starts at "0", so any text other than the minus label, including empty, yields "0".
    ''' </summary>
    Friend Function ConvertKagenToKagenKbn(ByVal kagenKbn As String) As String
        Dim returnValue As String = "0"
        Select Case kagenKbn
            Case kagenPlus
                returnValue = "0"
            Case kagenMinus
                returnValue = "1"
        End Select
        Return returnValue
    End Function
    ''' <summary>
    ''' Maps the five citation labels to "0" through "4"; any other text returns an empty string.
    ''' </summary>
    Friend Function ConvertInyoKbnNameToInyoKbn(ByVal inyoKbn As String) As String
        Dim returnValue As String = String.Empty
        Select Case inyoKbn
            Case inyoKbnZoGenSagaku
                returnValue = "0"
            Case inyoKbnKarikataHassei
                returnValue = "1"
            Case inyoKbnKashikataHasse
                returnValue = "2"
            Case inyoKbnKishuZan
                returnValue = "3"
            Case inyoKbnKimathuZan
                returnValue = "4"
        End Select
        Return returnValue
    End Function
#End Region

#Region "コンボボックスチェック中データコピー用"
    '各項目のセルの色設定

    '行高さ

    Private Sub setGridRowsStyle()
        '選択している情報をコピー
        shtKamokuList(0, 0).Editor = copyShikibetuComboBox
        ' Only the first row receives these editors and colours, and all rows get the same height;
        ' AddKamokuList calls this when the sheet has exactly one line.
        shtKamokuList(1, 0).Editor = copyKamokuCodeEditor
        shtKamokuList(2, 0).Editor = copyKamokuNameEditor
        shtKamokuList(3, 0).Editor = copyHojoCodeEditor
        shtKamokuList(4, 0).Editor = copyHojoNameEditor
        shtKamokuList(5, 0).Editor = copyKagenComboBox
        shtKamokuList(6, 0).Editor = copyInyoComboBox
        '項目名のセルの色
        shtKamokuList(2, 0).BackColor = copyKamokuNameColor
        shtKamokuList(4, 0).BackColor = copyHojoNameColor

        '行高を設定
        shtKamokuList.Rows.SetAllRowsHeight(copyRowHeight)
    End Sub

    '引用設定区分名称情報データ

    '区分名称文字列


    '引用区分(文字列)


    Private Sub comboBoxListCreate()


        ' Makes three passes over the category-name view (KbnNameID 38 without item 4, then 23,
        ' then 24), filling each combo editor and recording the label texts used by the Convert
        ' functions.
        With kbnNameInfoData.M_ZaiKbnNameInfo
            Dim i As Integer
            '識別科目区分コンボボックスリストの追加
            '-----------------------------------------
            .DefaultView.RowFilter = " KbnNameID = 38 AND KbnNameItemID <> 4"
            '取得した区分名称情報データの件数分、処理を繰り返す。
            Dim colKbnCount As Integer = .DefaultView.Count

            Dim copyShikibetuComboBoxDate As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = Nothing
            copyShikibetuComboBoxDate = copyShikibetuComboBox
            ' Clearing first keeps repeated calls from adding the same labels twice.
            copyShikibetuComboBoxDate.Items.Clear()

            Dim work As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Nothing

            For i = 0 To (colKbnCount - 1)

                work = CType(.DefaultView.Item(i).Row, ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)

                '識別科目区分コンボボックスの設定
                copyShikibetuComboBoxDate.Items.Add(work.KbnNameItemName2)
                ' Item IDs 1 to 3 set the kanjo, gokei and chosei labels; any other item only
                ' becomes a list entry.
                Select Case work.KbnNameItemID
                    Case "1"
                        kanjoKamokuMark = work.KbnNameItemName2
                    Case "2"
                        gokeiKamokuMark = work.KbnNameItemName2
                    Case "3"
                        choseiKamokuMark = work.KbnNameItemName2
                End Select
            Next
            '増減コンボボックスリストの追加
            '-----------------------------------------
            .DefaultView.RowFilter = " KbnNameID = 23"

            '取得した区分名称情報データの件数分、処理を繰り返す
            colKbnCount = .DefaultView.Count
            Dim copyKagenComboBoxData As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = copyKagenComboBox
            '既存データを削除
            copyKagenComboBoxData.Items.Clear()
            Dim kagen As String = String.Empty
            Dim workkagen As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Nothing
            For i = 0 To (colKbnCount - 1)
                workkagen = CType(.DefaultView.Item(i).Row, ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)
                kagen = workkagen.KbnNameItemName2
                '増減コンボボックスの設定
                copyKagenComboBoxData.Items.Add(kagen)
                ' Item "0" sets the plus label, and every other item ID overwrites the minus
                ' label, so the last such row in the view wins.
                If (workkagen.KbnNameItemID.Equals("0")) Then
                    kagenPlus = kagen
                Else
                    kagenMinus = kagen
                End If
            Next
            '引用コンボボックスリストの追加
            '-----------------------------------------
            .DefaultView.RowFilter = " KbnNameID = 24"

            '取得した区分名称情報データの件数分、処理を繰り返す
            colKbnCount = .DefaultView.Count

            Dim copyInyoComboBoxData As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = copyInyoComboBox
            '既存データを削除
            copyInyoComboBoxData.Items.Clear()
            Dim workRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Nothing
            For i = 0 To (colKbnCount - 1)
                workRow = CType(.DefaultView.Item(i).Row, ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)
                '区分名称の設定
                copyInyoComboBoxData.Items.Add(workRow.KbnNameItemName1)
                Select Case workRow.KbnNameItemID
                    Case "0"
                        inyoKbnZoGenSagaku = workRow.KbnNameItemName1
                    Case "1"
                        inyoKbnKarikataHassei = workRow.KbnNameItemName1
                    Case "2"
                        inyoKbnKashikataHasse = workRow.KbnNameItemName1
                    Case "3"
                        inyoKbnKishuZan = workRow.KbnNameItemName1
                    Case "4"
                        inyoKbnKimathuZan = workRow.KbnNameItemName1
                End Select
            Next
            'シート行の表示形式とプルダウンリストを設定
            For i = 0 To shtKamokuList.Rows.Count - 1
                shtKamokuList(0, i).Editor = copyShikibetuComboBoxDate
                shtKamokuList(5, i).Editor = copyKagenComboBoxData
                shtKamokuList(6, i).Editor = copyInyoComboBoxData
            Next
        End With

    End Sub
#End Region

#Region "保存処理"
    Private Function cfDataSave() As Boolean
        SetSheetHojoKamoku()
        ' Completing the pending edit first makes the cell text being typed visible to
        ' SetSheetToTable.
        shtKamokuList.KeyAction(KeyAction.CompleteEdit) '確定処理を実行
        SetSheetToTable()
        '変更がされていない場合処理終了
        If komokuAddFlg = False And komokuDeleteFlg = False AndAlso CheckEmptyRow() = True Then
            Return False
        End If
        ' Empty rows are removed from the table and the sheet before the datasets go to the
        ' gateway.
        DeleteEmptyRow()
        DeleteEmptySheetRow()
        Dim cf As New ServiceGateway.ZaiCfKamokuInputLogicGW
        ' Both datasets are sent before AcceptChanges; if a gateway call throws, the row changes
        ' stay pending and can be sent again.
        cf.SetCfKamokuData(UserContext, cfKamokuData)
        cf.SetCfKamokuInyoSetteiData(UserContext, cfKamokuInyoSetteiInfoData)
        'CF科目の保存
        cfKamokuData.AcceptChanges()
        'CF科目引用設定の保存
        cfKamokuInyoSetteiInfoData.AcceptChanges()
        ' True tells the caller that data was sent.
        Return True
    End Function
    ''' <summary>
    ''' Returns the largest value of idColumn among rows matching selectValue, or 0 when none match;
    ''' for IDs 3, 7 and 5 it returns 7.
    ''' </summary>
    Private Function GetMaxID(ByVal value As DataTable, ByVal idColumn As String, Optional ByVal selectValue As String = "") As Integer
        Dim id As Integer = 0
        Dim nodeRows() As DataRow = value.Select(selectValue)
        For i As Integer = 0 To nodeRows.Length - 1 Step 1
            If NInt(nodeRows(i)(idColumn)) > id Then
                id = NInt(nodeRows(i)(idColumn))
            End If
        Next
        Return id
    End Function
#End Region

#Region "科目の追加"
    ''' <summary>
    ''' Adds a CF kamoku with ID one above the current maximum, placed at the selected kamoku's
    ''' display order, and pushes later rows down by one.
    ''' </summary>
    Private Sub AddCFKamoku()
        Dim maxID As Integer = GetMaxID(cfKamokuData.M_ZaiCFKamoku, "CFKamokuNaibuID")
        Dim option_MidashiNaibuID As String = treBase.SelectedNodes(0).Key
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFkamokuNaibuID = " & option_MidashiNaibuID
        ' The selected node's Key must match a row; with none, DefaultView(0) is out of range and
        ' throws.
        Dim work As ZaiCFKamokuData.M_ZaiCFKamokuRow = CType(cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Row, ZaiCFKamokuData.M_ZaiCFKamokuRow)
        Dim newShukeisakiCFKamokuNaibuID As Integer = work.MidashiCFKamokuNaibuID
        Dim newBunsekiKbn As String = work.BunsekiKbn
        Dim newDisplayOrder As Integer = work.DisplayOrder
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
        ' Uses ">=", so the selected row itself can be the first match when its MidashiMeisaiKbn
        ' is 1 or 4.
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "DisplayOrder >= " & newDisplayOrder & " AND (MidashiMeisaiKbn = 1 OR MidashiMeisaiKbn = 4)"
        cfKamokuData.M_ZaiCFKamoku.DefaultView.Sort = "DisplayOrder ASC"
        Dim newNaibuID As Integer = -1
        Dim newFind As Boolean = False
        If cfKamokuData.M_ZaiCFKamoku.DefaultView.Count <> 0 Then
            newFind = True
            ' The first match in display order becomes the new row's Shukeisaki ID; with no match
            ' it stays Null.
            newNaibuID = NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Item("CFKamokuNaibuID"))
        End If
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
        cfKamokuData.M_ZaiCFKamoku.DefaultView.Sort = String.Empty
        Dim newRow As ZaiCFKamokuData.M_ZaiCFKamokuRow = Nothing
        newRow = cfKamokuData.M_ZaiCFKamoku.NewM_ZaiCFKamokuRow
        newRow.JimushoID = UserContext.JimushoID
        newRow.NaibuID = UserContext.Komonsaki.NaibuID
        newRow.CFKamokuNaibuID = maxID + 1
        ' The display order stays Null until the row is in the table and the tree, and it is set
        ' below.
        newRow.NDisplayOrder = DBNull.Value
        newRow.CFKamokuCode = "0000"
        newRow.CFKamokuName = "新しいキャッシュ・フロー科目"
        newRow.MidashiMeisaiKbn = "0"
        If newFind = True Then
            newRow.ShukeisakiCFKamokuNaibuID = newNaibuID
        Else
            newRow.NShukeisakiCFKamokuNaibuID = DBNull.Value
        End If
        newRow.MidashiCFKamokuNaibuID = newShukeisakiCFKamokuNaibuID
        newRow.BunsekiKbn = newBunsekiKbn
        cfKamokuData.M_ZaiCFKamoku.AddM_ZaiCFKamokuRow(newRow)
        '保存する前にツリーに追加する
        InsertOfNode(newRow)

        '表示順の取得
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & NStr(maxID + 1)
        ' The new row takes over the selected row's order; for example, with order 5 the new row
        ' gets 5.
        cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0)("DisplayOrder") = newDisplayOrder
        Dim displayOrder As Integer = NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(0)("DisplayOrder"))
        If newFind Then '次の科目がある場合

            '次の科目になるものの順序を変更する
            '表示順の取得
            cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
            ' The new row is excluded so only the existing rows shift; rows ordered 5, 6 and 7
            ' become 6, 7 and 8.
            cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "DisplayOrder >= " & displayOrder & " AND CFKamokuNaibuID <> " & NStr(maxID + 1)
            For i As Integer = 0 To cfKamokuData.M_ZaiCFKamoku.DefaultView.Count - 1
                cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i)("DisplayOrder") = NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i)("DisplayOrder")) + 1
            Next
        End If
        '表示順の取得
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty

        SetPrevVisibleNode()
        txtCashFlowKamokuCode.Focus()
        txtCashFlowKamokuCode.SelectAll()
    End Sub

    Private Sub InsertKamokuList(ByVal index As Integer)
        Me.shtKamokuList.Controller.InsertLine(index)
        ' The copy runs before NewLineSettei, and SetNewKamokuListRow then overwrites the copied
        ' cells with defaults.
        Me.shtKamokuList.Controller.CopyLine(Me.shtKamokuList.ActivePosition.Row + 1, Me.shtKamokuList.ActivePosition.Row)
        Dim newRenban As Integer = NewLineSettei()
        '行データを消す。
        SetNewKamokuListRow(index, NStr(newRenban))
    End Sub
    Private Sub AddKamokuList()
        Me.shtKamokuList.Controller.AddLine()
        Dim newRenban As Integer = NewLineSettei()
        ' The style copy is applied only when the sheet has just its first line.
        If Me.shtKamokuList.MaxRows = 1 Then
            setGridRowsStyle()
        End If
        SetNewKamokuListRow(Me.shtKamokuList.Rows.Count - 1, NStr(newRenban))
    End Sub
    ''' <summary>
    ''' Enables columns 0 to 6 and resets them to defaults: kanjo kind, empty codes and names, the
    ''' plus label and the first citation label; column 7 gets the given Renban.
    ''' </summary>
    Private Sub SetNewKamokuListRow(ByVal index As Integer, ByVal renban As String)
        '入力可能にする
        Me.shtKamokuList(0, index).Enabled = True
        Me.shtKamokuList(1, index).Enabled = True
        Me.shtKamokuList(2, index).Enabled = True
        Me.shtKamokuList(3, index).Enabled = True
        Me.shtKamokuList(4, index).Enabled = True
        Me.shtKamokuList(5, index).Enabled = True
        Me.shtKamokuList(6, index).Enabled = True
        '項目を更新する。
        '識別科目区分
        Me.shtKamokuList(0, index).Text = kanjoKamokuMark
        '科目コード1
        Me.shtKamokuList(1, index).Text = String.Empty
        '科目名称1
        Me.shtKamokuList(2, index).Text = String.Empty
        '科目コード2
        Me.shtKamokuList(3, index).Text = String.Empty
        '科目名称2
        Me.shtKamokuList(4, index).Text = String.Empty
        '増減コンボボックス
        Me.shtKamokuList(5, index).Text = kagenPlus
        '連番
        Me.shtKamokuList(7, index).Text = renban

        'シートの色を変える
        SetSheetSetting()
        '引用コンボボックス
        Me.shtKamokuList(6, index).Text = inyoKbnZoGenSagaku
    End Sub
#End Region

End Class
