' Shows a confirmation screen for the yearly lump-sum transfer calculation and runs that
' calculation on request. On load it fetches the basic-info DataSet into a field. It then fills
' read-only labels with the client's fiscal-year range, closing date, journal input start month,
' last processed month and the time of the previous calculation. The F10 handler reads the same
' field to pick a confirmation message, then calls the balance calculation gateway and closes the
' form. F12 closes this form, Shift+F12 goes through the form controller, and every handler
' catches its own exceptions and reports them through UIUtil.
Imports jalnorex.ixvorio.framework.Library
Imports jalnorex.ixvorio.framework.ui
Imports jalnorex.ixvorio.zai.fw.data
Imports jalnorex.ixvorio.zai.fw.ui.servicegateway
Imports jalnorex.ixvorio.Zai.Fw2.UI.ServiceGateway

''' <summary>
''' <see>frmZaiFwFormBase</see>を継承した年一括振替計算を行う画面クラス。
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.1")> _
Public Class frmZaiGtNenIkkatsuFurikaeKeisan
    Inherits frmZaiFwFormBase


#Region "メンバー変数"

    ''' <summary>
    ''' 基本情報DataSet
    ''' </summary>
    ''' <remarks></remarks>
    Private basicInfoDs As ZaiBasicInfoData


#End Region


#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub
#End Region

#Region "イベント"

#Region "フォームロード"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpZandakaSaikeisan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim eraDateUtil As New DateUtil
        Try
            ''ZaiBasicInfo取得
            Dim basicLogic As New ZaiFwBasicInfoLogicGW

            ' Kept in a field because the F10 handler reads row 0 again. If this call throws, the
            ' field stays Nothing, so a later F10 press fails inside its own Try and shows an
            ' error instead of running the calculation.
            basicInfoDs = basicLogic.GetBasicInfoData(Me.UserContext)

            ''顧問先情報表示

            '自事業年度
            Dim tmpFromJigyoNendo = Me.UserContext.Komonsaki.FromJigyoNendo
            Dim japaneseEraUtil As JapaneseEra
            ' Converts the Date into Japanese era parts so the label reads as era name, era year,
            ' month and day. The same JapaneseEra variable is reused below for the end date and
            ' the previous calculation time.
            japaneseEraUtil = eraDateUtil.ToJapaneseEra(tmpFromJigyoNendo)
            lblFromJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日",
                                                   japaneseEraUtil.Era, japaneseEraUtil.Year,
                                                   japaneseEraUtil.Month, japaneseEraUtil.Day)

            '至事業年度
            Dim tmpToJigyoNendo = Me.UserContext.Komonsaki.ToJigyoNendo
            japaneseEraUtil = eraDateUtil.ToJapaneseEra(tmpToJigyoNendo)
            lblToJigyoNendo.Text = String.Format("{0}{1}年{2}月{3}日",
                                                 japaneseEraUtil.Era, japaneseEraUtil.Year,
                                                 japaneseEraUtil.Month, japaneseEraUtil.Day)

            '締日　
            lblShimebiMonth.Text = Strings.RSetFormat(Me.UserContext.Komonsaki.ShimebiMonth, "##", 2)
            ' The month and day of the closing date come from the client record in UserContext,
            ' not from basicInfoDs.
            lblShimebiDay.Text = Strings.RSetFormat(Me.UserContext.Komonsaki.ShimebiDay, "##", 2)

            '仕訳伝票入力開始月
            lblShiwakeInputKaishiTsuki.Text = Strings.RSetFormat(basicInfoDs.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, _
                                                                 "##", 2)

            '最終処理月
            If Not basicInfoDs.M_ZaiBasicInfo(0).IsSaishuShoriTsukiTokiNull Then
                ' A stored value of zero is treated like null, so the label keeps its designer
                ' text. Otherwise the month is shown only when HasTsukiInputCheck, called with 1
                ' and the stored month, returns True; a False result blanks the label.
                If basicInfoDs.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 0 Then
                    Dim tsukiInputCheck As New ZaiFwTsukisuCalcLogicGW
                    Dim check As Boolean = tsukiInputCheck.HasTsukiInputCheck(Me.UserContext,
                                                                           1,
                                                                           basicInfoDs.M_ZaiBasicInfo(0).
                                                                           SaishuShoriTsukiToki)
                    If Not check Then
                        '存在しない場合
                        lblSaishuShoriTsuki.Text = String.Empty
                    Else
                        lblSaishuShoriTsuki.Text = _
                            Strings.RSetFormat(basicInfoDs.M_ZaiBasicInfo(0).SaishuShoriTsukiToki, "##", 2)
                    End If
                End If
            End If

            '前回の計算
            If basicInfoDs.M_ZaiBasicInfo(0).NNenIkkatsuKeisanTime Is System.DBNull.Value Then
                lblNenIkkatsuKeisanTime.Text = ""
            Else
                Dim tmpNenIkkatsuKeisanTime As Date =
                    basicInfoDs.M_ZaiBasicInfo(0).NenIkkatsuKeisanTime
                japaneseEraUtil = eraDateUtil.ToJapaneseEra(tmpNenIkkatsuKeisanTime)
                ' Uses the same date layout as the fiscal-year labels, extended with hour, minute
                ' and second taken directly from the Date, since JapaneseEra supplies only the
                ' date part.
                lblNenIkkatsuKeisanTime.Text =
                    String.Format("{0}{1}年{2}月{3}日{4}時{5}分{6}秒",
                                  japaneseEraUtil.Era, japaneseEraUtil.Year,
                                  japaneseEraUtil.Month, japaneseEraUtil.Day,
                                  tmpNenIkkatsuKeisanTime.Hour, tmpNenIkkatsuKeisanTime.Minute,
                                  tmpNenIkkatsuKeisanTime.Second)
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("Load処理でエラーが発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    False)
        Finally
            eraDateUtil = Nothing
        End Try

    End Sub

#End Region

#Region "F10:開始が押下された時の処理"

    ''' <summary>
    ''' F10:開始が押下された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNenIkkatsuFurikaeKeisan_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            '最終処理月が13でない場合：「年一括振替の計算をしますか？」メッセージ
            '最終処理月が13の場合：「年一括振替済残高のクリアをします。」メッセージ

            Dim result As DialogResult
            ' Any stored month other than 13, for example 12, selects the calculate confirmation,
            ' while exactly 13 selects the message about clearing already-transferred balances.
            ' Both branches then run the same calculation call below.
            If basicInfoDs.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 13 Then
                result = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Under13NenIkkatsuFurikae", _
                                                "", "", "", "", "", "")

                ' Only a No answer cancels; any other DialogResult continues to the calculation.
                If result = DialogResult.No Then
                    Exit Sub
                End If
            Else
                result = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Equal13NenIkkatsuFurikae", _
                                                "", "", "", "", "", "")

                If result = DialogResult.No Then
                    Exit Sub
                End If
            End If


            '残高計算ロジックの年一括振替処理呼び出し
            Dim zandakaCalcLogic As New ZaiFw2ZandakaCalcLogicGW

            ' The gateway receives only UserContext, so which confirmation was shown is not passed
            ' to it from here.
            zandakaCalcLogic.NenIkkatsuFurikaeCalc(Me.UserContext)

            '処理終了メッセージを出す
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")


            'フォームを閉じる
            Me.Close()

        Catch ex As Exception
            ' If the calculation throws, the completion message and Close are skipped, so the form
            ' stays open after the error is shown.
            UIUtil.ShowErrorMessage("F10:開始を押下した時に例外が発生しました。",
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " F12:終了が押下された時の処理"

    ''' <summary>
    ''' F12:終了が押下された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNenIkkatsuFurikaeKeisan_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。",
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " SF12:全終了が押下された時の処理"

    ''' <summary>
    ''' SF12:全終了が押下された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNenIkkatsuFurikaeKeisan_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Unlike F12, which closes only this form, this goes through AllClose on the
            ' FormController singleton.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。",
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

End Class
