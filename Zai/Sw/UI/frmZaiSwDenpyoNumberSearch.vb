' Lets the user jump to a voucher by entering a month and a voucher number, then hands the lookup
' to the form that owns this dialog. The caller sets KiKbn, FromTsuki, FromTsukisu and ToTsukisu
' before the form loads. Load pushes the first two into the month control, and OK checks the
' control's month count against the last two, inclusive. On OK, the owner resolves the number to
' internal voucher IDs and opens its input area at the first one. Four owner form types are
' recognised; with any other owner, or none, the dialog just closes without navigating.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

<Framework.Library.Attribute.ClassVersion("1.4.0")> Public Class frmZaiSwDenpyoNumberSearch

    Private m_KiKbn As ZaiFwConst.KiKbn         '期区分
    ''' <summary>
    ''' Month shown in the month control when the form loads; it is read only once, in Load.
    ''' </summary>
    Private m_FromTsuki As Integer              '開始月
    ''' <summary>
    ''' Lowest month count OK accepts; the check is inclusive.
    ''' </summary>
    Private m_FromTsukisu As Integer            '開始月数
    ''' <summary>
    ''' Highest month count OK accepts; the check is inclusive.
    ''' </summary>
    Private m_ToTsukisu As Integer              '終了月数

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The properties are read once here, so setting them after the form has loaded does not change
    ''' the month control.
    ''' </summary>
    Private Sub frmZaiSwDenpyoNumberSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '初期表示
            uclShiteiTsuki.KiKbn = Me.KiKbn
            uclShiteiTsuki.DBValue = FromTsuki

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' A failed load closes the dialog, so the user never sees a half-initialised form.
            Me.CloseMe()
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' A null Owner gives Nothing, which matches no type test below, so the dialog closes
            ' without navigating. An owner that is not a FormBase throws here, and the Catch at
            ' the end reports it.
            Dim fwd As FormBase = CType(Me.Owner, FormBase)

            '入力チェック
            uclShiteiTsuki.ClearError()                                        '【指定月】
            txtDenpyoNumber.ClearError()                                       '【伝票番号】

            ' The month count is read before the null check because the range test needs it. With
            ' FromTsukisu 1 and ToTsukisu 12, a count of 13 is rejected but 1 and 12 are accepted.
            Dim Tsukisu As Integer = uclShiteiTsuki.GetTsukisu
            If uclShiteiTsuki.Value Is Nothing Then                            '【指定月】
                uclShiteiTsuki.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
                uclShiteiTsuki.Focus()
                Exit Sub
            ElseIf Tsukisu < Me.FromTsukisu OrElse Me.ToTsukisu < Tsukisu Then  '指定された月数が処理月範囲外の場合
                uclShiteiTsuki.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                uclShiteiTsuki.Focus()
                Exit Sub
            End If
            ' Only an empty display text is rejected here; a number that exists nowhere is caught
            ' after the owner's lookup, with the same message.
            If txtDenpyoNumber.DisplayText.Equals(String.Empty) Then            '【伝票番号】
                txtDenpyoNumber.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberSearch", "", "", "", "", "", "")
                txtDenpyoNumber.Focus()
                Exit Sub
            End If
            ' An empty array from the owner means the number was not found for that month count;
            ' otherwise only element 0 is used.
            Dim DenpyoNaibuIDs As Integer()
            ' 入力エリアへ遷移する
            If TypeOf fwd Is UI.frmZaiSwZaimu2Input Then
                '■財務2入力の場合
                Dim ZaiFwZaimu2Input As UI.frmZaiSwZaimu2Input = CType(fwd, UI.frmZaiSwZaimu2Input)
                ' The number is converted with CType. A value that cannot become an Integer throws
                ' into the Catch, and the dialog stays open.
                DenpyoNaibuIDs = ZaiFwZaimu2Input.GetDenpyoNaibuID(CType(txtDenpyoNumber.Value, Integer), Tsukisu)
                If DenpyoNaibuIDs.Length = 0 Then
                    '伝票内部ID取得ができない場合
                    txtDenpyoNumber.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberSearch", "", "", "", "", "", "")
                    txtDenpyoNumber.Focus()
                    Exit Sub
                End If
                ' Any further IDs in the array are ignored; navigation always goes to the first.
                ZaiFwZaimu2Input.ShowInputArea(DenpyoNaibuIDs(0))
            ElseIf TypeOf fwd Is UI.frmZaiSwSuitochoInput Then
                '■推移帳入力の場合
                Dim ZaiFwSuitochoInput As UI.frmZaiSwSuitochoInput = CType(fwd, UI.frmZaiSwSuitochoInput)
                DenpyoNaibuIDs = ZaiFwSuitochoInput.GetDenpyoNaibuID(CType(txtDenpyoNumber.Value, Integer), Tsukisu)
                If DenpyoNaibuIDs.Length = 0 Then
                    '伝票内部ID取得ができない場合
                    txtDenpyoNumber.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberSearch", "", "", "", "", "", "")
                    txtDenpyoNumber.Focus()
                    Exit Sub
                End If
                ZaiFwSuitochoInput.ShowInputArea(DenpyoNaibuIDs(0))
            ElseIf TypeOf fwd Is UI.frmZaiSwVerify Then
                '■検証の場合
                Dim ZaiFwVerify As UI.frmZaiSwVerify = CType(fwd, UI.frmZaiSwVerify)
                DenpyoNaibuIDs = ZaiFwVerify.GetDenpyoNaibuID(CType(txtDenpyoNumber.Value, Integer), Tsukisu)
                If DenpyoNaibuIDs.Length = 0 Then
                    '伝票内部ID取得ができない場合
                    txtDenpyoNumber.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberSearch", "", "", "", "", "", "")
                    txtDenpyoNumber.Focus()
                    Exit Sub
                End If
                ZaiFwVerify.ShowInputArea(DenpyoNaibuIDs(0))
            ElseIf TypeOf fwd Is UI.frmZaiSwFurikaeDenpyoInput Then
                '■振替伝票入力の場合
                Dim ZaiFwFurikaeDenpyoInput As UI.frmZaiSwFurikaeDenpyoInput = CType(fwd, UI.frmZaiSwFurikaeDenpyoInput)
                DenpyoNaibuIDs = ZaiFwFurikaeDenpyoInput.GetDenpyoNaibuID(CType(txtDenpyoNumber.Value, Integer), Tsukisu)
                If DenpyoNaibuIDs.Length = 0 Then
                    '伝票内部ID取得ができない場合
                    txtDenpyoNumber.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberSearch", "", "", "", "", "", "")
                    txtDenpyoNumber.Focus()
                    Exit Sub
                End If
                ZaiFwFurikaeDenpyoInput.ShowInputArea(DenpyoNaibuIDs(0))
            End If
            ' Reached after a successful jump, or when the owner is none of the four types.
            Me.Close()

        Catch ex As Exception
            ' The dialog is not closed here, so the user can correct the input and try OK again.
            UIUtil.ShowErrorMessage("ＯＫボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' Cancel closes without validating input or calling the owner.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclShiteiTsuki_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uclShiteiTsuki.KeyDown
        Try
            ' Only Shift+F2 and Shift+F3 are handled; every other key is left to the control's own
            ' handling.
            If e.KeyCode = Keys.F2 AndAlso e.Shift = True Then
                '期首の時にShift+F2が押下されたら、期末の月にする
                uclShiteiTsuki.PageScroll(True)
            ElseIf e.KeyCode = Keys.F3 AndAlso e.Shift = True Then
                '期末の時にShift+F3が押下されたら、期首の月にする
                uclShiteiTsuki.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("指定月でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "プロパティ"

    ''' <summary>
    ''' 期区分を設定・取得します。
    ''' </summary>
    ''' <value>期区分</value>
    ''' <returns>期区分</returns>
    ''' <remarks>期区分を設定・取得します。</remarks>
    Friend Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' Passed to the month control in Load before DBValue is assigned.
            Return m_KiKbn
        End Get
        Set(ByVal value As ZaiFwConst.KiKbn)
            m_KiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 期首指定月を設定・取得します。
    ''' </summary>
    ''' <value>期首指定月</value>
    ''' <returns>期首指定月</returns>
    ''' <remarks>期首指定月を設定・取得します。</remarks>
    Friend Property FromTsuki() As Integer
        Get
            ' The owner sets this before showing the dialog; Load copies it into
            ' uclShiteiTsuki.DBValue.
            Return m_FromTsuki
        End Get
        Set(ByVal value As Integer)
            m_FromTsuki = value
        End Set
    End Property

    ''' <summary>
    ''' 期首指定月を設定・取得します。
    ''' </summary>
    ''' <value>期首指定月</value>
    ''' <returns>期首指定月</returns>
    ''' <remarks>期首指定月を設定・取得します。</remarks>
    Friend Property FromTsukisu() As Integer
        Get
            ' btnOK_Click compares this against GetTsukisu; smaller counts are rejected with
            ' Zai_Err_SyoriTsukiHanni.
            Return m_FromTsukisu
        End Get
        Set(ByVal value As Integer)
            m_FromTsukisu = value
        End Set
    End Property

    ''' <summary>
    ''' 期末指定月を設定・取得します。
    ''' </summary>
    ''' <value>期末指定月</value>
    ''' <returns>期末指定月</returns>
    ''' <remarks>期末指定月を設定・取得します。</remarks>
    Friend Property ToTsukisu() As Integer
        Get
            ' btnOK_Click rejects any month count greater than this value.
            Return m_ToTsukisu
        End Get
        Set(ByVal value As Integer)
            m_ToTsukisu = value
        End Set
    End Property
#End Region

End Class
