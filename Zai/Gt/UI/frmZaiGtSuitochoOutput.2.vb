' Sets up and wires the events of a print-instruction form that picks a month range, an output
' kind and up to ten account/sub-account slots. Load copies the report list, reads the option
' license and basic info, prepares the duplex controls and takes the inner account editor out of
' each of the ten composite slot controls, enabling only the first slot. The two output-kind radio
' buttons push a KiKbn into both month editors. Focus on either month editor turns the SF2/SF3
' function keys on and off. The duplex options and printer changes keep the back-page-break
' checkbox in step, and m_PrintingFlag blocks closing while a print runs.
#Region " 使用する名前空間をここでインポート "

Imports System
Imports System.ComponentModel
Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
#End Region

Partial Public Class frmZaiGtSuitochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " Form内 変数定義 "

#Region " コントロール "

    ''' <summary>
    ''' Declared WithEvents so handlers can attach to the inner account editor of each slot; Load
    ''' fills them from Controls(1) of the matching uclKamokuHojoCode composite.
    ''' </summary>
    Dim WithEvents uclShoriKamokuCode1 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode2 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode3 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode4 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode5 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode6 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode7 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode8 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode9 As ZaiFwKamokuIDTextEditor
    Dim WithEvents uclShoriKamokuCode10 As ZaiFwKamokuIDTextEditor

#End Region

#End Region

#Region " Form内 プロパティ定義 "

#Region " コントロール "

    ''' <summary>
    ''' Maps the checked output-kind radio button to a KiKbn: optOutputKbn0 gives Chokutsuki and
    ''' optOutputKbn1 gives Tsunokei.
    ''' </summary>
    Private ReadOnly Property KiKbn As ZaiFwConst.KiKbn
        Get
            If optOutputKbn0.Checked Then
                Return ZaiFwConst.KiKbn.Chokutsuki
            ElseIf optOutputKbn1.Checked Then
                Return ZaiFwConst.KiKbn.Tsunokei
            End If
            ' Reached only when neither button is checked; the result is the enum's zero value
            ' rather than either named kind.
            Return CType(0, ZaiFwConst.KiKbn)
        End Get
    End Property

    ''' <summary>
    ''' Reads the control on every access with no caching, so each read shows the editor's current
    ''' state; FromTsuki is the month value itself.
    ''' </summary>
    Private ReadOnly Property FromTsuki As Integer
        Get
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' The editor's GetTsukisu supplies this figure, which is separate from the month value read by
    ''' FromTsuki.
    ''' </summary>
    Private ReadOnly Property FromTsukisu As Integer
        Get
            Return uclFromOutputMonth.GetTsukisu
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as FromTsuki, read from the To month editor.
    ''' </summary>
    Private ReadOnly Property ToTsuki As Integer
        Get
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as FromTsukisu, read from the To month editor.
    ''' </summary>
    Private ReadOnly Property ToTsukisu As Integer
        Get
            Return uclToOutputMonth.GetTsukisu
        End Get
    End Property

    ''' <summary>
    ''' Lets callers loop over the ten slot controls by index; 1 to 10 map to uclKamokuHojoCode1 to
    ''' 10, and any other index returns Nothing, so loops must stay within 1..10.
    ''' </summary>
    Private Overloads ReadOnly Property UclKamokuHojoCode(ByVal i As Integer) As ZaiFwKamokuHojoIDTextEditor
        Get
            Select Case i
                Case 1
                    Return uclKamokuHojoCode1
                Case 2
                    Return uclKamokuHojoCode2
                Case 3
                    Return uclKamokuHojoCode3
                Case 4
                    Return uclKamokuHojoCode4
                Case 5
                    Return uclKamokuHojoCode5
                Case 6
                    Return uclKamokuHojoCode6
                Case 7
                    Return uclKamokuHojoCode7
                Case 8
                    Return uclKamokuHojoCode8
                Case 9
                    Return uclKamokuHojoCode9
                Case 10
                    Return uclKamokuHojoCode10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Index lookup for the ten display-name text boxes, with the same 1..10 range as
    ''' UclKamokuHojoCode; out-of-range indices return Nothing.
    ''' </summary>
    Private ReadOnly Property TxtHyojiName(ByVal i As Integer) As JalnorexTextEditor
        Get
            Select Case i
                Case 1
                    Return txtHyojiName1
                Case 2
                    Return txtHyojiName2
                Case 3
                    Return txtHyojiName3
                Case 4
                    Return txtHyojiName4
                Case 5
                    Return txtHyojiName5
                Case 6
                    Return txtHyojiName6
                Case 7
                    Return txtHyojiName7
                Case 8
                    Return txtHyojiName8
                Case 9
                    Return txtHyojiName9
                Case 10
                    Return txtHyojiName10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

#End Region

#End Region

#Region " Form内 イベント制御 "

#Region " フォームイベント "

    ''' <summary>
    ''' Form_Load
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub frmZaiGtSuitochoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Keeps a copy of m_ReportList for the form's lifetime; FormClosed disposes this copy.
            reportListMaster = m_ReportList.Copy()

            '有効な機能かどうか
            isEnableR03License = ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR03") = FwkConst.OptionLicenceKbn.Kanou

            '基本情報データの取得
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(MyBase.UserContext)

            '帳票名、書式の設定
            SetChohyoName()

            ' The checkbox follows the auto-duplex option: visible only when that option is
            ' visible, and enabled only when it is checked. From here on the VisibleChanged and
            ' CheckedChanged handlers keep both states in sync.
            chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible

            chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked

            SetDuplexVisible()

            ' Takes the second child control of each composite slot as its account editor.
            ' DirectCast throws if that child is of another type; the Catch then shows the load
            ' error and the remaining load steps are skipped.
            Me.uclShoriKamokuCode1 = DirectCast(uclKamokuHojoCode1.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode2 = DirectCast(uclKamokuHojoCode2.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode3 = DirectCast(uclKamokuHojoCode3.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode4 = DirectCast(uclKamokuHojoCode4.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode5 = DirectCast(uclKamokuHojoCode5.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode6 = DirectCast(uclKamokuHojoCode6.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode7 = DirectCast(uclKamokuHojoCode7.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode8 = DirectCast(uclKamokuHojoCode8.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode9 = DirectCast(uclKamokuHojoCode9.Controls(1), ZaiFwKamokuIDTextEditor)
            Me.uclShoriKamokuCode10 = DirectCast(uclKamokuHojoCode10.Controls(1), ZaiFwKamokuIDTextEditor)

            ' Appends the slot number to each inner editor's name so its name tells which of the
            ' ten slots it belongs to.
            Me.uclShoriKamokuCode1.Name &= "1"
            Me.uclShoriKamokuCode2.Name &= "2"
            Me.uclShoriKamokuCode3.Name &= "3"
            Me.uclShoriKamokuCode4.Name &= "4"
            Me.uclShoriKamokuCode5.Name &= "5"
            Me.uclShoriKamokuCode6.Name &= "6"
            Me.uclShoriKamokuCode7.Name &= "7"
            Me.uclShoriKamokuCode8.Name &= "8"
            Me.uclShoriKamokuCode9.Name &= "9"
            Me.uclShoriKamokuCode10.Name &= "10"

            ' Only slot 1 starts enabled. Slots 2 through LastKamokuIndex have their account and
            ' sub-account internal IDs set to DBNull and are disabled; for example, with
            ' LastKamokuIndex = 10, slots 2–10 start empty and locked.
            Me.UclKamokuHojoCode(1).Enabled = True
            For i As Integer = 2 To Me.LastKamokuIndex
                Me.UclKamokuHojoCode(i).SetKamokuNaibuIDDBValue(DBNull.Value)
                Me.UclKamokuHojoCode(i).SetHojoNaibuIDDBValue(DBNull.Value)
                Me.UclKamokuHojoCode(i).Enabled = False
            Next i

        Catch ex As Exception
            ' Any load failure is reported and swallowed, so the form still opens with whatever
            ' state was set before the exception.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiGtSuitochoOutput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Cancels the close while m_PrintingFlag is True, so the form cannot be closed while a
        ' print is running.
        If m_PrintingFlag = True Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmZaiGtSuitochoOutput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '基本情報データ
        m_BasicInfoData = Nothing

        ' The Nothing check covers a Load that failed before the copy was made.
        If reportListMaster IsNot Nothing Then
            reportListMaster.Dispose()
        End If
        reportListMaster = Nothing
    End Sub

#End Region

#Region " コントロールイベント "

    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Both buttons raise CheckedChanged when the selection switches; the early return
            ' means the month editors are updated only from the button that became checked.
            If CType(sender, JalnorexRadioButton).Checked = False Then Return
            ' Both editors get the same KiKbn, so the From and To months are read under the same
            ' kind.
            Me.uclFromOutputMonth.KiKbn = Me.KiKbn
            Me.uclToOutputMonth.KiKbn = Me.KiKbn

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optDuplex_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optAutoDuplex.CheckedChanged, optSimplex.CheckedChanged
        Try

            ' Guards against the checkbox not yet existing when the event fires, for example while
            ' controls are still being built.
            If chkDuplexBackPageBreak IsNot Nothing Then
                ' The back-page-break choice is only meaningful with automatic duplex, so it is
                ' enabled only while that option is checked.
                chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("両面印刷を切り替えた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optAutoDuplex_VisibleChanged(sender As Object, e As EventArgs) Handles optAutoDuplex.VisibleChanged
        Try
            If chkDuplexBackPageBreak IsNot Nothing Then
                ' Keeps the checkbox visibility tied to the auto-duplex option whenever
                ' SetDuplexVisible or anything else changes it.
                chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("自動両面の表示変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmZaiGtSuitochoOutput_PrinterSettingChanged(isCancel As Boolean) Handles Me.PrinterSettingChanged
        Try
            ' A printer change can alter the duplex options offered, so SetDuplexVisible runs
            ' again; any visibility change then reaches the checkbox through
            ' optAutoDuplex_VisibleChanged.
            SetDuplexVisible()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プリンター設定変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            'SF2(先頭) Start
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            'SF2(先頭) End

            'SF3(最終) Start
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
            'SF3(最終) End

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            'SF2(先頭) Start
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            'SF2(先頭) End

            'SF3(最終) Start
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
            'SF3(最終) End

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves forward to the next tab-stop control, searching
            ' nested controls and wrapping at the end.
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            'SF2(先頭) Start
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            'SF2(先頭) End

            'SF3(最終) Start
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
            'SF3(最終) End

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            'SF2(先頭) Start
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            'SF2(先頭) End

            'SF3(最終) Start
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
            'SF3(最終) End

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Leaving an empty To month with the Right key copies the From month into it, giving a
            ' one-month range; for example, From = 4 with To empty leaves To = 4.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right AndAlso Me.uclToOutputMonth.Value Is Nothing Then
                Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Same forward focus move as for the From month after a guide pick.
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
