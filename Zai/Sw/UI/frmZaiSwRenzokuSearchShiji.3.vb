' Drives a dialog that collects journal search conditions for its owner input screen, runs the
' search, and manages named search patterns. Load copies master data from the owner's data holder
' into fields and picks a display-type code from the owner's form type. It then fills the pattern
' and option pulldowns and restores any previous conditions left on the owner form. The confirm
' button builds a filter string through SetCommonFilter and type-specific builders, fetches
' matching serial numbers and hands them to ShowShiwakeRenzoku. F7 and F8 add, update or delete
' named patterns, and Closing passes the pattern data to the business logic when isDataModified is
' set.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    Private Sub frmZaiSwRenzokuSearchShiji_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The holder is read only here; every value the later steps need is copied into fields
            ' before LoadInit runs, and the local reference is dropped afterwards.
            Dim holder As ZaiFwShiwakeInputBaseDataHolder = Me.DataHolder

            ''仕訳親画面からデータを引き継ぐ
            KazeiKbnData = holder.KazeiKbn
            ZeiritsuData = holder.Zeiritsu
            KomonsakiEarlyShohizeiData = holder.CmmKomonsakiEarlyShohizeiInfo
            Me.kanjoKamokuData = holder.KanjoKamoku
            Me.HyojiShijiBaseResultData.CmmKomonsakiInfo = holder.CmmKomonsakiInfo
            Me.HyojiShijiBaseResultData.ZaiBasicInfo = holder.BasicInfo
            Me.TokureiData = holder.InvoiceTokureiInfoData
            Me.kariukeShohizeiNaibuID = holder.KariukeShohizeiNaibuID
            Me.karibaraiShohizeiNaibuID = holder.KaribaraiShohizeiNaibuID
            m_SystemKbn = holder.SystemKbn

            Dim m_ZaiKanjoKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

            ' Builds a DataTable filter such as "KamokuNaibuID=1203" for a ChoboKamokuNaibuID of
            ' 1203; only the first matching row's KariKashiKbn is used.
            m_ZaiKanjoKamokuRow = holder.KanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID={0}", Me.ChoboKamokuNaibuID))

            ' With no matching row, m_KariKashiKbn keeps whatever value it already had.
            If m_ZaiKanjoKamokuRow.Length <> 0 Then
                m_KariKashiKbn = m_ZaiKanjoKamokuRow(0).KariKashiKbn
            End If

            '仕訳電票拡張マスタデータを保持
            Me.extensionTable = holder.ShiwakeDenpyoExtension.M_ZaiShiwakeDenpyoExtension


            ' taxStartDate is set only when the setting for the starting fiscal year says
            ' IsMenzei; otherwise the field is left untouched.
            Dim shohizeiSetting As New ZaiShohizeiSetting(holder.CmmKomonsakiInfo, holder.BasicInfo, holder.CmmKomonsakiEarlyShohizeiInfo)
            If shohizeiSetting.GetShohizeiSetting(UserContext.Komonsaki.FromJigyoNendo).IsMenzei Then
                ' Rows.Count is checked before reading row 0, so an empty or missing early-tax
                ' table falls through to the sentinel below.
                If holder.CmmKomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso holder.CmmKomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then
                    taxStartDate = CType(holder.CmmKomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0).ApplyDate, Date)
                Else
                    ' Date.MaxValue is later than any real date, so comparisons place every date
                    ' before the tax start.
                    taxStartDate = Date.MaxValue
                End If
            End If

            holder = Nothing

            Call LoadInit()

            ''データパターンをメニュー一覧実行時のデータから持ってくる
            NikkiChoRenzokuSearchPatternData = HyojiShijiBaseResultData.ZaiNikkiChoRenzokuSearchPattern

            ''取引名
            Call SetCmbTokurei()
            ''取込仕訳
            SetCboImportShiwake()

            ' Maps the owner form's type to the display-type code that btnBaseAffirmation_Click
            ' switches on: 0, 1, 2, 3 or 4. An owner of any other type leaves m_HyojiKeishiki
            ' unchanged.
            Dim SiwakeCallerForm As FormBase = Me.Owner
            If TypeOf SiwakeCallerForm Is frmZaiSwZaimu2Input Then
                m_HyojiKeishiki = 0 'ZaimuKeishiki
            ElseIf TypeOf SiwakeCallerForm Is frmZaiSwSuitochoInput Then
                m_HyojiKeishiki = 1 'SuitoKeishiki
            ElseIf TypeOf SiwakeCallerForm Is frmZaiSwFurikaeDenpyoInput Then
                m_HyojiKeishiki = 2 'FurikaeKeishiki
            ElseIf TypeOf SiwakeCallerForm Is frmZaiSwNikkichoInput Then
                m_HyojiKeishiki = 3 'NikkiKeishiki
            ElseIf TypeOf SiwakeCallerForm Is frmZaiSwMotochoInput Then
                m_HyojiKeishiki = 4 'MotochoKeishiki

            End If


            ''メニュー初期化
            Call InitMenu()

            ''案内初期化
            Me.guiShiwakeGuide.InitializeGuide()
            Me.guiShiwakeGuide.GetDBtoGuideData()
            Me.guiShiwakeGuide.UserContext = Me.UserContext

            ''検索パターン追加
            SetSearchPatternNameItems()

            ''検索パターンプルダウン初期表示
            Me.cboSearchPatternName.SelectedIndex = 0

            ''データセットから最大の連番を設定
            Me.m_MaxSerialNumber = NInt(NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.Compute("MAX(SerialNumber)", String.Empty))

            ' Collects the distinct values of each of the two tax-rate columns separately, so a
            ' value used on both the debit and credit side appears twice in the list.
            Dim zeiritsuKbnlist As New List(Of String)
            Dim dvZaiTannitsuInfo As New DataView(Me.ShiwakeDenpyo.TannitsuInfoDs.C_ZaiTannitsuInfo)

            For Each Kbn As String In {"KariZeiritsuKbn", "KashiZeiritsuKbn"}
                For Each ZeiritsuRow As DataRow In dvZaiTannitsuInfo.ToTable(True, Kbn).Rows
                    zeiritsuKbnlist.Add(NStr(ZeiritsuRow(Kbn)))
                Next
            Next

            ' Passes these codes to the tax-rate control as codes it must accept.
            Me.uclZeiritsuKbn.ForcedUseZeiritsuKbn = zeiritsuKbnlist
            ''消費税パラメーター
            Me.uclZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, KiKbn)

            'パターン抽出（期区分）
            If Me.KiKbn = ZaiFwConst.KiKbn.Toki Then
                Me.lblKiKbn.Text = "当期"
            ElseIf Me.KiKbn = ZaiFwConst.KiKbn.Yokuki Then
                Me.lblKiKbn.Text = "翌期"
            End If
            'パターン抽出（区分）
            Me.uclKazeiKbnFrom.KiKbn = Me.KiKbn

            ''相手科目
            If Me.Owner.GetType().Name.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                Me.uclKariKamokuHojo.Text = "相手科目"
                Me.uclKashiKamokuHojo.Enabled = False
                Me.uclKashiKamokuHojoFrom.Enabled = False
                Me.cboBumonKariKashiKbn.Enabled = False
                Me.cboBumonKariKashiKbn.SelectedIndex = -1
                Me.cboInputKariKashiKbn.Enabled = False
                Me.cboInputKariKashiKbn.SelectedIndex = -1
                Me.cboZeiritsuKariKashiKbn.Enabled = False
                Me.cboZeiritsuKariKashiKbn.SelectedIndex = -1
                Me.cboKazeiKariKashiKbn.Enabled = False
                Me.cboKazeiKariKashiKbn.SelectedIndex = -1
                Me.cboSeikyuKariKashiKbn.Enabled = False
                Me.cboSeikyuKariKashiKbn.SelectedIndex = -1
            End If

            ''削除伝票の表示
            If BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False Then
                Me.uclDeleteKbn.Enabled = False
                Me.pnlDeleteKbn.Enabled = False
            End If

            ' 連続検索での遷移の場合、前回の内容を復元する
            If Me.OwnerForm.RenzokuSearchShiji IsNot Nothing Then
                ' 連続検索中である場合は、前回の抽出パターンが存在する場合は検索パターンプルダウンに何を選択していたのか復元し、内容を復元する
                If Not Me.OwnerForm.RenzokuSearchPatternName.Equals(String.Empty) Then
                    Dim matchitems As GrapeCity.Win.Input.MatchedComboItemCollection
                    matchitems = Me.cboSearchPatternName.FindString(Me.OwnerForm.RenzokuSearchPatternName, GrapeCity.Win.Input.TargetMember.ValueItems)
                    If matchitems.Count <> 0 Then
                        Me.cboSearchPatternName.SelectedItem = matchitems(0)
                    End If
                End If

                ' Restores the conditions from row 0 of the saved table. The table is then
                ' disposed and the owner's reference is cleared, so the same conditions are not
                ' restored again on the next open.
                Me.RestoreSearchPattern(Me.OwnerForm.RenzokuSearchShiji.M_ZaiNikkiChoRenzokuSearchPattern(0))
                Me.OwnerForm.RenzokuSearchShiji.Dispose()
                Me.OwnerForm.RenzokuSearchShiji = Nothing
            End If

            'UclBaseFunctionのボタン操作制御
            If Not ZaiFwUIUtil.CommonControl(UserContext).isMainInput Then
                Me.uclBaseFunction.F7KeyText = String.Empty
                Me.uclBaseFunction.F7Enabled = False
                Me.uclBaseFunction.F8KeyText = String.Empty
                Me.uclBaseFunction.F8Enabled = False
            End If
            ''　　電子インボイス対応　ｂｙ会社規模適格特例　START　20231002
            If (uclZeiritsuKbn.ValidDate < #10/1/2023#) Then
                gpbTokurei.Enabled = False
            End If
            ''　　電子インボイス対応　ｂｙ会社規模適格特例　END　20231002

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every close, including the silent close before the menu hands over to another
    ''' screen. Pattern changes are sent through the gateway only when isDataModified is set.
    ''' </summary>
    Private Sub frmZaiSwMotochoHyojiShiji_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If (isDataModified) Then
                '' データ更新を行った場合、変更後のデータを引数で渡し、BL側にてデータ設定処理を実行
                Dim serviceGateway As New ZaiFw2HyojiShijiBaseBusinessLogicGW
                serviceGateway.SetData(UserContext, HyojiShijiBaseResultData)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiSwRenzokuSearchShiji_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' 連続検索中のフラグを抑制する
            If Me.OwnerForm IsNot Nothing Then
                ' The owner's search flag is cleared only when the owner holds no saved
                ' conditions. A close that leaves conditions on the owner keeps the flag set for
                ' the next open.
                If Me.OwnerForm.IsRenzokuSearch Then
                    If Me.OwnerForm.RenzokuSearchShiji Is Nothing Then
                        Me.OwnerForm.IsRenzokuSearch = False
                    End If
                End If
            End If

            ' Drops the form's reference to the extension master table taken during Load.
            Me.extensionTable = Nothing
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "ボタン押下時メソッド"

    ''' <summary>
    ''' 確認実行押下時の処理
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try

            ''入力値チェック
            If PageCheck() = False Then
                Return
            End If

            Dim SQLwhere As New System.Text.StringBuilder
            Dim rtnList As ArrayList

            ''パラメーター設定
            SQLwhere = SetCommonFilter(SQLwhere)

            'ダミーサブシステム区分データ生成フラグ
            Dim isSubSystemDenpyoFlag As Boolean = False

            ''表示形式に応じたWhere句を追加
            ''常に固定 仕訳核データテーブル+その他発生拡張Bで検索しているため、発生拡張Bの抽出事項は常に存在する
            If m_HyojiKeishiki = 0 Then 'ZaimuKeishiki
                ' Codes 0, 3 and 4 take the same path, with True as the second argument; code 1
                ' passes False and uses the cash-book filter instead.
                SQLwhere = SetTokureiNameFilter(SQLwhere, True, isSubSystemDenpyoFlag)
                SQLwhere = SetTannitsuFilter(SQLwhere, isSubSystemDenpyoFlag)
            ElseIf m_HyojiKeishiki = 1 Then 'SuitoKeishiki
                ' A chobo account ID of -1 means the owner screen has no matching voucher. The
                ' user is told that no voucher matched, and nothing is searched.
                If ChoboKamokuNaibuID.Equals(-1) = True Then
                    '遷移元画面に該当伝票が存在しない場合、抽出場所を画面左下より判定
                    UIUtil.ShowMessage(UserContext, "Zai_Err_UnmatchDenpyoSearch", "", "", "", "", "", "") '一致する伝票が存在しません。
                    Return
                Else
                    SQLwhere = SetTokureiNameFilter(SQLwhere, False, isSubSystemDenpyoFlag)
                    SQLwhere = SetSuitoChoFilter(SQLwhere, isSubSystemDenpyoFlag)
                End If
            ElseIf m_HyojiKeishiki = 2 Then 'FurikaeKeishiki
                '意味が無いため追加していません
            Else
                SQLwhere = SetTokureiNameFilter(SQLwhere, True, isSubSystemDenpyoFlag)
                SQLwhere = SetTannitsuFilter(SQLwhere, isSubSystemDenpyoFlag)
            End If

            rtnList = New ArrayList

            ''取込元以降の伝票からデータを取得
            rtnList = SetShiborikomi(SQLwhere.ToString, isSubSystemDenpyoFlag)

            ' Index 0 of the import pulldown applies no import filter; any other selection narrows
            ' the list through RefineImportShiwakeDenpyo.
            If Me.cboImportShiwake.SelectedIndex <> 0 Then
                ''取込仕訳データの絞込
                rtnList = RefineImportShiwakeDenpyo(rtnList)
            End If


            ' An empty result shows the no-match message and leaves the guide and the current
            ' screen as they are.
            If rtnList.ToArray().Length = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_UnmatchDenpyoSearch", "", "", "", "", "", "") ' "一致する伝票が存在しません。"
                Return
            End If

            ' ToArray(GetType(Integer)) produces a typed Integer array for ShowShiwakeRenzoku. The
            ' guide is removed first so that it does not stay over the results.
            m_SerialNumberList = rtnList.ToArray(GetType(Integer))

            Me.guiShiwakeGuide.DeleteGuide()

            ShowShiwakeRenzoku()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


#Region "マルチファンクション押下時メソッド"
    ''' <summary>
    ''' F7:検索パターン登録押下時
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        Try

            Using inputForm = New frmZaiSwNikkichoSearchPatternInput
                ' Sized to one less than the item count because the blank entry at index 0 is left
                ' out. For example, with four items the array holds three names, copied from items
                ' 1 to 3.
                Dim SearchPatternNameList(Me.cboSearchPatternName.Items.Count - 2) As String
                Dim SearchPatternNameListIndex As Integer = 0

                'メニュー、ボタンの押下可否判定に追う
                If Me.uclBaseFunction.F7Enabled = False Then
                    Return
                End If

                ' Validate commits the focused control's value before PageCheck reads the inputs.
                If Me.Validate() = False Then
                    Return
                End If

                ''入力値チェック
                If PageCheck() = False Then
                    Return
                End If

                Me.guiShiwakeGuide.DeleteGuide()

                ''検索パターン一覧を登録
                For i As Integer = 1 To Me.cboSearchPatternName.Items.Count - 1
                    SearchPatternNameList(i - 1) = NStr(Me.cboSearchPatternName.Items(i).Content)
                Next

                inputForm.SearchPatternName = Me.cboSearchPatternName.DisplayText
                inputForm.SearchPatternNameList = SearchPatternNameList
                ' Shows the name-entry dialog modally and passes the current name and the existing
                ' names so the dialog can tell a new name from an existing one.
                FormController.Instance.ShowDialog(inputForm, Me, Nothing)

                Select Case inputForm.ResultValue
                    ' A cancel returns before the list is rebuilt, so the pulldown and the saved
                    ' data are left unchanged.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Cancel
                        Return
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Insert
                        ' Clears the change flag before the selection moves and the pattern is
                        ' saved. A new name is appended as the last item and selected before
                        ' SavePatternData runs.
                        isChagePattern = False
                        ' プルダウンを追加した場合
                        Me.cboSearchPatternName.Items.Add(New GrapeCity.Win.Input.ComboItem(inputForm.SearchPatternName))
                        Me.cboSearchPatternName.SelectedIndex = Me.cboSearchPatternName.Items.Count - 1

                        Call SavePatternData()

                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Update
                        isChagePattern = False
                        ' For an update, the existing entry is found by its value and selected
                        ' before saving, so SavePatternData stores the data under that pattern.
                        Me.cboSearchPatternName.SelectedIndex = Me.cboSearchPatternName.FindString(inputForm.SearchPatternName, 0, GrapeCity.Win.Input.TargetMember.ValueItems)
                        Call SavePatternData()
                End Select

                ''検索パターン名追加
                SetSearchPatternNameItems()

                Me.cboSearchPatternName.SelectedIndex = Me.cboSearchPatternName.FindString(inputForm.SearchPatternName, 0, GrapeCity.Win.Input.TargetMember.ValueItems)

            End Using
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F7:検索パターン登録実行中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' F8:検索パターン削除押下時
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            'メニュー、ボタンの押下可否判定に追う
            If Me.uclBaseFunction.F8Enabled = False Then
                Return
            End If

            If Me.Validate() = False Then
                Return
            End If

            ' Nothing is deleted while the blank entry at index 0 is selected, and deletion
            ' happens only after the user confirms.
            If Me.cboSearchPatternName.SelectedIndex.Equals(0) = False Then
                If UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                    '削除処理を行った後空白行を追加し，起動時状態とする

                    DeleteSearchPatternNameItem()

                Else
                    Return
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F8:検索パターン削除実行中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' SF2:案内前進録押下時
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            'メニュー、ボタンの押下可否判定に追う
            If Me.uclBaseFunction.SF2Enabled = False Then
                Return
            End If

            Dim kamokuHojoInput As New ZaiFwKamokuHojoIDTextEditor
            Dim bumonIDTextEditor As New ZaiFwBumonIDTextEditor
            Dim kazeiKbnIDTextEditor As New ZaiFwKazeiKbnTextEditor

            ' Select Case True dispatches on the active control's type. A code editor that has
            ' focus pages its own list, and any other control pages the shared guide. True pages
            ' forward here and False pages back in SF3.
            Select Case True
                Case TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor
                    kamokuHojoInput = Me.ActiveControl
                    kamokuHojoInput.PageScroll(True)
                Case TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor
                    bumonIDTextEditor = Me.ActiveControl
                    bumonIDTextEditor.PageScroll(True)
                Case TypeOf Me.ActiveControl Is ZaiFwKazeiKbnTextEditor
                    kazeiKbnIDTextEditor = Me.ActiveControl
                    kazeiKbnIDTextEditor.PageScroll(True)
                Case Else
                    Me.guiShiwakeGuide.PageScroll(True)
            End Select


        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("SF2:案内前進録実行中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF3:案内後進録押下時
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            'メニュー、ボタンの押下可否判定に追う
            If Me.uclBaseFunction.SF3Enabled = False Then
                Return
            End If

            Dim kamokuHojoInput As New ZaiFwKamokuHojoIDTextEditor
            Dim bumonIDTextEditor As New ZaiFwBumonIDTextEditor
            Dim kazeiKbnIDTextEditor As New ZaiFwKazeiKbnTextEditor

            ' Same dispatch as SF2, but passes False so that each control pages backward.
            Select Case True
                Case TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor
                    kamokuHojoInput = Me.ActiveControl
                    kamokuHojoInput.PageScroll(False)
                Case TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor
                    bumonIDTextEditor = Me.ActiveControl
                    bumonIDTextEditor.PageScroll(False)
                Case TypeOf Me.ActiveControl Is ZaiFwKazeiKbnTextEditor
                    kazeiKbnIDTextEditor = Me.ActiveControl
                    kazeiKbnIDTextEditor.PageScroll(False)
                Case Else
                    Me.guiShiwakeGuide.PageScroll(False)
            End Select

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("SF3:案内後進録実行中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "メニュー押下時メソッド"
    ''' <summary>
    ''' ｸｲｯｸツール 合計残高試算表計画チェック押下時
    ''' </summary>
    Private Sub uclShiwakeMenu_mnuKcGokeiZandaka2ItemClick(sender As Object, e As System.EventArgs) Handles uclShiwakeMenu.mnuKcGokeiZandaka2ItemClick
        Try
            '押下可否判定
            If Not uclShiwakeMenu.MenuItems(1).MenuItems(3).Enabled Then
                Return
            End If

            ''入力値チェック
            If PageCheck() = False Then
                Return
            End If
            ' Closes silently before opening the replacement screen, so this form's Closing
            ' handler can send any changed pattern data first. OpenReplace is given the parent
            ' form found from this dialog.
            Me.IsSilentClose = True
            Me.Close()

            FormController.Instance.OpenReplace("frmZaiKcBasicCheck", FormController.Instance.FindParentForm(Me), Nothing)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("合計残高試算表チェック画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳メニュー 仕訳枚数押下時
    ''' </summary>
    Private Sub uclShiwakeMenu_mnuShiwakeMaisuItemClick(sender As Object, e As System.EventArgs) Handles uclShiwakeMenu.mnuShiwakeMaisuItemClick
        Try
            '押下可否判定
            If Not uclShiwakeMenu.MenuItems(5).Enabled Then
                Return
            End If

            If Not Me.Validate() Then
                Return
            End If

            ''仕訳枚数ポップアップガイド表示
            Me.guiShiwakeGuide.TargetControl = Me.txtFromDenpyoMonth
            Me.guiShiwakeGuide.DisplayGuide()
            EnabledFunction_Guide()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイド表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region 'メニュー押下時メソッド

#Region "プライベートメソッド"

    ''' <summary>
    ''' メニュー初期化
    ''' </summary>
    Private Sub InitMenu()
        ' InitMenuItem runs before any item is disabled, so the fixed indexes refer to the menu it
        ' builds.
        Me.uclShiwakeMenu.InitMenuItem(Me.UserContext)

        ''全てを非活性
        Me.uclShiwakeMenu.MenuItems(0).Enabled = False
        Me.uclShiwakeMenu.MenuItems(1).Enabled = False
        Me.uclShiwakeMenu.MenuItems(2).Enabled = False
        Me.uclShiwakeMenu.MenuItems(3).Enabled = False
        Me.uclShiwakeMenu.MenuItems(4).Enabled = False
        Me.uclShiwakeMenu.MenuItems(6).Enabled = False
        Me.uclShiwakeMenu.MenuItems(7).Enabled = False

        '仕訳一覧ボタンを不可視
        Dim listMenu As MenuItem = Me.uclShiwakeMenu.FindShiwakeMenuItem("mnuSwKinoListMenu")

        ' Each named item is looked up by name and changed only when it exists.
        If listMenu IsNot Nothing Then
            listMenu.Visible = False
        End If

        'インボイス機能制限
        Dim mnuInvoiceKeikasochi As MenuItem = Me.uclShiwakeMenu.FindShiwakeMenuItem("mnuInvoiceKeikasochi")

        If mnuInvoiceKeikasochi IsNot Nothing Then
            mnuInvoiceKeikasochi.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' 仕訳枚数ポップアップガイドを閉じる時の処理
    ''' </summary>
    Private Sub guiShiwakeGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiShiwakeGuide.GuideClose
        Try
            ' Pairs with the EnabledFunction_Guide call made when the guide is displayed,
            ' restoring the restricted function-key state whether the guide closed with OK or not.
            DisabledFunction_Guide()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("仕訳枚数ポップアップガイドを閉じる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目のポップアップガイドを選択した時の処理
    ''' </summary>
    Private Sub uclKariKamokuHojoFrom_GuideSelected() Handles uclKariKamokuHojoFrom.GuideSelected
        Try
            'ガイドが選択された場合、次項目に遷移する
            Me.SelectNextControl(Me.uclKariKamokuHojoFrom, True, True, True, True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方科目のポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' 借方科目にフォーカスする時の処理
    ''' </summary>
    Private Sub uclKariKamokuHojoFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoFrom.Enter
        Try
            'メニュー、ボタン押下制限解除
            EnabledFunction_Guide()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方科目にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方科目からフォーカスが外れる時の処理
    ''' </summary>
    Private Sub uclKariKamokuHojoFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoFrom.Leave
        Try
            'ファンクション押下制限
            DisabledFunction_Guide()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("借方科目からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目のポップアップガイドを選択した時の処理
    ''' </summary>
    Private Sub uclKashiKamokuHojoFrom_GuideSelected() Handles uclKashiKamokuHojoFrom.GuideSelected
        Try
            'ガイドが選択された場合、次項目に遷移する
            Me.SelectNextControl(Me.uclKashiKamokuHojoFrom, True, True, True, True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方科目のポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目にフォーカスする時の処理
    ''' </summary>
    Private Sub uclKashiKamokuHojoFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoFrom.Enter
        Try
            ' Enables the function keys while the credit account editor has focus, as the debit
            ' editor's Enter handler does.
            EnabledFunction_Guide()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("貸方科目にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region


End Class
