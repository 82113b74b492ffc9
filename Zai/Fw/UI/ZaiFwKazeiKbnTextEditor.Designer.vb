Imports System.ComponentModel
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI

Partial Class ZaiFwKazeiKbnTextEditor
    Inherits ZaiFwUserControlBase

    ''' <summary>
    ''' Dispose
    ''' </summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' 必要なデザイナー変数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private components As IContainer

    Friend WithEvents txtKazeiKbn As JalnorexNumericEditor
    Friend WithEvents m_KazeiKbnGuide As frmZaiFwKazeiKbnGuide

    ''' <summary>
    ''' デザイナー サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    ''' </summary>
    ''' <remarks></remarks>
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.m_KazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
        CType(Me.txtKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtKazeiKbn
        '
        Me.txtKazeiKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKbn.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtKazeiKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKazeiKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtKazeiKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKbn.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtKazeiKbn.Location = New System.Drawing.Point(0, 0)
        Me.txtKazeiKbn.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKazeiKbn.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKbn.Name = "txtKazeiKbn"
        Me.txtKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.txtKazeiKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Invisible, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKbn.TabIndex = 0
        Me.txtKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiKbn.Value = Nothing
        Me.txtKazeiKbn.ValueSign = GrapeCity.Win.Input.ValueSign.Positive
        '
        'm_KazeiKbnGuide
        '
        Me.m_KazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.m_KazeiKbnGuide.GuideData = Nothing
        Me.m_KazeiKbnGuide.GuideFormType = Nothing
        Me.m_KazeiKbnGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.BOTTOMIN_RIGHTSIDE
        Me.m_KazeiKbnGuide.GuidePositionID = Nothing
        Me.m_KazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.m_KazeiKbnGuide.GuideType = Nothing
        Me.m_KazeiKbnGuide.KazeiType = Nothing
        Me.m_KazeiKbnGuide.TargetControl = Me.txtKazeiKbn
        Me.m_KazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.m_KazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.m_KazeiKbnGuide.UserContext = Nothing
        '
        'ZaiFwKazeiKbnTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtKazeiKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwKazeiKbnTextEditor"
        Me.Size = New System.Drawing.Size(24, 20)
        CType(Me.txtKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
