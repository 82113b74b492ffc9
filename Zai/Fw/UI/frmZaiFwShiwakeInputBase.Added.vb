' Runs the Load and Shown steps of the journal-entry base form. Load takes the data holder passed
' in or creates one, fills the exclusion parameters from the user context and registers the
' exclusion. When that fails, it sets the error flag and closes the form. Otherwise it shows a
' progress dialog, loads the common data, builds the menu once, loads the initial data and the
' guide, and marks the form loaded. It then starts a background check thread. Shown closes any
' progress dialog still open.
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiFwShiwakeInputBase

    ''' <summary>
    ''' ロード。仕訳画面データホルダー(画面を開くときに渡されたもの、なければ作成)を受け取り、
    ''' 排他を登録し、基礎データとガイドを用意してロード済みにします。エッサムIDの確認は別スレッドで行います。
    ''' 排他が取れないときは画面を閉じ、IsExclusionError を立てます(派生画面のロードはそれを見て止まります)。
    ''' </summary>
    Private Sub frmZaiFwShiwakeInputBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Designer hosting skips all setup, so no exclusion is registered and no data is loaded
        ' there.
        If Me.DesignMode Then Return
        Try
            '仕訳画面データホルダー
            If m_ShiwakeInputBaseDataHolder Is Nothing Then
                ' A holder passed in when the screen opens takes precedence, and a new one is
                ' created only when none fits the type.
                Dim holder As ZaiFwShiwakeInputBaseDataHolder = TryCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
                If holder Is Nothing Then holder = ZaiFwUIUtil.CreateZaiFwShiwakeInputBaseDataHolder(Me.UserContext)
                m_ShiwakeInputBaseDataHolder = holder
            End If

            '排他パラメータ
            exParam.ExclusionGuid = Guid.NewGuid.ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = m_ExclusionFuncID
            '副入力では入力担当者ごとの排他にする
            If ZaiFwUIUtil.CommonControl(UserContext).isSubInput Then
                ' This runs after the shared fields are filled and before SetExclusion, so
                ' whatever it changes is in place at registration.
                SetSubinputExclusion()
            End If

            ' When m_UseExclusion is False, SetExclusion is never called. The flag is set before
            ' closing so derived loads can stop.
            If m_UseExclusion AndAlso Not SetExclusion() Then
                m_isExclusionError = True
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Return
            End If

            '過年度顧問先データの編集抑止
            m_IsPastNoEdit = ZaiFwUIUtil.CommonControl(UserContext).isPastNoEdit

            '読込の進み具合(基底と派生画面のロードが ProgressValue で進め、ProgressClose で閉じます。
            '画面の表示の時点で残っていれば閉じます)
            If myProgress Is Nothing OrElse myProgress.IsDisposed Then myProgress = New Framework.UI.JalnorexProgressDialog()
            myProgress.Show(Me)

            '基礎データ・ガイド
            GetCommonData()
            '仕訳メニュー(基底のメニュー項目のイベントを受けます。データホルダーの区分とメニューバー制御を読むので、その後で作ります)
            If mnuZaiShiwakeMenu Is Nothing Then
                ' The Nothing check keeps a second load from building another menu.
                mnuZaiShiwakeMenu = New ZaiFwShiwakeMenu()
                Me.Menu = mnuZaiShiwakeMenu
                mnuZaiShiwakeMenu.InitMenuItem(Me.UserContext)
            End If
            '派生画面の初期データの読込(派生画面の Load がその完了を待ちます)
            GetInitData()
            InitImplantGuide()

            ' The flag is set only after the initial data and the guide are ready. An exception
            ' before this leaves it False.
            m_IsLoaded = True
            PanelSizeSetting()

            'エッサムID・請求書番号の確認
            Dim jalnorexIDThread As New Thread(AddressOf GetJalnorexIDThread)
            ' A background thread does not keep the process alive once the forms have closed.
            jalnorexIDThread.IsBackground = True
            jalnorexIDThread.Start()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>残高ガイドを広げて表示しているか(残高ガイドの画面が設定します)</summary>
    <System.ComponentModel.Browsable(False)>
    Public Property IsExpansioned As Boolean

    ''' <summary>R07 の機能が使えるか</summary>
    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property IsVerR07 As Boolean
        Get
            Return Me.IsOptionLicence("VerR07")
        End Get
    End Property

    ''' <summary>ロードの進み具合の画面が残っていれば、画面を表示した時点で閉じます</summary>
    Private Sub frmZaiFwShiwakeInputBase_ShownCloseProgress(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' The Disposed and Visible checks skip a dialog the loads already closed through
        ' ProgressClose.
        If myProgress IsNot Nothing AndAlso Not myProgress.IsDisposed AndAlso myProgress.Visible Then myProgress.Close()
    End Sub

End Class
