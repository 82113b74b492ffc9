' Lets the user pick adjustment-entry check reports from a list sheet and print them. On load, and
' whenever the output-report radio buttons change, GetReportList fills ReportListSheet with the
' report types for the current choice. On F9 the ticked rows are read, and each row's first-column
' value decides which gateway builds that report's data. Only results that come back with
' OutputDataFlg set are gathered into an OutputInfoCollection and handed to ReportStartCalling.
' The amount-unit and output-report radio buttons reach the gateways through GetInsatsuShijiData,
' F12 closes this form, and SF12 calls FormController.Instance.AllClose.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' [CF]調整入力確認表出力
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.1")> _
Partial Public Class frmZaiCfChoseiKakuninHyoOutput
    Inherits frmZaiFwPrintShijiBase

    ''' <summary>調整入力確認表(財務)</summary>
    Private Const ChoseiKakuninHyo As String = "CfChoseiKakuninHyo"

    ''' <summary>調整入力確認表(財産)</summary>
    Private Const ChoseiKakuninHyoZai As String = "CfChoseiKakuninHyoZai"

    ''' <summary>
    ''' 調整入力確認表アセンブリ名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ChoseiKakuninhyoClass As String = "ZaiCfChoseiKakuninHyoOutputEdit"

    ''' <summary>
    ''' Edit class name for the property version of the report; F9 matches a ticked row's
    ''' first-column value against this and ChoseiKakuninhyoClass to choose the gateway.
    ''' </summary>
    Private Const ChoseiKakuninhyoZaiClass As String = "ZaiCfChoseiKakuninHyoZaiOutputEdit"

    ''' <summary>調整入力確認表選択時</summary>
    Private Const ChoseiKakuninHyoSelect As Integer = 0

    ''' <summary>調整入力表選択時</summary>
    Private Const ChoseiHyoSelect As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' [CF]調整入力確認表出力WinForm初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKakuninHyoOutput_Load( _
                                                        ByVal sender As System.Object, _
                                                        ByVal e As System.EventArgs _
                                                    ) Handles Me.Load

        Try
            ' Both report types are listed here, the same set the radio handler loads when
            ' optOutputChohyo0 is checked.
            Dim reportsyuruiId() As String = { _
                                                ChoseiKakuninHyo, _
                                                ChoseiKakuninHyoZai _
                                             }

            Call GetReportList(reportsyuruiId)

        Catch ex As Exception

            ' A failure while loading is reported in a message box and not rethrown.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' F9キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKakuninHyoOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            '帳票選択をチェック
            Dim ls As New ArrayList
            ' The sheet is cast to JalnorexSheet to read each row's stored database value, which
            ' the loop below compares with the edit class names.
            Dim objSheet As JalnorexSheet = CType(ReportListSheet, JalnorexSheet)
            For i As Integer = 0 To Me.ReportListSheet.MaxRows - 1
                ' A row counts as selected when its check-box cell holds 1 or more, and that same
                ' cell value is later passed to col.add.
                If Me.ReportListSheet(i, ColumnShurui.CheckBox) >= 1 Then
                    ls.Add(objSheet.GetDBValue(New Position(0, i)))
                End If
            Next
            ' Stops with the no-data message when nothing is ticked, before any gateway is called.
            If ls.Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If

            '画面上の入力情報を取得
            Dim inputData As ZaiCfChoseiKakuninHyoOutputInputData = Me.GetInsatsuShijiData()

            Dim col As New OutputInfoCollection
            For Each reportName As String In ls
                Select Case reportName
                    Case ChoseiKakuninhyoClass
                        ' The financial version receives both the amount unit and the
                        ' output-report choice.
                        Dim gw As New ZaiCfChoseiKakuninHyoOutputCreateLogicGW
                        Dim resultData As ZaiCfChoseiKakuninHyoOutputResultData = _
                                gw.CreateReportData( _
                                                        UserContext, _
                                                        inputData.Tanni, _
                                                        inputData.ShutuChohyo _
                                                    )
                        ' Only a non-null result with OutputDataFlg set is added; otherwise this
                        ' report is skipped without any message.
                        If resultData Is Nothing OrElse Not resultData.OutputDataFlg Then
                        Else
                            ' The check-box value is looked up again by class name rather than by
                            ' the row index used in the first loop.
                            col.add(UserContext, ChoseiKakuninhyoClass, ReportListSheet(ChoseiKakuninhyoClass, ColumnShurui.CheckBox), ReportSyurui.Tyohyo, True, Nothing, resultData)
                        End If
                    Case ChoseiKakuninhyoZaiClass
                        ' The property version receives only the amount unit; the output-report
                        ' choice is not passed to it.
                        Dim gw As New ZaiCfChoseiKakuninHyoZaiOutputCreateLogicGW
                        Dim resultData As ZaiCfChoseiKakuninHyoZaiOutputResultData = _
                                gw.CreateReportData( _
                                                        UserContext, _
                                                        inputData.Tanni _
                                                    )
                        If resultData Is Nothing OrElse Not resultData.OutputDataFlg Then
                        Else
                            col.add(UserContext, ChoseiKakuninhyoZaiClass, ReportListSheet(ChoseiKakuninhyoZaiClass, ColumnShurui.CheckBox), ReportSyurui.Tyohyo, True, Nothing, resultData)
                        End If
                    ' Names that match neither class are ignored.
                    Case Else
                End Select
            Next
            ' This check is reached when every ticked report was skipped. For example, two ticked
            ' rows whose results both have OutputDataFlg cleared leave the collection empty and
            ' show the same no-data message as ticking nothing.
            If col.OutputInfos Is Nothing OrElse (col.OutputInfos.Length = 0) Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If

            ' Printing of all gathered reports starts in one call through the base class.
            Me.ReportStartCalling(col)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKakuninHyoOutput_F12KeyDown() Handles Me.F12KeyDown

        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKakuninHyoOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 出力帳票選択ラジオボタンチェンジ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputChohyo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputChohyo0.CheckedChanged, optOutputChohyo1.CheckedChanged
        ' Choice 0 lists both report types and choice 1 lists only the financial one, so switching
        ' to 1 takes the property report out of the selectable list.
        If optOutputChohyo0.Checked Then
            Dim reportsyuruiId() As String = {
                                                ChoseiKakuninHyo,
                                                ChoseiKakuninHyoZai
                                            }

            Call GetReportList(reportsyuruiId)
        ElseIf optOutputChohyo1.Checked Then
            Dim reportsyuruiId() As String = {
                                                ChoseiKakuninHyo
                                            }

            Call GetReportList(reportsyuruiId)
        End If
    End Sub

    ''' <summary>
    ''' ラジオボタンの値をもとに業務固有フィールドにセットする情報を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetInsatsuShijiData() As ZaiCfChoseiKakuninHyoOutputInputData
        Dim inputData As New ZaiCfChoseiKakuninHyoOutputInputData

        ' Tanni becomes 0 or 1 depending on which amount-unit button is checked; if neither is
        ' checked, it keeps the value the new object starts with.
        If optKingakuTanni0.Checked Then
            inputData.Tanni = 0
        ElseIf optKingakuTanni1.Checked Then
            inputData.Tanni = 1
        End If

        ' ShutuChohyo follows the output-report buttons in the same way, and only the financial
        ' gateway uses it.
        If optOutputChohyo0.Checked Then
            inputData.ShutuChohyo = 0
        ElseIf optOutputChohyo1.Checked Then
            inputData.ShutuChohyo = 1
        End If

        Return inputData
    End Function

End Class
