' Builds a detail-settings screen whose body is a child control chosen at load time from
' ChoseiKamokuKbn in the holder taken from DataHolder. A kbn of "0" puts a
' frmZaiCfChoseiKamokuInyo into pnlSettei, "2" or "3" puts a frmZaiCfChoseiKamokuShukeiCheck
' there, and any other value leaves the panel empty. The header text boxes are filled from the
' same holder before the child is added. After that, the F6, F7, F8, SF2, SF3, SF6 and SF7
' handlers read ChoseiKamokuKbn again, cast pnlSettei.Controls(0) to the matching child type and
' forward the key to it, so the kbn value and the panel's first control must stay in step. The
' Closing handler likewise asks the child whether to cancel, so the child decides every close,
' whether it comes from F12 or from the confirm button.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersionAttribute("1.2.2")> Public Class frmZaiCfChoseiKamokuShosaiSettei
    Inherits frmZaiFwFormBase

#Region "プロパティ"

    ''' <summary>
    ''' Field behind choseiKamokuShosaiSetteiData; Load assigns it, and every read of the property
    ''' assigns it again from DataHolder.
    ''' </summary>
    Dim choseiKamokuShosaiSetteiHolder As ZaiCfChoseiKamokuShosaiSetteiHolder
    Private biko As String

    ''' <summary>
    ''' The local holder is Nothing on every call, so the getter recasts DataHolder into the field
    ''' on each read and never returns a value passed to the setter. DirectCast returns Nothing when
    ''' DataHolder is Nothing and throws InvalidCastException when it holds another type.
    ''' </summary>
    Friend Property choseiKamokuShosaiSetteiData() As ZaiCfChoseiKamokuShosaiSetteiHolder
        Get
            Dim holder As ZaiCfChoseiKamokuShosaiSetteiHolder = Nothing
            If holder Is Nothing Then
                choseiKamokuShosaiSetteiHolder = DirectCast(DataHolder, ZaiCfChoseiKamokuShosaiSetteiHolder)
            End If
            Return choseiKamokuShosaiSetteiHolder
        End Get
        Set(ByVal value As ZaiCfChoseiKamokuShosaiSetteiHolder)
            choseiKamokuShosaiSetteiHolder = value
        End Set
    End Property

    Friend Property bikoData() As String
        Get
            Return biko
        End Get
        Set(ByVal value As String)
            biko = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"
    Public Sub New()
        '設計時のコンポーネントの初期化のため必要です。
        InitializeComponent()

    End Sub

#End Region


#Region "イベント"

    ''' <summary>
    ''' 画面ロード時に行う処理
    ''' </summary>
    Private Sub frmZaiCfChoseiKamokuShosaiSettei_Load(ByVal sender As Object, ByVal e As EventArgs) _
        Handles MyBase.Load
        ' Any exception in these steps is shown as a load error and the form stays open. If it
        ' happens before SetUserControl, the panel stays empty, and later key handlers then fail
        ' on Controls(0) and show their own message.
        Try
            choseiKamokuShosaiSetteiHolder = DirectCast(DataHolder, ZaiCfChoseiKamokuShosaiSetteiHolder)

            SetChoseiKamokuShosaiSetteiScreen()
            ' Both SF2 and SF3 start disabled with blank captions; this sub is Friend, so other
            ' code in the assembly can enable them again.
            SF2Key_Enabled(False)
            ' Runs last, so the child control is created only after the header fields have been
            ' filled successfully.
            SetUserControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <remarks>行追加</remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            Dim choseiKamokuKbn As String
            ' The kbn is read on every key press rather than cached, and it must match the value
            ' SetUserControl used; otherwise DirectCast on Controls(0) throws InvalidCastException
            ' and the catch shows a message. For a kbn such as "1", no case matches and the key
            ' does nothing.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    '行追加ははフォーム内に持たせる
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                            DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.F6keyDown()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)

                    frmChoseiKamokuShukeiCheck.F6keyDown()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <remarks>行挿入</remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            Dim choseiKamokuKbn As String
            ' Same dispatch as F6, forwarding to the child's F7 handler.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.F7keyDown()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    frmChoseiKamokuShukeiCheck.F7keyDown()
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <remarks>行削除</remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            Dim choseiKamokuKbn As String
            ' Same dispatch as F6, forwarding to the child's F8 handler.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.F8keyDown()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    ' The two child types name their F8 entry differently: F8key_Down here,
                    ' F8keyDown on the Inyo child.
                    frmChoseiKamokuShukeiCheck.F8key_Down()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [確認へ]ボタン押下処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; the user still has to press it to run
            ' btnBaseAffirmation_Click.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [F12 終了]押下処理
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises Closing, where the child control can cancel it.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '※  ページ内のフォーカス移動（[案内前進]ボタン押下処理）
    ''' <remarks>ページ内のフォーカス移動（[案内前進]ボタン押下処理）</remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            Dim choseiKamokuKbn As String
            ' Forwards to the child's SF2key_Down; both child types expose a method with this
            ' name.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.SF2key_Down()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    frmChoseiKamokuShukeiCheck.SF2key_Down()
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '※  ページ内のフォーカス移動（[案内後退]ボタン押下処理）
    ''' <remarks>ページ内のフォーカス移動（[案内後退]ボタン押下処理）</remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            Dim choseiKamokuKbn As String

            ' Mirrors the SF2 handler for the backward direction.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.SF3key_Down()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    frmChoseiKamokuShukeiCheck.SF3key_Down()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <remarks>明細前進</remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            Dim choseiKamokuKbn As String
            ' Forwards detail-forward to the child; both child types expose SF6key_Down.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.SF6key_Down()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    frmChoseiKamokuShukeiCheck.SF6key_Down()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <remarks>明細後退</remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Dim choseiKamokuKbn As String
            ' Forwards detail-backward to the child in the same way, through SF7key_Down.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    frmChoseiKamokuInyo.SF7key_Down()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                    DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    frmChoseiKamokuShukeiCheck.SF7key_Down()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Dim choseiKamokuKbn As String
            ' The form closes only for kbn "0", "2" or "3"; for any other value the button does
            ' nothing. The cast before Close throws if the panel holds the other child type, which
            ' shows an error and leaves the form open.
            choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    Me.Close()
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    Me.Close()
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmZaiCfChoseiKamokuShosaiSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' When the child's Closeing returns True, e.Cancel stops the close. If an exception is
            ' caught here, e.Cancel stays False, so the form still closes after the error message.
            Dim choseiKamokuKbn As String = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
            Select Case choseiKamokuKbn
                Case "0"
                    Dim frmChoseiKamokuInyo As frmZaiCfChoseiKamokuInyo = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuInyo)
                    If frmChoseiKamokuInyo.Closeing() Then
                        e.Cancel = True
                        Return
                    End If
                Case "2", "3"
                    Dim frmChoseiKamokuShukeiCheck As frmZaiCfChoseiKamokuShukeiCheck = _
                        DirectCast(Me.pnlSettei.Controls(0), frmZaiCfChoseiKamokuShukeiCheck)
                    If frmChoseiKamokuShukeiCheck.Closeing() Then
                        e.Cancel = True
                        Return
                    End If
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#Region "画面表示関連"

    Private Sub SetChoseiKamokuShosaiSetteiScreen()
        ' Each line reads through choseiKamokuShosaiSetteiData, so DataHolder is recast four
        ' times. A Nothing ZaiChoseiKamokuInput or ZaiChoseiKamoku raises NullReferenceException,
        ' which Load reports.
        Me.txtChoseiInputKbn.Text = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamokuInput.ChoseiInputKbn
        Me.txtChoseiInputKbnName.Text = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamokuInput.ChoseiInputKbnName
        Me.txtChoseiKamoku.Text = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuCode
        Me.txtChoseiKamokuName.Text = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuName
    End Sub

    Private Sub SetUserControl()
        Dim choseiKamokuKbn As String
        choseiKamokuKbn = Me.choseiKamokuShosaiSetteiData.ZaiChoseiKamoku.ChoseiKamokuKbn
        ' Both child types get the same 832 x 396 panel and fill it by docking, so the panel size
        ' sets the child's size. Controls.Add appends, and the key handlers use index 0, so the
        ' first child added is the one that receives keys. For any other kbn no control is added
        ' and the panel stays empty.
        Select Case choseiKamokuKbn
            Case "0"
                Me.pnlSettei.Size = New System.Drawing.Size(832, 396)
                Dim frmChoseiKamokuInyo As New frmZaiCfChoseiKamokuInyo()
                frmChoseiKamokuInyo.Dock = DockStyle.Fill
                Me.pnlSettei.Controls.Add(frmChoseiKamokuInyo)
            Case "2", "3"
                Me.pnlSettei.Size = New System.Drawing.Size(832, 396)
                Dim frmChoseiKamokuShukeiCheck As New frmZaiCfChoseiKamokuShukeiCheck
                frmChoseiKamokuShukeiCheck.Dock = DockStyle.Fill
                Me.pnlSettei.Controls.Add(frmChoseiKamokuShukeiCheck)
            Case Else
        End Select

    End Sub

    Friend Sub SF2Key_Enabled(ByVal enabledFlg As Boolean)
        '以下のタイミングでのイベント発生を抑止
        If enabledFlg = uclBaseFunction.SF2Enabled AndAlso enabledFlg = uclBaseFunction.SF3Enabled Then
            Return
        End If
        ' Captions change together with Enabled, so a disabled key shows no label and an enabled
        ' key shows its guidance text.
        If enabledFlg Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF2Enabled = enabledFlg
            uclBaseFunction.SF3KeyText = "案内後退"
            uclBaseFunction.SF3Enabled = enabledFlg
        Else
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = enabledFlg
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = enabledFlg
        End If
    End Sub

#End Region

End Class
