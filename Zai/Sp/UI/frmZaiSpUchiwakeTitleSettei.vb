' Lets the user edit the breakdown titles of one report and saves them when the form closes. On
' load it fetches data through the service gateway using ChohyoNumber, then writes each row's
' NUchiwakeHyodai into column 0 of the grid at the same index, skipping rows whose UchiwakeNumber
' is 10. On closing it reads column 0 back into those rows by index and passes the fetched result
' to SetData. The caller must set ChohyoNumber and ChohyoName before the form loads, because Load
' reads both. F10, F12, the confirm button and ProcessDialogKey only move focus or close the form.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.SheetSearch
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

<ClassVersionAttribute("1.0.2")> Public Class frmZaiSpUchiwakeTitleSettei
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'Uchiwakeタイトル設定
    Private m_ChohyoNumber As Integer           'メインへ返す帳票コード
    Private m_ChohyoName As String
    ''' <summary>
    ''' Holds the whole result from GetData; this same object is passed to SetData on close, so Load
    ''' must have set it before Closing runs.
    ''' </summary>
    Private m_UchiwakeTitleSetteiData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleSetteiResultData
    ''' <summary>
    ''' Taken from UchiwakeTitleSetteiData at load; its M_ZaiGokeiUchiwake rows are filled into the
    ''' grid and written back from it by matching index.
    ''' </summary>
    Private m_ZaiGokeiUchiwake As Zai.Fw.Data.ZaiGokeiUchiwakeData
    ''' <summary>
    ''' ChohyoName is appended to this at load to form the window caption.
    ''' </summary>
    Private Const TitleName As String = "内訳表題設定　"

    ''' <summary>
    ''' InitializeComponent
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub

    Public Property UchiwakeTitleSetteiData() As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleSetteiResultData
        Get
            Return m_UchiwakeTitleSetteiData
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleSetteiResultData)
            m_UchiwakeTitleSetteiData = Value
        End Set
    End Property
    Public Property ZaiGokeiUchiwake() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiGokeiUchiwakeData
        Get
            Return m_ZaiGokeiUchiwake
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiGokeiUchiwakeData)
            m_ZaiGokeiUchiwake = value
        End Set
    End Property
    ''' <summary>
    ''' Passed to GetData in Load, so it has to be set before the form is shown.
    ''' </summary>
    Public Property ChohyoNumber() As Integer
        Get
            Return m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            m_ChohyoNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Appended to TitleName for the caption; if it is Nothing, VB string concatenation yields just
    ''' the prefix.
    ''' </summary>
    Public Property ChohyoName() As String
        Get
            Return m_ChohyoName
        End Get
        Set(ByVal value As String)
            m_ChohyoName = value
        End Set
    End Property

    ''' <summary>
    ''' Form_Loadイベントハンドラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpUchiwakeTitleSettei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any exception here, including a failed GetData, is shown as a message and the form stays
        ' open with whatever was loaded; Finally turns redraw back on even on that path.
        Try
            ' サービスゲートウェイオブジェクトを生成
            Dim svcGW As New ServiceGateway.ZaiSpUchiwakeTitleSetteiBusinessLogicGW()
            ' 業務処理を呼び出し
            UchiwakeTitleSetteiData = svcGW.GetData(Me.UserContext, ChohyoNumber)
            ZaiGokeiUchiwake = UchiwakeTitleSetteiData.ZaiGokeiUchiwake

            ' サービスゲートウェイオブジェクトをクローズ
            svcGW = Nothing

            ' 画面初期表示
            Me.Text = TitleName & ChohyoName    'タイトル

            ''s
            shtUchiwakeTitleSettei.Controller.InitSheet()
            shtUchiwakeTitleSettei.Controller.IsCellMoveOnTab = True
            ' Redraw is off while cells are filled, then turned on again after the loop and once
            ' more in Finally.
            shtUchiwakeTitleSettei.Redraw = False

            '内訳表題をシートにセット
            For i As Integer = 0 To ZaiGokeiUchiwake.M_ZaiGokeiUchiwake.Count - 1
                Dim MRow As Zai.Fw.Data.ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow = ZaiGokeiUchiwake.M_ZaiGokeiUchiwake(i)
                ' Row index i maps straight to grid row i, so a skipped row leaves its grid row
                ' blank rather than shifting later rows up; e.g. if row 3 has number 10, grid row
                ' 3 stays empty and row 4 still goes to grid row 4.
                If MRow.UchiwakeNumber <> 10 Then
                    shtUchiwakeTitleSettei.SetDBValue(New Position(0, i), MRow.NUchiwakeHyodai, False, False, "オーバーフローが発生しました。")
                End If
                MRow = Nothing
            Next


            shtUchiwakeTitleSettei.Redraw = True
            'e
        Catch ex As Exception
            ' 中間動作中に例外が発生した
            UIUtil.ShowErrorMessage("内訳表題設定画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        Finally
            shtUchiwakeTitleSettei.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' Closingイベントハンドラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpUchiwakeTitleSettei_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' e.Cancel is never set, so an exception here still lets the form close after the message,
        ' and SetData is not reached.
        Try
            '内訳表題を取得
            For i As Integer = 0 To shtUchiwakeTitleSettei.MaxRows - 1
                ' Every grid row, MaxRows (9) of them, is read by the same index, except rows with
                ' UchiwakeNumber 10, which were not shown, so the table must hold at least 9 rows.
                ' With fewer, this indexer throws, the catch shows the error and SetData is not called.
                Dim MRow As Zai.Fw.Data.ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow = ZaiGokeiUchiwake.M_ZaiGokeiUchiwake(i)
                ' Uses the same skip as Load, so a row kept off the grid keeps its stored title
                ' and its blank cell is never read.
                If MRow.UchiwakeNumber <> 10 Then
                    MRow.NUchiwakeHyodai = shtUchiwakeTitleSettei.GetDBValue(New Position(0, i))
                End If
                MRow = Nothing
            Next

            '// サービスゲートウェイオブジェクトを生成
            Dim svcGW As New ServiceGateway.ZaiSpUchiwakeTitleSetteiBusinessLogicGW()
            ' 業務処理を呼び出し
            svcGW.SetData(Me.UserContext, UchiwakeTitleSetteiData)           '内部データ更新処理
            '// サービスゲートウェイオブジェクトをクローズ
            svcGW = Nothing
        Catch ex As Exception
            ' 中間動作中に例外が発生した
            UIUtil.ShowErrorMessage("内訳表題設定画面の終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' F10KeyDownイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShosaiSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 only moves focus to the confirm button; it does not close or save.
        Try
            ' 確認ボタンにフォーカスを移動
            Me.btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内訳表題設定画面：F10KeyDown処理でエラーが発生しました。", ex)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' F12KeyDownイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShosaiSettei_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' F12 and the confirm button both close the form through CloseMe.
        Try
            'フォームを閉じる
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("内訳表題設定画面画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' btnBaseAffirmationクリックイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            'フォームを閉じる
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("内訳表題設定画面画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス制御用のメソッド(エンターキーのタブ処理をフォーム内で完結させる)
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If Me.ActiveControl.Name = btnBaseAffirmation.Name Then
            ' Tab from the confirm button wraps focus to the first grid cell, so Tab keeps cycling
            ' inside the form.
            If keyData = Keys.Tab Then
                Me.shtUchiwakeTitleSettei.ActivePosition = New Position(0, 0)
                Me.shtUchiwakeTitleSettei.Focus()
                Return True
            End If
        End If
        If Me.ActiveControl.Name = btnBaseAffirmation.Name Then
            ' Keys are flag values, so Tab + Shift equals Shift+Tab; from the confirm button it
            ' jumps to the last grid row.
            If keyData = Keys.Tab + Keys.Shift Then
                Me.shtUchiwakeTitleSettei.ActivePosition = New Position(0, Me.shtUchiwakeTitleSettei.MaxRows - 1)
                Me.shtUchiwakeTitleSettei.Focus()
                Return True
            End If
        End If

        ' Every other key, and Tab while focus is not on the confirm button, gets the base form's
        ' default handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
