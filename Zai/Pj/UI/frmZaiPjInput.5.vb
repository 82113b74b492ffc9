' Holds the project input form's logic for adding, changing and saving project records through the
' card fields beside the project list. IsDataChenge and IsPjCodeIgaiInput compare the card with
' the working table CPjBmInfoDs. InsertProjectInfo and UpdateProjectInfo write the card into that
' table. WriteData then calls DataHozon, which builds history rows by comparing the working table
' with the snapshot CPjBmInfoDsLoad. It rebuilds the department and project-info datasets and
' sends them, with the deletion list DlBumonNaibuID, to the business-logic gateway. After a save,
' the snapshot is reset to the saved state, so the next save's history is measured from it.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data.CZaiProjectBumonInfoData
Imports Jalnorex.Ixvorio.Zai.Pj.Data.CZaiProjectKanseiDateData
Imports Jalnorex.Ixvorio.Zai.Pj.Data.NkCZaiProjectSikkouRirekiData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiProjectInfoData
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.M_ZaiFwRelationData
Imports Jalnorex.Ixvorio.Framework.Report.ReportTemplate
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHistoryMasterData
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiPjInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "メソッド（ロジック）"

    ''' <summary>
    ''' プロジェクトコード以外の入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPjCodeIgaiInput() As Boolean

        'プロジェクト名が入力されている場合、True
        If txtProjectName.Text <> "" Then
            ' Returns at the first field found with input. The project code is never checked, so a
            ' card holding only a code yields False.
            Return True
        End If

        'フリガナが入力されている場合、True
        If txtFurigana.Text <> "" Then
            Return True
        End If

        '場所が入力されている場合、True
        If txtBasho.Text <> "" Then
            Return True
        End If

        '発注者が入力されている場合、True
        If txtHacchusha.Text <> "" Then
            Return True
        End If

        '請負金額が入力されている場合、True
        If NullReplace.NDec(txtUkeoiKingaku.DBValue) <> 0 Then
            ' An amount that converts to exactly zero counts as not entered.
            Return True
        End If

        '開始年月日が入力されている場合、True
        If Not IsDBNull(txtDateKaishi.DBValue) OrElse txtDateKaishi.Year <> 0 OrElse txtDateKaishi.Month <> 0 OrElse txtDateKaishi.Day <> 0 Then
            ' A date counts as entered if the editor holds a value or any of its year, month or
            ' day parts is non-zero, so a partly typed date such as month only also counts.
            Return True
        End If

        '終了年月日が入力されている場合、True
        If Not IsDBNull(txtDateShuryo.DBValue) OrElse txtDateShuryo.Year <> 0 OrElse txtDateShuryo.Month <> 0 OrElse txtDateShuryo.Day <> 0 Then
            Return True
        End If

        '上位部門コードが入力されている場合、True
        If uclBumonCode.Text <> "" Then
            Return True
        End If

        '完成年月日が入力されている場合、True
        If Not IsDBNull(txtDateKansei.DBValue) OrElse txtDateKansei.Year <> 0 OrElse txtDateKansei.Month <> 0 OrElse txtDateKansei.Day <> 0 Then
            Return True
        End If

        ' Reached only when every checked field is empty or zero.
        Return False

    End Function

    ''' <summary>
    ''' データの追加処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InsertProjectInfo()

        Dim dr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow

        dr = CPjBmInfoDs.C_ZaiProjectBumonInfo.NewC_ZaiProjectBumonInfoRow

        ' The new internal ID starts one above MaxNaibuID. The loop skips IDs already used by last
        ' year's completed projects for the same office and client. Example: with MaxNaibuID 10
        ' and last-year rows at 11 and 12, the ID becomes 13.
        dr.BumonNaibuID = MaxNaibuID + 1

        Do While PjInputData.LastYearKanseiProject.M_ZaiProjectInfo.Where(Function(x) _
                                                      x.JimushoID = Me.UserContext.JimushoID AndAlso _
                                                      x.NaibuID = Me.UserContext.Komonsaki.NaibuID AndAlso _
                                                       x.BumonNaibuID = dr.BumonNaibuID).Count <> 0
            dr.BumonNaibuID += 1
        Loop

        ' Keeping MaxNaibuID at the ID just used makes the next insert start above it, so two new
        ' rows in one session never share an ID.
        MaxNaibuID = dr.BumonNaibuID

        dr.BumonCode = txtProjectCode.Text  'プロジェクトコード
        dr.BumonName = txtProjectName.Text  'プロジェクト名
        dr.Furigana = txtFurigana.Text      'フリガナ

        ' An empty parent code is stored as parent internal ID 0.
        If uclBumonCode.Text = "" Then
            dr.ParentBumonNaibuID = 0
        Else
            dr.ParentBumonNaibuID = uclBumonCode.GetBumonNaibuID
        End If

        dr.ParentBumonCode = uclBumonCode.Text   '上位部門コード
        dr.ParentBumonName = uclBumonCode.GetBumonName          '上位部門名

        ' "5" marks the row as a project department. DataHozon selects department rows by this
        ' same value to remove and rebuild them.
        dr.KyotsuhiBumon = "5"

        dr.SetProjectHaifuKijunCodeNull()               '配賦基準コード

        dr.ProjectAddress = txtBasho.Text '場所
        dr.Hacchusha = txtHacchusha.Text '発注者
        dr.UkeoiGaku = NullReplace.NDec(txtUkeoiKingaku.Value)

        dr.NKaishiDate = txtDateKaishi.DBValue '開始年月日
        dr.NShuryoDate = txtDateShuryo.DBValue '終了年月日
        ' These flags are stored as the inverse of their checkboxes: a checked box stores False.
        ' UpdateProjectInfo and IsDataChenge therefore treat "flag = Checked" as a difference.
        dr.KanseiSetteiKbn = Not chkKanseiHandan.Checked   '完成設定区分
        dr.NKanseiDate = txtDateKansei.DBValue '完成年月日
        dr.KanseiDateKessanKbn = False        '完成日決算区分
        dr.FurikaeKbn = Not chkGenkaFurikae.Checked               '原価振替処理対象区分
        dr.KanseiDeleteKbn = Not chkNendoIdo.Checked                '完成時年度異動区分

        ' The row enters the table with RowState Added, which is how WriteData and DataHozon find
        ' it.
        CPjBmInfoDs.C_ZaiProjectBumonInfo.AddC_ZaiProjectBumonInfoRow(dr)

    End Sub

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateProjectInfo()

        Dim PjBmInfoDr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow()
        Dim PjKanseiDateDr As CZaiProjectKanseiDateData.C_ZaiProjectKanseiDateRow()

        Dim selectNaibuID As Integer

        ' BeforeRow indexes the view PjBmInfoDv to get the internal ID of the row the card was
        ' showing. The row is then looked up in the table by that ID, so a row with that ID must
        ' exist for PjBmInfoDr(0) to be valid.
        selectNaibuID = NullReplace.NInt(PjBmInfoDv(BeforeRow)("BumonNaibuID"))

        PjBmInfoDr = CType(CPjBmInfoDs.C_ZaiProjectBumonInfo.Select(String.Format("BumonNaibuID={0}", selectNaibuID)), CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow())

        ' Each field below is assigned only when it differs from the card.
        If PjBmInfoDr(0).BumonCode <> txtProjectCode.Text Then
            ' This is a string comparison. Changing "P001" to "P010" sets IsPjCodeHenkoUpFlg;
            ' changing "P010" to "P001" does not.
            If PjBmInfoDr(0).BumonCode < txtProjectCode.Text Then
                IsPjCodeHenkoUpFlg = True
            End If
            PjBmInfoDr(0).BumonCode = txtProjectCode.Text  'プロジェクトコード
        End If

        If PjBmInfoDr(0).BumonName <> txtProjectName.Text Then
            PjBmInfoDr(0).BumonName = txtProjectName.Text  'プロジェクト名
        End If

        If PjBmInfoDr(0).Furigana <> txtFurigana.Text Then
            PjBmInfoDr(0).Furigana = txtFurigana.Text      'フリガナ
        End If

        If PjBmInfoDr(0).ProjectAddress <> txtBasho.Text Then
            PjBmInfoDr(0).ProjectAddress = txtBasho.Text  '場所
        End If

        If PjBmInfoDr(0).Hacchusha <> txtHacchusha.Text Then
            PjBmInfoDr(0).Hacchusha = txtHacchusha.Text  '発注者
        End If

        ' The amount is compared as a converted decimal but written through NUkeoiGaku from the
        ' editor's DBValue. InsertProjectInfo instead writes UkeoiGaku from the converted Value.
        If PjBmInfoDr(0).UkeoiGaku <> NullReplace.NDec(txtUkeoiKingaku.Value) Then
            PjBmInfoDr(0).NUkeoiGaku = txtUkeoiKingaku.DBValue  '請負金額
        End If

        ' Equals on the stored value against DBValue makes DBNull on both sides count as equal, so
        ' an empty date stays unchanged.
        If Not PjBmInfoDr(0).NKaishiDate.Equals(txtDateKaishi.DBValue) Then
            PjBmInfoDr(0).NKaishiDate = txtDateKaishi.DBValue '開始年月日
        End If

        If Not PjBmInfoDr(0).NShuryoDate.Equals(txtDateShuryo.DBValue) Then
            PjBmInfoDr(0).NShuryoDate = txtDateShuryo.DBValue '終了年月日
        End If

        ' The parent ID and parent name are refreshed only when the parent code text changed.
        If PjBmInfoDr(0).ParentBumonCode <> uclBumonCode.Text Then
            If uclBumonCode.Text = "" Then
                PjBmInfoDr(0).ParentBumonNaibuID = 0
            Else
                PjBmInfoDr(0).ParentBumonNaibuID = uclBumonCode.GetBumonNaibuID
            End If
            PjBmInfoDr(0).ParentBumonCode = uclBumonCode.Text   '上位部門コード
            PjBmInfoDr(0).ParentBumonName = uclBumonCode.GetBumonName          '上位部門名
        End If

        ' Because the flag is the inverse of the checkbox, equality means they disagree. Example:
        ' stored True with the box checked becomes False.
        If PjBmInfoDr(0).FurikaeKbn = chkGenkaFurikae.Checked Then
            PjBmInfoDr(0).FurikaeKbn = Not chkGenkaFurikae.Checked       '原価振替処理対象区分
        End If

        If PjBmInfoDr(0).KanseiSetteiKbn = chkKanseiHandan.Checked Then
            PjBmInfoDr(0).KanseiSetteiKbn = Not chkKanseiHandan.Checked   '完成設定区分
        End If

        ' When the completion date changes and the completion flag is False, the settlement flag
        ' is reset to False.
        If Not PjBmInfoDr(0).NKanseiDate.Equals(txtDateKansei.DBValue) Then
            PjBmInfoDr(0).NKanseiDate = txtDateKansei.DBValue
            If PjBmInfoDr(0).KanseiSetteiKbn = False Then
                PjBmInfoDr(0).KanseiDateKessanKbn = False
            End If
        End If

        ' When the completion flag is True, the settlement flag is copied from the completion-date
        ' row with the same ID. If no such row exists, the flag is left as it was.
        If PjBmInfoDr(0).KanseiSetteiKbn Then

            PjKanseiDateDr = CType(CPjKanseiDs.C_ZaiProjectKanseiDate.Select(String.Format("BumonNaibuID={0}", selectNaibuID)), CZaiProjectKanseiDateData.C_ZaiProjectKanseiDateRow())
            If PjKanseiDateDr.Length > 0 Then
                PjBmInfoDr(0).KanseiDateKessanKbn = PjKanseiDateDr(0).KanseiDateKessanKbn '完成日決算区分
            End If

        End If

        If PjBmInfoDr(0).KanseiDeleteKbn = chkNendoIdo.Checked Then
            PjBmInfoDr(0).KanseiDeleteKbn = Not chkNendoIdo.Checked              '完成時年度異動区分
        End If


    End Sub

    ''' <summary>
    ''' データの書込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteData(ByVal genkaCalcKbn As Boolean)
        ' The scan runs only if no change is flagged yet. Any Added or Modified row sets the flag;
        ' deleted rows are not looked at here.
        If IsDataHenko = False Then

            For i As Integer = 0 To CPjBmInfoDs.C_ZaiProjectBumonInfo.Count - 1
                If CPjBmInfoDs.C_ZaiProjectBumonInfo.Rows(i).RowState = DataRowState.Added Or CPjBmInfoDs.C_ZaiProjectBumonInfo.Rows(i).RowState = DataRowState.Modified Then
                    IsDataHenko = True
                End If
            Next

        End If

        If IsDataHenko Then

            '原価集計区分を更新
            If genkaCalcKbn Then
                ' The cost calculation flag is set before saving, and only when the caller asks
                ' for it.
                Dim PjGenkaCalcLogic As New ZaiFwPjGenkaCalcLogicGW
                PjGenkaCalcLogic.SetProjectCalcKbn(Me.UserContext)
            End If

            'データの保存
            DataHozon()

            ' In multi-user mode, other users are told the project master changed, and only after
            ' the save has run.
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim CmmLogic As New ZaiFwCommonLogicGW
                CmmLogic.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.Project_Master, "", "", Nothing, Nothing)
            End If

        End If
    End Sub

    ''' <summary>
    ''' データの保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataHozon()
        Dim ZaiBumonDr As M_CmmZaiKomonsakiBumonInfoRow()
        Dim ZaiHistoryMasterDs As New ZaiHistoryMasterData
        Dim PjInputBusinessLogic As ZaiPjInputBusinessLogicGW
        Dim PjDs As ZaiProjectInfoData
        Dim PjBmInfDs As CZaiProjectBumonInfoData
        Dim CommonNowDate As Date = Now

        ' DlBumonNaibuID is used inside an IN clause, so it holds a comma-separated ID list such
        ' as "3,7". Each listed row's loaded values are logged with history type "02". All history
        ' rows in one save share CommonNowDate.
        If DlBumonNaibuID <> "" Then

            Dim drs() As DataRow = CPjBmInfoDsLoad.C_ZaiProjectBumonInfo.Select("BumonNaibuID IN(" & DlBumonNaibuID & ")")

            For Cnt As Integer = 0 To drs.Length - 1
                Dim dr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow = CType(drs(Cnt), CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow)

                AddHistoryMasterRow(ZaiHistoryMasterDs, "02", CommonNowDate, dr)
            Next
        End If

        ' A modified row is logged as type "01" only when its code or name differs from the loaded
        ' snapshot. Modified rows missing from the snapshot are skipped.
        PjBmInfDs = CType(CPjBmInfoDs.GetChanges(DataRowState.Modified), CZaiProjectBumonInfoData)
        If Not PjBmInfDs Is Nothing Then
            For Each PjBmInfDr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In PjBmInfDs.C_ZaiProjectBumonInfo
                Dim PjOldBmInfDr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow = CPjBmInfoDsLoad.C_ZaiProjectBumonInfo.FindByBumonNaibuID(PjBmInfDr.BumonNaibuID)
                If Not PjOldBmInfDr Is Nothing Then
                    If PjOldBmInfDr.BumonCode <> PjBmInfDr.BumonCode OrElse PjOldBmInfDr.BumonName <> PjBmInfDr.BumonName Then
                        AddHistoryMasterRow(ZaiHistoryMasterDs, "01", CommonNowDate, PjBmInfDr)
                    End If
                End If
            Next
        End If

        ' Each added row is logged as type "00".
        PjBmInfDs = CType(CPjBmInfoDs.GetChanges(DataRowState.Added), CZaiProjectBumonInfoData)
        If Not PjBmInfDs Is Nothing Then
            For Each PjBmInfDr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In PjBmInfDs.C_ZaiProjectBumonInfo
                AddHistoryMasterRow(ZaiHistoryMasterDs, "00", CommonNowDate, PjBmInfDr)
            Next
        End If

        'ZaiBumonInfoDsからプロジェクト部門を削除
        ZaiBumonDr = CType(ZaiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select("KyotsuhiBumon='5'"), M_CmmZaiKomonsakiBumonInfoRow())

        ' Every project-type department row is removed, and the loop below re-adds one row per
        ' working-table row. The department dataset thus ends with the full current project list,
        ' while other departments stay untouched.
        For i As Integer = 0 To ZaiBumonDr.Length - 1
            ZaiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.RemoveM_CmmZaiKomonsakiBumonInfoRow(ZaiBumonDr(i))
        Next

        'CPjBmInfoDsの全データを挿入
        ' 部門情報のDataSetへ挿入
        ' プロジェクト情報のDataSetへ挿入
        PjDs = New ZaiProjectInfoData
        For i As Integer = 0 To CPjBmInfoDs.C_ZaiProjectBumonInfo.Count - 1

            Dim ZaiBumonInfoRow As M_CmmZaiKomonsakiBumonInfoRow = ZaiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow
            Dim PjInfoRow As M_ZaiProjectInfoRow = PjDs.M_ZaiProjectInfo.NewM_ZaiProjectInfoRow

            With ZaiBumonInfoRow
                .JimushoID = Me.UserContext.JimushoID
                .NaibuID = Me.UserContext.Komonsaki.NaibuID
                ' The department row gets only identity and name fields from the working row;
                ' level, type and allocation fields are fixed values.
                .BumonNaibuID = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).BumonNaibuID
                .SetSortNumberNull()
                .BumonCode = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).BumonCode
                .BumonName = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).BumonName
                .Furigana = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).Furigana
                .ParentBumonNaibuID = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).ParentBumonNaibuID
                .BumonLevel = "0"
                .KyotsuhiBumon = "5"
                .HaifuGakuKbn = "0"
                .JigyoKbn = "0"
                ' "0" is written here whatever the working row holds; InsertProjectInfo sets its
                ' allocation code to null, and that value is not copied.
                .ProjectHaifuKijunCode = "0"
            End With

            ZaiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(ZaiBumonInfoRow)

            ' The project-info row takes the project-specific fields, keyed by the same office,
            ' client and internal ID as the department row.
            With PjInfoRow
                .JimushoID = Me.UserContext.JimushoID
                .NaibuID = Me.UserContext.Komonsaki.NaibuID
                .BumonNaibuID = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).BumonNaibuID
                .ProjectAddress = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).ProjectAddress
                .Hacchusha = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).Hacchusha
                .UkeoiGaku = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).UkeoiGaku
                .NKaishiDate = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).NKaishiDate
                .NShuryoDate = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).NShuryoDate
                .KanseiSetteiKbn = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).KanseiSetteiKbn
                .NKanseiDate = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).NKanseiDate
                .KanseiDateKessanKbn = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).KanseiDateKessanKbn
                .FurikaeKbn = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).FurikaeKbn
                .KanseiDeleteKbn = CPjBmInfoDs.C_ZaiProjectBumonInfo(i).KanseiDeleteKbn
            End With

            PjDs.M_ZaiProjectInfo.AddM_ZaiProjectInfoRow(PjInfoRow)
        Next

        ' Both rebuilt datasets travel in PjInputData and are written in one gateway call,
        ' together with the deletion list and the history rows.
        PjInputData.CmmZaiKomonsakiBumonInfoDs = ZaiBumonInfoDs
        PjInputData.ZaiProjectInfoDs = PjDs

        'データの書込み
        PjInputBusinessLogic = New ZaiPjInputBusinessLogicGW
        PjInputBusinessLogic.WriteData(Me.UserContext, PjInputData, DlBumonNaibuID, ZaiHistoryMasterDs)
        ' The deletion list is cleared after the write so the next save does not log or delete
        ' those IDs again.
        DlBumonNaibuID = ""

        '保存したので初期化
        CPjBmInfoDs.AcceptChanges()
        ' Copying after AcceptChanges leaves the snapshot with no pending row states, matching
        ' what was saved; the next save's history comparison is made against it.
        CPjBmInfoDsLoad = CType(CPjBmInfoDs.Copy, CZaiProjectBumonInfoData)

    End Sub

    Private Sub KanseiDateSettei(ByVal targetControl As JalnorexDateTimeEditor2, ByVal setteiDate As Object)

        ' The era, year, month and day parts are unlocked before the value is set.
        targetControl.cmbEra.ReadOnly = False
        targetControl.cmbYear.ReadOnly = False
        targetControl.cmbMonth.ReadOnly = False
        targetControl.cmbDay.ReadOnly = False

        If Not IsDBNull(setteiDate) Then 'nullかどうかで分岐する必要あり
            targetControl.DBValue = setteiDate
        Else
            targetControl.DBValue = DBNull.Value
            ' With no date, the editor is cleared and its era is set to that of the client's
            ' starting fiscal year.
            targetControl.Era = DateUtil.ToJapaneseEra(Me.UserContext.Komonsaki.FromJigyoNendo).Era
        End If

    End Sub

    ''' <summary>
    ''' ラスト行の場合とそうでない場合の選択行位置を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LastRowSettei()
        ' Off the last row, the selection moves to column 10 of the next row. On the last row, the
        ' form switches to add mode and clears BeforeCode. Example: with MaxRows 5, rows 0 to 3
        ' move down, while row 4 starts a new entry.
        If shtProjectList.MaxRows - 1 > shtProjectList.ActivePosition.Row Then
            shtProjectList.ActivePosition = New Position(10, shtProjectList.ActivePosition.Row + 1)
        Else
            ' 行追加
            Call ModeHenko(True)
            BeforeCode = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' IDをセットして行を選択する
    ''' </summary>
    ''' <remarks>データ更新した後にすると行移動チェックがかかる</remarks>
    Private Sub NowRowSelect()
        ' Row -1 means no row is active. The move to column 9 comes first so that the move back to
        ' column 10 happens with EnteredCell detached. Only the first move raises the handler, and
        ' it is re-attached afterwards.
        If shtProjectList.ActivePosition.Row > -1 Then
            shtProjectList.ActivePosition = New Position(9, shtProjectList.ActivePosition.Row)
            RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
            shtProjectList.ActivePosition = New Position(10, shtProjectList.ActivePosition.Row)
            AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
        End If
    End Sub

    ''' <summary>
    ''' カード情報に変更があったかどうか
    ''' </summary>
    ''' <returns>0以外の場合、カード情報を更新する</returns>
    ''' <remarks></remarks>
    Private Function IsDataChenge() As Integer

        ' Return codes: 0 means nothing to save, 1 means changes to save, 9 means the error check
        ' failed. In add mode, a card holding only a project code returns 0.
        If IsTsuikaMode Then
            If IsPjCodeIgaiInput() Then
                'PJコード以外が入力されている場合
                If IsErrCheck() Then
                    Return 9
                Else
                    Return 1
                End If
            Else
                'PJコード以外が未入力の場合
                Return 0
            End If
        Else
            ' With BeforeRow -1 there is no row to compare, so control falls through to return 0.
            If BeforeRow.Equals(-1) Then
                '対象行なし
            Else
                '更新操作

                'ErrCheckを行う
                If IsErrCheck() Then

                    Return 9

                Else

                    Dim PjDr As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow
                    Dim selectNaibuID As Integer

                    selectNaibuID = NullReplace.NInt(PjBmInfoDv(BeforeRow)("BumonNaibuID"))

                    PjDr = CType(CPjBmInfoDs.C_ZaiProjectBumonInfo.Select(String.Format("BumonNaibuID={0}", selectNaibuID)), CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow())(0)

                    ' The first differing field returns 1. The project code is not compared here,
                    ' so a change to the code alone returns 0.
                    If PjDr.BumonName <> txtProjectName.Text Then Return 1
                    If PjDr.Furigana <> txtFurigana.Text Then Return 1
                    If PjDr.ProjectAddress <> txtBasho.Text Then Return 1
                    If PjDr.Hacchusha <> txtHacchusha.Text Then Return 1
                    If PjDr.UkeoiGaku <> NullReplace.NDec(txtUkeoiKingaku.Value) Then Return 1
                    If PjDr.NKaishiDate.Equals(txtDateKaishi.DBValue) = False Then Return 1
                    If PjDr.NShuryoDate.Equals(txtDateShuryo.DBValue) = False Then Return 1
                    If PjDr.ParentBumonCode <> uclBumonCode.Text Then Return 1
                    ' The flags are inverse to their checkboxes, so equality here means the card
                    ' differs from the row.
                    If PjDr.FurikaeKbn = chkGenkaFurikae.Checked Then Return 1
                    If PjDr.KanseiSetteiKbn = chkKanseiHandan.Checked Then Return 1
                    If PjDr.NKanseiDate.Equals(txtDateKansei.DBValue) = False Then Return 1
                    If PjDr.KanseiDeleteKbn = chkNendoIdo.Checked Then Return 1

                End If
            End If
        End If

        'どこにも該当せず
        Return 0

    End Function

    ''' <summary>
    ''' 拡張エラーチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsExtensionError() As Boolean

        ' A parent code that is entered but resolves to internal ID -1 is an error, and is checked
        ' only while the control is enabled.
        If uclBumonCode.Enabled AndAlso uclBumonCode.Text <> String.Empty AndAlso uclBumonCode.GetBumonNaibuID = -1 Then
            uclBumonCode.SetError()
            Return True
        End If

        With txtDateKaishi
            ' Once any of year, month or day is non-zero, all four parts, era included, must be
            ' non-zero. Example: year 5 with month 0 is an error and focus moves to
            ' btnBaseAffirmation.
            If .Year + .Month + .Day <> 0 Then
                If .EraNumber = 0 OrElse .Year = 0 OrElse .Month = 0 OrElse .Day = 0 Then
                    btnBaseAffirmation.Focus()
                    Return True
                End If
            End If
        End With
        With txtDateShuryo
            If .Year + .Month + .Day <> 0 Then
                If .EraNumber = 0 OrElse .Year = 0 OrElse .Month = 0 OrElse .Day = 0 Then
                    btnBaseAffirmation.Focus()
                    Return True
                End If
            End If
        End With
        With txtDateKansei
            If .Year + .Month + .Day <> 0 Then
                If .EraNumber = 0 OrElse .Year = 0 OrElse .Month = 0 OrElse .Day = 0 Then
                    btnBaseAffirmation.Focus()
                    Return True
                End If
            End If
        End With

        Return False

    End Function

    '入力コントロールにLeaveイベントを設定
    Private Sub SetLeaveEvent(ByVal obj As Control)
        ' Children are visited first and recursively. Controls_Leave is attached only when the
        ' control's exact type is one of the six listed, so subclasses of them and container
        ' controls get no handler.
        For Each ctl As Control In obj.Controls
            SetLeaveEvent(ctl)
        Next

        If Not obj.GetType() Is GetType(JalnorexTextEditor) AndAlso _
           Not obj.GetType() Is GetType(JalnorexDateTimeEditor2) AndAlso _
           Not obj.GetType() Is GetType(ZaiFwBumonIDTextEditor) AndAlso _
           Not obj.GetType() Is GetType(JalnorexCheckEditor) AndAlso _
           Not obj.GetType() Is GetType(JalnorexNumericEditor) AndAlso _
           Not obj.GetType() Is GetType(JalnorexButton) Then Exit Sub

        AddHandler obj.Leave, AddressOf Controls_Leave

    End Sub

#End Region

End Class
