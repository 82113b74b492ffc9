' Dialog code for choosing a return form style and its appendix style. On load it builds the form,
' reads the stored settings from the database and shows them, then sets which controls are visible
' and where focus starts. Closing with OK validates the input, copies it into the data and writes
' it to the database. Closing any other way skips that. The combo and checkbox handlers compare
' the current choice with row 0 of "T_ShzBase" in BackupShzBaseData, so that dataset must be
' loaded before they run. Disposal releases the datasets and drops the cached user context.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports System.IO
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data.FieldAttributes

Partial Public Class frmZaiShVR051YoshikiSelect
    Inherits frmZaiFwFormBase

#Region "入出力項目"
    Public Property FromCalcKikan As Integer
    Public Property ToCalcKikan As Integer
    Public Property ShohizeiDenpyoKekkaInfo As CZaiTotalShohizeiDenpyoKekkaInfoData
    Public Property IsEarlyMenzei As Boolean
    ''' <summary>
    ''' Callers can only read this; the value comes from m_ShinkokushoYoshikiKbn.
    ''' </summary>
    Public ReadOnly Property ShinkokushoYoshikiKbn As String
        Get
            Return m_ShinkokushoYoshikiKbn
        End Get
    End Property
    Public ReadOnly Property FuhyoYoshikiKbn As String
        Get
            Return m_FuhyoYoshikiKbn
        End Get
    End Property
#End Region

#Region "内部変数"
    ''' <summary>
    ''' Builds the context lazily and caches it. If the lookup returns Nothing, the field stays
    ''' Nothing and the lookup runs again on the next access.
    ''' </summary>
    Private ReadOnly Property ShzUserContext As UserContextData
        Get
            If m_shzUserContext Is Nothing Then
                m_shzUserContext = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(MyBase.UserContext, "Shz")
                If m_shzUserContext IsNot Nothing Then
                    ' The new context records the subsystem ID and version of the form's own
                    ' context as its owner.
                    m_shzUserContext.OwnerSubSystemID = Me.UserContext.SubSystemID
                    m_shzUserContext.OwnerSubSystemVersion = Me.UserContext.SubSystemVersion
                End If
            End If
            Return m_shzUserContext
        End Get
    End Property
    Private Property ShzBaseData As DataSet
    Private Property BackupShzBaseData As DataSet
    Private Property ZenkiZenzenkiData As ZaiShZenkiZenzenkiInputResultData
    ''' <summary>
    ''' Starts as "0" until other code assigns a value.
    ''' </summary>
    Private Property KazeiKubun As String = "0"
    Private Property fromCalcDate As Date
    Private Property toCalcDate As Date
    Private Property OriginalSizeShinkokushoFuhyoYoshikiSelect As Size
    Private Property OriginalLocationKeigenTokureiSelect As Point
    Private Property OriginalLocationpnlFuhyoYoshiki As Point
#End Region

#Region "画面の読込"
    ''' <summary>
    ''' The steps run in order: the option backup in InitializeForm comes before the data load, and
    ''' visibility and focus are set after the data is shown. Any exception shows a message and
    ''' closes the dialog, so a failed load never leaves it open.
    ''' </summary>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' 画面の初期化
            InitializeForm()
            ' データを取得する
            GetDBData()
            ' 画面項目に表示する
            ShowData()
            '税率改革適用後表示申告書上の文言設定
            SetVisibleEnableKeigenTokureiSelect()
            ' フォーカスをセットする
            SetFocusStartPosition()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 画面が表示された時
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiShVR051YoshikiSelect_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' This runs after the form is visible. Unlike a load failure, an exception here only
            ' shows a message and the dialog stays open.
            CheckOldYoshiki()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ前チェック処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub MyClosing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            ' A close with Cancel, such as F12, returns here without validating or saving.
            If Me.DialogResult <> Windows.Forms.DialogResult.OK Then
                Return
            End If

            ' 入力のチェック
            If Not ValidateForm() Then
                ' Cancelling the close keeps the dialog open when validation fails.
                e.Cancel = True
                Return
            End If
            ' Values are copied into the data first, and only then written to the database.
            SaveData()
            ' DBに書き込む
            SaveDBData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を終了する時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' After a save exception the caller sees Cancel rather than OK.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ後
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub MyDisposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Each dataset is set to Nothing after Dispose, so a second pass skips it.
        If Me.ShzBaseData IsNot Nothing Then
            Me.ShzBaseData.Dispose()
            Me.ShzBaseData = Nothing
        End If
        If Me.BackupShzBaseData IsNot Nothing Then
            Me.BackupShzBaseData.Dispose()
            Me.BackupShzBaseData = Nothing
        End If
        If ZenkiZenzenkiData IsNot Nothing Then
            ZenkiZenzenkiData.Dispose()
            ZenkiZenzenkiData = Nothing
        End If
        ' The context is only dropped, not disposed.
        If m_shzUserContext IsNot Nothing Then
            m_shzUserContext = Nothing
        End If
    End Sub

    ''' <summary>
    ''' 申告書様式選択のコンボが変わった時
    ''' </summary>
    ''' <param name="sender">申告書様式選択のコンボ</param>
    ''' <param name="e">イベント</param>
    Private Sub cboShinkokushoYoshikiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShinkokushoYoshikiKbn.SelectedIndexChanged
        Try
            Dim shinkokushoYoshikiKbn As String = GetSelectedShinkokushoYosikiKubunValue()

            ShowShinkokushoYoshikiOption(shinkokushoYoshikiKbn)

            ' The comparison uses row 0 of the backup dataset, which holds the values as loaded.
            ' The table needs at least one row.
            Dim currRow As DataRow = Me.BackupShzBaseData.Tables("T_ShzBase").Rows(0)
            Dim oldShinkokushoYoshikiKbn = NullReplace.NStr(currRow.Item("ShinkokushoYoshikiKbn"))
            Dim oldNiwaritokureiKbn = NullReplace.NBool(currRow.Item("NiwaritokureiKbn"))

            ' Example: the loaded style is "6" and the user picks "1", so the checkbox goes back
            ' to the saved NiwaritokureiKbn value. A move from another style to "6", or staying on
            ' "6", leaves the checkbox as it is.
            If oldShinkokushoYoshikiKbn = "6" AndAlso
               shinkokushoYoshikiKbn <> "6" Then
                chkNiwaritokureiKbn.Checked = oldNiwaritokureiKbn
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 2割特例のチェックが変わった時
    ''' </summary>
    ''' <param name="sender">2割特例のチェック</param>
    ''' <param name="e">イベント</param>
    Private Sub cbochkNiwaritokureiKbn_Changed(sender As Object, e As EventArgs) Handles chkNiwaritokureiKbn.CheckedChanged
        Try
            'FuhyoYoshikiKbn  取得
            Dim shinkokushoYoshikiKbn As String = GetSelectedShinkokushoYosikiKubunValue()
            ' The options for the current combo selection are shown again before the radio buttons
            ' are reset.
            ShowShinkokushoYoshikiOption(shinkokushoYoshikiKbn)
            Dim currRow As DataRow = BackupShzBaseData.Tables("T_ShzBase").Rows(0)
            ' A saved False selects option 0 and True selects option 1. Each checkbox toggle
            ' therefore replaces the user's radio choice with the loaded value.
            Dim FuhyoYoshikiKbnOld = NullReplace.NBool(currRow.Item("FuhyoYoshikiKbn"))
            If FuhyoYoshikiKbnOld = False Then
                optFuhyoYoshikiKbn0.Checked = True
                optFuhyoYoshikiKbn1.Checked = False
            Else
                optFuhyoYoshikiKbn0.Checked = False
                optFuhyoYoshikiKbn1.Checked = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>申告書様式項目のタイトル部分のリンコクリック</summary>
    ''' <param name="sender">イベントの引数</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub lblShinkokushoYoshikiKbn_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblShinkokushoYoshikiKbn.LinkClicked
        Try
            ' The help path is the help directory joined with a fixed file name, opened at the
            ' topic in MyHelpFileName.
            HelpController.Instance.ShowHelp(lblShinkokushoYoshikiKbn, Path.Combine(PathInfo.GetHelpChmPath(False), "SHZ2005.chm"), MyHelpFileName)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ボタンのハンドラ"

    ''' <summary>「確認」ボタンのクリック</summary>
    ''' <param name="sender">イベントの引数</param>
    ''' <param name="e">イベントの引数</param>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Setting OK closes the form, which makes MyClosing validate and save.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>「F10:確認へ」を押下した時</summary>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button. It does not confirm.
            Me.btnBaseAffirmation.Select()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へを押下した時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary> 「F12:終了」を押下した時</summary>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' The form closes with Cancel, so MyClosing returns without saving.
            DialogResult = Windows.Forms.DialogResult.Cancel
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。 ", ex, Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "画面の初期化"

    ''' <summary>画面の初期化</summary>
    Private Sub InitializeForm()
        ' This runs before GetDBData in MyLoad.
        BackupDesionShinkokushoOption()
        ' Keeps the Tab key from stopping on the help link.
        lblShinkokushoYoshikiKbn.TabStop = False
    End Sub

    ''' <summary>フォーカスの初期位置をセットする</summary>
    Private Sub SetFocusStartPosition()
        ' Focus goes to the next tab-stop control after the combo, wrapping at the end, and not to
        ' the combo itself.
        MyBase.SelectNextControl(cboShinkokushoYoshikiKbn, True, True, True, True)
    End Sub

#End Region

End Class
