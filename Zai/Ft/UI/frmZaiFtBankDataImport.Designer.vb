<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtBankDataImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblKikan As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblAccount As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKikanValue As Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInput As Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl
    Friend WithEvents lblAccountName As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKikan = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblAccount = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKikanValue = New Framework.UI.JalnorexLabel()
        Me.lblAccountName = New Framework.UI.JalnorexLabel()
        Me.uclShiwakeInput = New Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "取込"
        Me.uclBaseFunction.F5KeyText = "マッピング登録"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 1
        Me.btnBaseAffirmation.Text = "取込"
        '
        'lblKikan
        '
        Me.lblKikan.Location = New System.Drawing.Point(12, 42)
        Me.lblKikan.Name = "lblKikan"
        Me.lblKikan.Size = New System.Drawing.Size(104, 24)
        Me.lblKikan.TabIndex = 91
        Me.lblKikan.TabStop = False
        Me.lblKikan.Text = "期間"
        '
        'lblAccount
        '
        Me.lblAccount.Location = New System.Drawing.Point(12, 72)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(104, 24)
        Me.lblAccount.TabIndex = 92
        Me.lblAccount.TabStop = False
        Me.lblAccount.Text = "金融機関"
        '
        'lblKikanValue
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKikanValue.Appearance = Appearance1
        Me.lblKikanValue.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKikanValue.Location = New System.Drawing.Point(122, 44)
        Me.lblKikanValue.Name = "lblKikanValue"
        Me.lblKikanValue.Size = New System.Drawing.Size(450, 20)
        Me.lblKikanValue.TabIndex = 93
        Me.lblKikanValue.Text = "平成 30 年  4 月  1 日 ～ 平成 30 年  4 月 30 日"
        '
        'lblAccountName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblAccountName.Appearance = Appearance2
        Me.lblAccountName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAccountName.Location = New System.Drawing.Point(122, 73)
        Me.lblAccountName.Name = "lblAccountName"
        Me.lblAccountName.Size = New System.Drawing.Size(876, 18)
        Me.lblAccountName.TabIndex = 94
        Me.lblAccountName.Text = "○○○銀行 ○○支店 普通 xxxxxx123"
        '
        'uclShiwakeInput
        '
        Me.uclShiwakeInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.uclShiwakeInput.FintechYosoReverseConvertReceiptData = Nothing
        Me.uclShiwakeInput.FunctionControl = Nothing
        Me.uclShiwakeInput.IndustryType = ""
        Me.uclShiwakeInput.Location = New System.Drawing.Point(5, 101)
        Me.uclShiwakeInput.Mode = Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl.ModeType.Gonzo
        Me.uclShiwakeInput.Name = "uclShiwakeInput"
        Me.uclShiwakeInput.ShiwakeData = Nothing
        Me.uclShiwakeInput.Size = New System.Drawing.Size(1006, 452)
        Me.uclShiwakeInput.TabIndex = 0
        '
        'frmZaiFtBankDataImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclShiwakeInput)
        Me.Controls.Add(Me.lblAccountName)
        Me.Controls.Add(Me.lblKikanValue)
        Me.Controls.Add(Me.lblAccount)
        Me.Controls.Add(Me.lblKikan)
        Me.Name = "frmZaiFtBankDataImport"
        Me.Text = "銀行・カードデータ取込処理"
        Me.Controls.SetChildIndex(Me.lblKikan, 0)
        Me.Controls.SetChildIndex(Me.lblAccount, 0)
        Me.Controls.SetChildIndex(Me.lblKikanValue, 0)
        Me.Controls.SetChildIndex(Me.lblAccountName, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeInput, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
