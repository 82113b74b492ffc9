Partial Class frmZaiSpTekiyoInyoInfo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents uclInyoKomonsaki As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents lblKomonsakiNumber As Framework.UI.JalnorexLabel
    Private WithEvents txtKomonsakiNumber As Framework.UI.JalnorexNumericEditor
    Private WithEvents btnSelect As Framework.UI.JalnorexButton
    Private WithEvents lblKomonsakiName As Framework.UI.JalnorexLabel
    Private WithEvents txtKomonsakiName As Framework.UI.JalnorexTextEditor
    Private WithEvents uclInnyoInfo As Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents gpbTekiyo As Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHojo As Framework.UI.JalnorexGroupBox
    Friend WithEvents chkHojo As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTekiyo1 As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTekiyo0 As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTekiyo2 As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTekiyo3 As Framework.UI.JalnorexCheckEditor
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclInyoKomonsaki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtKomonsakiNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.btnSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblKomonsakiNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKomonsakiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtKomonsakiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclInnyoInfo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkTekiyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTekiyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTekiyo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.chkTekiyo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.gpbHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        CType(Me.txtKomonsakiNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTekiyo.SuspendLayout()
        CType(Me.chkTekiyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTekiyo0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTekiyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTekiyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbHojo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojo.SuspendLayout()
        CType(Me.chkHojo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'uclInyoKomonsaki
        '
        Me.uclInyoKomonsaki.Location = New System.Drawing.Point(48, 88)
        Me.uclInyoKomonsaki.Name = "uclInyoKomonsaki"
        Me.uclInyoKomonsaki.Size = New System.Drawing.Size(110, 20)
        Me.uclInyoKomonsaki.TabIndex = 0
        Me.uclInyoKomonsaki.TabStop = False
        Me.uclInyoKomonsaki.Text = "引用顧問先"
        '
        'txtKomonsakiNumber
        '
        Me.txtKomonsakiNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKomonsakiNumber.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKomonsakiNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00000", "", "", "-", "", "0", "")
        Me.txtKomonsakiNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#####", "", "", "-", "", "0", "")
        Me.txtKomonsakiNumber.Location = New System.Drawing.Point(264, 88)
        Me.txtKomonsakiNumber.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtKomonsakiNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKomonsakiNumber.Name = "txtKomonsakiNumber"
        Me.txtKomonsakiNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKomonsakiNumber.Size = New System.Drawing.Size(45, 20)
        Me.txtKomonsakiNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiNumber.TabIndex = 0
        Me.txtKomonsakiNumber.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKomonsakiNumber.Value = Nothing
        Me.txtKomonsakiNumber.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'btnSelect
        '
        Me.btnSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSelect.ExecuteEnterClick = False
        Me.btnSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSelect.Location = New System.Drawing.Point(328, 80)
        Me.btnSelect.MoveShiftEnter = True
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(88, 32)
        Me.btnSelect.TabIndex = 1
        Me.btnSelect.Text = "選択"
        Me.btnSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKomonsakiNumber
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKomonsakiNumber.Appearance = Appearance4
        Me.lblKomonsakiNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiNumber.JustifyFull = True
        Me.lblKomonsakiNumber.Location = New System.Drawing.Point(184, 88)
        Me.lblKomonsakiNumber.Name = "lblKomonsakiNumber"
        Me.lblKomonsakiNumber.Size = New System.Drawing.Size(70, 20)
        Me.lblKomonsakiNumber.TabIndex = 0
        Me.lblKomonsakiNumber.Text = "顧問先№"
        '
        'lblKomonsakiName
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKomonsakiName.Appearance = Appearance5
        Me.lblKomonsakiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiName.JustifyFull = True
        Me.lblKomonsakiName.Location = New System.Drawing.Point(448, 88)
        Me.lblKomonsakiName.Name = "lblKomonsakiName"
        Me.lblKomonsakiName.Size = New System.Drawing.Size(88, 20)
        Me.lblKomonsakiName.TabIndex = 65
        Me.lblKomonsakiName.Text = "顧問先名称"
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKomonsakiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiName.Location = New System.Drawing.Point(544, 88)
        Me.txtKomonsakiName.Name = "txtKomonsakiName"
        Me.txtKomonsakiName.ReadOnly = True
        Me.txtKomonsakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKomonsakiName.Size = New System.Drawing.Size(325, 20)
        Me.txtKomonsakiName.TabIndex = 0
        Me.txtKomonsakiName.TabStop = False
        Me.txtKomonsakiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclInnyoInfo
        '
        Me.uclInnyoInfo.Location = New System.Drawing.Point(48, 144)
        Me.uclInnyoInfo.Name = "uclInnyoInfo"
        Me.uclInnyoInfo.Size = New System.Drawing.Size(110, 20)
        Me.uclInnyoInfo.TabIndex = 0
        Me.uclInnyoInfo.TabStop = False
        Me.uclInnyoInfo.Text = "引用情報"
        '
        'gpbTekiyo
        '
        Me.gpbTekiyo.Controls.Add(Me.chkTekiyo1)
        Me.gpbTekiyo.Controls.Add(Me.chkTekiyo0)
        Me.gpbTekiyo.Controls.Add(Me.chkTekiyo2)
        Me.gpbTekiyo.Controls.Add(Me.chkTekiyo3)
        Me.gpbTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbTekiyo.HeaderAppearance = Appearance1
        Me.gpbTekiyo.Location = New System.Drawing.Point(184, 144)
        Me.gpbTekiyo.Name = "gpbTekiyo"
        Me.gpbTekiyo.Size = New System.Drawing.Size(154, 135)
        Me.gpbTekiyo.TabIndex = 3
        Me.gpbTekiyo.Text = "摘要情報"
        '
        'chkTekiyo1
        '
        Me.chkTekiyo1.Checked = True
        Me.chkTekiyo1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTekiyo1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTekiyo1.Location = New System.Drawing.Point(16, 50)
        Me.chkTekiyo1.Name = "chkTekiyo1"
        Me.chkTekiyo1.Size = New System.Drawing.Size(110, 20)
        Me.chkTekiyo1.TabIndex = 1
        Me.chkTekiyo1.Text = "キー摘要情報"
        '
        'chkTekiyo0
        '
        Me.chkTekiyo0.Checked = True
        Me.chkTekiyo0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTekiyo0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTekiyo0.Location = New System.Drawing.Point(16, 24)
        Me.chkTekiyo0.Name = "chkTekiyo0"
        Me.chkTekiyo0.Size = New System.Drawing.Size(115, 20)
        Me.chkTekiyo0.TabIndex = 0
        Me.chkTekiyo0.Text = "連想摘要情報"
        '
        'chkTekiyo2
        '
        Me.chkTekiyo2.Checked = True
        Me.chkTekiyo2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTekiyo2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTekiyo2.Location = New System.Drawing.Point(16, 76)
        Me.chkTekiyo2.Name = "chkTekiyo2"
        Me.chkTekiyo2.Size = New System.Drawing.Size(119, 20)
        Me.chkTekiyo2.TabIndex = 2
        Me.chkTekiyo2.Text = "コード摘要情報"
        '
        'chkTekiyo3
        '
        Me.chkTekiyo3.Checked = True
        Me.chkTekiyo3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTekiyo3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTekiyo3.Location = New System.Drawing.Point(16, 102)
        Me.chkTekiyo3.Name = "chkTekiyo3"
        Me.chkTekiyo3.Size = New System.Drawing.Size(115, 20)
        Me.chkTekiyo3.TabIndex = 3
        Me.chkTekiyo3.Text = "仕訳辞書情報"
        '
        'gpbHojo
        '
        Me.gpbHojo.Controls.Add(Me.chkHojo)
        Me.gpbHojo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojo.HeaderAppearance = Appearance2
        Me.gpbHojo.Location = New System.Drawing.Point(184, 288)
        Me.gpbHojo.Name = "gpbHojo"
        Me.gpbHojo.Size = New System.Drawing.Size(154, 56)
        Me.gpbHojo.TabIndex = 4
        Me.gpbHojo.Text = "補助情報"
        '
        'chkHojo
        '
        Me.chkHojo.Checked = True
        Me.chkHojo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHojo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkHojo.Location = New System.Drawing.Point(16, 24)
        Me.chkHojo.Name = "chkHojo"
        Me.chkHojo.Size = New System.Drawing.Size(115, 20)
        Me.chkHojo.TabIndex = 0
        Me.chkHojo.Text = "補助情報"
        '
        'frmZaiSpTekiyoInyoInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbHojo)
        Me.Controls.Add(Me.gpbTekiyo)
        Me.Controls.Add(Me.uclInnyoInfo)
        Me.Controls.Add(Me.txtKomonsakiName)
        Me.Controls.Add(Me.lblKomonsakiNumber)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.txtKomonsakiNumber)
        Me.Controls.Add(Me.uclInyoKomonsaki)
        Me.Controls.Add(Me.lblKomonsakiName)
        Me.Name = "frmZaiSpTekiyoInyoInfo"
        Me.Text = "別顧問先からの摘要情報引用"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblKomonsakiName, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclInyoKomonsaki, 0)
        Me.Controls.SetChildIndex(Me.txtKomonsakiNumber, 0)
        Me.Controls.SetChildIndex(Me.btnSelect, 0)
        Me.Controls.SetChildIndex(Me.lblKomonsakiNumber, 0)
        Me.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.Controls.SetChildIndex(Me.uclInnyoInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbTekiyo, 0)
        Me.Controls.SetChildIndex(Me.gpbHojo, 0)
        CType(Me.txtKomonsakiNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyo.ResumeLayout(False)
        CType(Me.chkTekiyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTekiyo0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTekiyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTekiyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbHojo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojo.ResumeLayout(False)
        CType(Me.chkHojo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
