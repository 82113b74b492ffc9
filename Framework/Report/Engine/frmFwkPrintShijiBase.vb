Imports Jalnorex.Ixvorio.Framework.UI

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 印刷指示画面の基本クラス。出力種類（プレビュー・印刷・PDF・Excel）を選ばせ、
    ''' 派生画面が渡す出力情報から帳票を作って出力する。
    ''' </summary>
    Public Class frmFwkPrintShijiBase
        Inherits FormBase

        ''' <summary>出力順の方向</summary>
        Public Enum Direction
            Vertical = 0
            Horizontal = 1
            Ascending = 2
            Descending = 3
        End Enum

#Region "Controls"
        Protected Friend WithEvents uclHeader As JalnorexHeaderControl
        Protected Friend WithEvents uclFunction As JalnorexFunctionControl
        Protected Friend WithEvents JalnorexStatusBar1 As JalnorexStatusBar
        Protected Friend WithEvents JalnorexPanel1 As JalnorexPanel
        Protected Friend WithEvents JalnorexPanel2 As JalnorexPanel
        Protected Friend WithEvents pnlOutputShurui As JalnorexPanel
        Protected Friend WithEvents pnlPrintShurui As JalnorexPanel
        Protected Friend WithEvents pnlDuplex As JalnorexPanel
        Protected Friend WithEvents pnlMyNumber As JalnorexPanel
        Protected Friend WithEvents JalnorexGroupBox1 As JalnorexGroupBox
        Protected Friend WithEvents btnAllSelect As JalnorexButton
        Protected Friend WithEvents btnAllClear As JalnorexButton
        Protected Friend WithEvents lblOutput As JalnorexLabel
        Protected Friend WithEvents lblOutputColon As JalnorexLabel
        Protected Friend WithEvents optPreview As JalnorexRadioButton
        Protected Friend WithEvents optDirectPrint As JalnorexRadioButton
        Protected Friend WithEvents optDirectPrintA3 As JalnorexRadioButton
        Protected Friend WithEvents optPdf As JalnorexRadioButton
        Protected Friend WithEvents optExcel As JalnorexRadioButton
        Protected Friend WithEvents lblPrint As JalnorexLabel
        Protected Friend WithEvents lblPrintColon As JalnorexLabel
        Protected Friend WithEvents optFormPrint As JalnorexRadioButton
        Protected Friend WithEvents optPrintOut As JalnorexRadioButton
        Protected Friend WithEvents lblDuplex As JalnorexLabel
        Protected Friend WithEvents lblDuplexColon As JalnorexLabel
        Protected Friend WithEvents optSimplex As JalnorexRadioButton
        Protected Friend WithEvents optManualDuplex As JalnorexRadioButton
        Protected Friend WithEvents optAutoDuplex As JalnorexRadioButton
        Protected Friend WithEvents lblMultiPage As JalnorexLabel
        Protected Friend WithEvents lblMultiPageColon As JalnorexLabel
        Protected Friend WithEvents optSinglePage As JalnorexRadioButton
        Protected Friend WithEvents optMultiPage As JalnorexRadioButton
#End Region

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.uclHeader = New JalnorexHeaderControl()
            Me.uclFunction = New JalnorexFunctionControl()
            Me.JalnorexStatusBar1 = New JalnorexStatusBar()
            Me.JalnorexPanel1 = New JalnorexPanel()
            Me.JalnorexPanel2 = New JalnorexPanel()
            Me.pnlOutputShurui = New JalnorexPanel()
            Me.pnlPrintShurui = New JalnorexPanel()
            Me.pnlDuplex = New JalnorexPanel()
            Me.pnlMyNumber = New JalnorexPanel()
            Me.JalnorexGroupBox1 = New JalnorexGroupBox()
            Me.btnAllSelect = New JalnorexButton()
            Me.btnAllClear = New JalnorexButton()
            Me.lblOutput = New JalnorexLabel()
            Me.lblOutputColon = New JalnorexLabel()
            Me.optPreview = New JalnorexRadioButton()
            Me.optDirectPrint = New JalnorexRadioButton()
            Me.optDirectPrintA3 = New JalnorexRadioButton()
            Me.optPdf = New JalnorexRadioButton()
            Me.optExcel = New JalnorexRadioButton()
            Me.lblPrint = New JalnorexLabel()
            Me.lblPrintColon = New JalnorexLabel()
            Me.optFormPrint = New JalnorexRadioButton()
            Me.optPrintOut = New JalnorexRadioButton()
            Me.lblDuplex = New JalnorexLabel()
            Me.lblDuplexColon = New JalnorexLabel()
            Me.optSimplex = New JalnorexRadioButton()
            Me.optManualDuplex = New JalnorexRadioButton()
            Me.optAutoDuplex = New JalnorexRadioButton()
            Me.lblMultiPage = New JalnorexLabel()
            Me.lblMultiPageColon = New JalnorexLabel()
            Me.optSinglePage = New JalnorexRadioButton()
            Me.optMultiPage = New JalnorexRadioButton()
            Me.SuspendLayout()

            Me.uclHeader.Dock = DockStyle.Top
            Me.uclHeader.Name = "uclHeader"
            Me.uclFunction.Dock = DockStyle.Bottom
            Me.uclFunction.Name = "uclFunction"
            Me.uclFunction.F9KeyText = "印刷"
            Me.uclFunction.F12KeyText = "終了"
            Me.JalnorexStatusBar1.Dock = DockStyle.Bottom
            Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"

            ' 出力種類
            Me.pnlOutputShurui.Name = "pnlOutputShurui"
            Me.pnlOutputShurui.Location = New System.Drawing.Point(540, 90)
            Me.pnlOutputShurui.Size = New System.Drawing.Size(460, 60)
            SetLabel(Me.lblOutput, "lblOutput", "出力", 0, 5)
            SetLabel(Me.lblOutputColon, "lblOutputColon", "：", 60, 5)
            SetOption(Me.optPreview, "optPreview", "プレビュー", 80, 5)
            SetOption(Me.optDirectPrint, "optDirectPrint", "印刷", 200, 5)
            SetOption(Me.optPdf, "optPdf", "PDF", 300, 5)
            SetOption(Me.optExcel, "optExcel", "Excel", 380, 5)
            SetOption(Me.optDirectPrintA3, "optDirectPrintA3", "A3印刷", 200, 32)
            Me.optDirectPrintA3.Visible = False
            Me.optExcel.Visible = False
            Me.optPreview.Checked = True
            Me.pnlOutputShurui.Controls.AddRange(New Control() {Me.lblOutput, Me.lblOutputColon, Me.optPreview, Me.optDirectPrint, Me.optPdf, Me.optExcel, Me.optDirectPrintA3})

            ' 用紙
            Me.pnlPrintShurui.Name = "pnlPrintShurui"
            Me.pnlPrintShurui.Location = New System.Drawing.Point(540, 160)
            Me.pnlPrintShurui.Size = New System.Drawing.Size(460, 35)
            SetLabel(Me.lblPrint, "lblPrint", "用紙", 0, 5)
            SetLabel(Me.lblPrintColon, "lblPrintColon", "：", 60, 5)
            SetOption(Me.optPrintOut, "optPrintOut", "白紙", 80, 5)
            SetOption(Me.optFormPrint, "optFormPrint", "専用用紙", 200, 5)
            Me.optPrintOut.Checked = True
            Me.pnlPrintShurui.Controls.AddRange(New Control() {Me.lblPrint, Me.lblPrintColon, Me.optPrintOut, Me.optFormPrint})

            ' 両面
            Me.pnlDuplex.Name = "pnlDuplex"
            Me.pnlDuplex.Location = New System.Drawing.Point(540, 200)
            Me.pnlDuplex.Size = New System.Drawing.Size(460, 35)
            SetLabel(Me.lblDuplex, "lblDuplex", "両面", 0, 5)
            SetLabel(Me.lblDuplexColon, "lblDuplexColon", "：", 60, 5)
            SetOption(Me.optSimplex, "optSimplex", "片面", 80, 5)
            SetOption(Me.optManualDuplex, "optManualDuplex", "手動両面", 200, 5)
            SetOption(Me.optAutoDuplex, "optAutoDuplex", "自動両面", 320, 5)
            Me.optSimplex.Checked = True
            Me.pnlDuplex.Controls.AddRange(New Control() {Me.lblDuplex, Me.lblDuplexColon, Me.optSimplex, Me.optManualDuplex, Me.optAutoDuplex})

            ' ページ
            Me.pnlMyNumber.Name = "pnlMyNumber"
            Me.pnlMyNumber.Location = New System.Drawing.Point(540, 240)
            Me.pnlMyNumber.Size = New System.Drawing.Size(460, 35)
            Me.pnlMyNumber.Visible = False
            Me.JalnorexPanel1.Name = "JalnorexPanel1"
            Me.JalnorexPanel1.Location = New System.Drawing.Point(540, 280)
            Me.JalnorexPanel1.Size = New System.Drawing.Size(460, 35)
            SetLabel(Me.lblMultiPage, "lblMultiPage", "ページ", 0, 5)
            SetLabel(Me.lblMultiPageColon, "lblMultiPageColon", "：", 60, 5)
            SetOption(Me.optSinglePage, "optSinglePage", "1ページ", 80, 5)
            SetOption(Me.optMultiPage, "optMultiPage", "複数ページ", 200, 5)
            Me.optSinglePage.Checked = True
            Me.JalnorexPanel1.Controls.AddRange(New Control() {Me.lblMultiPage, Me.lblMultiPageColon, Me.optSinglePage, Me.optMultiPage})

            ' 派生画面の条件欄
            Me.JalnorexPanel2.Name = "JalnorexPanel2"
            Me.JalnorexPanel2.Location = New System.Drawing.Point(8, 90)
            Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 485)
            Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
            Me.JalnorexGroupBox1.Location = New System.Drawing.Point(540, 320)
            Me.JalnorexGroupBox1.Size = New System.Drawing.Size(460, 100)
            Me.btnAllSelect.Name = "btnAllSelect"
            Me.btnAllSelect.Text = "全選択"
            Me.btnAllSelect.Location = New System.Drawing.Point(540, 430)
            Me.btnAllSelect.Visible = False
            Me.btnAllClear.Name = "btnAllClear"
            Me.btnAllClear.Text = "全解除"
            Me.btnAllClear.Location = New System.Drawing.Point(640, 430)
            Me.btnAllClear.Visible = False

            Me.ClientSize = New System.Drawing.Size(1016, 696)
            Me.Controls.Add(Me.JalnorexPanel2)
            Me.Controls.Add(Me.pnlOutputShurui)
            Me.Controls.Add(Me.pnlPrintShurui)
            Me.Controls.Add(Me.pnlDuplex)
            Me.Controls.Add(Me.pnlMyNumber)
            Me.Controls.Add(Me.JalnorexPanel1)
            Me.Controls.Add(Me.JalnorexGroupBox1)
            Me.Controls.Add(Me.btnAllSelect)
            Me.Controls.Add(Me.btnAllClear)
            Me.Controls.Add(Me.uclHeader)
            Me.Controls.Add(Me.JalnorexStatusBar1)
            Me.Controls.Add(Me.uclFunction)
            Me.Name = "frmFwkPrintShijiBase"
            Me.ResumeLayout(False)
        End Sub

        Private Shared Sub SetLabel(ByVal lbl As JalnorexLabel, ByVal name As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer)
            lbl.Name = name
            lbl.Text = text
            lbl.AutoSize = True
            lbl.Location = New System.Drawing.Point(x, y)
        End Sub

        Private Shared Sub SetOption(ByVal opt As JalnorexRadioButton, ByVal name As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer)
            opt.Name = name
            opt.Text = text
            opt.AutoSize = True
            opt.Location = New System.Drawing.Point(x, y)
        End Sub

#Region "Properties"

        ''' <summary>出力順の方向</summary>
        <System.ComponentModel.DefaultValue(GetType(Direction), "Vertical")>
        Public Property OutputOrderDirection As Direction = Direction.Vertical
        ''' <summary>出力中に進捗の代わりの表示をする場合True</summary>
        Public Property IsDummyProgressbar As Boolean
        ''' <summary>項目設定のある画面の場合True</summary>
        Public Property IsKoumokuSettei As Boolean
        ''' <summary>出力を別スレッドで行う場合True（この端末では画面のスレッドで行う）</summary>
        Public Property isMultiThreadPrint As Boolean
        ''' <summary>プレビューを帳票の作成後に開く場合True</summary>
        Public Property UseDelayPreview As Boolean
        ''' <summary>欄外設定の対象の帳票グループ</summary>
        Public Property GroupCode As String()
        ''' <summary>サブシステムの参考フォントを使う場合True</summary>
        Public Property IsOriginalFont As Boolean

        ''' <summary>PDF出力を選べる場合True</summary>
        Public Property PDFButtonVisible As Boolean
            Get
                Return optPdf.Visible
            End Get
            Set(ByVal value As Boolean)
                optPdf.Visible = value
                If Not value AndAlso optPdf.Checked Then
                    optPreview.Checked = True
                End If
            End Set
        End Property

        ''' <summary>選ばれている出力種類</summary>
        Protected ReadOnly Property SelectedOutputSyurui As OutputSyurui
            Get
                If optPreview.Checked Then
                    Return OutputSyurui.Preview
                ElseIf optPdf.Checked Then
                    Return OutputSyurui.Pdf
                ElseIf optExcel.Checked Then
                    Return OutputSyurui.ExcelF
                End If
                Return OutputSyurui.Print
            End Get
        End Property

#End Region

        ''' <summary>
        ''' 印刷指示データの帳票を、選ばれた出力種類で出力する
        ''' </summary>
        Public Sub ReportStartCallingAuto(ByVal info As PrintShijiDataInfo)
            ReportOutput.Execute(Me.UserContext, info.OutputInfos, SelectedOutputSyurui)
        End Sub

    End Class

End Namespace
