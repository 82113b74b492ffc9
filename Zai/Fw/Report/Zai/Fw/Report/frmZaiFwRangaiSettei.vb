' Lets the user set, per report, whether a trademark and a timestamp print in the page margin and
' at which corner. On load the form fetches the margin-setting DataSet for GroupCode. It adds one
' tree node per "MarginData" row, keyed by ClassName, and records whether office and client
' trademark data exist. Moving between nodes writes the visible controls into the previous node's
' row with SaveSetting and fills them from the new row with LoadSetting, so the DataSet holds all
' edits until OK. OK saves the current node again and sends the whole DataSet to SetMarginData;
' Cancel closes without sending.
Namespace Zai.Fw.Report
Public Class frmZaiFwRangaiSettei

    ''' <summary>
    ''' Holds one row per report in its "MarginData" table; Load replaces it, and later steps edit
    ''' it in place, so it is the only copy of unsaved edits.
    ''' </summary>
    Private m_RangaiSettei As New DataSet() '欄外出力設定

    Private m_GroupCode() As String

    ''' <summary>
    ''' 欄外出力設定取得時に使用するグループコードを設定します
    ''' グリッドに表示する帳表のグループコードを設定します。
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.Description("グリッドに表示する帳表のグループコードを設定します。")> _
    Public Property GroupCode() As String()
        Get
            Return m_GroupCode
        End Get
        Set(ByVal Value As String())
            m_GroupCode = Value
        End Set
    End Property

    Private Sub frmZaiFwRangaiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' GroupCode must be assigned before the form loads, since New ArrayList(Nothing) throws an
        ' ArgumentNullException.
        Dim facade As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwRangaiSetteiLogicGW()
        '欄外出力設定と事務所商標・顧問先商標データを取得
        m_RangaiSettei = facade.GetRangaiSettei(Me.UserContext, New ArrayList(Me.GroupCode))

        Dim jimusyoSyohyo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmJimushoShohyoData
        Dim komonsakiSyohyo As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiShohyoData

        'ツリーの作成
        Dim row As DataRow
        For Each row In m_RangaiSettei.Tables("MarginData").Rows
            ' The node key is the row's ClassName; SaveSetting and LoadSetting use it to find the
            ' row again.
            treReports.Nodes.Add(row("ClassName").ToString, row("FormName").ToString)   'ClassName,FormNameを追加
        Next

        ' With no rows, the flags stay False and no node is selected, so nowNodeKey stays empty
        ' and OK's SaveSetting matches no row.
        If treReports.Nodes.Count = 0 Then
            Exit Sub
        End If

        '事務所商標の有無を確認
        jimusyoSyohyo = facade.GetJimushoShohyo(Me.UserContext)

        '事務所商標マスタ及び事務所マスタが存在しない場合事務所用・顧問先用選択不可
        If Not jimusyoSyohyo.M_CmmJimushoShohyo.Rows.Count = 0 AndAlso (Not IsDBNull(jimusyoSyohyo.M_CmmJimushoShohyo.Item(0).NShohyoImage) Or Not jimusyoSyohyo.M_CmmJimushoShohyo.Item(0).NShohyoImage Is Nothing) Then
            ' Only the first row's image is examined; these flags are read only by LoadSetting, to
            ' disable trademark choices.
            IsJimusyoSyohyo = True
        Else
            IsJimusyoSyohyo = False
        End If

        '顧問印マスタSHOHYO_KOMONINが存在しない場合顧問先用選択不可
        komonsakiSyohyo = facade.GetKomonsakiShohyo(Me.UserContext)
        If Not komonsakiSyohyo.M_CmmKomonsakiShohyo.Rows.Count = 0 AndAlso (Not IsDBNull(komonsakiSyohyo.M_CmmKomonsakiShohyo.Item(0).NShohyoImage) Or Not komonsakiSyohyo.M_CmmKomonsakiShohyo.Item(0).NShohyoImage Is Nothing) Then
            IsKomonsakiSyohyo = True
        Else
            IsKomonsakiSyohyo = False
        End If

        'Treeの初期選択
        Me.treReports.Nodes(0).Selected = True
        ' The controls are filled only by LoadSetting, which runs only from
        ' treReports_BeforeSelect.
        Me.treReports.ActiveNode = Me.treReports.SelectedNodes(0)

    End Sub

    '事務所用商標が印刷可能かのフラグ(マスタの有無により判断）
    Private IsJimusyoSyohyo As Boolean = False

    '顧問先用商標が印刷可能かのフラグ(マスタの有無により判断）
    Private IsKomonsakiSyohyo As Boolean = False

    '現在選択中のノード
    Private nowNodeKey As String = String.Empty

    ''' <summary>
    ''' Runs before the tree changes selection. A conflicting layout cancels the move, so bad values
    ''' never reach a row. Example: trademark and timestamp both checked and both upper-left shows
    ''' the error, and the old node stays selected. Otherwise the shown node's values are saved
    ''' first, then the new node's row is displayed.
    ''' </summary>
    Private Sub treReports_BeforeSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.BeforeSelectEventArgs) Handles treReports.BeforeSelect
        '現在の値が不正ならば更新不可
        If Me.chkTrademark.Checked And Me.chkTimestamp.Checked AndAlso _
                    (Me.optLowerLeft1.Checked And Me.optLowerLeft2.Checked Or _
                     Me.optLowerRight1.Checked And Me.optLowerRight2.Checked Or _
                     Me.optUpperLeft1.Checked And Me.optUpperLeft2.Checked Or _
                     Me.optUpperRight1.Checked And Me.optUpperRight2.Checked) Then
            Framework.UI.UIUtil.ShowErrorMessage("商標とタイムスタンプは同じ位置に印刷できません。" & vbCrLf & _
                                                  " 設定内容を変更してください。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True
            Exit Sub
        End If

        '表示中情報を保持
        If nowNodeKey <> String.Empty Then
            ' Skipped on the first selection, when no node has been shown yet.
            SaveSetting(nowNodeKey)
        End If

        '選択されたノードのデータを読み込み
        LoadSetting(e.NewSelections(0).Key)

        ' Recorded after loading so the next move or OK saves into this node's row.
        nowNodeKey = e.NewSelections(0).Key
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Same conflict rule as BeforeSelect, except that a disabled checkbox lets the positions
        ' coincide. For example, the trademark checkbox is disabled when neither trademark exists.
        If Me.chkTrademark.Checked And Me.chkTimestamp.Checked AndAlso _
                    (Me.chkTrademark.Enabled And Me.chkTimestamp.Enabled) AndAlso _
                    (Me.optLowerLeft1.Checked And Me.optLowerLeft2.Checked Or _
                     Me.optLowerRight1.Checked And Me.optLowerRight2.Checked Or _
                     Me.optUpperLeft1.Checked And Me.optUpperLeft2.Checked Or _
                     Me.optUpperRight1.Checked And Me.optUpperRight2.Checked) Then
            Framework.UI.UIUtil.ShowErrorMessage("商標とタイムスタンプは同じ位置に印刷できません。" & vbCrLf & _
                                                  " 設定内容を変更してください。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End If

        '情報を保持してからデータベース反映
        SaveSetting(nowNodeKey)

        'データベース反映
        Dim facade As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwRangaiSetteiLogicGW()
        ' Sends the full DataSet in one call, covering every node edited during this session.
        facade.SetMarginData(Me.UserContext, Me.m_RangaiSettei)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub chkTrademark_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTrademark.CheckedChanged

        ' When unchecked, both source options are cleared. In either case the code below then
        ' checks office if its option is enabled, else client.
        If Me.chkTrademark.Checked Then
            '選択可能
            Me.pnlPrintTrademark.Enabled = True
            Me.pnlOutputLocation1.Enabled = True
        Else
            '選択不可
            Me.pnlPrintTrademark.Enabled = False
            Me.pnlOutputLocation1.Enabled = False
            '選択を外す
            Me.optJimusyo.Checked = False
            Me.optKomonsaki.Checked = False
        End If

        '事務所商標優先
        If Me.optJimusyo.Enabled Then
            Me.optJimusyo.Checked = True
        ElseIf Me.optKomonsaki.Enabled Then
            Me.optKomonsaki.Checked = True
        End If
    End Sub

    Private Sub chkTimestamp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTimestamp.CheckedChanged

        ' The timestamp position panel follows the checkbox; unlike the trademark, no option is
        ' cleared here.
        If Me.chkTimestamp.Checked Then
            Me.pnlOutputLocation2.Enabled = True
        Else
            Me.pnlOutputLocation2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 設定の保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveSetting(ByVal ClassName As String)

        ' Only the first row with a matching ClassName is updated; an unmatched key, such as the
        ' empty one, changes nothing.
        For Each row As DataRow In m_RangaiSettei.Tables("MarginData").Rows
            If CType(row("ClassName"), String) = ClassName Then
                row("TrademarkOutputKbn") = Me.chkTrademark.Checked

                Dim trademarkKbnSetting As Char = Chr(0)
                ' Office is stored as "1" and anything else as "2", so with neither option checked
                ' the row records client.
                If Me.optJimusyo.Checked Then
                    trademarkKbnSetting = "1"c
                Else
                    trademarkKbnSetting = "2"c
                End If
                row("TrademarkKbn") = trademarkKbnSetting

                Dim trademarkPosKbnSetting As Char = Chr(0)
                ' Position codes are 1 upper-left, 2 upper-right, 3 lower-left and 4 lower-right;
                ' with no option checked, Chr(0) is stored. LoadSetting maps the same codes back.
                If Me.optUpperLeft1.Checked Then
                    trademarkPosKbnSetting = "1"c
                ElseIf Me.optUpperRight1.Checked Then
                    trademarkPosKbnSetting = "2"c
                ElseIf Me.optLowerLeft1.Checked Then
                    trademarkPosKbnSetting = "3"c
                ElseIf Me.optLowerRight1.Checked Then
                    trademarkPosKbnSetting = "4"c
                End If
                row("TrademarkPosKbn") = trademarkPosKbnSetting

                row("TimeStampOutputKbn") = Me.chkTimestamp.Checked

                Dim timestampPosKbnSetting As Char = Chr(0)
                If Me.optUpperLeft2.Checked Then
                    timestampPosKbnSetting = "1"c
                ElseIf Me.optUpperRight2.Checked Then
                    timestampPosKbnSetting = "2"c
                ElseIf Me.optLowerLeft2.Checked Then
                    timestampPosKbnSetting = "3"c
                ElseIf Me.optLowerRight2.Checked Then
                    timestampPosKbnSetting = "4"c
                End If
                row("TimeStampPosKbn") = timestampPosKbnSetting
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' 設定の読み込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSetting(ByVal ClassName As String)
        For Each row As DataRow In m_RangaiSettei.Tables("MarginData").Rows
            If CType(row("ClassName"), String) = ClassName Then
                '商標の有無に応じてコントロールの選択可能を制御
                If Not IsJimusyoSyohyo And Not IsKomonsakiSyohyo Then
                    '両方なしなら商標は出力対象外
                    Me.chkTrademark.Checked = False
                    Me.chkTrademark.Enabled = False
                ElseIf Not IsJimusyoSyohyo Then
                    '事務所商標がなし
                    Me.optJimusyo.Enabled = False
                ElseIf Not IsKomonsakiSyohyo Then
                    '顧問先印がなし
                    Me.optKomonsaki.Enabled = False
                End If
                '商標の初期選択
                If Me.chkTrademark.Enabled Then
                    ' Changing Checked raises chkTrademark_CheckedChanged, which may pick a
                    ' default source before the Select below applies the row's value.
                    Me.chkTrademark.Checked = CType(row("TrademarkOutputKbn"), Boolean)
                Else 'それ以外
                    Me.chkTrademark.Checked = False
                End If

                Select Case CStr(row("TrademarkKbn"))
                    Case "1"
                        If Me.optJimusyo.Enabled Then Me.optJimusyo.Checked = True _
                           Else Me.optJimusyo.Checked = False
                    Case "2"
                        If Me.optKomonsaki.Enabled Then Me.optKomonsaki.Checked = True _
                           Else Me.optKomonsaki.Checked = False
                    ' Any other code, including Chr(0), falls back to office first, then client.
                    Case Else
                        If Me.optJimusyo.Enabled Then
                            Me.optJimusyo.Checked = True
                        ElseIf Me.optKomonsaki.Enabled Then
                            Me.optKomonsaki.Checked = True
                        End If
                End Select

                ' An unmatched code leaves the previous node's position option selected.
                Select Case CStr(row("TrademarkPosKbn")) '商標印刷区分
                    Case "1"
                        Me.optUpperLeft1.Checked = True
                    Case "2"
                        Me.optUpperRight1.Checked = True
                    Case "3"
                        Me.optLowerLeft1.Checked = True
                    Case "4"
                        Me.optLowerRight1.Checked = True
                End Select

                ' Changing Checked raises chkTimestamp_CheckedChanged, which enables or disables
                ' the timestamp position panel to match.
                Me.chkTimestamp.Checked = CType(row("TimeStampOutputKbn"), Boolean) 'タイムスタンプ印刷区分
                Select Case CStr(row("TimeStampPosKbn"))
                    Case "1"
                        Me.optUpperLeft2.Checked = True
                    Case "2"
                        Me.optUpperRight2.Checked = True
                    Case "3"
                        Me.optLowerLeft2.Checked = True
                    Case "4"
                        Me.optLowerRight2.Checked = True
                End Select
                Exit For
            End If
        Next
    End Sub
End Class
End Namespace
