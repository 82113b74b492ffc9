' Serves as a base print-instruction form that can take an exclusion lock when it loads and
' release it when it closes. It shows a progress dialog during loading and long work, and runs
' checks before output for project cost calculation and zero-amount entries. OnLoad opens the
' progress dialog first, then lets the Load handler call SetExclusion, which fills the shared
' exParam that IsValidExclusion and ReleaseExclusion later reuse. The myProgress field is shared
' by every progress method: the Show methods create it, the ProgressValue and ProgressMaximum
' setters push values into it while it is open, and CloseProgress clears it. F7 and F10 open
' settings dialogs and F9 toggles the PDF button; F7 and F10 are disabled in sub-input mode.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data


Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Namespace Zai.Fw.Report


    ''' <summary>
    ''' ZP系統観点Designer用基本クラス
    ''' </summary>
    Public Class frmZaiFwPrintShijiBase
        Implements Jalnorex.Ixvorio.Zai.Fw.UI.IZaiFwBaseDataInterface

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Protected Event ProgressCancel()

        ''' <summary>
        ''' ZP系共通プロパティアクセス用プロパティ
        ''' </summary>
        ''' <remarks></remarks>
        Public Property IZaiFwBaseData() As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBaseInterfaceData = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBaseInterfaceData Implements Jalnorex.Ixvorio.Zai.Fw.UI.IZaiFwBaseDataInterface.IZaiFwBaseData

#Region "Public Properties"

        ''' <summary>
        ''' Read by the Load and FormClosed handlers to decide whether SetExclusion and
        ''' ReleaseExclusion run at all.
        ''' </summary>
        Private m_UseExclusion As Boolean = False
        ''' <summary>
        ''' 排他機能を使用する場合はTrue、使用しない場合はFalse
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.Category("Jalnorex")> _
            <System.ComponentModel.Description("排他機能を使用する場合はTrue、使用しない場合はFalse")> _
            <System.ComponentModel.DefaultValue(False)> _
            Public Property UseExclusion() As Boolean
            Get
                Return m_UseExclusion
            End Get
            Set(ByVal Value As Boolean)
                m_UseExclusion = Value
            End Set
        End Property

        ''' <summary>
        ''' Checked only in OnLoad; when True, the whole load is wrapped in a progress dialog.
        ''' </summary>
        Private m_UseProgress As Boolean = False

        ''' <summary>
        ''' Copied into UseWaitMessage each time a new dialog is built, so changing it affects only
        ''' the next dialog shown.
        ''' </summary>
        Private m_UseWaitMode As Boolean = True
        ''' <summary>
        ''' Kept even while no dialog is open, so a value set beforehand becomes the starting value
        ''' of the next dialog created.
        ''' </summary>
        Private m_ProgressValue As Integer = 0
        ''' <summary>
        ''' Used as the bar maximum only by ShowCanceledProgress; ShowProgress always uses 100.
        ''' </summary>
        Private m_ProgressMaximum As Integer = 100
        ''' <summary>
        ''' Base of exParam.DetailesFuncID in SetExclusion, where a user ID may be appended to it.
        ''' </summary>
        Private m_ExclusionFuncID As String = "ZaiF"

        ''' <summary>
        ''' 排他機能で使用する機能IDです。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.DefaultValue("ZaiF"), _
        System.ComponentModel.Description("排他機能で使用する機能IDです。"), _
        System.ComponentModel.Category("Jalnorex")> _
        Public Property ExclusionFuncID() As String
            Get
                Return m_ExclusionFuncID
            End Get
            Set(ByVal Value As String)
                m_ExclusionFuncID = Value
            End Set
        End Property

        ''' <summary>
        ''' サブモードの排他機能で使用する機能IDにユーザーIDを付与する排他を使用する場合はTrue、使用しない場合がFalse
        ''' </summary>
        <System.ComponentModel.Category("Jalnorex"), _
        System.ComponentModel.DefaultValue(False), _
        System.ComponentModel.Description("サブモードの排他機能で使用する機能IDにユーザーIDを付与する排他を使用する場合はTrue、使用しない場合がFalse")> _
        Public Property SubModeUseExclusionUserID As Boolean = False

        ''' <summary>
        ''' ロード時にプログレスバーを表示する場合はTrue、表示しない場合はFalse
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.Description("ロード時にプログレスバーを表示する場合はTrue、表示しない場合はFalse"), _
        System.ComponentModel.Category("Jalnorex"), _
        System.ComponentModel.DefaultValue(False)> _
        Public Property UseProgress() As Boolean
            Get
                Return m_UseProgress
            End Get
            Set(ByVal Value As Boolean)
                m_UseProgress = Value
            End Set
        End Property

        ''' <summary>
        ''' プログレスバーを待機モードで表示する場合はTrue、それ以外の場合はFalseを設定します。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.Description("プログレスバーを待機モードで表示する場合はTrue、それ以外の場合はFalse"), _
        System.ComponentModel.DefaultValue(True), _
        System.ComponentModel.Category("Jalnorex")> _
        Public Property UseWaitMode() As Boolean
            Get
                Return m_UseWaitMode
            End Get
            Set(ByVal Value As Boolean)
                m_UseWaitMode = Value
            End Set
        End Property

        ''' <summary>
        ''' プログレスバーを値を設定、または取得します。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.DefaultValue(0), _
        System.ComponentModel.Category("Jalnorex"), _
        System.ComponentModel.Description("プログレスバーを値を設定、または取得します。")> _
        Public Property ProgressValue() As Integer
            Get
                Return m_ProgressValue
            End Get
            Set(ByVal Value As Integer)
                m_ProgressValue = Value
                ' The open dialog is updated only outside the designer and only while one exists;
                ' otherwise just the field changes.
                If Not DesignMode AndAlso Not myProgress Is Nothing Then
                    myProgress.Value = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' プログレスバーの最大値を設定、または取得します。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.Category("Jalnorex"), _
        System.ComponentModel.DefaultValue(100), _
        System.ComponentModel.Description("プログレスバーの最大値を設定、または取得します。")>
        Public Property ProgressMaximum() As Integer
            Get
                Return m_ProgressMaximum
            End Get
            Set(ByVal Value As Integer)
                m_ProgressMaximum = Value
                If Not DesignMode AndAlso Not myProgress Is Nothing Then
                    myProgress.Maximum = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Set by SetExclusion from the register result; when exclusion is in use, ReleaseExclusion
        ''' releases only if this is True.
        ''' </summary>
        Private m_IsSelfExclusive As Boolean = False

        ''' <summary>
        ''' 自分自身が排他を取得している場合にTrueを返します。
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property IsSelfExclusive() As Boolean
            Get
                Return m_IsSelfExclusive
            End Get
        End Property

#End Region

#Region "Protected Properties"

        ''' <summary>
        ''' Filled by SetExclusion and reused by IsValidExclusion and ReleaseExclusion, so both send
        ''' the same GUID and function ID that were registered.
        ''' </summary>
        Private exParam As ExclusionResultData.ExclusionParameters

#End Region

#Region "Protected Fields"

        ''' <summary>
        ''' Refers to the most recently created progress dialog, or Nothing before any is shown and
        ''' after CloseProgress.
        ''' </summary>
        Private myProgress As JalnorexProgressDialog
        Private Const con_Title As String = "処理中....."
        Private Const con_Message As String = "ただいま処理中です。" & vbCrLf & "しばらくお待ちください。"
#End Region

#Region "Protected Methods"

        Private Sub frmZaiFwPrintShijiBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

            If DesignMode Then Return

            ' A registration failure closes the form; by then SetExclusion has already closed any
            ' progress dialog and shown the error message.
            If m_UseExclusion AndAlso Not SetExclusion() Then
                '排他取得失敗の場合
                CloseMe()
            End If

            ' In sub-input mode F7 and F10 are disabled and their key labels cleared, so their
            ' settings dialogs cannot be opened.
            If UI.ZaiFwUIUtil.CommonControl(UserContext).isSubInput Then
                uclFunction.F7Enabled = False
                uclFunction.F7KeyText = String.Empty
                uclFunction.F10Enabled = False
                uclFunction.F10KeyText = String.Empty

            End If

        End Sub

        Private Sub frmZaiFwPrintShijiBase_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
            ' Because this runs only when exclusion is in use, ReleaseExclusion releases here only
            ' after a successful registration set m_IsSelfExclusive.
            If m_UseExclusion Then ReleaseExclusion()
        End Sub

#End Region

#Region "Designer.vb コントロールが保持するオブジェクト解放"

        Private Sub frmZaiFwPrintShijiBase_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed

            ' Any exception during cleanup is swallowed, so disposal of the form continues.
            Try

                If Not myProgress Is Nothing Then myProgress.Dispose()
                myProgress = Nothing

                If Not Me.IZaiFwBaseData Is Nothing Then Me.IZaiFwBaseData.Dispose()
                Me.IZaiFwBaseData = Nothing

            Catch ex As Exception

            End Try
        End Sub

#End Region

#Region "Private Method"
        ''' <summary>
        ''' 欄外設定画面の呼び出し
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub frmZaiFwPrintShijiBase_F7KeyDown() Handles Me.F7KeyDown
            ' 欄外設定画面をモーダルで呼び出し
            Using frm As New frmZaiFwRangaiSettei
                ' The dialog receives this form's GroupCode before being shown modally, and Using
                ' disposes it once it closes.
                frm.GroupCode = GroupCode
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        End Sub

        ''' <summary>
        ''' サブシステム様参考フォント設定の取得
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub frmZaiFwPrintShijiBase_F9KeyDown() Handles Me.F9KeyDown
            'サブシステム様参考フォント設定の取得
            Me.IsOriginalFont = UI.ZaiFwUIUtil.GetOriginalFontUse(UserContext)
            '帳簿以外ならば処理実行
            If optPreview.Checked AndAlso IsOriginalFont Then
                ' The PDF button is hidden only when the preview option is checked and the
                ' original-font setting just read is on; every other combination shows it.
                PDFButtonVisible = False
            Else
                PDFButtonVisible = True
            End If
        End Sub

        ''' <summary>
        ''' カラー設定画面の呼び出し
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub frmZaiFwPrintShijiBase_F10KeyDown() Handles Me.F10KeyDown
            Dim frm As FormBase = Nothing
            ' The colour settings form is created from an assembly file name and a type name
            ' rather than a direct reference; any failure while creating or showing it is rethrown
            ' with the original as inner exception, and Finally disposes whatever was created.
            Try
                ' カラー設定画面をモーダルで呼び出し
                frm = DirectCast(InstanceUtil.CreateInstance("Zai.Ms.UI.dll", "frmZaiMsColorSettei", New Object() {}), FormBase)
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            Catch ex As Exception
                Throw New Exception("カラー設定画面の呼出しに失敗しました。", ex)
            Finally
                If frm IsNot Nothing Then
                    frm.Dispose()
                    frm = Nothing
                End If
            End Try
        End Sub

#End Region

#Region "Public Method"

        Private Sub DoCancel()

            ' Forwards the progress dialog's Cancel to ProgressCancel; the event is Protected, so
            ' only this class and derived forms can handle it.
            RaiseEvent ProgressCancel()

        End Sub

        Public Function SetExclusion() As Boolean


            ' A fresh GUID each call identifies this registration; calling SetExclusion again
            ' replaces the values that ReleaseExclusion will send.
            exParam.ExclusionGuid = Guid.NewGuid.ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            ' Example: with ExclusionFuncID "ZaiF", SubModeUseExclusionUserID True, sub-input mode
            ' on and user ID "U01", the ID becomes "ZaiFU01"; if either condition is False it
            ' stays "ZaiF".
            exParam.DetailesFuncID = m_ExclusionFuncID & If(SubModeUseExclusionUserID AndAlso ZaiFwUIUtil.CommonControl(UserContext).isSubInput, UserContext.User.UserID, "")

            Dim ctrl As New Framework.UI.ExclusionController
            ' The lock is registered at the Komonsaki level; a False CheckResult means it could
            ' not be taken.
            Dim result As ExclusionResultData = ctrl.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Komonsaki, False)
            If result.CheckResult = False Then
                ' Any open progress dialog, such as the one OnLoad shows, is closed before the
                ' error message appears.
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                m_IsSelfExclusive = False
            Else
                m_IsSelfExclusive = True
            End If
            Return result.CheckResult

        End Function

        ''' <summary>
        ''' 排他チェック（表示制御用）
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
                                  System.ComponentModel.Browsable(False)> _
        Public Function IsValidExclusion() As Boolean

            Dim ctrl As New Framework.UI.ExclusionController
            Dim result As ExclusionResultData = ctrl.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.Komonsaki, False)
            ' Returns the inverse of CheckResult and relies on SetExclusion having filled exParam
            ' beforehand.
            Return Not result.CheckResult

        End Function

        Public Sub ReleaseExclusion()


            Dim ctrl As New Framework.UI.ExclusionController
            ' Releases when exclusion is not in use or when this form holds the lock; with
            ' exclusion in use and no successful registration, nothing is released.
            If m_UseExclusion = False OrElse m_IsSelfExclusive = True Then
                ctrl.ExclusionRelease(UserContext, exParam, True)
            End If

        End Sub

        ''' <summary>
        ''' フォームを構成するZaiFwUserControlBase内コントROLの自動検証を行う
        ''' </summary>
        ''' <returns>自動検証がTrue（正常)であればTrueを、エラーであればFalse</returns>
        ''' <remarks>フォームに含まれているZaiFwUserControlBase内コントROLが検証を行う際に利用できるメソッド。
        ''' コントローラとしての機能も有するフォームの場合、このメソッドの実行結果にかかわらず、
        ''' フォームのプロセスを進めてよいかどうかを別途判断する必要があります。</remarks>
        Overloads Function Validate() As Boolean
            ' When the active control is a ZaiFwUserControlBase, its whole subtree is checked
            ' first and base validation runs only if that passes; any other active control gets
            ' base validation alone.
            Dim result As Boolean = True
            If TypeOf (ActiveControl) Is ZaiFwUserControlBase Then
                result = OnValidate(ActiveControl, True)
                '非同期処理検証を行う場合、ActiveContorlが UserControlだとActiveになっていないため検証がされない
                '下記を実行することにより非同期処理内でも通常の検証が行われるようにする。
                If result = True Then
                    result = MyBase.Validate()
                End If
            Else
                result = MyBase.Validate()
            End If

            Return result
        End Function

        ''' <summary>
        ''' 自身の下にあるコントロール内のvalidateも実行する再帰処理
        ''' </summary>
        ''' <param name="TargetControl">検証を行う上位のコントロール</param>
        ''' <param name="isValid">下位のコントロールで検証が失敗している場合Falseになる</param>
        ''' <returns>検証結果がある場合最新の結果、ない場合、引数isValidの値</returns>
        ''' <remarks>自身の下にあるコントロール内のvalidateメソッドを実行し、全ての検証が完了してから
        ''' 以降の処理を行うために実装されています。</remarks>
        Private Function OnValidate(ByVal TargetControl As Control, ByVal isValid As Boolean) As Boolean

            ' Children are visited before the control itself, so nested user controls validate
            ' from the innermost outward.
            If TargetControl.HasChildren Then
                'コントロールの子にさらに子がある場合再帰呼び出し
                For Each Ctrl As Control In TargetControl.Controls
                    isValid = OnValidate(Ctrl, isValid)
                Next
            End If

            '前段の検証で失敗していたら、以降の検証は行わない
            If Not isValid Then Return isValid


            ' Once isValid is False, later siblings still recurse into their children but no
            ' further Validate runs; e.g. a panel holding user controls B then C: if B fails, C is
            ' skipped and the panel returns False.
            If TypeOf (TargetControl) Is ZaiFwUserControlBase Then

                Dim UserControl As ZaiFwUserControlBase = TargetControl
                'コントロールが ZaiFwUserControlBaseを継承している場合、validateを実行し結果を返す。
                Return UserControl.Validate()

            Else

                ' A plain control passes on whatever its descendants produced.
                Return isValid

            End If

        End Function

        Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
            ' The dialog opens before MyBase.OnLoad, so it stays up while Load handlers, including
            ' exclusion registration, run.
            If m_UseProgress Then
                ShowProgress("ロード", "起動中です…")
            End If
            MyBase.OnLoad(e)
            ' The form is brought forward, then CloseProgress closes the dialog; if none was
            ' opened, CloseProgress does nothing.
            Me.Activate()
            CloseProgress()
        End Sub

        ''' <summary>
        ''' プログレスバーを表示します。
        ''' </summary>
        ''' <remarks></remarks>
        Public Overloads Sub ShowProgress()
            ShowProgress(con_Title, con_Message)
        End Sub

        ''' <summary>
        ''' プログレスバーを表示します。
        ''' </summary>
        ''' <param name="Message">表示メッセージ</param>
        ''' <remarks></remarks>
        Public Overloads Sub ShowProgress(ByVal Title As String, ByVal Message As String)
            ' Each call builds a new dialog and stores it in myProgress; the start value comes
            ' from ProgressValue, while the maximum is fixed at 100 regardless of ProgressMaximum.
            myProgress = New JalnorexProgressDialog
            myProgress.Title = Title
            myProgress.Message = Message
            myProgress.TextVisible = True
            myProgress.UseWaitMessage = m_UseWaitMode
            myProgress.Maximum = 100
            myProgress.Value = m_ProgressValue
            myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
            myProgress.Show(Me)
            UIUtil.RefreshActiveForm()
        End Sub

        ''' <summary>
        ''' Unlike ShowProgress, this uses ProgressMaximum, hides the bar text by default, stays
        ''' TopMost, turns off the timer and offers a Cancel button.
        ''' </summary>
        Public Sub ShowCanceledProgress(Optional ByVal isProgressTextVisible As Boolean = False, Optional ByVal Title As String = con_Title, Optional ByVal Message As String = con_Message)
            myProgress = New JalnorexProgressDialog
            myProgress.Title = Title
            myProgress.Message = Message
            myProgress.TextVisible = isProgressTextVisible
            myProgress.UseWaitMessage = m_UseWaitMode
            myProgress.Minimum = 0
            myProgress.Maximum = m_ProgressMaximum
            myProgress.Value = m_ProgressValue
            myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
            myProgress.UseTimer = False
            myProgress.UseCancel = True
            myProgress.TopMost = True
            myProgress.Show(Me)
            ' Cancelling does not stop any work by itself; it only raises ProgressCancel through
            ' DoCancel.
            AddHandler myProgress.Cancel, AddressOf DoCancel

            UIUtil.RefreshActiveForm()
        End Sub

        ''' <summary>
        ''' プログレスバーを閉じます。
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub CloseProgress()
            ' Does nothing when no dialog is open, so IsProjectCalcErr can call it again in its
            ' Finally after closing once.
            If myProgress IsNot Nothing Then
                myProgress.Close()
                myProgress = Nothing
                Me.Activate()
            End If
        End Sub

        ''' <summary>
        ''' 月次処理が必要か判断する
        ''' </summary>
        ''' <param name="OutputToTsukisu">出力条件規定ツール月数</param>
        ''' <param name="KiKbn">基本期区分</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsProjectCalcErr(ByVal OutputToTsukisu As Integer, ByVal KiKbn As String, Optional ByVal ProjectMode As Boolean = True) As Boolean
            ' Returns True when output should stop; Finally always closes the progress dialog and
            ' refreshes, even if the calculation throws.
            Try
                Dim MessageID As String
                If ProjectMode Then
                    MessageID = "Zai_Con_ProjectCalc"
                Else
                    MessageID = "Zai_Con_ZaimuProjectCalc"
                End If

                Dim ProjectGenkaCalcLogicGW As New UI.ServiceGateway.ZaiFwPjGenkaCalcLogicGW
                Dim ProjectGenkaInfo As ZaiFwPjGenkaCalcInfoData = ProjectGenkaCalcLogicGW.GetProjectCalcInfo(UserContext)

                If KiKbn.Equals("0") Then
                    ' With KiKbn "0" the month count is shifted by 13 first; e.g. OutputToTsukisu
                    ' 3 becomes 16, so a ProjectCalcKbn of 10 triggers the calculation because 10
                    ' <= 16.
                    OutputToTsukisu = OutputToTsukisu + 13
                End If

                '値が 0 の場合は月次処理なし
                If ProjectGenkaInfo.ProjectCalcKbn <> 0 Then
                    ' The calculation runs only when ProjectCalcKbn is non-zero and not greater
                    ' than the adjusted month count.
                    If ProjectGenkaInfo.ProjectCalcKbn <= OutputToTsukisu Then
                        'メッセージ表示なしの場合はメッセージを Yes as Default として処理
                        If ProjectGenkaInfo.ProjectCalcHoho = False Then
                            If UIUtil.ShowMessage(UserContext, MessageID, "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                                ' Declining the prompt stops output in project mode; in the other
                                ' mode it returns False, so output continues without the
                                ' calculation.
                                If ProjectMode Then
                                    Return True
                                End If
                                Return False
                            End If
                            Refresh()
                        End If
                        ' The progress dialog uses the shared title with ProjectCalcMessage while
                        ' the gateway runs the calculation.
                        ShowProgress(con_Title, ProjectCalcMessage)
                        ProjectGenkaCalcLogicGW.ProjectGenkaCalc(UserContext)
                        CloseProgress()
                        Me.Refresh()
                    End If
                End If

                If ProjectMode Then
                    ' In project mode, any rows from CheckKansetsuhi open a warning list, and
                    ' output continues only if the user answers Yes there.
                    Dim ZaiCheckKansetsuhiData As CZaiCheckKansetsuhiData = ProjectGenkaCalcLogicGW.CheckKansetsuhi(UserContext)
                    If ZaiCheckKansetsuhiData IsNot Nothing AndAlso ZaiCheckKansetsuhiData.C_ZaiCheckKansetsuhi.Rows.Count > 0 Then
                        Using frm As New Zai.Fw.UI.frmZaiFwKansetsuhiWarningList
                            frm.CheckKansetsuhiData = ZaiCheckKansetsuhiData
                            If FormController.Instance.ShowDialog(frm, Me, Nothing) <> Windows.Forms.DialogResult.Yes Then
                                Return True
                            End If
                        End Using
                    End If
                End If

                Return False

            Finally
                CloseProgress()
                Me.Refresh()
            End Try

        End Function

        ''' <summary>
        ''' 出力条件で仕訳が0円のものが含まれている場合"警告文"を表示
        ''' </summary>
        ''' <param name="KiKbn">出力条件の期区分:ZaiFwConst.KiKbn_Tsuki or ZaiFwConst.KiKbn_Hanki </param>
        ''' <param name="fromTsukisu">出力条件の開始月数</param>
        ''' <param name="toTsukisu">出力条件の終了月数</param>
        ''' <returns>警告で処理を中止する場合True</returns>
        ''' <remarks></remarks>
        Public Function IsShiwakeZeroKingaku(KiKbn As ZaiFwConst.KiKbn,
                                            fromTsukisu As Integer,
                                            toTsukisu As Integer) As Boolean
            Dim gw As New UI.ServiceGateway.ZaiFwShiwakeLogicGW
            ' True is returned only when zero-amount entries exist in the month range and the user
            ' does not answer Yes; without such entries no prompt appears.
            If gw.IsShiwakeZeroKingaku(UserContext, KiKbn, fromTsukisu, toTsukisu) Then
                If UIUtil.ShowMessage(UserContext, "Zai_Con_OutputZeroYenDenpyoAri", "", "", "", "", "", "") <> DialogResult.Yes Then
                    Return True
                End If
            End If
            Return False
        End Function

        Private Const ProjectCalcTitle As String = "処理中....."
        Private Const ProjectCalcMessage As String = "原価計算処理中です。" & vbCrLf & "しばらくお待ちください。"

#End Region


    End Class

End Namespace
