' Drives the print-instruction screen for the fund-flow results and schedule list. On load it
' registers the report group, fetches its reports and checks the output-kind radio button that
' matches InputKbn, which the calling screen must set beforehand. F9 turns the checked radio
' buttons into integer codes and asks the service gateway for report data. It then either shows a
' no-data message or hands the data to the base class to print. F12 closes this screen and SF12
' closes all screens.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

' "資金繰実績及び予定一覧表出力"
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class frmZaiKbShikinguriOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " Private Const "
    Private Const KbShikinguri As String = "KbShikinguri"
    ''' <summary>
    ''' Output-kind codes sent to CreateReportData; Yokuki pairs with optOutputKbn2, Toki with
    ''' optOutputKbn1 and Zenki with optOutputKbn0.
    ''' </summary>
    Private Const Yokuki As Integer = 0
    Private Const Toki As Integer = 1
    Private Const Zenki As Integer = 2
#End Region

#Region " Private "
    ''' <summary>
    ''' Defaults to 0 (Yokuki), so a caller that never sets InputKbn gets optOutputKbn2 checked.
    ''' </summary>
    Private m_InputKbn As Integer
#End Region

#Region " Event Method "

#Region " frmZaiKbShikinguriOutput_Load - Load "
    Private Sub frmZaiKbShikinguriOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            'GroupCodeを追加する
            ' "KbShikinguri"
            Dim groupCodes As New ArrayList
            groupCodes.Add(KbShikinguri)

            'GroupCodeをセットする
            Me.GroupCode = DirectCast(groupCodes.ToArray(GetType(String)), String())

            'レポートを取得する
            Me.GetReportList(Me.GroupCode)

            '前画面よりの引き継ぎにより、
            '出力区分のラジオボタンを初期化する。
            If Me.InputKbn = Yokuki Then
                optOutputKbn2.Checked = True
            ElseIf Me.InputKbn = Toki Then
                optOutputKbn1.Checked = True
            Else
                optOutputKbn0.Checked = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " F9KeyDown - "
    Private Sub frmZaiKbShikinguriOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            '資金繰実績及び予定一覧表　データクラスを生成するロジッククラス
            Dim logic As New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbShikinguriOutputCreateLogicGW

            ' VB locals start at 0, so if no output radio button is checked the code sent is
            ' Yokuki, and if no unit radio button is checked kingakuTanni stays 0.
            Dim outputKbn As Integer
            Dim kingakuTanni As Integer

            '出力区分
            If optOutputKbn0.Checked Then
                outputKbn = Zenki
            ElseIf optOutputKbn1.Checked Then
                outputKbn = Toki
            ElseIf optOutputKbn2.Checked Then
                outputKbn = Yokuki
            End If

            '金額単位
            If optKingakuTanni0.Checked Then
                kingakuTanni = 0
            ElseIf optKingakuTanni1.Checked Then
                kingakuTanni = 1
            End If

            '資金繰実績及び予定一覧表　データクラスを生成する
            Dim reportData As Data.ZaiKbShikinguriOutputResultData = logic.CreateReportData(Me.UserContext, outputKbn, kingakuTanni)

            'データがない場合エラーメッセージを表示する
            If reportData.OutputDataFlg = False Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If

            Dim dataHolder As PrintShijiDataInfo = New PrintShijiDataInfo()
            dataHolder.Add("ZaiKbShikinguriOutputEdit", Nothing, reportData)

            '資金繰実績及び予定一覧表を出力する。
            Me.ReportStartCallingAuto(dataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " F12KeyDown - "
    Private Sub frmZaiKbShikinguriOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            '資金繰実績及び予定一覧表出力画面を閉じる
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " SF12KeyDown - "
    Private Sub frmZaiKbShikinguriOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            '全終了する
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


#End Region

#Region " Property  "

    ''' <summary>
    ''' Read only in Load, so set it before the form loads; later changes do not move the radio
    ''' buttons.
    ''' </summary>
    Public Property InputKbn() As Integer
        Get
            Return Me.m_InputKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_InputKbn = Value
        End Set
    End Property
#End Region

End Class
