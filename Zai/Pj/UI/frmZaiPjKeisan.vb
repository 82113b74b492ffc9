' Shows the client's fiscal-year dates in the Japanese era, its closing month and day, the journal
' input start month and the last processed month, then runs the project cost calculation on F10.
' The load handler reads the basic-info dataset once and fills the labels from its first row. F10
' asks for confirmation, shows a progress window during the gateway call, reports completion and
' closes the form. F12 closes only this form, and SF12 closes every form through FormController.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Public Class frmZaiPjKeisan

#Region "メンバー"

    ''' <summary>
    ''' Filled in the load handler. Only row 0 is read, and the shown code uses it only while
    ''' loading.
    ''' </summary>
    Dim basicInfoDs As Fw.Data.ZaiBasicInfoData

#End Region

#Region "開始処理"
    Private Sub frmZaiPjKeisan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cls As New Framework.Library.DateUtil
        Try
            Dim basicGW As New Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW
            ' If the dataset has no rows, indexing row 0 below throws and lands in the Catch, so
            ' the labels set before that point keep their text.
            basicInfoDs = basicGW.GetBasicInfoData(Me.UserContext)
            '事業年度
            Dim komonYmd As JapaneseEra = cls.ToJapaneseEra(Me.UserContext.Komonsaki.FromJigyoNendo)
            ' Formats as era name, year, 年, month, 月, day, 日; for example year 5, month 4, day 1
            ' after the era name gives "5年4月1日".
            Me.lblFromJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日", komonYmd.Era, komonYmd.Year, komonYmd.Month, komonYmd.Day)
            komonYmd = cls.ToJapaneseEra(Me.UserContext.Komonsaki.ToJigyoNendo)
            Me.lblToJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日", komonYmd.Era, komonYmd.Year, komonYmd.Month, komonYmd.Day)

            ' The same RSetFormat call with "##" and width 2 formats every month and day label on
            ' this form.
            Me.lblShimebiMonth.Text = Strings.RSetFormat(Me.UserContext.Komonsaki.ShimebiMonth, "##", 2)
            Me.lblShimebiDay.Text = Strings.RSetFormat(Me.UserContext.Komonsaki.ShimebiDay, "##", 2)
            Me.lblShiwakeInputKaishiTsuki.Text = Strings.RSetFormat(basicInfoDs.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, "##", 2)

            ' A null or zero last-processed month leaves the label with its designer text.
            If Not basicInfoDs.M_ZaiBasicInfo(0).IsSaishuShoriTsukiTokiNull AndAlso basicInfoDs.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 0 Then

                Dim tsukiCalcGW As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
                ' The check receives the fixed value 1 and the stored month. When it returns False
                ' the label is blanked rather than left unchanged.
                If tsukiCalcGW.HasTsukiInputCheck(Me.UserContext, 1, basicInfoDs.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) Then
                    Me.lblSaishuShoriTsuki.Text = Strings.RSetFormat(basicInfoDs.M_ZaiBasicInfo(0).SaishuShoriTsukiToki, "##", 2)
                Else
                    Me.lblSaishuShoriTsuki.Text = String.Empty
                End If
            End If

        Catch ce As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ce, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs whether loading succeeded or failed.
            cls = Nothing
        End Try


    End Sub

#End Region

#Region "F10:開始が押下された時に呼ばれるプロシージャ"
    '*************************************************************************************************
    ' Procedure 名   : frmZaiPjKeisan_F10KeyDown              
    ' 処理概要       : F10:開始が押下された時に呼ばれるプロシージャ
    ' 返り値         : なし     
    ' 引数           : なし                                                      
    '*************************************************************************************************
    Private Sub frmZaiPjKeisan_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            Dim dlgStsKanjyo As New Windows.Forms.DialogResult

            dlgStsKanjyo = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ProjectKeisan", "", "", "", "", "", "")

            ' Only No cancels; any other dialog result goes on to the calculation.
            If dlgStsKanjyo = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ShowProgress("処理中.....", "原価計算処理中です。" & vbCrLf + "しばらくお待ちください。")


            '計算処理
            Dim pjGenkaCalcGW As New Fw.UI.ServiceGateway.ZaiFwPjGenkaCalcLogicGW
            pjGenkaCalcGW.ProjectGenkaCalc(Me.UserContext)

            ' Closed before the completion message so the progress window does not stay over the
            ' dialog.
            CloseProgress()
            dlgStsKanjyo = UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")

            ' Reached only when the calculation raised no exception; on failure the form stays
            ' open after the error message.
            Me.Close()


        Catch ce As Exception
            UIUtil.ShowErrorMessage("F10:開始を押下した時に例外が発生しました。", ce, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Also closes the progress window when the calculation throws, so on success
            ' CloseProgress runs twice.
            CloseProgress()
        End Try
    End Sub
#End Region

#Region "F12:終了押下時に呼ばれるプロシージャ"
    '*************************************************************************************************
    ' Procedure 名   : frmZaiPjKeisan_F12KeyDown              
    ' 処理概要       : F12:終了押下時に呼ばれるプロシージャ
    ' 返り値         : なし     
    ' 引数           : なし                                                      
    '*************************************************************************************************
    Private Sub frmZaiPjKeisan_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ce As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ce, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF12:全終了押下時に呼ばれるプロシージャ"
    '*************************************************************************************************
    ' Procedure 名   : frmZaiPjKeisan_SF12KeyDown              
    ' 処理概要       : SF12:全終了押下時に呼ばれるプロシージャ
    ' 返り値         : なし     
    ' 引数           : なし                                                      
    '*************************************************************************************************
    Private Sub frmZaiPjKeisan_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Unlike F12, this closes all forms held by FormController, not just this one.
            FormController.Instance.AllClose()
        Catch ce As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ce, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
