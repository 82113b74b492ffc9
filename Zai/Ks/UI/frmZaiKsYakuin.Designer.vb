<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKsYakuin
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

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

    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlYakuin As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtYakuinText3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtYakuinText2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKomonsakiName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtYakuinText1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblYakuinKessanMonth1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYakuinKessanDay1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYakuinKessanYear1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboGengoKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtYakuinKessanMonth1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYakuinKessanDay1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents dgdKessanshoYakuin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents txtYakuinKessanYear1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYakuinKessanMonth2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYakuinKessanDay2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYakuinKessanYear2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboGengoKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtYakuinKessanYear2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYakuinKessanMonth2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYakuinKessanDay2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents dgdKessanshoKansayaku As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtKessanshoKansayaku As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents shtKessanshoYakuin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKsYakuin))
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim SheetToolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlYakuin = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtYakuinKessanDay2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtYakuinKessanMonth2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtYakuinKessanYear2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.cboGengoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.txtYakuinKessanDay1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtYakuinKessanMonth1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtYakuinKessanYear1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblYakuinKessanMonth2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYakuinKessanDay2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYakuinKessanYear2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYakuinKessanMonth1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYakuinKessanDay1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblYakuinKessanYear1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboGengoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.dgdKessanshoKansayaku = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKessanshoKansayaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.txtYakuinText3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtYakuinText2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.dgdKessanshoYakuin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKessanshoYakuin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.txtKomonsakiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.txtYakuinText1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.pnlYakuin.SuspendLayout()
        CType(Me.txtYakuinKessanDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKessanMonth2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKessanYear2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGengoKbn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKessanDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKessanMonth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinKessanYear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGengoKbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKessanshoKansayaku.SuspendLayout()
        CType(Me.shtKessanshoKansayaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinText3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinText2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKessanshoYakuin.SuspendLayout()
        CType(Me.shtKessanshoYakuin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYakuinText1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 14
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 2
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(56, 20)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "役員等"
        '
        'pnlYakuin
        '
        Me.pnlYakuin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlYakuin.Controls.Add(Me.txtYakuinKessanDay2)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinKessanMonth2)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinKessanYear2)
        Me.pnlYakuin.Controls.Add(Me.cboGengoKbn2)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinKessanDay1)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinKessanMonth1)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinKessanYear1)
        Me.pnlYakuin.Controls.Add(Me.lblYakuinKessanMonth2)
        Me.pnlYakuin.Controls.Add(Me.lblYakuinKessanDay2)
        Me.pnlYakuin.Controls.Add(Me.lblYakuinKessanYear2)
        Me.pnlYakuin.Controls.Add(Me.lblYakuinKessanMonth1)
        Me.pnlYakuin.Controls.Add(Me.lblYakuinKessanDay1)
        Me.pnlYakuin.Controls.Add(Me.lblYakuinKessanYear1)
        Me.pnlYakuin.Controls.Add(Me.cboGengoKbn1)
        Me.pnlYakuin.Controls.Add(Me.dgdKessanshoKansayaku)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinText3)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinText2)
        Me.pnlYakuin.Controls.Add(Me.dgdKessanshoYakuin)
        Me.pnlYakuin.Controls.Add(Me.txtKomonsakiName)
        Me.pnlYakuin.Controls.Add(Me.txtYakuinText1)
        Me.pnlYakuin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlYakuin.Location = New System.Drawing.Point(24, 32)
        Me.pnlYakuin.Name = "pnlYakuin"
        Me.pnlYakuin.Size = New System.Drawing.Size(812, 472)
        Me.pnlYakuin.TabIndex = 0
        '
        'txtYakuinKessanDay2
        '
        Me.txtYakuinKessanDay2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanDay2.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZeroWithNull
        Me.txtYakuinKessanDay2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtYakuinKessanDay2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanDay2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanDay2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanDay2.Location = New System.Drawing.Point(170, 394)
        Me.txtYakuinKessanDay2.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtYakuinKessanDay2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanDay2.Name = "txtYakuinKessanDay2"
        Me.txtYakuinKessanDay2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinKessanDay2.Size = New System.Drawing.Size(24, 20)
        Me.txtYakuinKessanDay2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanDay2.TabIndex = 12
        Me.txtYakuinKessanDay2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYakuinKessanDay2.Value = Nothing
        '
        'txtYakuinKessanMonth2
        '
        Me.txtYakuinKessanMonth2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanMonth2.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZeroWithNull
        Me.txtYakuinKessanMonth2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtYakuinKessanMonth2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanMonth2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanMonth2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanMonth2.Location = New System.Drawing.Point(126, 394)
        Me.txtYakuinKessanMonth2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtYakuinKessanMonth2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanMonth2.Name = "txtYakuinKessanMonth2"
        Me.txtYakuinKessanMonth2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinKessanMonth2.Size = New System.Drawing.Size(24, 20)
        Me.txtYakuinKessanMonth2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanMonth2.TabIndex = 11
        Me.txtYakuinKessanMonth2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYakuinKessanMonth2.Value = Nothing
        '
        'txtYakuinKessanYear2
        '
        Me.txtYakuinKessanYear2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanYear2.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZeroWithNull
        Me.txtYakuinKessanYear2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtYakuinKessanYear2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanYear2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanYear2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinKessanYear2.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanYear2.Location = New System.Drawing.Point(82, 394)
        Me.txtYakuinKessanYear2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtYakuinKessanYear2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanYear2.Name = "txtYakuinKessanYear2"
        Me.txtYakuinKessanYear2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinKessanYear2.Size = New System.Drawing.Size(24, 20)
        Me.txtYakuinKessanYear2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanYear2.TabIndex = 10
        Me.txtYakuinKessanYear2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYakuinKessanYear2.Value = Nothing
        '
        'cboGengoKbn2
        '
        Me.cboGengoKbn2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office11OverlapEdge
        Me.cboGengoKbn2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboGengoKbn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGengoKbn2.DropDownWidth = 55
        Me.cboGengoKbn2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGengoKbn2.Location = New System.Drawing.Point(24, 394)
        Me.cboGengoKbn2.Name = "cboGengoKbn2"
        Me.cboGengoKbn2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.cboGengoKbn2.Size = New System.Drawing.Size(55, 20)
        Me.cboGengoKbn2.TabIndex = 9
        Me.cboGengoKbn2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGengoKbn2.Value = ""
        '
        'txtYakuinKessanDay1
        '
        Me.txtYakuinKessanDay1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanDay1.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZeroWithNull
        Me.txtYakuinKessanDay1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtYakuinKessanDay1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanDay1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanDay1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanDay1.Location = New System.Drawing.Point(170, 34)
        Me.txtYakuinKessanDay1.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtYakuinKessanDay1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanDay1.Name = "txtYakuinKessanDay1"
        Me.txtYakuinKessanDay1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinKessanDay1.Size = New System.Drawing.Size(24, 20)
        Me.txtYakuinKessanDay1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanDay1.TabIndex = 4
        Me.txtYakuinKessanDay1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYakuinKessanDay1.Value = Nothing
        '
        'txtYakuinKessanMonth1
        '
        Me.txtYakuinKessanMonth1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanMonth1.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZeroWithNull
        Me.txtYakuinKessanMonth1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtYakuinKessanMonth1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanMonth1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanMonth1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanMonth1.Location = New System.Drawing.Point(126, 34)
        Me.txtYakuinKessanMonth1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtYakuinKessanMonth1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanMonth1.Name = "txtYakuinKessanMonth1"
        Me.txtYakuinKessanMonth1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinKessanMonth1.Size = New System.Drawing.Size(24, 20)
        Me.txtYakuinKessanMonth1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanMonth1.TabIndex = 3
        Me.txtYakuinKessanMonth1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYakuinKessanMonth1.Value = Nothing
        '
        'txtYakuinKessanYear1
        '
        Me.txtYakuinKessanYear1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanYear1.ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceZeroWithNull
        Me.txtYakuinKessanYear1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtYakuinKessanYear1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanYear1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanYear1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinKessanYear1.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtYakuinKessanYear1.Location = New System.Drawing.Point(82, 34)
        Me.txtYakuinKessanYear1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtYakuinKessanYear1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKessanYear1.Name = "txtYakuinKessanYear1"
        Me.txtYakuinKessanYear1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinKessanYear1.Size = New System.Drawing.Size(24, 20)
        Me.txtYakuinKessanYear1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKessanYear1.TabIndex = 2
        Me.txtYakuinKessanYear1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYakuinKessanYear1.Value = Nothing
        '
        'lblYakuinKessanMonth2
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblYakuinKessanMonth2.Appearance = Appearance36
        Me.lblYakuinKessanMonth2.Location = New System.Drawing.Point(149, 394)
        Me.lblYakuinKessanMonth2.Name = "lblYakuinKessanMonth2"
        Me.lblYakuinKessanMonth2.Size = New System.Drawing.Size(16, 20)
        Me.lblYakuinKessanMonth2.TabIndex = 101
        Me.lblYakuinKessanMonth2.Text = "月"
        '
        'lblYakuinKessanDay2
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblYakuinKessanDay2.Appearance = Appearance55
        Me.lblYakuinKessanDay2.Location = New System.Drawing.Point(193, 394)
        Me.lblYakuinKessanDay2.Name = "lblYakuinKessanDay2"
        Me.lblYakuinKessanDay2.Size = New System.Drawing.Size(16, 20)
        Me.lblYakuinKessanDay2.TabIndex = 100
        Me.lblYakuinKessanDay2.Text = "日"
        '
        'lblYakuinKessanYear2
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblYakuinKessanYear2.Appearance = Appearance31
        Me.lblYakuinKessanYear2.Location = New System.Drawing.Point(105, 394)
        Me.lblYakuinKessanYear2.Name = "lblYakuinKessanYear2"
        Me.lblYakuinKessanYear2.Size = New System.Drawing.Size(16, 20)
        Me.lblYakuinKessanYear2.TabIndex = 99
        Me.lblYakuinKessanYear2.Text = "年"
        '
        'lblYakuinKessanMonth1
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblYakuinKessanMonth1.Appearance = Appearance35
        Me.lblYakuinKessanMonth1.Location = New System.Drawing.Point(149, 34)
        Me.lblYakuinKessanMonth1.Name = "lblYakuinKessanMonth1"
        Me.lblYakuinKessanMonth1.Size = New System.Drawing.Size(16, 20)
        Me.lblYakuinKessanMonth1.TabIndex = 94
        Me.lblYakuinKessanMonth1.Text = "月"
        '
        'lblYakuinKessanDay1
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblYakuinKessanDay1.Appearance = Appearance34
        Me.lblYakuinKessanDay1.Location = New System.Drawing.Point(193, 34)
        Me.lblYakuinKessanDay1.Name = "lblYakuinKessanDay1"
        Me.lblYakuinKessanDay1.Size = New System.Drawing.Size(16, 20)
        Me.lblYakuinKessanDay1.TabIndex = 93
        Me.lblYakuinKessanDay1.Text = "日"
        '
        'lblYakuinKessanYear1
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblYakuinKessanYear1.Appearance = Appearance33
        Me.lblYakuinKessanYear1.Location = New System.Drawing.Point(105, 34)
        Me.lblYakuinKessanYear1.Name = "lblYakuinKessanYear1"
        Me.lblYakuinKessanYear1.Size = New System.Drawing.Size(16, 20)
        Me.lblYakuinKessanYear1.TabIndex = 92
        Me.lblYakuinKessanYear1.Text = "年"
        '
        'cboGengoKbn1
        '
        Me.cboGengoKbn1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Office11OverlapEdge
        Me.cboGengoKbn1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.cboGengoKbn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGengoKbn1.DropDownWidth = 55
        Me.cboGengoKbn1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGengoKbn1.Location = New System.Drawing.Point(24, 34)
        Me.cboGengoKbn1.Name = "cboGengoKbn1"
        Me.cboGengoKbn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.cboGengoKbn1.Size = New System.Drawing.Size(55, 20)
        Me.cboGengoKbn1.TabIndex = 1
        Me.cboGengoKbn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGengoKbn1.Value = ""
        '
        'dgdKessanshoKansayaku
        '
        Me.dgdKessanshoKansayaku.Controls.Add(Me.shtKessanshoKansayaku)
        Me.dgdKessanshoKansayaku.KeepHighlighted = False
        Me.dgdKessanshoKansayaku.Location = New System.Drawing.Point(280, 394)
        Me.dgdKessanshoKansayaku.Name = "dgdKessanshoKansayaku"
        Me.dgdKessanshoKansayaku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKessanshoKansayaku.ShowTabs = False
        Me.dgdKessanshoKansayaku.Size = New System.Drawing.Size(451, 64)
        Me.dgdKessanshoKansayaku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKessanshoKansayaku.TabIndex = 13
        '
        'shtKessanshoKansayaku
        '
        Me.shtKessanshoKansayaku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKessanshoKansayaku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKessanshoKansayaku.Data = CType(resources.GetObject("shtKessanshoKansayaku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKessanshoKansayaku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Popup
        Me.shtKessanshoKansayaku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKessanshoKansayaku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKessanshoKansayaku.Location = New System.Drawing.Point(2, 2)
        Me.shtKessanshoKansayaku.Name = "shtKessanshoKansayaku"
        Me.shtKessanshoKansayaku.Size = New System.Drawing.Size(430, 60)
        Me.shtKessanshoKansayaku.TabIndex = 13
        Me.shtKessanshoKansayaku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtYakuinText3
        '
        Me.txtYakuinText3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinText3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinText3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYakuinText3.Location = New System.Drawing.Point(24, 368)
        Me.txtYakuinText3.MaxLength = 64
        Me.txtYakuinText3.Name = "txtYakuinText3"
        Me.txtYakuinText3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinText3.Size = New System.Drawing.Size(520, 20)
        Me.txtYakuinText3.TabIndex = 8
        Me.txtYakuinText3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYakuinText2
        '
        Me.txtYakuinText2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinText2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinText2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYakuinText2.Location = New System.Drawing.Point(24, 344)
        Me.txtYakuinText2.MaxLength = 64
        Me.txtYakuinText2.Name = "txtYakuinText2"
        Me.txtYakuinText2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinText2.Size = New System.Drawing.Size(520, 20)
        Me.txtYakuinText2.TabIndex = 7
        Me.txtYakuinText2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'dgdKessanshoYakuin
        '
        Me.dgdKessanshoYakuin.Controls.Add(Me.shtKessanshoYakuin)
        Me.dgdKessanshoYakuin.KeepHighlighted = False
        Me.dgdKessanshoYakuin.Location = New System.Drawing.Point(280, 60)
        Me.dgdKessanshoYakuin.Name = "dgdKessanshoYakuin"
        Me.dgdKessanshoYakuin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKessanshoYakuin.ShowTabs = False
        Me.dgdKessanshoYakuin.Size = New System.Drawing.Size(451, 264)
        Me.dgdKessanshoYakuin.SyncFormula = False
        Me.dgdKessanshoYakuin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKessanshoYakuin.TabIndex = 6
        '
        'shtKessanshoYakuin
        '
        Me.shtKessanshoYakuin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKessanshoYakuin.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtKessanshoYakuin.Data = CType(resources.GetObject("shtKessanshoYakuin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKessanshoYakuin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Popup
        Me.shtKessanshoYakuin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKessanshoYakuin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKessanshoYakuin.Location = New System.Drawing.Point(2, 2)
        Me.shtKessanshoYakuin.Name = "shtKessanshoYakuin"
        Me.shtKessanshoYakuin.Size = New System.Drawing.Size(430, 260)
        Me.shtKessanshoYakuin.TabIndex = 6
        Me.shtKessanshoYakuin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKomonsakiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKomonsakiName.Location = New System.Drawing.Point(280, 34)
        Me.txtKomonsakiName.MaxLength = 40
        Me.txtKomonsakiName.Name = "txtKomonsakiName"
        Me.txtKomonsakiName.ReadOnly = True
        Me.txtKomonsakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKomonsakiName.Size = New System.Drawing.Size(328, 20)
        Me.txtKomonsakiName.TabIndex = 5
        Me.txtKomonsakiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtYakuinText1
        '
        Me.txtYakuinText1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Auto, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinText1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinText1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtYakuinText1.Location = New System.Drawing.Point(8, 8)
        Me.txtYakuinText1.MaxLength = 30
        Me.txtYakuinText1.Name = "txtYakuinText1"
        Me.txtYakuinText1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYakuinText1.Size = New System.Drawing.Size(248, 20)
        Me.txtYakuinText1.TabIndex = 0
        Me.txtYakuinText1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'frmZaiKsYakuin
        '
        Me.Controls.Add(Me.pnlYakuin)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiKsYakuin"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlYakuin, 0)
        Me.pnlYakuin.ResumeLayout(False)
        CType(Me.txtYakuinKessanDay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinKessanMonth2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinKessanYear2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGengoKbn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinKessanDay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinKessanMonth1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinKessanYear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGengoKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKessanshoKansayaku.ResumeLayout(False)
        CType(Me.shtKessanshoKansayaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinText3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinText2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKessanshoYakuin.ResumeLayout(False)
        CType(Me.shtKessanshoYakuin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYakuinText1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
