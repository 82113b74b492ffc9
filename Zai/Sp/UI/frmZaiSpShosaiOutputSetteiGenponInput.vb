' Loads output-parameter data for the mode passed by the parent form and lists report numbers and
' names in a grid. It disables certain grid rows according to the corporate/individual flag and
' the industry code, and opens a per-report settings dialog when a cell button is clicked. Load
' reads the parent's GeneralData: index 0 is passed to GetData, indexes 1 and 4 form the header
' text, and index 5 is the industry code that SetEnabledMeisai tests. The keyboard handlers move
' focus between the confirm button and the grid. GetLastRowIndex is what makes backward moves land
' on the last enabled row.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Public Class frmZaiSpShosaiOutputSetteiGenponInput
    Inherits frmZaiFwFormBase

#Region "定数宣言"

    ''' <summary>業種区分（0:一般）</summary>
    Private Const GyoshuKbnIppan As String = "0"
    ''' <summary>業種区分（1:医業）</summary>
    Private Const GyoshuKbnIgyo As String = "1"
    ''' <summary>業種区分（2:建設）</summary>
    Private Const GyoshuKbnKensetsu As String = "2"
    ''' <summary>法人個人区分（「0:法人」）</summary>
    Private Const HojinKojinKbnHojin As Boolean = False
    ''' <summary>法人個人区分（「1:個人」）</summary>
    Private Const HojinKojinKbnKojin As Boolean = True

#End Region

#Region "メンバー変数宣言"

    '詳細出力設定登録・訂正出力パラメータ設定画面取得データ
    Private m_ShosaiSetteiGenponInputData As ZaiSpShosaiOutputSetteiGenponInputResultData

    ''' <summary>
    ''' Created with New so the property never returns Nothing before Load runs; Load replaces it
    ''' with the instance taken from the fetched result data.
    ''' </summary>
    Private m_ZaiChohyoName As New ZaiChohyoNameData

    ''' <summary>
    ''' Also created up front; Load overwrites it, and SetEnabledMeisai reads element 0 of its list.
    ''' </summary>
    Private m_ZaiKamokuTaikei As New ZaiKamokuTaikeiData

    ''' <summary>データホルダー</summary>
    Private m_dataHolder As GeneralDataHolder

    'ChohyobetsuGenponSettei 画面を表示している間、True になります。その間、再度呼び出す処理を無効化します。
    '例えば、ChohyobetsuGenponSettei 画面からこの画面に戻ってきたときに F4 を押すと、CellNotify が発生します。
    'このとき再度呼び出すと無限ループに陥り、強制終了します。
    Private isShowingZaiSpShosaiSettei As Boolean = False

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' Only builds the controls; all data loading waits until Load, when DataHolder has been
    ''' supplied by the caller.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>詳細出力設定登録・訂正出力パラメータ設定画面取得データ</summary>
    Private Property ShosaiSetteiGenponInputData() As ZaiSpShosaiOutputSetteiGenponInputResultData
        Get
            Return m_ShosaiSetteiGenponInputData
        End Get
        Set(ByVal value As ZaiSpShosaiOutputSetteiGenponInputResultData)
            m_ShosaiSetteiGenponInputData = value
        End Set
    End Property

    ''' <summary>
    ''' Load assigns the backing field directly, so this setter is not run during initialisation.
    ''' </summary>
    Private Property ZaiChohyoName() As ZaiChohyoNameData
        Get
            Return m_ZaiChohyoName
        End Get
        Set(ByVal value As ZaiChohyoNameData)
            m_ZaiChohyoName = value
        End Set
    End Property

    ''' <summary>部集計キー構造マスタ用得意様基本情報</summary>
    Private Property ZaiKamokuTaikei() As ZaiKamokuTaikeiData
        Get
            Return m_ZaiKamokuTaikei
        End Get
        Set(ByVal value As ZaiKamokuTaikeiData)
            m_ZaiKamokuTaikei = value
        End Set
    End Property

    ''' <summary>データホルダー</summary>
    Private Property MyDataHolder() As GeneralDataHolder
        Get
            Return m_dataHolder
        End Get
        Set(ByVal value As GeneralDataHolder)
            m_dataHolder = value
        End Set
    End Property

#End Region

#Region "Loadイベント"

    ''' <summary>
    ''' Fetches the data, fills the grid with one row per numbered report, then disables rows. Any
    ''' exception, including a bad conversion of GeneralData, is shown as an error message instead
    ''' of escaping the event.
    ''' </summary>
    Private Sub frmZaiSpShosaiOutputSetteiGenponInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            '親フォームより引き継がれたデータの取得
            Me.MyDataHolder = CType(Me.DataHolder, GeneralDataHolder)

            'ヘッダー領域への出力
            uclBaseHeader.GyomuName = String.Format("{0} {1}", Me.MyDataHolder.GeneralData(1), Me.MyDataHolder.GeneralData(4))

            '出力パラメータ設定情報設定
            Dim shosaiSetteiInputLogic As ZaiSpShosaiOutputSetteiGenponInputBusinessLogicGW

            ' CType throws if GeneralData(0) cannot convert to Integer; the Catch below then
            ' reports it and the grid stays empty.
            Dim tempSeisanMode As Integer = CType(Me.MyDataHolder.GeneralData(0), Integer)
            shosaiSetteiInputLogic = New ZaiSpShosaiOutputSetteiGenponInputBusinessLogicGW
            ' This is the single data fetch for the form; the report-name and account-structure
            ' data read next both come from this result.
            m_ShosaiSetteiGenponInputData = shosaiSetteiInputLogic.GetData(Me.UserContext, tempSeisanMode)

            ' 部集計キー構造、表題データ取得
            m_ZaiChohyoName = Me.ShosaiSetteiGenponInputData.ZaiChohyoName
            ' SetEnabledMeisai later depends on this list having at least one element.
            m_ZaiKamokuTaikei = Me.ShosaiSetteiGenponInputData.ZaiKamokuTaikei
            ' The gateway is used only once, so the reference is released as soon as its data has
            ' been copied out.
            shosaiSetteiInputLogic = Nothing

            'シート初期表示処理
            shtChohyoBetuSetteiInfo.Controller.InitSheet()
            ' Enter and Tab navigation are enabled right after InitSheet so that the sheet's
            ' initial setup does not override them.
            shtChohyoBetuSetteiInfo.Controller.IsFocusMoveOnEnter = True

            'シートに対してタブキーでセル移動を行う
            shtChohyoBetuSetteiInfo.Controller.IsCellMoveOnTab = True
            shtChohyoBetuSetteiInfo.Controller.IsMoveOnTab = True

            'シートの再描画処理を抑止
            shtChohyoBetuSetteiInfo.Redraw = False

            ' Counts the grid rows actually written, separate from the source index, so that
            ' skipped entries leave no blank rows in the grid.
            Dim cntSheetRow As Integer = 0

            For inRow As Integer = 0 To Me.ZaiChohyoName.M_ZaiChohyoName.Count - 1
                '帳票番号が未設定の場合、行をスキップ処理する
                If NullReplace.NInt(Me.ZaiChohyoName.M_ZaiChohyoName(inRow).ChohyoNumber) = 0 Then
                    ' An entry whose report number is Nothing or 0 after NullReplace is not shown
                    ' and does not use up a grid row.
                    Continue For
                End If

                With Me.ZaiChohyoName.M_ZaiChohyoName(inRow)
                    '帳票番号・名称一覧を設定
                    shtChohyoBetuSetteiInfo.SetDBValue(New Position(0, cntSheetRow), .NChohyoNumber, False, False, "オーバーフローが発生しました。")
                    ' Column 0 holds the number and column 1 the name; CellNotify reads both back
                    ' from these columns.
                    shtChohyoBetuSetteiInfo.SetDBValue(New Position(1, cntSheetRow), .NChohyoName, False, False, "オーバーフローが発生しました。")

                    cntSheetRow += 1
                    ' Caps the grid at 14 rows: writing the 14th row raises the count to 14, which
                    ' exceeds 13 and stops the loop. With 20 numbered entries, only the first 14
                    ' appear.
                    If cntSheetRow > 13 Then
                        Exit For
                    End If
                End With
            Next

            '明細行を編集できないよう設定する
            Me.SetEnabledMeisai()

            'シートの再描画処理を許可
            shtChohyoBetuSetteiInfo.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細出力設定登録・訂正(原本)画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Redraw is restored here as well, so an exception partway through filling never
            ' leaves the sheet frozen.
            shtChohyoBetuSetteiInfo.Redraw = True
        End Try

    End Sub

#End Region

#Region "シートイベント"

    'セル通知
    Private Sub shtChohyoBetuSetteiInfo_CellNotify(sender As Object, e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtChohyoBetuSetteiInfo.CellNotify
        ' Re-entry guard. While the child dialog is open, or just as it closes, further
        ' notifications are ignored instead of opening the dialog again.
        If Me.isShowingZaiSpShosaiSettei Then
            Return
        End If

        Try
            ' The flag is set before any dialog work begins, and the Finally block clears it, so
            ' it cannot stay True after an error.
            Me.isShowingZaiSpShosaiSettei = True

            '帳表別設定情報設定
            shtChohyoBetuSetteiInfo.CellPosition = e.Position

            '条件を前提に表示処理をかける
            If TypeOf shtChohyoBetuSetteiInfo.CellEditor Is Editors.ButtonEditor AndAlso e.Name = CellNotifyEvents.ButtonClick Then
                Dim frm As New frmZaiSpChohyobetsuGenponSettei
                ' The selected row's report number is read from column 0 and its name from column
                ' 1, matching how Load filled them.
                frm.ChohyoNumber = NullReplace.NInt(shtChohyoBetuSetteiInfo(0, e.Position.Row).Value)
                frm.ChohyoName = shtChohyoBetuSetteiInfo(1, e.Position.Row).Text
                ' Shown modally, so the lines after this one run only once the child form has
                ' closed.
                FormController.Instance.ShowDialog(frm, Me, Me.DataHolder)
                ' The modal child is disposed explicitly because a dialog is not disposed when it
                ' closes.
                frm.Dispose()
                frm = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定情報シートのセルイベント処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Clearing the flag here re-enables the button for later clicks, whether the dialog
            ' closed normally or threw.
            Me.isShowingZaiSpShosaiSettei = False
        End Try

    End Sub

#End Region

#Region "F10KeyDown"

    ''' <summary>
    ''' F10 only moves focus; the form closes when the confirm button is pressed.
    ''' </summary>
    Private Sub frmZaiSpShosaiOutputSetteiGenponInput_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            '確認ボタンにフォーカスを移す
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細設定登録・訂正(原本)画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "F12KeyDown"

    ''' <summary>
    ''' Closes only this form, unlike Shift+F12, which closes every open form.
    ''' </summary>
    Private Sub frmZaiSpShosaiOutputSetteiGenponInput_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            '本画面を閉じる
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細設定登録・訂正(原本)画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "SF12イベント"

    ''' <summary>
    ''' SF12キー処理
    ''' </summary>
    Private Sub frmZaiSpShosaiOutputSetteiGenponInput_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        ' Delegates to the shared controller, which closes the caller forms as well.
        Try
            'オープンしている全てのフォームを閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細設定登録・訂正(原本)画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "btnBaseAffirmationClick(確認ボタン押下処理)"

    ''' <summary>
    ''' The confirm button does no saving here; it simply closes the form.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click

        Try
            '本フォームを終了する
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細設定登録・訂正(原本)画面：確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " btnBaseAffirmation_KeyDown(特殊キー処理)"

    ''' <summary>
    ''' Shift+Enter on the confirm button moves back into the grid, to column 2 of the last enabled
    ''' row. This matches Shift+Tab in ProcessDialogKey.
    ''' </summary>
    Private Sub btnBaseAffirmation_KeyDown(sender As Object, e As KeyEventArgs) Handles btnBaseAffirmation.KeyDown

        Try
            'シフト + リターンキー押下時
            If e.Shift AndAlso e.KeyCode = Keys.Return Then
                'シートへフォーカスを移す。
                shtChohyoBetuSetteiInfo.ActivePosition = New Position(2, GetLastRowIndex())
                shtChohyoBetuSetteiInfo.Focus()

                ' Marks the key as handled so Enter does not also press the button and close the
                ' form.
                e.Handled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キー処理(Shift+Enter)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " ProcessDialogKey(特殊キー処理)"

    ''' <summary>
    ''' Intercepts Tab before default focus navigation, but only while the confirm button is active
    ''' (compared by control name). Tab wraps to column 2 of the first row; Shift+Tab goes to column
    ''' 2 of the last enabled row.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean

        '確認ボタンにフォーカスがあったとき
        If Me.btnBaseAffirmation.Name.Equals(Me.ActiveControl.Name) Then
            Select Case keyData
                Case Keys.Tab
                    'シートへフォーカスを移す。
                    shtChohyoBetuSetteiInfo.ActivePosition = New Position(2, 0)
                    shtChohyoBetuSetteiInfo.Focus()
                    Return True
                ' Key combinations are matched as combined flag values, so plain Tab and Shift+Tab
                ' are distinct cases.
                Case Keys.Tab Or Keys.Shift
                    'シートへフォーカスを移す。
                    shtChohyoBetuSetteiInfo.ActivePosition = New Position(2, GetLastRowIndex())
                    shtChohyoBetuSetteiInfo.Focus()
                    Return True
                Case Else
                    Return MyBase.ProcessDialogKey(keyData)
            End Select
        End If

        ' All keys pressed outside the confirm button keep the default handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

#Region "SetEnabledMeisai() メソッド 明細行を編集できないよう設定する"

    ''' <summary>
    ''' Which rows are disabled depends on element 0's corporate/individual flag and on the industry
    ''' code in GeneralData(5). The indexes refer to grid rows, not report numbers. No rows are
    ''' disabled for an individual in construction or for an unrecognised code.
    ''' </summary>
    Private Sub SetEnabledMeisai()

        ' An empty list throws here; because this runs from Load, the error is reported by Load's
        ' Catch.
        If Me.ZaiKamokuTaikei.M_ZaiKamokuTaikei(0).HojinKojinKbn = HojinKojinKbnHojin Then
            '法人の場合
            If CStr(Me.MyDataHolder.GeneralData(5)).Equals(GyoshuKbnIppan) Then
                '一般の場合
                shtChohyoBetuSetteiInfo.Rows(3).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(9).Enabled = False

            ElseIf CStr(Me.MyDataHolder.GeneralData(5)).Equals(GyoshuKbnIgyo) Then
                '医業の場合
                shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(3).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(9).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(12).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(13).Enabled = False

            ElseIf CStr(Me.MyDataHolder.GeneralData(5)).Equals(GyoshuKbnKensetsu) Then
                '建設の場合
                shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(3).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(9).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(12).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(13).Enabled = False
            End If
        ElseIf Me.ZaiKamokuTaikei.M_ZaiKamokuTaikei(0).HojinKojinKbn = HojinKojinKbnKojin Then
            '個人の場合
            If CStr(Me.MyDataHolder.GeneralData(5)).Equals(GyoshuKbnIppan) Then
                '一般の場合
                shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(2).Enabled = False

            ElseIf CStr(Me.MyDataHolder.GeneralData(5)).Equals(GyoshuKbnIgyo) Then
                '医業の場合
                shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(2).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(12).Enabled = False
                shtChohyoBetuSetteiInfo.Rows(13).Enabled = False
            End If
        End If

    End Sub

#End Region

#Region "GetLastRowIndex(下部列インデックス取得)"

    ''' <summary>
    ''' 有効な行のうち、最も下部にある行のインデックスを取得する。
    ''' </summary>
    ''' <returns></returns>
    Private Function GetLastRowIndex() As Integer

        ' If no row is enabled, the bottom row index is returned as a fallback.
        Dim lastRowIndex As Integer = shtChohyoBetuSetteiInfo.MaxRows - 1

        ' Scans from the bottom up and stops at the first enabled row. With 14 rows and rows 12
        ' and 13 disabled (corporate, medical), it returns 11.
        For rowIndex As Integer = shtChohyoBetuSetteiInfo.MaxRows - 1 To 0 Step -1
            Dim row As Row = shtChohyoBetuSetteiInfo.Rows(rowIndex)
            If row.Enabled Then
                lastRowIndex = rowIndex
                Exit For
            End If
        Next

        Return lastRowIndex

    End Function

#End Region

End Class
