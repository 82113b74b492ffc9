' A dialog that lets the user edit the title text of each breakdown row for one report and fiscal
' year. On load it reads the fiscal year and header text from the general data holder passed in by
' navigation. It then fetches the row data through the business logic gateway, keyed by
' ChohyoNumber, and writes each title into column 0 of the ElTabelle sheet. When the form closes,
' the Closing handler copies the sheet cells back into the row objects and sends the whole result
' object to the gateway. ChohyoNumber and ChohyoName must be set before the form loads, because
' Load reads them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
<Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class frmZaiSpUchiwakeTitleGenponSettei
    Inherits frmZaiFwFormBase

#Region "メンバ変数宣言"
    ''' <summary>
    ''' Report key passed to GetData in Load; the caller sets it before showing the form.
    ''' </summary>
    Private m_ChohyoNumber As Integer
    ''' <summary>
    ''' Used only to build the window caption in Load.
    ''' </summary>
    Private m_ChohyoName As String
    ''' <summary>
    ''' Holds the full result fetched in Load; Closing sends this same object back to the gateway
    ''' through SetData.
    ''' </summary>
    Private m_UchiwakeTitleGenponSetteiData As ZaiSpUchiwakeTitleGenponSetteiResultData
    ''' <summary>
    ''' Filled in Load from the result's ZaiGokeiUchiwakeGenpon member; both the load and close
    ''' loops read and write row titles through it.
    ''' </summary>
    Private m_ZaiGokeiUchiwakeGenpon As ZaiGokeiUchiwakeGenponData
    ''' <summary>
    ''' Typed view of the base form's DataHolder, set in Load: GeneralData(0) is the fiscal year,
    ''' and items 1 and 4 form the header text.
    ''' </summary>
    Private m_dataHolder As GeneralDataHolder
#End Region

    Private Property MyDataHolder() As GeneralDataHolder
        Get
            Return m_dataHolder
        End Get
        Set(ByVal Value As GeneralDataHolder)
            m_dataHolder = Value
        End Set
    End Property

    '取得データ格納用
    Public Property UchiwakeTitleGenponSetteiData() As ZaiSpUchiwakeTitleGenponSetteiResultData
        Get
            Return m_UchiwakeTitleGenponSetteiData
        End Get
        Set(ByVal Value As ZaiSpUchiwakeTitleGenponSetteiResultData)
            m_UchiwakeTitleGenponSetteiData = Value
        End Set
    End Property
    Public Property ZaiGokeiUchiwakeGenpon() As ZaiGokeiUchiwakeGenponData
        Get
            Return m_ZaiGokeiUchiwakeGenpon
        End Get
        Set(ByVal Value As ZaiGokeiUchiwakeGenponData)
            m_ZaiGokeiUchiwakeGenpon = Value
        End Set
    End Property

    '作成帳票IDプロパティ
    Public Property ChohyoNumber() As Integer
        Get
            Return m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoNumber = Value
        End Set
    End Property

    '作成帳票名プロパティ
    Public Property ChohyoName() As String
        Get
            Return m_ChohyoName
        End Get
        Set(ByVal Value As String)
            m_ChohyoName = Value
        End Set
    End Property


    ''' <summary>
    ''' 内訳表題設定(原本)画面のロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpUchiwakeTitleGenponSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '画面遷移用パラメータを取得して、ヘッダーに設定する
            Me.MyDataHolder = CType(Me.DataHolder, GeneralDataHolder)
            ' Joins GeneralData(1) and GeneralData(4) with a single space, so "A" and "B" give the
            ' header "A B".
            MyBase.uclBaseHeader.GyomuName = String.Format("{0} {1}", Me.MyDataHolder.GeneralData(1), Me.MyDataHolder.GeneralData(4))

            'ヘッダー部分
            Dim vInt_KaikeiYear As Integer = CType(Me.MyDataHolder.GeneralData(0), Integer)        '会計年度

            '内訳表題設定(原本)
            Dim clsGW As New ZaiSpUchiwakeTitleGenponSetteiBusinessLogicGW
            ' If this returns Nothing, the next line throws and the catch block below reports the
            ' error; the sheet is then left without data.
            Me.m_UchiwakeTitleGenponSetteiData = clsGW.GetData(Me.UserContext, vInt_KaikeiYear, Me.ChohyoNumber)
            Me.ZaiGokeiUchiwakeGenpon = Me.UchiwakeTitleGenponSetteiData.ZaiGokeiUchiwakeGenpon
            clsGW = Nothing

            ' ChohyoName is appended after a full-width space.
            Me.Text = "内訳表題設定　" + Me.ChohyoName

            'シートの初期化
            Me.shtUchiwakeTitleSettei.Controller.InitSheet()
            ' Lets the Tab key move between cells inside the sheet instead of leaving it.
            Me.shtUchiwakeTitleSettei.Controller.IsCellMoveOnTab = True

            ' Turns drawing off while the rows are filled; the Finally block turns it back on, so
            ' a failed load does not leave the sheet frozen.
            Me.shtUchiwakeTitleSettei.Redraw = False

            '内訳用の表題欄にデータを設定する
            For intLoop As Integer = 0 To Me.ZaiGokeiUchiwakeGenpon.M_ZaiGokeiUchiwakeGenpon.Count - 1
                With Me.ZaiGokeiUchiwakeGenpon.M_ZaiGokeiUchiwakeGenpon(intLoop)
                    '内訳連番が10の行は表示から除外する
                    If .UchiwakeNumber <> 10 Then
                        ' The sheet row index equals the list index, so an item numbered 10 leaves
                        ' its sheet row unwritten rather than shifting later rows up. For example,
                        ' if index 3 holds number 10, sheet row 3 stays blank and index 4 still
                        ' goes to row 4. This alignment is what the Closing loop relies on.
                        Me.shtUchiwakeTitleSettei.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, intLoop),
                                                            .NUchiwakeHyodai,
                                                            False, False,
                                                            "オーバーフローが発生しました。")
                    End If
                End With
            Next

            '内訳シートの再描画を許可する
            Me.shtUchiwakeTitleSettei.Redraw = True

        Catch ex As Exception
            ' The exception is shown and swallowed, so the form still opens.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("内訳表題設定(原本)画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtUchiwakeTitleSettei.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 内訳表題設定(原本)画面のクローズ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpUchiwakeTitleGenponSettei_Closing(ByVal Sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            '入力された表題テキストを格納する
            For intLoop As Integer = 0 To Me.shtUchiwakeTitleSettei.MaxRows - 1
                With Me.ZaiGokeiUchiwakeGenpon.M_ZaiGokeiUchiwakeGenpon(intLoop)
                    ' Items numbered 10 keep the title fetched from the server, because their
                    ' sheet row was never shown with data.
                    If .UchiwakeNumber <> 10 Then
                        .NUchiwakeHyodai = Me.shtUchiwakeTitleSettei.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, intLoop))
                    End If
                End With
            Next

            '設定内容をサーバーに送信する
            Dim clsGW As New ZaiSpUchiwakeTitleGenponSetteiBusinessLogicGW
            ' Sends the whole result object, not just the edited rows. Any failure is only shown,
            ' and e.Cancel is never set, so the form closes even when saving fails.
            clsGW.SetData(Me.UserContext, Me.UchiwakeTitleGenponSetteiData)
            clsGW = Nothing

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("内訳表題設定(原本)画面の終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' "内訳表題設定(原本)画面　F10KeyDown処理"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpUchiwakeTitleGenponSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 moves focus to the confirmation button without closing the form.
        Try
            '確認ボタンにフォーカスを移動する
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("内訳表題設定(原本)画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' "内訳表題設定(原本)画面　F12KeyDown処理"
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpUchiwakeTitleGenponSettei_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' F12 and the confirmation button both close through CloseMe, so saving happens only in
        ' the Closing handler.
        Try
            '内訳表題設定(原本)画面を閉じる
            CloseMe()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("内訳表題設定(原本)画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' "内訳表題設定(原本)画面　閉じるボタンClick処理"
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            '内訳表題設定(原本)画面を閉じる
            CloseMe()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("内訳表題設定(原本)画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 内訳表題設定(原本)画面のShift+Enter処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnBaseAffirmation.KeyDown
        Try
            '特殊キー(Shift+Enter)を捕捉します
            If e.Shift = True AndAlso
                e.KeyCode = Keys.Enter Then

                '入力項目の最後の行にアクティブセルを移動する
                With Me.shtUchiwakeTitleSettei
                    ' Jumps to the fixed cell in column 0, row 8, whatever the sheet's MaxRows is.
                    ' Setting e.Handled keeps the button from processing the key further.
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 8)

                    'フォーカスを再度シートに設定する
                    Me.shtUchiwakeTitleSettei.Focus()
                End With

                'イベント処理済であることを伝える
                e.Handled = True
            End If

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("特殊キー処理(Shift+Enter)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 内訳表題設定(原本)画面のTab+Shift+Tab処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        '通常のタブキーが押された場合は、先頭のセル移動
        If Me.ActiveControl.Name = btnBaseAffirmation.Name AndAlso
            keyData = Keys.Tab Then

            ' Tab pressed on the confirmation button wraps to the first cell, so the user cycles
            ' between the sheet and the button. The active control is matched by Name, not by
            ' reference.
            With Me.shtUchiwakeTitleSettei
                .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End With

            Me.shtUchiwakeTitleSettei.Focus()

            ' Returning True consumes the key, so the form's normal tab order does not move focus
            ' again.
            Return True

            'シフト+タブキー(またはシフト+エンターキー)が押された場合は、最終行のセルを移動する
        ElseIf Me.ActiveControl.Name = btnBaseAffirmation.Name AndAlso
            (keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter)) Then

            With Me.shtUchiwakeTitleSettei
                ' Shift+Tab or Shift+Enter on the button goes to the last row; for example, with
                ' MaxRows 9 the cell is column 0, row 8.
                .ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Me.shtUchiwakeTitleSettei.MaxRows - 1)
            End With

            Me.shtUchiwakeTitleSettei.Focus()

            Return True

        End If

        ' Every other key, or any key while another control is active, gets the default dialog
        ' handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
