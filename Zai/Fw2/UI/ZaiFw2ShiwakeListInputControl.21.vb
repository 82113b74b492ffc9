' Builds a guide of account candidates from past shared import mappings whose trade name matches a
' journal row, and writes the candidate the user picks back into the active row of the journal
' grid. MakeKamokuCandidatesGuideData must run first: it fills targetKamokuCandidates and replaces
' the guide's data table, adding display columns whose HojoShiyoKbn and BumonShiyoKbn flags later
' decide what SetKamokuCandidates copies. SetKamokuCandidates writes the account, sub-account,
' department, tax settings and summary text, redraws the row and moves focus. It then clears
' targetKamokuCandidates, so the next guide starts empty.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data.DBAccess
Imports Jalnorex.Ixvorio.Framework.Data.GenerateCodeCommon
Imports Jalnorex.Ixvorio.Framework.Library.ExecutionInfo
Imports Jalnorex.Ixvorio.Framework.Library.Licence
Imports Jalnorex.Ixvorio.Framework.Library.Message
Imports Jalnorex.Ixvorio.Framework.Library.Message.MessageBoxButtons
Imports Jalnorex.Ixvorio.Framework.UI.Jalnorex.Controls.JalnorexTextBox
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.Win.BaseGrid
Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Fw.UI.ZaiFwUserControlBase

#Region "メンバー変数"

#Region "その他(バックアップデータ、ショートカットキー押下時の位置保持...)"


    '---------------------------------------------------------------------
    '   予期メンバー

#End Region
#End Region

#Region "ジェネレータ機能"

    ''' <summary>
    ''' Returns True only when at least one mapping matches row.TradeName and a table was loaded
    ''' into the guide. Otherwise the function ends without a Return and yields False, the Boolean
    ''' default.
    ''' </summary>
    Private Function MakeKamokuCandidatesGuideData(ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) As Boolean

        ' Cleared first so the list holds only the Renban values from this call's matches.
        targetKamokuCandidates.Clear()

        For Each data As Integer In From item In SharedImportMapping.M_ZaiSharedImportMapping Where (CheckTargetKamokuCandidates(item, row.TradeName)) Select item.Renban

            targetKamokuCandidates.Add(data)

        Next

        ' Recounts the matching rows here because targetKamokuCandidates is non-empty only if
        ' CheckTargetKamokuCandidates accepted at least one mapping.
        If Not targetKamokuCandidates.Count = 0 Then

            ' Sorting by DenpyoDate descending before grouping keeps each group's rows newest
            ' first, so Item.First is the most recent mapping for each
            ' account/department/sub-account/tax/category combination. FindByRenban then turns it
            ' back into a typed row.
            Dim ret = From item In SharedImportMapping.M_ZaiSharedImportMapping.AsEnumerable Where CheckTargetKamokuCandidates(item, row.TradeName) Order By item.DenpyoDate Descending Group By item.KamokuNaibuID, item.BumonNaibuID, item.HojoNaibuID, item.ZeiritsuKbn, item.KazeiKbn, item.SeikyuKbn Into Item = Group Let result = SharedImportMapping.M_ZaiSharedImportMapping.FindByRenban(Item.First.Renban) Select result

            If Not ret.Count = 0 Then

                With guiKamokuCandidatesGuide.GuideData

                    ' Drops any table from an earlier call, so table 0 is always the fresh copy
                    ' built below.
                    If .Tables.Count <> 0 Then .Tables.RemoveAt(0)
                    .Tables.Add(ret.CopyToDataTable)

                    ' These columns are added only for display and are filled per row in the loop
                    ' below; the copied mapping columns are left unchanged.
                    .Tables(0).Columns.Add(New DataColumn("KamokuCode", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("KamokuName", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("HojoCode", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("HojoName", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("BumonCode", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("BumonName", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("ZeiritsuName", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("SeikyuName", GetType(String)))
                    .Tables(0).Columns.Add(New DataColumn("HojoShiyoKbn", GetType(Boolean)))
                    .Tables(0).Columns.Add(New DataColumn("BumonShiyoKbn", GetType(Boolean)))
                    .Tables(0).Columns.Add(New DataColumn("KazeiKbn2", GetType(String)))

                    '------------------------------------------------------------------------------------------------------------
                    'データセット上書き
                    '------------------------------------------------------------------------------------------------------------
                    Dim flgZeiritsu As Boolean = Me.IsEditableZeiritsu(If(row.DenpyoDate.Equals(Date.MinValue), yokkiToDate, row.DenpyoDate))
                    ' The tax-rate list and the category data are loaded with the same date as
                    ' flgZeiritsu, falling back to yokkiToDate when DenpyoDate is Date.MinValue.
                    ' Both run before the loop, which then reads GetZeiritsuName and
                    ' seikyuKbnList.
                    Call GetZeiritsuList(If(row.DenpyoDate.Equals(Date.MinValue), yokkiToDate, row.DenpyoDate))


                    UpdateSeikyuKbnData(If(row.DenpyoDate.Equals(Date.MinValue), yokkiToDate, row.DenpyoDate))


                    For Each df As DataRow In .Tables(0).Rows

                        ' Keeps a string copy of KazeiKbn so it can be blanked below without
                        ' touching the original column.
                        df.Item("KazeiKbn2") = df.Item("KazeiKbn").NStr()

                        ' Both flags default to False and become True only when the matching
                        ' master row is found. SetKamokuCandidates sets the sub-account or
                        ' department only when its flag is True.
                        df.Item("HojoShiyoKbn") = False
                        df.Item("BumonShiyoKbn") = False
                        Dim kamoku = GetKamouRow(df.Item("KamokuNaibuID").NInt())
                        If Not kamoku Is Nothing Then

                            df.Item("KamokuCode") = kamoku.KamokuCodeChar
                            df.Item("KamokuName") = kamoku.HyojiName

                            If kamoku.HojoShiyoKbn Then
                                Dim hojo = GetHojoRow(kamoku.KamokuNaibuID, df.Item("HojoNaibuID").NInt())

                                If Not hojo Is Nothing Then
                                    df.Item("HojoCode") = hojo.HojoCode
                                    df.Item("HojoName") = hojo.HyojiName
                                    df.Item("HojoShiyoKbn") = True
                                End If
                            End If

                            ' The department is looked up only when an ID is stored and either
                            ' department management applies to this account or project management
                            ' applies to it.
                            If Not df.Item("BumonNaibuID") Is DBNull.Value Then

                                If (BumonKanriShiyoKbn AndAlso kamoku.BumonShiyoKbn) OrElse (ProjectKanriShiyoKbn AndAlso kamoku.ProjectShiyoKbn) Then
                                    Dim bumon = GetBumonRow(df.Item("BumonNaibuID").NInt(), kamoku.KamokuCodeChar)

                                    If Not bumon Is Nothing Then
                                        df.Item("BumonCode") = bumon.BumonCode
                                        df.Item("BumonName") = bumon.BumonName
                                        df.Item("BumonShiyoKbn") = True
                                    End If
                                End If

                            End If
                        End If

                        ' When the tax rate cannot be edited for the date, the tax, taxable and
                        ' category names are blanked so the guide shows nothing for them.
                        If flgZeiritsu Then

                            'DBから取得した情報をセット
                            If df.Item("ZeiritsuKbn") IsNot DBNull.Value Then
                                df.Item("ZeiritsuName") = GetZeiritsuName(df.Item("ZeiritsuKbn").NStr())
                            End If

                            'DBから取得した情報をセット
                            If df.Item("SeikyuKbn") IsNot DBNull.Value Then
                                ' Category codes missing from seikyuKbnList leave SeikyuName null.
                                If seikyuKbnList.ContainsKey(df.Item("SeikyuKbn").NStr()) Then
                                    df.Item("SeikyuName") = seikyuKbnList(df.Item("SeikyuKbn").NStr())
                                End If
                            End If
                        Else
                            df.Item("ZeiritsuName") = String.Empty
                            df.Item("KazeiKbn2") = String.Empty
                            df.Item("SeikyuName") = String.Empty

                        End If

                    Next

                End With

                ' Called only after table 0 is fully filled, so the guide reads the finished data.
                guiKamokuCandidatesGuide.GetDBtoGuideData()

                Return True

            End If

        End If

    End Function

#End Region

    ''' <summary>
    ''' number must be numeric text for CInt. It picks the guide row whose values are applied to the
    ''' active grid row.
    ''' </summary>
    Private Sub SetKamokuCandidates(ByVal number As String)


        Dim SelectRow = guiKamokuCandidatesGuide.GetSelectRow(CInt(number))

        ' Any active cell key not starting with "Kari" is treated as the credit side.
        Dim ShiwakeType As KariKashiKbn = If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi)

        '科目をセット
        dgdShiwakeDenpyo.ActiveCell.Text = SelectRow.Item("KamokuCode").NStr()
        ' The account row is looked up by the code just written into the cell.
        SetKamoku(ShiwakeType, dgdShiwakeDenpyo.ActiveMRowIndex, GetKamouRow(dgdShiwakeDenpyo.ActiveCell.Text))

        '補助をセット
        If SelectRow.Item("HojoShiyoKbn").NBool() Then
            SetHojo(ShiwakeType, dgdShiwakeDenpyo.ActiveMRowIndex, GetHojoRow(SelectRow.Item("KamokuNaibuID").NInt(), SelectRow.Item("HojoCode").NStr()))
        End If


        '部門区分をセット
        If SelectRow.Item("BumonShiyoKbn").NBool() Then
            SetBumon(ShiwakeType, dgdShiwakeDenpyo.ActiveMRowIndex, GetBumonRow(SelectRow.Item("BumonCode").NStr(), SelectRow.Item("KamokuCode").NStr()))
        End If

        Dim Flg As Boolean = False

        ' flgZeiritsu below uses the same yokkiToDate fallback as the guide build, so both steps
        ' judge editability for the same date.
        Dim row = Me.GetDataRow(-1)
        Dim flgZeiritsu As Boolean = Me.IsEditableZeiritsu(If(row.DenpyoDate.Equals(Date.MinValue), yokkiToDate, row.DenpyoDate))

        If flgZeiritsu Then

            '税率
            If Not SelectRow.Item("ZeiritsuKbn").ToString() = String.Empty Then
                Dim zeiritsuKbn = GetZeiritsuKbn(SelectRow.Item("ZeiritsuKbn").ToString())


                If ShiwakeType = KariKashiKbn.Kari Then

                    '貸借区分＝"1"　-> 借方を設定
                    row.KariZeiritsuKbn = zeiritsuKbn
                Else

                    '貸借区分＝"2"　-> 貸方を設定
                    row.KashiZeiritsuKbn = zeiritsuKbn

                End If

                ' Flg records that at least one tax field changed, so SetShohizeiKbn runs once
                ' after all three checks rather than after each.
                Flg = True

            End If

            If Not SelectRow.Item("KazeiKbn").ToString() = String.Empty Then

                ' The code goes through GetKazeiRow, and its KazeiKbn is what gets stored on the
                ' chosen side.
                Dim kazeiKbn = GetKazeiRow(SelectRow.Item("KazeiKbn").ToString())

                If ShiwakeType = KariKashiKbn.Kari Then

                    '貸借区分＝"1"　-> 借方を設定
                    row.KariKazeiKbn = kazeiKbn.KazeiKbn
                Else

                    '貸借区分＝"2"　-> 貸方を設定
                    row.KashiKazeiKbn = kazeiKbn.KazeiKbn

                End If

                Flg = True

            End If


            If Not SelectRow.Item("SeikyuKbn").ToString() = String.Empty Then

                If ShiwakeType = KariKashiKbn.Kari Then

                    '貸借区分＝"1"　-> 借方を設定
                    row.KariSeikyuKbn = SelectRow.Item("SeikyuKbn").ToString()
                Else

                    '貸借区分＝"2"　-> 貸方を設定
                    row.KashiSeikyuKbn = SelectRow.Item("SeikyuKbn").ToString()

                End If

                Flg = True

            End If



            '変更更新（消費税区分判断有り）
            If Flg Then
                ' Runs only when the tax rate is editable for the date and at least one of the
                ' three fields was written.
                Call SetShohizeiKbn(ShiwakeType, CodeUpdateKbn.Other, row)
            End If

        End If




        ''摘要_摘要条件（前方一致）が入っている場合は、摘要に連結する
        Dim mstShared = (From item In SharedImportMapping.M_ZaiSharedImportMapping Where CheckNTokurei(item, row.TradeName) Order By item.Tekiyo, item.Renban Ascending).FirstOrDefault

        ' The mapping checked here is the first match from CheckNTokurei, ordered by Tekiyo and
        ' then Renban ascending. With no match, the summary and NTokureiName are left as they are.
        If Not mstShared Is Nothing Then

            ' TekiyoConditions "1" replaces the summary, "2" puts the mapping text in front and
            ' "3" puts it after, each joined by one space. For example, mapping "A" with row
            ' summary "B" gives "A B" for "2" and "B A" for "3". Any other value leaves the
            ' summary unchanged.
            If mstShared.TekiyoConditions = "1" Then

                row.Tekiyo = mstShared.Tekiyo

            ElseIf mstShared.TekiyoConditions = "2" Then

                row.Tekiyo = mstShared.Tekiyo & Space(1) & row.Tekiyo

            ElseIf mstShared.TekiyoConditions = "3" Then

                row.Tekiyo = row.Tekiyo & Space(1) & mstShared.Tekiyo


            End If

            '消費税区分
            UpdateSeikyuKbnData(row.DenpyoDate)

            ' Both lookups use the same predicate, so the check below passes whenever any entry of
            ' seikyuKbnData has ControlKbn "1".
            Dim allSeikyuKbn = seikyuKbnData.FirstOrDefault(Function(func) func.ControlKbn = "1")
            Dim kariSeikyuKbn = seikyuKbnData.FirstOrDefault(Function(func) func.ControlKbn = "1")

            If (Not allSeikyuKbn Is Nothing AndAlso allSeikyuKbn.ControlKbn = "1") OrElse
                (Not kariSeikyuKbn Is Nothing AndAlso kariSeikyuKbn.ControlKbn = "1") Then
                ' An empty NTokureiName is stored as DBNull rather than an empty string.
                row.NTokureiName = If(mstShared.NTokureiName = String.Empty, DBNull.Value, mstShared.NTokureiName)

            End If

        End If

        ' The candidate list built by MakeKamokuCandidatesGuideData is discarded once a choice has
        ' been applied.
        targetKamokuCandidates.Clear()

        '行更新
        Call SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, False)

        'SetKamokuCandidates後の移動先を貸借で振り分ける
        If ShiwakeType = KariKashiKbn.Kari Then

            ' After a debit entry, focus goes to the credit account code. After a credit entry, it
            ' goes to Kingaku.
            dgdShiwakeDenpyo.ActiveCellKey = "KashiKamokuCode"

        Else
            dgdShiwakeDenpyo.ActiveCellKey = "Kingaku"
        End If

    End Sub


End Class
