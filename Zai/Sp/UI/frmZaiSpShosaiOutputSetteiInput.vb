' Loads the detailed output settings through the business-logic gateway when the form opens. It
' shows the common settings, which are the manufacturing cost report title and the negative-sign
' style, and lists report numbers and names in a grid. When the form closes, it writes the edited
' common settings back through the same gateway. The three data fields are taken from the one
' result object that GetData returns. Button cells in the grid open a per-report settings dialog,
' and grid rows are disabled according to the client kind and the industry code. Key handlers move
' focus between the confirm button, the title box, the sign options and the last enabled grid row.
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework
Imports GrapeCity.Win.ElTabelle

<ClassVersion("13.1.0")> _
Public Class frmZaiSpShosaiOutputSetteiInput
Inherits frmZaiFwFormBase

#Region "定数"
''' <summary>負符号表現 マイナス </summary>
Private Const FugoMainasu As String = "0"

''' <summary>負符号表現 サンカク </summary>
Private Const FugoSankaku As String = "1"

'業種区分
Private Const GyoshuKbnIppan As String = "0"
Private Const GyoshuKbnIgyo As String = "1"
Private Const GyoshuKbnKensetsu As String = "2"

'法人個人区分
Private Const HojinKojinKbnHojin As Integer = 0
Private Const HojinKojinKbnKojin As Integer = 1
#End Region

#Region "メンバー変数"
''' <summary>
''' Holds the whole result from GetData; Closing passes this object back to SetData, so it must be
''' set by Load before the form closes.
''' </summary>
Private m_ShosaiSetteiInputData As ZaiSpShosaiOutputSetteiInputResultData '詳細出力設定登録訂正データ
''' <summary>
''' Starts as an empty instance so the property is never Nothing before Load; Load replaces it with
''' the part taken from the GetData result.
''' </summary>
Private m_ZaiChohyoName As ZaiChohyoNameData = New ZaiChohyoNameData()
Private m_ZaiOutputStyle As ZaiOutputStyleData = New ZaiOutputStyleData()
Private m_ZaiBasicInfo As ZaiBasicInfoData = New ZaiBasicInfoData()


#End Region

Public Sub New()
    MyBase.New()

    'この呼び出しは Windows フォーム デザイナーで必要です。
    InitializeComponent()
End Sub

#Region "プロパティ"
Public Property ShosaiSetteiInputData() As ZaiSpShosaiOutputSetteiInputResultData
    Get
        Return m_ShosaiSetteiInputData
    End Get
    Set(ByVal Value As ZaiSpShosaiOutputSetteiInputResultData)
        m_ShosaiSetteiInputData = Value
    End Set
End Property

Public Property ZaiChohyoName() As ZaiChohyoNameData
    Get
        Return m_ZaiChohyoName
    End Get
    Set(ByVal Value As ZaiChohyoNameData)
        m_ZaiChohyoName = Value
    End Set
End Property

Public Property ZaiOutputStyle() As ZaiOutputStyleData
    Get
        Return m_ZaiOutputStyle
    End Get
    Set(ByVal Value As ZaiOutputStyleData)
        m_ZaiOutputStyle = Value
    End Set
End Property

Public Property ZaiBasicInfo() As ZaiBasicInfoData
    Get
        Return m_ZaiBasicInfo
    End Get
    Set(ByVal Value As ZaiBasicInfoData)
        m_ZaiBasicInfo = Value
    End Set
End Property

#End Region

#Region "イベントプロシージャ"

''' <summary>
''' フォームの初期処理
''' </summary>
Private Sub frmZaiSpShosaiOutputSetteiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Try
        Dim zaiSpShosaiOutputSetteiInputGW As ZaiSpShosaiOutputSetteiInputBusinessLogicGW
        zaiSpShosaiOutputSetteiInputGW = New ZaiSpShosaiOutputSetteiInputBusinessLogicGW()
        ' If GetData returns Nothing, the next lines throw, the catch shows the error, and the
        ' sheet is left unfilled.
        m_ShosaiSetteiInputData = zaiSpShosaiOutputSetteiInputGW.GetData(Me.UserContext)
        m_ZaiChohyoName = ShosaiSetteiInputData.ZaiChohyoName
        m_ZaiOutputStyle = ShosaiSetteiInputData.ZaiOutputStyle
        m_ZaiBasicInfo = ShosaiSetteiInputData.ZaiBasicInfo
        zaiSpShosaiOutputSetteiInputGW = Nothing

        '共通設定情報 表示
        If ZaiOutputStyle.M_ZaiOutputStyle.Count <> 0 Then
            ' Only the first style row is used; if there are no rows, the title box and option
            ' buttons keep their designer defaults.
            txtShosaiSeizogenkaHyodai.DBValue = ZaiOutputStyle.M_ZaiOutputStyle(0).NShosaiSeizogenkaHyodai
            ' Any value other than FugoMainasu selects the triangle option, so an unknown code is
            ' shown as the triangle style.
            If NullReplace.NStr(ZaiOutputStyle.M_ZaiOutputStyle(0).ShosaiFugoKbn).Equals(FugoMainasu) Then
                optShosaiFugoKbn0.Checked = True
            Else
                optShosaiFugoKbn1.Checked = True
            End If
        End If

        '帳表別設定情報
        shtChohyoBetuSetteiInfo.Controller.InitSheet()

        '制御情報の設定
        shtChohyoBetuSetteiInfo.Controller.IsFocusMoveOnEnter = True '関連動作３
        shtChohyoBetuSetteiInfo.Controller.IsCellMoveOnTab = True
        shtChohyoBetuSetteiInfo.Controller.IsMoveOnTab = True

        ' Repainting is suspended while rows are written; the Finally block turns it back on even
        ' when loading fails partway.
        shtChohyoBetuSetteiInfo.Redraw = False
        Dim idxRow As Integer = 0

        '帳表名マスタから帳表名称を取得し、シート設定
        For idx As Integer = 0 To ZaiChohyoName.M_ZaiChohyoName.Count - 1
            ' Rows whose report number is 0 are skipped, so grid rows stay contiguous; for
            ' example, master numbers 5, 0, 7 fill grid rows 0 and 1 with 5 and 7.
            If NullReplace.NInt(ZaiChohyoName.M_ZaiChohyoName(idx).ChohyoNumber) <> 0 Then
                Dim workChohyoName As ZaiChohyoNameData.M_ZaiChohyoNameRow = ZaiChohyoName.M_ZaiChohyoName(idx)
                ' Column 0 gets the report number and column 1 the name; CellNotify later reads
                ' them back from these same columns.
                shtChohyoBetuSetteiInfo.SetDBValue(New Position(0, idxRow), workChohyoName.NChohyoNumber, False, False, "オーバーフローが発生しました。")
                shtChohyoBetuSetteiInfo.SetDBValue(New Position(1, idxRow), workChohyoName.NChohyoName, False, False, "オーバーフローが発生しました。")
                idxRow = idxRow + 1
                '帳表番号2、帳表名 2つの項目が横持ちの状態の為、この様にしている。
                If idxRow > 13 Then
                    Exit For
                End If
                workChohyoName = Nothing

            End If
        Next idx

        '単行のため使用されない表の行を非選択にする
        SetEnabledChohyoBetsu()


        shtChohyoBetuSetteiInfo.Redraw = True

    Catch ex As Exception
        UIUtil.ShowErrorMessage("詳細出力設定登録・訂正画面の初期処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    Finally
        shtChohyoBetuSetteiInfo.Redraw = True
    End Try
End Sub

''' <summary>
''' フォームの終了処理
''' </summary>
Private Sub frmZaiSpShosaiOutputSetteiInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    ' The form saves on every close; if saving throws, the error is shown but the close is not
    ' cancelled.
    Try
        '画面からデータを取得
        If ZaiOutputStyle.M_ZaiOutputStyle.Count <> 0 Then
            ' Writes back only when a style row exists, matching the condition used in Load.
            ZaiOutputStyle.M_ZaiOutputStyle(0).NShosaiSeizogenkaHyodai = txtShosaiSeizogenkaHyodai.DBValue
            If optShosaiFugoKbn0.Checked = True Then
                ZaiOutputStyle.M_ZaiOutputStyle(0).ShosaiFugoKbn = FugoMainasu
            Else
                ZaiOutputStyle.M_ZaiOutputStyle(0).ShosaiFugoKbn = FugoSankaku
            End If
        End If

        'ロジックにデータを渡す
        Dim zaiSpShosaiOutputSetteiInputGW As ZaiSpShosaiOutputSetteiInputBusinessLogicGW
        zaiSpShosaiOutputSetteiInputGW = New ZaiSpShosaiOutputSetteiInputBusinessLogicGW()

        zaiSpShosaiOutputSetteiInputGW.SetData(Me.UserContext, Me.ShosaiSetteiInputData)
        zaiSpShosaiOutputSetteiInputGW = Nothing

    Catch ex As Exception
        UIUtil.ShowErrorMessage("詳細出力設定登録・訂正画面の終了処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    End Try

End Sub

''' <summary>
''' Re-entrancy guard: while a cell notification is being handled, including while the modal dialog
''' is open, further notifications are ignored; Finally always clears it.
''' </summary>
Private isShowingZaiSpShosaiSettei As Boolean = False

''' <summary>
''' 帳表別設定情報シート セルイベント
''' </summary>
Private Sub shtChohyoBetuSetteiInfo_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtChohyoBetuSetteiInfo.CellNotify
    If Me.isShowingZaiSpShosaiSettei Then
        Exit Sub
    End If

    Try
        Me.isShowingZaiSpShosaiSettei = True
        '注意・関連-6、関連-7は、このイベント内で処理
        shtChohyoBetuSetteiInfo.CellPosition = e.Position

        ' Only a button click on a cell whose editor is a button editor opens the dialog; other
        ' notifications just move the current cell.
        If TypeOf shtChohyoBetuSetteiInfo.CellEditor Is GrapeCity.Win.ElTabelle.Editors.ButtonEditor Then
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ButtonClick Then
                Dim nextForm As New frmZaiSpChohyobetsuSettei()
                ' Passes the number from column 0 and the name from column 1 of the clicked row,
                ' as filled in Load.
                nextForm.ChohyoNumber = NullReplace.NInt(shtChohyoBetuSetteiInfo(0, e.Position.Row).Value)
                nextForm.ChohyoName = shtChohyoBetuSetteiInfo(1, e.Position.Row).Text
                FormController.Instance.ShowDialog(nextForm, Me, Nothing)
                nextForm.Dispose()
                nextForm = Nothing
            End If
        End If
    Catch ex As Exception
        UIUtil.ShowErrorMessage("帳表別設定情報シートのセルイベント処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    Finally
        Me.isShowingZaiSpShosaiSettei = False
    End Try

End Sub

#End Region

#Region "ファンクションキー制御"

''' <summary>
''' ファンクションキー　F10押下 確認ボタンへフォーカス移動
''' </summary>
Private Sub frmZaiSpShosaiOutputSetteiInput_F10KeyDown() Handles uclBaseFunction.F10KeyDown
    Try
        '確認ボタンにフォーカスを移す
        btnBaseAffirmation.Focus()
    Catch ex As Exception
        UIUtil.ShowErrorMessage("詳細設定登録・訂正画面：F10KeyDown処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    End Try
End Sub

''' <summary>
''' ファンクションキー　F12押下 終了
''' </summary>
Private Sub frmZaiSpShosaiOutputSetteiInput_F12KeyDown() Handles uclBaseFunction.F12KeyDown
    Try
        Me.CloseMe()
    Catch ex As Exception
        UIUtil.ShowErrorMessage("詳細設定登録・訂正画面：F12KeyDown処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    End Try
End Sub

''' <summary>
''' ファンクションキー　SF12押下 全終了
''' </summary>
Private Sub frmZaiSpShosaiOutputSetteiInput_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
    Try
        ' Closes every form through the shared FormController rather than only this one.
        FormController.Instance.AllClose()
    Catch ex As Exception
        UIUtil.ShowErrorMessage("詳細設定登録・訂正画面：SF12KeyDown処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    End Try
End Sub

#End Region

#Region "個別制御処理"

''' <summary>
''' 確認ボタン押下処理
''' </summary>
Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
    Try
        Me.CloseMe()
    Catch ex As Exception
        UIUtil.ShowErrorMessage("詳細設定登録・訂正画面：確認ボタン押下処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    End Try
End Sub

''' <summary>
''' 確認ボタンキー押下処理
''' </summary>
Private Sub btnBaseAffirmation_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnBaseAffirmation.KeyDown

    Try
        ' Shift+Enter on the confirm button jumps back to column 2 of the last enabled grid row,
        ' skipping rows disabled by SetEnabledChohyoBetsu.
        If e.Shift AndAlso e.KeyCode = Windows.Forms.Keys.Enter Then
            shtChohyoBetuSetteiInfo.ActivePosition = New Position(2, GetLastRowIndex())
            shtChohyoBetuSetteiInfo.Focus()
            e.Handled = True
        End If
    Catch ex As Exception
        UIUtil.ShowErrorMessage("確認ボタンキー押下の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
    End Try

End Sub

''' <summary>
''' ダイアログボックス キーデータ処理
''' </summary>
Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

    '確認ボタンにてTab押下時にフォーカスを、製造原価報告書の表題へ設定
    If ActiveControl.Name = btnBaseAffirmation.Name AndAlso keyData = Windows.Forms.Keys.Tab Then
        ' Tab from the confirm button wraps focus to the title box instead of following the
        ' default tab order.
        txtShosaiSeizogenkaHyodai.Focus()
        Return True
    End If

    ' Keys.Shift plus Keys.Enter combines the modifier bit and the key code into one value, so
    ' this matches only Shift+Enter; it covers the case where KeyDown never receives it.
    If ActiveControl.Name = btnBaseAffirmation.Name AndAlso keyData = (Windows.Forms.Keys.Shift + Windows.Forms.Keys.Enter) Then
        shtChohyoBetuSetteiInfo.ActivePosition = New Position(2, GetLastRowIndex())
        shtChohyoBetuSetteiInfo.Focus()
        Return True
    End If

    '負符号表現にフォーカスがある状態でTab、Enterキー押下時にフォーカスを帳表別設定情報に移動
    If ActiveControl.Name = optShosaiFugoKbn0.Name OrElse ActiveControl.Name = optShosaiFugoKbn1.Name Then
        ' From either sign option, Tab or Enter goes to column 2 of row 0, whether or not row 0 is
        ' enabled.
        If keyData = Windows.Forms.Keys.Tab OrElse keyData = Windows.Forms.Keys.Enter Then
            shtChohyoBetuSetteiInfo.ActivePosition = New Position(2, 0)
            shtChohyoBetuSetteiInfo.Focus()
            Return True
        End If
    End If

    ' All other keys keep the default dialog-key handling.
    Return MyBase.ProcessDialogKey(keyData)
End Function
#End Region

#Region "ユーザー制御メソッド"

''' <summary>
''' 単行のため使用されない表の行を非選択
''' </summary>
Private Sub SetEnabledChohyoBetsu()

    '社内帳票の時
    If Me.UserContext.Komonsaki.Kubun = 0 Then
        ' Reads the first basic-info row, so it throws if that table is empty; an unmatched
        ' industry code disables nothing.
        If ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKbnIppan) Then
            shtChohyoBetuSetteiInfo.Rows(3).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(9).Enabled = False
        ElseIf ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKbnIgyo) Then
            shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(3).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(9).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(12).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(13).Enabled = False
        ElseIf ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKbnKensetsu) Then
            shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(3).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(9).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(12).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(13).Enabled = False
        End If
        '税理士会計の時
    ElseIf Me.UserContext.Komonsaki.Kubun = 1 Then
        If ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKbnIppan) Then
            shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(2).Enabled = False
        ElseIf ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKbnIgyo) Then
            shtChohyoBetuSetteiInfo.Rows(1).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(2).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(12).Enabled = False
            shtChohyoBetuSetteiInfo.Rows(13).Enabled = False
        End If
    End If

End Sub

Private Function GetLastRowIndex() As Integer
    ' Defaults to the last row, so if no row is enabled the last row is still returned; with
    ' MaxRows 0 the result is -1.
    Dim returnRowIndex As Integer = shtChohyoBetuSetteiInfo.MaxRows - 1

    ' Scans upward from the bottom row; for example, with 14 rows and rows 12 and 13 disabled, it
    ' returns 11.
    For rowIndex As Integer = shtChohyoBetuSetteiInfo.MaxRows - 1 To 0 Step -1
        If shtChohyoBetuSetteiInfo.Rows(rowIndex).Enabled = True Then
            returnRowIndex = rowIndex
            Exit For
        End If
    Next

    Return returnRowIndex
End Function
#End Region

End Class
