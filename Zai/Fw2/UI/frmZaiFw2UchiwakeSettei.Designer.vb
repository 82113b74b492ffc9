Option Strict Off
Option Explicit On

Partial Class frmZaiFw2UchiwakeSettei
#Region "Windows フォーム デザイナで必要です。"
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase 'Windows フォーム デザイナをサポートするために必要です

    'フォームは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents dgdUchiwakeSettei As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtUchiwakeSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents gpbUchiwakeOutputSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShisanhyoUchiwakeCaution As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optShisanhyoSonekiKariKashiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShisanhyoUchiwakeOutputBashoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShisanhyoUchiwakeOutputBashoKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShisanhyoUchiwakeOutputBashoKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbShisanhyoUchiwakeOutputBashoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiFw2UchiwakeSettei))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.dgdUchiwakeSettei = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtUchiwakeSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.gpbUchiwakeOutputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optShisanhyoUchiwakeOutputBashoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblShisanhyoUchiwakeCaution = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.optShisanhyoUchiwakeOutputBashoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShisanhyoSonekiKariKashiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShisanhyoUchiwakeOutputBashoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbShisanhyoUchiwakeOutputBashoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.dgdUchiwakeSettei.SuspendLayout()
        CType(Me.shtUchiwakeSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbUchiwakeOutputSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbUchiwakeOutputSettei.SuspendLayout()
        CType(Me.gpbShisanhyoUchiwakeOutputBashoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(296, 472)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ＯＫ"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(384, 472)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        '
        'dgdUchiwakeSettei
        '
        Me.dgdUchiwakeSettei.AutoCalculate = False
        Me.dgdUchiwakeSettei.Controls.Add(Me.shtUchiwakeSettei)
        Me.dgdUchiwakeSettei.KeepHighlighted = False
        Me.dgdUchiwakeSettei.Location = New System.Drawing.Point(16, 24)
        Me.dgdUchiwakeSettei.Name = "dgdUchiwakeSettei"
        Me.dgdUchiwakeSettei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdUchiwakeSettei.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Auto
        Me.dgdUchiwakeSettei.ShowTabs = False
        Me.dgdUchiwakeSettei.Size = New System.Drawing.Size(390, 224)
        Me.dgdUchiwakeSettei.SyncFormula = False
        Me.dgdUchiwakeSettei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdUchiwakeSettei.TabIndex = 0
        '
        'shtUchiwakeSettei
        '
        Me.shtUchiwakeSettei.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Dashboard
        Me.shtUchiwakeSettei.Data = CType(resources.GetObject("shtUchiwakeSettei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtUchiwakeSettei.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtUchiwakeSettei.ExitOnArrows = True
        Me.shtUchiwakeSettei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Sheet
        Me.shtUchiwakeSettei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtUchiwakeSettei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtUchiwakeSettei.Location = New System.Drawing.Point(2, 2)
        Me.shtUchiwakeSettei.MaxColumns = 2
        Me.shtUchiwakeSettei.MaxRows = 10
        Me.shtUchiwakeSettei.Name = "shtUchiwakeSettei"
        Me.shtUchiwakeSettei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.ColumnHeading
        Me.shtUchiwakeSettei.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.SingleCell
        Me.shtUchiwakeSettei.Size = New System.Drawing.Size(386, 220)
        Me.shtUchiwakeSettei.TabIndex = 0
        Me.shtUchiwakeSettei.Text = "Sheet1"
        Me.shtUchiwakeSettei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbUchiwakeOutputSettei
        '
        Me.gpbUchiwakeOutputSettei.Controls.Add(Me.dgdUchiwakeSettei)
        Me.gpbUchiwakeOutputSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbUchiwakeOutputSettei.HeaderAppearance = Appearance7
        Me.gpbUchiwakeOutputSettei.Location = New System.Drawing.Point(16, 8)
        Me.gpbUchiwakeOutputSettei.Name = "gpbUchiwakeOutputSettei"
        Me.gpbUchiwakeOutputSettei.Size = New System.Drawing.Size(416, 256)
        Me.gpbUchiwakeOutputSettei.SupportThemes = False
        Me.gpbUchiwakeOutputSettei.TabIndex = 0
        Me.gpbUchiwakeOutputSettei.Text = "各内訳の出力設定"
        '
        'optShisanhyoUchiwakeOutputBashoKbn1
        '
        Me.optShisanhyoUchiwakeOutputBashoKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.optShisanhyoUchiwakeOutputBashoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShisanhyoUchiwakeOutputBashoKbn1.Location = New System.Drawing.Point(16, 58)
        Me.optShisanhyoUchiwakeOutputBashoKbn1.Name = "optShisanhyoUchiwakeOutputBashoKbn1"
        Me.optShisanhyoUchiwakeOutputBashoKbn1.Size = New System.Drawing.Size(440, 40)
        Me.optShisanhyoUchiwakeOutputBashoKbn1.TabIndex = 1
        Me.optShisanhyoUchiwakeOutputBashoKbn1.Text = "貸借対照表の下に余白がある場合、貸借科目の内訳を出力する。損益計算書の下に余白がある場合、損益科目の内訳を" & _
            "出力する。"
        '
        'lblShisanhyoUchiwakeCaution
        '
        Me.lblShisanhyoUchiwakeCaution.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblShisanhyoUchiwakeCaution.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanhyoUchiwakeCaution.Location = New System.Drawing.Point(12, 138)
        Me.lblShisanhyoUchiwakeCaution.Name = "lblShisanhyoUchiwakeCaution"
        Me.lblShisanhyoUchiwakeCaution.Size = New System.Drawing.Size(428, 32)
        Me.lblShisanhyoUchiwakeCaution.TabIndex = 5
        Me.lblShisanhyoUchiwakeCaution.Text = "※「出力設定」で""自動""を選択し、内訳として出力される場合も、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　選択された出力方法で内訳が出力されます。"
        '
        'optShisanhyoUchiwakeOutputBashoKbn2
        '
        Me.optShisanhyoUchiwakeOutputBashoKbn2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.optShisanhyoUchiwakeOutputBashoKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShisanhyoUchiwakeOutputBashoKbn2.Location = New System.Drawing.Point(16, 104)
        Me.optShisanhyoUchiwakeOutputBashoKbn2.Name = "optShisanhyoUchiwakeOutputBashoKbn2"
        Me.optShisanhyoUchiwakeOutputBashoKbn2.Size = New System.Drawing.Size(368, 20)
        Me.optShisanhyoUchiwakeOutputBashoKbn2.TabIndex = 2
        Me.optShisanhyoUchiwakeOutputBashoKbn2.Text = "内訳を貸借対照表/損益計算書とは別紙で出力する。"
        '
        'optShisanhyoSonekiKariKashiKbn1
        '
        Me.optShisanhyoSonekiKariKashiKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.optShisanhyoSonekiKariKashiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShisanhyoSonekiKariKashiKbn1.Location = New System.Drawing.Point(16, 57)
        Me.optShisanhyoSonekiKariKashiKbn1.Name = "optShisanhyoSonekiKariKashiKbn1"
        Me.optShisanhyoSonekiKariKashiKbn1.Size = New System.Drawing.Size(336, 40)
        Me.optShisanhyoSonekiKariKashiKbn1.TabIndex = 3
        Me.optShisanhyoSonekiKariKashiKbn1.Text = "貸借科目の内訳は貸借対照表の下に出力する。損益科目の内訳は損益計算書の下に出力する。"
        '
        'optShisanhyoUchiwakeOutputBashoKbn0
        '
        Me.optShisanhyoUchiwakeOutputBashoKbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.optShisanhyoUchiwakeOutputBashoKbn0.Checked = True
        Me.optShisanhyoUchiwakeOutputBashoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShisanhyoUchiwakeOutputBashoKbn0.Location = New System.Drawing.Point(16, 32)
        Me.optShisanhyoUchiwakeOutputBashoKbn0.Name = "optShisanhyoUchiwakeOutputBashoKbn0"
        Me.optShisanhyoUchiwakeOutputBashoKbn0.Size = New System.Drawing.Size(288, 20)
        Me.optShisanhyoUchiwakeOutputBashoKbn0.TabIndex = 0
        Me.optShisanhyoUchiwakeOutputBashoKbn0.TabStop = True
        Me.optShisanhyoUchiwakeOutputBashoKbn0.Text = "内訳の種類に関係なく余白に出力する。"
        '
        'gpbShisanhyoUchiwakeOutputBashoKbn
        '
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Controls.Add(Me.optShisanhyoUchiwakeOutputBashoKbn1)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Controls.Add(Me.lblShisanhyoUchiwakeCaution)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Controls.Add(Me.optShisanhyoUchiwakeOutputBashoKbn2)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Controls.Add(Me.optShisanhyoSonekiKariKashiKbn1)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Controls.Add(Me.optShisanhyoUchiwakeOutputBashoKbn0)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.HeaderAppearance = Appearance9
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Location = New System.Drawing.Point(16, 272)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Name = "gpbShisanhyoUchiwakeOutputBashoKbn"
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Size = New System.Drawing.Size(460, 184)
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.SupportThemes = False
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.TabIndex = 1
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.Text = "内訳の出力場所（報告式試算表（白紙））"
        '
        'frmZaiFw2UchiwakeSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(490, 520)
        Me.Controls.Add(Me.gpbUchiwakeOutputSettei)
        Me.Controls.Add(Me.gpbShisanhyoUchiwakeOutputBashoKbn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFw2UchiwakeSettei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "内訳設定"
        Me.dgdUchiwakeSettei.ResumeLayout(False)
        CType(Me.shtUchiwakeSettei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbUchiwakeOutputSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbUchiwakeOutputSettei.ResumeLayout(False)
        CType(Me.gpbShisanhyoUchiwakeOutputBashoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShisanhyoUchiwakeOutputBashoKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
