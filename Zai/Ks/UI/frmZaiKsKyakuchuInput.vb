' Shows one page of the tree form frmZaiKsInput and edits the Kyakuchu fields of the first
' M_ZaiKessansho row in the parent's ResultData: four name/amount rows for the current and prior
' period, three notes and a PL note. On load, the page reads the parent's InputHolder to pick the
' title and layout, then fills the controls from the row. Amount boxes 1 and 2, for both periods,
' can instead be filled by FncUwagaki from account balances, unless their overwrite flag is on. F5
' and the OverWriteCheckedChanged handler switch between the typed value and the computed one.
' When the page is left, GetData writes every control back into the same row.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

<ClassVersionAttribute("1.8.50")> _
Public Class frmZaiKsKyakuchuInput
    Inherits TreePageBase2

    '決算区分
    Private Const Kessansho As Integer = 0
    Private Const HikakuKessansho As Integer = 1

    'Topプロパティ
    Private Const Top1 As Integer = 24
    ''' <summary>
    ''' Row tops are 25 pixels apart (24, 49, 74, 99). ShowOrHideControlsForMode uses them to pack
    ''' the four rows once the prior-period column is hidden.
    ''' </summary>
    Private Const Top2 As Integer = 49
    Private Const Top3 As Integer = 74
    Private Const Top4 As Integer = 99

    'Leftプロパティ
    Private Const ChuiLeft As Integer = 390

    'Heightプロパティ
    Private Const GpbHeight As Integer = 135
    'Widthプロパティ
    Private Const GpbWidth As Integer = 700

    'Topプロパティ
    Private Const GpbTop As Integer = 175

    ''' <summary>
    ''' Chooses the month filter in FncUwagaki: 0 or 1 uses m_FromOutputMonth and 2 uses
    ''' m_ToOutputMonth.
    ''' </summary>
    Private m_KessanKbn As Integer
    Private m_FromOutputMonth As Integer
    Private m_ToOutputMonth As Integer
    ''' <summary>
    ''' Set during Load and read only there; GetData fetches the row from the parent again instead
    ''' of using this field.
    ''' </summary>
    Private m_KessanshoRow As ZaiKessanshoData.M_ZaiKessanshoRow

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' 画面がロードされたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKyakuchuInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' ParentForm must be a frmZaiKsInput; any other parent makes the cast throw, and the
            ' Catch below reports it as a load error.
            Dim frmParent As frmZaiKsInput = CType(ParentForm, frmZaiKsInput)
            Dim InputHolder As New ZaiKsInputHolder
            Dim FormKbn As Integer

            InputHolder = frmParent.InputHolder
            FormKbn = InputHolder.FormKbn
            m_KessanKbn = InputHolder.KessanKbn
            m_FromOutputMonth = InputHolder.FromOutputMonth
            m_ToOutputMonth = InputHolder.ToOutputMonth

            '区分設定
            If FormKbn = 1 Then
                ParentForm.Text = "比較決算書作成･出力"
            Else
                ParentForm.Text = "決算書作成･出力"

                '非表示制御
                ShowOrHideControlsForMode()
            End If

            '初期表示
            Dim frmInput As frmZaiKsInput = CType(ParentForm, frmZaiKsInput)
            ' Always row 0 of M_ZaiKessansho; if the table is empty, the indexer throws and the
            ' Catch below handles it.
            m_KessanshoRow = frmInput.ResultData.ZaiKessanshoData.M_ZaiKessansho(0)

            If Not m_KessanshoRow.IsKyakuchuKanjoName1Null Then
                Me.txtKyakuchuKanjoName1.Text = m_KessanshoRow.KyakuchuKanjoName1
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoName2Null Then
                Me.txtKyakuchuKanjoName2.Text = m_KessanshoRow.KyakuchuKanjoName2
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoName3Null Then
                Me.txtKyakuchuKanjoName3.Text = m_KessanshoRow.KyakuchuKanjoName3
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoName4Null Then
                Me.txtKyakuchuKanjoName4.Text = m_KessanshoRow.KyakuchuKanjoName4
            End If
            ' The overwrite flags must be restored before the amounts, because FncUwagaki checks
            ' IsOverWrite to decide whether to compute the amount or leave it to the stored value.
            If Not m_KessanshoRow.IsKyakuchuKanjoKingaku1KbnNull Then
                Me.txtKyakuchuKanjoKingaku1.IsOverWrite = m_KessanshoRow.KyakuchuKanjoKingaku1Kbn
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoKingaku2KbnNull Then
                Me.txtKyakuchuKanjoKingaku2.IsOverWrite = m_KessanshoRow.KyakuchuKanjoKingaku2Kbn
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoZenkiKingaku1KbnNull Then
                Me.txtKyakuchuKanjoZenkiKingaku1.IsOverWrite = m_KessanshoRow.KyakuchuKanjoZenkiKingaku1Kbn
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoZenkiKingaku2KbnNull Then
                Me.txtKyakuchuKanjoZenkiKingaku2.IsOverWrite = m_KessanshoRow.KyakuchuKanjoZenkiKingaku2Kbn
            End If
            ' FncUwagaki returns True when it has computed and written the balance, so the stored
            ' amount is skipped; it returns False in overwrite mode, and then the saved value is
            ' loaded. A null flag leaves the control's default mode in effect.
            If Not FncUwagaki("txtKyakuchuKanjoKingaku1") Then
                If Not m_KessanshoRow.IsKyakuchuKanjoKingaku1Null Then
                    Me.txtKyakuchuKanjoKingaku1.Value = m_KessanshoRow.KyakuchuKanjoKingaku1
                End If

            End If
            If Not FncUwagaki("txtKyakuchuKanjoKingaku2") Then
                If Not m_KessanshoRow.IsKyakuchuKanjoKingaku2Null Then
                    Me.txtKyakuchuKanjoKingaku2.Value = m_KessanshoRow.KyakuchuKanjoKingaku2
                End If
            End If

            ' Amounts 3 and 4 have no overwrite flag and no computed fallback, so they always come
            ' from the stored row.
            If Not m_KessanshoRow.IsKyakuchuKanjoKingaku3Null Then
                Me.txtKyakuchuKanjoKingaku3.Value = m_KessanshoRow.KyakuchuKanjoKingaku3
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoKingaku4Null Then
                Me.txtKyakuchuKanjoKingaku4.Value = m_KessanshoRow.KyakuchuKanjoKingaku4
            End If
            ' This runs even when ShowOrHideControlsForMode has hidden the prior-period boxes, so
            ' hidden prior amounts are still computed and later saved by GetData.
            If Not FncUwagaki("txtKyakuchuKanjoZenkiKingaku1") Then
                If Not m_KessanshoRow.IsKyakuchuKanjoZenkiKingaku1Null Then
                    Me.txtKyakuchuKanjoZenkiKingaku1.Value = m_KessanshoRow.KyakuchuKanjoZenkiKingaku1
                End If

            End If
            If Not FncUwagaki("txtKyakuchuKanjoZenkiKingaku2") Then
                If Not m_KessanshoRow.IsKyakuchuKanjoZenkiKingaku2Null Then
                    Me.txtKyakuchuKanjoZenkiKingaku2.Value = m_KessanshoRow.KyakuchuKanjoZenkiKingaku2
                End If
            End If

            If Not m_KessanshoRow.IsKyakuchuKanjoZenkiKingaku3Null Then
                Me.txtKyakuchuKanjoZenkiKingaku3.Value = m_KessanshoRow.KyakuchuKanjoZenkiKingaku3
            End If
            If Not m_KessanshoRow.IsKyakuchuKanjoZenkiKingaku4Null Then
                Me.txtKyakuchuKanjoZenkiKingaku4.Value = m_KessanshoRow.KyakuchuKanjoZenkiKingaku4
            End If
            If Not m_KessanshoRow.IsKyakuchuChui1Null Then
                Me.txtKyakuchuChui1.Text = m_KessanshoRow.KyakuchuChui1
            End If
            If Not m_KessanshoRow.IsKyakuchuChui2Null Then
                Me.txtKyakuchuChui2.Text = m_KessanshoRow.KyakuchuChui2
            End If
            If Not m_KessanshoRow.IsKyakuchuChui3Null Then
                Me.txtKyakuchuChui3.Text = m_KessanshoRow.KyakuchuChui3
            End If
            If Not m_KessanshoRow.IsKyakuchuPLChuiNull Then
                Me.txtKyakuchuPLChui.Text = m_KessanshoRow.KyakuchuPLChui
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", _
                             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, _
                             False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタンがクリックされたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            Dim treeForm As frmZaiKsInput = CType(ParentForm, frmZaiKsInput)

            '次のページへ自動遷移する
            If IsLastNode = True Then
                treeForm.Close()
            Else
                MoveNext()

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", _
                             ex, MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, _
                             False)
        End Try

    End Sub

    ''' <summary>
    ''' F5キーが押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKyakuchuInput_F5KeyDown() Handles MyBase.F5KeyDown
        Dim controlName As [String]
        Try
            ' Only the four amount boxes that have a computed fallback react to F5; focus on any
            ' other control does nothing.
            controlName = ActiveControl.Name
            Select Case controlName
                Case "txtKyakuchuKanjoKingaku1"
                    txtKyakuchuKanjoKingaku1.IsOverWrite = Not txtKyakuchuKanjoKingaku1.IsOverWrite
                Case "txtKyakuchuKanjoZenkiKingaku1"
                    txtKyakuchuKanjoZenkiKingaku1.IsOverWrite = Not txtKyakuchuKanjoZenkiKingaku1.IsOverWrite
                Case "txtKyakuchuKanjoKingaku2"
                    txtKyakuchuKanjoKingaku2.IsOverWrite = Not txtKyakuchuKanjoKingaku2.IsOverWrite
                Case "txtKyakuchuKanjoZenkiKingaku2"
                    txtKyakuchuKanjoZenkiKingaku2.IsOverWrite = Not txtKyakuchuKanjoZenkiKingaku2.IsOverWrite
            End Select
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("上書切替処理でエラーが発生しました。", _
                             ex, MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, _
                             False)
        End Try
    End Sub

    ''' <summary>
    ''' ページに移動してきたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' The footer belongs to the parent form, so the F-key texts are set again on every
            ' arrival at this page.
            SetFunctionText()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", _
                             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, _
                             False)
        End Try

    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' Copies the controls into the shared ResultData row before leaving, so the parent and
            ' other pages see this page's edits.
            GetData()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", _
                             ex, MessageBoxButtons.OK, MessageBoxIcon.Error, _
                             False)

        End Try

    End Function

#Region "Method"

    ''' <summary>
    ''' 上書・除外処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OverWriteCheckedChanged() Handles txtKyakuchuKanjoKingaku1.OverWriteCheckedChanged, _
                                                  txtKyakuchuKanjoZenkiKingaku1.OverWriteCheckedChanged, _
                                                  txtKyakuchuKanjoKingaku2.OverWriteCheckedChanged, _
                                                  txtKyakuchuKanjoZenkiKingaku2.OverWriteCheckedChanged
        ' The handler has no sender, so the focused control tells which box changed. With focus
        ' elsewhere, controlName stays empty and no case matches.
        Dim controlName As [String] = ""
        If ActiveControl IsNot Nothing Then
            controlName = ActiveControl.Name
        End If
        Select Case controlName
            Case "txtKyakuchuKanjoKingaku1"
                ' When overwrite has just been turned on, FncUwagaki returns False and the box
                ' keeps its value; when it is turned off, the box is replaced by the computed
                ' balance.
                FncUwagaki(controlName)
            Case "txtKyakuchuKanjoZenkiKingaku1"
                FncUwagaki(controlName)
            Case "txtKyakuchuKanjoKingaku2"
                FncUwagaki(controlName)
            Case "txtKyakuchuKanjoZenkiKingaku2"
                FncUwagaki(controlName)
        End Select
    End Sub

    ''' <summary>
    ''' フッターテキスト設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunctionText()

        Dim treeForm As frmZaiKsInput = CType(ParentForm, frmZaiKsInput)

        Dim wkControl As Windows.Forms.Control
        Dim wkJalnorexFunctionControl As JalnorexFunctionControl
        ' Only the parent's top-level controls are searched, by the exact name "uclBaseFunction".
        ' A matching control nested in a container would not be found.
        For Each wkControl In treeForm.Controls
            If wkControl.Name = "uclBaseFunction" Then
                ' The Control is assigned straight to JalnorexFunctionControl; a control with that
                ' name but of another type would throw here.
                wkJalnorexFunctionControl = wkControl
                'F4無
                wkJalnorexFunctionControl.F4KeyText = String.Empty
                'F5使
                wkJalnorexFunctionControl.F5KeyText = "上書切替"
                ' F5 is the only key given text and enabled. F4, F6–F8, F11 and SF1–SF11 are
                ' blanked, and keys not listed keep whatever the footer already had.
                wkJalnorexFunctionControl.F5Enabled = True
                'F6無
                wkJalnorexFunctionControl.F6KeyText = String.Empty
                'F7無
                wkJalnorexFunctionControl.F7KeyText = String.Empty
                'F8無
                wkJalnorexFunctionControl.F8KeyText = String.Empty
                'F11無
                wkJalnorexFunctionControl.F11KeyText = String.Empty
                'SF1無
                wkJalnorexFunctionControl.SF1KeyText = String.Empty
                'SF2無
                wkJalnorexFunctionControl.SF2KeyText = String.Empty
                'SF3無
                wkJalnorexFunctionControl.SF3KeyText = String.Empty
                'SF4無
                wkJalnorexFunctionControl.SF4KeyText = String.Empty
                'SF5無
                wkJalnorexFunctionControl.SF5KeyText = String.Empty
                'SF6無
                wkJalnorexFunctionControl.SF6KeyText = String.Empty
                'SF7無
                wkJalnorexFunctionControl.SF7KeyText = String.Empty
                'SF8無
                wkJalnorexFunctionControl.SF8KeyText = String.Empty
                'SF9無
                wkJalnorexFunctionControl.SF9KeyText = String.Empty
                'SF10無
                wkJalnorexFunctionControl.SF10KeyText = String.Empty
                'SF11無
                wkJalnorexFunctionControl.SF11KeyText = String.Empty
            End If
        Next

    End Sub

    ''' <summary>
    ''' モード制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowOrHideControlsForMode()
        ' Used outside comparison mode. It hides the prior-period boxes and labels, moves the four
        ' name/amount rows up to Top1–Top4, and moves notes 1–3 to x=390 on rows 1–3. It then
        ' shrinks the balance-sheet group to 700×135 and moves the PL group up to y=175.
        Me.lblTouki.Visible = False
        Me.lblZenki.Visible = False
        Me.txtKyakuchuKanjoZenkiKingaku1.Visible = False
        Me.lblKyakuchuKanjoZenkiKingaku1.Visible = False
        Me.txtKyakuchuKanjoZenkiKingaku2.Visible = False
        Me.lblKyakuchuKanjoZenkiKingaku2.Visible = False
        Me.txtKyakuchuKanjoZenkiKingaku3.Visible = False
        Me.lblKyakuchuKanjoZenkiKingaku3.Visible = False
        Me.txtKyakuchuKanjoZenkiKingaku4.Visible = False
        Me.lblKyakuchuKanjoZenkiKingaku4.Visible = False
        Me.txtKyakuchuKanjoName1.Top = Top1
        Me.txtKyakuchuKanjoKingaku1.Top = Top1
        Me.lblKyakuchuKanjoKingaku1.Top = Top1
        Me.txtKyakuchuKanjoName2.Top = Top2
        Me.txtKyakuchuKanjoKingaku2.Top = Top2
        Me.lblKyakuchuKanjoKingaku2.Top = Top2
        Me.txtKyakuchuKanjoName3.Top = Top3
        Me.txtKyakuchuKanjoKingaku3.Top = Top3
        Me.lblKyakuchuKanjoKingaku3.Top = Top3
        Me.txtKyakuchuKanjoName4.Top = Top4
        Me.txtKyakuchuKanjoKingaku4.Top = Top4
        Me.lblKyakuchuKanjoKingaku4.Top = Top4

        Me.txtKyakuchuChui1.Left = ChuiLeft
        Me.txtKyakuchuChui1.Top = Top1
        Me.txtKyakuchuChui2.Left = ChuiLeft
        Me.txtKyakuchuChui2.Top = Top2
        Me.txtKyakuchuChui3.Left = ChuiLeft
        Me.txtKyakuchuChui3.Top = Top3
        Me.gpbTaishakuTaishohyo.Height = GpbHeight
        Me.gpbTaishakuTaishohyo.Width = GpbWidth

        '損益計算書のTop値を設定
        Me.gpbSonekiKeisanSho.Top = GpbTop

    End Sub

    ''' <summary>
    ''' 裏書手形項目に対して、財務2.0システム内補助科目の金額表示処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FncUwagaki(ByVal controlName As String) As Boolean
        ' Returns False without calling any service when the named box is in overwrite mode.
        ' Otherwise it sums the balances of two accounts for the box's period and month, writes
        ' the sum into that box, and returns True. controlName must be one of the four amount box
        ' names.
        Dim wkZaiKanjoKamokuDataWari As ZaiKanjoKamokuData
        Dim wkZaiKanjoKamokuDataUra As ZaiKanjoKamokuData
        Dim wkZaiKamokuLogic As ZaiFwKanjoKamokuLogicGW
        Dim wkFrom As CZaiTsukisuData
        Dim wkZaiTsukisuLogic As ZaiFwTsukisuCalcLogicGW
        Dim wkKiKbn As Integer
        Dim wkAlphaWhere As String
        Dim wkContext As Framework.Data.UserContextData
        Dim frmParent As frmZaiKsInput

        ' The overwrite check comes first, so no account or balance lookups are made while the
        ' user's own value is kept.
        Select Case controlName
            Case "txtKyakuchuKanjoKingaku1"
                If txtKyakuchuKanjoKingaku1.IsOverWrite Then
                    Return False
                End If
            Case "txtKyakuchuKanjoZenkiKingaku1"
                If txtKyakuchuKanjoZenkiKingaku1.IsOverWrite Then
                    Return False
                End If
            Case "txtKyakuchuKanjoKingaku2"
                If txtKyakuchuKanjoKingaku2.IsOverWrite Then
                    Return False
                End If
            Case "txtKyakuchuKanjoZenkiKingaku2"
                If txtKyakuchuKanjoZenkiKingaku2.IsOverWrite Then
                    Return False
                End If
        End Select

        frmParent = CType(ParentForm, frmZaiKsInput)
        wkContext = frmParent.UserContext

        wkZaiKamokuLogic = New ZaiFwKanjoKamokuLogicGW
        ' Row 1 boxes combine the accounts identified as "WaribikiTegata" and
        ' "KankeigaishaWaribikiTegata"; row 2 boxes combine "UragakiTegata" and
        ' "KankeigaishaUragakiTegata". Current and prior boxes of the same row use the same pair.
        Select Case controlName
            Case "txtKyakuchuKanjoKingaku1", "txtKyakuchuKanjoZenkiKingaku1"
                wkZaiKanjoKamokuDataWari = wkZaiKamokuLogic.GetKamokuDataByYosoShikibetsuID(wkContext, "WaribikiTegata")
                wkZaiKanjoKamokuDataUra = wkZaiKamokuLogic.GetKamokuDataByYosoShikibetsuID(wkContext, "KankeigaishaWaribikiTegata")
            Case "txtKyakuchuKanjoKingaku2", "txtKyakuchuKanjoZenkiKingaku2"
                wkZaiKanjoKamokuDataWari = wkZaiKamokuLogic.GetKamokuDataByYosoShikibetsuID(wkContext, "UragakiTegata")
                wkZaiKanjoKamokuDataUra = _
                    wkZaiKamokuLogic.GetKamokuDataByYosoShikibetsuID(wkContext, "KankeigaishaUragakiTegata")
        End Select

        '入力された期区分により、月を取得する
        wkZaiTsukisuLogic = New ZaiFwTsukisuCalcLogicGW
        ' Current-period boxes ask GetTsukiInfo for period 1 and pass KiKbn 1; Zenki boxes use 2
        ' for both, so the month table and the balance request always refer to the same period.
        Select Case controlName
            Case "txtKyakuchuKanjoKingaku1", "txtKyakuchuKanjoKingaku2"
                wkFrom = wkZaiTsukisuLogic.GetTsukiInfo(wkContext, 1)
                wkKiKbn = 1
            Case "txtKyakuchuKanjoZenkiKingaku1", "txtKyakuchuKanjoZenkiKingaku2"
                wkFrom = wkZaiTsukisuLogic.GetTsukiInfo(wkContext, 2)
                wkKiKbn = 2
        End Select

        '次期繰越残高の残高を取得する
        Dim dv As New System.Data.DataView
        dv = wkFrom.C_ZaiTsukisu.DefaultView
        ' Example: m_KessanKbn 0 with m_FromOutputMonth 3 gives "Tsuki = 3"; m_KessanKbn 2 with
        ' m_ToOutputMonth 12 gives "Tsuki = 12".
        If m_KessanKbn = 0 Or m_KessanKbn = 1 Then
            '通常決算
            wkAlphaWhere = "Tsuki = " & m_FromOutputMonth
        ElseIf m_KessanKbn = 2 Then
            '精算表
            wkAlphaWhere = "Tsuki = " & m_ToOutputMonth
        End If
        ' dv(0) below takes Tsukisu from the first row matching this filter. If no row matches,
        ' the indexer throws and the exception goes to the caller.
        dv.RowFilter = wkAlphaWhere
        Dim wkZandakaLogicGW As ZaiFw2ZandakaLogicGW = New ZaiFw2ZandakaLogicGW
        Dim appointmentZandakaSum As Decimal = 0

        ' Either account lookup may return Nothing, and that account then adds 0. Example:
        ' balances of 500000 and 200000 give 700000; if both are Nothing, 0 is written into the
        ' box.
        If wkZaiKanjoKamokuDataWari IsNot Nothing Then
            Dim ZaiFw2AppointZandakaDataWari As ZaiFw2AppointZandakaData = New ZaiFw2AppointZandakaData()
            ZaiFw2AppointZandakaDataWari.ProcessKbn = 0 '月指定
            ZaiFw2AppointZandakaDataWari.Tsukisu = CInt(dv(0)("Tsukisu"))
            ZaiFw2AppointZandakaDataWari.KiKbn = wkKiKbn
            ' Uses the first row of the account result; a returned dataset with an empty
            ' M_ZaiKanjoKamoku table would throw here.
            ZaiFw2AppointZandakaDataWari.KanjyoNaibuID = wkZaiKanjoKamokuDataWari.M_ZaiKanjoKamoku(0).KamokuNaibuID
            ' ProcessKbn 0 and BalanceAppoint True request the balance at the single month given
            ' by Tsukisu, which is read from AppointmentZandaka.
            ZaiFw2AppointZandakaDataWari.BalanceAppoint = True
            appointmentZandakaSum = wkZandakaLogicGW.GetZandakaInfo(wkContext, ZaiFw2AppointZandakaDataWari).AppointmentZandaka
        End If

        If wkZaiKanjoKamokuDataUra IsNot Nothing Then
            Dim ZaiFw2AppointZandakaDataUra As ZaiFw2AppointZandakaData = New ZaiFw2AppointZandakaData()
            ZaiFw2AppointZandakaDataUra.ProcessKbn = 0 '月指定
            ZaiFw2AppointZandakaDataUra.Tsukisu = CInt(dv(0)("Tsukisu"))
            ZaiFw2AppointZandakaDataUra.KiKbn = wkKiKbn
            ZaiFw2AppointZandakaDataUra.KanjyoNaibuID = wkZaiKanjoKamokuDataUra.M_ZaiKanjoKamoku(0).KamokuNaibuID
            ZaiFw2AppointZandakaDataUra.BalanceAppoint = True
            ' Adds to the first account's balance rather than replacing it, so the box shows the
            ' total of both accounts.
            appointmentZandakaSum += wkZandakaLogicGW.GetZandakaInfo(wkContext, ZaiFw2AppointZandakaDataUra).AppointmentZandaka
        End If

        ' Only the box named by controlName is written, even though the lookups for row 1 and row
        ' 2 share code.
        Select Case controlName
            Case "txtKyakuchuKanjoKingaku1"
                Me.txtKyakuchuKanjoKingaku1.Value = appointmentZandakaSum
            Case "txtKyakuchuKanjoZenkiKingaku1"
                Me.txtKyakuchuKanjoZenkiKingaku1.Value = appointmentZandakaSum
            Case "txtKyakuchuKanjoKingaku2"
                Me.txtKyakuchuKanjoKingaku2.Value = appointmentZandakaSum
            Case "txtKyakuchuKanjoZenkiKingaku2"
                Me.txtKyakuchuKanjoZenkiKingaku2.Value = appointmentZandakaSum
        End Select
        Return True
    End Function

    ''' <summary>
    ''' データの読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        Dim inputResultData As New ZaiKsInputResultData
        Dim treeForm As frmZaiKsInput = CType(ParentForm, frmZaiKsInput)
        Dim KessanshoRow As ZaiKessanshoData.M_ZaiKessanshoRow

        inputResultData = CType(ParentForm, frmZaiKsInput).ResultData

        ' Writes into the same row 0 that Load read from, so a later Load shows these values.
        KessanshoRow = inputResultData.ZaiKessanshoData.M_ZaiKessansho(0)

        ' Every field is overwritten unconditionally, hidden prior-period ones included. A text
        ' field that was null on load comes back as an empty string, not null.
        With KessanshoRow
            .KyakuchuKanjoName1 = Me.txtKyakuchuKanjoName1.Text
            .KyakuchuKanjoName2 = Me.txtKyakuchuKanjoName2.Text
            .KyakuchuKanjoName3 = Me.txtKyakuchuKanjoName3.Text
            .KyakuchuKanjoName4 = Me.txtKyakuchuKanjoName4.Text
            .KyakuchuKanjoKingaku1 = Me.txtKyakuchuKanjoKingaku1.Value
            .KyakuchuKanjoKingaku2 = Me.txtKyakuchuKanjoKingaku2.Value
            .KyakuchuKanjoKingaku3 = Me.txtKyakuchuKanjoKingaku3.Value
            .KyakuchuKanjoKingaku4 = Me.txtKyakuchuKanjoKingaku4.Value
            ' The overwrite flags are saved with the amounts, so the next Load restores each box's
            ' mode before FncUwagaki decides whether to recompute.
            .KyakuchuKanjoKingaku1Kbn = Me.txtKyakuchuKanjoKingaku1.IsOverWrite
            .KyakuchuKanjoKingaku2Kbn = Me.txtKyakuchuKanjoKingaku2.IsOverWrite
            .KyakuchuKanjoZenkiKingaku1 = Me.txtKyakuchuKanjoZenkiKingaku1.Value
            .KyakuchuKanjoZenkiKingaku2 = Me.txtKyakuchuKanjoZenkiKingaku2.Value
            .KyakuchuKanjoZenkiKingaku3 = Me.txtKyakuchuKanjoZenkiKingaku3.Value
            .KyakuchuKanjoZenkiKingaku4 = Me.txtKyakuchuKanjoZenkiKingaku4.Value
            .KyakuchuKanjoZenkiKingaku1Kbn = Me.txtKyakuchuKanjoZenkiKingaku1.IsOverWrite
            .KyakuchuKanjoZenkiKingaku2Kbn = Me.txtKyakuchuKanjoZenkiKingaku2.IsOverWrite
            .KyakuchuChui1 = Me.txtKyakuchuChui1.Text
            .KyakuchuChui2 = Me.txtKyakuchuChui2.Text
            .KyakuchuChui3 = Me.txtKyakuchuChui3.Text
            .KyakuchuPLChui = Me.txtKyakuchuPLChui.Text
        End With


    End Sub

#End Region

End Class
