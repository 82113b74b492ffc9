Partial Class frmZaiSpKomonsakiSelect
    Inherits Jalnorex.Ixvorio.Framework.UI.KomonsakiSelectBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboZeimusho As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblZeimusho As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclBaseFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents uclKamokuTaikeiName As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKamokuTaikeiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpKomonsakiSelect))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cboZeimusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblZeimusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclKamokuTaikeiName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblKamokuTaikeiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclBaseFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.dgdKomonsakiList.SuspendLayout()
        CType(Me.shtKomonsakiList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch.SuspendLayout()
        CType(Me.cboZeimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdKomonsakiList
        '
        Me.dgdKomonsakiList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKomonsakiList.Location = New System.Drawing.Point(20, 72)
        Me.dgdKomonsakiList.Size = New System.Drawing.Size(828, 409)
        '
        'shtKomonsakiList
        '
        Me.shtKomonsakiList.Data = CType(resources.GetObject("shtKomonsakiList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKomonsakiList.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexSheet.Direction.Down
        Me.shtKomonsakiList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Sheet
        Me.shtKomonsakiList.Size = New System.Drawing.Size(807, 405)
        Me.shtKomonsakiList.TabIndex = 1
        '
        'txtKomonsakiSelect
        '
        Me.txtKomonsakiSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00000", "", "", "-", "", "0", "")
        Me.txtKomonsakiSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiSelect.TabIndex = 1
        '
        'gpbSearch
        '
        Me.gpbSearch.Controls.Add(Me.cboZeimusho)
        Me.gpbSearch.Controls.Add(Me.lblZeimusho)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch.HeaderAppearance = Appearance1
        Me.gpbSearch.Location = New System.Drawing.Point(24, 128)
        Me.gpbSearch.Size = New System.Drawing.Size(828, 68)
        Me.gpbSearch.TabIndex = 0
        Me.gpbSearch.Visible = False
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 2
        Me.btnAllSelect.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.Location = New System.Drawing.Point(0, 559)
        '
        'staKomonsakiSelect
        '
        Me.staKomonsakiSelect.Location = New System.Drawing.Point(0, 597)
        Me.staKomonsakiSelect.Size = New System.Drawing.Size(866, 23)
        '
        'uclHeader
        '
        Me.uclHeader.FormTitle = "顧問先選択"
        Me.uclHeader.GyomuName = "財務会計"
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'cboZeimusho
        '
        Me.cboZeimusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.Box
        Me.cboZeimusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeimusho.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboZeimusho.Location = New System.Drawing.Point(124, 28)
        Me.cboZeimusho.Name = "cboZeimusho"
        Me.cboZeimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Exit, GrapeCity.Win.Input.KeyActions.ReverseExit})
        Me.cboZeimusho.Size = New System.Drawing.Size(188, 24)
        Me.cboZeimusho.TabIndex = 0
        Me.cboZeimusho.TabStop = False
        Me.cboZeimusho.Value = ""
        '
        'lblZeimusho
        '
        Me.lblZeimusho.JustifyFull = True
        Me.lblZeimusho.Location = New System.Drawing.Point(20, 32)
        Me.lblZeimusho.Name = "lblZeimusho"
        Me.lblZeimusho.Size = New System.Drawing.Size(100, 16)
        Me.lblZeimusho.TabIndex = 8
        Me.lblZeimusho.Text = "提出先税務署"
        '
        'uclKamokuTaikeiName
        '
        Me.uclKamokuTaikeiName.Location = New System.Drawing.Point(24, 48)
        Me.uclKamokuTaikeiName.Name = "uclKamokuTaikeiName"
        Me.uclKamokuTaikeiName.Size = New System.Drawing.Size(116, 24)
        Me.uclKamokuTaikeiName.TabIndex = 9
        Me.uclKamokuTaikeiName.TabStop = False
        Me.uclKamokuTaikeiName.Text = "基本科目体系"
        '
        'lblKamokuTaikeiName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKamokuTaikeiName.Appearance = Appearance2
        Me.lblKamokuTaikeiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuTaikeiName.Location = New System.Drawing.Point(144, 48)
        Me.lblKamokuTaikeiName.Name = "lblKamokuTaikeiName"
        Me.lblKamokuTaikeiName.Size = New System.Drawing.Size(240, 24)
        Me.lblKamokuTaikeiName.TabIndex = 10
        Me.lblKamokuTaikeiName.Text = "八八八八八八八八八八八八八八八"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 483)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(640, 75)
        Me.uclBaseFixGuide.TabIndex = 11
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'frmZaiSpKomonsakiSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(866, 620)
        Me.Controls.Add(Me.uclBaseFixGuide)
        Me.Controls.Add(Me.lblKamokuTaikeiName)
        Me.Controls.Add(Me.uclKamokuTaikeiName)
        Me.IsMultiSelectMode = True
        Me.Name = "frmZaiSpKomonsakiSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧問先選択"
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuTaikeiName, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuTaikeiName, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbSearch, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.staKomonsakiSelect, 0)
        Me.Controls.SetChildIndex(Me.dgdKomonsakiList, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.lblKomonsakiSelect, 0)
        Me.Controls.SetChildIndex(Me.txtKomonsakiSelect, 0)
        Me.dgdKomonsakiList.ResumeLayout(False)
        CType(Me.shtKomonsakiList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch.ResumeLayout(False)
        CType(Me.cboZeimusho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
