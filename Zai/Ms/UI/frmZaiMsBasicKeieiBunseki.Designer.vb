<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsBasicKeieiBunseki
    Inherits Framework.UI.TreePageBase2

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

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.txtTokiUriageMokuhyoGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtKiboKeijoRiekiGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtNenkanYosoKoteihiGaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtYosoLimitRiekiRitsu = New Framework.UI.JalnorexNumericEditor()
        Me.lblYosoLimitRiekiRitsuPercent = New Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.uclTokiUriageMokuhyoGaku = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKiboKeijoRiekiGaku = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclNenkanYosoKoteihiGaku = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclYosoLimitRiekiRitsu = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclJiyuShinryoChoseiRitsu = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblJiyuShinryoChoseiRitsuPercent = New Framework.UI.JalnorexLabel()
        Me.txtJiyuShinryoChoseiRitsu = New Framework.UI.JalnorexNumericEditor()
        CType(Me.txtTokiUriageMokuhyoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKiboKeijoRiekiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNenkanYosoKoteihiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYosoLimitRiekiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJiyuShinryoChoseiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(170, 20)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "経営分析基本情報設定"
        '
        'txtTokiUriageMokuhyoGaku
        '
        Me.txtTokiUriageMokuhyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiUriageMokuhyoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiUriageMokuhyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiUriageMokuhyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiUriageMokuhyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiUriageMokuhyoGaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiUriageMokuhyoGaku.Location = New System.Drawing.Point(168, 32)
        Me.txtTokiUriageMokuhyoGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtTokiUriageMokuhyoGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, Integer.MinValue})
        Me.txtTokiUriageMokuhyoGaku.Name = "txtTokiUriageMokuhyoGaku"
        Me.txtTokiUriageMokuhyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiUriageMokuhyoGaku.Size = New System.Drawing.Size(156, 20)
        Me.txtTokiUriageMokuhyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiUriageMokuhyoGaku.TabIndex = 0
        Me.txtTokiUriageMokuhyoGaku.Value = Nothing
        '
        'txtKiboKeijoRiekiGaku
        '
        Me.txtKiboKeijoRiekiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiboKeijoRiekiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKiboKeijoRiekiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKiboKeijoRiekiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKiboKeijoRiekiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiboKeijoRiekiGaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKiboKeijoRiekiGaku.Location = New System.Drawing.Point(168, 64)
        Me.txtKiboKeijoRiekiGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKiboKeijoRiekiGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, Integer.MinValue})
        Me.txtKiboKeijoRiekiGaku.Name = "txtKiboKeijoRiekiGaku"
        Me.txtKiboKeijoRiekiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKiboKeijoRiekiGaku.Size = New System.Drawing.Size(156, 20)
        Me.txtKiboKeijoRiekiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKiboKeijoRiekiGaku.TabIndex = 1
        Me.txtKiboKeijoRiekiGaku.Value = Nothing
        '
        'txtNenkanYosoKoteihiGaku
        '
        Me.txtNenkanYosoKoteihiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNenkanYosoKoteihiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNenkanYosoKoteihiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNenkanYosoKoteihiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNenkanYosoKoteihiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNenkanYosoKoteihiGaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtNenkanYosoKoteihiGaku.Location = New System.Drawing.Point(168, 96)
        Me.txtNenkanYosoKoteihiGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNenkanYosoKoteihiGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, Integer.MinValue})
        Me.txtNenkanYosoKoteihiGaku.Name = "txtNenkanYosoKoteihiGaku"
        Me.txtNenkanYosoKoteihiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNenkanYosoKoteihiGaku.Size = New System.Drawing.Size(156, 20)
        Me.txtNenkanYosoKoteihiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNenkanYosoKoteihiGaku.TabIndex = 2
        Me.txtNenkanYosoKoteihiGaku.Value = Nothing
        '
        'txtYosoLimitRiekiRitsu
        '
        Me.txtYosoLimitRiekiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYosoLimitRiekiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYosoLimitRiekiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "0.0", "0.0")
        Me.txtYosoLimitRiekiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYosoLimitRiekiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYosoLimitRiekiRitsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "0.0", "0.0")
        Me.txtYosoLimitRiekiRitsu.Location = New System.Drawing.Point(168, 128)
        Me.txtYosoLimitRiekiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtYosoLimitRiekiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYosoLimitRiekiRitsu.Name = "txtYosoLimitRiekiRitsu"
        Me.txtYosoLimitRiekiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYosoLimitRiekiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtYosoLimitRiekiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYosoLimitRiekiRitsu.TabIndex = 3
        Me.txtYosoLimitRiekiRitsu.Value = Nothing
        '
        'lblYosoLimitRiekiRitsuPercent
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblYosoLimitRiekiRitsuPercent.Appearance = Appearance2
        Me.lblYosoLimitRiekiRitsuPercent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYosoLimitRiekiRitsuPercent.Location = New System.Drawing.Point(231, 128)
        Me.lblYosoLimitRiekiRitsuPercent.Name = "lblYosoLimitRiekiRitsuPercent"
        Me.lblYosoLimitRiekiRitsuPercent.Size = New System.Drawing.Size(24, 20)
        Me.lblYosoLimitRiekiRitsuPercent.TabIndex = 70
        Me.lblYosoLimitRiekiRitsuPercent.Text = "％"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 71
        Me.uclFixGuide.TabStop = False
        '
        'uclTokiUriageMokuhyoGaku
        '
        Me.uclTokiUriageMokuhyoGaku.Location = New System.Drawing.Point(24, 32)
        Me.uclTokiUriageMokuhyoGaku.Name = "uclTokiUriageMokuhyoGaku"
        Me.uclTokiUriageMokuhyoGaku.Size = New System.Drawing.Size(140, 20)
        Me.uclTokiUriageMokuhyoGaku.TabIndex = 72
        Me.uclTokiUriageMokuhyoGaku.TabStop = False
        Me.uclTokiUriageMokuhyoGaku.Text = "当期売上目標額"
        '
        'uclKiboKeijoRiekiGaku
        '
        Me.uclKiboKeijoRiekiGaku.Location = New System.Drawing.Point(24, 64)
        Me.uclKiboKeijoRiekiGaku.Name = "uclKiboKeijoRiekiGaku"
        Me.uclKiboKeijoRiekiGaku.Size = New System.Drawing.Size(140, 20)
        Me.uclKiboKeijoRiekiGaku.TabIndex = 73
        Me.uclKiboKeijoRiekiGaku.TabStop = False
        Me.uclKiboKeijoRiekiGaku.Text = "希望経常利益額"
        '
        'uclNenkanYosoKoteihiGaku
        '
        Me.uclNenkanYosoKoteihiGaku.Location = New System.Drawing.Point(24, 96)
        Me.uclNenkanYosoKoteihiGaku.Name = "uclNenkanYosoKoteihiGaku"
        Me.uclNenkanYosoKoteihiGaku.Size = New System.Drawing.Size(140, 20)
        Me.uclNenkanYosoKoteihiGaku.TabIndex = 74
        Me.uclNenkanYosoKoteihiGaku.TabStop = False
        Me.uclNenkanYosoKoteihiGaku.Text = "年間予想固定費額"
        '
        'uclYosoLimitRiekiRitsu
        '
        Me.uclYosoLimitRiekiRitsu.Location = New System.Drawing.Point(24, 128)
        Me.uclYosoLimitRiekiRitsu.Name = "uclYosoLimitRiekiRitsu"
        Me.uclYosoLimitRiekiRitsu.Size = New System.Drawing.Size(140, 20)
        Me.uclYosoLimitRiekiRitsu.TabIndex = 75
        Me.uclYosoLimitRiekiRitsu.TabStop = False
        Me.uclYosoLimitRiekiRitsu.Text = "予想限界利益率"
        '
        'uclJiyuShinryoChoseiRitsu
        '
        Me.uclJiyuShinryoChoseiRitsu.Location = New System.Drawing.Point(24, 160)
        Me.uclJiyuShinryoChoseiRitsu.Name = "uclJiyuShinryoChoseiRitsu"
        Me.uclJiyuShinryoChoseiRitsu.Size = New System.Drawing.Size(140, 20)
        Me.uclJiyuShinryoChoseiRitsu.TabIndex = 78
        Me.uclJiyuShinryoChoseiRitsu.TabStop = False
        Me.uclJiyuShinryoChoseiRitsu.Text = "自由診療費の調整率"
        '
        'lblJiyuShinryoChoseiRitsuPercent
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJiyuShinryoChoseiRitsuPercent.Appearance = Appearance3
        Me.lblJiyuShinryoChoseiRitsuPercent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJiyuShinryoChoseiRitsuPercent.Location = New System.Drawing.Point(234, 160)
        Me.lblJiyuShinryoChoseiRitsuPercent.Name = "lblJiyuShinryoChoseiRitsuPercent"
        Me.lblJiyuShinryoChoseiRitsuPercent.Size = New System.Drawing.Size(24, 20)
        Me.lblJiyuShinryoChoseiRitsuPercent.TabIndex = 77
        Me.lblJiyuShinryoChoseiRitsuPercent.Text = "％"
        '
        'txtJiyuShinryoChoseiRitsu
        '
        Me.txtJiyuShinryoChoseiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJiyuShinryoChoseiRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJiyuShinryoChoseiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "0.0", "0.0")
        Me.txtJiyuShinryoChoseiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJiyuShinryoChoseiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJiyuShinryoChoseiRitsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "0.0", "0.0")
        Me.txtJiyuShinryoChoseiRitsu.Location = New System.Drawing.Point(168, 160)
        Me.txtJiyuShinryoChoseiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtJiyuShinryoChoseiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJiyuShinryoChoseiRitsu.Name = "txtJiyuShinryoChoseiRitsu"
        Me.txtJiyuShinryoChoseiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJiyuShinryoChoseiRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtJiyuShinryoChoseiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJiyuShinryoChoseiRitsu.TabIndex = 4
        Me.txtJiyuShinryoChoseiRitsu.Value = Nothing
        '
        'frmZaiMsBasicKeieiBunseki
        '
        Me.Controls.Add(Me.uclJiyuShinryoChoseiRitsu)
        Me.Controls.Add(Me.lblJiyuShinryoChoseiRitsuPercent)
        Me.Controls.Add(Me.txtJiyuShinryoChoseiRitsu)
        Me.Controls.Add(Me.uclYosoLimitRiekiRitsu)
        Me.Controls.Add(Me.uclNenkanYosoKoteihiGaku)
        Me.Controls.Add(Me.uclKiboKeijoRiekiGaku)
        Me.Controls.Add(Me.uclTokiUriageMokuhyoGaku)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblYosoLimitRiekiRitsuPercent)
        Me.Controls.Add(Me.txtYosoLimitRiekiRitsu)
        Me.Controls.Add(Me.txtNenkanYosoKoteihiGaku)
        Me.Controls.Add(Me.txtKiboKeijoRiekiGaku)
        Me.Controls.Add(Me.txtTokiUriageMokuhyoGaku)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsBasicKeieiBunseki"
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.txtTokiUriageMokuhyoGaku, 0)
        Me.Controls.SetChildIndex(Me.txtKiboKeijoRiekiGaku, 0)
        Me.Controls.SetChildIndex(Me.txtNenkanYosoKoteihiGaku, 0)
        Me.Controls.SetChildIndex(Me.txtYosoLimitRiekiRitsu, 0)
        Me.Controls.SetChildIndex(Me.lblYosoLimitRiekiRitsuPercent, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.uclTokiUriageMokuhyoGaku, 0)
        Me.Controls.SetChildIndex(Me.uclKiboKeijoRiekiGaku, 0)
        Me.Controls.SetChildIndex(Me.uclNenkanYosoKoteihiGaku, 0)
        Me.Controls.SetChildIndex(Me.uclYosoLimitRiekiRitsu, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.txtJiyuShinryoChoseiRitsu, 0)
        Me.Controls.SetChildIndex(Me.lblJiyuShinryoChoseiRitsuPercent, 0)
        Me.Controls.SetChildIndex(Me.uclJiyuShinryoChoseiRitsu, 0)
        CType(Me.txtTokiUriageMokuhyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiboKeijoRiekiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNenkanYosoKoteihiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYosoLimitRiekiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJiyuShinryoChoseiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtTokiUriageMokuhyoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNenkanYosoKoteihiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtYosoLimitRiekiRitsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYosoLimitRiekiRitsuPercent As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents uclTokiUriageMokuhyoGaku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclNenkanYosoKoteihiGaku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclYosoLimitRiekiRitsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtKiboKeijoRiekiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclKiboKeijoRiekiGaku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclJiyuShinryoChoseiRitsu As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblJiyuShinryoChoseiRitsuPercent As Framework.UI.JalnorexLabel
    Friend WithEvents txtJiyuShinryoChoseiRitsu As Framework.UI.JalnorexNumericEditor
End Class
