<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> _
Partial Class frmZaiMsKakuchoHojoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclToKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclFromKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclSelectChohyoID As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuRange As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKamokuRange As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboSelectChohyoID As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclToKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.uclFromKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.lblKamokuRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboSelectChohyoID = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclSelectChohyoID = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuRange = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.cboSelectChohyoID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'optPreview
        '
        Me.optPreview.Visible = False
        '
        'optExcel
        '
        Me.optExcel.Checked = True
        Me.optExcel.Location = New System.Drawing.Point(132, 3)
        Me.optExcel.TabStop = True
        Me.optExcel.Visible = True
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'optPrintOut
        '
        Me.optPrintOut.Checked = False
        Me.optPrintOut.Location = New System.Drawing.Point(416, 3)
        Me.optPrintOut.TabStop = False
        Me.optPrintOut.Visible = False
        '
        'optPdf
        '
        Me.optPdf.Visible = False
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Location = New System.Drawing.Point(8, 142)
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(0, 488)
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(0, 520)
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(0, 456)
        Me.JalnorexPanel1.TabStop = False
        Me.JalnorexPanel1.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.F12KeyText = "閉じる"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'uclToKamokuCode
        '
        Me.uclToKamokuCode.GuideData = Nothing
        Me.uclToKamokuCode.Location = New System.Drawing.Point(228, 204)
        Me.uclToKamokuCode.Modified = False
        Me.uclToKamokuCode.Name = "uclToKamokuCode"
        Me.uclToKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToKamokuCode.TabIndex = 4
        '
        'uclFromKamokuCode
        '
        Me.uclFromKamokuCode.GuideData = Nothing
        Me.uclFromKamokuCode.Location = New System.Drawing.Point(144, 204)
        Me.uclFromKamokuCode.Modified = False
        Me.uclFromKamokuCode.Name = "uclFromKamokuCode"
        Me.uclFromKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromKamokuCode.TabIndex = 3
        '
        'lblKamokuRange
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKamokuRange.Appearance = Appearance3
        Me.lblKamokuRange.Location = New System.Drawing.Point(196, 204)
        Me.lblKamokuRange.Name = "lblKamokuRange"
        Me.lblKamokuRange.Size = New System.Drawing.Size(24, 20)
        Me.lblKamokuRange.TabIndex = 0
        Me.lblKamokuRange.Text = "～"
        '
        'cboSelectChohyoID
        '
        Me.cboSelectChohyoID.ControlEffect = Global.GrapeCity.Win.Input.ControlEffect.Office
        Me.cboSelectChohyoID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSelectChohyoID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSelectChohyoID.Items.AddRange(New Global.GrapeCity.Win.Input.ComboItem() {New Global.GrapeCity.Win.Input.ComboItem(0, Nothing, "買掛金(未払い金・未払費用)の内訳書", Nothing, "3", Global.System.Drawing.Color.Transparent, True, Global.System.Drawing.Color.Empty, Nothing, True)})
        Me.cboSelectChohyoID.Location = New System.Drawing.Point(144, 176)
        Me.cboSelectChohyoID.Name = "cboSelectChohyoID"
        Me.cboSelectChohyoID.Shortcuts = New Global.GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New Global.GrapeCity.Win.Input.KeyActions() {Global.GrapeCity.Win.Input.KeyActions.Tab, Global.GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.cboSelectChohyoID.Size = New System.Drawing.Size(304, 20)
        Me.cboSelectChohyoID.TabIndex = 2
        Me.cboSelectChohyoID.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboSelectChohyoID.Value = ""
        '
        'uclSelectChohyoID
        '
        Me.uclSelectChohyoID.Location = New System.Drawing.Point(13, 180)
        Me.uclSelectChohyoID.Name = "uclSelectChohyoID"
        Me.uclSelectChohyoID.Size = New System.Drawing.Size(124, 16)
        Me.uclSelectChohyoID.TabIndex = 0
        Me.uclSelectChohyoID.TabStop = False
        Me.uclSelectChohyoID.Text = "内訳書指定"
        '
        'uclKamokuRange
        '
        Me.uclKamokuRange.Location = New System.Drawing.Point(13, 208)
        Me.uclKamokuRange.Name = "uclKamokuRange"
        Me.uclKamokuRange.Size = New System.Drawing.Size(124, 16)
        Me.uclKamokuRange.TabIndex = 0
        Me.uclKamokuRange.TabStop = False
        Me.uclKamokuRange.Text = "出力科目"
        '
        'frmZaiMsKakuchoHojoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclKamokuRange)
        Me.Controls.Add(Me.uclSelectChohyoID)
        Me.Controls.Add(Me.cboSelectChohyoID)
        Me.Controls.Add(Me.uclFromKamokuCode)
        Me.Controls.Add(Me.uclToKamokuCode)
        Me.Controls.Add(Me.lblKamokuRange)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"MsKakuchoHojoXls"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiMsKakuchoHojoOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Down
        Me.TeishutsuVisible = False
        Me.Text = "拡張補助一覧出力"
        Me.Controls.SetChildIndex(Me.lblKamokuRange, 0)
        Me.Controls.SetChildIndex(Me.uclToKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.uclFromKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.cboSelectChohyoID, 0)
        Me.Controls.SetChildIndex(Me.uclSelectChohyoID, 0)
        Me.Controls.SetChildIndex(Me.uclKamokuRange, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.cboSelectChohyoID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
