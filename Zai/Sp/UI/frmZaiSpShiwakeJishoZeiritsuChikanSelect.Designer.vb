Partial Class frmZaiSpShiwakeJishoZeiritsuChikanSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents dgdShiwakeJisho As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblFromZeiritsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblToZeiritsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromZeiritsuPercent As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKbnRightArrow As Framework.UI.JalnorexLabel
    Friend WithEvents lblToZeiritsuValue As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromZeiritsuValue As Framework.UI.JalnorexLabel
    Friend WithEvents lblToZeiritsuPercent As Framework.UI.JalnorexLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpShiwakeJishoZeiritsuChikanSelect))
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdShiwakeJisho = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblFromZeiritsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToZeiritsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromZeiritsuPercent = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuKbnRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToZeiritsuPercent = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToZeiritsuValue = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromZeiritsuValue = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.dgdShiwakeJisho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 6
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F2KeyText = "全て選択"
        Me.uclBaseFunction.F3KeyText = "全て外す"
        Me.uclBaseFunction.F6KeyText = "明細前進"
        Me.uclBaseFunction.F7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.TabIndex = 4
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'dgdShiwakeJisho
        '
        Me.dgdShiwakeJisho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeJisho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdShiwakeJisho.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeJisho.ColumnHeaders.Highlight = False
        Me.dgdShiwakeJisho.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.dgdShiwakeJisho.Data = CType(resources.GetObject("dgdShiwakeJisho.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeJisho.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.SQL
        Me.dgdShiwakeJisho.EditType = GrapeCity.Win.ElTabelle.EditType.Run
        Me.dgdShiwakeJisho.ExitOnArrows = True
        Me.dgdShiwakeJisho.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.ItemHelp
        Me.dgdShiwakeJisho.KeepHighlighted = False
        Me.dgdShiwakeJisho.Location = New System.Drawing.Point(8, 64)
        Me.dgdShiwakeJisho.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))}
        Me.dgdShiwakeJisho.Name = "dgdShiwakeJisho"
        Me.dgdShiwakeJisho.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeJisho.RowHeaders.Highlight = False
        Me.dgdShiwakeJisho.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdShiwakeJisho.Size = New System.Drawing.Size(1000, 479)
        Me.dgdShiwakeJisho.TabIndex = 0
        Me.dgdShiwakeJisho.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdShiwakeJisho.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeJisho.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Immediately
        '
        'lblFromZeiritsu
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblFromZeiritsu.Appearance = Appearance37
        Me.lblFromZeiritsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromZeiritsu.Location = New System.Drawing.Point(8, 40)
        Me.lblFromZeiritsu.Name = "lblFromZeiritsu"
        Me.lblFromZeiritsu.Size = New System.Drawing.Size(88, 20)
        Me.lblFromZeiritsu.TabIndex = 67
        Me.lblFromZeiritsu.Text = "変換前税率"
        '
        'lblToZeiritsu
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblToZeiritsu.Appearance = Appearance38
        Me.lblToZeiritsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToZeiritsu.Location = New System.Drawing.Point(216, 40)
        Me.lblToZeiritsu.Name = "lblToZeiritsu"
        Me.lblToZeiritsu.Size = New System.Drawing.Size(88, 20)
        Me.lblToZeiritsu.TabIndex = 69
        Me.lblToZeiritsu.Text = "変換後税率"
        '
        'lblFromZeiritsuPercent
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblFromZeiritsuPercent.Appearance = Appearance39
        Me.lblFromZeiritsuPercent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromZeiritsuPercent.Location = New System.Drawing.Point(152, 40)
        Me.lblFromZeiritsuPercent.Name = "lblFromZeiritsuPercent"
        Me.lblFromZeiritsuPercent.Size = New System.Drawing.Size(24, 20)
        Me.lblFromZeiritsuPercent.TabIndex = 67
        Me.lblFromZeiritsuPercent.Text = "％"
        '
        'lblZeiritsuKbnRightArrow
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblZeiritsuKbnRightArrow.Appearance = Appearance40
        Me.lblZeiritsuKbnRightArrow.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKbnRightArrow.Location = New System.Drawing.Point(184, 40)
        Me.lblZeiritsuKbnRightArrow.Name = "lblZeiritsuKbnRightArrow"
        Me.lblZeiritsuKbnRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblZeiritsuKbnRightArrow.TabIndex = 71
        Me.lblZeiritsuKbnRightArrow.Text = "→"
        '
        'lblToZeiritsuPercent
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblToZeiritsuPercent.Appearance = Appearance41
        Me.lblToZeiritsuPercent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToZeiritsuPercent.Location = New System.Drawing.Point(360, 40)
        Me.lblToZeiritsuPercent.Name = "lblToZeiritsuPercent"
        Me.lblToZeiritsuPercent.Size = New System.Drawing.Size(24, 20)
        Me.lblToZeiritsuPercent.TabIndex = 67
        Me.lblToZeiritsuPercent.Text = "％"
        '
        'lblToZeiritsuValue
        '
        Appearance42.TextHAlignAsString = "Right"
        Me.lblToZeiritsuValue.Appearance = Appearance42
        Me.lblToZeiritsuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblToZeiritsuValue.Location = New System.Drawing.Point(304, 40)
        Me.lblToZeiritsuValue.Name = "lblToZeiritsuValue"
        Me.lblToZeiritsuValue.Size = New System.Drawing.Size(56, 20)
        Me.lblToZeiritsuValue.TabIndex = 72
        '
        'lblFromZeiritsuValue
        '
        Appearance43.TextHAlignAsString = "Right"
        Me.lblFromZeiritsuValue.Appearance = Appearance43
        Me.lblFromZeiritsuValue.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblFromZeiritsuValue.Location = New System.Drawing.Point(96, 40)
        Me.lblFromZeiritsuValue.Name = "lblFromZeiritsuValue"
        Me.lblFromZeiritsuValue.Size = New System.Drawing.Size(56, 20)
        Me.lblFromZeiritsuValue.TabIndex = 73
        '
        'frmZaiSpShiwakeJishoZeiritsuChikanSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblFromZeiritsuValue)
        Me.Controls.Add(Me.lblToZeiritsuValue)
        Me.Controls.Add(Me.lblZeiritsuKbnRightArrow)
        Me.Controls.Add(Me.lblToZeiritsu)
        Me.Controls.Add(Me.lblFromZeiritsu)
        Me.Controls.Add(Me.dgdShiwakeJisho)
        Me.Controls.Add(Me.lblFromZeiritsuPercent)
        Me.Controls.Add(Me.lblToZeiritsuPercent)
        Me.Name = "frmZaiSpShiwakeJishoZeiritsuChikanSelect"
        Me.Text = "仕訳辞書 税率変更対象選択"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.lblToZeiritsuPercent, 0)
        Me.Controls.SetChildIndex(Me.lblFromZeiritsuPercent, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.dgdShiwakeJisho, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblFromZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblToZeiritsu, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuKbnRightArrow, 0)
        Me.Controls.SetChildIndex(Me.lblToZeiritsuValue, 0)
        Me.Controls.SetChildIndex(Me.lblFromZeiritsuValue, 0)
        CType(Me.dgdShiwakeJisho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
