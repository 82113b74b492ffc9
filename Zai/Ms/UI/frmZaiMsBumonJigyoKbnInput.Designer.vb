Partial Class frmZaiMsBumonJigyoKbnInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " Windows フォーム デザイナで生成されたコード "
    Friend WithEvents dgdCmmKomonsakiBumonInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx

    ''' <summary>破棄処理</summary>
    ''' <param name="disposing"></param>
    ''' <remarks></remarks>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            'コンポーネント破棄処理(基データにより行われる)
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>Windows フォーム デザイナで必要です。</summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Windows フォーム デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim SheetToolTipData1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsBumonJigyoKbnInput))
        Me.dgdCmmKomonsakiBumonInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        CType(Me.dgdCmmKomonsakiBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'dgdCmmKomonsakiBumonInfo
        '
        Me.dgdCmmKomonsakiBumonInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdCmmKomonsakiBumonInfo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdCmmKomonsakiBumonInfo.ColumnHeaders.Highlight = False
        Me.dgdCmmKomonsakiBumonInfo.CustomToolTipInfo = SheetToolTipData1
        Me.dgdCmmKomonsakiBumonInfo.Data = CType(resources.GetObject("dgdCmmKomonsakiBumonInfo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdCmmKomonsakiBumonInfo.EditType = GrapeCity.Win.ElTabelle.EditType.Normal
        Me.dgdCmmKomonsakiBumonInfo.ExitOnArrows = True
        Me.dgdCmmKomonsakiBumonInfo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.TYPE2
        Me.dgdCmmKomonsakiBumonInfo.KeepHighlighted = False
        Me.dgdCmmKomonsakiBumonInfo.Location = New System.Drawing.Point(140, 48)
        Me.dgdCmmKomonsakiBumonInfo.MaxMRows = 1
        Me.dgdCmmKomonsakiBumonInfo.Name = "dgdCmmKomonsakiBumonInfo"
        Me.dgdCmmKomonsakiBumonInfo.RowFooters.MaxMFooters = 1
        Me.dgdCmmKomonsakiBumonInfo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdCmmKomonsakiBumonInfo.RowHeaders.Highlight = False
        Me.dgdCmmKomonsakiBumonInfo.RowHeaders.MaxMHeaders = 1
        Me.dgdCmmKomonsakiBumonInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdCmmKomonsakiBumonInfo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdCmmKomonsakiBumonInfo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.BlockSelect
        Me.dgdCmmKomonsakiBumonInfo.Size = New System.Drawing.Size(735, 504)
        Me.dgdCmmKomonsakiBumonInfo.TabIndex = 0
        Me.dgdCmmKomonsakiBumonInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiMsBumonJigyoKbnInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdCmmKomonsakiBumonInfo)
        Me.Name = "frmZaiMsBumonJigyoKbnInput"
        Me.Text = "部門による事業区分登録"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.dgdCmmKomonsakiBumonInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdCmmKomonsakiBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
