Partial Class frmZaiSpTekiyoKomonsakiSelect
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

    Friend WithEvents uclBaseFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents lblKamokuTaikeiName As Framework.UI.JalnorexLabel
    Friend WithEvents uclKamokuTaikeiName As Fw.UI.ZaiFwEqualLayoutWithColon

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSpTekiyoKomonsakiSelect))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKamokuTaikeiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclBaseFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.uclKamokuTaikeiName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.shtKomonsakiList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKomonsakiList.SuspendLayout()
        CType(Me.txtKomonsakiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'shtKomonsakiList
        '
        Me.shtKomonsakiList.Data = CType(resources.GetObject("shtKomonsakiList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKomonsakiList.EnterMoveDirection = Framework.UI.JalnorexSheet.Direction.Right
        Me.shtKomonsakiList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Kamokutai
        Me.shtKomonsakiList.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.shtKomonsakiList.MaxColumns = 3
        Me.shtKomonsakiList.Name = "shtKomonsakiList"
        Me.shtKomonsakiList.Size = New System.Drawing.Size(795, 405)
        '
        'uclHeader
        '
        Me.uclHeader.GyomuName = "財務会計"
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.KomonKubun = Jalnorex.Ixvorio.Framework.Data.FwkConst.KomonKubunPatern.Standard
        Me.uclHeader.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclHeader.Name = "uclHeader"
        Me.uclHeader.Size = New System.Drawing.Size(849, 36)
        Me.uclHeader.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        '
        'dgdKomonsakiList
        '
        Me.dgdKomonsakiList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKomonsakiList.Location = New System.Drawing.Point(20, 72)
        Me.dgdKomonsakiList.Name = "dgdKomonsakiList"
        Me.dgdKomonsakiList.Size = New System.Drawing.Size(816, 409)
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.Size = New System.Drawing.Size(849, 38)
        '
        'staKomonsakiSelect
        '
        Me.staKomonsakiSelect.Name = "staKomonsakiSelect"
        Me.staKomonsakiSelect.Size = New System.Drawing.Size(849, 22)
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Location = New System.Drawing.Point(8, 504)
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.Visible = False
        '
        'txtKomonsakiSelect
        '
        Me.txtKomonsakiSelect.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00000", "", "", "", "", "00000", "")
        Me.txtKomonsakiSelect.DropDownCalculator.BackColor = System.Drawing.Color.Empty
        Me.txtKomonsakiSelect.DropDownCalculator.Size = New System.Drawing.Size(228, 199)
        Me.txtKomonsakiSelect.Location = New System.Drawing.Point(760, 512)
        Me.txtKomonsakiSelect.Name = "txtKomonsakiSelect"
        '
        'gpbSearch
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch.HeaderAppearance = Appearance1
        Me.gpbSearch.Location = New System.Drawing.Point(0, 520)
        Me.gpbSearch.Name = "gpbSearch"
        Me.gpbSearch.Size = New System.Drawing.Size(813, 8)
        Me.gpbSearch.Visible = False
        '
        'lblKomonsakiSelect
        '
        Me.lblKomonsakiSelect.Location = New System.Drawing.Point(637, 513)
        Me.lblKomonsakiSelect.Name = "lblKomonsakiSelect"
        '
        'lblKamokuTaikeiName
        '
        Appearance3.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblKamokuTaikeiName.Appearance = Appearance3
        Me.lblKamokuTaikeiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamokuTaikeiName.Location = New System.Drawing.Point(144, 48)
        Me.lblKamokuTaikeiName.Name = "lblKamokuTaikeiName"
        Me.lblKamokuTaikeiName.Size = New System.Drawing.Size(240, 24)
        Me.lblKamokuTaikeiName.TabIndex = 62
        Me.lblKamokuTaikeiName.Text = "新標準法人用"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 485)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(640, 75)
        Me.uclBaseFixGuide.TabIndex = 63
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'uclKamokuTaikeiName
        '
        Me.uclKamokuTaikeiName.Location = New System.Drawing.Point(24, 48)
        Me.uclKamokuTaikeiName.Name = "uclKamokuTaikeiName"
        Me.uclKamokuTaikeiName.Size = New System.Drawing.Size(116, 24)
        Me.uclKamokuTaikeiName.TabIndex = 64
        Me.uclKamokuTaikeiName.TabStop = False
        Me.uclKamokuTaikeiName.Text = "基本科目体系"
        '
        'frmZaiSpTekiyoKomonsakiSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(849, 620)
        Me.Controls.Add(Me.uclKamokuTaikeiName)
        Me.Controls.Add(Me.uclBaseFixGuide)
        Me.Controls.Add(Me.lblKamokuTaikeiName)
        Me.IsModalDialog = True
        Me.Name = "frmZaiSpTekiyoKomonsakiSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧問先選択"
        Me.Controls.SetChildIndex(Me.gpbSearch, 0)
        Me.Controls.SetChildIndex(Me.dgdKomonsakiList, 0)
        Me.Controls.SetChildIndex(Me.lblKamokuTaikeiName, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.staKomonsakiSelect, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.lblKomonsakiSelect, 0)
        Me.Controls.SetChildIndex(Me.txtKomonsakiSelect, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuTaikeiName, 0)
        CType(Me.shtKomonsakiList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKomonsakiList.ResumeLayout(False)
        CType(Me.txtKomonsakiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
