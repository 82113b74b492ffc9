<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtBankFileDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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
    Friend WithEvents lblDataType As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFinancialInstitution As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblDataTypeName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInput As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl
    Friend WithEvents lblFileName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFile As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFinancialInstitutionName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblDataType = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFinancialInstitution = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblDataTypeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFinancialInstitutionName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclShiwakeInput = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl()
        Me.lblFileName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFile = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.SuspendLayout
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = true
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "取込"
        Me.uclBaseFunction.F5KeyText = "マッピング登録"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = false
        Me.btnBaseAffirmation.TabIndex = 1
        Me.btnBaseAffirmation.Text = "取込"
        '
        'lblDataType
        '
        Me.lblDataType.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblDataType.Location = New System.Drawing.Point(12, 54)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(104, 24)
        Me.lblDataType.TabIndex = 91
        Me.lblDataType.TabStop = false
        Me.lblDataType.Text = "データタイプ"
        '
        'lblFinancialInstitution
        '
        Me.lblFinancialInstitution.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFinancialInstitution.Location = New System.Drawing.Point(12, 72)
        Me.lblFinancialInstitution.Name = "lblFinancialInstitution"
        Me.lblFinancialInstitution.Size = New System.Drawing.Size(104, 24)
        Me.lblFinancialInstitution.TabIndex = 92
        Me.lblFinancialInstitution.TabStop = false
        Me.lblFinancialInstitution.Text = "金融機関"
        '
        'lblDataTypeName
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblDataTypeName.Appearance = Appearance5
        Me.lblDataTypeName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblDataTypeName.Location = New System.Drawing.Point(122, 56)
        Me.lblDataTypeName.Name = "lblDataTypeName"
        Me.lblDataTypeName.Size = New System.Drawing.Size(450, 20)
        Me.lblDataTypeName.TabIndex = 93
        Me.lblDataTypeName.Text = "全銀フォーマット"
        '
        'lblFinancialInstitutionName
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFinancialInstitutionName.Appearance = Appearance6
        Me.lblFinancialInstitutionName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFinancialInstitutionName.Location = New System.Drawing.Point(122, 75)
        Me.lblFinancialInstitutionName.Name = "lblFinancialInstitutionName"
        Me.lblFinancialInstitutionName.Size = New System.Drawing.Size(876, 18)
        Me.lblFinancialInstitutionName.TabIndex = 94
        Me.lblFinancialInstitutionName.Text = "○○○銀行 "
        '
        'uclShiwakeInput
        '
        Me.uclShiwakeInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.uclShiwakeInput.columnIndex_Verification = 29
        Me.uclShiwakeInput.columnWidth_Verification = 100
        Me.uclShiwakeInput.FintechInfoResult = Nothing
        Me.uclShiwakeInput.FintechYosoReverseConvertReceiptData = Nothing
        Me.uclShiwakeInput.FunctionControl = Nothing
        Me.uclShiwakeInput.IndustryType = ""
        Me.uclShiwakeInput.IsImportCheckError = false
        Me.uclShiwakeInput.IsVerification = true
        Me.uclShiwakeInput.IZaiFw2ShiwakeListInputControl = Nothing
        Me.uclShiwakeInput.Location = New System.Drawing.Point(5, 96)
        Me.uclShiwakeInput.MinimumSize = New System.Drawing.Size(1006, 0)
        Me.uclShiwakeInput.Mode = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShiwakeListInputControl.ModeType.Import
        Me.uclShiwakeInput.Name = "uclShiwakeInput"
        Me.uclShiwakeInput.ShaerdImportData = Nothing
        Me.uclShiwakeInput.SharedImportDataList = Nothing
        Me.uclShiwakeInput.SharedImportGroupModel = Nothing
        Me.uclShiwakeInput.SharedImportImportedShiwakeDenpyo = Nothing
        Me.uclShiwakeInput.SharedImportMapping = Nothing
        Me.uclShiwakeInput.SharedImportServiceType = Nothing
        Me.uclShiwakeInput.ShiwakeData = Nothing
        Me.uclShiwakeInput.ShiwakeExtensionData = Nothing
        Me.uclShiwakeInput.Size = New System.Drawing.Size(1006, 462)
        Me.uclShiwakeInput.TabIndex = 0
        Me.uclShiwakeInput.ViewFilter = ""
        Me.uclShiwakeInput.ViewSort = ""
        '
        'lblFileName
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFileName.Appearance = Appearance7
        Me.lblFileName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFileName.Location = New System.Drawing.Point(122, 40)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(876, 18)
        Me.lblFileName.TabIndex = 96
        '
        'lblFile
        '
        Me.lblFile.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblFile.Location = New System.Drawing.Point(12, 36)
        Me.lblFile.Name = "lblFile"
        Me.lblFile.Size = New System.Drawing.Size(104, 24)
        Me.lblFile.TabIndex = 95
        Me.lblFile.TabStop = false
        Me.lblFile.Text = "取込ファイル名"
        '
        'frmZaiFtBankFileDataImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclShiwakeInput)
        Me.Controls.Add(Me.lblFinancialInstitutionName)
        Me.Controls.Add(Me.lblDataTypeName)
        Me.Controls.Add(Me.lblFinancialInstitution)
        Me.Controls.Add(Me.lblDataType)
        Me.Controls.Add(Me.lblFile)
        Me.Controls.Add(Me.lblFileName)
        Me.Name = "frmZaiFtBankFileDataImport"
        Me.SubModeUseExclusionUserID = true
        Me.Text = "銀行・カードデータ取込処理(ﾌｧｲﾙ)"
        Me.Controls.SetChildIndex(Me.lblFileName, 0)
        Me.Controls.SetChildIndex(Me.lblFile, 0)
        Me.Controls.SetChildIndex(Me.lblDataType, 0)
        Me.Controls.SetChildIndex(Me.lblFinancialInstitution, 0)
        Me.Controls.SetChildIndex(Me.lblDataTypeName, 0)
        Me.Controls.SetChildIndex(Me.lblFinancialInstitutionName, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeInput, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.ResumeLayout(false)

End Sub
End Class
