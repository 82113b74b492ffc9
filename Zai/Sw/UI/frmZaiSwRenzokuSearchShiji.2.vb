' Holds the values a caller passes into this search instruction form, and builds the form's extra
' controls. Each property is a plain get/set over its backing field with no checks, so a value
' reads back exactly as it was assigned. The designer routine adds a search pattern caption and
' drop-down list and a processing-settings control to the user area. It also adds a fourth filter
' group with a check-box drop-down for imported journals. It then hides the upper-bound controls
' of the department, tax category, slip number, amount, debit/credit account and slip date ranges,
' so only the lower bound of each stays visible.
Imports System.Array
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway


Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    '原因:処理区分種別が「決算仕訳」の処理を行う場合は 0 を設定
    '      処理区分種別が「借方分割仮払仮受金」の処理を行う場合は 1 を設定
    'ZaiFwConst.KiKbn:
    '日付:2010/01/18

    '原因:元の月を返す
    'Integer:
    '日付:2010/09/26

    '原因:訂正にする月を返す
    'Integer:
    '日付:2010/09/26

    '原因:訂正にする仕訳伝票のシステムIDを返す
    'ZaiSwShiwakeInterfaceData:
    '日付:2010/02/21

    '原因:訂正にする仕訳伝票の内部部門コードを返す
    'int:
    '日付:2011/03/07

    '原因:訂正にする仕訳伝票の内部部門コードを返す
    'int:
    '日付:2011/03/07

    Private Property KazeiKbnData() As ZaiKazeiKbnData
        Get
            Return m_KazeiKbnData
        End Get
        Set(ByVal Value As ZaiKazeiKbnData)
            ' Stored without a Nothing check, so later reads of KazeiKbnData can return Nothing.
            m_KazeiKbnData = Value
        End Set
    End Property

    '原因:内部税区分ID、税区分名称の情報を保持します
    'ZaiZeiritsuData:
    '日付:2010/02/18
    Private Property ZeiritsuData() As ZaiZeiritsuData
        Get
            Return m_ZeiritsuData
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            ' VB names are case-insensitive, so the lowercase value here is the same Value
            ' parameter declared in the signature.
            m_ZeiritsuData = value
        End Set
    End Property
    '原因:処理区分種別が「決算仕訳」の処理を行う場合は 0 を設定
    '      処理区分種別が「借方分割仮払仮受金」の処理を行う場合は 1 を設定
    'ZaiFwConst.KiKbn:
    '日付:2010/01/18
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            Return m_KiKbn
        End Get
        Set(ByVal Value As ZaiFwConst.KiKbn)
            ' An enum setter does not check its argument, so an integer cast to KiKbn that matches
            ' neither of the two cases described above is stored unchanged.
            m_KiKbn = Value
        End Set
    End Property

    '原因:元の月を返す
    'Integer:
    '日付:2010/09/26
    Public Property FromTsuki() As Integer
        Get
            Return m_FromTsuki
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer is accepted, and nothing here compares it with ToTsuki. A caller that
            ' needs the start month to come no later than the end month must check that itself.
            m_FromTsuki = Value
        End Set
    End Property

    '原因:訂正にする月を返す
    'Integer:
    '日付:2010/09/26
    Public Property ToTsuki() As Integer
        Get
            Return m_ToTsuki
        End Get
        Set(ByVal Value As Integer)
            ' Stored independently of FromTsuki. Setting this does not change or reorder the start
            ' month.
            m_ToTsuki = Value
        End Set
    End Property

    '原因:訂正にする仕訳伝票のシステムIDを返す
    'ZaiSwShiwakeInterfaceData:
    '日付:2010/02/21
    Public Property ShiwakeDenpyo() As ZaiSwShiwakeInterfaceData
        Get
            Return m_ShiwakeDenpyo
        End Get
        Set(ByVal Value As ZaiSwShiwakeInterfaceData)
            ' Only the reference is kept, so changes the caller makes to that object after
            ' assigning it are seen through this property.
            m_ShiwakeDenpyo = Value
        End Set
    End Property

    '原因:訂正にする仕訳伝票の内部部門コードを返す
    'int:
    '日付:2011/03/07
    Public Property ChoboKamokuNaibuID() As Integer
        Get
            Return m_ChoboKamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' Kept in its own backing field, separate from ChoboHojoNaibuID. The two must be set
            ' one by one even though their descriptions above read the same.
            m_ChoboKamokuNaibuID = Value
        End Set
    End Property

    '原因:訂正にする仕訳伝票の内部部門コードを返す
    'int:
    '日付:2011/03/07
    Public Property ChoboHojoNaibuID() As Integer
        Get
            Return m_ChoboHojoNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' Independent of ChoboKamokuNaibuID. Assigning one does not clear or update the other.
            m_ChoboHojoNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' A private holder for the selected search pattern data. Only members of this class can assign
    ''' it, and the setter stores whatever it is given, including Nothing.
    ''' </summary>
    Private Property NikkiChoRenzokuSearchPatternData() As ZaiNikkiChoRenzokuSearchPatternData
        Get
            Return m_NikkiChoRenzokuSearchPatternData
        End Get
        Set(ByVal Value As ZaiNikkiChoRenzokuSearchPatternData)
            m_NikkiChoRenzokuSearchPatternData = Value
        End Set
    End Property
#Region " プロパティ (Forms) "

    Private ReadOnly Property OwnerForm() As frmZaiSwShiwakeInputBase
        Get
            ' CType throws InvalidCastException when the owner is a form of any other type, and
            ' gives Nothing when no owner is set. Only use this while the form is owned by a
            ' frmZaiSwShiwakeInputBase.
            Return CType(MyBase.Owner, frmZaiSwShiwakeInputBase)
        End Get
    End Property

#End Region
    '原因:ソート項目
    'String:
    '日付:2015/03/04
    Private _SortKey As String
    ''' <summary>
    ''' The field has no initializer and the setter has no check, so Nothing or an empty string is
    ''' stored as given.
    ''' </summary>
    Public Property SortKey() As String
        Get
            Return _SortKey
        End Get
        Set(ByVal Value As String)
            _SortKey = Value
        End Set
    End Property

    '原因:個別会処理番号とEssam処理番号の対照表
    'Dictionary(Of Integer, Integer):
    '日付:2015/04/07
    ''' <summary>
    ''' The dictionary is handed out and kept by reference, so a caller that changes it after
    ''' getting or setting it changes what this form sees too. The field has no initializer, so it
    ''' reads Nothing until assigned.
    ''' </summary>
    Public Property IndividualSortData() As Dictionary(Of Integer, Integer)
        Get
            Return _IndividualSortData
        End Get
        Set(ByVal Value As Dictionary(Of Integer, Integer))
            _IndividualSortData = Value
        End Set
    End Property

    '原因:デザイナで使用します。

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.cboSearchPatternName = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclShiborikomiPattern = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShoriSettei = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
        Me.uclShiwakeMenu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu()
        Me.guiShiwakeGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
        Me.gbShiborikomi4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboImportShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclImportShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.FintechImageList = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList(Me.components)
        Me.pnlBaseUserArea.SuspendLayout()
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
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbShiborikomi4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbShiborikomi4.SuspendLayout()
        CType(Me.cboImportShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.uclShoriSettei)
        Me.pnlBaseUserArea.Controls.Add(Me.cboSearchPatternName)
        Me.pnlBaseUserArea.Controls.Add(Me.uclShiborikomiPattern)
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.gbShiborikomi4)
        Me.pnlBaseInput.Size = New System.Drawing.Size(1016, 468)
        Me.pnlBaseInput.TabIndex = 0
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbTokurei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi3, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi1, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gpbShiborikomi2, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.gbShiborikomi4, 0)
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.IsUseShiwakeInput = True
        Me.uclZeiritsuKbn.TabIndex = 28
        '
        'lblBumonCodeFromTo
        '
        Me.lblBumonCodeFromTo.Visible = False
        '
        'uclBumonCodeFrom
        '
        Me.uclBumonCodeFrom.IsHiddenCodePlaceholder = False
        Me.uclBumonCodeFrom.IsNullSearch = True
        '
        'uclBumonCodeTo
        '
        Me.uclBumonCodeTo.Visible = False
        '
        'lblKazeiKbnFromTo
        '
        Me.lblKazeiKbnFromTo.Visible = False
        '
        'uclKazeiKbnTo
        '
        Me.uclKazeiKbnTo.Visible = False
        '
        'lblDenpyoNumberFromTo
        '
        Me.lblDenpyoNumberFromTo.Visible = False
        '
        'txtDenpyoNumberTo
        '
        Me.txtDenpyoNumberTo.Visible = False
        '
        'lblDenpyoNumberTo
        '
        Me.lblDenpyoNumberTo.Visible = False
        '
        'txtKingakuFrom
        '
        Me.txtKingakuFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingakuFrom.IsUseTenKeyDecimalReplace = True
        Me.txtKingakuFrom.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        '
        'lblKingakuFromTo
        '
        Me.lblKingakuFromTo.Visible = False
        '
        'txtKingakuTo
        '
        Me.txtKingakuTo.Visible = False
        '
        'lblKingakuTo
        '
        Me.lblKingakuTo.Visible = False
        '
        'uclKariKamokuHojoFrom
        '
        Me.uclKariKamokuHojoFrom.IsHiddenCodePlaceholder = False
        Me.uclKariKamokuHojoFrom.IsHojoNullSearch = True
        Me.uclKariKamokuHojoFrom.IsObeyUseSpaceHojo = False
        '
        'lblKariKamokuHojoFromTo
        '
        Me.lblKariKamokuHojoFromTo.Visible = False
        '
        'uclKariKamokuHojoTo
        '
        Me.uclKariKamokuHojoTo.IsObeyUseSpaceHojo = False
        Me.uclKariKamokuHojoTo.Visible = False
        '
        'uclKashiKamokuHojoFrom
        '
        Me.uclKashiKamokuHojoFrom.IsHiddenCodePlaceholder = False
        Me.uclKashiKamokuHojoFrom.IsHojoNullSearch = True
        Me.uclKashiKamokuHojoFrom.IsObeyUseSpaceHojo = False
        '
        'lblKashiKamokuHojoFromTo
        '
        Me.lblKashiKamokuHojoFromTo.Visible = False
        '
        'uclKashiKamokuHojoTo
        '
        Me.uclKashiKamokuHojoTo.IsObeyUseSpaceHojo = False
        Me.uclKashiKamokuHojoTo.Visible = False
        '
        'pnlKariRonriKbn
        '
        Me.pnlKariRonriKbn.Visible = False
        '
        'gpbShiborikomi2
        '
        Me.gpbShiborikomi2.Size = New System.Drawing.Size(611, 313)
        '
        'lblFromToDenpyoDate
        '
        Me.lblFromToDenpyoDate.Visible = False
        '
        'txtToDenpyoMonth
        '
        Me.txtToDenpyoMonth.Visible = False
        '
        'lblToDenpyoMonth
        '
        Me.lblToDenpyoMonth.Visible = False
        '
        'txtToDenpyoDay
        '
        Me.txtToDenpyoDay.Visible = False
        '
        'lblToDenpyoDay
        '
        Me.lblToDenpyoDay.Visible = False
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Location = New System.Drawing.Point(633, 221)
        Me.gpbTokurei.Size = New System.Drawing.Size(367, 46)
        '
        'cmbTokurei
        '
        Me.cmbTokurei.Location = New System.Drawing.Point(159, 19)
        Me.cmbTokurei.Size = New System.Drawing.Size(199, 20)
        '
        'uclTokurei
        '
        Me.uclTokurei.Location = New System.Drawing.Point(9, 19)
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 653)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F7KeyText = "検索パタ ーン登録"
        Me.uclBaseFunction.F8KeyText = "検索パタ ーン削除"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 615)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 559)
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 540)
        '
        'cboSearchPatternName
        '
        Me.cboSearchPatternName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.cboSearchPatternName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchPatternName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSearchPatternName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSearchPatternName.Location = New System.Drawing.Point(696, 11)
        Me.cboSearchPatternName.Name = "cboSearchPatternName"
        Me.cboSearchPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboSearchPatternName.Size = New System.Drawing.Size(184, 20)
        Me.cboSearchPatternName.TabIndex = 2
        Me.cboSearchPatternName.Value = ""
        '
        'uclShiborikomiPattern
        '
        Me.uclShiborikomiPattern.Location = New System.Drawing.Point(576, 11)
        Me.uclShiborikomiPattern.Name = "uclShiborikomiPattern"
        Me.uclShiborikomiPattern.Size = New System.Drawing.Size(112, 20)
        Me.uclShiborikomiPattern.TabIndex = 1
        Me.uclShiborikomiPattern.TabStop = False
        Me.uclShiborikomiPattern.Text = "検索パターン"
        '
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(888, 4)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 82
        Me.uclShoriSettei.TabStop = False
        '
        'uclShiwakeMenu
        '
        '
        'guiShiwakeGuide
        '
        Me.guiShiwakeGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiShiwakeGuide.GuideData = Nothing
        Me.guiShiwakeGuide.GuideFormType = Nothing
        Me.guiShiwakeGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiShiwakeGuide.GuidePositionID = Nothing
        Me.guiShiwakeGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiShiwakeGuide.ParentForm = Me
        Me.guiShiwakeGuide.ShiwakeStartCheck = True
        Me.guiShiwakeGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShiwakeGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShiwakeGuide.UserContext = Nothing
        '
        'gbShiborikomi4
        '
        Me.gbShiborikomi4.Controls.Add(Me.cboImportShiwake)
        Me.gbShiborikomi4.Controls.Add(Me.uclImportShiwake)
        Me.gbShiborikomi4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gbShiborikomi4.HeaderAppearance = Appearance1
        Me.gbShiborikomi4.Location = New System.Drawing.Point(633, 168)
        Me.gbShiborikomi4.Name = "gbShiborikomi4"
        Me.gbShiborikomi4.Size = New System.Drawing.Size(367, 48)
        Me.gbShiborikomi4.TabIndex = 78
        Me.gbShiborikomi4.Text = "絞込み項目４"
        '
        'cboImportShiwake
        '
        Me.cboImportShiwake.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImportShiwake.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.CheckBoxes
        Me.cboImportShiwake.Location = New System.Drawing.Point(161, 19)
        Me.cboImportShiwake.Name = "cboImportShiwake"
        Me.cboImportShiwake.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboImportShiwake.Size = New System.Drawing.Size(197, 20)
        Me.cboImportShiwake.TabIndex = 23
        Me.cboImportShiwake.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FullEdit
        Me.cboImportShiwake.Value = ""
        '
        'uclImportShiwake
        '
        Me.uclImportShiwake.Location = New System.Drawing.Point(9, 19)
        Me.uclImportShiwake.Name = "uclImportShiwake"
        Me.uclImportShiwake.Size = New System.Drawing.Size(146, 20)
        Me.uclImportShiwake.TabIndex = 0
        Me.uclImportShiwake.TabStop = False
        Me.uclImportShiwake.Text = "外部取込仕訳検索"
        '
        'frmZaiSwRenzokuSearchShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 675)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.uclShiwakeMenu
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwRenzokuSearchShiji"
        Me.Text = "仕訳連続検索指示"
        Me.pnlBaseUserArea.ResumeLayout(False)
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
        CType(Me.cboSearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbShiborikomi4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbShiborikomi4.ResumeLayout(False)
        CType(Me.cboImportShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
