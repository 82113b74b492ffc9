' Lets the user enter a From and To dictionary code range and print the dictionary for that range,
' with a popup guide that lists codes and names. On load, the guide rows are fetched once through
' a gateway and split by EntryStyleKbn into two in-memory DataSets. Each code box then shows the
' guide on Enter and takes any guide pick on Leave. It checks the code against the guide data on
' Validating and fills its paired name box on Validated; the editor's Modified flag carries the
' needs-checking state between those events. F9 checks the range, builds report data through a
' second gateway and starts printing. SF2/SF3 page the guide only while it is open, and SF12
' closes all forms unless IsEnabledAllClose was set False before the form loaded.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.ComponentModel
Imports System.Data
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report
Imports GrapeCity.Win.MultiRow

Public Class frmZaiMsShiwakeJishoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "メンバー変数"

    ''' <summary>
    ''' 全閉じれるかどうかのフラグ　
    ''' SF12を表示しない仕様のため
    ''' </summary>
    ''' <remarks></remarks>
    Private m_IsEnabledAllClose As Boolean = True

    ''' <summary>
    ''' <para>入力形式(0:単一伝票入力 1:振替伝票入力)</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private m_EntryStyle As Integer

    ''' <summary>
    ''' <para>単一伝票入力ガイドデータ</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TannitsuGuideData As System.Data.DataSet

    ''' <summary>
    ''' <para>振替伝票入力ガイドデータ</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private m_FurikaeGuideData As System.Data.DataSet

#End Region

#Region "定数"

    ''' <summary>
    ''' <para>単一伝票入力</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const EntryStyleTannitsu As Integer = 0

    ''' <summary>
    ''' <para>振替伝票入力</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const EntryStyleFurikae As Integer = 1

    ''' <summary>
    ''' <para>ガイド表示時のソート条件</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SortExpression As String = "JishoCode ASC"

#End Region

#Region "公開プロパティ"

    ''' <summary>
    ''' <para>全閉じれるかどうかのフラグ</para>
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property IsEnabledAllClose() As Boolean
        Get
            Return Me.m_IsEnabledAllClose
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsEnabledAllClose = Value
        End Set
    End Property

    ''' <summary>
    ''' <para>入力形式(0:単一伝票入力 1:振替伝票入力)</para>
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property EntryStyle() As Integer
        Get
            Return Me.m_EntryStyle
        End Get
        Set(ByVal Value As Integer)
            Me.m_EntryStyle = Value
        End Set
    End Property

#End Region

#Region "プライベートプロパティ"

    ''' <summary>
    ''' <para>単一伝票入力ガイドデータ</para>
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property TannitsuGuideData() As System.Data.DataSet
        Get
            Return Me.m_TannitsuGuideData
        End Get
        Set(ByVal Value As System.Data.DataSet)
            Me.m_TannitsuGuideData = Value
        End Set
    End Property

    ''' <summary>
    ''' <para>振替伝票入力ガイドデータ</para>
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property FurikaeGuideData() As System.Data.DataSet
        Get
            Return Me.m_FurikaeGuideData
        End Get
        Set(ByVal Value As System.Data.DataSet)
            Me.m_FurikaeGuideData = Value
        End Set
    End Property

    ''' <summary>
    ''' <para>単一伝票・振替伝票に従った仕訳辞書ガイドデータ</para>
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property JishoGuideData() As System.Data.DataSet
        Get
            ' SelectedEntryStyle returns EntryStyleTannitsu in every case, so this getter hands
            ' back TannitsuGuideData. Any value other than 0 or 1 would yield Nothing.
            If SelectedEntryStyle = EntryStyleTannitsu Then
                Return Me.TannitsuGuideData
            ElseIf SelectedEntryStyle = EntryStyleFurikae Then
                Return Me.FurikaeGuideData
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' <para>選択された入力式(0:単一 1:振替)</para>
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedEntryStyle() As Integer
        Get
            ' Fixed at 0 and independent of m_EntryStyle, so every guide display, lookup and
            ' existence check runs against TannitsuGuideData, whatever EntryStyle is set to.
            Return EntryStyleTannitsu
        End Get
    End Property

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' <para>フォームロード</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsShiwakeJishoOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SF12 is hidden only by this check at load, so IsEnabledAllClose must be set before the
        ' form loads; a later change does not touch the key.
        Try
            '全終了しない場合の処理
            If Me.IsEnabledAllClose = False Then
                'F12:全終了
                Me.uclFunction.SF12KeyText = String.Empty
                Me.uclFunction.SF12Enabled = False
            End If

            '辞書コードのポップアップガイド初期化
            InitializeJishoGuide()

        Catch ex As Exception
            ' Any failure here, including the guide data fetch inside InitializeJishoGuide,
            ' reports the error and closes the form, because every code check later needs the
            ' guide data.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' <para>辞書コードにフォーカスした時</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromJishoCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromJishoCode.Enter, txtToJishoCode.Enter
        ' Shared by From and To. The sender becomes the guide's TargetControl, which GuideClose
        ' later reads to decide which code and name pair to fill.
        Try
            '辞書コードのポップアップガイド表示
            DisplayJishoGuide(DirectCast(sender, System.Windows.Forms.Control))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("辞書コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>辞書コードからフォーカスが外れる時</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromJishoCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromJishoCode.Leave, txtToJishoCode.Leave
        ' WinForms raises Leave before Validating, so a code picked in the guide is written here
        ' and then checked by the Validating handler in the same focus change.
        Try
            '辞書コードのポップアップガイド削除
            Dim jishoData As System.Data.DataSet = DeleteJishoGuide()

            ' Nothing means the guide closed with no row picked, and the typed value is left
            ' untouched.
            If jishoData IsNot Nothing Then
                ' Only the first row of the returned set is used. Modified is forced True because
                ' both Validating and Validated return early when it is False.
                Dim target As Framework.UI.JalnorexNumericEditor = DirectCast(sender, Framework.UI.JalnorexNumericEditor)
                'ポップアップガイド選択結果をコントロールに設定
                target.DBValue = jishoData.Tables(0).Rows(0).Item("JishoCode")
                'ガイド選択時に内容が変わっていない場合実行前の値で検証するため目印を設定する
                target.Modified = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("辞書コードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>辞書コードを検証する時</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromJishoCode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFromJishoCode.Validating, txtToJishoCode.Validating
        ' Cancelling below keeps focus in the box until it holds an empty value or a code found in
        ' the guide data.
        Try
            Dim target As Framework.UI.JalnorexNumericEditor = DirectCast(sender, Framework.UI.JalnorexNumericEditor)
            '変更があった場合のみ検証処理を行う
            If target.Modified = False Then
                Return
            End If
            ' A zero value is stored as DBNull rather than as code 0, so zero is treated as no
            ' entry.
            If target.CalculateValue = 0 Then
                target.DBValue = System.DBNull.Value
            End If

            '入力された辞書コードがガイドデータに存在するかチェック
            If IsExistJishoCode(target.Text) = False Then
                ' Empty Text passes IsExistJishoCode, so only a non-empty code missing from the
                ' guide data reaches this branch. The box is marked, a message is shown and focus
                ' stays.
                target.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TorihikiTekiyoNumber", "", "", "", "", "", "")
                e.Cancel = True
            End If
        Catch ex As Exception
            ' An exception leaves e.Cancel unset, so focus is allowed to move on.
            UIUtil.ShowErrorMessage("辞書コードを検証する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>辞書コードの検証が終了した時</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromJishoCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromJishoCode.Validated, txtToJishoCode.Validated
        ' Reached only when Validating did not cancel, so the code here is either empty or present
        ' in the guide data.
        Try
            Dim targetNumEditor As Framework.UI.JalnorexNumericEditor = DirectCast(sender, Framework.UI.JalnorexNumericEditor)
            '変更があった場合のみ辞書名を取得 目印を元に戻す
            If targetNumEditor.Modified = False Then
                Return
            End If
            ' Cleared before the lookup, so a later Validated without a new edit or guide pick
            ' returns early.
            targetNumEditor.Modified = False

            Dim targetTextEditor As Framework.UI.JalnorexTextEditor
            ' Each code box pairs with its own name box; any sender other than txtFromJishoCode is
            ' treated as To.
            If targetNumEditor Is Me.txtFromJishoCode Then
                targetTextEditor = Me.txtFromTorihikiTekiyoName
            Else
                targetTextEditor = Me.txtToTorihikiTekiyoName
            End If
            ' GetTorihikiTekiyoName returns DBNull for an empty or unknown code, which clears the
            ' name box.
            targetTextEditor.DBValue = GetTorihikiTekiyoName(targetNumEditor.Text)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("辞書コードの検証が終了した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>辞書コード(自)からキー押下でフォーカスが外れる時</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtFromJishoCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromJishoCode.KeyExit
        Try
            ' Enter on an empty From clears To and its name, then moves focus to the control after
            ' txtToJishoCode in tab order (forward, tab stops only, nested, wrapping), which skips
            ' To. Other exit keys, or a filled From, get normal navigation.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.txtFromJishoCode.DBValue Is System.DBNull.Value Then
                Me.txtToJishoCode.DBValue = System.DBNull.Value
                Me.txtToTorihikiTekiyoName.DBValue = System.DBNull.Value
                Me.SelectNextControl(txtToJishoCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("辞書コード(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>辞書コード(至)からキー押下でフォーカスが外れる時</para>
    ''' </summary>
    ''' <param name="sender">イベント発行元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub txtToJishoCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToJishoCode.KeyExit
        Try
            ' Enter on an empty To copies From's code and name. For example, From 12 with To left
            ' blank becomes the one-code range 12 to 12.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter AndAlso Me.txtToJishoCode.DBValue Is System.DBNull.Value Then
                Me.txtToJishoCode.DBValue = Me.txtFromJishoCode.DBValue
                Me.txtToTorihikiTekiyoName.DBValue = Me.txtFromTorihikiTekiyoName.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("辞書コード(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>仕訳辞書ポップアップガイドを閉じる時</para>
    ''' </summary>
    ''' <param name="selectData">ポップアップガイドの選択行データ</param>
    ''' <param name="isOKClose">終了アクション(True:正常に値を選択した、False:アクションキーで閉じた)</param>
    ''' <remarks></remarks>
    Private Sub guiJishoGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiJishoGuide.GuideClose
        ' isOKClose False means the guide was closed with an action key, and nothing is written.
        Try
            '正常終了の場合のみ処理を行う
            If isOKClose = True Then
                ' TargetControl was set by DisplayJishoGuide to whichever code box had focus when
                ' the guide opened.
                Dim targetNumEditor As Framework.UI.JalnorexNumericEditor = DirectCast(guiJishoGuide.TargetControl, Framework.UI.JalnorexNumericEditor)
                Dim targetTextEditor As Framework.UI.JalnorexTextEditor
                If targetNumEditor Is Me.txtFromJishoCode Then
                    targetTextEditor = Me.txtFromTorihikiTekiyoName
                Else
                    targetTextEditor = Me.txtToTorihikiTekiyoName
                End If
                ' Code and name are both taken from the first row of the picked set, so the name
                ' is filled directly without a lookup.
                targetNumEditor.DBValue = selectData.Tables(0).Rows(0)("JishoCode")
                targetTextEditor.DBValue = selectData.Tables(0).Rows(0)("TorihikiTekiyoName")
                ' Moving focus raises the code box's Leave, so the guide is removed and SF2/SF3
                ' are disabled through DeleteJishoGuide.
                Me.SelectNextControl(targetNumEditor, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書ポップアップガイドを閉じる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ファンクションコントロールイベント"

    ''' <summary>
    ''' <para>F9:出力開始が押下された時</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        Try
            ' Error marks left from an earlier run are cleared first, so only failures from this
            ' run stay marked.
            Me.txtFromJishoCode.ClearError()
            Me.txtToJishoCode.ClearError()

            'すべてのバリデーション属性に失敗すると終了
            If Me.Validate() = False Then
                ' Validate raises Validating on the focused control. A cancel there, such as an
                ' unknown code, stops output before the range checks.
                Return
            End If

            'チェック処理
            If Me.IsValidInputData() = False Then
                ' The range rules run only after each box has passed its own check.
                Return
            End If
            Dim output As New Zai.Ms.UI.ServiceGateway.ZaiMsShiwakeJishoOutputCreateLogicGW
            ' The report data is built from the Text of both boxes. When both are empty, two empty
            ' strings are passed.
            Dim resultData As ZaiMsShiwakeJishoListOutputResultData = output.CreateReportData(Me.UserContext, Me.txtFromJishoCode.Text, Me.txtToJishoCode.Text)

            '出力対象データがなければ終了
            If (resultData.OutputDataFlg = False) Then
                ' OutputDataFlg False means the range selected nothing to print, so no print is
                ' started.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If
            Dim printShijiData As New PrintShijiDataInfo
            ' The result data is registered under the ZaiMsShiwakeJishoOutputEdit key, and
            ' printing starts from this instruction set.
            printShijiData.Add("ZaiMsShiwakeJishoOutputEdit", Nothing, resultData)
            Me.ReportStartCallingAuto(printShijiData)
            resultData = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>F12:終了が押下された時</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' Closes only this form; SF12 below closes every form through FormController.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>SF2:案内前進が押下された時</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        Try
            ' Pages the guide forward. The key is enabled only between DisplayJishoGuide and
            ' DeleteJishoGuide.
            Me.guiJishoGuide.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>SF3:案内後退が押下された時</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        Try
            ' Pages the guide backward, enabled under the same rule as SF2.
            Me.guiJishoGuide.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' <para>SF12:全終了が押下された時</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            ' The key is blanked and disabled at load when IsEnabledAllClose is False, so this
            ' runs only when full close is allowed.
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' <para>辞書名のポップアップガイドを初期化する</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeJishoGuide()
        ' Two column formats, index 0 for the code and 1 for the name, matching the column order
        ' of the guide tables built below.
        Dim myGuideColumnFormat(1) As Framework.UI.JalnorexGuide2.GuideColumnFormat
        Me.guiJishoGuide.UserContext = Me.UserContext
        Me.guiJishoGuide.GuideTitle = "仕訳辞書名"
        ' Column 0 holds the code and column 1 the name, in the order the columns are added to
        ' outData below.
        Me.guiJishoGuide.DataIndexTargetCode = 0
        Me.guiJishoGuide.DataIndexTargetName = 1
        myGuideColumnFormat(0).ColumnWidth = 60
        myGuideColumnFormat(0).Name = "辞書コード"
        myGuideColumnFormat(0).Visible = True
        myGuideColumnFormat(1).ColumnWidth = 220
        myGuideColumnFormat(1).Name = "仕訳辞書名"
        myGuideColumnFormat(1).Visible = True
        Me.guiJishoGuide.ColumnFormats = myGuideColumnFormat

        Dim outputResultData As Zai.Ms.Data.ZaiMsShiwakeJishoOutputResultData

        ' One working table, reused for both entry styles, that carries only JishoCode and
        ' TorihikiTekiyoName into the guide.
        Dim outData As New System.Data.DataSet
        outData.Tables.Add()
        outData.Tables(0).Columns.Add(New System.Data.DataColumn("JishoCode"))
        outData.Tables(0).Columns.Add(New System.Data.DataColumn("TorihikiTekiyoName"))

        ' A single fetch of all dictionary rows. Both guide sets are cut from this result, so the
        ' guide reflects the data as of load.
        outputResultData = New Zai.Ms.UI.ServiceGateway.ZaiMsShiwakeJishoOutputBusinessLogicGW().GetData(Me.UserContext)

        Dim readData() As System.Data.DataRow
        ' i takes the values 0 and 1, the same values as EntryStyleTannitsu and EntryStyleFurikae,
        ' and is used as the EntryStyleKbn filter.
        For i As Integer = 0 To 1
            ' Clear removes the rows left from the previous pass and keeps the two columns.
            outData.Clear()
            ' Rows for this style, sorted by JishoCode ascending. No match gives an empty array
            ' and an empty guide set.
            readData = outputResultData.ZaiShiwakeJisho.M_ZaiShiwakeJisho.Select((String.Format("EntryStyleKbn = {0}", i)), SortExpression)
            For Each row As System.Data.DataRow In readData
                ' Each selected row is copied into outData, leaving the fetched table unchanged.
                outData.Tables(0).ImportRow(row)
            Next
            If i = EntryStyleTannitsu Then
                ' Copy stores a separate DataSet, so the next pass's Clear does not empty the set
                ' already saved.
                Me.TannitsuGuideData = outData.Copy
            ElseIf i = EntryStyleFurikae Then
                Me.FurikaeGuideData = outData.Copy
            End If
        Next
        readData = Nothing
        ' Only the two copies are kept; the fetched result is disposed once both are built.
        outputResultData.Dispose()
        outputResultData = Nothing
    End Sub

    ''' <summary>
    ''' <para>仕訳辞書のポップアップガイドを表示する</para>
    ''' </summary>
    ''' <param name="targetControl">仕訳辞書コードのNumeric</param>
    ''' <remarks></remarks>
    Private Sub DisplayJishoGuide(ByVal targetControl As System.Windows.Forms.Control)
        '仕訳辞書ポップアップガイドを表示
        Me.uclFunction.SF2KeyText = "案内前進"
        ' SF2/SF3 are labelled and enabled only while the guide is open; DeleteJishoGuide blanks
        ' and disables them again.
        Me.uclFunction.SF2Enabled = True
        Me.uclFunction.SF3KeyText = "案内後退"
        Me.uclFunction.SF3Enabled = True
        Me.guiJishoGuide.TargetControl = targetControl
        ' Shows the set chosen by JishoGuideData, which is TannitsuGuideData because of
        ' SelectedEntryStyle.
        Me.guiJishoGuide.DisplayGuide(Me.JishoGuideData)
    End Sub

    ''' <summary>
    ''' <para>仕訳辞書のポップアップガイドを削除する</para>
    ''' </summary>
    ''' <returns>ポップアップガイドの選択行(ガイドが閉じられた時点でポップアップ選択されていない場合はNothing)</returns>
    ''' <remarks></remarks>
    Private Function DeleteJishoGuide() As System.Data.DataSet
        '仕訳辞書ポップアップガイドを削除
        Me.uclFunction.SF2KeyText = String.Empty
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF3KeyText = String.Empty
        Me.uclFunction.SF3Enabled = False
        ' Returns the guide's picked row set, or Nothing when nothing was picked; the Leave
        ' handler relies on this.
        Return Me.guiJishoGuide.DeleteGuide()
    End Function

    ''' <summary>
    ''' <para>仕訳辞書データを取得する</para>
    ''' </summary>
    ''' <param name="jishoCode">仕訳辞書コード</param>
    ''' <returns>仕訳辞書行データ</returns>
    ''' <remarks></remarks>
    Private Function GetShiwakeJishoRow(ByVal jishoCode As String) As System.Data.DataRow
        Dim myDatarow As System.Data.DataRow = Nothing
        ' JishoCode in the guide tables is a string column, so the filter matches on text equal to
        ' the entered code.
        Dim readData() As System.Data.DataRow = Me.JishoGuideData.Tables(0).Select(String.Format("JishoCode = '{0}'", jishoCode))
        ' The first match is used; with no match the function returns Nothing.
        If 0 < readData.Length Then
            myDatarow = readData(0)
        End If
        Return myDatarow
    End Function

    ''' <summary>
    ''' <para>取引摘要名取得</para>
    ''' </summary>
    ''' <param name="jishoCode">取引摘要コード</param>
    ''' <returns>取引摘要名</returns>
    ''' <remarks></remarks>
    Private Function GetTorihikiTekiyoName(ByVal jishoCode As String) As Object
        ' Starts as DBNull, so an unknown code clears the name box instead of leaving the previous
        ' name.
        Dim torihikiTekiyoName As Object = System.DBNull.Value
        Dim jishoDataRow As System.Data.DataRow = GetShiwakeJishoRow(jishoCode)
        If jishoDataRow IsNot Nothing Then
            torihikiTekiyoName = jishoDataRow("TorihikiTekiyoName")
        End If
        Return torihikiTekiyoName
    End Function

    ''' <summary>
    ''' <para>仕訳辞書が存在するかチェックする</para>
    ''' </summary>
    ''' <param name="jishoCode">仕訳辞書コード</param>
    ''' <returns>存在チェック結果</returns>
    ''' <remarks></remarks>
    Private Function IsExistJishoCode(ByVal jishoCode As String) As Boolean
        ' Empty input returns True. Only a non-empty code absent from the current guide data
        ' returns False.
        Dim result As Boolean = True
        '空文字以外かつ入力された辞書コードがガイドデータに存在しなければFalse
        If Not jishoCode.Equals(String.Empty) AndAlso Me.GetShiwakeJishoRow(jishoCode) Is Nothing Then
            result = False
        End If
        Return result
    End Function

    ''' <summary>
    ''' <para>入力された仕訳辞書コードの値が有効なデータかチェックする</para>
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean
        'FROMがSPACEでTOに入力がある場合、チェックエラーとする
        If txtFromJishoCode.Text.Equals(String.Empty) AndAlso Not txtToJishoCode.Text.Equals(String.Empty) Then
            ' Only From empty while To is filled: From is marked, the message is shown and focus
            ' goes back to From.
            Me.txtFromJishoCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TorihikiTekiyoNumber", "", "", "", "", "", "")
            Me.txtFromJishoCode.Focus()
            Return False
        End If
        'TOがSPACEでFROMに入力がある場合、チェックエラーとする
        If Not txtFromJishoCode.Text.Equals(String.Empty) AndAlso txtToJishoCode.Text.Equals(String.Empty) Then
            ' Only To empty while From is filled: To is marked and focused in the same way.
            Me.txtToJishoCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TorihikiTekiyoNumber", "", "", "", "", "", "")
            Me.txtToJishoCode.Focus()
            Return False
        End If
        'FROM > TOの場合、チェックエラーとする
        If Me.txtToJishoCode.Text < Me.txtFromJishoCode.Text Then
            ' Compares the Text strings character by character, not as numbers. Equal codes pass
            ' as a one-code range, and two empty boxes pass because an empty string is not less
            ' than itself.
            Me.txtToJishoCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            Me.txtToJishoCode.Focus()
            Return False
        End If
        ' Passing means both boxes are empty, or both are filled with To not below From; for
        ' example, From 3 and To 3 passes.
        Return True
    End Function

#End Region

End Class
