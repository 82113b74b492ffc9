<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeSearchShiji
    Inherits Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Protected Friend WithEvents gpbSort As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents uclSortNumberKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents pnlSortNumberKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optSortNumberKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSortNumberKbn1 As Framework.UI.JalnorexRadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーの使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbSort = New Framework.UI.JalnorexGroupBox
        Me.uclSortNumberKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlSortNumberKbn = New Framework.UI.JalnorexPanel
        Me.optSortNumberKbn0 = New Framework.UI.JalnorexRadioButton
        Me.optSortNumberKbn1 = New Framework.UI.JalnorexRadioButton
        Me.pnlBaseInput.SuspendLayout()
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInputMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSeikyuKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKazeiKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboZeiritsuKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboInputKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboZeiritsuMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKazeiMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSeikyuMatchKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingakuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingakuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputKbn.SuspendLayout()
        Me.pnlZeikomiSanmanKbn.SuspendLayout()
        Me.pnlTekiyoRonriKbn.SuspendLayout()
        Me.pnlKessanShiwakeKbn.SuspendLayout()
        Me.pnlKariRonriKbn.SuspendLayout()
        Me.pnlNaibuTorihikiKbn.SuspendLayout()
        Me.pnlDeleteKbn.SuspendLayout()
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi2.SuspendLayout()
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi1.SuspendLayout()
        CType(Me.gpbShiborikomi3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiborikomi3.SuspendLayout()
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokurei.SuspendLayout()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSort.SuspendLayout()
        Me.pnlSortNumberKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1016, 12)
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.gpbSort)
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 48)
        Me.pnlBaseInput.Size = New System.Drawing.Size(1016, 513)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbTokurei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi3, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi1, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi2, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbSort, 0)
        '
        'txtKingakuFrom
        '
        Me.txtKingakuFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        '
        'txtKingakuTo
        '
        Me.txtKingakuTo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        '
        'uclKariKamokuHojoFrom
        '
        Me.uclKariKamokuHojoFrom.IsObeyUseSpaceHojo = False
        '
        'uclKariKamokuHojoTo
        '
        Me.uclKariKamokuHojoTo.IsObeyUseSpaceHojo = False
        '
        'uclKashiKamokuHojoFrom
        '
        Me.uclKashiKamokuHojoFrom.IsObeyUseSpaceHojo = False
        '
        'uclKashiKamokuHojoTo
        '
        Me.uclKashiKamokuHojoTo.IsObeyUseSpaceHojo = False
        '
        'pnlDeleteKbn
        '
        Me.pnlDeleteKbn.Visible = False
        '
        'uclDeleteKbn
        '
        Me.uclDeleteKbn.Visible = False
        '
        'gpbShiborikomi2
        '
        Me.gpbShiborikomi2.Size = New System.Drawing.Size(616, 316)
        Me.gpbShiborikomi2.TabIndex = 1
        '
        'gpbShiborikomi1
        '
        Me.gpbShiborikomi1.TabIndex = 0
        '
        'gpbShiborikomi3
        '
        Me.gpbShiborikomi3.Size = New System.Drawing.Size(468, 152)
        Me.gpbShiborikomi3.TabIndex = 2
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Location = New System.Drawing.Point(640, 162)
        Me.gpbTokurei.TabIndex = 3
        Me.gpbTokurei.Text = "絞込み項目４"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        '
        'gpbSort
        '
        Me.gpbSort.Controls.Add(Me.uclSortNumberKbn)
        Me.gpbSort.Controls.Add(Me.pnlSortNumberKbn)
        Me.gpbSort.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbSort.HeaderAppearance = Appearance4
        Me.gpbSort.Location = New System.Drawing.Point(640, 220)
        Me.gpbSort.Name = "gpbSort"
        Me.gpbSort.Size = New System.Drawing.Size(362, 56)
        Me.gpbSort.TabIndex = 4
        Me.gpbSort.Text = "表示項目"
        '
        'uclSortNumberKbn
        '
        Me.uclSortNumberKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclSortNumberKbn.Name = "uclSortNumberKbn"
        Me.uclSortNumberKbn.Size = New System.Drawing.Size(88, 20)
        Me.uclSortNumberKbn.TabIndex = 5
        Me.uclSortNumberKbn.TabStop = False
        Me.uclSortNumberKbn.Text = "表示順"
        '
        'pnlSortNumberKbn
        '
        Me.pnlSortNumberKbn.Controls.Add(Me.optSortNumberKbn0)
        Me.pnlSortNumberKbn.Controls.Add(Me.optSortNumberKbn1)
        Me.pnlSortNumberKbn.Location = New System.Drawing.Point(112, 24)
        Me.pnlSortNumberKbn.Name = "pnlSortNumberKbn"
        Me.pnlSortNumberKbn.Size = New System.Drawing.Size(160, 20)
        Me.pnlSortNumberKbn.TabIndex = 0
        '
        'optSortNumberKbn0
        '
        Me.optSortNumberKbn0.Checked = True
        Me.optSortNumberKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSortNumberKbn0.Name = "optSortNumberKbn0"
        Me.optSortNumberKbn0.Size = New System.Drawing.Size(72, 20)
        Me.optSortNumberKbn0.TabIndex = 0
        Me.optSortNumberKbn0.TabStop = True
        Me.optSortNumberKbn0.Text = "日付順"
        '
        'optSortNumberKbn1
        '
        Me.optSortNumberKbn1.Location = New System.Drawing.Point(80, 0)
        Me.optSortNumberKbn1.Name = "optSortNumberKbn1"
        Me.optSortNumberKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optSortNumberKbn1.TabIndex = 1
        Me.optSortNumberKbn1.Text = "入力順"
        '
        'frmZaiSpShiwakeSearchShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiSpShiwakeSearchShiji"
        Me.Text = "仕訳検索指示"
        Me.pnlBaseInput.ResumeLayout(False)
        CType(Me.txtDenpyoNumberFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInputMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSeikyuKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKazeiKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeiritsuKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboInputKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBumonKariKashiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboZeiritsuMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKazeiMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSeikyuMatchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumberTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingakuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingakuTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputKbn.ResumeLayout(False)
        Me.pnlZeikomiSanmanKbn.ResumeLayout(False)
        Me.pnlTekiyoRonriKbn.ResumeLayout(False)
        Me.pnlKessanShiwakeKbn.ResumeLayout(False)
        Me.pnlKariRonriKbn.ResumeLayout(False)
        Me.pnlNaibuTorihikiKbn.ResumeLayout(False)
        Me.pnlDeleteKbn.ResumeLayout(False)
        CType(Me.gpbShiborikomi2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi2.ResumeLayout(False)
        CType(Me.gpbShiborikomi1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi1.ResumeLayout(False)
        CType(Me.gpbShiborikomi3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiborikomi3.ResumeLayout(False)
        CType(Me.txtFromDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDenpyoDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokurei.ResumeLayout(False)
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSort.ResumeLayout(False)
        Me.pnlSortNumberKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
