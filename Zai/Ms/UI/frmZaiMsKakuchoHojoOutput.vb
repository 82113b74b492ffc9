' Builds an extended subsidiary-account report from a chosen statement and an optional from/to
' account code range. The caller fills the Friend dataset properties and the two Selected IDs
' before the form loads; Load reads them to fill the statement combo and prefill both code boxes.
' F9 checks the input in order: per-control validation, then the from/to cross-check, then the
' combo selection. It then packs the choices and the datasets into input data, asks the gateway
' for report data, and either reports that there is no data or starts the report. SF2 and SF3 page
' the lookup guide of whichever code box has focus, and they are switched on only while one does.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Public Class frmZaiMsKakuchoHojoOutput

#Region "定数宣言"

    ''' <summary>レポートのグループコード</summary>
    Private Const GroupCodeKakucho As String = "MsKakuchoHojoXls"
    ''' <summary>調書区分</summary>
    Private Const ChohyoKbnKus As String = "1"
    ''' <summary>区分名ID(総括一覧表区分)</summary>
    Private Const KbnNameIDKus As Integer = 84
    ''' <summary>調書名セット桁数</summary>
    Private Const ChohyoNameSetKetasu = 32
    ''' <summary>SF2:案内前進テキスト</summary>
    Private Const SF2Text = "案内前進"
    ''' <summary>SF3:案内後退テキスト</summary>
    Private Const SF3Text = "案内後退"

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Backing fields for the Friend properties; the datasets stored here are handed to the report
    ''' input data as they are when F9 runs.
    ''' </summary>
    Private m_ZaiFukaInfoShiyo As ZaiFukaInfoShiyoData
    Private m_ZaiFukaInfoKamokuSettei As ZaiFukaInfoKamokuSetteiData
    Private m_ZaiKakuchoKanjoKus As ZaiKakuchoKanjoKusData
    Private m_ZaiKakuchoHojoKus As ZaiKakuchoHojoKusData
    Private m_ZaiKanjoKamoku As ZaiKanjoKamokuData
    Private m_ZaiHojoKamoku As ZaiHojoKamokuData
    Private m_ZaiKbnNameInfo As ZaiKbnNameInfoData
    ''' <summary>
    ''' Read only at load, to decide which combo item starts selected.
    ''' </summary>
    Private m_SelectedChohyoID As Integer
    ''' <summary>
    ''' Read only at load, to find the account code that prefills both code boxes.
    ''' </summary>
    Private m_SelectedKamokuNaibuID As Integer

    ''' <summary>
    ''' 付加情報（使用対象）DataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiFukaInfoShiyo As ZaiFukaInfoShiyoData
        Get
            Return m_ZaiFukaInfoShiyo
        End Get
        Set(ByVal value As ZaiFukaInfoShiyoData)
            m_ZaiFukaInfoShiyo = value
        End Set
    End Property

    ''' <summary>
    ''' 付加情報（科目設定）DataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiFukaInfoKamokuSettei As ZaiFukaInfoKamokuSetteiData
        Get
            Return m_ZaiFukaInfoKamokuSettei
        End Get
        Set(ByVal value As ZaiFukaInfoKamokuSetteiData)
            m_ZaiFukaInfoKamokuSettei = value
        End Set
    End Property

    ''' <summary>
    ''' 拡張勘定設置区分DataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiKakuchoKanjoKus As ZaiKakuchoKanjoKusData
        Get
            Return m_ZaiKakuchoKanjoKus
        End Get
        Set(ByVal value As ZaiKakuchoKanjoKusData)
            m_ZaiKakuchoKanjoKus = value
        End Set
    End Property

    ''' <summary>
    ''' 拡張補助設置区分DataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiKakuchoHojoKus As ZaiKakuchoHojoKusData
        Get
            Return m_ZaiKakuchoHojoKus
        End Get
        Set(ByVal value As ZaiKakuchoHojoKusData)
            m_ZaiKakuchoHojoKus = value
        End Set
    End Property

    ''' <summary>
    ''' 勘定科目マスタDataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiKanjoKamoku As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamoku
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamoku = value
        End Set
    End Property

    ''' <summary>
    ''' 補助科目マスタDataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiHojoKamoku As ZaiHojoKamokuData
        Get
            Return m_ZaiHojoKamoku
        End Get
        Set(ByVal value As ZaiHojoKamokuData)
            m_ZaiHojoKamoku = value
        End Set
    End Property

    ''' <summary>
    ''' 区分名情報マスタDataSet
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ZaiKbnNameInfo As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfo
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 選択されている調書ID
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property SelectedChohyoID As Integer
        Get
            Return m_SelectedChohyoID
        End Get
        Set(ByVal value As Integer)
            m_SelectedChohyoID = value
        End Set
    End Property

    ''' <summary>
    ''' 選択されている勘定科目内部ID
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property SelectedKamokuNaibuID As Integer
        Get
            Return m_SelectedKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            m_SelectedKamokuNaibuID = value
        End Set
    End Property

#End Region

#Region "フォームロード時処理"

    Private Sub frmZaiMsKakuchoHojoOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'F7ガイド・F8ガイドは使用しない
            Me.uclFunction.F7KeyText = String.Empty
            ' F7 and F8 are blanked and disabled because this screen has no action for them.
            Me.uclFunction.F7Enabled = False
            Me.uclFunction.F8KeyText = String.Empty
            Me.uclFunction.F8Enabled = False

            '調書指定のコンボアイテムをクリアする
            Me.cboSelectChohyoID.Items.Clear()
            '調書指定のコンボアイテムに値を追加する
            For Each itShiyo As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow In Me.ZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo
                '区分名情報の該当情報を取得
                Dim kbnNameInfos() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Me.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select( _
                    String.Format("KbnNameID = {0} AND KbnNameItemID = '{1}'", KbnNameIDKus, itShiyo.ChohyoID))

                ' Each usage row is shown only if the name table has a match for KbnNameID 84 and
                ' its ChohyoID compared as quoted text (for ChohyoID 3 the filter is KbnNameID =
                ' 84 AND KbnNameItemID = '3'). Rows without a name are skipped, so the combo can
                ' hold fewer items than there are usage rows, or none at all.
                If kbnNameInfos IsNot Nothing AndAlso kbnNameInfos.Length > 0 Then
                    Dim cboitem As New GrapeCity.Win.Input.ComboItem
                    cboitem.Content = kbnNameInfos(0).KbnNameItemName1
                    cboitem.Value = itShiyo.ChohyoID
                    Me.cboSelectChohyoID.Items.Add(cboitem)

                    ' The item just added is the last one, so Count - 1 selects it. If several
                    ' rows match, the last match wins; if none match, the combo starts unselected
                    ' and F9 stops at the selection message.
                    If itShiyo.ChohyoID.Equals(Me.SelectedChohyoID) Then
                        Me.cboSelectChohyoID.SelectedIndex = Me.cboSelectChohyoID.Items.Count - 1
                    End If
                End If
            Next
            '科目指定(自)
            Dim drKamoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            ' Both boxes get the same code, so the default range covers the single preselected
            ' account. If no account row matches, both boxes stay empty, which F9 sends as an open
            ' range.
            drKamoku = Me.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("kamokuNaibuID = {0}", Me.SelectedKamokuNaibuID))
            If Not drKamoku Is Nothing AndAlso drKamoku.Length > 0 Then
                Me.uclFromKamokuCode.Text = drKamoku(0).KamokuCodeChar
                Me.uclToKamokuCode.Text = drKamoku(0).KamokuCodeChar
            End If

        Catch ex As Exception
            ' Any load failure, including a dataset property left unset by the caller, is reported
            ' and closes the form rather than leaving it half filled.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

#End Region

#Region "科目コード(自)のイベント"

    Private Sub uclFromKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Enter
        Try
            ' The guide paging keys make sense only for a code box. Moving focus straight from one
            ' box to the other runs Leave and then Enter, so the keys end up enabled again.
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Leave
        Try
            ' Turns the paging keys off again once focus leaves the box, so SF2/SF3 do nothing
            ' elsewhere.
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "科目コード(至)のイベント"

    Private Sub uclToKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Enter
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToKamokuCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKamokuCode.KeyExit
        Try
            ' Pressing Down on an empty From box also empties To and moves focus past the To box.
            ' Both ends then stay empty, which avoids the one-sided error in IsValidInputData.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso IsDBNull(Me.uclFromKamokuCode.DBValue) Then
                Me.uclToKamokuCode.DBValue = DBNull.Value
                Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso IsDBNull(Me.uclToKamokuCode.DBValue) Then
                ' Pressing Down on an empty To box copies the From value; for example, From 100
                ' leaves To as 100, giving a one-account range.
                Me.uclToKamokuCode.DBValue = Me.uclFromKamokuCode.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "科目コード(自)ガイドイベント"

    Private Sub uclFromKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromKamokuCode.GuideSelected
        Try
            ' After a pick from the lookup guide, focus advances as though the entry had been
            ' confirmed.
            Me.SelectNextControl(Me.uclFromKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclToKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToKamokuCode.GuideSelected
        Try
            Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "出力開始ボタンのイベント"

    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        Try
            '入力チェックの前に個々のエラー状態とメッセージをクリアする
            Me.uclFromKamokuCode.ClearError()
            Me.uclToKamokuCode.ClearError()

            '入力チェック（必須チェック・項目関連チェック)
            If Not Me.Validate Then
                ' Validate runs the controls' own required and item checks before the cross-checks
                ' below are tried.
                Return 'チェックエラーのため処理中止
            End If

            '相関チェック
            If Not Me.IsValidInputData() Then
                Return 'チェックエラーのため処理中止
            End If

            ' The combo can have no selection when no item matched at load or the user never
            ' picked one, and the code below reads SelectedItem.Value.
            If Me.cboSelectChohyoID.SelectedItem Is Nothing Then
                MessageBox.Show("調書指定を選択してください。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.cboSelectChohyoID.Focus()
                Return 'チェックエラーのため処理中止
            End If

            Dim inData As New ZaiMsKakuchoHojoXlsInputData
            inData.ChohyoKbn = ChohyoKbnKus
            ' The combo item value is the ChohyoID set at load, converted here to Integer.
            inData.ChohyoID = NullReplace.NInt(Me.cboSelectChohyoID.SelectedItem.Value)

            If Me.uclFromKamokuCode.Text.Equals(String.Empty) Then
                inData.FromKamokuCodeChar = String.Empty
            Else
                ' The code is read from the row the editor resolved rather than from the typed
                ' text; an empty box becomes an empty string, meaning that end of the range is
                ' open.
                inData.FromKamokuCodeChar = Me.uclFromKamokuCode.GetSelectRow.KamokuCodeChar
            End If

            If Me.uclToKamokuCode.Text.Equals(String.Empty) Then
                inData.ToKamokuCodeChar = String.Empty
            Else
                inData.ToKamokuCodeChar = Me.uclToKamokuCode.GetSelectRow.KamokuCodeChar
            End If
            ' The master and setting datasets go along with the request so the gateway can build
            ' the report from the same data the form was given.
            inData.ZaiFukaInfoKamokuSetteiDs = Me.ZaiFukaInfoKamokuSettei
            inData.ZaiKakuchoKanjoKusDs = Me.ZaiKakuchoKanjoKus
            inData.ZaiKakuchoHojoKusDs = Me.ZaiKakuchoHojoKus
            inData.ZaiKanjoKamokuDs = Me.ZaiKanjoKamoku
            inData.ZaiHojoKamokuDs = Me.ZaiHojoKamoku
            Dim gate As New ZaiMsKakuchoHojoXlsOutputCreateLogicGW
            Dim outShiji As New PrintShijiDataInfo

            Dim outData As ZaiMsKakuchoHojoXlsOutputResultData = gate.CreateReportData(MyBase.UserContext, inData)
            ' When the gateway reports that nothing matched, only a message is shown and no report
            ' is started.
            If outData.OutputDataFlg = False Then
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_OutputNoData")
            Else
                'レポート出力
                outShiji.Add("ZaiMsKakuchoHojoXlsOutputEdit", Nothing, outData)
                ' Exactly one print instruction, keyed by the edit name and carrying the gateway
                ' result, is handed to the report starter.
                ReportStartCallingAuto(outShiji)
            End If
            outData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "終了ボタンのイベント"

    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' Closes through the normal Close path; the load error path uses CloseMe instead.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF2ボタンのイベント"

    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        Try
            ' Paging applies only when the focused control is an account code editor; True pages
            ' the guide forward and False (SF3) pages it backward.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF3ボタンのイベント"

    Private Sub uclFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "レポートリスト取得＆設定"
    ''' <summary>
    ''' グループコードを指定してリポートIDの一覧を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupCode()

        ' Requests the report list limited to the single group code above.
        GetReportList(New String() {GroupCodeKakucho})

    End Sub

#End Region

#Region "相関チェック"
    ''' <summary>
    ''' 相関チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean
        '科目コード(自)・(至)の入力チェック
        If Me.uclFromKamokuCode.Text.Equals(String.Empty) AndAlso Not Me.uclToKamokuCode.Text.Equals(String.Empty) Then
            ' Exactly one end filled is an error, and the mark goes on the empty side. Both empty
            ' is allowed as the full range, and both filled goes on to the order check.
            Me.uclFromKamokuCode.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KamokuCode")
            Me.uclFromKamokuCode.Focus()
            Return False
        ElseIf Not Me.uclFromKamokuCode.Text.Equals(String.Empty) AndAlso Me.uclToKamokuCode.Text.Equals(String.Empty) Then
            Me.uclToKamokuCode.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KamokuCode")
            Me.uclToKamokuCode.Focus()
            Return False
        End If

        '科目コード(自)-科目コード(至)の入力チェック
        If Me.uclToKamokuCode.Text < Me.uclFromKamokuCode.Text Then '科目コード(自)≦科目コード(至)の関係を保つ
            ' Codes are compared as text, not as numbers. For example, From 200 with To 1000 fails
            ' because "1000" sorts before "200". Two empty boxes compare equal and pass.
            Me.uclToKamokuCode.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JiOver")
            Me.uclToKamokuCode.Focus()
            Return False
        End If

        Return True

    End Function

#End Region

End Class
