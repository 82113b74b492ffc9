Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiMsBumonJigyoKbnOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFromToBumonHanni As Framework.UI.JalnorexLabel
    Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclBumonHanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlBumonHanni As Framework.UI.JalnorexPanel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlBumonHanni = New Framework.UI.JalnorexPanel()
        Me.lblFromToBumonHanni = New Framework.UI.JalnorexLabel()
        Me.txtToBumonName = New Framework.UI.JalnorexTextEditor()
        Me.txtFromBumonName = New Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclFromBumonCode = New Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclBumonHanni = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlBumonHanni.SuspendLayout()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 96)
        Me.JalnorexPanel2.TabIndex = 4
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlBumonHanni
        '
        Me.pnlBumonHanni.Controls.Add(Me.lblFromToBumonHanni)
        Me.pnlBumonHanni.Controls.Add(Me.txtToBumonName)
        Me.pnlBumonHanni.Controls.Add(Me.txtFromBumonName)
        Me.pnlBumonHanni.Controls.Add(Me.uclToBumonCode)
        Me.pnlBumonHanni.Controls.Add(Me.uclFromBumonCode)
        Me.pnlBumonHanni.Controls.Add(Me.uclBumonHanni)
        Me.pnlBumonHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBumonHanni.Location = New System.Drawing.Point(5, 210)
        Me.pnlBumonHanni.Name = "pnlBumonHanni"
        Me.pnlBumonHanni.Size = New System.Drawing.Size(584, 28)
        Me.pnlBumonHanni.TabIndex = 3
        '
        'lblFromToBumonHanni
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToBumonHanni.Appearance = Appearance2
        Me.lblFromToBumonHanni.Location = New System.Drawing.Point(342, 3)
        Me.lblFromToBumonHanni.Name = "lblFromToBumonHanni"
        Me.lblFromToBumonHanni.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToBumonHanni.TabIndex = 5
        Me.lblFromToBumonHanni.Text = "～"
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToBumonName.Location = New System.Drawing.Point(403, 3)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextPrevControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToBumonName.TabIndex = 4
        Me.txtToBumonName.TabStop = False
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromBumonName.Location = New System.Drawing.Point(171, 3)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextPrevControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromBumonName.TabIndex = 3
        Me.txtFromBumonName.TabStop = False
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.BumonLevel = 0
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(364, 3)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 2
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.BumonLevel = 0
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(132, 3)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 1
        '
        'uclBumonHanni
        '
        Me.uclBumonHanni.Location = New System.Drawing.Point(4, 3)
        Me.uclBumonHanni.Name = "uclBumonHanni"
        Me.uclBumonHanni.Size = New System.Drawing.Size(125, 24)
        Me.uclBumonHanni.TabIndex = 0
        Me.uclBumonHanni.TabStop = False
        Me.uclBumonHanni.Text = "部門範囲"
        '
        'frmZaiMsBumonJigyoKbnOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBumonHanni)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"MsBumonJigyoKbn"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiMsBumonJigyoKbnOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.ASC
        Me.TeishutsuVisible = False
        Me.Text = "部門別事業区分一覧表出力"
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
        Me.Controls.SetChildIndex(Me.pnlBumonHanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlBumonHanni.ResumeLayout(False)
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
