<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmHaifuritsuInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    Friend WithEvents dgdBumonHaifuritsu As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents lblBumonName As Framework.UI.JalnorexLabel
    Friend WithEvents gpbHaifuGakuKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optHaifuGakuKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHaifuGakuKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclBumon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamadashiKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamadashiKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents shtBumonHaifuritsu As Framework.UI.JalnorexSheetEx
    Friend WithEvents guiKamokuGuide As Zai.Fw.UI.frmZaiFwKamokuGuide

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmHaifuritsuInput))
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdBumonHaifuritsu = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtBumonHaifuritsu = New Framework.UI.JalnorexSheetEx()
        Me.gpbHaifuGakuKbn = New Framework.UI.JalnorexGroupBox()
        Me.optHaifuGakuKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHaifuGakuKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblBumonName = New Framework.UI.JalnorexLabel()
        Me.uclBumonCode = New Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclBumon = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamadashiKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamadashiKamokuCode = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.guiKamokuGuide = New Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.dgdBumonHaifuritsu.SuspendLayout()
        CType(Me.shtBumonHaifuritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbHaifuGakuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaifuGakuKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "科目ｺｰﾄﾞへ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 5
        '
        'dgdBumonHaifuritsu
        '
        Me.dgdBumonHaifuritsu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdBumonHaifuritsu.Controls.Add(Me.shtBumonHaifuritsu)
        Me.dgdBumonHaifuritsu.KeepHighlighted = False
        Me.dgdBumonHaifuritsu.Location = New System.Drawing.Point(16, 112)
        Me.dgdBumonHaifuritsu.Name = "dgdBumonHaifuritsu"
        Me.dgdBumonHaifuritsu.ShowTabs = False
        Me.dgdBumonHaifuritsu.Size = New System.Drawing.Size(983, 421)
        Me.dgdBumonHaifuritsu.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdBumonHaifuritsu.TabIndex = 4
        '
        'shtBumonHaifuritsu
        '
        Me.shtBumonHaifuritsu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtBumonHaifuritsu.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtBumonHaifuritsu.Data = CType(resources.GetObject("shtBumonHaifuritsu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtBumonHaifuritsu.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Full
        Me.shtBumonHaifuritsu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtBumonHaifuritsu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtBumonHaifuritsu.Location = New System.Drawing.Point(2, 2)
        Me.shtBumonHaifuritsu.Name = "shtBumonHaifuritsu"
        Me.shtBumonHaifuritsu.Size = New System.Drawing.Size(962, 400)
        Me.shtBumonHaifuritsu.TabIndex = 4
        Me.shtBumonHaifuritsu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'gpbHaifuGakuKbn
        '
        Me.gpbHaifuGakuKbn.Controls.Add(Me.optHaifuGakuKbn1)
        Me.gpbHaifuGakuKbn.Controls.Add(Me.optHaifuGakuKbn0)
        Me.gpbHaifuGakuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaifuGakuKbn.HeaderAppearance = Appearance1
        Me.gpbHaifuGakuKbn.Location = New System.Drawing.Point(456, 48)
        Me.gpbHaifuGakuKbn.Name = "gpbHaifuGakuKbn"
        Me.gpbHaifuGakuKbn.Size = New System.Drawing.Size(152, 56)
        Me.gpbHaifuGakuKbn.TabIndex = 2
        Me.gpbHaifuGakuKbn.Text = "配賦基準の額"
        '
        'optHaifuGakuKbn1
        '
        Me.optHaifuGakuKbn1.Location = New System.Drawing.Point(88, 24)
        Me.optHaifuGakuKbn1.Name = "optHaifuGakuKbn1"
        Me.optHaifuGakuKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optHaifuGakuKbn1.TabIndex = 3
        Me.optHaifuGakuKbn1.Text = "累計"
        '
        'optHaifuGakuKbn0
        '
        Me.optHaifuGakuKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optHaifuGakuKbn0.Name = "optHaifuGakuKbn0"
        Me.optHaifuGakuKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optHaifuGakuKbn0.TabIndex = 2
        Me.optHaifuGakuKbn0.Text = "発生"
        '
        'lblBumonName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblBumonName.Appearance = Appearance2
        Me.lblBumonName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBumonName.Location = New System.Drawing.Point(208, 48)
        Me.lblBumonName.Name = "lblBumonName"
        Me.lblBumonName.Size = New System.Drawing.Size(240, 20)
        Me.lblBumonName.TabIndex = 12
        '
        'uclBumonCode
        '
        Me.uclBumonCode.BumonLevel = 0
        Me.uclBumonCode.GuideData = Nothing
        Me.uclBumonCode.IsHasseiBumon = False
        Me.uclBumonCode.IsNinniShukeisaki = False
        Me.uclBumonCode.Location = New System.Drawing.Point(160, 48)
        Me.uclBumonCode.Modified = False
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclBumonCode.TabIndex = 0
        '
        'uclBumon
        '
        Me.uclBumon.Location = New System.Drawing.Point(16, 48)
        Me.uclBumon.Name = "uclBumon"
        Me.uclBumon.Size = New System.Drawing.Size(136, 20)
        Me.uclBumon.TabIndex = 62
        Me.uclBumon.TabStop = False
        Me.uclBumon.Text = "共通費部門コード"
        '
        'uclAtamadashiKamoku
        '
        Me.uclAtamadashiKamoku.Location = New System.Drawing.Point(16, 80)
        Me.uclAtamadashiKamoku.Name = "uclAtamadashiKamoku"
        Me.uclAtamadashiKamoku.Size = New System.Drawing.Size(136, 20)
        Me.uclAtamadashiKamoku.TabIndex = 63
        Me.uclAtamadashiKamoku.TabStop = False
        Me.uclAtamadashiKamoku.Text = "科目コード"
        '
        'uclAtamadashiKamokuCode
        '
        Me.uclAtamadashiKamokuCode.GuideData = Nothing
        Me.uclAtamadashiKamokuCode.IsUseBumonOnlyFlg = True
        Me.uclAtamadashiKamokuCode.Location = New System.Drawing.Point(160, 80)
        Me.uclAtamadashiKamokuCode.Modified = False
        Me.uclAtamadashiKamokuCode.Name = "uclAtamadashiKamokuCode"
        Me.uclAtamadashiKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamadashiKamokuCode.TabIndex = 1
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = CType(0, Framework.UI.JalnorexGuide2.GuidePos)
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.IsUseBumonOnlyFlg = True
        Me.guiKamokuGuide.ParentForm = Me
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheet = Me.shtBumonHaifuritsu
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'frmZaiBmHaifuritsuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclAtamadashiKamokuCode)
        Me.Controls.Add(Me.uclAtamadashiKamoku)
        Me.Controls.Add(Me.uclBumon)
        Me.Controls.Add(Me.uclBumonCode)
        Me.Controls.Add(Me.lblBumonName)
        Me.Controls.Add(Me.gpbHaifuGakuKbn)
        Me.Controls.Add(Me.dgdBumonHaifuritsu)
        Me.Name = "frmZaiBmHaifuritsuInput"
        Me.Text = "部門別配賦率登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.dgdBumonHaifuritsu, 0)
        Me.Controls.SetChildIndex(Me.gpbHaifuGakuKbn, 0)
        Me.Controls.SetChildIndex(Me.lblBumonName, 0)
        Me.Controls.SetChildIndex(Me.uclBumonCode, 0)
        Me.Controls.SetChildIndex(Me.uclBumon, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamokuCode, 0)
        Me.dgdBumonHaifuritsu.ResumeLayout(False)
        CType(Me.shtBumonHaifuritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbHaifuGakuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaifuGakuKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
