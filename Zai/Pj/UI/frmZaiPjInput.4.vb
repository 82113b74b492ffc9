' Runs the project input screen's two modes, add and correct, along with code validation,
' completion-date locking, list display and saving. ModeHenko sets IsTsuikaMode and calls
' ModeHantei. ModeHantei sets up the function keys and then either clears the input area through
' ClearProjectInfo or loads the active list row through SelectData. ProjectToroku runs the code
' check and IsErrCheck, inserts or updates, refreshes the grid with SetListData and re-selects a
' row. Grid row numbers are used directly as indexes into PjBmInfoDv, so the grid must be filled
' from PjBmInfoDv in the same order; BeforeCode and BeforeRow carry the previous code and row
' between these calls.
Option Strict Off
Option Explicit On

Imports Infragistics.Win
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Dao
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Partial Public Class frmZaiPjInput
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' 画面モード判定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ModeHantei()

        ' In add mode F5, F6 and F8 are blanked and disabled, and F7 shows "訂正" only when
        ' IsPastNoEdit is False; the input area is cleared instead of loaded from the list.
        If IsTsuikaMode = True Then                         '追加モード時

            lblTeiseiMode.Text = tsuikaModeText
            lblTeiseiMode.BackColor = Color.SpringGreen
            Me.uclBaseFunction.F5Enabled = False
            Me.uclBaseFunction.F5KeyText = ""
            Me.uclBaseFunction.F6Enabled = False
            Me.uclBaseFunction.F6KeyText = ""

            If ((Me.IsPastNoEdit = True)) Then
                Me.uclBaseFunction.F7Enabled = False
                Me.uclBaseFunction.F7KeyText = ""
            Else
                Me.uclBaseFunction.F7Enabled = True
                Me.uclBaseFunction.F7KeyText = "訂正"
            End If

            Me.uclBaseFunction.F8Enabled = False
            Me.uclBaseFunction.F8KeyText = ""

            '追加モード時に選択しているプロジェクトをクリア（帯色の解除）
            dgdProjectList.KeepHighlighted = False

            ' Runs after highlighting is turned off, so no value or highlight of the previously
            ' selected project is left on screen when entry of a new code starts.
            Call ClearProjectInfo()

        Else                                                '訂正モード時

            lblTeiseiMode.Text = teiseiModeText
            lblTeiseiMode.BackColor = Color.Yellow

            ' With IsPastNoEdit True in correct mode, F5, F6, F7 and F8 are all disabled, so no
            ' mode or code change can be started from the keys.
            If ((Me.IsPastNoEdit = True)) Then
                Me.uclBaseFunction.F5Enabled = False
                Me.uclBaseFunction.F5KeyText = ""
                Me.uclBaseFunction.F6Enabled = False
                Me.uclBaseFunction.F6KeyText = ""
                Me.uclBaseFunction.F8Enabled = False
                Me.uclBaseFunction.F8KeyText = ""
            Else
                Me.uclBaseFunction.F5Enabled = True
                Me.uclBaseFunction.F5KeyText = "ﾌﾟﾛｼﾞｪｸﾄｺｰﾄﾞ変更"
                Me.uclBaseFunction.F6Enabled = True
                Me.uclBaseFunction.F6KeyText = "追加"
                Me.uclBaseFunction.F8Enabled = True
                Me.uclBaseFunction.F8KeyText = "削除"
            End If

            ' F7 is disabled in correct mode regardless of IsPastNoEdit, so it is offered only
            ' while the form is in add mode.
            Me.uclBaseFunction.F7Enabled = False
            Me.uclBaseFunction.F7KeyText = ""

            '訂正モード時に選択しているプロジェクトの帯色を残す
            dgdProjectList.KeepHighlighted = True

            'データを再選択（ロード直後・追加モードキャンセル時・モード変更時）
            SelectData()

        End If

    End Sub

    ''' <summary>
    ''' モード変更時処理
    ''' </summary>
    ''' <param name="mode"></param>
    ''' <remarks></remarks>
    Private Sub ModeHenko(ByVal mode As Boolean)

        txtProjectCode.Focus()  'フォーカスセットでコードの項目チェック処理をさせない為
        txtProjectCode.SelectAll()

        ' Must be set before ModeHantei, which branches on it; DateKanseiChange, called from both
        ' ClearProjectInfo and SelectData, reads it too.
        IsTsuikaMode = mode

        Call ModeHantei()
    End Sub

    ''' <summary>
    ''' プロジェクトコード項目のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsProjectCodeCheck() As Boolean

        ' Lookups use the code padded to at least three characters, while TrimEnd is applied
        ' whenever text is written back to the box; "12" is searched as "12 ", and a
        ' four-character code is left unchanged.
        Dim ProjectCode As String = txtProjectCode.Text.PadRight(3)

        ' An emptied box falls back to BeforeCode, which restores the previous code and validates
        ' that code instead of a blank.
        If ProjectCode.Trim = "" Then
            txtProjectCode.Text = BeforeCode.TrimEnd()
            ProjectCode = BeforeCode
        End If

        ' Single quotes are doubled for the filter expression, so a'b is searched as 'a''b'. A
        ' match whose KyotsuhiBumon is not '5' means the code is already used outside projects.
        Dim Rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = ZaiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}' and KyotsuhiBumon<>'5'", ProjectCode.Replace("'", "''")))     '他機能項目登録チェック

        ' True means rejected, and ProjectToroku stops. Validating is detached while the message
        ' shows and the old code is restored, so neither the text reset nor the focus change
        ' re-enters this check; it is reattached before focus is set back.
        If Rows.Length > 0 Then

            txtProjectCode.SetError()
            RemoveHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
            UIUtil.ShowMessage(UserContext, "Zai_Err_CodeUseProjectIgai", "", "", "", "", "", "")  '「別のシステムで使われているコードの為、使用できません。」
            txtProjectCode.Text = BeforeCode.TrimEnd()
            AddHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
            txtProjectCode.Focus()
            txtProjectCode.SelectAll()
            Return True

        Else

            Dim Rows2() As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow = CPjBmInfoDs.C_ZaiProjectBumonInfo.Select(String.Format("BumonCode='{0}'", ProjectCode.Replace("'", "''")))  'プロジェクト登録チェック

            ' An existing project code is an error only in add mode; in correct mode it is the
            ' required case and returns False.
            If Rows2.Length > 0 Then

                If IsTsuikaMode = True Then
                    RemoveHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ProjectCodeExists", "", "", "", "", "", "")  '「このコードは既に使われています。」
                    txtProjectCode.Text = BeforeCode.TrimEnd()
                    AddHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
                    txtProjectCode.Focus()
                    txtProjectCode.SelectAll()
                    Return True
                Else
                    Return False
                End If

            Else

                ' A code found in neither table is accepted only in add mode. BeforeRow -1 then
                ' marks that no list row belongs to the entry. For example, "AB" becomes "AB ",
                ' finds nothing, and the box is set back to "AB".
                If IsTsuikaMode = True Then
                    txtProjectCode.Text = ProjectCode.TrimEnd()
                    BeforeRow = -1
                    Return False
                Else
                    ' In correct mode the typed code must already be a project, so an unknown code
                    ' is rejected and BeforeCode is restored.
                    RemoveHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ProjectCodeNotExists", "", "", "", "", "", "")  '「このコードは使われていません。」
                    txtProjectCode.Text = BeforeCode.TrimEnd()
                    AddHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
                    txtProjectCode.Focus()
                    txtProjectCode.SelectAll()
                    Return True
                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' 完成日判定区分によってコントロールをリードオンリーとする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DateKanseiChange(Optional ByVal chkChangedKbn As Boolean = False)

        ' When checked, each date part becomes editable and gets ColorEmpty. The date is then
        ' reloaded from the active row's KanseiDate in correct mode, or emptied in add mode.
        If chkKanseiHandan.Checked = True Then

            txtDateKansei.cmbEra.ReadOnly = False
            Me.txtDateKansei.cmbEra.BackColor = Me.ColorEmpty
            Me.txtDateKansei.btnEra.Enabled = True

            txtDateKansei.cmbYear.ReadOnly = False
            Me.txtDateKansei.cmbYear.BackColor = Me.ColorEmpty
            Me.txtDateKansei.btnYear.Enabled = True

            txtDateKansei.cmbMonth.ReadOnly = False
            Me.txtDateKansei.cmbMonth.BackColor = Me.ColorEmpty
            Me.txtDateKansei.btnMonth.Enabled = True

            txtDateKansei.cmbDay.ReadOnly = False
            Me.txtDateKansei.cmbDay.BackColor = Me.ColorEmpty
            Me.txtDateKansei.btnDay.Enabled = True

            txtDateKansei.TabStop = True
            If IsTsuikaMode = False Then
                ' The active grid row is taken as an index into PjBmInfoDv, which is valid only
                ' while the grid rows follow the view order written by SetListData.
                Dim rowIndex As Integer = shtProjectList.ActivePosition.Row.ToString().NInt()
                Call KanseiDateSettei(txtDateKansei, PjBmInfoDv(rowIndex)("KanseiDate"))
            Else
                Call KanseiDateSettei(txtDateKansei, DBNull.Value)
            End If

        Else

            ' When unchecked, the date is reloaded only when chkChangedKbn is True. In that case
            ' it comes from CPjKanseiDs by BumonNaibuID, not from the list view. With False,
            ' whatever the box already holds is kept and only locked.
            If chkChangedKbn = True Then
                Dim KanseiDate As Object
                If IsTsuikaMode = False Then
                    If shtProjectList.ActivePosition.Row > -1 Then
                        Dim BmNaibuID As Integer = NInt(PjBmInfoDv(shtProjectList.ActivePosition.Row.ToString().NInt())("BumonNaibuID"))
                        ' BumonNaibuID is an integer, so the filter needs no quoting.
                        Dim Rows() As CZaiProjectKanseiDateData.C_ZaiProjectKanseiDateRow = CPjKanseiDs.C_ZaiProjectKanseiDate.Select(String.Format("BumonNaibuID={0}", BmNaibuID))
                        If Rows.Length > 0 Then
                            KanseiDate = Rows(0).NKanseiDate
                        Else
                            KanseiDate = DBNull.Value
                        End If
                    End If
                Else
                    KanseiDate = DBNull.Value
                End If
                Call KanseiDateSettei(txtDateKansei, KanseiDate)
            End If
            ' Locked parts get ColorMurasaki and their buttons are disabled; TabStop False below
            ' also takes the date out of keyboard tabbing.
            txtDateKansei.cmbEra.ReadOnly = True
            Me.txtDateKansei.cmbEra.BackColor = Me.ColorMurasaki
            Me.txtDateKansei.btnEra.Enabled = False

            txtDateKansei.cmbYear.ReadOnly = True
            Me.txtDateKansei.cmbYear.BackColor = Me.ColorMurasaki
            Me.txtDateKansei.btnYear.Enabled = False

            txtDateKansei.cmbMonth.ReadOnly = True
            Me.txtDateKansei.cmbMonth.BackColor = Me.ColorMurasaki
            Me.txtDateKansei.btnMonth.Enabled = False

            txtDateKansei.cmbDay.ReadOnly = True
            Me.txtDateKansei.cmbDay.BackColor = Me.ColorMurasaki
            Me.txtDateKansei.btnDay.Enabled = False

            txtDateKansei.TabStop = False

        End If

    End Sub

    ''' <summary>
    ''' 一覧表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetListData(Optional ByVal IsSortHantei As Boolean = True)

        ' Painting is suspended during the cell-by-cell writes and resumed at the end.
        Me.shtProjectList.Redraw = False

        ' FlgSort values "0" to "5" pick the view's sort, with BumonCode ASC as the tie-breaker;
        ' any other value, or IsSortHantei False, leaves the current sort expression unchanged.
        If IsSortHantei Then
            Select Case FlgSort
                Case "0"
                    PjBmInfoDv.Sort = "BumonCode ASC"
                Case "1"
                    PjBmInfoDv.Sort = "BumonCode DESC"
                Case "2"
                    PjBmInfoDv.Sort = "ParentBumonCode ASC,BumonCode ASC"
                Case "3"
                    PjBmInfoDv.Sort = "ParentBumonCode DESC,BumonCode ASC"
                Case "4"
                    PjBmInfoDv.Sort = "KanseiDate ASC,BumonCode ASC"
                Case "5"
                    PjBmInfoDv.Sort = "KanseiDate DESC,BumonCode ASC"
            End Select
        End If

        Dim DtChk As New JapaneseEra

        ' The grid is grown first so that every view row has a grid row to write into. After the
        ' loop, MaxRows is set to the table count, which removes rows left over from a longer
        ' earlier list.
        If shtProjectList.MaxRows < PjBmInfoDv.Count Then
            shtProjectList.MaxRows = PjBmInfoDv.Count
        End If

        '該当データがある場合は一覧にデータを表示する
        If CPjBmInfoDs.C_ZaiProjectBumonInfo.Count > 0 Then

            For i As Integer = 0 To PjBmInfoDv.Count - 1

                shtProjectList.Controller.SetDBValue(New Position(0, i), PjBmInfoDv(i)("BumonCode"))
                shtProjectList.Controller.SetDBValue(New Position(1, i), PjBmInfoDv(i)("BumonName"))
                shtProjectList.Controller.SetDBValue(New Position(2, i), PjBmInfoDv(i)("ParentBumonCode"))

                ' A completion date is split into era, year, month and day in columns 3, 4, 6 and
                ' 8, with the literals 年, 月 and 日 in columns 5, 7 and 9; a null date blanks all
                ' seven cells.
                If IsDBNull(PjBmInfoDv(i)("KanseiDate")) = False Then

                    '完成日（和暦）
                    DtChk = DateUtil.ToJapaneseEra(CDate(PjBmInfoDv(i)("KanseiDate")))
                    shtProjectList(3, i).Text = DtChk.Era
                    shtProjectList(4, i).Text = DtChk.Year.ToString
                    shtProjectList(6, i).Text = DtChk.Month.ToString
                    shtProjectList(8, i).Text = DtChk.Day.ToString
                    shtProjectList(5, i).Text = "年"
                    shtProjectList(7, i).Text = "月"
                    shtProjectList(9, i).Text = "日"

                Else

                    '完成日（和暦）
                    shtProjectList(3, i).Value = Nothing
                    shtProjectList(4, i).Value = Nothing
                    shtProjectList(6, i).Value = Nothing
                    shtProjectList(8, i).Value = Nothing
                    shtProjectList(5, i).Text = ""
                    shtProjectList(7, i).Text = ""
                    shtProjectList(9, i).Text = ""

                End If

            Next

            shtProjectList.MaxRows = CPjBmInfoDs.C_ZaiProjectBumonInfo.Count
        Else
            'DBに1件もデータがない場合は0を設定して罫線を消す
            shtProjectList.MaxRows = 0
        End If

        Me.shtProjectList.Redraw = True

    End Sub

    ''' <summary>
    ''' データ選択
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectData()

        ' With an empty grid there is no row to index, so nothing is loaded.
        If shtProjectList.MaxRows = 0 Then
            Exit Sub
        End If
        Dim Rows As List(Of ZaiProjectInfoData.M_ZaiProjectInfoRow)
        Dim RowIndex As Integer = shtProjectList.ActivePosition.Row.ToString().NInt()

        'プロジェクト情報
        txtProjectCode.DBValue = PjBmInfoDv(RowIndex)("BumonCode")
        txtProjectName.DBValue = PjBmInfoDv(RowIndex)("BumonName")
        txtFurigana.DBValue = PjBmInfoDv(RowIndex)("Furigana")
        txtBasho.DBValue = PjBmInfoDv(RowIndex)("ProjectAddress")
        txtHacchusha.DBValue = PjBmInfoDv(RowIndex)("Hacchusha")
        txtUkeoiKingaku.DBValue = PjBmInfoDv(RowIndex)("UkeoiGaku")

        Call KanseiDateSettei(txtDateKaishi, PjBmInfoDv(RowIndex)("KaishiDate"))

        Call KanseiDateSettei(txtDateShuryo, PjBmInfoDv(RowIndex)("ShuryoDate"))

        uclBumonCode.DBValue = PjBmInfoDv(RowIndex)("ParentBumonCode")
        lblBumonName.Text = NStr(PjBmInfoDv(RowIndex)("ParentBumonName"))

        ' The check boxes are the inverse of the stored flags: a FurikaeKbn of True leaves 原価振替
        ' unchecked, and the same holds for KanseiSetteiKbn and KanseiDeleteKbn below.
        chkGenkaFurikae.Checked = Not (NBool(PjBmInfoDv(RowIndex)("FurikaeKbn")))

        '完成日
        Call KanseiDateSettei(txtDateKansei, PjBmInfoDv(RowIndex)("KanseiDate"))
        chkKanseiHandan.Checked = Not (NBool(PjBmInfoDv(RowIndex)("KanseiSetteiKbn")))
        ' Called without chkChangedKbn, so the completion date just loaded is kept and only its
        ' editability follows the check box.
        Call DateKanseiChange()

        '完成年度異動
        chkNendoIdo.Checked = Not (NBool(PjBmInfoDv(RowIndex)("KanseiDeleteKbn")))

        'モード変更前の行数退避
        BeforeRow = shtProjectList.ActivePosition.Row

        '原価振替の変更ボタン表示または使用不可判定用件数
        '契約年度終了プロジェクトデータを取得
        Rows = (From x In PjInputData.LastYearKanseiProject.M_ZaiProjectInfo Where x.BumonCode = PjBmInfoDv(RowIndex)("BumonCode")).ToList

        ' No match in LastYearKanseiProject hides the ban picture and enables 原価振替. A match shows
        ' the picture and leaves the box enabled only when IsZenkiProjectCheckCancel is True.
        If Rows.Count = 0 Then
            'フライングプロジェクトでない場合は選択不可
            picGenkaFurikaeChangeBan.Visible = False
            chkGenkaFurikae.Enabled = True
        Else
            '契約年度終了プロジェクトの場合は選択可能
            picGenkaFurikaeChangeBan.Visible = True
            If IsZenkiProjectCheckCancel = False Then
                chkGenkaFurikae.Enabled = False             '「フライングプロジェクトへのチェックをアクティブにする意思確認」チェックOFFの場合
            Else
                chkGenkaFurikae.Enabled = True              '「フライングプロジェクトへのチェックをアクティブにする意思確認」チェックONの場合はどちらも使用可
            End If
        End If
        ' If the matched project's completion date is before FromJigyoNendo, the completion-date
        ' controls stay locked unless IsZenkiProjectCheckCancel is True. GoTo Jump then skips the
        ' block below that would re-enable them.
        If Rows.Count <> 0 Then
            If Rows(0).IsKanseiDateNull = False Then
                If Rows(0).KanseiDate < Me.UserContext.Komonsaki.FromJigyoNendo Then
                    '事業年度終了プロジェクト選択状態にする
                    picKanseiDateChangeBan.Visible = True
                    If IsZenkiProjectCheckCancel = False Then
                        txtDateKansei.Enabled = False
                        chkKanseiHandan.Enabled = False
                    Else
                        txtDateKansei.Enabled = True
                        chkKanseiHandan.Enabled = True
                    End If
                    GoTo Jump
                End If
            End If
        End If
        '上記以外は非表示に設定
        picKanseiDateChangeBan.Visible = False
        txtDateKansei.Enabled = True
        chkKanseiHandan.Enabled = True
        '事業年度終了プロジェクト選択状態を解除する
Jump:
        ' 最新状態の不能制御を実施
        If IsPastNoEdit = True Then
            ' Applied last, so the past-period lock overrides any Enabled state set above.
            ZaiFwUIUtil.SetPastNoEdit(Me.gpbProjectInfo, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' プロジェクト情報項目クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearProjectInfo()

        'プロジェクト情報
        '【契約条件】契約開始［和暦］、終了［和暦］の初期値
        Dim era As String = DateUtil.ToJapaneseEra(Me.UserContext.Komonsaki.FromJigyoNendo).Era

        ' The era of FromJigyoNendo becomes the default era for the three empty date inputs.
        txtProjectCode.DBValue = DBNull.Value
        txtProjectName.DBValue = DBNull.Value
        txtFurigana.DBValue = DBNull.Value
        txtBasho.DBValue = DBNull.Value
        txtHacchusha.DBValue = DBNull.Value
        txtUkeoiKingaku.DBValue = DBNull.Value

        '契約開始
        txtDateKaishi.DBValue = DBNull.Value
        txtDateKaishi.Era = era
        '契約期間終了   
        txtDateShuryo.DBValue = DBNull.Value
        txtDateShuryo.Era = era

        uclBumonCode.DBValue = DBNull.Value
        lblBumonName.Text = ""

        chkGenkaFurikae.Checked = False
        chkGenkaFurikae.Enabled = True
        picGenkaFurikaeChangeBan.Visible = False


        ' With the box unchecked, DateKanseiChange below locks the date parts again. Because it is
        ' called without chkChangedKbn, the cleared date is not reloaded.
        chkKanseiHandan.Checked = False
        chkKanseiHandan.Enabled = True
        txtDateKansei.cmbEra.ReadOnly = False
        txtDateKansei.cmbYear.ReadOnly = False
        txtDateKansei.cmbMonth.ReadOnly = False
        txtDateKansei.cmbDay.ReadOnly = False

        txtDateKansei.DBValue = DBNull.Value
        txtDateKansei.Era = era

        Call DateKanseiChange()             '完成日判定区分によってコントロールをリードオンリーとする
        ' Re-enabled because SelectData may have disabled it for a project completed before
        ' FromJigyoNendo.
        txtDateKansei.Enabled = True
        picKanseiDateChangeBan.Visible = False

        chkNendoIdo.Checked = False

    End Sub

    ''' <summary>
    ''' プロジェクトマスタ登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProjectToroku()

        ' プロジェクト名フォーカス移動時のふりがな自動設定
        ' ふりがな項目が初期状態かつ、フォーカスがプロジェクト名から別のコントロールに移った場合、プロジェクト名を
        ' ひらがな変換した値がふりがなに設定される。すでに値が設定されているもしくはを再度選択後に別のコントロールに
        ' フォーカスを移した場合は何もしない。
        If ActiveControl Is txtProjectName Then
            ' ふりがな項目にまだ値が設定されていない場合、TmpFuriganaにセットされているひらがな変換値を設定する
            If txtFurigana.Text = "" Then txtFurigana.Text = TmpFurigana
            ' 一時的に格納しておいたひらがな変換値を初期化する
            TmpFurigana = ""
        End If

        ' While the code box still has focus its Validating has not run, so the code check runs
        ' here, and a rejected code ends the save.
        If ActiveControl Is txtProjectCode Then
            If IsProjectCodeCheck() = True Then
                Exit Sub
            End If
        End If

        '入力チェック
        Dim IsErrFlg As Boolean
        ' Stops at the first failed check; IsErrCheck has already set focus and shown the message.
        IsErrFlg = IsErrCheck()
        If IsErrFlg = True Then
            Exit Sub
        End If

        '入力チェック通過後
        If IsTsuikaMode = True Then '-------追加モード時の処理-------

            Dim i As Integer

            ' After inserting, the list is rebuilt without re-sorting. The new code's row is then
            ' searched for and made active with EnteredCell detached, so the move does not run
            ' that handler.
            InsertProjectInfo()
            Call SetListData(False)     '追加後のプロジェクト情報を一覧に反映

            Me.shtProjectList.Redraw = False
            For i = 0 To PjBmInfoDv.Count - 1
                If NStr(PjBmInfoDv(i)("BumonCode")) = txtProjectCode.Text Then
                    RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                    Me.shtProjectList.ActivePosition = New Position(10, i)
                    AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
                    Exit For
                End If
            Next

            '追加モード終了
            Call ModeHenko(True)
            Me.shtProjectList.Redraw = True
            BeforeCode = String.Empty

        Else        '---------- 訂正モード時の処理 ----------

            ' 変更するプロジェクトコードを戻す
            txtProjectCode.Text = NStr(PjBmInfoDv(BeforeRow)("BumonCode"))
            '訂正後のプロジェクト情報を一覧に反映
            Call UpdateProjectInfo()
            Call SetListData(False)     'プロジェクト情報を一覧に反映
            'プロジェクトコードが変更され、デフォルトソート順でない場合
            If IsPjCodeHenkoUpFlg = True Then
                '新しいプロジェクトコードでデータが選択される
                If txtProjectCode.Text = NStr(PjBmInfoDv(shtProjectList.ActivePosition.Row)("BumonCode")) Then
                    Call LastRowSettei()
                Else
                    'プロジェクトコードが変更されていない場合の処理
                    Call NowRowSelect()
                End If
            Else
                Call LastRowSettei()
            End If
            IsPjCodeHenkoUpFlg = False

        End If

        txtProjectCode.Focus()
        txtProjectCode.SelectAll()

    End Sub

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsErrCheck() As Boolean

        Dim IsErrFlg As Boolean

        '必須入力チェック
        IsErrFlg = IsPjInfoNoInput()
        ' The checks run in order (required input, end date, completion date, code form), and the
        ' first failure returns True.
        If IsErrFlg = True Then
            Return True  '未入力の場合はエラー・モード変更不可
        End If

        '終了日が開始日より前
        If IsDBNull(txtDateKaishi.DBValue) = False And IsDBNull(txtDateShuryo.DBValue) = False Then
            ' The end date is checked only when both dates are present; equal dates pass.
            If txtDateShuryo.Value < txtDateKaishi.Value Then
                txtDateShuryo.SetError()
                txtDateShuryo.Focus()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShuryoDate", "", "", "", "", "", "")  '"終了日が開始日よりも前の日付になっています")
                Return True     'エラー・モード変更不可
            End If
        End If

        '完成日が開始日より前
        If IsDBNull(txtDateKaishi.DBValue) = False And IsDBNull(txtDateKansei.DBValue) = False Then
            If txtDateKansei.Value < txtDateKaishi.Value Then
                ' Focus goes to whichever date can be edited: the completion date when its box is
                ' checked, otherwise the start date, because the completion date is locked. For
                ' example, a completion date one day before the start date fails here.
                If chkKanseiHandan.Checked Then
                    txtDateKansei.SetError()
                    txtDateKansei.Focus()
                Else
                    txtDateKaishi.SetError()
                    txtDateKaishi.Focus()
                End If
                UIUtil.ShowMessage(UserContext, "Zai_Err_KanseiDateHanniMae", "", "", "", "", "", "")  '"完成日が開始日より前の日付になっています")
                Return True     'エラー・モード変更不可
            End If
        End If

        'コードの適正エラーチェック
        If IsPjCodeErr() = True Then
            txtProjectCode.SetError()
            txtProjectCode.Focus()
            txtProjectCode.SelectAll()
            UIUtil.ShowMessage(UserContext, "Zai_Err_Code", "", "", "", "", "", "")  'コードの入り方が違います
            Return True     'エラー・モード変更不可
        End If

        Return False

    End Function

    ''' <summary>
    ''' 項目必須チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPjInfoNoInput() As Boolean

        'コード
        If txtProjectCode.Text.Trim <> "" Then
            ' A non-blank code passes at once. A blank code passes here only when
            ' IsPjCodeIgaiInput is True, and IsPjCodeErr then rejects it.
            Return False    'OK
        End If
        If IsPjCodeIgaiInput() = True Then
            Return False    'OK
        End If
        Return True

    End Function

    ''' <summary>
    ''' コードの適正エラーチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsPjCodeErr() As Boolean
        'コード
        If txtProjectCode.Text.Trim = "" Then
            ' Only a blank code combined with IsPjCodeIgaiInput True is an error here; a non-blank
            ' code always returns False.
            If IsPjCodeIgaiInput() = True Then
                Return True     'エラー・モード変更不可
            End If
        End If
        Return False    'OK
    End Function

End Class
