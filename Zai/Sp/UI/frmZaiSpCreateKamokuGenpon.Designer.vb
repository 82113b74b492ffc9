Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Partial Class frmZaiSpCreateKamokuGenpon
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If (disposing AndAlso components IsNot Nothing) Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Friend WithEvents lblCreatKamoku As Framework.UI.JalnorexLabel
	Friend WithEvents gpbInyoMoto As Framework.UI.JalnorexGroupBox
	Friend WithEvents lblInyoMoto1 As Framework.UI.JalnorexLabel
	Friend WithEvents btnReference1 As Framework.UI.JalnorexButton
	Friend WithEvents lblInyoMoto2 As Framework.UI.JalnorexLabel
	Friend WithEvents txtKomonsakiName As Framework.UI.JalnorexTextEditor
	Friend WithEvents lblInyoMoto5 As Framework.UI.JalnorexLabel
	Friend WithEvents lblInyoMoto6 As Framework.UI.JalnorexLabel
	Friend WithEvents gpbInyoSaki As Framework.UI.JalnorexGroupBox
	Friend WithEvents lblInyoSaki3 As Framework.UI.JalnorexLabel
	Friend WithEvents gpbExplanation As Framework.UI.JalnorexGroupBox
	Friend WithEvents gpbExplanation1 As Framework.UI.JalnorexLabel
	Friend WithEvents gpbExplanation2 As Framework.UI.JalnorexLabel
	Friend WithEvents txtKomonsakiNumber As Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtKamokuName As Framework.UI.JalnorexTextEditor
	Friend WithEvents gpbExplanation3 As Framework.UI.JalnorexLabel

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblCreatKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbInyoMoto = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblInyoMoto6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInyoMoto5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKomonsakiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblInyoMoto2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnReference1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblInyoMoto1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKomonsakiNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.gpbInyoSaki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblInyoSaki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbExplanation = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.gpbExplanation3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbExplanation2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbExplanation1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbInyoMoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoMoto.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbInyoSaki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoSaki.SuspendLayout()
        CType(Me.txtKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbExplanation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbExplanation.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.GyomuName = "科目体系原本作成処理"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        Me.uclBaseHeader.TabIndex = 100
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 100
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.TabIndex = 100
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 100
        '
        'lblCreatKamoku
        '
        Me.lblCreatKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCreatKamoku.Location = New System.Drawing.Point(24, 56)
        Me.lblCreatKamoku.Name = "lblCreatKamoku"
        Me.lblCreatKamoku.Size = New System.Drawing.Size(168, 16)
        Me.lblCreatKamoku.TabIndex = 100
        Me.lblCreatKamoku.Text = "科目体系原本作成処理"
        '
        'gpbInyoMoto
        '
        Me.gpbInyoMoto.Controls.Add(Me.lblInyoMoto6)
        Me.gpbInyoMoto.Controls.Add(Me.lblInyoMoto5)
        Me.gpbInyoMoto.Controls.Add(Me.txtKomonsakiName)
        Me.gpbInyoMoto.Controls.Add(Me.lblInyoMoto2)
        Me.gpbInyoMoto.Controls.Add(Me.btnReference1)
        Me.gpbInyoMoto.Controls.Add(Me.lblInyoMoto1)
        Me.gpbInyoMoto.Controls.Add(Me.txtKomonsakiNumber)
        Me.gpbInyoMoto.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoMoto.HeaderAppearance = Appearance1
        Me.gpbInyoMoto.Location = New System.Drawing.Point(40, 88)
        Me.gpbInyoMoto.Name = "gpbInyoMoto"
        Me.gpbInyoMoto.Size = New System.Drawing.Size(888, 96)
        Me.gpbInyoMoto.TabIndex = 1
        Me.gpbInyoMoto.Text = "引用元"
        '
        'lblInyoMoto6
        '
        Me.lblInyoMoto6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInyoMoto6.Location = New System.Drawing.Point(360, 64)
        Me.lblInyoMoto6.Name = "lblInyoMoto6"
        Me.lblInyoMoto6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInyoMoto6.Size = New System.Drawing.Size(320, 16)
        Me.lblInyoMoto6.TabIndex = 100
        '
        'lblInyoMoto5
        '
        Me.lblInyoMoto5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInyoMoto5.Location = New System.Drawing.Point(232, 64)
        Me.lblInyoMoto5.Name = "lblInyoMoto5"
        Me.lblInyoMoto5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInyoMoto5.Size = New System.Drawing.Size(120, 16)
        Me.lblInyoMoto5.TabIndex = 100
        Me.lblInyoMoto5.Text = "科目体系名称："
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKomonsakiName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKomonsakiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiName.Location = New System.Drawing.Point(360, 28)
        Me.txtKomonsakiName.Name = "txtKomonsakiName"
        Me.txtKomonsakiName.ReadOnly = True
        Me.txtKomonsakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusMoveNext, GrapeCity.Win.Input.KeyActions.FocusMovePrevious})
        Me.txtKomonsakiName.Size = New System.Drawing.Size(344, 20)
        Me.txtKomonsakiName.TabIndex = 100
        Me.txtKomonsakiName.TabStop = False
        '
        'lblInyoMoto2
        '
        Me.lblInyoMoto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInyoMoto2.Location = New System.Drawing.Point(232, 32)
        Me.lblInyoMoto2.Name = "lblInyoMoto2"
        Me.lblInyoMoto2.Size = New System.Drawing.Size(120, 16)
        Me.lblInyoMoto2.TabIndex = 100
        Me.lblInyoMoto2.Text = "顧問先名称　："
        '
        'btnReference1
        '
        Me.btnReference1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReference1.ExecuteEnterClick = False
        Me.btnReference1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReference1.Location = New System.Drawing.Point(154, 26)
        Me.btnReference1.Name = "btnReference1"
        Me.btnReference1.Size = New System.Drawing.Size(48, 24)
        Me.btnReference1.TabIndex = 2
        Me.btnReference1.Text = "参考"
        Me.btnReference1.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'lblInyoMoto1
        '
        Me.lblInyoMoto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInyoMoto1.Location = New System.Drawing.Point(16, 32)
        Me.lblInyoMoto1.Name = "lblInyoMoto1"
        Me.lblInyoMoto1.Size = New System.Drawing.Size(88, 16)
        Me.lblInyoMoto1.TabIndex = 100
        Me.lblInyoMoto1.Text = "顧問先№："
        '
        'txtKomonsakiNumber
        '
        Me.txtKomonsakiNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKomonsakiNumber.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtKomonsakiNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00000", "", "", "-", "", "0", "")
        Me.txtKomonsakiNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("####0", "", "", "-", "", "0", "")
        Me.txtKomonsakiNumber.Location = New System.Drawing.Point(104, 28)
        Me.txtKomonsakiNumber.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtKomonsakiNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKomonsakiNumber.Name = "txtKomonsakiNumber"
        Me.txtKomonsakiNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.FocusMoveNext, GrapeCity.Win.Input.KeyActions.FocusMovePrevious})
        Me.txtKomonsakiNumber.Size = New System.Drawing.Size(48, 20)
        Me.txtKomonsakiNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiNumber.TabIndex = 1
        Me.txtKomonsakiNumber.Value = Nothing
        '
        'gpbInyoSaki
        '
        Me.gpbInyoSaki.Controls.Add(Me.txtKamokuName)
        Me.gpbInyoSaki.Controls.Add(Me.lblInyoSaki3)
        Me.gpbInyoSaki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoSaki.HeaderAppearance = Appearance24
        Me.gpbInyoSaki.Location = New System.Drawing.Point(40, 224)
        Me.gpbInyoSaki.Name = "gpbInyoSaki"
        Me.gpbInyoSaki.Size = New System.Drawing.Size(888, 64)
        Me.gpbInyoSaki.TabIndex = 3
        Me.gpbInyoSaki.Text = "引用先"
        '
        'txtKamokuName
        '
        Me.txtKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKamokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKamokuName.Location = New System.Drawing.Point(136, 28)
        Me.txtKamokuName.MaxLength = 30
        Me.txtKamokuName.Name = "txtKamokuName"
        Me.txtKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusMoveNext, GrapeCity.Win.Input.KeyActions.FocusMovePrevious})
        Me.txtKamokuName.Size = New System.Drawing.Size(288, 20)
        Me.txtKamokuName.TabIndex = 3
        '
        'lblInyoSaki3
        '
        Me.lblInyoSaki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInyoSaki3.Location = New System.Drawing.Point(16, 30)
        Me.lblInyoSaki3.Name = "lblInyoSaki3"
        Me.lblInyoSaki3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInyoSaki3.Size = New System.Drawing.Size(120, 16)
        Me.lblInyoSaki3.TabIndex = 100
        Me.lblInyoSaki3.Text = "科目体系名称："
        '
        'gpbExplanation
        '
        Me.gpbExplanation.Controls.Add(Me.gpbExplanation3)
        Me.gpbExplanation.Controls.Add(Me.gpbExplanation2)
        Me.gpbExplanation.Controls.Add(Me.gpbExplanation1)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbExplanation.HeaderAppearance = Appearance2
        Me.gpbExplanation.Location = New System.Drawing.Point(40, 456)
        Me.gpbExplanation.Name = "gpbExplanation"
        Me.gpbExplanation.Size = New System.Drawing.Size(888, 80)
        Me.gpbExplanation.TabIndex = 100
        '
        'gpbExplanation3
        '
        Me.gpbExplanation3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gpbExplanation3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbExplanation3.Location = New System.Drawing.Point(10, 52)
        Me.gpbExplanation3.Name = "gpbExplanation3"
        Me.gpbExplanation3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gpbExplanation3.Size = New System.Drawing.Size(870, 16)
        Me.gpbExplanation3.TabIndex = 13
        Me.gpbExplanation3.Text = "以上の設定後、確認ボタンを押してください。科目体系原本作成処理がおこなわれます。"
        '
        'gpbExplanation2
        '
        Me.gpbExplanation2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbExplanation2.Location = New System.Drawing.Point(10, 32)
        Me.gpbExplanation2.Name = "gpbExplanation2"
        Me.gpbExplanation2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gpbExplanation2.Size = New System.Drawing.Size(870, 16)
        Me.gpbExplanation2.TabIndex = 12
        Me.gpbExplanation2.Text = "引用する顧問先№を指定してから引用先の科目体系名称を指定してください。自動で科目体系一覧の末尾に追加されます。"
        '
        'gpbExplanation1
        '
        Me.gpbExplanation1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbExplanation1.Location = New System.Drawing.Point(10, 12)
        Me.gpbExplanation1.Name = "gpbExplanation1"
        Me.gpbExplanation1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gpbExplanation1.Size = New System.Drawing.Size(870, 16)
        Me.gpbExplanation1.TabIndex = 11
        Me.gpbExplanation1.Text = "本画面は、顧問先データから科目体系原本を作成します。"
        '
        'frmZaiSpCreateKamokuGenpon
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbExplanation)
        Me.Controls.Add(Me.gpbInyoMoto)
        Me.Controls.Add(Me.lblCreatKamoku)
        Me.Controls.Add(Me.gpbInyoSaki)
        Me.ExclusionFuncID = "ZaiC"
        Me.Name = "frmZaiSpCreateKamokuGenpon"
        Me.Text = "科目体系原本作成処理"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.gpbInyoSaki, 0)
        Me.Controls.SetChildIndex(Me.lblCreatKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbInyoMoto, 0)
        Me.Controls.SetChildIndex(Me.gpbExplanation, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbInyoMoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoMoto.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbInyoSaki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoSaki.ResumeLayout(False)
        CType(Me.txtKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbExplanation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbExplanation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
