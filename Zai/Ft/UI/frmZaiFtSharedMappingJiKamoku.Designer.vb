<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtSharedMappingJiKamoku
    Inherits frmZaiFtSharedMappingBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtSharedMappingJiKamoku))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlCategory = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblPayments = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboPayments = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblJiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.dgdMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCategory.SuspendLayout()
        CType(Me.cboPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdMapping
        '
        Me.dgdMapping.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMapping.ColumnHeaders.Highlight = False
        Me.dgdMapping.Data = CType(resources.GetObject("dgdMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdMapping.RowFooters.MaxMFooters = 1
        Me.dgdMapping.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMapping.RowHeaders.Highlight = False
        Me.dgdMapping.RowHeaders.MaxMHeaders = 1
        Me.dgdMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.RangeSelection
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'pnlCategory
        '
        Me.pnlCategory.Controls.Add(Me.lblPayments)
        Me.pnlCategory.Controls.Add(Me.cboPayments)
        Me.pnlCategory.Location = New System.Drawing.Point(12, 65)
        Me.pnlCategory.Name = "pnlCategory"
        Me.pnlCategory.Size = New System.Drawing.Size(348, 26)
        Me.pnlCategory.TabIndex = 63
        '
        'lblPayments
        '
        Me.lblPayments.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPayments.Location = New System.Drawing.Point(1, 1)
        Me.lblPayments.Name = "lblPayments"
        Me.lblPayments.Size = New System.Drawing.Size(113, 24)
        Me.lblPayments.TabIndex = 11
        Me.lblPayments.TabStop = False
        Me.lblPayments.Text = "支払方法"
        '
        'cboPayments
        '
        Me.cboPayments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayments.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboPayments.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboPayments.Location = New System.Drawing.Point(119, 2)
        Me.cboPayments.MaxDropDownItems = 15
        Me.cboPayments.Name = "cboPayments"
        Me.cboPayments.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboPayments.Size = New System.Drawing.Size(212, 20)
        Me.cboPayments.TabIndex = 0
        Me.cboPayments.Value = ""
        '
        'lblJiKamoku
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJiKamoku.Appearance = Appearance1
        Me.lblJiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJiKamoku.Location = New System.Drawing.Point(22, 46)
        Me.lblJiKamoku.Name = "lblJiKamoku"
        Me.lblJiKamoku.Size = New System.Drawing.Size(131, 20)
        Me.lblJiKamoku.TabIndex = 62
        Me.lblJiKamoku.Text = "【自科目マッピング】"
        '
        'frmZaiFtSharedMappingJiKamoku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlCategory)
        Me.Controls.Add(Me.lblJiKamoku)
        Me.Name = "frmZaiFtSharedMappingJiKamoku"
        Me.Controls.SetChildIndex(Me.dgdMapping, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblJiKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlCategory, 0)
        CType(Me.dgdMapping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCategory.ResumeLayout(False)
        CType(Me.cboPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlCategory As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblPayments As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboPayments As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblJiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
