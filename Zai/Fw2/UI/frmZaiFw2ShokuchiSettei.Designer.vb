<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2ShokuchiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents JalnorexLine15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDenpyoNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlShiwakeInput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents picArrow As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents lblDate As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKari As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSlash1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMoney As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMoney1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKari1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoNo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDate1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDate2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoNo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKari2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMoney2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSlash2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDate3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoNo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKari3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMoney3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSlash3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optMotoAiteShokuchiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optMotoAiteShokuchiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKbn0Input1Date As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input1Kamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input1Money As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input1Title As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input2Title As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input2Money As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input2Date As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Input2Kamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0ResultTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0ResultMoney As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0ResultDate As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0ResultKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn0Text As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultMoney1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultDate1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input2Title As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input2Money As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input2Date As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input2Kamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input1Title As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input1Money As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input1Date As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Input1Kamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultMoney2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultDate2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1ResultKamoku2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn1Text As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddText As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbAddText As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiFw2ShokuchiSettei))
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblDenpyoNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSlash1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMoney = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMoney1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoNo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoNo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMoney2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSlash2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDate3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoNo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMoney3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSlash3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.optMotoAiteShokuchiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMotoAiteShokuchiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKbn0Input1Date = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Input1Kamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Input1Money = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Input1Title = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKbn0Input2Title = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Input2Money = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Input2Date = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Input2Kamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKbn0ResultTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0ResultMoney = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0ResultDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0ResultKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn0Text = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKbn1ResultTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1ResultMoney1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1ResultDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1ResultKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKbn1Input2Title = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Input2Money = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Input2Date = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Input2Kamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKbn1Input1Title = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Input1Money = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Input1Date = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Input1Kamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1ResultMoney2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1ResultDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1ResultKamoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKbn1Text = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbAddText = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblAddText = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.picArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.pnlShiwakeInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.gpbKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.gpbKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        CType(Me.gpbAddText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAddText.SuspendLayout()
        Me.pnlShiwakeInput.SuspendLayout()
        CType(Me.gpbKbn0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKbn0.SuspendLayout()
        CType(Me.gpbKbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKbn1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDenpyoNo
        '
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblDenpyoNo.Appearance = Appearance1
        Me.lblDenpyoNo.Location = New System.Drawing.Point(8, 14)
        Me.lblDenpyoNo.Name = "lblDenpyoNo"
        Me.lblDenpyoNo.Size = New System.Drawing.Size(56, 16)
        Me.lblDenpyoNo.TabIndex = 0
        Me.lblDenpyoNo.Text = "伝票No"
        '
        'lblDate
        '
        Appearance2.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblDate.Appearance = Appearance2
        Me.lblDate.Location = New System.Drawing.Point(72, 14)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(40, 16)
        Me.lblDate.TabIndex = 1
        Me.lblDate.Text = "月日"
        '
        'lblSlash1
        '
        Appearance3.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblSlash1.Appearance = Appearance3
        Me.lblSlash1.Location = New System.Drawing.Point(232, 40)
        Me.lblSlash1.Name = "lblSlash1"
        Me.lblSlash1.Size = New System.Drawing.Size(16, 16)
        Me.lblSlash1.TabIndex = 3
        Me.lblSlash1.Text = "／"
        '
        'lblKashi
        '
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKashi.Appearance = Appearance4
        Me.lblKashi.Location = New System.Drawing.Point(256, 14)
        Me.lblKashi.Name = "lblKashi"
        Me.lblKashi.Size = New System.Drawing.Size(96, 16)
        Me.lblKashi.TabIndex = 4
        Me.lblKashi.Text = "貸方"
        '
        'lblMoney
        '
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblMoney.Appearance = Appearance5
        Me.lblMoney.Location = New System.Drawing.Point(352, 14)
        Me.lblMoney.Name = "lblMoney"
        Me.lblMoney.Size = New System.Drawing.Size(80, 16)
        Me.lblMoney.TabIndex = 5
        Me.lblMoney.Text = "金額"
        '
        'lblMoney1
        '
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblMoney1.Appearance = Appearance6
        Me.lblMoney1.Location = New System.Drawing.Point(344, 40)
        Me.lblMoney1.Name = "lblMoney1"
        Me.lblMoney1.Size = New System.Drawing.Size(80, 16)
        Me.lblMoney1.TabIndex = 6
        Me.lblMoney1.Text = "20,000"
        '
        'lblKashi1
        '
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKashi1.Appearance = Appearance7
        Me.lblKashi1.Location = New System.Drawing.Point(264, 40)
        Me.lblKashi1.Name = "lblKashi1"
        Me.lblKashi1.Size = New System.Drawing.Size(96, 16)
        Me.lblKashi1.TabIndex = 7
        Me.lblKashi1.Text = "諸         口"
        '
        'lblKari1
        '
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKari1.Appearance = Appearance8
        Me.lblKari1.Location = New System.Drawing.Point(128, 40)
        Me.lblKari1.Name = "lblKari1"
        Me.lblKari1.Size = New System.Drawing.Size(96, 16)
        Me.lblKari1.TabIndex = 9
        Me.lblKari1.Text = "売   掛   金"
        '
        'lblKari
        '
        Appearance9.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKari.Appearance = Appearance9
        Me.lblKari.Location = New System.Drawing.Point(120, 14)
        Me.lblKari.Name = "lblKari"
        Me.lblKari.Size = New System.Drawing.Size(96, 16)
        Me.lblKari.TabIndex = 8
        Me.lblKari.Text = "借方"
        '
        'lblDenpyoNo1
        '
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblDenpyoNo1.Appearance = Appearance10
        Me.lblDenpyoNo1.Location = New System.Drawing.Point(16, 40)
        Me.lblDenpyoNo1.Name = "lblDenpyoNo1"
        Me.lblDenpyoNo1.Size = New System.Drawing.Size(48, 16)
        Me.lblDenpyoNo1.TabIndex = 10
        Me.lblDenpyoNo1.Text = "1"
        '
        'lblDate1
        '
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblDate1.Appearance = Appearance11
        Me.lblDate1.Location = New System.Drawing.Point(72, 40)
        Me.lblDate1.Name = "lblDate1"
        Me.lblDate1.Size = New System.Drawing.Size(40, 16)
        Me.lblDate1.TabIndex = 11
        Me.lblDate1.Text = "4.1"
        '
        'lblDate2
        '
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblDate2.Appearance = Appearance12
        Me.lblDate2.Location = New System.Drawing.Point(72, 56)
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.Size = New System.Drawing.Size(40, 16)
        Me.lblDate2.TabIndex = 17
        Me.lblDate2.Text = "4.1"
        '
        'lblDenpyoNo2
        '
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblDenpyoNo2.Appearance = Appearance13
        Me.lblDenpyoNo2.Location = New System.Drawing.Point(16, 56)
        Me.lblDenpyoNo2.Name = "lblDenpyoNo2"
        Me.lblDenpyoNo2.Size = New System.Drawing.Size(48, 16)
        Me.lblDenpyoNo2.TabIndex = 16
        Me.lblDenpyoNo2.Text = "1"
        '
        'lblKari2
        '
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKari2.Appearance = Appearance14
        Me.lblKari2.Location = New System.Drawing.Point(128, 56)
        Me.lblKari2.Name = "lblKari2"
        Me.lblKari2.Size = New System.Drawing.Size(96, 16)
        Me.lblKari2.TabIndex = 15
        Me.lblKari2.Text = "前   受   金"
        '
        'lblKashi2
        '
        Appearance15.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKashi2.Appearance = Appearance15
        Me.lblKashi2.Location = New System.Drawing.Point(264, 56)
        Me.lblKashi2.Name = "lblKashi2"
        Me.lblKashi2.Size = New System.Drawing.Size(96, 16)
        Me.lblKashi2.TabIndex = 14
        Me.lblKashi2.Text = "諸         口"
        '
        'lblMoney2
        '
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblMoney2.Appearance = Appearance16
        Me.lblMoney2.Location = New System.Drawing.Point(344, 56)
        Me.lblMoney2.Name = "lblMoney2"
        Me.lblMoney2.Size = New System.Drawing.Size(80, 16)
        Me.lblMoney2.TabIndex = 13
        Me.lblMoney2.Text = "10,000"
        '
        'lblSlash2
        '
        Appearance17.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblSlash2.Appearance = Appearance17
        Me.lblSlash2.Location = New System.Drawing.Point(232, 56)
        Me.lblSlash2.Name = "lblSlash2"
        Me.lblSlash2.Size = New System.Drawing.Size(16, 16)
        Me.lblSlash2.TabIndex = 12
        Me.lblSlash2.Text = "／"
        '
        'lblDate3
        '
        Appearance18.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblDate3.Appearance = Appearance18
        Me.lblDate3.Location = New System.Drawing.Point(72, 72)
        Me.lblDate3.Name = "lblDate3"
        Me.lblDate3.Size = New System.Drawing.Size(40, 16)
        Me.lblDate3.TabIndex = 23
        Me.lblDate3.Text = "4.1"
        '
        'lblDenpyoNo3
        '
        Appearance19.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblDenpyoNo3.Appearance = Appearance19
        Me.lblDenpyoNo3.Location = New System.Drawing.Point(16, 72)
        Me.lblDenpyoNo3.Name = "lblDenpyoNo3"
        Me.lblDenpyoNo3.Size = New System.Drawing.Size(48, 16)
        Me.lblDenpyoNo3.TabIndex = 22
        Me.lblDenpyoNo3.Text = "1"
        '
        'lblKari3
        '
        Appearance20.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKari3.Appearance = Appearance20
        Me.lblKari3.Location = New System.Drawing.Point(128, 72)
        Me.lblKari3.Name = "lblKari3"
        Me.lblKari3.Size = New System.Drawing.Size(96, 16)
        Me.lblKari3.TabIndex = 21
        Me.lblKari3.Text = "諸         口"
        '
        'lblKashi3
        '
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKashi3.Appearance = Appearance21
        Me.lblKashi3.Location = New System.Drawing.Point(264, 72)
        Me.lblKashi3.Name = "lblKashi3"
        Me.lblKashi3.Size = New System.Drawing.Size(96, 16)
        Me.lblKashi3.TabIndex = 20
        Me.lblKashi3.Text = "売         上"
        '
        'lblMoney3
        '
        Appearance22.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblMoney3.Appearance = Appearance22
        Me.lblMoney3.Location = New System.Drawing.Point(344, 72)
        Me.lblMoney3.Name = "lblMoney3"
        Me.lblMoney3.Size = New System.Drawing.Size(80, 16)
        Me.lblMoney3.TabIndex = 19
        Me.lblMoney3.Text = "30,000"
        '
        'lblSlash3
        '
        Appearance23.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblSlash3.Appearance = Appearance23
        Me.lblSlash3.Location = New System.Drawing.Point(232, 72)
        Me.lblSlash3.Name = "lblSlash3"
        Me.lblSlash3.Size = New System.Drawing.Size(16, 16)
        Me.lblSlash3.TabIndex = 18
        Me.lblSlash3.Text = "／"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(8, 32)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(424, 1)
        Me.JalnorexLine1.TabIndex = 24
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(8, 8)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(424, 1)
        Me.JalnorexLine2.TabIndex = 25
        Me.JalnorexLine2.TabStop = False
        '
        'optMotoAiteShokuchiKbn0
        '
        Me.optMotoAiteShokuchiKbn0.Location = New System.Drawing.Point(32, 160)
        Me.optMotoAiteShokuchiKbn0.Name = "optMotoAiteShokuchiKbn0"
        Me.optMotoAiteShokuchiKbn0.Size = New System.Drawing.Size(144, 24)
        Me.optMotoAiteShokuchiKbn0.TabIndex = 0
        Me.optMotoAiteShokuchiKbn0.Text = """諸口""勘定で出力"
        '
        'optMotoAiteShokuchiKbn1
        '
        Me.optMotoAiteShokuchiKbn1.Location = New System.Drawing.Point(32, 288)
        Me.optMotoAiteShokuchiKbn1.Name = "optMotoAiteShokuchiKbn1"
        Me.optMotoAiteShokuchiKbn1.Size = New System.Drawing.Size(136, 24)
        Me.optMotoAiteShokuchiKbn1.TabIndex = 1
        Me.optMotoAiteShokuchiKbn1.Text = "複数科目で出力"
        '
        'lblKbn0Input1Date
        '
        Appearance24.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn0Input1Date.Appearance = Appearance24
        Me.lblKbn0Input1Date.Location = New System.Drawing.Point(24, 44)
        Me.lblKbn0Input1Date.Name = "lblKbn0Input1Date"
        Me.lblKbn0Input1Date.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn0Input1Date.TabIndex = 29
        Me.lblKbn0Input1Date.Text = "4.1"
        '
        'lblKbn0Input1Kamoku
        '
        Appearance25.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn0Input1Kamoku.Appearance = Appearance25
        Me.lblKbn0Input1Kamoku.Location = New System.Drawing.Point(56, 44)
        Me.lblKbn0Input1Kamoku.Name = "lblKbn0Input1Kamoku"
        Me.lblKbn0Input1Kamoku.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn0Input1Kamoku.TabIndex = 28
        Me.lblKbn0Input1Kamoku.Text = "売　　上"
        '
        'lblKbn0Input1Money
        '
        Appearance26.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn0Input1Money.Appearance = Appearance26
        Me.lblKbn0Input1Money.Location = New System.Drawing.Point(120, 44)
        Me.lblKbn0Input1Money.Name = "lblKbn0Input1Money"
        Me.lblKbn0Input1Money.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn0Input1Money.TabIndex = 30
        Me.lblKbn0Input1Money.Text = "20,000"
        '
        'lblKbn0Input1Title
        '
        Appearance27.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn0Input1Title.Appearance = Appearance27
        Me.lblKbn0Input1Title.Location = New System.Drawing.Point(24, 20)
        Me.lblKbn0Input1Title.Name = "lblKbn0Input1Title"
        Me.lblKbn0Input1Title.Size = New System.Drawing.Size(208, 16)
        Me.lblKbn0Input1Title.TabIndex = 31
        Me.lblKbn0Input1Title.Text = "売   掛   金"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(16, 38)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(216, 1)
        Me.JalnorexLine3.TabIndex = 32
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(180, 39)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine4.TabIndex = 33
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(420, 39)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine5.TabIndex = 39
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(256, 38)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(216, 1)
        Me.JalnorexLine6.TabIndex = 38
        Me.JalnorexLine6.TabStop = False
        '
        'lblKbn0Input2Title
        '
        Appearance28.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn0Input2Title.Appearance = Appearance28
        Me.lblKbn0Input2Title.Location = New System.Drawing.Point(264, 20)
        Me.lblKbn0Input2Title.Name = "lblKbn0Input2Title"
        Me.lblKbn0Input2Title.Size = New System.Drawing.Size(208, 16)
        Me.lblKbn0Input2Title.TabIndex = 37
        Me.lblKbn0Input2Title.Text = "前   受   金"
        '
        'lblKbn0Input2Money
        '
        Appearance29.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn0Input2Money.Appearance = Appearance29
        Me.lblKbn0Input2Money.Location = New System.Drawing.Point(360, 44)
        Me.lblKbn0Input2Money.Name = "lblKbn0Input2Money"
        Me.lblKbn0Input2Money.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn0Input2Money.TabIndex = 36
        Me.lblKbn0Input2Money.Text = "10,000"
        '
        'lblKbn0Input2Date
        '
        Appearance30.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn0Input2Date.Appearance = Appearance30
        Me.lblKbn0Input2Date.Location = New System.Drawing.Point(264, 44)
        Me.lblKbn0Input2Date.Name = "lblKbn0Input2Date"
        Me.lblKbn0Input2Date.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn0Input2Date.TabIndex = 35
        Me.lblKbn0Input2Date.Text = "4.1"
        '
        'lblKbn0Input2Kamoku
        '
        Appearance31.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn0Input2Kamoku.Appearance = Appearance31
        Me.lblKbn0Input2Kamoku.Location = New System.Drawing.Point(296, 44)
        Me.lblKbn0Input2Kamoku.Name = "lblKbn0Input2Kamoku"
        Me.lblKbn0Input2Kamoku.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn0Input2Kamoku.TabIndex = 34
        Me.lblKbn0Input2Kamoku.Text = "売　　上"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(544, 39)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine7.TabIndex = 45
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(496, 38)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(216, 1)
        Me.JalnorexLine8.TabIndex = 44
        Me.JalnorexLine8.TabStop = False
        '
        'lblKbn0ResultTitle
        '
        Appearance32.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn0ResultTitle.Appearance = Appearance32
        Me.lblKbn0ResultTitle.Location = New System.Drawing.Point(504, 20)
        Me.lblKbn0ResultTitle.Name = "lblKbn0ResultTitle"
        Me.lblKbn0ResultTitle.Size = New System.Drawing.Size(208, 16)
        Me.lblKbn0ResultTitle.TabIndex = 43
        Me.lblKbn0ResultTitle.Text = "売        上"
        '
        'lblKbn0ResultMoney
        '
        Appearance33.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn0ResultMoney.Appearance = Appearance33
        Me.lblKbn0ResultMoney.Location = New System.Drawing.Point(656, 44)
        Me.lblKbn0ResultMoney.Name = "lblKbn0ResultMoney"
        Me.lblKbn0ResultMoney.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn0ResultMoney.TabIndex = 42
        Me.lblKbn0ResultMoney.Text = "30,000"
        '
        'lblKbn0ResultDate
        '
        Appearance34.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn0ResultDate.Appearance = Appearance34
        Me.lblKbn0ResultDate.Location = New System.Drawing.Point(560, 44)
        Me.lblKbn0ResultDate.Name = "lblKbn0ResultDate"
        Me.lblKbn0ResultDate.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn0ResultDate.TabIndex = 41
        Me.lblKbn0ResultDate.Text = "4.1"
        '
        'lblKbn0ResultKamoku
        '
        Appearance35.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn0ResultKamoku.Appearance = Appearance35
        Me.lblKbn0ResultKamoku.Location = New System.Drawing.Point(592, 44)
        Me.lblKbn0ResultKamoku.Name = "lblKbn0ResultKamoku"
        Me.lblKbn0ResultKamoku.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn0ResultKamoku.TabIndex = 40
        Me.lblKbn0ResultKamoku.Text = "諸　　口"
        '
        'lblKbn0Text
        '
        Me.lblKbn0Text.Location = New System.Drawing.Point(16, 80)
        Me.lblKbn0Text.Name = "lblKbn0Text"
        Me.lblKbn0Text.Size = New System.Drawing.Size(708, 16)
        Me.lblKbn0Text.TabIndex = 46
        Me.lblKbn0Text.Text = "※売掛金、前受金の相手科目は売上に置き換えますが、売上の相手科目は""諸口""勘定で出力します。"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(544, 39)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine9.TabIndex = 64
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(496, 38)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(216, 1)
        Me.JalnorexLine10.TabIndex = 63
        Me.JalnorexLine10.TabStop = False
        '
        'lblKbn1ResultTitle
        '
        Appearance36.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1ResultTitle.Appearance = Appearance36
        Me.lblKbn1ResultTitle.Location = New System.Drawing.Point(496, 20)
        Me.lblKbn1ResultTitle.Name = "lblKbn1ResultTitle"
        Me.lblKbn1ResultTitle.Size = New System.Drawing.Size(216, 16)
        Me.lblKbn1ResultTitle.TabIndex = 62
        Me.lblKbn1ResultTitle.Text = "売        上"
        '
        'lblKbn1ResultMoney1
        '
        Appearance37.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn1ResultMoney1.Appearance = Appearance37
        Me.lblKbn1ResultMoney1.Location = New System.Drawing.Point(656, 44)
        Me.lblKbn1ResultMoney1.Name = "lblKbn1ResultMoney1"
        Me.lblKbn1ResultMoney1.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn1ResultMoney1.TabIndex = 61
        Me.lblKbn1ResultMoney1.Text = "20,000"
        '
        'lblKbn1ResultDate1
        '
        Appearance38.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1ResultDate1.Appearance = Appearance38
        Me.lblKbn1ResultDate1.Location = New System.Drawing.Point(560, 44)
        Me.lblKbn1ResultDate1.Name = "lblKbn1ResultDate1"
        Me.lblKbn1ResultDate1.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn1ResultDate1.TabIndex = 60
        Me.lblKbn1ResultDate1.Text = "4.1"
        '
        'lblKbn1ResultKamoku1
        '
        Appearance39.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn1ResultKamoku1.Appearance = Appearance39
        Me.lblKbn1ResultKamoku1.Location = New System.Drawing.Point(592, 44)
        Me.lblKbn1ResultKamoku1.Name = "lblKbn1ResultKamoku1"
        Me.lblKbn1ResultKamoku1.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn1ResultKamoku1.TabIndex = 59
        Me.lblKbn1ResultKamoku1.Text = "売 掛 金"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(420, 39)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine11.TabIndex = 58
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(256, 38)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(216, 1)
        Me.JalnorexLine12.TabIndex = 57
        Me.JalnorexLine12.TabStop = False
        '
        'lblKbn1Input2Title
        '
        Appearance40.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1Input2Title.Appearance = Appearance40
        Me.lblKbn1Input2Title.Location = New System.Drawing.Point(264, 20)
        Me.lblKbn1Input2Title.Name = "lblKbn1Input2Title"
        Me.lblKbn1Input2Title.Size = New System.Drawing.Size(208, 16)
        Me.lblKbn1Input2Title.TabIndex = 56
        Me.lblKbn1Input2Title.Text = "前   受   金"
        '
        'lblKbn1Input2Money
        '
        Appearance41.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn1Input2Money.Appearance = Appearance41
        Me.lblKbn1Input2Money.Location = New System.Drawing.Point(360, 44)
        Me.lblKbn1Input2Money.Name = "lblKbn1Input2Money"
        Me.lblKbn1Input2Money.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn1Input2Money.TabIndex = 55
        Me.lblKbn1Input2Money.Text = "10,000"
        '
        'lblKbn1Input2Date
        '
        Appearance42.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1Input2Date.Appearance = Appearance42
        Me.lblKbn1Input2Date.Location = New System.Drawing.Point(264, 44)
        Me.lblKbn1Input2Date.Name = "lblKbn1Input2Date"
        Me.lblKbn1Input2Date.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn1Input2Date.TabIndex = 54
        Me.lblKbn1Input2Date.Text = "4.1"
        '
        'lblKbn1Input2Kamoku
        '
        Appearance43.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn1Input2Kamoku.Appearance = Appearance43
        Me.lblKbn1Input2Kamoku.Location = New System.Drawing.Point(296, 44)
        Me.lblKbn1Input2Kamoku.Name = "lblKbn1Input2Kamoku"
        Me.lblKbn1Input2Kamoku.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn1Input2Kamoku.TabIndex = 53
        Me.lblKbn1Input2Kamoku.Text = "売　　上"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(180, 39)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine13.TabIndex = 52
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(16, 38)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(216, 1)
        Me.JalnorexLine14.TabIndex = 51
        Me.JalnorexLine14.TabStop = False
        '
        'lblKbn1Input1Title
        '
        Appearance44.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1Input1Title.Appearance = Appearance44
        Me.lblKbn1Input1Title.Location = New System.Drawing.Point(24, 20)
        Me.lblKbn1Input1Title.Name = "lblKbn1Input1Title"
        Me.lblKbn1Input1Title.Size = New System.Drawing.Size(208, 16)
        Me.lblKbn1Input1Title.TabIndex = 50
        Me.lblKbn1Input1Title.Text = "売   掛   金"
        '
        'lblKbn1Input1Money
        '
        Appearance45.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn1Input1Money.Appearance = Appearance45
        Me.lblKbn1Input1Money.Location = New System.Drawing.Point(120, 44)
        Me.lblKbn1Input1Money.Name = "lblKbn1Input1Money"
        Me.lblKbn1Input1Money.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn1Input1Money.TabIndex = 49
        Me.lblKbn1Input1Money.Text = "20,000"
        '
        'lblKbn1Input1Date
        '
        Appearance46.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1Input1Date.Appearance = Appearance46
        Me.lblKbn1Input1Date.Location = New System.Drawing.Point(24, 44)
        Me.lblKbn1Input1Date.Name = "lblKbn1Input1Date"
        Me.lblKbn1Input1Date.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn1Input1Date.TabIndex = 48
        Me.lblKbn1Input1Date.Text = "4.1"
        '
        'lblKbn1Input1Kamoku
        '
        Appearance47.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn1Input1Kamoku.Appearance = Appearance47
        Me.lblKbn1Input1Kamoku.Location = New System.Drawing.Point(56, 44)
        Me.lblKbn1Input1Kamoku.Name = "lblKbn1Input1Kamoku"
        Me.lblKbn1Input1Kamoku.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn1Input1Kamoku.TabIndex = 47
        Me.lblKbn1Input1Kamoku.Text = "売　　上"
        '
        'lblKbn1ResultMoney2
        '
        Appearance48.TextHAlign = Infragistics.Win.HAlign.Right
        Me.lblKbn1ResultMoney2.Appearance = Appearance48
        Me.lblKbn1ResultMoney2.Location = New System.Drawing.Point(656, 60)
        Me.lblKbn1ResultMoney2.Name = "lblKbn1ResultMoney2"
        Me.lblKbn1ResultMoney2.Size = New System.Drawing.Size(56, 16)
        Me.lblKbn1ResultMoney2.TabIndex = 67
        Me.lblKbn1ResultMoney2.Text = "10,000"
        '
        'lblKbn1ResultDate2
        '
        Appearance49.TextHAlign = Infragistics.Win.HAlign.Center
        Me.lblKbn1ResultDate2.Appearance = Appearance49
        Me.lblKbn1ResultDate2.Location = New System.Drawing.Point(560, 60)
        Me.lblKbn1ResultDate2.Name = "lblKbn1ResultDate2"
        Me.lblKbn1ResultDate2.Size = New System.Drawing.Size(24, 16)
        Me.lblKbn1ResultDate2.TabIndex = 66
        Me.lblKbn1ResultDate2.Text = "4.1"
        '
        'lblKbn1ResultKamoku2
        '
        Appearance50.TextHAlign = Infragistics.Win.HAlign.Left
        Me.lblKbn1ResultKamoku2.Appearance = Appearance50
        Me.lblKbn1ResultKamoku2.Location = New System.Drawing.Point(592, 60)
        Me.lblKbn1ResultKamoku2.Name = "lblKbn1ResultKamoku2"
        Me.lblKbn1ResultKamoku2.Size = New System.Drawing.Size(64, 16)
        Me.lblKbn1ResultKamoku2.TabIndex = 65
        Me.lblKbn1ResultKamoku2.Text = "前 受 金"
        '
        'lblKbn1Text
        '
        Me.lblKbn1Text.Location = New System.Drawing.Point(16, 96)
        Me.lblKbn1Text.Name = "lblKbn1Text"
        Me.lblKbn1Text.Size = New System.Drawing.Size(708, 36)
        Me.lblKbn1Text.TabIndex = 68
        Me.lblKbn1Text.Text = "※売掛金、前受金の相手科目は売上に置き換えます。更に、売上の相手科目は売掛金と前受金の複数科目で" & vbCrLf & "　出力します。"
        '
        'gpbAddText
        '
        Me.gpbAddText.Controls.Add(Me.lblAddText)
        Appearance51.ForeColor = System.Drawing.Color.Blue
        Me.gpbAddText.HeaderAppearance = Appearance51
        Me.gpbAddText.Location = New System.Drawing.Point(24, 452)
        Me.gpbAddText.Name = "gpbAddText"
        Me.gpbAddText.Size = New System.Drawing.Size(736, 56)
        Me.gpbAddText.SupportThemes = False
        Me.gpbAddText.TabIndex = 69
        '
        'lblAddText
        '
        Me.lblAddText.Location = New System.Drawing.Point(16, 12)
        Me.lblAddText.Name = "lblAddText"
        Me.lblAddText.Size = New System.Drawing.Size(708, 36)
        Me.lblAddText.TabIndex = 69
        Me.lblAddText.Text = "上記は１科目対複数科目の場合の出力であり、複数科目対複数科目のように、相手科目が特定できない場合は" & vbCrLf & """諸口""勘定で出力します。"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Location = New System.Drawing.Point(560, 516)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Location = New System.Drawing.Point(656, 516)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        '
        'picArrow
        '
        Me.picArrow.BorderShadowColor = System.Drawing.Color.Empty
        Me.picArrow.Image = resources.GetObject("picArrow.Image")
        Me.picArrow.ImageTransparentColor = System.Drawing.Color.White
        Me.picArrow.Location = New System.Drawing.Point(200, 120)
        Me.picArrow.Name = "picArrow"
        Me.picArrow.Size = New System.Drawing.Size(83, 39)
        Me.picArrow.TabIndex = 72
        '
        'pnlShiwakeInput
        '
        Me.pnlShiwakeInput.BackColor = System.Drawing.Color.White
        Me.pnlShiwakeInput.Controls.Add(Me.lblDenpyoNo2)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKari2)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKashi2)
        Me.pnlShiwakeInput.Controls.Add(Me.lblMoney2)
        Me.pnlShiwakeInput.Controls.Add(Me.lblSlash2)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDate3)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDenpyoNo3)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKari3)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKashi3)
        Me.pnlShiwakeInput.Controls.Add(Me.lblMoney3)
        Me.pnlShiwakeInput.Controls.Add(Me.lblSlash3)
        Me.pnlShiwakeInput.Controls.Add(Me.JalnorexLine1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDenpyoNo)
        Me.pnlShiwakeInput.Controls.Add(Me.lblMoney)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKashi)
        Me.pnlShiwakeInput.Controls.Add(Me.lblSlash1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDate)
        Me.pnlShiwakeInput.Controls.Add(Me.JalnorexLine2)
        Me.pnlShiwakeInput.Controls.Add(Me.lblMoney1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKashi1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKari1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblKari)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDenpyoNo1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDate1)
        Me.pnlShiwakeInput.Controls.Add(Me.lblDate2)
        Me.pnlShiwakeInput.Location = New System.Drawing.Point(16, 16)
        Me.pnlShiwakeInput.Name = "pnlShiwakeInput"
        Me.pnlShiwakeInput.Size = New System.Drawing.Size(440, 96)
        Me.pnlShiwakeInput.TabIndex = 73
        '
        'gpbKbn0
        '
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine7)
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine8)
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine3)
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine4)
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine5)
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine6)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Text)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0ResultKamoku)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0ResultMoney)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0ResultTitle)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input2Kamoku)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input2Date)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input2Money)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input2Title)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input1Date)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input1Kamoku)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input1Money)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0ResultDate)
        Me.gpbKbn0.Controls.Add(Me.lblKbn0Input1Title)
        Me.gpbKbn0.Controls.Add(Me.JalnorexLine15)
        Appearance52.ForeColor = System.Drawing.Color.Blue
        Me.gpbKbn0.HeaderAppearance = Appearance52
        Me.gpbKbn0.Location = New System.Drawing.Point(24, 168)
        Me.gpbKbn0.Name = "gpbKbn0"
        Me.gpbKbn0.Size = New System.Drawing.Size(736, 108)
        Me.gpbKbn0.SupportThemes = False
        Me.gpbKbn0.TabIndex = 74
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineColor = System.Drawing.Color.Red
        Me.JalnorexLine15.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine15.LineWidth = 2
        Me.JalnorexLine15.Location = New System.Drawing.Point(488, 12)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(232, 56)
        Me.JalnorexLine15.TabIndex = 47
        Me.JalnorexLine15.TabStop = False
        '
        'gpbKbn1
        '
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine11)
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine9)
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine13)
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine10)
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine12)
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine14)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultTitle)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultMoney1)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultKamoku1)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input2Title)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input2Date)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input2Kamoku)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input1Title)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input1Money)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input1Date)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input1Kamoku)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultMoney2)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultDate2)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultKamoku2)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Text)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1Input2Money)
        Me.gpbKbn1.Controls.Add(Me.lblKbn1ResultDate1)
        Me.gpbKbn1.Controls.Add(Me.JalnorexLine16)
        Appearance53.ForeColor = System.Drawing.Color.Blue
        Me.gpbKbn1.HeaderAppearance = Appearance53
        Me.gpbKbn1.Location = New System.Drawing.Point(24, 296)
        Me.gpbKbn1.Name = "gpbKbn1"
        Me.gpbKbn1.Size = New System.Drawing.Size(736, 144)
        Me.gpbKbn1.SupportThemes = False
        Me.gpbKbn1.TabIndex = 75
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineColor = System.Drawing.Color.Red
        Me.JalnorexLine16.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(488, 12)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(232, 72)
        Me.JalnorexLine16.TabIndex = 69
        Me.JalnorexLine16.TabStop = False
        '
        'frmZaiFw2ShokuchiSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.ClientSize = New System.Drawing.Size(782, 560)
        Me.Controls.Add(Me.pnlShiwakeInput)
        Me.Controls.Add(Me.picArrow)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbAddText)
        Me.Controls.Add(Me.optMotoAiteShokuchiKbn1)
        Me.Controls.Add(Me.optMotoAiteShokuchiKbn0)
        Me.Controls.Add(Me.gpbKbn0)
        Me.Controls.Add(Me.gpbKbn1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFw2ShokuchiSettei"
        Me.Text = "諸口勘定の出力設定"
        CType(Me.gpbAddText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAddText.ResumeLayout(False)
        Me.pnlShiwakeInput.ResumeLayout(False)
        CType(Me.gpbKbn0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKbn0.ResumeLayout(False)
        CType(Me.gpbKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKbn1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
