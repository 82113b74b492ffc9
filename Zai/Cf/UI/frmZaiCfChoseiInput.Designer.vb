Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Class frmZaiCfChoseiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "リソース解放"
    ''--------------------------------------------------
    ''リソース解放
    ''--------------------------------------------------
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region " Windows フォーム デザイナで生成されたコード "

    '' 注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    '' Windows フォーム デザイナを使用して変更できます。
    '' コード エディタは使用しないでください。
    Private WithEvents lblKessanSeiri As Framework.UI.JalnorexLabel
    Private WithEvents dgdChoseiKamokuList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents uclCalcKikanTitle As ZaiFwEqualLayoutWithColon
    Private WithEvents lblFromCalcKikanTitle As Framework.UI.JalnorexLabel
    Private WithEvents lblToCalcKikanTitle As Framework.UI.JalnorexLabel
    Private WithEvents pnlCalcKikan As Framework.UI.JalnorexPanel
    Private WithEvents lblFromCalcKikan As Framework.UI.JalnorexLabel
    Private WithEvents lblToCalcKikan As Framework.UI.JalnorexLabel
    Private WithEvents shtChoseiKamokuList As Framework.UI.JalnorexSheetEx
    Private WithEvents txtChoseiInputKbnName As Framework.UI.JalnorexTextEditor
    Private WithEvents lblChoseiInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents uclChoseiInputKbn As ZaiFwChoseiKbnTextEditor
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents ZaiFwEqualLayoutWithColon1 As ZaiFwEqualLayoutWithColon
    Friend WithEvents JalnorexLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel4 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel5 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel6 As Framework.UI.JalnorexLabel
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim CustomToolTipData As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiCfChoseiInput))
        Dim JalnorexEmbeddableTextBoxTextAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclCalcKikanTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromCalcKikanTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToCalcKikanTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlCalcKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKessanSeiri = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromCalcKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToCalcKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.dgdChoseiKamokuList = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtChoseiKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.txtChoseiInputKbnName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblChoseiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclChoseiInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwChoseiKbnTextEditor()
        Me.JalnorexLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.ZaiFwEqualLayoutWithColon1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.JalnorexLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlCalcKikan.SuspendLayout()
        Me.dgdChoseiKamokuList.SuspendLayout()
        CType(Me.shtChoseiKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoseiInputKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 7
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "前へ"
        Me.uclBaseFunction.F3KeyText = "次へ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 6
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 5
        '
        'uclCalcKikanTitle
        '
        Me.uclCalcKikanTitle.Location = New System.Drawing.Point(8, 0)
        Me.uclCalcKikanTitle.Name = "uclCalcKikanTitle"
        Me.uclCalcKikanTitle.Size = New System.Drawing.Size(72, 20)
        Me.uclCalcKikanTitle.TabIndex = 0
        Me.uclCalcKikanTitle.TabStop = False
        Me.uclCalcKikanTitle.Text = "計算期間"
        '
        'lblFromCalcKikanTitle
        '
        Me.lblFromCalcKikanTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromCalcKikanTitle.Location = New System.Drawing.Point(88, 0)
        Me.lblFromCalcKikanTitle.Name = "lblFromCalcKikanTitle"
        Me.lblFromCalcKikanTitle.Size = New System.Drawing.Size(24, 20)
        Me.lblFromCalcKikanTitle.TabIndex = 1
        Me.lblFromCalcKikanTitle.Text = "自"
        '
        'lblToCalcKikanTitle
        '
        Me.lblToCalcKikanTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToCalcKikanTitle.Location = New System.Drawing.Point(256, 0)
        Me.lblToCalcKikanTitle.Name = "lblToCalcKikanTitle"
        Me.lblToCalcKikanTitle.Size = New System.Drawing.Size(24, 20)
        Me.lblToCalcKikanTitle.TabIndex = 9
        Me.lblToCalcKikanTitle.Text = "至"
        '
        'pnlCalcKikan
        '
        Me.pnlCalcKikan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCalcKikan.Controls.Add(Me.lblKessanSeiri)
        Me.pnlCalcKikan.Controls.Add(Me.uclCalcKikanTitle)
        Me.pnlCalcKikan.Controls.Add(Me.lblFromCalcKikanTitle)
        Me.pnlCalcKikan.Controls.Add(Me.lblToCalcKikanTitle)
        Me.pnlCalcKikan.Controls.Add(Me.lblFromCalcKikan)
        Me.pnlCalcKikan.Controls.Add(Me.lblToCalcKikan)
        Me.pnlCalcKikan.Location = New System.Drawing.Point(568, 48)
        Me.pnlCalcKikan.Name = "pnlCalcKikan"
        Me.pnlCalcKikan.Size = New System.Drawing.Size(424, 48)
        Me.pnlCalcKikan.TabIndex = 3
        '
        'lblKessanSeiri
        '
        Me.lblKessanSeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanSeiri.Location = New System.Drawing.Point(280, 28)
        Me.lblKessanSeiri.Name = "lblKessanSeiri"
        Me.lblKessanSeiri.Size = New System.Drawing.Size(136, 20)
        Me.lblKessanSeiri.TabIndex = 17
        Me.lblKessanSeiri.Text = "(決算整理を含む)"
        '
        'lblFromCalcKikan
        '
        Me.lblFromCalcKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromCalcKikan.JustifyFull = True
        Me.lblFromCalcKikan.Location = New System.Drawing.Point(112, 0)
        Me.lblFromCalcKikan.Name = "lblFromCalcKikan"
        Me.lblFromCalcKikan.Size = New System.Drawing.Size(132, 20)
        Me.lblFromCalcKikan.TabIndex = 1
        Me.lblFromCalcKikan.Text = "平成19年12月31日"
        '
        'lblToCalcKikan
        '
        Me.lblToCalcKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToCalcKikan.JustifyFull = True
        Me.lblToCalcKikan.Location = New System.Drawing.Point(280, 0)
        Me.lblToCalcKikan.Name = "lblToCalcKikan"
        Me.lblToCalcKikan.Size = New System.Drawing.Size(132, 20)
        Me.lblToCalcKikan.TabIndex = 9
        Me.lblToCalcKikan.Text = "平成19年12月31日"
        '
        'dgdChoseiKamokuList
        '
        Me.dgdChoseiKamokuList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdChoseiKamokuList.AutoCalculate = False
        Me.dgdChoseiKamokuList.Controls.Add(Me.shtChoseiKamokuList)
        Me.dgdChoseiKamokuList.KeepHighlighted = False
        Me.dgdChoseiKamokuList.Location = New System.Drawing.Point(16, 102)
        Me.dgdChoseiKamokuList.Name = "dgdChoseiKamokuList"
        Me.dgdChoseiKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChoseiKamokuList.ShowTabs = False
        Me.dgdChoseiKamokuList.Size = New System.Drawing.Size(983, 404)
        Me.dgdChoseiKamokuList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChoseiKamokuList.TabIndex = 1
        '
        'shtChoseiKamokuList
        '
        Me.shtChoseiKamokuList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChoseiKamokuList.CustomToolTipInfo = CustomToolTipData
        Me.shtChoseiKamokuList.Data = CType(resources.GetObject("shtChoseiKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChoseiKamokuList.HelpKind = Framework.Data.FwkConst.SheetHelpKind.General
        Me.shtChoseiKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChoseiKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChoseiKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtChoseiKamokuList.Name = "shtChoseiKamokuList"
        Me.shtChoseiKamokuList.Size = New System.Drawing.Size(962, 400)
        Me.shtChoseiKamokuList.TabIndex = 1
        Me.shtChoseiKamokuList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtChoseiInputKbnName
        '
        Me.txtChoseiInputKbnName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbnName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbnName.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChoseiInputKbnName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.[System])
        Me.txtChoseiInputKbnName.Enabled = False
        Me.txtChoseiInputKbnName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiInputKbnName.Location = New System.Drawing.Point(159, 48)
        Me.txtChoseiInputKbnName.Name = "txtChoseiInputKbnName"
        Me.txtChoseiInputKbnName.ReadOnly = True
        Me.txtChoseiInputKbnName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
        Me.txtChoseiInputKbnName.Size = New System.Drawing.Size(392, 20)
        Me.txtChoseiInputKbnName.TabIndex = 11
        Me.txtChoseiInputKbnName.TabStop = False
        Me.txtChoseiInputKbnName.Text = "現金及び現金同等物の調整"
        '
        'lblChoseiInputKbn
        '
        JalnorexEmbeddableTextBoxTextAppearance1.TextVAlignAsString = "Middle"
        Me.lblChoseiInputKbn.Appearance = JalnorexEmbeddableTextBoxTextAppearance1
        Me.lblChoseiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiInputKbn.JustifyFull = True
        Me.lblChoseiInputKbn.Location = New System.Drawing.Point(16, 48)
        Me.lblChoseiInputKbn.Name = "lblChoseiInputKbn"
        Me.lblChoseiInputKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblChoseiInputKbn.TabIndex = 12
        Me.lblChoseiInputKbn.Text = "調整入力区分"
        '
        'uclChoseiInputKbn
        '
        Me.uclChoseiInputKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclChoseiInputKbn.GuideData = Nothing
        Me.uclChoseiInputKbn.Location = New System.Drawing.Point(120, 48)
        Me.uclChoseiInputKbn.Modified = False
        Me.uclChoseiInputKbn.Name = "uclChoseiInputKbn"
        Me.uclChoseiInputKbn.Size = New System.Drawing.Size(40, 20)
        Me.uclChoseiInputKbn.TabIndex = 0
        Me.uclChoseiInputKbn.Value = Nothing
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JalnorexLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(128, 528)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(45, 20)
        Me.JalnorexLabel1.TabIndex = 18
        '
        'ZaiFwEqualLayoutWithColon1
        '
        Me.ZaiFwEqualLayoutWithColon1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ZaiFwEqualLayoutWithColon1.Location = New System.Drawing.Point(40, 528)
        Me.ZaiFwEqualLayoutWithColon1.Name = "ZaiFwEqualLayoutWithColon1"
        Me.ZaiFwEqualLayoutWithColon1.Size = New System.Drawing.Size(72, 20)
        Me.ZaiFwEqualLayoutWithColon1.TabIndex = 19
        Me.ZaiFwEqualLayoutWithColon1.TabStop = False
        Me.ZaiFwEqualLayoutWithColon1.Text = "色の説明"
        '
        'JalnorexLabel2
        '
        Me.JalnorexLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.JalnorexLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(400, 528)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(45, 20)
        Me.JalnorexLabel2.TabIndex = 20
        '
        'JalnorexLabel3
        '
        Me.JalnorexLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JalnorexLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel3.Location = New System.Drawing.Point(688, 528)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(45, 20)
        Me.JalnorexLabel3.TabIndex = 21
        '
        'JalnorexLabel4
        '
        Me.JalnorexLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel4.Location = New System.Drawing.Point(176, 528)
        Me.JalnorexLabel4.Name = "JalnorexLabel4"
        Me.JalnorexLabel4.Size = New System.Drawing.Size(216, 20)
        Me.JalnorexLabel4.TabIndex = 22
        Me.JalnorexLabel4.Text = "：残高等により引用される行"
        '
        'JalnorexLabel5
        '
        Me.JalnorexLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel5.Location = New System.Drawing.Point(448, 528)
        Me.JalnorexLabel5.Name = "JalnorexLabel5"
        Me.JalnorexLabel5.Size = New System.Drawing.Size(224, 20)
        Me.JalnorexLabel5.TabIndex = 23
        Me.JalnorexLabel5.Text = "：本表内で集計(計算)される行"
        '
        'JalnorexLabel6
        '
        Me.JalnorexLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel6.Location = New System.Drawing.Point(737, 528)
        Me.JalnorexLabel6.Name = "JalnorexLabel6"
        Me.JalnorexLabel6.Size = New System.Drawing.Size(224, 20)
        Me.JalnorexLabel6.TabIndex = 24
        Me.JalnorexLabel6.Text = "：関連チェックした結果表示行"
        '
        'frmZaiCfChoseiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.JalnorexLabel6)
        Me.Controls.Add(Me.JalnorexLabel5)
        Me.Controls.Add(Me.JalnorexLabel4)
        Me.Controls.Add(Me.JalnorexLabel3)
        Me.Controls.Add(Me.JalnorexLabel2)
        Me.Controls.Add(Me.ZaiFwEqualLayoutWithColon1)
        Me.Controls.Add(Me.JalnorexLabel1)
        Me.Controls.Add(Me.uclChoseiInputKbn)
        Me.Controls.Add(Me.txtChoseiInputKbnName)
        Me.Controls.Add(Me.lblChoseiInputKbn)
        Me.Controls.Add(Me.dgdChoseiKamokuList)
        Me.Controls.Add(Me.pnlCalcKikan)
        Me.Name = "frmZaiCfChoseiInput"
        Me.Text = "調整入力"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlCalcKikan, 0)
        Me.Controls.SetChildIndex(Me.dgdChoseiKamokuList, 0)
        Me.Controls.SetChildIndex(Me.lblChoseiInputKbn, 0)
        Me.Controls.SetChildIndex(Me.txtChoseiInputKbnName, 0)
        Me.Controls.SetChildIndex(Me.uclChoseiInputKbn, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel1, 0)
        Me.Controls.SetChildIndex(Me.ZaiFwEqualLayoutWithColon1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel3, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel4, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel5, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLabel6, 0)
        Me.pnlCalcKikan.ResumeLayout(False)
        Me.dgdChoseiKamokuList.ResumeLayout(False)
        CType(Me.shtChoseiKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseiInputKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
