' Shows a list of account-system (科目体系) records in an ElTabelle sheet and lets the user pick one,
' returning its IDs, name, display number and industry code through read-only properties once
' DialogResult is OK. The caller sets the flag properties before the form loads. Load reads them
' to decide which function keys, panels and columns appear and which gateway query fills
' KamokuTaikeiList, then SheetDisp copies the sorted, filtered DefaultView of that dataset into
' the sheet. Reordering, renaming, use-flag toggling and, from the common master menu, duplication
' edit both the sheet and the in-memory dataset; KamokutaikeiUpdate maps sheet lines back to data
' rows through the internal ID in column 6. The Closing handler writes the whole dataset back
' through the gateway, but in common-master mode it first refuses to close unless both a corporate
' and an individual system are checked.
#Region "Imports定義"
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Infragistics.Win.UltraWinProgressBar
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel
#End Region

Public Class frmZaiFwKamokuTaikeiList

#Region "メンバー宣言"
    ''' <summary>
    ''' Dataset behind the sheet. SheetDisp sorts and filters its M_ZaiKamokuTaikei DefaultView, and
    ''' selection scans that same view, so rows hidden by the filter can never be chosen.
    ''' </summary>
    Private KamokuTaikeiList As ZaiKamokuTaikeiData
    ''' <summary>
    ''' Holds only the result of the most recent GetKbnNameInfo call made while SheetDisp fills
    ''' column 5; it is reassigned once per displayed line.
    ''' </summary>
    Private KbnnameList As ZaiKbnNameInfoData

    ''' <summary>
    ''' Scratch copies of one sheet line, used by RowUp and RowDown to swap two adjacent lines; no
    ''' value here is read outside a single swap.
    ''' </summary>
    Private sv_KamokuTaikeiName As String
    Private sv_ShiyoKamokusu As String
    Private sv_HojinKojinName As String
    Private sv_GyoshuKbnName As String
    Private sv_DispUmu As Boolean
    Private sv_KamokuTaikeiNaibuID As Integer
    Private sv_KamokuTaikeiID As Integer
    Private sv_HojinKojinKbn As Boolean
    Private sv_GyoshuKbn As String

    Private UpdateFlug As Boolean = False

    '製造原価科目選択欄表示フラグ
    Private m_ShowSeizouGenkaKamoku As Boolean = False
    '名称変更ボタン表示フラグ
    Private m_ShowMeishoHenkou As Boolean = False
    '移動ボタン表示フラグ
    Private m_ShowIdoBotton As Boolean = False
    '製造原価科目使用フラグ
    Private m_UseSeizouGenkaKamoku As Boolean = False
    '科目体系内部ID
    Private m_KamokuTaikeiNaibuID As Integer = -1
    '科目体系表示番号
    Private m_KamokuTaikeiDisplayNumber As Integer = -1
    '科目体系ID
    Private m_KamokuTaikeiID As Integer = -1
    '科目体系名称
    Private m_KamokuTaikeiName As String = ""
    '業種区分
    Private m_GyoshuKbn As String = ""
    '科目体系サブID
    Private m_KamokuTaikeiSubID As Integer = -1
    '法人個人区分
    Private m_HojinKojinKbn As Boolean = False
    ' 共通マスタ用　マスタメニューの場合True,日常処理メニューの場合False
    Private m_KyotsuMasterMenu As Boolean = False
    '使用しない科目体系使用フラグ
    Private m_UseNoDispKamoku As Boolean = False
    '一致科目体系フラグ
    Private m_MatchKamokuTaikei As Boolean = False

    ''' <summary>
    ''' Counts from GetKamokuGenponCount with KamokuTaikeiNaibuID and Count columns; SheetDisp
    ''' writes Count into column 3 of the line with the same internal ID.
    ''' </summary>
    Private KamokuCount As DataTable = Nothing

#End Region

#Region "開発者領域"

    ''' <summary>
    ''' Gateway used for every read and write in this form; the Disposed handler disposes it.
    ''' </summary>
    Private MyGW As New ZaiFwKamokuTaikeiLogicGW

    ''' <summary>
    ''' One shared check-box editor, assigned by SheetDisp to column 0 of every line.
    ''' </summary>
    Dim objCheckBoxEditor As New GrapeCity.Win.ElTabelle.Editors.CheckBoxEditor

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 製造原価科目選択欄表示フラグを取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("製造原価科目選択欄表示フラグを取得または設定します"), DefaultValue(False)> _
    Public Property ShowSeizouGenkaKamoku() As Boolean
        Get
            Return m_ShowSeizouGenkaKamoku
        End Get
        Set(ByVal value As Boolean)

            ' Read only in Load and at selection time, so it must be set before the form is shown.
            ' While it is False, UseSeizouGenkaKamoku keeps its initial False.
            m_ShowSeizouGenkaKamoku = value

        End Set
    End Property

    ''' <summary>
    ''' 使用しない科目体系表示フラグを取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("使用しない科目体系表示フラグを取得します"), DefaultValue(False)> _
    Public Property UseNoDispKamoku() As Boolean
        Get
            Return m_UseNoDispKamoku
        End Get
        Set(ByVal value As Boolean)
            ' Load overwrites this field from KyotsuMasterMenu (True only in common-master mode),
            ' so a value set here before the form loads does not survive.
            m_UseNoDispKamoku = value
        End Set
    End Property
    ''' <summary>
    ''' 名称変更表示フラグを取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("名称変更表示フラグを取得または設定します"), DefaultValue(False)> _
    Public Property ShowMeishoHenkou() As Boolean
        Get
            Return m_ShowMeishoHenkou
        End Get
        Set(ByVal value As Boolean)

            ' Read both in Load, where it labels F7, and in the F7 handler, which does nothing
            ' while it is False.
            m_ShowMeishoHenkou = value

        End Set
    End Property
    ''' <summary>
    ''' 移動ボタン表示フラグを取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("移動ボタン表示フラグを取得または設定します"), DefaultValue(False)> _
    Public Property ShowIdoBotton() As Boolean
        Get
            Return m_ShowIdoBotton

        End Get
        Set(ByVal value As Boolean)

            ' Load uses this to set the F2/F3 labels and the up/down buttons. RowUp and RowDown
            ' also return at once while it is False, so F2 and F3 cannot reorder lines either.
            m_ShowIdoBotton = value

        End Set
    End Property

    ''' <summary>
    ''' 法人個人区分を取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("法人個人区分を取得または設定します"), DefaultValue(False)> _
    Public Property HojinKojinKbn() As Boolean
        Get
            Return m_HojinKojinKbn
        End Get
        Set(ByVal value As Boolean)
            ' Load passes this to GetKamokuTaikeiList2 only when both KyotsuMasterMenu and
            ' MatchKamokuTaikei are False.
            m_HojinKojinKbn = value
        End Set

    End Property
    ''' <summary>
    ''' 共通マスタメニューを取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("共通マスタメニューを取得または設定します"), DefaultValue(False)> _
    Public Property KyotsuMasterMenu() As Boolean
        Get
            Return m_KyotsuMasterMenu
        End Get
        Set(ByVal value As Boolean)
            ' True loads the full list, shows the use-flag column and the SF8 duplicate key, and
            ' makes Closing validate the checks and call UpdateKamokuTaikeiList instead of
            ' UpdateKamokuTaikeiList2.
            m_KyotsuMasterMenu = value
        End Set
    End Property
    ''' <summary>
    ''' 製造原価科目使用フラグを取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("製造原価科目使用フラグを取得します"), DefaultValue(False)> _
    Public ReadOnly Property UseSeizouGenkaKamoku() As Boolean
        Get
            ' Set from the optUse radio button at selection, but only when ShowSeizouGenkaKamoku
            ' is True.
            Return m_UseSeizouGenkaKamoku
        End Get
    End Property
    ''' <summary>
    ''' 科目体系内部IDを取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("科目体系内部IDを取得します"), DefaultValue(-1)> _
    Public ReadOnly Property KamokuTaikeiNaibuID() As Integer
        Get
            ' Remains -1 until btnKakunin or a double-click selects a line.
            Return m_KamokuTaikeiNaibuID
        End Get
    End Property
    ''' <summary>
    ''' 科目体系表示№を取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("科目体系表示№を取得します"), DefaultValue(-1)> _
    Public ReadOnly Property KamokuTaikeiDisplayNumber() As Integer
        Get
            Return m_KamokuTaikeiDisplayNumber
        End Get
    End Property

    ''' <summary>
    ''' 科目体系IDを取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("科目体系IDを取得または設定します"), DefaultValue(-1)> _
    Public Property KamokuTaikeiID() As Integer
        Get
            Return m_KamokuTaikeiID
        End Get
        Set(ByVal value As Integer)
            ' Serves as both input and output: Load passes it to GetKamokuTaikeiList3 when
            ' MatchKamokuTaikei is True, and a selection overwrites it with the chosen row's
            ' KamokuTaikeiID.
            m_KamokuTaikeiID = value
        End Set
    End Property

    ''' <summary>
    ''' 一致科目体系を取得または設定します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("一致科目体系を取得または設定します"), DefaultValue(False)> _
    Public Property MatchKamokuTaikei() As Boolean
        Get
            Return m_MatchKamokuTaikei
        End Get
        Set(ByVal value As Boolean)
            ' Consulted only when KyotsuMasterMenu is False. In that case True makes Load query by
            ' KamokuTaikeiID instead of by HojinKojinKbn.
            m_MatchKamokuTaikei = value
        End Set

    End Property


    ''' <summary>
    ''' 科目体系名称を取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("科目体系名称を取得します"), DefaultValue(-1)> _
    Public ReadOnly Property KamokuTaikeiName() As String
        Get
            ' Copied from the selected data row, so it includes any rename made with F7 before the
            ' selection.
            Return m_KamokuTaikeiName
        End Get
    End Property
    ''' <summary>
    ''' 業種区分を取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("業種区分を取得します"), DefaultValue(-1)> _
    Public ReadOnly Property GyoshuKbn() As String
        Get
            ' Raw GyoshuKbn value of the selected row as text, not the display name shown in
            ' column 5.
            Return m_GyoshuKbn
        End Get
    End Property
    ''' <summary>
    ''' 科目体系サブIDを取得します
    ''' </summary>
    <[Category]("Jalnorex"), [Description]("科目体系サブIDを取得します"), DefaultValue(-1)> _
    Public ReadOnly Property KamokuTaikeiSubID() As Integer
        Get
            Return m_KamokuTaikeiSubID
        End Get
    End Property

#End Region

#Region "ロード＆デイスポーズ処理"
    Private Sub frmZaiFwKamokuTaikeiList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '「ー」＆「↑」ボタンがタブ順になるとぐちゃぐちゃになるため
        Me.btnUp.TabStop = False
        Me.btnDown.TabStop = False
        ' Column 5 narrows to 71 when the column 0 use flag is shown and widens to 95 when column
        ' 0 is hidden.
        If m_KyotsuMasterMenu = True Then
            '共通マスタより起動時のみ、使用しない科目体系が使われているため
            m_UseNoDispKamoku = True
            Me.JalnorexFunctionControl1.SF8KeyText = "複写"
            Me.shtKamokuList.Columns(0).Hidden = False
            Me.shtKamokuList.Columns(5).Width = 71
        Else
            m_UseNoDispKamoku = False
            Me.JalnorexFunctionControl1.SF8KeyText = ""
            Me.shtKamokuList.Columns(0).Hidden = True
            Me.shtKamokuList.Columns(5).Width = 95
        End If

        ' When the manufacturing-cost panel is shown it defaults to optUse, and a selection then
        ' reports that choice through UseSeizouGenkaKamoku.
        If m_ShowSeizouGenkaKamoku = False Then
            Me.pnl1.Visible = False
        Else
            Me.pnl1.Visible = True
            Me.optUnUse.Checked = False
            Me.optUse.Checked = True
        End If

        '2018/10/15 ST-Bug-10951 STR↓

        If Me.m_UseNoDispKamoku = False Then
            ' Outside common-master mode the display-choice panel is hidden and optDisp is left
            ' checked.
            Me.pnl2.Visible = False
            Me.optDisp.Checked = True
            Me.optNoDisp.Checked = False
        Else
            ' In common-master mode the panel is shown with optNoDisp checked. This matches the
            ' SheetDisp(False) filter applied below, so the radio state and the sheet agree from
            ' the start.
            Me.pnl2.Visible = True
            Me.optDisp.Checked = False
            Me.optNoDisp.Checked = True
        End If

        '2018/10/15 ST-Bug-10951 END↑


        If m_ShowMeishoHenkou = False Then
            Me.JalnorexFunctionControl1.F7KeyText = ""
        Else
            Me.JalnorexFunctionControl1.F7KeyText = "名称変更"
        End If

        '移動ボタン表示フラグがOFF時はＦ２．Ｆ３も無効
        If m_ShowIdoBotton = False Then
            Me.JalnorexFunctionControl1.F2KeyText = ""
            Me.JalnorexFunctionControl1.F3KeyText = ""
            Me.btnUp.Visible = False
            Me.btnDown.Visible = False
        Else
            Me.JalnorexFunctionControl1.F2KeyText = "上移動"
            Me.JalnorexFunctionControl1.F3KeyText = "下移動"
            Me.btnUp.Visible = True
            Me.btnDown.Visible = True
        End If


        With Me.shtKamokuList

            .EditType = GrapeCity.Win.ElTabelle.EditType.Normal

            ' Columns 1 to 5 are locked, so the column 0 check box is the only visible value
            ' edited directly in the sheet. Names change through F7 and order through the move
            ' keys.
            .Columns(1).Lock = True
            .Columns(2).Lock = True
            .Columns(3).Lock = True
            .Columns(4).Lock = True
            .Columns(5).Lock = True


            .Columns(0).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center

            '2018/9/4 ST-Bug-10813 STR↓
            .Columns(1).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Left
            '2018/9/4 ST-Bug-10813 END↑
            .Columns(2).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.General
            .Columns(3).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Left
            .Columns(4).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            .Columns(5).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            .ViewMode = GrapeCity.Win.ElTabelle.ViewMode.ColorRow
        End With

        ' Enter is handled in shtKamokuList_KeyDown, which moves focus to txtNumber instead of to
        ' the next cell.
        Me.shtKamokuList.Controller.IsFocusMoveOnEnter = False

        Try

            ' Query choice: common-master mode reads every system. Otherwise MatchKamokuTaikei
            ' selects the query keyed by KamokuTaikeiID, and if it is False the query keyed by
            ' HojinKojinKbn is used.
            If Me.m_KyotsuMasterMenu = True Then
                KamokuTaikeiList = Me.MyGW.GetKamokuTaikeiList(Me.UserContext)
            Else
                If Me.m_MatchKamokuTaikei Then
                    KamokuTaikeiList = Me.MyGW.GetKamokuTaikeiList3(Me.UserContext, Me.m_KamokuTaikeiID)
                Else
                    KamokuTaikeiList = Me.MyGW.GetKamokuTaikeiList2(Me.UserContext, Me.m_HojinKojinKbn)
                End If
            End If
            ' SheetDisp reads KamokuCount to fill column 3, so the counts must be loaded before it
            ' runs.
            KamokuCount = Me.MyGW.GetKamokuGenponCount(Me.UserContext)
            '2018/10/15 ST-Bug-10951 STR↓
            SheetDisp(False)
            '2018/10/15 ST-Bug-10951 END↑

        Catch ex As Exception
            ' A failure from any query or from SheetDisp is rethrown as Pap05Exception, with the
            ' original exception as the inner one.
            Throw New Pap05Exception("科目体系読み込み処理でエラーが発生しました。", ex)
        End Try

    End Sub

    Private Sub frmZaiFwKamokuTaikeiList_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Disposed
        ' Tears down the sheet controller and the sheet first, then the datasets and the gateway,
        ' setting each reference to Nothing. Any exception here is swallowed, so the rest of the
        ' form's disposal goes on.
        Try
            '2019.2.18 Test2-Z-互換機能-001 対応↓
            Me.shtKamokuList.Controller.ClearData()
            '2019.2.18 Test2-Z-互換機能-001 対応↑
            Me.shtKamokuList.Controller.Dispose()
            Me.shtKamokuList.Dispose()
            Me.shtKamokuList = Nothing

            If Me.KamokuTaikeiList Is Nothing = False Then
                Me.KamokuTaikeiList.Dispose()
            End If
            KamokuTaikeiList = Nothing
            If Me.KbnnameList Is Nothing = False Then
                Me.KbnnameList.Dispose()
            End If
            KbnnameList = Nothing
            If KamokuCount IsNot Nothing Then
                KamokuCount.Dispose()
            End If
            KamokuCount = Nothing

            If Me.MyGW Is Nothing = False Then
                Me.MyGW.Dispose()
            End If
            MyGW = Nothing

            objCheckBoxEditor = Nothing

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "F12：閉じる処理"
    '*****************************************************************************
    '機能　：F12 閉じる処理（殆どの場合に実装する。ボタンの場合も同じ）
    '実行　：ファンクションキーF12押下
    '機能説明：ＧＮＳ（総合ナビゲーションシステム）へ戻る
    '引数　：なし
    '戻り値：なし
    '*****************************************************************************
    Private Sub JalnorexFunctionControl1_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown

        ' Close raises the Closing handler. In common-master mode that handler can cancel the
        ' close; otherwise it saves the dataset.
        Me.Close()

    End Sub

#End Region

#Region "F8：明細前進後退"
    Private Sub JalnorexFunctionControl1_SF6KeyDown() Handles JalnorexFunctionControl1.SF6KeyDown
        ' Shift+F6 and Shift+F7 page-scroll the sheet in opposite directions, passing True and
        ' False.
        Me.shtKamokuList.Controller.PageScroll(True)
    End Sub
    Private Sub JalnorexFunctionControl1_SF7KeyDown() Handles JalnorexFunctionControl1.SF7KeyDown
        Me.shtKamokuList.Controller.PageScroll(False)
    End Sub
#End Region

#Region "F7：名称変更"
    Private Sub JalnorexFunctionControl1_F7KeyDown() Handles JalnorexFunctionControl1.F7KeyDown

        Try

            ' The F7 label is blank when renaming is off, and this check makes the handler do
            ' nothing in that case as well. With no active line there is nothing to rename.
            If m_ShowMeishoHenkou = False Then Exit Sub
            If Me.shtKamokuList.ActivePosition.Row = -1 Then Exit Sub

            Dim iLine As Integer
            Dim MyDialog As frmZaiFwKamokutaikeiNameChange
            Dim iRow As Integer
            Dim row As DataRow

            iLine = Me.shtKamokuList.ActivePosition.Row

            ' The dialog opens with the current name in both fields; the new name is written back
            ' only when the dialog returns OK.
            MyDialog = New frmZaiFwKamokutaikeiNameChange
            Try
                '名称設定
                MyDialog.OldKamoku = Me.shtKamokuList.Item(2, iLine).Text
                MyDialog.NewKamoku = Me.shtKamokuList.Item(2, iLine).Text

                FormController.Instance.ShowDialog(MyDialog, Me, Nothing)

                If MyDialog.DialogResult = DialogResult.OK Then
                    Me.shtKamokuList.Item(2, iLine).Text = MyDialog.NewKamoku
                    ' Finds the data row whose internal ID text equals column 6 of the edited line
                    ' and copies the new name into it, so KamokuTaikeiName and the later save both
                    ' see the rename. Example: if column 6 shows 7, only the row with
                    ' KamokuTaikeiNaibuID 7 changes.
                    For iRow = 0 To Me.KamokuTaikeiList.Tables("M_ZaiKamokuTaikei").Rows.Count - 1
                        row = Me.KamokuTaikeiList.Tables("M_ZaiKamokuTaikei").Rows(iRow)
                        If row("KamokuTaikeiNaibuID").ToString = Me.shtKamokuList.Item(6, iLine).Text Then
                            row("KamokuTaikeiName") = Me.shtKamokuList.Item(2, iLine).Value
                            ' AcceptChanges runs on the whole dataset once per matching row. The
                            ' rename reaches the database only when Closing passes the dataset to
                            ' the gateway.
                            KamokuTaikeiList.AcceptChanges()
                        End If
                    Next
                End If
            Finally
                ' The dialog is disposed whether or not OK was chosen.
                If MyDialog Is Nothing = False Then
                    MyDialog.Dispose()
                End If
            End Try

        Catch ex As Exception
            Throw New Pap05Exception("科目体系名称変更の処理でエラーが発生しました。", ex)
        End Try

        '名称変更・名称設定・システム設定には「科目体系名称変更」のメソッドが無いため、現状は
        '直接シート更新するしか手がない→この一箇所のみ

        '上記にてシート更新後、当該科目体系内部ＩＤのRowを検索し、「科目体系名称」をシートに合わる
        '→末妻処理で更新

    End Sub
#End Region

#Region "F10：確認処理"
    '*****************************************************************************
    '機能　：F10 確認処理
    '実行　：ファンクションキーF10押下
    '機能説明：確認ボタンへフォーカスを移動する。
    '引数　：なし
    '戻り値：なし
    '*****************************************************************************
    Private Sub JalnorexFunctionControl1_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown
        ' Only moves focus; btnKakunin_Click performs the selection itself.
        Me.btnKakunin.Focus()
    End Sub

#End Region

#Region "F8：複写処理"
    Private Sub JalnorexFunctionControl1_SF8KeyDown() Handles JalnorexFunctionControl1.SF8KeyDown

        ' Duplication works only in common-master mode, which is also the only mode where SF8 has
        ' a label.
        If m_KyotsuMasterMenu = False Then Exit Sub

        If Me.shtKamokuList.ActivePosition.Row = -1 Then Exit Sub
        '2018/5/23 ST-Bug-9749 STR↓
        Dim pbar As JalnorexProgressDialog = Nothing

        Try

            ' Master tables with rows tied to one system. After the new system row is inserted,
            ' each table is copied from the source internal ID to the new one.
            Dim TableStr() As String = {"M_ZaiYosoGenpon", "M_ZaiTekiyoRensoGenpon", "M_ZaiGokeiUchiwakeGenpon", _
                                        "M_ZaiGokeiKamokuGenpon", "M_ZaiKanjoKamokuGenpon", _
                                        "M_ZaiChohyoInyoKamokuGenpon", _
                                        "M_ZaiChohyoOrderGenpon", _
                                        "M_ZaiKoteihiHiritsuGenpon"}
            Dim i As Integer
            Dim ALine As Integer = Me.shtKamokuList.ActivePosition.Row
            Dim MyDialog As frmZaiFwKamokutaikeiduplicate
            Dim STR As Integer

            MyDialog = New frmZaiFwKamokutaikeiduplicate
            Try
                ' STR holds the new internal ID.
                STR = 0
                MyDialog.OldKamoku = Me.shtKamokuList.Item(2, ALine).Text
                MyDialog.NewKamoku = Me.shtKamokuList.Item(2, ALine).Text
                FormController.Instance.ShowDialog(MyDialog, Me, Nothing)

                If MyDialog.DialogResult = DialogResult.OK Then
                    'プログレスバー開始処理
                    pbar = New JalnorexProgressDialog()
                    pbar.Title = "科目体系複写処理"
                    pbar.Message = ControlChars.NewLine & "科目体系を複写します。しばらくお待ちください．．．"
                    pbar.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
                    pbar.TextVisible = True

                    pbar.Show()
                    pbar.Value = 0
                    ' Looks up the source data row by the internal ID in column 6 of the active
                    ' line; the row(0) reads below assume this lookup found it.
                    Dim row As ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow() = CType(Me.KamokuTaikeiList.M_ZaiKamokuTaikei.Select("KamokuTaikeiNaibuID = " & NInt(shtKamokuList.Item(6, ALine).Value)), ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow())
                    Dim data As New ZaiKamokuTaikeiData
                    Dim newRow As ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow = data.M_ZaiKamokuTaikei.NewM_ZaiKamokuTaikeiRow
                    ' The new internal ID is one above the current maximum, and the display number
                    ' is set to the same value. Example: a maximum of 12 gives ID 13 and display
                    ' number 13.
                    STR = NInt(MyGW.GetMaxNaibuID(Me.UserContext)) + 1
                    ' Every other column except the name is copied from the source row; the name
                    ' comes from the dialog.
                    newRow.JimushoID = row(0).JimushoID
                    newRow.KamokuTaikeiNaibuID = STR
                    '2018/5/2 ST-Bug-9423 STR↓
                    newRow.KamokuTaikeiDisplayNumber = STR
                    '2018/5/2 ST-Bug-9423 END↑
                    newRow.KamokuTaikeiID = row(0).KamokuTaikeiID
                    newRow.KamokuTaikeiSubID = row(0).KamokuTaikeiSubID
                    newRow.KamokuTaikeiName = MyDialog.NewKamoku
                    newRow.ShiyoKamokusu = row(0).ShiyoKamokusu
                    newRow.HojinKojinKbn = row(0).HojinKojinKbn
                    newRow.GyoshuKbn = row(0).GyoshuKbn
                    newRow.ShiyoKbn = row(0).ShiyoKbn
                    data.M_ZaiKamokuTaikei.AddM_ZaiKamokuTaikeiRow(newRow)
                    ' The system row is inserted first, and then each table copy is made with STR
                    ' as the target ID.
                    MyGW.InsertKamokuTaikeiList(Me.UserContext, data)
                    ' The progress value is i*12, so with eight tables the bar reads 0, 12, ... 84
                    ' during the loop and is then set to 100.
                    For i = 0 To TableStr.Length - 1
                        MyGW.DuplicateGenponData(Me.UserContext, NInt(shtKamokuList.Item(6, ALine).Value), STR, TableStr(i))
                        'PGバー
                        pbar.Value = NInt(1 * i * 12)
                    Next
                    pbar.Value = 100

                    ' Setting pbar to Nothing here keeps the outer Finally from disposing it a
                    ' second time.
                    pbar.Dispose()
                    pbar = Nothing

                    ' Reloads the full list and the counts so the copy and its row counts appear.
                    ' The common-master query is used because this key works only in that mode.
                    KamokuTaikeiList = MyGW.GetKamokuTaikeiList(Me.UserContext)
                    KamokuCount = Me.MyGW.GetKamokuGenponCount(Me.UserContext)

                    'Shhet表示
                    '2018/10/15 ST-Bug-10951 STR↓

                    If Me.optNoDisp.Checked = True Then
                        ' Redisplays the sheet with the filter that matches whichever radio button
                        ' is checked.
                        Me.SheetDisp(False)
                    Else
                        Me.SheetDisp(True)
                    End If

                    '2018/10/15 ST-Bug-10951 END↑
                End If

            Finally
                If MyDialog Is Nothing = False Then
                    MyDialog.Dispose()
                End If
            End Try

        Catch ex As Exception
            Throw New Pap05Exception("科目体系複写の処理でエラーが発生しました。", ex)
        Finally
            ' Disposes the progress dialog if an exception left it open.
            If pbar IsNot Nothing Then
                pbar.Dispose()
            End If
            pbar = Nothing
        End Try
    End Sub
#End Region

#Region "シートイベント処理"
    Private Sub shtKamokuList_CellClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtKamokuList.CellClick
        'シートクリック時の当該行番号を取得
        Dim CellRow As Integer = Me.shtKamokuList.ActivePosition.Row

        ' Copies the clicked line's display number into txtNumber, which btnKakunin uses to find
        ' the row, then returns focus to the sheet.
        Me.txtNumber.Text = Me.shtKamokuList.Item(1, CellRow).Text

        Me.shtKamokuList.Select()
    End Sub
    '*****************************************************************************
    '機能　：確認ボタン押下時の処理
    '実行　：ファンクションキーＦ１０、または、クリック
    '機能説明：表示区分が使用の科目体系を設定する。
    '引数　：なし
    '戻り値：なし
    '*****************************************************************************
    Private Sub btnKakunin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKakunin.Click

        Dim iRow As Integer
        ' Scans the same DefaultView that SheetDisp sorted and filtered, comparing its
        ' display-number text with txtNumber. A number typed for a hidden or nonexistent row
        ' selects nothing.
        Dim dvItem As DataView = KamokuTaikeiList.M_ZaiKamokuTaikei.DefaultView
        For iRow = 0 To dvItem.Count - 1
            Dim dv As DataRowView = dvItem(iRow)
            If Me.txtNumber.Text = dv("KamokuTaikeiDisplayNumber").ToString() Then
                ' If the matching system is not in use, the handler ends with no selection and no
                ' message.
                If NBool(dv("ShiyoKbn")) = False Then
                    Exit Sub
                End If
                ' Copies every result field from the data row, then sets DialogResult OK and
                ' closes. The close still goes through the Closing handler's check and save.
                Me.m_KamokuTaikeiDisplayNumber = NInt(dv("KamokuTaikeiDisplayNumber"))
                Me.m_KamokuTaikeiName = dv("KamokuTaikeiName").ToString()

                If Me.m_ShowSeizouGenkaKamoku Then

                    If Me.optUse.Checked = True Then
                        Me.m_UseSeizouGenkaKamoku = True
                    Else
                        Me.m_UseSeizouGenkaKamoku = False
                    End If
                End If
                Me.m_KamokuTaikeiID = NInt(dv("KamokuTaikeiID"))
                Me.m_GyoshuKbn = dv("GyoshuKbn").ToString
                Me.m_KamokuTaikeiSubID = NInt(dv("KamokuTaikeiSubID"))
                Me.m_KamokuTaikeiNaibuID = NInt(dv("KamokuTaikeiNaibuID"))
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Next iRow

    End Sub
#End Region

#Region "TXTいべんと"
    '*****************************************************************************
    '機能　：番号テキストボックスリーブ時の処理
    '実行　：フォーカス遷移
    '機能説明：テキストボックスの長さが０でない場合、シートの対象行の番号と、
    '機能説明：テキストボックスの値が一致する行をシートから検索し表示する
    '機能説明：一致場ない場合、なにもしない。
    '引数　：なし
    '呼出元：KeyDownなし、KeyUpなし　FW_REBIRTH仕様
    '呼出元：KeyPressなし、KeyUpなし　FW_REBIRTH仕様
    '*****************************************************************************
    Private Sub txtNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumber.Leave

        '小数点以下は入力を無視。規約(編)による分岐の必要なし
        '最大表示行数を取得し、その値だけループを回す

        If Object.Equals(Me.txtNumber.Text, "") Then Exit Sub

        ' Compares the typed text with column 1 text exactly, so "01" does not match "1". The
        ' first match becomes the active cell; an empty box or no match leaves the position
        ' unchanged.
        For i As Integer = 0 To Me.shtKamokuList.MaxRows - 1

            If Me.shtKamokuList.Item(1, i).Text = Me.txtNumber.Text Then
                Me.shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, i)
                Return
            End If
        Next i

    End Sub

#End Region

#Region "上へボタンいべんと"
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If Me.m_ShowIdoBotton = False Then Exit Sub
        RowUp()
    End Sub
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If Me.m_ShowIdoBotton = False Then Exit Sub
        RowDown()
    End Sub

    Private Sub RowUp()
        ' This check also covers F2, which calls this routine directly.
        If Me.m_ShowIdoBotton = False Then Exit Sub

        Dim iLine As Integer
        Dim ptrPos As GrapeCity.Win.ElTabelle.Position

        '現在の行からマイナス１ 上の行へ移動する
        ptrPos = Me.shtKamokuList.ActivePosition
        iLine = ptrPos.Row

        If iLine = 0 Then
            Exit Sub
        End If

        If iLine = -1 Then
            Exit Sub
        End If

        ' Saves the upper line before it is overwritten. Column 6 is read through NInt and written
        ' back through NStr.
        sv_DispUmu = NBool(Me.shtKamokuList.Item(0, iLine - 1).Value)
        sv_KamokuTaikeiName = Me.shtKamokuList.Item(2, iLine - 1).Text
        sv_ShiyoKamokusu = Me.shtKamokuList.Item(3, iLine - 1).Text
        sv_HojinKojinName = Me.shtKamokuList.Item(4, iLine - 1).Text
        sv_GyoshuKbnName = Me.shtKamokuList.Item(5, iLine - 1).Text
        sv_KamokuTaikeiNaibuID = NInt(Me.shtKamokuList.Item(6, iLine - 1).Value)

        Me.shtKamokuList.Item(0, iLine - 1).Value = NBool(Me.shtKamokuList.Item(0, iLine).Value)
        Me.shtKamokuList.Item(2, iLine - 1).Text = Me.shtKamokuList.Item(2, iLine).Text
        Me.shtKamokuList.Item(3, iLine - 1).Text = Me.shtKamokuList.Item(3, iLine).Text
        Me.shtKamokuList.Item(4, iLine - 1).Text = Me.shtKamokuList.Item(4, iLine).Text
        Me.shtKamokuList.Item(5, iLine - 1).Text = Me.shtKamokuList.Item(5, iLine).Text
        Me.shtKamokuList.Item(6, iLine - 1).Text = Me.shtKamokuList.Item(6, iLine).Text


        Me.shtKamokuList.Item(0, iLine).Value = sv_DispUmu
        Me.shtKamokuList.Item(2, iLine).Text = sv_KamokuTaikeiName
        Me.shtKamokuList.Item(3, iLine).Text = sv_ShiyoKamokusu
        Me.shtKamokuList.Item(4, iLine).Text = sv_HojinKojinName
        Me.shtKamokuList.Item(5, iLine).Text = sv_GyoshuKbnName
        Me.shtKamokuList.Item(6, iLine).Text = NStr(sv_KamokuTaikeiNaibuID)

        ' The cursor follows the moved contents to their new line, and txtNumber shows that line's
        ' number.
        Me.shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iLine - 1)

        Me.txtNumber.Text = Me.shtKamokuList.Item(1, iLine - 1).Text

        ' Writes the new order into the dataset immediately; the database receives it only at
        ' Closing.
        KamokutaikeiUpdate()

        Exit Sub
    End Sub


    ''' <summary>
    ''' Mirror of RowUp using the line below; the last line cannot move down.
    ''' </summary>
    Private Sub RowDown()

        If Me.m_ShowIdoBotton = False Then Exit Sub

        Dim iLine As Integer
        Dim ptrPos As GrapeCity.Win.ElTabelle.Position

        '現在の行からプラス１ 下の行へ移動する
        ptrPos = Me.shtKamokuList.ActivePosition
        iLine = ptrPos.Row

        If iLine = Me.shtKamokuList.MaxRows - 1 Then
            Exit Sub
        End If

        sv_DispUmu = NBool(Me.shtKamokuList.Item(0, iLine + 1).Value)
        sv_KamokuTaikeiName = Me.shtKamokuList.Item(2, iLine + 1).Text
        sv_ShiyoKamokusu = Me.shtKamokuList.Item(3, iLine + 1).Text
        sv_HojinKojinName = Me.shtKamokuList.Item(4, iLine + 1).Text
        sv_GyoshuKbnName = Me.shtKamokuList.Item(5, iLine + 1).Text
        sv_KamokuTaikeiNaibuID = NInt(Me.shtKamokuList.Item(6, iLine + 1).Value)

        Me.shtKamokuList.Item(0, iLine + 1).Value = NBool(Me.shtKamokuList.Item(0, iLine).Value)
        Me.shtKamokuList.Item(2, iLine + 1).Text = Me.shtKamokuList.Item(2, iLine).Text
        Me.shtKamokuList.Item(3, iLine + 1).Text = Me.shtKamokuList.Item(3, iLine).Text
        Me.shtKamokuList.Item(4, iLine + 1).Text = Me.shtKamokuList.Item(4, iLine).Text
        Me.shtKamokuList.Item(5, iLine + 1).Text = Me.shtKamokuList.Item(5, iLine).Text
        Me.shtKamokuList.Item(6, iLine + 1).Text = Me.shtKamokuList.Item(6, iLine).Text

        Me.shtKamokuList.Item(0, iLine).Value = sv_DispUmu
        Me.shtKamokuList.Item(2, iLine).Text = sv_KamokuTaikeiName
        Me.shtKamokuList.Item(3, iLine).Text = sv_ShiyoKamokusu
        Me.shtKamokuList.Item(4, iLine).Text = sv_HojinKojinName
        Me.shtKamokuList.Item(5, iLine).Text = sv_GyoshuKbnName
        Me.shtKamokuList.Item(6, iLine).Text = NStr(sv_KamokuTaikeiNaibuID)

        Me.shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iLine + 1)

        Me.txtNumber.Text = Me.shtKamokuList.Item(1, iLine + 1).Text

        KamokutaikeiUpdate()

        Exit Sub
    End Sub

    ''' <summary>
    ''' F2 and F3 reuse the button routines, which check ShowIdoBotton themselves.
    ''' </summary>
    Private Sub JalnorexFunctionControl1_F2KeyDown() Handles JalnorexFunctionControl1.F2KeyDown

        RowUp()

    End Sub

    Private Sub JalnorexFunctionControl1_F3KeyDown() Handles JalnorexFunctionControl1.F3KeyDown

        RowDown()

    End Sub

    '科目体系DB更新処理
    Private Sub KamokutaikeiUpdate()
        ' Walks every sheet line, finds the data row with the internal ID from column 6, and
        ' copies the display number, name and column 0 use flag into it. Lines with no matching
        ' row are skipped. Because every line is rewritten, it runs after each move or check
        ' toggle.
        Dim ItemCount As Integer
        Dim ptrRow() As ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow

        '科目体系データからシート情報を入れる。
        For ItemCount = 0 To Me.shtKamokuList.MaxRows - 1
            ptrRow = CType(Me.KamokuTaikeiList.M_ZaiKamokuTaikei.Select("KamokuTaikeiNaibuID = " & NInt(shtKamokuList.Item(6, ItemCount).Value)), ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow())

            ' ptrRow.Length is used as a Boolean here, so any count above zero counts as a match.
            If ptrRow.Length Then

                ptrRow(0).KamokuTaikeiDisplayNumber = NInt(Me.shtKamokuList.Item(1, ItemCount).Value)
                ptrRow(0).KamokuTaikeiName = NStr(Me.shtKamokuList.Item(2, ItemCount).Value)
                '2018/10/15 ST-Bug-10951 STR↓
                ptrRow(0).ShiyoKbn = NBool(Me.shtKamokuList.Item(0, ItemCount).Value)
                '2018/10/15 ST-Bug-10951 END↑

            End If
        Next ItemCount
        '2018/2/26 VS2010移行対応 STR↓
        Me.KamokuTaikeiList.AcceptChanges()

        '2018/2/26 VS2010移行対応 END↑
    End Sub

    ''' <summary>
    ''' Runs on every close, including F12 and the close that follows a selection.
    ''' </summary>
    Private Sub frmZaiFwKamokuTaikeiList_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing

        '共通マスタメニュー起動の場合で、法人個人共すべき場合フラグをたてる
        If Me.m_KyotsuMasterMenu = True Then
            ' ShiyoKbnCheck shows its own message when it fails. Cancelling keeps the form open so
            ' the checks can be corrected, and nothing is saved.
            If ShiyoKbnCheck() = False Then
                '使用する科目体系が存在せず、かつ、中断でない場合
                e.Cancel = True 'フォームクローズ中断
                Exit Sub
            End If
        End If

        Try
            ' This local refers to the form's gateway field of the same name.
            Dim MyGW As ZaiFwKamokuTaikeiLogicGW = Me.MyGW

            '更新処理実行
            If Me.m_KyotsuMasterMenu = True Then
                ' Every close that passes the check saves the dataset, whatever the DialogResult;
                ' the mode decides which gateway update runs.
                MyGW.UpdateKamokuTaikeiList(Me.UserContext, KamokuTaikeiList)
            Else
                MyGW.UpdateKamokuTaikeiList2(Me.UserContext, KamokuTaikeiList)
            End If
        Catch ex As Exception
            Throw New Pap05Exception("データベース更新時にエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "キー操作関連"
    'シート上でエンター押下の場合は何もしない。
    'シート上↓押下の場合スクロールバーの最大行を超える場合は何もしない。
    'キー操作　↑押下
    '科目体系の番号をテキストボックスに表示する
    Private Sub shtKamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKamokuList.KeyDown
        Dim ptrPos As Integer

        If e.KeyCode = Keys.Up Then

            ' Reads the number of the line above the current one; on the top line txtNumber is
            ' left unchanged.
            ptrPos = Me.shtKamokuList.ActivePosition.Row

            If ptrPos = 0 Then
                Exit Sub
            End If

            Me.txtNumber.Text = Me.shtKamokuList.Item(1, ptrPos - 1).Text


        End If


        If e.KeyCode = Keys.Down Then

            ptrPos = Me.shtKamokuList.ActivePosition.Row

            ' The last line has no line below it, so txtNumber keeps its value.
            If ptrPos = Me.shtKamokuList.MaxRows - 1 Then
                Exit Sub
            End If

            Me.txtNumber.Text = Me.shtKamokuList.Item(1, ptrPos + 1).Text


        End If

        If e.KeyCode = Keys.Enter Then

            ' Enter sends focus to txtNumber instead of moving within the sheet. When focus later
            ' leaves the box, txtNumber_Leave makes the line it names active.
            Me.txtNumber.Focus()

        End If


    End Sub


#End Region

#Region "選択処理（ダブルクリック）"
    ''' <summary>
    ''' 科目体系選択処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwKamokuTaikeiList_DoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtKamokuList.CellDoubleClick
        Dim dvItem As DataView
        Dim iRow As Integer
        Dim iCurrentRow As Integer

        ' Unlike btnKakunin, this path tests the column 0 check box of the clicked line rather
        ' than ShiyoKbn in the data row. The two agree because SheetDisp and KamokutaikeiUpdate
        ' keep them in step.
        iCurrentRow = Me.shtKamokuList.ActivePosition.Row

        '2018/5/16 ST-Bug-9702 STR↓
        If NBool(Me.shtKamokuList.Item(0, iCurrentRow).Value) = False Then
            Exit Sub
        End If

        '2018/5/16 ST-Bug-9702 END↑

        Me.txtNumber.Text = Me.shtKamokuList.Item(1, iCurrentRow).Text

        ' Matching and result copying work as in btnKakunin_Click, using the same filtered
        ' DefaultView.
        dvItem = Me.KamokuTaikeiList.M_ZaiKamokuTaikei.DefaultView

        For iRow = 0 To dvItem.Count - 1
            Dim dv As DataRowView = dvItem(iRow)
            If Me.txtNumber.Text = dv("KamokuTaikeiDisplayNumber").ToString() Then
                Me.m_KamokuTaikeiDisplayNumber = NInt(dv("KamokuTaikeiDisplayNumber"))
                Me.m_KamokuTaikeiName = dv("KamokuTaikeiName").ToString()

                If m_ShowSeizouGenkaKamoku Then

                    If Me.optUse.Checked = True Then
                        Me.m_UseSeizouGenkaKamoku = True
                    Else
                        Me.m_UseSeizouGenkaKamoku = False
                    End If
                End If
                Me.m_KamokuTaikeiID = NInt(dv("KamokuTaikeiID"))
                Me.m_GyoshuKbn = dv("GyoshuKbn").ToString
                Me.m_KamokuTaikeiSubID = NInt(dv("KamokuTaikeiSubID"))
                Me.m_KamokuTaikeiNaibuID = NInt(dv("KamokuTaikeiNaibuID"))
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Next iRow

    End Sub
#End Region

    '2018/10/15 ST-Bug-10951 STR↓
    Private Sub optNoDisp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optNoDisp.Click, optDisp.Click
        ' Handles clicks on both radio buttons: optNoDisp hides systems whose ShiyoKbn is False,
        ' and optDisp shows all of them.
        If Me.optNoDisp.Checked = True Then
            Me.SheetDisp(False)
        Else
            Me.SheetDisp(True)
        End If
    End Sub

    ''' <summary>
    ''' シート表示処理
    ''' 処理内容：科目体系部の表示内容の共通処理 20180222 basic mod 共通マスタメニュー起動時の場合使用しないフラグのある科目体系も表示する
    '''           共通マスタ、セキュリティマスタ、業種マスタメニュー起動時、
    '''           balloon、Predictionの科目体系取込画面、
    '''           その他資金計画書初期値マスタで呼ばれる可能性有">起動時のみ全データ表示（使用しない科目体系も表示）する
    ''' </summary>
    ''' <param name="DispKbn">Yes:すべてのデータ、No：使用しないものを除く</param>
    ''' <remarks></remarks>
    Private Sub SheetDisp(ByVal DispKbn As Boolean)
        Dim i As Integer
        Dim dvItem As DataView
        Dim iRow As Integer

        ' Sorting by display number makes the column 1 values run in ascending order down the
        ' sheet; RowUp and RowDown keep that order because they leave column 1 in place.
        dvItem = Me.KamokuTaikeiList.M_ZaiKamokuTaikei.DefaultView
        dvItem.Sort = "KamokuTaikeiDisplayNumber"
        If DispKbn = False Then
            ' The filter stays on the view, so the later scans in btnKakunin and the double-click
            ' also skip unused systems.
            dvItem.RowFilter = "ShiyoKbn = True"
        Else
            dvItem.RowFilter = ""
        End If

        ' Redraw stays off while MaxRows is resized and every cell is written, and is turned back
        ' on after InitSheet.
        Me.shtKamokuList.Redraw = False

        Me.shtKamokuList.MaxRows = dvItem.Count

        For iRow = 0 To dvItem.Count - 1

            Dim dv As DataRowView = dvItem(iRow)

            '使用するレコードが存在し、科目体系部にレコードがある場合
            Me.shtKamokuList.Item(0, iRow).Editor = objCheckBoxEditor
            ' Column 0 stores 1 or 0 rather than a Boolean, and every reader converts it with
            ' NBool.
            If NBool(dv("ShiyoKbn")) Then
                Me.shtKamokuList.Item(0, iRow).Value = 1
            Else
                Me.shtKamokuList.Item(0, iRow).Value = 0
            End If

            Me.shtKamokuList.Item(1, iRow).Value = dv("KamokuTaikeiDisplayNumber")
            Me.shtKamokuList.Item(2, iRow).Value = dv("KamokuTaikeiName")

            Me.shtKamokuList.Item(6, iRow).Value = dv("KamokuTaikeiNaibuID")

            ' HojinKojinKbn False shows 法人 and True shows 個人; ShiyoKbnCheck later tests for the
            ' exact string 法人.
            If NBool(dv("HojinKojinKbn")) = False Then
                Me.shtKamokuList.Item(4, iRow).Value = "法人"
            Else
                Me.shtKamokuList.Item(4, iRow).Value = "個人"
            End If

            ' Calls GetKbnNameInfo with 59 and the row's GyoshuKbn once per displayed line.
            ' Rows(0) on the next line assumes each call returns at least one row.
            KbnnameList = MyGW.GetKbnNameInfo(Me.UserContext, 59, dv("GyoshuKbn"))

            Me.shtKamokuList.Item(5, iRow).Value = NStr(KbnnameList.M_ZaiKbnNameInfo.Rows(0)("KbnNameItemName1"))

        Next iRow

        ' Matches each count row to sheet lines by internal-ID text and fills column 3. A system
        ' missing from KamokuCount gets no value written here.
        For iRow = 0 To KamokuCount.Rows.Count - 1
            For i = 0 To Me.shtKamokuList.MaxRows - 1
                If Me.shtKamokuList.Item(6, i).Text = KamokuCount.Rows(iRow)("KamokuTaikeiNaibuID").ToString Then
                    Me.shtKamokuList.Item(3, i).Value = KamokuCount.Rows(iRow)("Count").ToString
                End If
            Next i
        Next iRow

        Me.shtKamokuList.Controller.InitSheet()

        Me.shtKamokuList.Redraw = True

        ' If there is at least one line, the first becomes active and its number goes into
        ' txtNumber. An empty result leaves txtNumber as it was, and focus still moves to the box.
        If Me.shtKamokuList.MaxRows > 0 Then
            Me.shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, 0)
            Me.txtNumber.Text = Me.shtKamokuList.Item(1, 0).Text
        End If

        Me.txtNumber.Focus()

    End Sub

    ''' <summary>
    ''' シートCELLVALUEチェンジイベントのシートイベントへの置き換え処理
    ''' 置き換え理由について
    ''' GC社コントロールのため、VS2008→VS2010への以降時に
    ''' EvenChangeイベントなどの発生タイミングが不安定（シフトエンター時の事後数値変更イベントの不安定）
    ''' GC社標準推奨操作はCellベント
    '''　上記のため置き換え
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKamokuList.CellNotify
        ' Reacts only to ValueChanged. It flips the column 0 value of that line between 1 and 0,
        ' calls KamokutaikeiUpdate so ShiyoKbn in the dataset follows the sheet, and shows the
        ' line's number in txtNumber.
        Select Case e.Name
            Case CellNotifyEvents.ValueChanged 'チェック状態イベント
                If NBool(Me.shtKamokuList.Item(0, e.Position.Row).Value) = False Then
                    Me.shtKamokuList.Item(0, e.Position.Row).Value = 1
                Else
                    Me.shtKamokuList.Item(0, e.Position.Row).Value = 0
                End If
                'イベント処理
                Me.KamokutaikeiUpdate()
                'Cell内容をテキストボックスに。処理をイベント化した
                Me.txtNumber.Text = Me.shtKamokuList.Item(1, e.Position.Row).Text
        End Select
    End Sub

    ''' <summary>
    ''' 使用区分処理
    ''' </summary>
    ''' <returns>TRUE,FALSE</returns>
    ''' <remarks></remarks>
    Private Function ShiyoKbnCheck() As Boolean
        ' Returns True only when the checked lines include at least one 法人 system and one 個人
        ' system. Any column 4 text other than 法人 counts as 個人, and only lines currently in the
        ' sheet are examined.
        Dim sv_Hojin As Boolean
        Dim sv_Kojin As Boolean
        Dim sv_Window As String
        Dim i As Integer

        sv_Window = ""
        '初期化
        sv_Hojin = False
        sv_Kojin = False

        For i = 0 To Me.shtKamokuList.MaxRows - 1
            'チェック入れているテータが存在している場合
            If NBool(Me.shtKamokuList.Item(0, i).Value) Then
                '法人の場合
                If Me.shtKamokuList.Item(4, i).Text = "法人" Then
                    sv_Hojin = True
                    '個人の場合
                Else
                    sv_Kojin = True
                End If
            End If
        Next i

        '法人個人ともセットされている場合
        If (sv_Hojin = True) And (sv_Kojin = True) Then
            Return True
        Else
            '個人のみの場合
            If (sv_Hojin = False) And (sv_Kojin = True) Then
                ' sv_Window names the missing side for the message: only 個人 checked gives 法人用,
                ' only 法人 checked gives 個人用, and nothing checked gives both.
                sv_Window = "法人用"
            End If
            '法人のみの場合
            If (sv_Hojin = True) And (sv_Kojin = False) Then
                sv_Window = "個人用"
            End If
            'いずれもない場合
            If (sv_Hojin = False) And (sv_Kojin = False) Then
                sv_Window = "法人用と個人用"
            End If

            ' Shows the message under key Zai_Err_UseKamokuTaikeiSelect with sv_Window as its
            ' value. The False return then makes Closing cancel the close.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_UseKamokuTaikeiSelect", "HojinKojin", sv_Window, "", "", "", "")

            Return False
        End If

    End Function


End Class
