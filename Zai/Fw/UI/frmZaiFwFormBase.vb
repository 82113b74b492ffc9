' Base form for the management screens: it builds exclusion parameters from UserContext, manages
' an optional progress dialog and tracks past-year read-only mode. On Load it fills exParam and,
' if UseExclusion is on, registers an exclusion; if that fails the form closes itself. Otherwise
' it may open a progress dialog, which OnLoad closes once the Load event has finished, and it
' records the past-year state that Shown adds to the title. exParam is shared by SetExclusion,
' IsValidExclusion and ReleaseExclusion, so these rely on Load having run first. FormClosed
' releases the exclusion, and Disposed frees the menu, the progress dialog and the interface data.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Drawing
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
''' <summary>
''' 財務システム.NET管理画面の基底クラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiFwFormBase
    Implements IZaiFwBaseDataInterface

#Region "変数宣言"

    ''' <summary>確認ボタンを表示するかを判定するフラグ</summary>
    Private m_UseConfirmArea As Boolean = True

    ''' <summary>固定ガイドを表示するかを判定するフラグ</summary>
    Private m_UseFixGuideArea As Boolean = True

    ''' <summary>排他機能を使用するか判定するフラグ</summary>
    Private m_UseExclusion As Boolean = False

    ''' <summary>排他機能で使用する機能IDです。</summary>
    Private m_ExclusionFuncID As String = "ZaiF"

    ''' <summary>自機排他しているかを判定するフラグ</summary>
    Private m_IsSelfExclusive As Boolean = False

    ''' <summary>プログレスバーを使用するかを判定するフラグ</summary>
    Private m_UseProgress As Boolean = False

    ''' <summary>プログレスバーを待機モードで使用するか判定するフラグ</summary>
    Private m_UseWaitMode As Boolean = True

    ''' <summary>プログレスバーの初期値です。</summary>
    Private m_ProgressValue As Integer = 0

    ''' <summary>過年度顧問先か否かを格納するフラグ</summary>
    Private m_IsPastNoEdit As Boolean = False

    ''' <summary>排他用パラメーター</summary>
    Private exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>プログレスバー設定用変数</summary>
    Private myProgress As JalnorexProgressDialog

    ''' <summary>サブモードの排他機能で使用する機能IDにユーザーIDを付与する排他かを判定するフラグ</summary>
    Private _SubModeUseExclusionUserID As Boolean = False

    ''' <summary>過年度の顧問先データで編集抑止制御をおこなうか判定するフラグ</summary>
    Private _UsePastNoEdit As Boolean = False

    ''' <summary>財務システム.NET専用のインターフェースを格納するプロパティ変数</summary>
    Private _IZaiFwBaseData As ZaiFwBaseInterfaceData = New ZaiFwBaseInterfaceData

#End Region
#Region "プロパティ"
    ''' <summary>
    ''' 確認ボタンを表示するか設定・取得する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Description("確認ボタンを表示する場合はTrue、表示しない場合はFalse")>
    <Category("Jalnorex")>
    <DefaultValue(True)>
    Public Property UseConfirmArea() As Boolean
        Get
            Return m_UseConfirmArea
        End Get
        Set(ByVal Value As Boolean)
            ' The button and the fixed guide are updated before the flag is stored, and Refresh
            ' redraws the form with the new layout.
            btnBaseAffirmation.Visible = Value
            uclBaseFixGuide.UseConfirmArea = Value
            m_UseConfirmArea = Value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' 固定ガイドを表示するか設定・取得する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Jalnorex")>
    <DefaultValue(True)>
    <Description("固定ガイドを表示する場合はTrue、表示しない場合はFalse")>
    Public Property UseFixGuideArea() As Boolean
        Get
            Return m_UseFixGuideArea
        End Get
        Set(ByVal Value As Boolean)
            ' Hides or shows the fixed guide control itself, then repaints.
            uclBaseFixGuide.Visible = Value
            m_UseFixGuideArea = Value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' 排他機能を使用するかを設定・取得する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Jalnorex")>
    <DefaultValue(False)>
    <Description("排他機能を使用する場合はTrue、使用しない場合はFalse")>
    Public Property UseExclusion() As Boolean
        Get
            Return m_UseExclusion
        End Get
        Set(ByVal value As Boolean)
            ' Registration happens only in Load, so changing this afterwards does not register
            ' anything. It does still decide whether FormClosed releases, and how ReleaseExclusion
            ' checks m_IsSelfExclusive.
            m_UseExclusion = value
        End Set
    End Property

    ''' <summary>
    ''' 排他処理で使用する機能IDを設定・取得する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Category("Jalnorex")>
    <DefaultValue("ZaiF")>
    <Description("排他機能で使用する機能IDです。")>
    Public Property ExclusionFuncID() As String
        Get
            Return m_ExclusionFuncID
        End Get
        Set(ByVal value As String)
            ' Read only in Load when DetailesFuncID is built, so a value set after Load does not
            ' reach exParam.
            m_ExclusionFuncID = value
        End Set
    End Property

    ''' <summary>
    ''' サブモードの排他機能で使用する機能IDにユーザーIDを付与する排他かを設定・取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Jalnorex")>
    <DefaultValue(False)>
    <Description("サブモードの排他機能で使用する機能IDにユーザーIDを付与する排他を使用する場合はTrue、使用しない場合がFalse")>
    Public Property SubModeUseExclusionUserID() As Boolean
        Get
            Return Me._SubModeUseExclusionUserID
        End Get
        Set(ByVal Value As Boolean)
            Me._SubModeUseExclusionUserID = Value
        End Set
    End Property

    ''' <summary>
    ''' ロード時にプログレスバーを使用するか取得・設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <DefaultValue(False)>
    <Category("Jalnorex")>
    <Description("ロード時にプログレスバーを表示する場合はTrue、表示しない場合はFalse")>
    Public Property UseProgress() As Boolean
        Get
            Return m_UseProgress
        End Get
        Set(ByVal value As Boolean)
            m_UseProgress = value
        End Set
    End Property

    ''' <summary>
    ''' ロード時にプログレスバーを待機モードにするかを取得・設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <DefaultValue(True)>
    <Category("Jalnorex")>
    <Description("プログレスバーを待機モードで表示する場合はTrue、それ以外の場合はFalse")>
    Public Property UseWaitMode() As Boolean
        Get
            Return m_UseWaitMode
        End Get
        Set(ByVal value As Boolean)
            m_UseWaitMode = value
        End Set
    End Property

    ''' <summary>
    ''' プログレスバーの初期値を取得・設定する
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <DefaultValue(0)>
    <Category("Jalnorex")>
    <Description("プログレスバーを値を設定、または取得します。")>
    Public Property ProgressValue() As Integer
        Get
            Return m_ProgressValue
        End Get
        Set(ByVal Value As Integer)
            m_ProgressValue = Value
            ' The value goes to a live dialog only at run time and only while one is open.
            ' Otherwise it is just stored, and ShowProgress uses it as the starting value of the
            ' next dialog.
            If Not Me.DesignMode AndAlso Me.myProgress IsNot Nothing Then
                Me.myProgress.Value = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' 過年度の顧問先データで編集抑止制御をおこなうかを設定・取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Jalnorex")>
    <DefaultValue(False)>
    <Description("過年度の顧問先データで編集抑止制御をおこなうかを設定、または取得します。")>
    Public Property UsePastNoEdit() As Boolean
        Get
            Return Me._UsePastNoEdit
        End Get
        Set(ByVal Value As Boolean)
            _UsePastNoEdit = Value
        End Set
    End Property

    ''' <summary>
    ''' 自機排他を取得します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public ReadOnly Property IsSelfExclusive() As Boolean
        Get
            ' Set True only by a successful SetExclusion. A failed registration or a
            ' ReleaseExclusion sets it back to False.
            Return m_IsSelfExclusive
        End Get
    End Property

    ''' <summary>
    ''' 過年度の顧問先データを対象にしているか取得します
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Browsable(False)>
    Public ReadOnly Property IsPastNoEdit() As Boolean
        Get
            ' Stays False unless UsePastNoEdit was True when Load ran.
            Return Me.m_IsPastNoEdit
        End Get
    End Property

    ''' <summary>
    ''' 財務システム.NET管理画面に必要なデータを保持するインターフェース
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    <Browsable(False)> _
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Property IZaiFwBaseData() As ZaiFwBaseInterfaceData Implements IZaiFwBaseDataInterface.IZaiFwBaseData
        Get
            Return _IZaiFwBaseData
        End Get
        Set(ByVal Value As ZaiFwBaseInterfaceData)
            _IZaiFwBaseData = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' ロード処理時の処理内容を定めます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwFormBase_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        'デザインモードの場合は処理を行わない
        If Me.DesignMode Then Exit Sub

        'プロパティに値をセット
        ''共通部分
        exParam.ExclusionGuid = Guid.NewGuid.ToString()                                 'GUID
        ' Each Load creates a new GUID, and these context values are copied into exParam. The
        ' three exclusion methods then send exParam as it stands.
        exParam.JimushoID = UserContext.JimushoID                                       '事務所ID
        exParam.UserID = UserContext.User.UserID                                        'ユーザーID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID                                 '内部ID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo                   '基本事業年度　FROM
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo                       '基本事業年度　TO
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo                  'システム事業年度　FROM
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo                      'システム事業年度　TO
        ' The detail function ID built next is ExclusionFuncID alone, unless
        ' SubModeUseExclusionUserID is True and the common control reports sub-input mode. In that
        ' case the user ID is appended: "ZaiF" with user "U01" becomes "ZaiFU01".
        exParam.SubSystemID = UserContext.SubSystemID                                   'サブシステムID

        ''任意の部分
        exParam.DetailesFuncID = m_ExclusionFuncID & If(Me.SubModeUseExclusionUserID AndAlso ZaiFwUIUtil.CommonControl(UserContext).isSubInput, UserContext.User.UserID, "")    '機能詳細IDの設定(機能ID + ユーザーID(入力担当者マスタ))

        ' AndAlso means registration is attempted only when UseExclusion is on. On failure,
        ' SetExclusion has already closed any progress dialog and shown the message. The form is
        ' then minimized, hidden and closed, and Exit Sub skips the progress and past-year steps.
        If m_UseExclusion AndAlso Not SetExclusion() Then

            '排他機能を使用する場合に排他結果がNGならば自分を消す
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            CloseMe()
            Exit Sub
        End If

        ' This dialog stays open through the rest of the Load handling and is closed by OnLoad
        ' after MyBase.OnLoad returns.
        If m_UseProgress Then

            'プログレスバーの表示
            ShowProgress("ロード", "起動中です…")

        End If

        ' The past-year state is queried only when the feature is enabled, so IsPastNoEdit stays
        ' False otherwise.
        If Me.UsePastNoEdit Then
            '過年度顧問先データを編集抑止に設定されているかを設定
            m_IsPastNoEdit = ZaiFwUIUtil.CommonControl(UserContext).isPastNoEdit
        End If


    End Sub

    ''' <summary>
    ''' フォームのShownイベントの処理内容を定めます
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>このイベントは、ロード時に1度だけしか発生しません。閉じる→開く等をしても発生しません</remarks>
    Private Sub frmZaiFwFormBase_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Shown is raised once per form, so the read-only suffix is appended once. Any exception
        ' is reported in a message box rather than passed on.
        Try

            '過年度顧問先データを編集抑止に設定されている場合
            If Me.IsPastNoEdit Then
                'フォームのタイトルに過年度顧問先ラベルを追記
                MyBase.Text = MyBase.Text & "    " & "≪閲覧≫"
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 破棄処理時の処理内容を定めます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwFormBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed

        Try

            ' Only a menu of type ZaiFwShiwakeMenu is disposed here; any other menu is left alone.
            If TypeOf Menu Is ZaiFwShiwakeMenu Then
                CType(Menu, ZaiFwShiwakeMenu).Dispose()
            End If

            ' The field is cleared after disposal so that later CloseProgress or ProgressValue
            ' calls find no dialog.
            If Me.myProgress IsNot Nothing Then
                Me.myProgress.Dispose()
            End If
            Me.myProgress = Nothing

            ' The interface data is disposed and then cleared. Any exception raised during this
            ' cleanup is caught and ignored.
            If Me.IZaiFwBaseData IsNot Nothing Then
                Me.IZaiFwBaseData.Dispose()
            End If
            Me.IZaiFwBaseData = Nothing

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' 終了処理時の処理内容を定めます
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwFormBase_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed

        '排他の解除を行う
        If m_UseExclusion Then ReleaseExclusion()

    End Sub

    ''' <summary>
    ''' 排他登録を行い、その詳細結果を返します
    ''' </summary>
    ''' <returns>排他の結果(True=排他成功、False=排他失敗)</returns>
    ''' <remarks></remarks>
    Public Function SetExclusion() As Boolean
        ' This overload always shows the error message when registration fails.
        Return SetExclusion(False)
    End Function

    ''' <summary>
    ''' 排他登録を行い、その詳細結果を返します
    ''' </summary>
    ''' <param name="isNoneMessage">エラーメッセージを表示しない場合はTrue</param>
    ''' <returns>排他の結果(True=排他成功、False=排他失敗)</returns>
    ''' <remarks></remarks>
    Public Function SetExclusion(ByVal isNoneMessage As Boolean) As Boolean

        'クラスの呼び出し
        Dim exControl As New ExclusionController

        'ユーザー登録を呼び出し、結果を返す
        Dim myExResult As ExclusionResultData = exControl.ExclusionRegister(UserContext, _
                                                                            exParam, _
                                                                            ExclusionResultData.ExclusionLevel.User Or ExclusionResultData.ExclusionLevel.SubSystem, _
                                                                            False)

        '排他に引っかかった場合にはその旨を教える
        If myExResult.CheckResult = False Then

            'メッセージを表示する場合
            If isNoneMessage = False Then
                ' Closes the progress dialog before showing the message box, so the two are not on
                ' screen together.
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")

            End If

            ' Records that this form does not hold the registration, so ReleaseExclusion will not
            ' release it while UseExclusion is on.
            m_IsSelfExclusive = False

        Else
            ' Marks that this form holds the registration and may release it later.
            m_IsSelfExclusive = True

        End If

        ' Returns the controller's result unchanged: True means the registration succeeded.
        Return myExResult.CheckResult()

    End Function

    ''' <summary>
    ''' 排他登録されているか判定します。
    ''' </summary>
    ''' <returns>
    ''' True：排他登録されている
    ''' False：排他登録されていない
    ''' </returns>
    ''' <remarks></remarks>
    <Browsable(False)> _
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Function IsValidExclusion() As Boolean
        'クラスの呼び出し
        Dim exControl = New ExclusionController()

        'ユーザー登録を呼び出し、結果を返す
        Dim myExResult As ExclusionResultData = _
            exControl.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.User Or ExclusionResultData.ExclusionLevel.SubSystem, False)

        ' The result is inverted, so a check with CheckResult False is reported as True
        ' (registered).
        Return Not myExResult.CheckResult
    End Function

    ''' <summary>
    ''' 排他の解除を行います
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReleaseExclusion()
        'クラスの呼び出し
        Dim exControl As New ExclusionController

        ' When exclusion is in use but this form never obtained the registration, nothing is
        ' released. When UseExclusion is off, a direct call always releases using exParam.
        If m_UseExclusion AndAlso m_IsSelfExclusive = False Then
            Return
        End If
        exControl.ExclusionRelease(UserContext, exParam, True)

        ' Clears the flag so that a second call with UseExclusion on returns early.
        m_IsSelfExclusive = False
    End Sub

    ''' <summary>
    ''' 入力チェックを行います。
    ''' </summary>
    ''' <returns>入力チェック結果を返します。True:チェックOK False:チェックエラー</returns>
    ''' <remarks></remarks>
    Public Function Validate() As Boolean
        ' When the active control is a ZaiFwUserControlBase, its nested controls are validated
        ' first. The base Validate runs only if they all pass; otherwise it runs directly.
        Dim ret As Boolean = True

        '子フォームからのValidateの場合は
        If TypeOf Me.ActiveControl Is ZaiFwUserControlBase Then

            ' The walk starts with True, so the result is False only if some nested Validate
            ' returns False.
            ret = OnValidate(Me.ActiveControl, True)
            If ret = True Then
                ret = MyBase.Validate()
            End If

        Else
            ret = MyBase.Validate()

        End If

        Return ret
    End Function

    ''' <summary>
    ''' 子フォームの子コントロールのValidateメソッドを実行し、結果を返します。
    ''' </summary>
    ''' <param name="TargetControl">対象のコントロールを指定します。</param>
    ''' <param name="isValid">TargetControlが子に持つ子コンポーネントでValidateしていたかを返します。</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function OnValidate(ByVal TargetControl As Control, ByVal isValid As Boolean) As Boolean

        ''-- 指定されたコントロールが子コントロールを持っている場合
        If TargetControl.HasChildren Then

            '子コントロールの分だけループを行う
            Dim childControl As Control
            ' Children are visited before their container, and isValid is passed from call to
            ' call. Once one Validate returns False, the walk still continues, but no further
            ' Validate is called. Example: for a container holding A (valid), B (invalid) and C, A
            ' and B are validated, while C and the container are skipped, and the result is False.
            For Each childControl In TargetControl.Controls

                ''-- 再帰処理
                isValid = OnValidate(childControl, isValid)

            Next

        End If

        ''-- 子コントロールのValidateでエラーになった場合
        If isValid = False Then Return isValid

        ''-- 子コントロールにValidateがあった場合
        If TypeOf TargetControl Is ZaiFwUserControlBase Then
            'Validateの実行
            isValid = DirectCast(TargetControl, ZaiFwUserControlBase).Validate()
        End If

        ' Returns the value passed in, or the value from this control's own Validate when the
        ' children passed.
        Return isValid

    End Function

    ''' <summary>
    ''' フォームのLoad処理実行後に実行されるOnLoadイベントの処理内容を定めます。
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' MyBase.OnLoad raises the Load event, so the Load handler above has finished by the time
        ' the form is activated and the dialog it opened is closed.
        MyBase.OnLoad(e)

        '自フォームをアクティブにする
        Me.Activate()

        CloseProgress()

    End Sub

    ''' <summary>
    ''' おまかせプログレスバーを表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ShowProgress()

        '変数宣言
        Dim Title As String = "処理中....."
        ' Default title and message used when a caller gives none.
        Dim Message As String = "ただいま処理中です。" & vbCrLf & _
                                "しばらくお待ちください。"

        'プログレスバーの表示
        Call ShowProgress(Title, Message)

    End Sub

    ''' <summary>
    ''' おまかせプログレスバーを表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ShowProgress(ByVal Title As String, ByVal Message As String)

        'プログレスバーを生成
        CloseProgress()
        ' Any dialog already open is closed first, so at most one is held in myProgress.
        Me.myProgress = New JalnorexProgressDialog

        '色々な設定（プロパティ）
        myProgress.Title = Title
        myProgress.Message = Message
        myProgress.TextVisible = True
        myProgress.UseWaitMessage = Me.UseWaitMode
        ' With a maximum of 100, ProgressValue is read as a percentage from 0 to 100. The dialog
        ' starts at the stored value and follows UseWaitMode.
        myProgress.Maximum = 100
        myProgress.Value = Me.m_ProgressValue
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous

        'プログレスバーの表示
        myProgress.Show(Me)

    End Sub

    ''' <summary>
    ''' 現在表示されているプログレスバーを閉じます。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CloseProgress()

        ' Calling this when no dialog is open does nothing. Setting the field to Nothing makes
        ' repeated calls from OnLoad, SetExclusion and ShowProgress harmless.
        If myProgress IsNot Nothing Then

            'プログレスバーを閉じる
            myProgress.Close()
            myProgress = Nothing

        End If

    End Sub

End Class
