Partial Class frmZaiPjOutputNameInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbChohyoTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtChohyoNameKanri As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameKanri As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameYosan As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameYosan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameZandakaTangetsu As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameZandakaTangetsu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameKanseiKanri As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameKanseiKanri As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclChohyoNameGenka As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameGenka As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtChohyoNameGenkaRengetsu As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameGenkaRengetsu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameHaifugaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameHaifugaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameSonneki As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameSonneki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameDaicho As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameDaicho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtChohyoNameHaifusaki As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclChohyoNameHaifusaki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbKanriName As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtColumnNameUriageDaka As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclColumnNameUriageDaka As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtColumnNameUriageGenka As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclColumnNameUriageGenka As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtColumnNameUriageSoRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclColumnNameUriageSoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOtherName As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtWordNameKaishi As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclWordNameKaishi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclWordNameShuryo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtWordNameShuryo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblYMD As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYoteiYMD As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance17 = New Infragistics.Win.Appearance()
        Appearance18 = New Infragistics.Win.Appearance()
        Me.gpbChohyoTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtChohyoNameKanri = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameKanri = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameYosan = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameYosan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameZandakaTangetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameZandakaTangetsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameKanseiKanri = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameKanseiKanri = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclChohyoNameGenka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtChohyoNameGenkaRengetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameGenkaRengetsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameHaifugaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameHaifugaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameSonneki = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameSonneki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameDaicho = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameDaicho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtChohyoNameHaifusaki = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclChohyoNameHaifusaki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbKanriName = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtColumnNameUriageDaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclColumnNameUriageDaka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtColumnNameUriageGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclColumnNameUriageGenka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtColumnNameUriageSoRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclColumnNameUriageSoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbOtherName = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblYMD = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtWordNameKaishi = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclWordNameKaishi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclWordNameShuryo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtWordNameShuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblYoteiYMD = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        CType(Me.gpbChohyoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoTitle.SuspendLayout()
        CType(Me.txtChohyoNameKanri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameYosan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameZandakaTangetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameKanseiKanri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameGenka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameGenkaRengetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameHaifugaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameSonneki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameDaicho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoNameHaifusaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKanriName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanriName.SuspendLayout()
        CType(Me.txtColumnNameUriageDaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumnNameUriageGenka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColumnNameUriageSoRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOtherName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOtherName.SuspendLayout()
        CType(Me.txtWordNameKaishi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWordNameShuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F6KeyText = "全初期化"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(912, 584)
        Me.btnBaseAffirmation.TabIndex = 3
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 636)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 0)
        '
        'gpbChohyoTitle
        '
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameKanri)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameKanri)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameYosan)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameYosan)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameZandakaTangetsu)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameZandakaTangetsu)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameKanseiKanri)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameKanseiKanri)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameGenka)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameGenka)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameGenkaRengetsu)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameGenkaRengetsu)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameHaifugaku)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameHaifugaku)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameSonneki)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameSonneki)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameDaicho)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameDaicho)
        Me.gpbChohyoTitle.Controls.Add(Me.txtChohyoNameHaifusaki)
        Me.gpbChohyoTitle.Controls.Add(Me.uclChohyoNameHaifusaki)
        Me.gpbChohyoTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoTitle.HeaderAppearance = Appearance7
        Me.gpbChohyoTitle.Location = New System.Drawing.Point(20, 56)
        Me.gpbChohyoTitle.Name = "gpbChohyoTitle"
        Me.gpbChohyoTitle.Size = New System.Drawing.Size(520, 320)
        Me.gpbChohyoTitle.TabIndex = 0
        Me.gpbChohyoTitle.Text = "帳表タイトル（漢字１４文字以内）"
        '
        'txtChohyoNameKanri
        '
        Me.txtChohyoNameKanri.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameKanri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameKanri.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameKanri.HighlightText = True
        Me.txtChohyoNameKanri.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameKanri.Location = New System.Drawing.Point(184, 24)
        Me.txtChohyoNameKanri.MaxLength = 28
        Me.txtChohyoNameKanri.Name = "txtChohyoNameKanri"
        Me.txtChohyoNameKanri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameKanri.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameKanri.TabIndex = 0
        Me.txtChohyoNameKanri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameKanri
        '
        Me.uclChohyoNameKanri.Location = New System.Drawing.Point(20, 28)
        Me.uclChohyoNameKanri.Name = "uclChohyoNameKanri"
        Me.uclChohyoNameKanri.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameKanri.TabIndex = 0
        Me.uclChohyoNameKanri.TabStop = False
        Me.uclChohyoNameKanri.Text = "一覧表"
        '
        'txtChohyoNameYosan
        '
        Me.txtChohyoNameYosan.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameYosan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameYosan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameYosan.HighlightText = True
        Me.txtChohyoNameYosan.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameYosan.Location = New System.Drawing.Point(184, 80)
        Me.txtChohyoNameYosan.MaxLength = 28
        Me.txtChohyoNameYosan.Name = "txtChohyoNameYosan"
        Me.txtChohyoNameYosan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameYosan.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameYosan.TabIndex = 2
        Me.txtChohyoNameYosan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameYosan
        '
        Me.uclChohyoNameYosan.Location = New System.Drawing.Point(20, 84)
        Me.uclChohyoNameYosan.Name = "uclChohyoNameYosan"
        Me.uclChohyoNameYosan.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameYosan.TabIndex = 2
        Me.uclChohyoNameYosan.TabStop = False
        Me.uclChohyoNameYosan.Text = "予算額一覧表"
        '
        'txtChohyoNameZandakaTangetsu
        '
        Me.txtChohyoNameZandakaTangetsu.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameZandakaTangetsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameZandakaTangetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameZandakaTangetsu.HighlightText = True
        Me.txtChohyoNameZandakaTangetsu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameZandakaTangetsu.Location = New System.Drawing.Point(184, 108)
        Me.txtChohyoNameZandakaTangetsu.MaxLength = 28
        Me.txtChohyoNameZandakaTangetsu.Name = "txtChohyoNameZandakaTangetsu"
        Me.txtChohyoNameZandakaTangetsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameZandakaTangetsu.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameZandakaTangetsu.TabIndex = 3
        Me.txtChohyoNameZandakaTangetsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameZandakaTangetsu
        '
        Me.uclChohyoNameZandakaTangetsu.Location = New System.Drawing.Point(20, 112)
        Me.uclChohyoNameZandakaTangetsu.Name = "uclChohyoNameZandakaTangetsu"
        Me.uclChohyoNameZandakaTangetsu.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameZandakaTangetsu.TabIndex = 3
        Me.uclChohyoNameZandakaTangetsu.TabStop = False
        Me.uclChohyoNameZandakaTangetsu.Text = "残高一覧表"
        '
        'txtChohyoNameKanseiKanri
        '
        Me.txtChohyoNameKanseiKanri.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameKanseiKanri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameKanseiKanri.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameKanseiKanri.HighlightText = True
        Me.txtChohyoNameKanseiKanri.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameKanseiKanri.Location = New System.Drawing.Point(184, 164)
        Me.txtChohyoNameKanseiKanri.MaxLength = 28
        Me.txtChohyoNameKanseiKanri.Name = "txtChohyoNameKanseiKanri"
        Me.txtChohyoNameKanseiKanri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameKanseiKanri.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameKanseiKanri.TabIndex = 5
        Me.txtChohyoNameKanseiKanri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameKanseiKanri
        '
        Me.uclChohyoNameKanseiKanri.Location = New System.Drawing.Point(20, 168)
        Me.uclChohyoNameKanseiKanri.Name = "uclChohyoNameKanseiKanri"
        Me.uclChohyoNameKanseiKanri.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameKanseiKanri.TabIndex = 5
        Me.uclChohyoNameKanseiKanri.TabStop = False
        Me.uclChohyoNameKanseiKanri.Text = "管理一覧表"
        '
        'uclChohyoNameGenka
        '
        Me.uclChohyoNameGenka.Location = New System.Drawing.Point(20, 196)
        Me.uclChohyoNameGenka.Name = "uclChohyoNameGenka"
        Me.uclChohyoNameGenka.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameGenka.TabIndex = 6
        Me.uclChohyoNameGenka.TabStop = False
        Me.uclChohyoNameGenka.Text = "原価一覧表"
        '
        'txtChohyoNameGenka
        '
        Me.txtChohyoNameGenka.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameGenka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameGenka.HighlightText = True
        Me.txtChohyoNameGenka.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameGenka.Location = New System.Drawing.Point(184, 192)
        Me.txtChohyoNameGenka.MaxLength = 28
        Me.txtChohyoNameGenka.Name = "txtChohyoNameGenka"
        Me.txtChohyoNameGenka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameGenka.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameGenka.TabIndex = 6
        Me.txtChohyoNameGenka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtChohyoNameGenkaRengetsu
        '
        Me.txtChohyoNameGenkaRengetsu.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameGenkaRengetsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameGenkaRengetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameGenkaRengetsu.HighlightText = True
        Me.txtChohyoNameGenkaRengetsu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameGenkaRengetsu.Location = New System.Drawing.Point(184, 220)
        Me.txtChohyoNameGenkaRengetsu.MaxLength = 28
        Me.txtChohyoNameGenkaRengetsu.Name = "txtChohyoNameGenkaRengetsu"
        Me.txtChohyoNameGenkaRengetsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameGenkaRengetsu.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameGenkaRengetsu.TabIndex = 7
        Me.txtChohyoNameGenkaRengetsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameGenkaRengetsu
        '
        Me.uclChohyoNameGenkaRengetsu.Location = New System.Drawing.Point(20, 224)
        Me.uclChohyoNameGenkaRengetsu.Name = "uclChohyoNameGenkaRengetsu"
        Me.uclChohyoNameGenkaRengetsu.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameGenkaRengetsu.TabIndex = 7
        Me.uclChohyoNameGenkaRengetsu.TabStop = False
        Me.uclChohyoNameGenkaRengetsu.Text = "原価連月表"
        '
        'txtChohyoNameHaifugaku
        '
        Me.txtChohyoNameHaifugaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameHaifugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameHaifugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameHaifugaku.HighlightText = True
        Me.txtChohyoNameHaifugaku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameHaifugaku.Location = New System.Drawing.Point(184, 248)
        Me.txtChohyoNameHaifugaku.MaxLength = 28
        Me.txtChohyoNameHaifugaku.Name = "txtChohyoNameHaifugaku"
        Me.txtChohyoNameHaifugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameHaifugaku.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameHaifugaku.TabIndex = 8
        Me.txtChohyoNameHaifugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameHaifugaku
        '
        Me.uclChohyoNameHaifugaku.Location = New System.Drawing.Point(20, 252)
        Me.uclChohyoNameHaifugaku.Name = "uclChohyoNameHaifugaku"
        Me.uclChohyoNameHaifugaku.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameHaifugaku.TabIndex = 8
        Me.uclChohyoNameHaifugaku.TabStop = False
        Me.uclChohyoNameHaifugaku.Text = "配賦額計算書"
        '
        'txtChohyoNameSonneki
        '
        Me.txtChohyoNameSonneki.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameSonneki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameSonneki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameSonneki.HighlightText = True
        Me.txtChohyoNameSonneki.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameSonneki.Location = New System.Drawing.Point(184, 276)
        Me.txtChohyoNameSonneki.MaxLength = 28
        Me.txtChohyoNameSonneki.Name = "txtChohyoNameSonneki"
        Me.txtChohyoNameSonneki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameSonneki.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameSonneki.TabIndex = 9
        Me.txtChohyoNameSonneki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameSonneki
        '
        Me.uclChohyoNameSonneki.Location = New System.Drawing.Point(20, 280)
        Me.uclChohyoNameSonneki.Name = "uclChohyoNameSonneki"
        Me.uclChohyoNameSonneki.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameSonneki.TabIndex = 9
        Me.uclChohyoNameSonneki.TabStop = False
        Me.uclChohyoNameSonneki.Text = "損益計算書"
        '
        'txtChohyoNameDaicho
        '
        Me.txtChohyoNameDaicho.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameDaicho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameDaicho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameDaicho.HighlightText = True
        Me.txtChohyoNameDaicho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameDaicho.Location = New System.Drawing.Point(184, 136)
        Me.txtChohyoNameDaicho.MaxLength = 28
        Me.txtChohyoNameDaicho.Name = "txtChohyoNameDaicho"
        Me.txtChohyoNameDaicho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameDaicho.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameDaicho.TabIndex = 4
        Me.txtChohyoNameDaicho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameDaicho
        '
        Me.uclChohyoNameDaicho.Location = New System.Drawing.Point(20, 140)
        Me.uclChohyoNameDaicho.Name = "uclChohyoNameDaicho"
        Me.uclChohyoNameDaicho.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameDaicho.TabIndex = 4
        Me.uclChohyoNameDaicho.TabStop = False
        Me.uclChohyoNameDaicho.Text = "台帳"
        '
        'txtChohyoNameHaifusaki
        '
        Me.txtChohyoNameHaifusaki.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtChohyoNameHaifusaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoNameHaifusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoNameHaifusaki.HighlightText = True
        Me.txtChohyoNameHaifusaki.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChohyoNameHaifusaki.Location = New System.Drawing.Point(184, 52)
        Me.txtChohyoNameHaifusaki.MaxLength = 28
        Me.txtChohyoNameHaifusaki.Name = "txtChohyoNameHaifusaki"
        Me.txtChohyoNameHaifusaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtChohyoNameHaifusaki.Size = New System.Drawing.Size(232, 24)
        Me.txtChohyoNameHaifusaki.TabIndex = 1
        Me.txtChohyoNameHaifusaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclChohyoNameHaifusaki
        '
        Me.uclChohyoNameHaifusaki.Location = New System.Drawing.Point(20, 56)
        Me.uclChohyoNameHaifusaki.Name = "uclChohyoNameHaifusaki"
        Me.uclChohyoNameHaifusaki.Size = New System.Drawing.Size(156, 20)
        Me.uclChohyoNameHaifusaki.TabIndex = 1
        Me.uclChohyoNameHaifusaki.TabStop = False
        Me.uclChohyoNameHaifusaki.Text = "配賦先一覧表"
        '
        'gpbKanriName
        '
        Me.gpbKanriName.Controls.Add(Me.txtColumnNameUriageDaka)
        Me.gpbKanriName.Controls.Add(Me.uclColumnNameUriageDaka)
        Me.gpbKanriName.Controls.Add(Me.txtColumnNameUriageGenka)
        Me.gpbKanriName.Controls.Add(Me.uclColumnNameUriageGenka)
        Me.gpbKanriName.Controls.Add(Me.txtColumnNameUriageSoRieki)
        Me.gpbKanriName.Controls.Add(Me.uclColumnNameUriageSoRieki)
        Me.gpbKanriName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanriName.HeaderAppearance = Appearance1
        Me.gpbKanriName.Location = New System.Drawing.Point(572, 56)
        Me.gpbKanriName.Name = "gpbKanriName"
        Me.gpbKanriName.Size = New System.Drawing.Size(412, 124)
        Me.gpbKanriName.TabIndex = 1
        Me.gpbKanriName.Text = "管理一覧表の項目名称（漢字８文字以内）"
        '
        'txtColumnNameUriageDaka
        '
        Me.txtColumnNameUriageDaka.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtColumnNameUriageDaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtColumnNameUriageDaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtColumnNameUriageDaka.HighlightText = True
        Me.txtColumnNameUriageDaka.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtColumnNameUriageDaka.Location = New System.Drawing.Point(184, 28)
        Me.txtColumnNameUriageDaka.MaxLength = 16
        Me.txtColumnNameUriageDaka.Name = "txtColumnNameUriageDaka"
        Me.txtColumnNameUriageDaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtColumnNameUriageDaka.Size = New System.Drawing.Size(136, 24)
        Me.txtColumnNameUriageDaka.TabIndex = 0
        Me.txtColumnNameUriageDaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclColumnNameUriageDaka
        '
        Me.uclColumnNameUriageDaka.Location = New System.Drawing.Point(20, 32)
        Me.uclColumnNameUriageDaka.Name = "uclColumnNameUriageDaka"
        Me.uclColumnNameUriageDaka.Size = New System.Drawing.Size(156, 20)
        Me.uclColumnNameUriageDaka.TabIndex = 0
        Me.uclColumnNameUriageDaka.TabStop = False
        Me.uclColumnNameUriageDaka.Text = "売上高"
        '
        'txtColumnNameUriageGenka
        '
        Me.txtColumnNameUriageGenka.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtColumnNameUriageGenka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtColumnNameUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtColumnNameUriageGenka.HighlightText = True
        Me.txtColumnNameUriageGenka.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtColumnNameUriageGenka.Location = New System.Drawing.Point(184, 56)
        Me.txtColumnNameUriageGenka.MaxLength = 16
        Me.txtColumnNameUriageGenka.Name = "txtColumnNameUriageGenka"
        Me.txtColumnNameUriageGenka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtColumnNameUriageGenka.Size = New System.Drawing.Size(136, 24)
        Me.txtColumnNameUriageGenka.TabIndex = 1
        Me.txtColumnNameUriageGenka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclColumnNameUriageGenka
        '
        Me.uclColumnNameUriageGenka.Location = New System.Drawing.Point(20, 60)
        Me.uclColumnNameUriageGenka.Name = "uclColumnNameUriageGenka"
        Me.uclColumnNameUriageGenka.Size = New System.Drawing.Size(156, 20)
        Me.uclColumnNameUriageGenka.TabIndex = 1
        Me.uclColumnNameUriageGenka.TabStop = False
        Me.uclColumnNameUriageGenka.Text = "製造原価"
        '
        'txtColumnNameUriageSoRieki
        '
        Me.txtColumnNameUriageSoRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtColumnNameUriageSoRieki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtColumnNameUriageSoRieki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtColumnNameUriageSoRieki.HighlightText = True
        Me.txtColumnNameUriageSoRieki.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtColumnNameUriageSoRieki.Location = New System.Drawing.Point(184, 84)
        Me.txtColumnNameUriageSoRieki.MaxLength = 16
        Me.txtColumnNameUriageSoRieki.Name = "txtColumnNameUriageSoRieki"
        Me.txtColumnNameUriageSoRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtColumnNameUriageSoRieki.Size = New System.Drawing.Size(136, 24)
        Me.txtColumnNameUriageSoRieki.TabIndex = 2
        Me.txtColumnNameUriageSoRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclColumnNameUriageSoRieki
        '
        Me.uclColumnNameUriageSoRieki.Location = New System.Drawing.Point(20, 88)
        Me.uclColumnNameUriageSoRieki.Name = "uclColumnNameUriageSoRieki"
        Me.uclColumnNameUriageSoRieki.Size = New System.Drawing.Size(156, 20)
        Me.uclColumnNameUriageSoRieki.TabIndex = 2
        Me.uclColumnNameUriageSoRieki.TabStop = False
        Me.uclColumnNameUriageSoRieki.Text = "売上総利益"
        '
        'gpbOtherName
        '
        Me.gpbOtherName.Controls.Add(Me.lblYMD)
        Me.gpbOtherName.Controls.Add(Me.txtWordNameKaishi)
        Me.gpbOtherName.Controls.Add(Me.uclWordNameKaishi)
        Me.gpbOtherName.Controls.Add(Me.uclWordNameShuryo)
        Me.gpbOtherName.Controls.Add(Me.txtWordNameShuryo)
        Me.gpbOtherName.Controls.Add(Me.lblYoteiYMD)
        Me.gpbOtherName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbOtherName.HeaderAppearance = Appearance2
        Me.gpbOtherName.Location = New System.Drawing.Point(576, 204)
        Me.gpbOtherName.Name = "gpbOtherName"
        Me.gpbOtherName.Size = New System.Drawing.Size(408, 96)
        Me.gpbOtherName.TabIndex = 2
        Me.gpbOtherName.Text = "その他名称（漢字５文字）"
        '
        'lblYMD
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblYMD.Appearance = Appearance17
        Me.lblYMD.Location = New System.Drawing.Point(268, 32)
        Me.lblYMD.Name = "lblYMD"
        Me.lblYMD.Size = New System.Drawing.Size(108, 20)
        Me.lblYMD.TabIndex = 0
        Me.lblYMD.Text = "年月日"
        '
        'txtWordNameKaishi
        '
        Me.txtWordNameKaishi.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtWordNameKaishi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtWordNameKaishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWordNameKaishi.HighlightText = True
        Me.txtWordNameKaishi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtWordNameKaishi.Location = New System.Drawing.Point(180, 28)
        Me.txtWordNameKaishi.MaxLength = 10
        Me.txtWordNameKaishi.Name = "txtWordNameKaishi"
        Me.txtWordNameKaishi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtWordNameKaishi.Size = New System.Drawing.Size(88, 24)
        Me.txtWordNameKaishi.TabIndex = 0
        Me.txtWordNameKaishi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclWordNameKaishi
        '
        Me.uclWordNameKaishi.Location = New System.Drawing.Point(16, 32)
        Me.uclWordNameKaishi.Name = "uclWordNameKaishi"
        Me.uclWordNameKaishi.Size = New System.Drawing.Size(156, 20)
        Me.uclWordNameKaishi.TabIndex = 0
        Me.uclWordNameKaishi.TabStop = False
        Me.uclWordNameKaishi.Text = "作業開始を表す名称"
        '
        'uclWordNameShuryo
        '
        Me.uclWordNameShuryo.Location = New System.Drawing.Point(16, 60)
        Me.uclWordNameShuryo.Name = "uclWordNameShuryo"
        Me.uclWordNameShuryo.Size = New System.Drawing.Size(156, 20)
        Me.uclWordNameShuryo.TabIndex = 1
        Me.uclWordNameShuryo.TabStop = False
        Me.uclWordNameShuryo.Text = "作業終了を表す名称"
        '
        'txtWordNameShuryo
        '
        Me.txtWordNameShuryo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Dark
        Me.txtWordNameShuryo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtWordNameShuryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWordNameShuryo.HighlightText = True
        Me.txtWordNameShuryo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtWordNameShuryo.Location = New System.Drawing.Point(180, 56)
        Me.txtWordNameShuryo.MaxLength = 10
        Me.txtWordNameShuryo.Name = "txtWordNameShuryo"
        Me.txtWordNameShuryo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.GoDown, GrapeCity.Win.Input.KeyActions.GoUp})
        Me.txtWordNameShuryo.Size = New System.Drawing.Size(88, 24)
        Me.txtWordNameShuryo.TabIndex = 1
        Me.txtWordNameShuryo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblYoteiYMD
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYoteiYMD.Appearance = Appearance18
        Me.lblYoteiYMD.Location = New System.Drawing.Point(268, 60)
        Me.lblYoteiYMD.Name = "lblYoteiYMD"
        Me.lblYoteiYMD.Size = New System.Drawing.Size(108, 20)
        Me.lblYoteiYMD.TabIndex = 1
        Me.lblYoteiYMD.Text = "予定年月日"
        '
        'JalnorexFixGuide
        '
        Me.JalnorexFixGuide.FixGuideString = ""
        Me.JalnorexFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.JalnorexFixGuide.Name = "JalnorexFixGuide"
        Me.JalnorexFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.JalnorexFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.JalnorexFixGuide.TabIndex = 0
        Me.JalnorexFixGuide.TabStop = False
        '
        'frmZaiPjOutputNameInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.JalnorexFixGuide)
        Me.Controls.Add(Me.gpbOtherName)
        Me.Controls.Add(Me.gpbKanriName)
        Me.Controls.Add(Me.gpbChohyoTitle)
        Me.Name = "frmZaiPjOutputNameInput"
        Me.Text = "出力帳表・項目名称登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbChohyoTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKanriName, 0)
        Me.Controls.SetChildIndex(Me.gpbOtherName, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbChohyoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoTitle.ResumeLayout(False)
        CType(Me.txtChohyoNameKanri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameYosan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameZandakaTangetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameKanseiKanri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameGenka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameGenkaRengetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameHaifugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameSonneki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameDaicho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoNameHaifusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKanriName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanriName.ResumeLayout(False)
        CType(Me.txtColumnNameUriageDaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumnNameUriageGenka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColumnNameUriageSoRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOtherName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOtherName.ResumeLayout(False)
        CType(Me.txtWordNameKaishi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWordNameShuryo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
