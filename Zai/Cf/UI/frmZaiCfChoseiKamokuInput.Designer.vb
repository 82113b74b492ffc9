Partial Class frmZaiCfChoseiKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' Dispose は、コンポーネントの一覧をクリーンアップするために上書きされます。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースが破棄される場合は true、破棄されない場合は false。</param>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents txtChoseiInputKbnName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    Private WithEvents dgdChoseiKamokuList As GrapeCity.Win.ElTabelle.WorkBook

    Private WithEvents lblChoseiInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    Private WithEvents shtChoseiKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    Private WithEvents uclChoseiInputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwChoseiKbnTextEditor

    ''' <summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim shtChoseiKamokuList_toolTipInfo As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiCfChoseiKamokuInput))
        Me.lblChoseiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtChoseiInputKbnName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.dgdChoseiKamokuList = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChoseiKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.uclChoseiInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwChoseiKbnTextEditor
        CType(Me.txtChoseiInputKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdChoseiKamokuList.SuspendLayout()
        CType(Me.shtChoseiKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 15
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F2KeyText = "前へ"
        Me.uclBaseFunction.F3KeyText = "次へ"
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F5KeyText = "詳細設定"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 14
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(920, 580)
        Me.btnBaseAffirmation.TabIndex = 9
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 13
        '
        'lblChoseiInputKbn
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblChoseiInputKbn.Appearance = appearance1
        Me.lblChoseiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiInputKbn.JustifyFull = True
        Me.lblChoseiInputKbn.Location = New System.Drawing.Point(16, 48)
        Me.lblChoseiInputKbn.Name = "lblChoseiInputKbn"
        Me.lblChoseiInputKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblChoseiInputKbn.TabIndex = 9
        Me.lblChoseiInputKbn.Text = "調整入力区分"
        '
        'txtChoseiInputKbnName
        '
        Me.txtChoseiInputKbnName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbnName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiInputKbnName.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChoseiInputKbnName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Short), False, CType(0, Short), System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiInputKbnName.Enabled = False
        Me.txtChoseiInputKbnName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiInputKbnName.Location = New System.Drawing.Point(183, 48)
        Me.txtChoseiInputKbnName.Name = "txtChoseiInputKbnName"
        Me.txtChoseiInputKbnName.ReadOnly = True
        Me.txtChoseiInputKbnName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoseiInputKbnName.Size = New System.Drawing.Size(465, 20)
        Me.txtChoseiInputKbnName.TabIndex = 2
        Me.txtChoseiInputKbnName.TabStop = False
        Me.txtChoseiInputKbnName.Text = "前期資産に加えた現金・預金 期首残"
        '
        'dgdChoseiKamokuList
        '
        Me.dgdChoseiKamokuList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdChoseiKamokuList.Controls.Add(Me.shtChoseiKamokuList)
        Me.dgdChoseiKamokuList.KeepHighlighted = False
        Me.dgdChoseiKamokuList.Location = New System.Drawing.Point(16, 88)
        Me.dgdChoseiKamokuList.Name = "dgdChoseiKamokuList"
        Me.dgdChoseiKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdChoseiKamokuList.ShowTabs = False
        Me.dgdChoseiKamokuList.Size = New System.Drawing.Size(984, 444)
        Me.dgdChoseiKamokuList.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChoseiKamokuList.TabIndex = 3
        '
        'shtChoseiKamokuList
        '
        Me.shtChoseiKamokuList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChoseiKamokuList.CustomToolTipInfo = shtChoseiKamokuList_toolTipInfo
        Me.shtChoseiKamokuList.Data = CType(resources.GetObject("shtChoseiKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChoseiKamokuList.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Cell
        Me.shtChoseiKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChoseiKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChoseiKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtChoseiKamokuList.Name = "shtChoseiKamokuList"
        Me.shtChoseiKamokuList.Size = New System.Drawing.Size(963, 440)
        Me.shtChoseiKamokuList.TabIndex = 0
        Me.shtChoseiKamokuList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclChoseiInputKbn
        '
        Me.uclChoseiInputKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclChoseiInputKbn.GuideData = Nothing
        Me.uclChoseiInputKbn.Location = New System.Drawing.Point(144, 48)
        Me.uclChoseiInputKbn.Modified = False
        Me.uclChoseiInputKbn.Name = "uclChoseiInputKbn"
        Me.uclChoseiInputKbn.Size = New System.Drawing.Size(40, 20)
        Me.uclChoseiInputKbn.TabIndex = 1
        Me.uclChoseiInputKbn.Value = Nothing
        '
        'frmZaiCfChoseiKamokuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclChoseiInputKbn)
        Me.Controls.Add(Me.dgdChoseiKamokuList)
        Me.Controls.Add(Me.txtChoseiInputKbnName)
        Me.Controls.Add(Me.lblChoseiInputKbn)
        Me.Name = "frmZaiCfChoseiKamokuInput"
        Me.Text = "調整科目情報登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblChoseiInputKbn, 0)
        Me.Controls.SetChildIndex(Me.txtChoseiInputKbnName, 0)
        Me.Controls.SetChildIndex(Me.dgdChoseiKamokuList, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclChoseiInputKbn, 0)
        CType(Me.txtChoseiInputKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdChoseiKamokuList.ResumeLayout(False)
        CType(Me.shtChoseiKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
