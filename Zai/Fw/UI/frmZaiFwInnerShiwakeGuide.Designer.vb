<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwInnerShiwakeGuide
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WorkBook1 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents ShiwakeSheet As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CustomToolTipInfo1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwInnerShiwakeGuide))
        Me.WorkBook1 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.ShiwakeSheet = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.WorkBook1.SuspendLayout()
        CType(Me.ShiwakeSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WorkBook1
        '
        Me.WorkBook1.AllowIteration = True
        Me.WorkBook1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WorkBook1.Controls.Add(Me.ShiwakeSheet)
        Me.WorkBook1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorkBook1.Location = New System.Drawing.Point(0, 0)
        Me.WorkBook1.Name = "WorkBook1"
        Me.WorkBook1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.WorkBook1.ShowTabs = False
        Me.WorkBook1.Size = New System.Drawing.Size(260, 338)
        Me.WorkBook1.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WorkBook1.TabIndex = 0
        '
        'ShiwakeSheet
        '
        Me.ShiwakeSheet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ShiwakeSheet.CustomToolTipInfo = CustomToolTipInfo1
        Me.ShiwakeSheet.Data = CType(resources.GetObject("ShiwakeSheet.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.ShiwakeSheet.HoldBackColor = System.Drawing.Color.Empty
        Me.ShiwakeSheet.HoldForeColor = System.Drawing.Color.Empty
        Me.ShiwakeSheet.Location = New System.Drawing.Point(0, 0)
        Me.ShiwakeSheet.Name = "ShiwakeSheet"
        Me.ShiwakeSheet.Size = New System.Drawing.Size(260, 338)
        Me.ShiwakeSheet.TabIndex = 0
        Me.ShiwakeSheet.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine1.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(259, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 338)
        Me.JalnorexLine1.TabIndex = 1
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(259, 1)
        Me.JalnorexLine2.TabIndex = 2
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine3.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 337)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(259, 1)
        Me.JalnorexLine3.TabIndex = 3
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine4.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 336)
        Me.JalnorexLine4.TabIndex = 4
        Me.JalnorexLine4.TabStop = False
        '
        'frmZaiFwInnerShiwakeGuide
        '
        Me.Controls.Add(Me.JalnorexLine4)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.WorkBook1)
        Me.Name = "frmZaiFwInnerShiwakeGuide"
        Me.Size = New System.Drawing.Size(260, 338)
        Me.WorkBook1.ResumeLayout(False)
        CType(Me.ShiwakeSheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
