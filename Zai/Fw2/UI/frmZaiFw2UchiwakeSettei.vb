' Dialog for choosing, for each of ten breakdown rows of a trial balance, where that row is
' output, and for the trial-balance-wide output place. On Load it fetches the settings through the
' service gateway, builds a read-only combo box for each grid row, and preselects the stored
' choice. Labels, hidden rows and form size depend on KamokuTaikeiID and ShisanhyoPaperKbn, which
' the caller must set before the form loads. On OK the chosen names are mapped back to item IDs in
' ResultData, that data is sent through SetData, and the radio choice is written back to
' ShisanhyoUchiwakeOutputBashoKbn for the caller to read.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

<ClassVersionAttribute("10.0.0")> _
Public Class frmZaiFw2UchiwakeSettei
    Inherits FormBase

    Private m_ShisanhyoPaperKbn As Integer
    Private m_KamokuTaikeiID As Integer
    Private m_ShisanhyoUchiwakeOutputBashoKbn As String
    Private m_ZaiFw2UchiwakeSetteiResultData As ZaiFw2UchiwakeSetteiResultData
    Private zaiGokeiUchiwake As ZaiGokeiUchiwakeData
    Private zaiKbnNameInfo As ZaiKbnNameInfoData
    ''' <summary>
    ''' Holds the preselected display name for each of the ten grid rows (indexes 0 to 9); it stays
    ''' empty where no item ID matches the stored OutputKbn.
    ''' </summary>
    Private defaultOutPutSettei(9) As String
    ''' <summary>
    ''' Name rows with KbnNameID 86, filled on Load; they supply the choices for grid rows 0 to 4.
    ''' </summary>
    Private rowZaiKbnNameInfoID86 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
    ''' <summary>
    ''' Name rows with KbnNameID 87, filled on Load; they supply the choices for grid rows 5 to 9.
    ''' </summary>
    Private rowZaiKbnNameInfoID87 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
    Private Const HokokushikiShisanhyo As Integer = 1
    Private Const KanjoshikiShisanhyo As Integer = 2
    Private Const ChohyoNumber5 As Integer = 5
    Private Const ChohyoNumber6 As Integer = 6
    Private Const KubunMeishoID86 As Integer = 86
    Private Const KubunMeishoID87 As Integer = 87

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Public Property ShisanhyoPaperKbn() As Integer
        Get
            Return m_ShisanhyoPaperKbn
        End Get
        Set(ByVal Value As Integer)
            m_ShisanhyoPaperKbn = Value
        End Set
    End Property

    Public Property KamokuTaikeiID() As Integer
        Get
            Return m_KamokuTaikeiID
        End Get
        Set(ByVal Value As Integer)
            m_KamokuTaikeiID = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds "0", "1" or "2". Load treats any other value as "0", and OK writes back the value of
    ''' the checked radio button.
    ''' </summary>
    Public Property ShisanhyoUchiwakeOutputBashoKbn() As String
        Get
            Return m_ShisanhyoUchiwakeOutputBashoKbn
        End Get
        Set(ByVal Value As String)
            m_ShisanhyoUchiwakeOutputBashoKbn = Value
        End Set
    End Property

    'ZaiFw2UchiwakeSetteiResultDataを取得・設定する
    Friend Property ResultData() As ZaiFw2UchiwakeSetteiResultData
        Get
            Return m_ZaiFw2UchiwakeSetteiResultData
        End Get
        Set(ByVal Value As ZaiFw2UchiwakeSetteiResultData)
            m_ZaiFw2UchiwakeSetteiResultData = Value
        End Set
    End Property

    Private Sub frmZaiFw2UchiwakeSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'サービスゲートウェイ生成
            Dim gwZaiFw2Uchiwake As ZaiFw2UchiwakeSetteiBusinessLogicGW
            gwZaiFw2Uchiwake = New ZaiFw2UchiwakeSetteiBusinessLogicGW()
            'データ取得
            m_ZaiFw2UchiwakeSetteiResultData = gwZaiFw2Uchiwake.GetData(Me.UserContext)
            gwZaiFw2Uchiwake = Nothing

            ' The grid is filled from these copies, while SetGokeiUchiwake writes into the
            ' original ResultData tables, so the copies keep the values as loaded.
            zaiGokeiUchiwake = CType(ResultData.ZaiGokeiUchiwakeData.Copy(), ZaiGokeiUchiwakeData)
            zaiKbnNameInfo = CType(ResultData.ZaiKbnNameInfoData.Copy(), ZaiKbnNameInfoData)
            rowZaiKbnNameInfoID86 = CType(zaiKbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = {0}", KubunMeishoID86)), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            rowZaiKbnNameInfoID87 = CType(zaiKbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = {0}", KubunMeishoID87)), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

            ' Chart number 5 goes with paper type 1 and 6 with paper type 2. For any other paper
            ' type the grid is left unfilled, and OK writes nothing back into the rows.
            Select Case ShisanhyoPaperKbn
                Case HokokushikiShisanhyo
                    Call GetGokeiUchiwake(5)
                Case KanjoshikiShisanhyo
                    Call GetGokeiUchiwake(6)
            End Select

            ' Column 0 holds the row captions. Chart systems 1 and 3 rename row 8; systems 2 and 3
            ' rename rows 6, 7 and 9, hide row 5 and shrink the grid to fit.
            If KamokuTaikeiID = 1 OrElse KamokuTaikeiID = 3 Then
                Me.shtUchiwakeSettei(0, 8).Value = "繰戻額等内訳"
            End If

            If KamokuTaikeiID = 2 OrElse KamokuTaikeiID = 3 Then
                Me.shtUchiwakeSettei(0, 6).Value = "医業外収益内訳"
                Me.shtUchiwakeSettei(0, 7).Value = "医業外費用内訳"
                Me.shtUchiwakeSettei(0, 9).Value = "医業費用明細"
                Me.shtUchiwakeSettei.Size = New Size(386, 200)
                Me.dgdUchiwakeSettei.Size = New Size(390, 204)
                Me.shtUchiwakeSettei.Rows(5).Hidden = True
            End If

            Select Case ShisanhyoUchiwakeOutputBashoKbn
                Case "1"
                    Me.optShisanhyoUchiwakeOutputBashoKbn1.Checked = True
                Case "2"
                    Me.optShisanhyoUchiwakeOutputBashoKbn2.Checked = True
                Case Else
                    Me.optShisanhyoUchiwakeOutputBashoKbn0.Checked = True
            End Select

            '試算表用紙区分
            If Not ShisanhyoPaperKbn = 1 Then
                Me.Size = New Size(Me.Size.Width, 360)
                Me.gpbShisanhyoUchiwakeOutputBashoKbn.Visible = False
            End If

            Me.shtUchiwakeSettei.Controller.IsMoveOnTab = False
            Me.shtUchiwakeSettei.Controller.IsFocusMoveOnEnter = False
        Catch ex As Exception
            ' Any failure here is only reported; the form still opens, possibly with an unfilled
            ' grid.
            UIUtil.ShowErrorMessage("内訳設定を起動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Runs before SetData so that the choices made in the grid are part of the data sent.
            Select Case ShisanhyoPaperKbn
                Case HokokushikiShisanhyo
                    Call SetGokeiUchiwake(5)
                Case KanjoshikiShisanhyo
                    Call SetGokeiUchiwake(6)
            End Select

            'サービスゲートウェイ生成
            Dim gwZaiFw2Uchiwake As ZaiFw2UchiwakeSetteiBusinessLogicGW
            gwZaiFw2Uchiwake = New ZaiFw2UchiwakeSetteiBusinessLogicGW()
            'データ設定
            gwZaiFw2Uchiwake.SetData(Me.UserContext, ResultData)
            gwZaiFw2Uchiwake = Nothing

            ' Exactly one radio button is checked after Load, so one of these cases applies. For
            ' example, with button 2 checked the property becomes "2".
            Select Case True
                Case Me.optShisanhyoUchiwakeOutputBashoKbn0.Checked
                    ShisanhyoUchiwakeOutputBashoKbn = "0"
                Case Me.optShisanhyoUchiwakeOutputBashoKbn1.Checked
                    ShisanhyoUchiwakeOutputBashoKbn = "1"
                Case Me.optShisanhyoUchiwakeOutputBashoKbn2.Checked
                    ShisanhyoUchiwakeOutputBashoKbn = "2"
            End Select

            Me.DialogResult = Windows.Forms.DialogResult.OK
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("内訳設定終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("内訳設定終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Enter and Tab move through the single-column grid. Shift on the first row sends focus to the
    ''' Cancel button, and a forward move on the last row leaves the grid for the next control.
    ''' Other rows move one cell with Enter; Tab on them is left to the grid's own handling.
    ''' </summary>
    Private Sub shtUchiwakeSettei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtUchiwakeSettei.KeyDown
        Try
            With Me.shtUchiwakeSettei
                Select Case e.KeyCode
                    Case Keys.Enter
                        ' Ctrl+Enter is ignored here.
                        If e.Control Then Exit Sub
                        If e.Shift Then
                            If (.ActivePosition.Row = 0) Then
                                btnCancel.Focus()
                            Else
                                Me.shtUchiwakeSettei.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.BackwardCell)
                            End If
                        Else
                            If (.ActivePosition.Row = (.MaxRows - 1)) Then
                                Me.SelectNextControl(Me.shtUchiwakeSettei, True, True, True, True)
                            Else
                                Me.shtUchiwakeSettei.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ForwardCell)
                            End If
                        End If
                    Case Keys.Tab
                        If e.Shift Then
                            If (.ActivePosition.Row = 0) Then
                                btnCancel.Focus()
                            End If
                        Else
                            If (.ActivePosition.Row = (.MaxRows - 1)) Then
                                Me.SelectNextControl(Me.shtUchiwakeSettei, True, True, True, True)
                            End If
                        End If
                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("各試算表内訳の出力場所のKeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub shtUchiwakeSettei_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtUchiwakeSettei.CellNotify
        ' Ends editing as soon as a combo value changes and copies it into the cell, so the Text
        ' that SetGokeiUchiwake reads already holds the new choice without leaving the cell.
        If (e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.CurrentCellValueChanged) Then
            Me.shtUchiwakeSettei.EditState = False
            Me.shtUchiwakeSettei(e.Position.Column, e.Position.Row).Value = Me.shtUchiwakeSettei.ActiveCell.Value
        End If
    End Sub

    ''' <summary>
    ''' Maps each grid row's displayed name back to an item ID. Rows for the chart number are taken
    ''' in UchiwakeNumber order, and the row at position n is matched against grid row n-1.
    ''' Positions 1 to 5 use the KbnNameID 86 names and later positions use the 87 names. If a name
    ''' matches no item, that row's OutputKbn stays unchanged; if several items share the name, the
    ''' last match wins.
    ''' </summary>
    Private Sub SetGokeiUchiwake(ByVal chohyoNumber As Integer)
        Dim defaultUchiwakeRows() As ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow = _
                CType(ResultData.ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwake.Select(String.Format("ChohyoNumber = {0} ", chohyoNumber), "UchiwakeNumber ASC"), _
                                ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow())

        ' With no rows for this chart number, nothing is changed.
        If defaultUchiwakeRows.Length = 0 Then
            Exit Sub
        End If
        Dim zaiKbnNameInfoRows() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        For index As Integer = 1 To defaultUchiwakeRows.Length
            If index < 6 Then
                zaiKbnNameInfoRows = rowZaiKbnNameInfoID86
            Else
                zaiKbnNameInfoRows = rowZaiKbnNameInfoID87
            End If
            For zaiKbnNameInfoIndex As Integer = 0 To zaiKbnNameInfoRows.Length - 1
                If Me.shtUchiwakeSettei.Item(1, index - 1).Text.Equals(zaiKbnNameInfoRows(zaiKbnNameInfoIndex).KbnNameItemName1) Then
                    defaultUchiwakeRows(index - 1).OutputKbn = zaiKbnNameInfoRows(zaiKbnNameInfoIndex).KbnNameItemID
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Fills grid rows 0 to 9 of column 1 from UchiwakeNumber 1 to 10. Each row gets a non-editable
    ''' combo box listing the names from the 86 set (rows 0 to 4) or the 87 set (rows 5 to 9). For
    ''' example, a row whose OutputKbn equals the KbnNameItemID of the second 87 name shows that
    ''' name. Each UchiwakeNumber needs a row, since element 0 of the selection is read; otherwise
    ''' the exception ends Load through its Catch.
    ''' </summary>
    Private Sub GetGokeiUchiwake(ByVal chohyoNumber As Integer)
        Dim defaultUchiwakeRows As ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow()
        Dim comboBoxEditor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        Dim kbnNameInfo As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        For indexOutputNumber As Integer = 1 To 10
            defaultUchiwakeRows = CType(Me.zaiGokeiUchiwake.M_ZaiGokeiUchiwake.Select(String.Format("ChohyoNumber = {0} AND UchiwakeNumber = {1}", chohyoNumber, indexOutputNumber)), _
                                        ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow())
            ' A new editor is made for each row, because the two halves list different items.
            comboBoxEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
            comboBoxEditor.Editable = False
            defaultOutPutSettei(indexOutputNumber - 1) = String.Empty
            If indexOutputNumber < 6 Then
                kbnNameInfo = rowZaiKbnNameInfoID86
            Else
                kbnNameInfo = rowZaiKbnNameInfoID87
            End If
            For kbnNameIndex As Integer = 0 To kbnNameInfo.Length - 1
                comboBoxEditor.Items.Add(kbnNameInfo(kbnNameIndex).KbnNameItemName1)
                If defaultUchiwakeRows(0).OutputKbn.Equals(kbnNameInfo(kbnNameIndex).KbnNameItemID) Then
                    defaultOutPutSettei(indexOutputNumber - 1) = kbnNameInfo(kbnNameIndex).KbnNameItemName1
                End If
            Next
            Me.shtUchiwakeSettei.Item(1, indexOutputNumber - 1).Editor = comboBoxEditor
            Me.shtUchiwakeSettei.Item(1, indexOutputNumber - 1).Text = defaultOutPutSettei(indexOutputNumber - 1)
        Next
        ' Done after all ten rows are set, so the grid takes up the new editors and texts
        ' together.
        Me.shtUchiwakeSettei.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' Lets Shift+Tab or Shift+Enter go from the last focusable control back into the grid. That
    ''' control is one of the three radio buttons for paper type 1, where the group is shown, and
    ''' the OK button otherwise. Focus goes to column 1, row 9, the last grid row, and the key is
    ''' consumed.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey _
                (ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim result As Boolean
        Try
            result = False

            If Me.ShisanhyoPaperKbn = 1 Then
                Select Case Me.ActiveControl.Name
                    Case Me.optShisanhyoUchiwakeOutputBashoKbn0.Name, Me.optShisanhyoUchiwakeOutputBashoKbn1.Name, Me.optShisanhyoUchiwakeOutputBashoKbn2.Name
                        result = True
                End Select
            Else
                If Me.ActiveControl.Name = Me.btnOK.Name Then
                    ' Set before the key is handled here, so that the button does not act on
                    ' Shift+Enter on its own.
                    Me.btnOK.MoveShiftEnter = False
                    result = True
                End If
            End If


            If result = True Then
                'Shift+Tab、Shift+Enter
                If keyData = (System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Tab) Or _
                 keyData = (System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Enter) Then

                    Me.shtUchiwakeSettei.ActivePosition = (New GrapeCity.Win.ElTabelle.Position(1, 9))
                    Me.shtUchiwakeSettei.Focus()
                    Return True
                End If
            End If
            ' All other keys, and the same keys from other controls, go to the base handling.
            result = MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' After an error the function returns False, because result is not assigned to the
            ' function's return value.
            Exit Function
        End Try
        Return result
    End Function

End Class
