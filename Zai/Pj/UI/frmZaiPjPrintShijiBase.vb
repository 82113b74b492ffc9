' Provides a shared print-instruction form, derived from frmZaiFwPrintShijiBase, that collects an
' output period, a department range, a project range and several output options. On load it
' fetches the company basic information for the current UserContext and uses its
' department-management flag to enable or disable the department range group. Event handlers keep
' the month, department and project editors in step: option buttons switch the term kind or enable
' dependent groups, Enter on an empty "to" field copies the "from" value, and a changed code
' refreshes its name after validation. Focus entering or leaving any range editor turns the
' SHIFT+F2 and SHIFT+F3 page-scroll keys on or off. Nothing here calls the Protected functions
' IsValidInputData, which stops at the first failing check, and PjCommonInputData, which copies
' the controls into a ZaiPjCommonInputData; they are left for derived forms to call.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports GrapeCity.Win.Input

''' <summary>
'''プロジェクト共通出力指示のフォーム
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.3")> _
Public Class frmZaiPjPrintShijiBase

    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数・変数定義"
    ''' <summary>案内前進</summary>
    Private Const SF2Text As String = "案内前進"
    ''' <summary>案内後退</summary>
    Private Const SF3Text As String = "案内後退"

    ''' <summary>基本情報データ</summary>
    Private m_KomonsakiZaimuBasicInfo As ZaiBasicInfoData

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 基本情報データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Property KomonsakiBasicInfo() As ZaiBasicInfoData
        Set(ByVal value As ZaiBasicInfoData)
            ' The setter lets a derived form replace the data, but Load overwrites this field each
            ' time the form loads outside design mode.
            m_KomonsakiZaimuBasicInfo = value
        End Set
        Get
            ' Returns Nothing until Load has stored the fetched data, so members that read it,
            ' such as BumonKanriShiyoKubun, depend on Load having succeeded.
            Return m_KomonsakiZaimuBasicInfo
        End Get
    End Property

    ''' <summary>
    ''' 財務部門管理使用区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected ReadOnly Property BumonKanriShiyoKubun() As Boolean
        Get
            ' Reads only the first row of M_ZaiBasicInfo; if basic info has not been loaded yet or
            ' that table has no row, this throws rather than returning False.
            Return KomonsakiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        End Get
    End Property
#End Region

#Region "メソッド"

    ''' <summary>
    '''プロジェクト共通出力指示のフォームインスタンスを生成します 
    ''' </summary>
    ''' <remarks>インスタンスを生成する前にApplication_Startupを呼び出してください</remarks>
    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "イベント"

#Region "画面読込"

    ''' <summary>
    ''' 画面読込時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub frmZaiPjPrintShijiBase_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Load first stores the basic info fetched through ZaiFwBasicInfoLogicGW for the current
        ' UserContext, and only then reads BumonKanriShiyoKubun, because that property reads the
        ' stored data.
        Try
            'デザインモードの場合は処理終了
            If Me.DesignMode Then
                ' Returning here keeps the designer from calling the service gateway and leaves
                ' the department group in its designed state.
                Return
            End If
            'ムードの情報から基本情報取得
            m_KomonsakiZaimuBasicInfo = (New ZaiFwBasicInfoLogicGW).GetBasicInfoData(UserContext)

            ' When the basic info says departments are not managed, the whole department range
            ' group is disabled so its editors cannot be entered; PjCommonInputData still reads
            ' their Text either way.
            If BumonKanriShiyoKubun = False Then
                '財務部門管理使用区分がNO（部門なし財務）の場合、部門の範囲を非活性にする
                gpbBumonHani.Enabled = False
            Else
                gpbBumonHani.Enabled = True
            End If

        Catch ex As Exception
            ' Any failure, including a failed basic-info fetch or a missing first row, shows this
            ' message and then closes the form.
            UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.Close()
        End Try
    End Sub
#End Region

#Region "出力区分ラジオボタン"

    ''' <summary>出力区分ラジオボタン</summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged

        Try
            ' Both option buttons raise CheckedChanged on every switch, once for the button losing
            ' its check and once for the one gaining it; only the checked one is acted on, so each
            ' switch sets KiKbn once.
            Dim tmpRadioButton As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If tmpRadioButton.Checked = True Then
                If tmpRadioButton Is optOutputKbn0 Then
                    ' optOutputKbn0 gives both month editors KiKbn.Toki and the other button gives
                    ' KiKbn.Yokuki, matching the choice IsValidInputData reads when it checks the
                    ' months.
                    uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                    uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                Else
                    uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                    uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分が切り替わった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "出力月開始"

    ''' <summary>
    ''' 出力月にフォーカスがあたった時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter, uclToOutputMonth.Enter

        Try
            ' Entering either month editor enables the SHIFT+F2 and SHIFT+F3 keys with their
            ' labels; the Leave handler below turns them off again.
            Me.SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月欄にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月から離れる時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave, uclToOutputMonth.Leave

        Try
            ' Clearing the keys on leave means they are not offered on controls that the SF2 and
            ' SF3 handlers ignore.
            Me.SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月欄からフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月でガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected, uclToOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves forward to the next tab stop, searching nested
            ' controls and wrapping around at the end of the tab order.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月でガイドを選択した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "出力月終了"

    ''' <summary>
    ''' 出力月（至）からEncキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToOutputMonth.KeyExit

        Try
            ' Enter on an empty "to" month fills it with the "from" month, so a one-month period
            ' needs a single entry: a from month M with an empty to gives the range M to M. If
            ' "from" is empty too, DBNull is copied and IsValidInputData later rejects it.
            If e.Key = ExitKeys.Enter Then
                If uclToOutputMonth.DBValue Is DBNull.Value Then
                    uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "出力対象ラジオボタン"

    ''' <summary>出力対象ラジオボタン</summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub optOutputTarget_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputTarget0.CheckedChanged, optOutputTarget1.CheckedChanged, optOutputTarget2.CheckedChanged

        Try
            Dim tmpRadioButton As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If tmpRadioButton.Checked = True Then
                ' optOutputTarget0 disables the completed-project output group; either of the
                ' other two targets enables it.
                If tmpRadioButton Is optOutputTarget0 Then
                    gpbKanseiProjectOutput.Enabled = False
                Else
                    gpbKanseiProjectOutput.Enabled = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力対象が切り替わった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "完成プロジェクトの出力ラジオボタン"

    ''' <summary>完成プロジェクトの出力ラジオボタン</summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub optSakuhyoTsukiOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSakuhyoTsukiOnly0.CheckedChanged, optSakuhyoTsukiOnly1.CheckedChanged

        Try
            Dim tmpRadioButton As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If tmpRadioButton.Checked = True Then
                ' optSakuhyoTsukiOnly0 disables the panel holding the TokiHasseiGakuOnly options
                ' and optSakuhyoTsukiOnly1 enables it.
                If tmpRadioButton Is optSakuhyoTsukiOnly0 Then
                    pnlTokiHasseiGakuOnly.Enabled = False
                Else
                    pnlTokiHasseiGakuOnly.Enabled = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("完成プロジェクトの出力が切り替わった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "部門コード"
    ''' <summary>
    ''' 部門コード欄にフォーカスが入った時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Enter, uclFromBumonCode.Enter

        Try
            ' Same key toggling as for the month editors, applied to both department code editors.
            Me.SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード欄にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード欄からフォーカスが離れる時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Leave, uclFromBumonCode.Leave

        Try
            ' Turns the page-scroll keys off again when focus leaves either department editor.
            Me.SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード欄からフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "部門コード開始"
    ''' <summary>
    ''' 部門コード（自）検証後
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Validated
        Try
            ' The name is fetched only while Modified is true, which the guide handler below sets;
            ' clearing the flag afterwards stops a repeat validation without a change from
            ' querying the name again.
            If uclFromBumonCode.Modified Then
                txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
                uclFromBumonCode.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）検証後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_KeyExit(sender As Object, e As KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' Enter on an empty "from" code clears the "to" code and name and sends focus past
            ' uclToBumonCode, leaving both ends empty, which IsValidInputData accepts as no
            ' department range.
            If e.Key = ExitKeys.Enter AndAlso uclFromBumonCode.Text.Equals(String.Empty) Then
                uclToBumonCode.DBValue = DBNull.Value
                txtToBumonName.Text = String.Empty
                Me.SelectNextControl(uclToBumonCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードでガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected, uclToBumonCode.GuideSelected
        Try
            'フラグをオンにすることによって、次のレコードにフォーカスが移った時、
            '部門名の再取得を行う
            CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).Modified = True
            ' The active control was just flagged as Modified; moving focus on validates it, so
            ' its Validated handler fetches the name for the picked code.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードでガイドを選択した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "部門コード終了"
    ''' <summary>
    ''' 部門コード（至）検証後
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Validated
        Try
            ' Same Modified rule as the "from" editor, filling txtToBumonName and clearing the
            ' flag.
            If uclToBumonCode.Modified Then
                txtToBumonName.Text = uclToBumonCode.GetBumonName()
                uclToBumonCode.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）検証後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 至欄でキー押下した時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToBumonCode.KeyExit

        Try
            ' Enter on an empty "to" code copies the "from" code and its name, making a
            ' one-department range; if "from" is also empty both stay empty.
            If e.Key = ExitKeys.Enter AndAlso uclToBumonCode.Text.Equals(String.Empty) Then
                uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                txtToBumonName.Text = txtFromBumonName.Text
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region
#End Region

#Region "プロジェクトコード"
    ''' <summary>
    ''' プロジェクトコード欄にフォーカスが入った時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Enter, uclFromProjectCode.Enter

        Try
            ' Same key toggling for both project code editors.
            Me.SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード欄にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード欄からフォーカスが離れる時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Leave, uclFromProjectCode.Leave

        Try
            ' Turns the page-scroll keys off when focus leaves either project editor.
            Me.SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード欄からフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコードのガイドが選択された時
    ''' </summary>
    ''' <param name="SelectData">各項目の値</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToProjectCode.GuideSelected, uclFromProjectCode.GuideSelected
        Try
            'フラグをオンにすることによって、次のレコードにフォーカスが移った時、
            '部門名の再取得を行う
            CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).Modified = True
            ' Follows the department guide flow; the project editors are cast to
            ' ZaiFwBumonIDTextEditor here and are passed to SetError, so they must be of that
            ' type, and the Validated handlers below use its GetBumonName to fill the project
            ' names.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードのガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#Region "プロジェクトコード開始"

    ''' <summary>
    ''' プロジェクトコード(自)からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclFromProjectCode.KeyExit
        Try
            ' Enter on an empty "from" project code clears the "to" code and name, then moves
            ' focus on, starting the search from txtToProjectName rather than from the editor
            ' itself.
            If e.Key = ExitKeys.Enter AndAlso uclFromProjectCode.Text.Equals(String.Empty) Then
                uclToProjectCode.DBValue = DBNull.Value
                txtToProjectName.Text = String.Empty
                Me.SelectNextControl(txtToProjectName, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からフォーカスが外れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' プロジェクトコード(自)検証後の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromProjectCode.Validated
        Try
            ' Refreshes txtFromProjectName through GetBumonName only while Modified is set, then
            ' clears the flag so an unchanged code is not looked up again.
            If uclFromProjectCode.Modified Then
                txtFromProjectName.Text = uclFromProjectCode.GetBumonName()
                uclFromProjectCode.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)検証後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region
#Region "プロジェクトコード終了"
    ''' <summary>
    ''' プロジェクトコード(至)からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToProjectCode.KeyExit
        Try
            ' Enter on an empty "to" project code copies the "from" code and name, giving a
            ' one-project range.
            If e.Key = ExitKeys.Enter AndAlso uclToProjectCode.Text.Equals(String.Empty) Then
                uclToProjectCode.DBValue = uclFromProjectCode.DBValue
                txtToProjectName.Text = txtFromProjectName.Text
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)からフォーカスが外れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' プロジェクトコード(至)検証後の処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントクラス</param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToProjectCode.Validated
        Try
            ' Same Modified rule as the "from" project editor, filling txtToProjectName.
            If uclToProjectCode.Modified Then
                txtToProjectName.Text = uclToProjectCode.GetBumonName()
                uclToProjectCode.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)検証後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region
#End Region
#Region "F12キー"
    ''' <summary>
    ''' F12キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' F12 closes only this form; SHIFT+F12 below closes every screen through
            ' FormController.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region


#Region "SHIFT+F2キー"

    ''' <summary>SHIFT+F2キー押下時の処理</summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_SF2KeyDown() Handles MyBase.SF2KeyDown


        Try
            ' Select Case True runs the first case whose test is true, so only the focused editor
            ' scrolls; SHIFT+F2 passes True to PageScroll, and with focus on any other control the
            ' key does nothing.
            Select Case True
                Case Me.ActiveControl Is uclFromOutputMonth
                    '出力月(自)
                    uclFromOutputMonth.PageScroll(True)
                Case Me.ActiveControl Is uclToOutputMonth
                    '出力月(至)
                    uclToOutputMonth.PageScroll(True)

                Case Me.ActiveControl Is uclFromBumonCode
                    '部門コード(自)
                    uclFromBumonCode.PageScroll(True)
                Case Me.ActiveControl Is uclToBumonCode
                    '部門コード(至)
                    uclToBumonCode.PageScroll(True)

                Case Me.ActiveControl Is uclFromProjectCode
                    'プロジェクトコード(自)
                    uclFromProjectCode.PageScroll(True)
                Case Me.ActiveControl Is uclToProjectCode
                    'プロジェクトコード(至)
                    uclToProjectCode.PageScroll(True)

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SHIFT+F3キー"

    ''' <summary>SHIFT+F3キー押下時の処理</summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_SF3KeyDown() Handles MyBase.SF3KeyDown


        Try
            ' Mirrors SHIFT+F2 but passes False to PageScroll, matching the SF3Text label that
            ' SetEnableFanction shows.
            Select Case True
                Case Me.ActiveControl Is uclFromOutputMonth
                    '出力月(自)
                    uclFromOutputMonth.PageScroll(False)
                Case Me.ActiveControl Is uclToOutputMonth
                    '出力月(至)
                    uclToOutputMonth.PageScroll(False)

                Case Me.ActiveControl Is uclFromBumonCode
                    '部門コード(自)
                    uclFromBumonCode.PageScroll(False)
                Case Me.ActiveControl Is uclToBumonCode
                    '部門コード(至)
                    uclToBumonCode.PageScroll(False)

                Case Me.ActiveControl Is uclFromProjectCode
                    'プロジェクトコード(自)
                    uclFromProjectCode.PageScroll(False)
                Case Me.ActiveControl Is uclToProjectCode
                    'プロジェクトコード(至)
                    uclToProjectCode.PageScroll(False)

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


#Region "SHIFT+F12(全終了)キー"

    ''' <summary>SHIFT+F12キー押下時の処理</summary>
    ''' <remarks>「全終了」した時にすべての画面を閉じる（メニューバーに遷移）</remarks>
    Private Sub frmZaiPjOutput_SF12KeyDown() Handles MyBase.SF12KeyDown

        Try
            'フォームコントローラインスタンス.全終了()
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


#End Region

#Region "メソッド"
    ''' <summary>
    '''入力された日付が、会社の計上管理情報に存在するか調べる
    ''' </summary>
    ''' <remarks></remarks>
    Protected Function IsValidInputData() As Boolean
        ' Both month checks ask this gateway whether the month value exists for the chosen term
        ' kind.
        Dim gw_TsukisuCalc As New ZaiFwTsukisuCalcLogicGW
        ' kiKbn is taken from the same output option buttons that set the editors' KiKbn, so the
        ' existence check uses the term the user selected.
        Dim kiKbn As ZaiFwConst.KiKbn

        '取得した出力区分を引数に使用
        If (optOutputKbn0.Checked) Then
            kiKbn = ZaiFwConst.KiKbn.Toki
        ElseIf (optOutputKbn1.Checked) Then
            kiKbn = ZaiFwConst.KiKbn.Yokuki
        End If

        '月開始の存在チェック
        If uclFromOutputMonth.DBValue Is DBNull.Value Then
            '指定月が事業年度外
            SetTsukiError(uclFromOutputMonth, "Zai_Err_TsukiHanni")
            ' Checks run in a fixed order: from month, to month, month order, department pair,
            ' department order, project pair, project order. Each failure marks the control, shows
            ' its message, focuses it and returns False at once, so the user sees one error at a
            ' time.
            Return False
        Else
            ' A filled month is still rejected when the gateway reports it missing for the chosen
            ' term, with a different message ID from the one for an empty field.
            If gw_TsukisuCalc.HasTsukiInputCheck(Me.UserContext, CType(kiKbn, Integer), CType(uclFromOutputMonth.DBValue, Integer)) = False Then
                '事業年度外
                SetTsukiError(uclFromOutputMonth, "Zai_Err_JigyonendoHanni")
                Return False
            End If
        End If

        '月終了の存在チェック
        If uclToOutputMonth.DBValue Is DBNull.Value Then
            '指定月が事業年度外
            SetTsukiError(uclToOutputMonth, "Zai_Err_TsukiHanni")
            Return False
        Else
            ' Same existence check for the "to" month.
            If gw_TsukisuCalc.HasTsukiInputCheck(Me.UserContext, CType(kiKbn, Integer), CType(uclToOutputMonth.DBValue, Integer)) = False Then
                '事業年度外
                SetTsukiError(uclToOutputMonth, "Zai_Err_JigyonendoHanni")
                Return False
            End If
        End If

        '期の整合チェック
        '月数に変換して大小比較
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            'ToDateがFromDateより小さい場合エラー
            SetTsukiError(uclToOutputMonth, "Zai_Err_JiOver")
            ' Months are compared as month counts from GetTsukisu rather than as raw editor
            ' values; an equal from and to month passes.
            Return False
        End If

        '部門コードの妥当性チェック
        '自欄と至欄の片方だけに入力されているときエラー
        If uclFromBumonCode.Text = String.Empty AndAlso uclToBumonCode.Text <> String.Empty Then
            ' Exactly one filled side is an error reported on the empty side; both empty means no
            ' department filter and passes this check.
            SetError(uclFromBumonCode, "Zai_Err_BumonCode")
            Return False
        ElseIf uclFromBumonCode.Text <> String.Empty AndAlso uclToBumonCode.Text = String.Empty Then
            SetError(uclToBumonCode, "Zai_Err_BumonCode")
            Return False
        End If

        '大小チェック
        '文字列として比較
        If (String.Compare(uclFromBumonCode.Text, uclToBumonCode.Text) > 0) Then
            '至より自が大きい
            SetError(uclToBumonCode, "Zai_Err_JiOver")
            ' String.Compare orders the codes as text, so from "200" and to "1000" fails because
            ' "2" sorts after "1"; two empty codes compare equal and pass.
            Return False
        End If

        'プロジェクトコードの妥当性チェック
        '自欄と至欄の片方だけに入力されているときエラー
        If uclFromProjectCode.Text = String.Empty AndAlso uclToProjectCode.Text <> String.Empty Then
            ' Same pairing rule for project codes, with the error placed on the empty side.
            SetError(uclFromProjectCode, "Zai_Err_ProjectCode")
            Return False
        ElseIf uclFromProjectCode.Text <> String.Empty AndAlso uclToProjectCode.Text = String.Empty Then
            SetError(uclToProjectCode, "Zai_Err_ProjectCode")
            Return False
        End If

        '大小チェック
        'プロジェクトコードはゼロ埋め禁止→大小チェックは文字列として行う
        If (String.Compare(uclFromProjectCode.Text, uclToProjectCode.Text) > 0) Then
            '至より自が大きい
            SetError(uclToProjectCode, "Zai_Err_JiOver")
            ' Text comparison as for departments, so two empty project codes also pass here.
            Return False
        End If

        ' Reached only when every check above has passed.
        Return True
    End Function
    ''' <summary>
    ''' 月のエラーをセットし、フォーカスを設定する
    ''' </summary>
    ''' <param name="targetTsukiControl">エラーが発生した月欄</param>
    ''' <param name="errMess">エラーメッセージID</param>
    ''' <remarks></remarks>
    Private Sub SetTsukiError(ByVal targetTsukiControl As ZaiFwTsukiAppointTextEditor, ByVal errMess As String)
        ' Marks the month editor, shows the message by ID with the six extra string arguments left
        ' empty, and then focuses the editor so the user can correct it.
        targetTsukiControl.SetError()
        UIUtil.ShowMessage(UserContext, errMess, "", "", "", "", "", "")
        targetTsukiControl.Focus()
    End Sub
    ''' <summary>
    ''' エラー表示＆フォーカス設定
    ''' </summary>
    ''' <param name="targetControl">エラーが発生したコントロール</param>
    ''' <param name="errMess">エラーメッセージID</param>
    ''' <remarks>エラー表示＆フォーカス設定をする</remarks>
    Private Sub SetError(ByVal targetControl As ZaiFwBumonIDTextEditor, ByVal errMess As String)
        ' Department and project editors share this routine because both are passed as
        ' ZaiFwBumonIDTextEditor.
        targetControl.SetError()
        UIUtil.ShowMessage(UserContext, errMess, "", "", "", "", "", "")
        targetControl.Focus()
    End Sub

    ''' <summary>
    ''' キーガイド設定
    ''' </summary>
    ''' <param name="isEnabled">キーガイドの活性・非活性</param>
    ''' <remarks></remarks>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)

        '活性化するときは、SF2,SF3の文字を設定し、
        'SF2,SF3のキーを活性化する
        uclFunction.SF2Enabled = isEnabled
        uclFunction.SF3Enabled = isEnabled
        ' One flag drives both keys, so SHIFT+F2 and SHIFT+F3 are always on or off together, and
        ' their labels are emptied rather than hidden when off.
        If isEnabled Then
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF3KeyText = SF3Text
        Else
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF3KeyText = String.Empty
        End If

    End Sub
    ''' <summary>
    ''' プロジェクト共通出力指示の入力データを返します
    ''' </summary>
    ''' <returns>プロジェクト共通出力指示の入力データ</returns>
    ''' <remarks></remarks>
    Protected Function PjCommonInputData() As ZaiPjCommonInputData

        ' Builds the data straight from the control states with no checks of its own, so its
        ' months and ranges are only as sound as the last IsValidInputData pass. KiKbn is "1" when
        ' optOutputKbn0 is checked and "0" otherwise.
        Dim inputData As New ZaiPjCommonInputData

        '出力区分
        If optOutputKbn0.Checked Then
            '当期
            inputData.KiKbn = "1"
        Else
            '翌期
            inputData.KiKbn = "0"
        End If

        '出力月(自)
        inputData.FromTsukisu = uclFromOutputMonth.GetTsukisu()
        '出力月(至)
        inputData.ToTsukisu = uclToOutputMonth.GetTsukisu()

        '決算仕訳

        If optKessanShiwake0.Checked Then
            ' KessanShiwake is True only when optKessanShiwake0 is checked.
            inputData.KessanShiwake = True
        Else
            inputData.KessanShiwake = False
        End If

        '金額単位
        If optKingakuTanni0.Checked Then
            ' optKingakuTanni0 sends "0" and any other state sends "1".
            inputData.KingakuTanni = "0"
        Else
            inputData.KingakuTanni = "1"
        End If

        '出力対象
        If optOutputTarget0.Checked Then
            '未成
            inputData.Shutsuryoku = "0"
        ElseIf optOutputTarget1.Checked Then
            '完成
            inputData.Shutsuryoku = "1"
        Else
            '未成と完成
            inputData.Shutsuryoku = "2"
        End If

        '作表月に完成したプロジェクトのみ出力
        If optSakuhyoTsukiOnly0.Checked Then
            ' Shutsuryoku above is "0" for optOutputTarget0, "1" for optOutputTarget1 and "2"
            ' otherwise; this option is read whether or not its group is enabled.
            inputData.SakuhyotsukiKanPj = True
        Else
            inputData.SakuhyotsukiKanPj = False
        End If

        '前期以前計上プロジェクト発生額のみ出力
        If optTokiHasseiGakuOnly0.Checked Then
            '発生額を出力する
            inputData.ZenkiKanPjHiyo = False
        Else
            '前期以前に完成したプロジェクトの費用は0円として処理する
            inputData.ZenkiKanPjHiyo = True
        End If

        '部門範囲（自）
        inputData.FromBumonCode = uclFromBumonCode.Text
        '部門範囲(至)
        inputData.ToBumonCode = uclToBumonCode.Text

        'プロジェクト範囲(自)
        inputData.FromProjectCode = uclFromProjectCode.Text
        'プロジェクト範囲（至）
        inputData.ToProjectCode = uclToProjectCode.Text


        ' ZenkiKanPjHiyo is the inverse of the button: optTokiHasseiGakuOnly0 gives False. Codes
        ' go out as entered text, so an empty range is two empty strings, and department codes are
        ' sent even when the department group is disabled.
        Return inputData
    End Function

#End Region

End Class
