<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtSharedImportShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblSelectDate = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblTorikomiKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboSelectDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclTorikomiKikanFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.uclTorikomiKikanTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblTorikomiKikanTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlSelectStorage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlTorikomiKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel()
        Me.pnlAutoOCR = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.chkAutoOCR = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblAutoOCR = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlDataClass = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlDataClassCheckbox = New Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel()
        Me.chkReceipt = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkInvoice = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkCredit = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkPassbook = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkReceivableDeposit = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkDepositCancell = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.lblDataClass = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKamokuCandidates = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKamokuCandidates = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.chkKamokuCandidates = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        CType(Me.cboSelectDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSelectStorage.SuspendLayout()
        Me.pnlTorikomiKikan.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlAutoOCR.SuspendLayout()
        CType(Me.chkAutoOCR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDataClass.SuspendLayout()
        Me.pnlDataClassCheckbox.SuspendLayout()
        CType(Me.chkReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCredit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPassbook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReceivableDeposit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDepositCancell, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKamokuCandidates.SuspendLayout()
        CType(Me.chkKamokuCandidates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(376, 251)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(480, 251)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSelectDate
        '
        Me.lblSelectDate.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSelectDate.Location = New System.Drawing.Point(2, 2)
        Me.lblSelectDate.Name = "lblSelectDate"
        Me.lblSelectDate.Size = New System.Drawing.Size(292, 20)
        Me.lblSelectDate.TabIndex = 0
        Me.lblSelectDate.TabStop = False
        Me.lblSelectDate.Text = "取り込むスマート・ストレージを選択してください"
        '
        'lblTorikomiKikan
        '
        Me.lblTorikomiKikan.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikomiKikan.Location = New System.Drawing.Point(2, 2)
        Me.lblTorikomiKikan.Name = "lblTorikomiKikan"
        Me.lblTorikomiKikan.Size = New System.Drawing.Size(241, 20)
        Me.lblTorikomiKikan.TabIndex = 2
        Me.lblTorikomiKikan.TabStop = False
        Me.lblTorikomiKikan.Text = "取り込む期間を指定してください"
        '
        'cboSelectDate
        '
        Me.cboSelectDate.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboSelectDate.DescriptionAutoFit = False
        Me.cboSelectDate.DescriptionWidth = 274
        Me.cboSelectDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSelectDate.DropDownWidth = 350
        Me.cboSelectDate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSelectDate.ImageWidth = 0
        Me.cboSelectDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSelectDate.ListBoxStyle = CType(4, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboSelectDate.Location = New System.Drawing.Point(74, 25)
        Me.cboSelectDate.MaxLength = 20
        Me.cboSelectDate.MenuCenterEnabled = True
        Me.cboSelectDate.MenuLeftEnabled = True
        Me.cboSelectDate.MenuRightEnabled = True
        Me.cboSelectDate.Name = "cboSelectDate"
        Me.cboSelectDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboSelectDate.Size = New System.Drawing.Size(349, 20)
        Me.cboSelectDate.TabIndex = 0
        Me.cboSelectDate.Value = ""
        '
        'uclTorikomiKikanFrom
        '
        Me.uclTorikomiKikanFrom.Day = 0
        Me.uclTorikomiKikanFrom.DefaultEra = CType(2, Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting)
        Me.uclTorikomiKikanFrom.DefaultValue = New Date(CType(0, Long))
        Me.uclTorikomiKikanFrom.Era = "令和"
        Me.uclTorikomiKikanFrom.EraNumber = 5
        Me.uclTorikomiKikanFrom.EraRangeDate = New Date(CType(0, Long))
        Me.uclTorikomiKikanFrom.EraSetting = True
        Me.uclTorikomiKikanFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTorikomiKikanFrom.Location = New System.Drawing.Point(74, 26)
        Me.uclTorikomiKikanFrom.Month = 0
        Me.uclTorikomiKikanFrom.Name = "uclTorikomiKikanFrom"
        Me.uclTorikomiKikanFrom.Size = New System.Drawing.Size(190, 21)
        Me.uclTorikomiKikanFrom.TabIndex = 1
        Me.uclTorikomiKikanFrom.Value = New Date(CType(0, Long))
        Me.uclTorikomiKikanFrom.Year = 0
        '
        'uclTorikomiKikanTo
        '
        Me.uclTorikomiKikanTo.Day = 0
        Me.uclTorikomiKikanTo.DefaultEra = CType(2, Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting)
        Me.uclTorikomiKikanTo.DefaultValue = New Date(CType(0, Long))
        Me.uclTorikomiKikanTo.Era = "令和"
        Me.uclTorikomiKikanTo.EraNumber = 5
        Me.uclTorikomiKikanTo.EraRangeDate = New Date(CType(0, Long))
        Me.uclTorikomiKikanTo.EraSetting = True
        Me.uclTorikomiKikanTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTorikomiKikanTo.Location = New System.Drawing.Point(309, 26)
        Me.uclTorikomiKikanTo.Month = 0
        Me.uclTorikomiKikanTo.Name = "uclTorikomiKikanTo"
        Me.uclTorikomiKikanTo.Size = New System.Drawing.Size(190, 21)
        Me.uclTorikomiKikanTo.TabIndex = 2
        Me.uclTorikomiKikanTo.Value = New Date(CType(0, Long))
        Me.uclTorikomiKikanTo.Year = 0
        '
        'lblTorikomiKikanTo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTorikomiKikanTo.Appearance = Appearance1
        Me.lblTorikomiKikanTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikomiKikanTo.Location = New System.Drawing.Point(278, 28)
        Me.lblTorikomiKikanTo.Name = "lblTorikomiKikanTo"
        Me.lblTorikomiKikanTo.Size = New System.Drawing.Size(17, 20)
        Me.lblTorikomiKikanTo.TabIndex = 65
        Me.lblTorikomiKikanTo.Text = "～"
        '
        'pnlSelectStorage
        '
        Me.pnlSelectStorage.Controls.Add(Me.lblSelectDate)
        Me.pnlSelectStorage.Controls.Add(Me.cboSelectDate)
        Me.pnlSelectStorage.Location = New System.Drawing.Point(3, 3)
        Me.pnlSelectStorage.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.pnlSelectStorage.Name = "pnlSelectStorage"
        Me.pnlSelectStorage.Size = New System.Drawing.Size(551, 47)
        Me.pnlSelectStorage.TabIndex = 0
        '
        'pnlTorikomiKikan
        '
        Me.pnlTorikomiKikan.Controls.Add(Me.lblTorikomiKikan)
        Me.pnlTorikomiKikan.Controls.Add(Me.uclTorikomiKikanFrom)
        Me.pnlTorikomiKikan.Controls.Add(Me.lblTorikomiKikanTo)
        Me.pnlTorikomiKikan.Controls.Add(Me.uclTorikomiKikanTo)
        Me.pnlTorikomiKikan.Location = New System.Drawing.Point(3, 53)
        Me.pnlTorikomiKikan.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.pnlTorikomiKikan.Name = "pnlTorikomiKikan"
        Me.pnlTorikomiKikan.Size = New System.Drawing.Size(551, 50)
        Me.pnlTorikomiKikan.TabIndex = 1
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.pnlSelectStorage)
        Me.pnlMain.Controls.Add(Me.pnlTorikomiKikan)
        Me.pnlMain.Controls.Add(Me.pnlAutoOCR)
        Me.pnlMain.Controls.Add(Me.pnlDataClass)
        Me.pnlMain.Controls.Add(Me.pnlKamokuCandidates)
        Me.pnlMain.Location = New System.Drawing.Point(12, 12)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(556, 233)
        Me.pnlMain.TabIndex = 0
        '
        'pnlAutoOCR
        '
        Me.pnlAutoOCR.Controls.Add(Me.chkAutoOCR)
        Me.pnlAutoOCR.Controls.Add(Me.lblAutoOCR)
        Me.pnlAutoOCR.Location = New System.Drawing.Point(3, 103)
        Me.pnlAutoOCR.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.pnlAutoOCR.Name = "pnlAutoOCR"
        Me.pnlAutoOCR.Size = New System.Drawing.Size(551, 23)
        Me.pnlAutoOCR.TabIndex = 1
        Me.pnlAutoOCR.Visible = False
        '
        'chkAutoOCR
        '
        Appearance2.FontData.SizeInPoints = 11.0!
        Me.chkAutoOCR.Appearance = Appearance2
        Me.chkAutoOCR.AutoSize = True
        Me.chkAutoOCR.Checked = True
        Me.chkAutoOCR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoOCR.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkAutoOCR.Location = New System.Drawing.Point(190, 2)
        Me.chkAutoOCR.Name = "chkAutoOCR"
        Me.chkAutoOCR.Size = New System.Drawing.Size(278, 20)
        Me.chkAutoOCR.TabIndex = 1
        Me.chkAutoOCR.Text = "自動読取データは期間に関係なく取得する"
        '
        'lblAutoOCR
        '
        Me.lblAutoOCR.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAutoOCR.Location = New System.Drawing.Point(74, 2)
        Me.lblAutoOCR.Name = "lblAutoOCR"
        Me.lblAutoOCR.Size = New System.Drawing.Size(111, 20)
        Me.lblAutoOCR.TabIndex = 0
        Me.lblAutoOCR.TabStop = False
        Me.lblAutoOCR.Text = "自動読取データ"
        '
        'pnlDataClass
        '
        Me.pnlDataClass.Controls.Add(Me.pnlDataClassCheckbox)
        Me.pnlDataClass.Controls.Add(Me.lblDataClass)
        Me.pnlDataClass.Location = New System.Drawing.Point(3, 129)
        Me.pnlDataClass.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.pnlDataClass.Name = "pnlDataClass"
        Me.pnlDataClass.Size = New System.Drawing.Size(551, 58)
        Me.pnlDataClass.TabIndex = 2
        '
        'pnlDataClassCheckbox
        '
        Me.pnlDataClassCheckbox.Controls.Add(Me.chkReceipt)
        Me.pnlDataClassCheckbox.Controls.Add(Me.chkInvoice)
        Me.pnlDataClassCheckbox.Controls.Add(Me.chkCredit)
        Me.pnlDataClassCheckbox.Controls.Add(Me.chkPassbook)
        Me.pnlDataClassCheckbox.Controls.Add(Me.chkReceivableDeposit)
        Me.pnlDataClassCheckbox.Controls.Add(Me.chkDepositCancell)
        Me.pnlDataClassCheckbox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlDataClassCheckbox.Location = New System.Drawing.Point(71, 21)
        Me.pnlDataClassCheckbox.Name = "pnlDataClassCheckbox"
        Me.pnlDataClassCheckbox.Size = New System.Drawing.Size(477, 36)
        Me.pnlDataClassCheckbox.TabIndex = 69
        '
        'chkReceipt
        '
        Me.chkReceipt.AutoSize = True
        Me.chkReceipt.Checked = True
        Me.chkReceipt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReceipt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkReceipt.Location = New System.Drawing.Point(3, 3)
        Me.chkReceipt.Name = "chkReceipt"
        Me.chkReceipt.Size = New System.Drawing.Size(124, 20)
        Me.chkReceipt.TabIndex = 0
        Me.chkReceipt.Text = "レシート・領収書"
        '
        'chkInvoice
        '
        Me.chkInvoice.AutoSize = True
        Me.chkInvoice.Checked = True
        Me.chkInvoice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkInvoice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkInvoice.Location = New System.Drawing.Point(133, 3)
        Me.chkInvoice.Name = "chkInvoice"
        Me.chkInvoice.Size = New System.Drawing.Size(69, 20)
        Me.chkInvoice.TabIndex = 2
        Me.chkInvoice.Text = "請求書"
        '
        'chkCredit
        '
        Me.chkCredit.AutoSize = True
        Me.chkCredit.Checked = True
        Me.chkCredit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCredit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkCredit.Location = New System.Drawing.Point(208, 3)
        Me.chkCredit.Name = "chkCredit"
        Me.chkCredit.Size = New System.Drawing.Size(143, 20)
        Me.chkCredit.TabIndex = 3
        Me.chkCredit.Text = "クレジットカード明細"
        '
        'chkPassbook
        '
        Me.chkPassbook.AutoSize = True
        Me.chkPassbook.Checked = True
        Me.chkPassbook.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPassbook.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkPassbook.Location = New System.Drawing.Point(357, 3)
        Me.chkPassbook.Name = "chkPassbook"
        Me.chkPassbook.Size = New System.Drawing.Size(84, 20)
        Me.chkPassbook.TabIndex = 4
        Me.chkPassbook.Text = "通帳明細"
        '
        'chkReceivableDeposit
        '
        Me.chkReceivableDeposit.AutoSize = True
        Me.chkReceivableDeposit.Checked = True
        Me.chkReceivableDeposit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReceivableDeposit.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkReceivableDeposit.Location = New System.Drawing.Point(30, 29)
        Me.chkReceivableDeposit.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.chkReceivableDeposit.Name = "chkReceivableDeposit"
        Me.chkReceivableDeposit.Size = New System.Drawing.Size(84, 20)
        Me.chkReceivableDeposit.TabIndex = 5
        Me.chkReceivableDeposit.Text = "入金処理"
        '
        'chkDepositCancell
        '
        Me.chkDepositCancell.AutoSize = True
        Me.chkDepositCancell.Checked = True
        Me.chkDepositCancell.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDepositCancell.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkDepositCancell.Location = New System.Drawing.Point(147, 29)
        Me.chkDepositCancell.Margin = New System.Windows.Forms.Padding(30, 3, 3, 3)
        Me.chkDepositCancell.Name = "chkDepositCancell"
        Me.chkDepositCancell.Size = New System.Drawing.Size(84, 20)
        Me.chkDepositCancell.TabIndex = 6
        Me.chkDepositCancell.Text = "入金取消"
        '
        'lblDataClass
        '
        Me.lblDataClass.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDataClass.Location = New System.Drawing.Point(2, 1)
        Me.lblDataClass.Name = "lblDataClass"
        Me.lblDataClass.Size = New System.Drawing.Size(292, 20)
        Me.lblDataClass.TabIndex = 0
        Me.lblDataClass.TabStop = False
        Me.lblDataClass.Text = "取り込むデータの種類を指定してください"
        '
        'pnlKamokuCandidates
        '
        Me.pnlKamokuCandidates.Controls.Add(Me.lblKamokuCandidates)
        Me.pnlKamokuCandidates.Controls.Add(Me.chkKamokuCandidates)
        Me.pnlKamokuCandidates.Location = New System.Drawing.Point(3, 187)
        Me.pnlKamokuCandidates.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.pnlKamokuCandidates.Name = "pnlKamokuCandidates"
        Me.pnlKamokuCandidates.Size = New System.Drawing.Size(551, 44)
        Me.pnlKamokuCandidates.TabIndex = 3
        '
        'lblKamokuCandidates
        '
        Me.lblKamokuCandidates.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuCandidates.Location = New System.Drawing.Point(2, 1)
        Me.lblKamokuCandidates.Name = "lblKamokuCandidates"
        Me.lblKamokuCandidates.Size = New System.Drawing.Size(372, 20)
        Me.lblKamokuCandidates.TabIndex = 3
        Me.lblKamokuCandidates.TabStop = False
        Me.lblKamokuCandidates.Text = "マッピングに該当しない場合の設定方法を指定してください"
        '
        'chkKamokuCandidates
        '
        Appearance3.FontData.SizeInPoints = 11.0!
        Me.chkKamokuCandidates.Appearance = Appearance3
        Me.chkKamokuCandidates.AutoSize = True
        Me.chkKamokuCandidates.Checked = True
        Me.chkKamokuCandidates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKamokuCandidates.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKamokuCandidates.Location = New System.Drawing.Point(74, 21)
        Me.chkKamokuCandidates.Name = "chkKamokuCandidates"
        Me.chkKamokuCandidates.Size = New System.Drawing.Size(428, 20)
        Me.chkKamokuCandidates.TabIndex = 2
        Me.chkKamokuCandidates.Text = "相手科目に「科目候補」を設定する(通帳、クレジット明細は対象外)"
        '
        'frmZaiFtSharedImportShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(578, 291)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFtSharedImportShiji"
        Me.Text = "取込データ指定"
        CType(Me.cboSelectDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSelectStorage.ResumeLayout(False)
        Me.pnlTorikomiKikan.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlAutoOCR.ResumeLayout(False)
        Me.pnlAutoOCR.PerformLayout()
        CType(Me.chkAutoOCR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDataClass.ResumeLayout(False)
        Me.pnlDataClassCheckbox.ResumeLayout(False)
        Me.pnlDataClassCheckbox.PerformLayout()
        CType(Me.chkReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCredit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPassbook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReceivableDeposit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDepositCancell, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKamokuCandidates.ResumeLayout(False)
        Me.pnlKamokuCandidates.PerformLayout()
        CType(Me.chkKamokuCandidates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents lblSelectDate As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblTorikomiKikan As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTorikomiKikanFrom As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents uclTorikomiKikanTo As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblTorikomiKikanTo As Framework.UI.JalnorexLabel
    Friend WithEvents pnlSelectStorage As Framework.UI.JalnorexPanel
    Friend WithEvents pnlTorikomiKikan As Framework.UI.JalnorexPanel
    Friend WithEvents pnlMain As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents pnlDataClass As Framework.UI.JalnorexPanel
    Friend WithEvents lblDataClass As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlDataClassCheckbox As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents chkReceipt As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkInvoice As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkCredit As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkPassbook As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkReceivableDeposit As Framework.UI.JalnorexCheckEditor
    Private WithEvents cboSelectDate As Framework.UI.JalnorexComboEditor
    Friend WithEvents chkDepositCancell As Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlAutoOCR As Framework.UI.JalnorexPanel
    Friend WithEvents chkAutoOCR As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblAutoOCR As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkKamokuCandidates As Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlKamokuCandidates As Framework.UI.JalnorexPanel
    Friend WithEvents lblKamokuCandidates As Fw.UI.ZaiFwEqualLayoutWithColon
End Class
