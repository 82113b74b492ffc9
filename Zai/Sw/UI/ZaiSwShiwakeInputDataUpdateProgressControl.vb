' Shows a borderless progress window on its own background thread while the calling thread keeps
' working. Show starts that thread and waits. The thread builds the form, copies the cached
' minimum, maximum and value onto it, centres it on the owner and runs it with ShowDialog. After
' that, the Minimum, Maximum and Value properties and ShowProgressBar are passed on to the form,
' which moves each change onto its own thread with Invoke. Close or Dispose closes the form, and
' Dispose then reactivates the owner.
Imports System.Threading

''' <summary>
''' プログレスウィンドウ制御クラス
''' </summary>
''' <remarks></remarks>
Friend Class ZaiSwShiwakeInputDataUpdateProgressControl
    Implements IDisposable

#Region " IDisposable Support "
    ''' <summary>
    ''' Set at the end of the first Dispose call, so any later call does nothing.
    ''' </summary>
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    ' このコードは、破棄可能パターンを正しく実装できるように Visual Basic によって追加されました。
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Closes the progress form if Close was not called, and releases the wait handle.
        If Not Me.disposedValue Then
            ' Close is reached only when Dispose is called explicitly; it uses Invoke, so the form
            ' is closed before the wait handle is released.
            If disposing Then
                If Not closeCalled Then
                    Close()
                End If
                If startEvent IsNot Nothing Then
                    startEvent.Close()
                End If
            End If
        End If
        ' Set whether or not disposing is True, so a later explicit call does not close the form
        ' again.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能パターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)

        ' Once form is cleared, the Minimum, Maximum and Value setters only update the cached
        ' fields.
        If Not (Me.form Is Nothing) Then
            Me.form = Nothing
        End If
        ' The owner is reactivated only while it still exists, because Activate on a disposed form
        ' would fail.
        If Not ownerForm Is Nothing AndAlso Not ownerForm.IsDisposed Then
            ' プログレスフォームを消しても、本体のアクティブは元に戻らないため
            OwnerFormActive()
        End If
        ownerForm = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' フォーム
    ''' </summary>
    ''' <remarks></remarks>
    Private form As frmDataUpdateProgress


    ''' <summary>
    ''' The window to centre on and reactivate; it is Nothing when no owner was given or when it was
    ''' dropped in Show.
    ''' </summary>
    Private ownerForm As Form


    ''' <summary>
    ''' Created fresh by each Show and set by form_Activated; it makes Show wait until the dialog is
    ''' up.
    ''' </summary>
    Private startEvent As ManualResetEvent

    ''' <summary>
    ''' Lets Dispose skip Close when the caller has already closed the form.
    ''' </summary>
    Private closeCalled As Boolean

    ''' <summary>
    ''' スレッド
    ''' </summary>
    ''' <remarks></remarks>
    Private thread As Thread

    ''' <summary>
    ''' プログレスバーの最小値
    ''' </summary>
    ''' <remarks></remarks>
    Private _minimum As Integer

    ''' <summary>
    ''' プログレスバーの最大値
    ''' </summary>
    ''' <remarks></remarks>
    Private _maximum As Integer

    ''' <summary>
    ''' プログレスバーの値
    ''' </summary>
    ''' <remarks></remarks>
    Private _value As Integer


    ''' <summary>
    ''' プログレスバーの開始値
    ''' </summary>
    ''' <value>プログレスバーの開始値</value>
    ''' <remarks></remarks>
    Friend Property Minimum() As Integer
        Get
            ' Returns the cached value, which is also valid before Show and after Dispose.
            Return _minimum
        End Get
        Set(ByVal value As Integer)
            ' Cached so Run can apply it when the form is created; once the form exists, it is
            ' also sent on to the form.
            _minimum = value
            If Not (form Is Nothing) Then
                form.Minimum = _minimum
            End If
        End Set
    End Property

    ''' <summary>
    ''' プログレスバーの終了値
    ''' </summary>
    ''' <value>プログレスバーの終了値</value>
    ''' <remarks></remarks>
    Friend Property Maximum() As Integer
        Get
            Return _maximum
        End Get
        Set(ByVal value As Integer)
            _maximum = value
            If Not (form Is Nothing) Then
                form.Maximum = _maximum
            End If
        End Set
    End Property

    ''' <summary>
    ''' プログレスバーの値
    ''' </summary>
    ''' <value>プログレスバーの値</value>
    ''' <remarks></remarks>
    Friend Property Value() As Integer
        Get
            Return _value
        End Get
        Set(ByVal value As Integer)
            _value = value
            If Not (form Is Nothing) Then
                form.Value = _value
            End If
        End Set
    End Property

    ''' <summary>
    ''' プログレスバー表示関数
    ''' </summary>
    ''' <param name="owner">親フォーム</param>
    ''' <remarks></remarks>
    Friend Sub Show(ByVal owner As Form)
        ' An owner that is itself a JalnorexProgressForm is dropped. The window is then not
        ' centred on it, and Dispose does not reactivate it.
        If owner IsNot Nothing Then
            If TypeOf owner Is Jalnorex.Ixvorio.Framework.UI.JalnorexProgressForm Then
                owner = Nothing
            End If
        End If

        ' Starts unsignalled, so the WaitOne below blocks until the form signals it.
        startEvent = New ManualResetEvent(False)
        ownerForm = owner

        ' プログレス開始
        thread = New Thread(AddressOf Run)
        ' A background thread does not keep the process alive if the application exits while the
        ' progress window is open.
        thread.IsBackground = True
        thread.ApartmentState = System.Threading.ApartmentState.MTA
        thread.Start()
        ' Blocks until the progress form raises Activated, so form is assigned and shown
        ' before Show returns.
        startEvent.WaitOne()
    End Sub

    ''' <summary>
    ''' プログレスバーを表示する関数
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Run()
        ' The second argument, False, keeps the user's regional overrides from changing formatting
        ' on this thread.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ja-JP", False)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ja-JP", False)
        ' フォーム生成
        form = New frmDataUpdateProgress
        ' The handler must be attached before ShowDialog, or the first activation that
        ' releases Show would be missed. Shown releases it too, where the platform gives the
        ' form no activation (Mono under X without a window manager).
        AddHandler form.Activated, New EventHandler(AddressOf form_Activated)
        AddHandler form.Shown, New EventHandler(AddressOf form_Activated)

        ' フォームの設定
        form.Minimum = _minimum
        form.Maximum = _maximum
        ' Applied in this order so the range exists before the value; a value outside Minimum to
        ' Maximum makes the ProgressBar setter throw.
        form.Value = _value
        form.ownerForm = ownerForm
        ' 本体の座標を元にフォームの開始座標を設定
        If ownerForm IsNot Nothing Then
            form.StartPosition = FormStartPosition.Manual
            ' Centres on the owner with integer division; for example, owner Left 100 and Width
            ' 1000 with form Width 500 gives 100 + 500 \ 2 = 350.
            form.Left = ownerForm.Left + (ownerForm.Width - form.Width) \ 2
            form.Top = ownerForm.Top + (ownerForm.Height - form.Height) \ 2
        End If

        ' フォーム表示
        Dim f As frmDataUpdateProgress = form
        ' ShowDialog runs this thread's message loop and blocks Run until the form closes; all
        ' other threads reach the form's controls through Invoke onto this thread.
        f.ShowDialog()

        ' フォームが開放されていない場合
        If (Not f Is Nothing) AndAlso (Not f.IsDisposed) Then
            ' Skipped when the Closed handler has already disposed the form after its pause.
            RemoveHandler f.Activated, AddressOf form_Activated
            f.Dispose()
        End If
        ' スレッド終了
        Application.ExitThread()
    End Sub

    ''' <summary>
    ''' プログレスバーを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ShowProgressBar()
        ' プログレスバーを表示
        form.ShowProgressBar()
    End Sub

    ''' <summary>
    ''' プログレスバーを消す
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub Close()
        ' フォームが生成されていない場合は終了
        If form Is Nothing Then Exit Sub

        ' フォームが開放されている場合は終了
        If form.IsDisposed Then Exit Sub

        ' プログレスバーを消す
        closeCalled = True
        form.BeforeClose()
    End Sub

    ''' <summary>
    ''' プログレスフォームのアクティブ時の処理
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub form_Activated(ByVal sender As Object, ByVal e As EventArgs)
        ' Only the Activated handler is removed, so Shown can still call this; setting a
        ' ManualResetEvent that is already set has no further effect.
        RemoveHandler form.Activated, AddressOf form_Activated
        startEvent.Set()
    End Sub

    ''' <summary>
    ''' 戻り先フォームをアクティブにする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OwnerFormActive()
        ' When called from a thread other than the owner's, this method re-enters itself through
        ' Invoke on the owner's thread and blocks until Activate has run.
        If ownerForm.InvokeRequired Then
            ownerForm.Invoke(New MethodInvoker(AddressOf OwnerFormActive))
        Else
            ownerForm.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Progress dialog with a message label and a hidden progress bar; each public member is safe
    ''' to call from other threads because it moves the work onto the dialog's thread.
    ''' </summary>
    Friend Class frmDataUpdateProgress
        Inherits Form

        Public Sub New()
            InitializeComponent()
        End Sub

        'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        ' Windows フォーム デザイナで必要です。
        Private components As System.ComponentModel.IContainer

        ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        ' Windows フォーム デザイナを使用して変更できます。  
        ' コード エディタを使って変更しないでください。
        Protected WithEvents lblDataUpdate As Label
        Protected WithEvents pgbDataUpdate As System.Windows.Forms.ProgressBar
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.lblDataUpdate = New System.Windows.Forms.Label()
            Me.pgbDataUpdate = New System.Windows.Forms.ProgressBar()
            Me.SuspendLayout()
            '
            'lblDataUpdate
            '
            Me.lblDataUpdate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top _
                        Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.lblDataUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.lblDataUpdate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.lblDataUpdate.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold)
            Me.lblDataUpdate.Location = New System.Drawing.Point(0, 0)
            Me.lblDataUpdate.Name = "lblDataUpdate"
            Me.lblDataUpdate.Size = New System.Drawing.Size(500, 200)
            Me.lblDataUpdate.TabIndex = 130
            Me.lblDataUpdate.Text = "他ユーザーの更新内容を同期中です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "しばらくお待ちください。"
            Me.lblDataUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'pgbDataUpdate
            '
            Me.pgbDataUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.pgbDataUpdate.Location = New System.Drawing.Point(50, 160)
            Me.pgbDataUpdate.Name = "pgbDataUpdate"
            Me.pgbDataUpdate.Size = New System.Drawing.Size(400, 20)
            Me.pgbDataUpdate.TabIndex = 132
            Me.pgbDataUpdate.Text = "[Formatted]"
            Me.pgbDataUpdate.Visible = False
            '
            'frmDataUpdateProgress
            '
            Me.ShowInTaskbar = False
            Me.ClientSize = New System.Drawing.Size(500, 200)
            Me.Controls.Add(Me.pgbDataUpdate)
            Me.Controls.Add(Me.lblDataUpdate)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            Me.Name = ""
            Me.ResumeLayout(False)

        End Sub

        ' カスタム プロパティ -----------------------------------------------------------------------------
        Friend Property Minimum() As Integer
            Get
                Return _Minimum
            End Get
            Set(ByVal value As Integer)
                ' The value is stored first so that SetMinimum, which may run on another thread
                ' through Invoke, reads the new value.
                _Minimum = value
                SetMinimum()
            End Set
        End Property
        Private _Minimum As Integer

        Friend Property Maximum() As Integer
            Get
                Return _Maximum
            End Get
            Set(ByVal value As Integer)
                _Maximum = value
                SetMaximum()
            End Set
        End Property
        Private _Maximum As Integer

        ''' <summary>値</summary>
        Friend Property Value() As Integer
            Get
                Return _Value
            End Get
            Set(ByVal value As Integer)
                _Value = value
                SetValue()
            End Set
        End Property
        Private _Value As Integer

        Friend Property ownerForm As Form


        Private Sub SetMinimum()
            ' InvokeRequired is True on any thread other than the one running ShowDialog; Invoke
            ' then calls this method again on that thread and waits for it.
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf SetMinimum))
            Else
                pgbDataUpdate.Minimum = _Minimum
            End If
        End Sub
        Private Sub SetMaximum()
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf SetMaximum))
            Else
                pgbDataUpdate.Maximum = _Maximum
            End If
        End Sub
        Private Sub SetValue()
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf SetValue))
            Else
                pgbDataUpdate.Value = _Value
            End If
        End Sub

        ' 表示
        Friend Sub ShowProgressBar()
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf ShowProgressBar))
            Else
                ' The bar starts hidden in InitializeComponent, so it appears only after this
                ' call.
                pgbDataUpdate.Visible = True
            End If
        End Sub

        ''' <summary>
        ''' Closing ends ShowDialog in Run, which then lets the dialog thread finish.
        ''' </summary>
        Friend Sub BeforeClose()
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf BeforeClose))
            Else
                Me.Owner = Nothing
                Me.Close()  ' これをやらないとmainformが非アクティブになる不具合が起きる
            End If
        End Sub

        ''' <summary>
        ''' Runs on the dialog thread. It holds that thread for one second, then disposes the form,
        ''' and any exception is ignored.
        ''' </summary>
        Private Sub JalnorexProgressForm_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
            Try
                ' スレッドを１秒停止させる
                Threading.Thread.Sleep(1000)
                Me.Dispose()
            Catch ex As Exception

            End Try
        End Sub

    End Class

End Class
