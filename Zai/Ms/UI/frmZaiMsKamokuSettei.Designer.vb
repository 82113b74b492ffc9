Partial Class frmZaiMsKamokuSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Not Me.m_ZaiMsKamokuSetteiResult Is Nothing Then
                Me.m_ZaiMsKamokuSetteiResult.Dispose()
                Me.m_ZaiMsKamokuSetteiResult = Nothing
            End If
            If Not Me.m_KanjoKamokuListView Is Nothing Then
                Me.m_KanjoKamokuListView.Dispose()
                Me.m_KanjoKamokuListView = Nothing
            End If
            If Not Me.dgdKanjoKamokuList.DataSource Is Nothing Then
                Me.dgdKanjoKamokuList.DataSource = Nothing
            End If
            If Not Me.dgdUchiwakekamokuList.DataSource Is Nothing Then
                Me.dgdUchiwakekamokuList.DataSource = Nothing
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents lblKanjoKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents btnTsuika As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents picKanjoKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Private WithEvents lblUchiwakekamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents btnClear As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents btnDelete As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents picUchiwakeKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Private WithEvents btnEntry As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents btnAllDelete As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents dgdKanjoKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents dgdUchiwakekamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblUchiwakesho As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディタで変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim KanjoKamokuList_Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UchiwakekamokuList_Appearance1 As Infragistics.Win.Appearance
        Dim ResourceManager As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKamokuSettei))
        Dim lblUchiwakesho_Appearance1 As Infragistics.Win.Appearance
        UchiwakekamokuList_Appearance1 = New Infragistics.Win.Appearance()
        lblUchiwakesho_Appearance1 = New Infragistics.Win.Appearance()
        Me.lblKanjoKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnTsuika = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.picKanjoKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.lblUchiwakekamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.picUchiwakeKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.btnClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnAllDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnEntry = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.dgdKanjoKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdUchiwakekamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblUchiwakesho = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.dgdKanjoKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdUchiwakekamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKanjoKamokuList
        '
        KanjoKamokuList_Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblKanjoKamokuList.Appearance = KanjoKamokuList_Appearance1
        Me.lblKanjoKamokuList.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanjoKamokuList.Location = New System.Drawing.Point(16, 40)
        Me.lblKanjoKamokuList.Name = "lblKanjoKamokuList"
        Me.lblKanjoKamokuList.Size = New System.Drawing.Size(136, 16)
        Me.lblKanjoKamokuList.TabIndex = 1
        Me.lblKanjoKamokuList.Text = "財務勘定科目一覧"
        '
        'btnTsuika
        '
        Me.btnTsuika.ExecuteEnterClick = False
        Me.btnTsuika.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTsuika.Location = New System.Drawing.Point(232, 220)
        Me.btnTsuika.MoveShiftEnter = True
        Me.btnTsuika.Name = "btnTsuika"
        Me.btnTsuika.Size = New System.Drawing.Size(88, 32)
        Me.btnTsuika.TabIndex = 1
        Me.btnTsuika.Text = "追加"
        '
        'picKanjoKamokuList
        '
        Me.picKanjoKamokuList.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKanjoKamokuList.Image = ResourceManager.GetObject("picKanjoKamokuList.Image")
        Me.picKanjoKamokuList.Location = New System.Drawing.Point(16, 56)
        Me.picKanjoKamokuList.MaintainAspectRatio = False
        Me.picKanjoKamokuList.Name = "picKanjoKamokuList"
        Me.picKanjoKamokuList.ScaleImage = Infragistics.Win.ScaleImage.Always
        Me.picKanjoKamokuList.Size = New System.Drawing.Size(328, 360)
        Me.picKanjoKamokuList.TabIndex = 10
        '
        'lblUchiwakekamokuList
        '
        UchiwakekamokuList_Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblUchiwakekamokuList.Appearance = UchiwakekamokuList_Appearance1
        Me.lblUchiwakekamokuList.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakekamokuList.Location = New System.Drawing.Point(360, 40)
        Me.lblUchiwakekamokuList.Name = "lblUchiwakekamokuList"
        Me.lblUchiwakekamokuList.Size = New System.Drawing.Size(120, 16)
        Me.lblUchiwakekamokuList.TabIndex = 12
        Me.lblUchiwakekamokuList.Text = "内訳書科目一覧"
        '
        'picUchiwakeKamokuList
        '
        Me.picUchiwakeKamokuList.BorderShadowColor = System.Drawing.Color.Empty
        Me.picUchiwakeKamokuList.Image = ResourceManager.GetObject("picUchiwakeKamokuList.Image")
        Me.picUchiwakeKamokuList.Location = New System.Drawing.Point(360, 56)
        Me.picUchiwakeKamokuList.MaintainAspectRatio = False
        Me.picUchiwakeKamokuList.Name = "picUchiwakeKamokuList"
        Me.picUchiwakeKamokuList.Size = New System.Drawing.Size(328, 360)
        Me.picUchiwakeKamokuList.TabIndex = 13
        '
        'btnClear
        '
        Me.btnClear.ExecuteEnterClick = False
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(584, 160)
        Me.btnClear.MoveShiftEnter = True
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(88, 32)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "初期値"
        '
        'btnDelete
        '
        Me.btnDelete.ExecuteEnterClick = False
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(584, 220)
        Me.btnDelete.MoveShiftEnter = True
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(88, 32)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "削除"
        '
        'btnAllDelete
        '
        Me.btnAllDelete.ExecuteEnterClick = False
        Me.btnAllDelete.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllDelete.Location = New System.Drawing.Point(584, 280)
        Me.btnAllDelete.MoveShiftEnter = True
        Me.btnAllDelete.Name = "btnAllDelete"
        Me.btnAllDelete.Size = New System.Drawing.Size(88, 32)
        Me.btnAllDelete.TabIndex = 5
        Me.btnAllDelete.Text = "全削除"
        '
        'btnEntry
        '
        Me.btnEntry.ExecuteEnterClick = False
        Me.btnEntry.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEntry.Location = New System.Drawing.Point(600, 432)
        Me.btnEntry.MoveShiftEnter = True
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.Size = New System.Drawing.Size(88, 32)
        Me.btnEntry.TabIndex = 6
        Me.btnEntry.Text = "登録"
        '
        'dgdKanjoKamokuList
        '
        Me.dgdKanjoKamokuList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKanjoKamokuList.ColumnHeaders.Highlight = False
        Me.dgdKanjoKamokuList.Data = CType(ResourceManager.GetObject("dgdKanjoKamokuList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKanjoKamokuList.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdKanjoKamokuList.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdKanjoKamokuList.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
        Me.dgdKanjoKamokuList.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.East
        Me.dgdKanjoKamokuList.ExitOnArrows = True
        Me.dgdKanjoKamokuList.Location = New System.Drawing.Point(24, 64)
        Me.dgdKanjoKamokuList.MaxMRows = 16
        Me.dgdKanjoKamokuList.Name = "dgdKanjoKamokuList"
        Me.dgdKanjoKamokuList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKanjoKamokuList.RowHeaders.Highlight = False
        Me.dgdKanjoKamokuList.RowHeaders.MaxMHeaders = 16
        Me.dgdKanjoKamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKanjoKamokuList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.NonFlat
        Me.dgdKanjoKamokuList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.dgdKanjoKamokuList.Size = New System.Drawing.Size(200, 344)
        Me.dgdKanjoKamokuList.TabIndex = 0
        Me.dgdKanjoKamokuList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.VirtualData
        '
        'dgdUchiwakekamokuList
        '
        Me.dgdUchiwakekamokuList.Data = CType(ResourceManager.GetObject("dgdUchiwakekamokuList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdUchiwakekamokuList.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdUchiwakekamokuList.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdUchiwakekamokuList.EditType = GrapeCity.Win.ElTabelle.EditType.Edit
        Me.dgdUchiwakekamokuList.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.East
        Me.dgdUchiwakekamokuList.ExitOnArrows = True
        Me.dgdUchiwakekamokuList.Location = New System.Drawing.Point(368, 64)
        Me.dgdUchiwakekamokuList.MaxMRows = 16
        Me.dgdUchiwakekamokuList.Name = "dgdUchiwakekamokuList"
        Me.dgdUchiwakekamokuList.RowHeaders.MaxMHeaders = 16
        Me.dgdUchiwakekamokuList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdUchiwakekamokuList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.NonFlat
        Me.dgdUchiwakekamokuList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.dgdUchiwakekamokuList.Size = New System.Drawing.Size(200, 344)
        Me.dgdUchiwakekamokuList.TabIndex = 2
        Me.dgdUchiwakekamokuList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.VirtualData
        '
        'lblUchiwakesho
        '
        lblUchiwakesho_Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblUchiwakesho.Appearance = lblUchiwakesho_Appearance1
        Me.lblUchiwakesho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwakesho.Location = New System.Drawing.Point(16, 16)
        Me.lblUchiwakesho.Name = "lblUchiwakesho"
        Me.lblUchiwakesho.Size = New System.Drawing.Size(250, 16)
        Me.lblUchiwakesho.TabIndex = 14
        '
        'frmZaiMsKamokuSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(706, 476)
        Me.Controls.Add(Me.lblUchiwakesho)
        Me.Controls.Add(Me.dgdUchiwakekamokuList)
        Me.Controls.Add(Me.dgdKanjoKamokuList)
        Me.Controls.Add(Me.btnEntry)
        Me.Controls.Add(Me.btnAllDelete)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblUchiwakekamokuList)
        Me.Controls.Add(Me.btnTsuika)
        Me.Controls.Add(Me.lblKanjoKamokuList)
        Me.Controls.Add(Me.picKanjoKamokuList)
        Me.Controls.Add(Me.picUchiwakeKamokuList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiMsKamokuSettei"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "科目設定"
        CType(Me.dgdKanjoKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdUchiwakekamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
