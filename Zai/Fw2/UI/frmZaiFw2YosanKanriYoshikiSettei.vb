''' <summary>
''' 予算管理表出力様式設定クラス
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.3")> _
Public Class frmZaiFw2YosanKanriYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "定数"
    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const Hakusi As String = "0"

    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const Form As String = "1"

    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const SOutput As Boolean = True

    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const SNotOutput As Boolean = False

    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const GenOutput As Boolean = True

    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const GenNotOutput As Boolean = False

    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const Fukumanai As Boolean = False

    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const Fukumu As Boolean = True

    ''' <summary>
    ''' 0
    ''' </summary>
    Private Const Yen As String = "0"

    ''' <summary>
    ''' 1
    ''' </summary>
    Private Const SenYen As String = "1"

    ''' <summary>
    ''' 予算管理表
    ''' </summary>
    Private Const YosanKanri As String = "予算管理表"

    ''' <summary>
    ''' 予算管理表（フォーム）
    ''' </summary>
    Private Const YosanForm As String = "予算管理表（フォーム）"

    ''' <summary>
    ''' Zai_Err_ChohyoSentakuNoList
    ''' </summary>
    Private Const ChohyoSentakuNoList As String = "Zai_Err_ChohyoSentakuNoList"

    ''' <summary>
    ''' 一般法人
    ''' </summary>
    Private Const IppanHojin As Integer = 0

    ''' <summary>
    ''' 一般個人
    ''' </summary>
    Private Const IppanKojin As Integer = 1

    ''' <summary>
    ''' 医業法人
    ''' </summary>
    Private Const IgyoHojin As Integer = 2

    ''' <summary>
    ''' 医業個人
    ''' </summary>
    Private Const IgyoKojin As Integer = 3

    ''' <summary>
    ''' 建設業
    ''' </summary>
    Private Const Kensetsugyo As Integer = 4

#End Region

#Region "メンバ変数"

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で、初期化を追加してください。

    End Sub


#End Region

#Region "予算管理表(白紙/フォーム)選択時"
    ''' <summary>
    ''' 予算管理表(白紙/フォーム)選択時
    ''' </summary>
    Private Sub uclYosanKanriHyoPaperKbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optYosanKanriHyoPaperKbn0.Click, optYosanKanriHyoPaperKbn1.Click
        ' Both paper-kind radio buttons share this handler. A user click on either one re-runs
        ' HakusiOrForm, which switches the group caption and shows or hides the amount-unit
        ' controls to match the new choice.
        HakusiOrForm()
    End Sub
#End Region

#Region "ページに移動してきた際の処理"
    '********************************************************************************
    '機能 :ページに移動してきた際の処理
    '
    '引数   : なし
    '
    '戻り値 : なし
    '********************************************************************************
    Protected Overrides Sub PageAfterSelect()

        Try
            ' The settings live in the parent print-style form's ResultData, so the parent must be
            ' a frmZaiFw2PrintStyleInput. This page reads and writes only the first
            ' M_ZaiOutputStyle row.
            Dim data As Zai.Fw.Data.ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' With no style row there is nothing to show. The page returns with every radio button
            ' left in its current state, and HakusiOrForm is not run.
            If data.M_ZaiOutputStyle.Count = 0 Then
                Return
            End If

            Dim UserContext As Framework.Data.UserContextData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).UserContext
            Dim row As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = data.M_ZaiOutputStyle(0)

            ' The first M_ZaiBasicInfo row decides below whether the paper kind may be chosen at
            ' all. Index 0 is read without a count check, so an empty table raises an exception
            ' that the Catch at the end reports.
            Dim MotoData As Zai.Fw.Data.ZaiBasicInfoData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData

            '科目体系が医業法人、医業個人、建設業の場合は、「用紙の種類」は「白紙」にする
            If MotoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 2 OrElse _
               MotoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 3 OrElse _
                MotoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 4 Then

                ' KamokuTaikeiID values 2, 3 and 4 equal the IgyoHojin, IgyoKojin and Kensetsugyo
                ' constants. For these, the stored paper kind is ignored and blank paper is
                ' forced. The panel is also disabled so the user cannot pick the form layout,
                ' which means GetData writes "0" for them.
                optYosanKanriHyoPaperKbn0.Checked = True
                pnlYosanKanriHyoPaperKbn.Enabled = False

            Else
                '用紙の種類
                If row.NYosanKanriHyoPaperKbn.Equals(Hakusi) Then
                    ' A stored paper kind of "0" selects blank paper (option 0) and "1" selects
                    ' the form layout (option 1); any other value throws.
                    optYosanKanriHyoPaperKbn0.Checked = True
                ElseIf row.NYosanKanriHyoPaperKbn.Equals(Form) Then
                    optYosanKanriHyoPaperKbn1.Checked = True
                Else
                    ' Each Throw in this method lands in the Catch below, which shows an error
                    ' message. The fields are set in order, so a bad value here leaves the later
                    ' radio buttons unchanged and HakusiOrForm not run.
                    Throw New Framework.Library.Pap05ArgumentException("用紙の種類にエラーデータがあります。")
                End If
            End If

            '損益計算書
            If row.NYosanKanriHyoSonnekiOutput.Equals(SOutput) Then
                ' A stored True means print and selects option 0, while False selects option 1.
                ' The manufacturing-cost setting below uses the same mapping.
                optYosanKanriHyoSonnekiOutput0.Checked = True
            ElseIf row.NYosanKanriHyoSonnekiOutput.Equals(SNotOutput) Then
                optYosanKanriHyoSonnekiOutput1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("損益計算書にエラーデータがあります。")
            End If

            '製造原価報告書
            If row.NYosanKanriHyoSeizoOutput.Equals(GenOutput) Then
                optYosanKanriHyoSeizoOutput0.Checked = True
            ElseIf row.NYosanKanriHyoSeizoOutput.Equals(GenNotOutput) Then
                optYosanKanriHyoSeizoOutput1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("製造原価報告書にエラーデータがあります。")
            End If

            '決算仕訳区分
            If row.NYosanKanriHyoKessanShiwakeKbn.Equals(Fukumanai) Then
                ' The closing-entry setting maps the other way round: False selects option 0 and
                ' True selects option 1, which matches the writes in GetData.
                optYosanKanriHyoKessanShiwakeKbn0.Checked = True
            ElseIf row.NYosanKanriHyoKessanShiwakeKbn.Equals(Fukumu) Then
                optYosanKanriHyoKessanShiwakeKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")
            End If

            '金額単位
            If row.NYosanKanriHyoTanniKbn.Equals(Yen) Then
                ' The unit setting is loaded whatever the paper kind. With the form layout,
                ' HakusiOrForm only hides these radio buttons and does not clear them.
                optYosanKanriHyoTanniKbn0.Checked = True
            ElseIf row.NYosanKanriHyoTanniKbn.Equals(SenYen) Then
                optYosanKanriHyoTanniKbn1.Checked = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("出力単位区分にエラーデータがあります。")
            End If

            ' Setting Checked from code raises no Click event, so the caption and unit visibility
            ' are refreshed here explicitly once every button has been set.
            HakusiOrForm()

        Catch ex As Exception
            '例外の場合
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "ページ遷移前処理"
    '********************************************************************************
    '機能 :ページ遷移前処理
    '
    '引数   : なし
    '
    '戻り値 : True：処理を完了する
    '         False:処理を中止する
    '********************************************************************************
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' Leaving the page first saves the screen into the row, and PageSave's result goes to
            ' the base page unchanged. If an exception escapes, the message is shown and the
            ' function ends without Return, so it yields the Visual Basic default of False.
            If PageSave() Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            '例外の場合
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Function

#End Region

#Region "確定ボタンクリック処理"
    ''' <summary>
    ''' 確定ボタンクリック処理
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' When neither the income statement nor the manufacturing-cost report is to be
            ' printed, there is nothing to output. The message named by ChohyoSentakuNoList is
            ' shown with empty insert arguments, and the page neither closes nor moves on.
            If optYosanKanriHyoSonnekiOutput1.Checked And optYosanKanriHyoSeizoOutput1.Checked Then
                Framework.UI.UIUtil.ShowMessage(CType(Me.ParentForm, frmZaiFw2PrintStyleInput).UserContext, ChohyoSentakuNoList, "", "", "", "", "", "")
                Return
            End If

            ' On the last page the button closes the whole parent print-style form; on any other
            ' page the base page's MoveNext advances to the next one.
            If IsLastPage Then
                Dim ParentFormData As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                ParentFormData.Close()
            Else
                MoveNext()
            End If
        Catch ex As Exception
            '例外の場合
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", _
                                   ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "用紙の種類を判定する"

    ''' <summary>
    ''' 用紙の種類を判定する
    ''' </summary>
    Private Sub HakusiOrForm()
        'ラジオボタン「白紙」を選択している場合
        If optYosanKanriHyoPaperKbn0.Checked Then
            ' Blank paper shows the plain caption and lets the user choose between yen and
            ' thousand-yen units.
            gpbYosanKanri.Text = YosanKanri
            uclYosanKanriHyoTanniKbn.Visible = True
            optYosanKanriHyoTanniKbn0.Visible = True
            optYosanKanriHyoTanniKbn1.Visible = True
        ElseIf optYosanKanriHyoPaperKbn1.Checked Then
            gpbYosanKanri.Text = YosanForm
            ' With the form layout, the unit label control and both unit buttons are hidden. If
            ' neither paper button is checked, nothing here changes.
            uclYosanKanriHyoTanniKbn.Visible = False
            optYosanKanriHyoTanniKbn0.Visible = False
            optYosanKanriHyoTanniKbn1.Visible = False
        End If
    End Sub

#End Region

#Region "ページ保存処理"

    '********************************************************************************
    '機能 :ページ保存処理
    '
    '機能説明：なし
    '
    '引数   : なし
    '
    '戻り値 : True：処理を完了する
    '         False:処理を中止する
    '********************************************************************************
    Protected Overrides Function PageSave() As Boolean
        'データの取得
        If GetData() Then
            ' PageSave only passes on GetData's result; all reading, checking and writing happens
            ' in GetData.
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region "画面内データの取得処理"

    '********************************************************************************
    '機能 :画面内データの取得処理
    '
    '機能説明：なし
    '
    '引数   : なし
    '
    '戻り値 : True：処理を完了する
    '         False:処理を中止する
    '********************************************************************************
    Friend Function GetData() As Boolean

        Try

            ' This is the same both-not-output check as the confirm button. The message is shown
            ' and True is returned before the row is touched, so none of this page's choices are
            ' written.
            If optYosanKanriHyoSonnekiOutput1.Checked And optYosanKanriHyoSeizoOutput1.Checked Then
                Framework.UI.UIUtil.ShowMessage(CType(Me.ParentForm, frmZaiFw2PrintStyleInput).UserContext, ChohyoSentakuNoList, "", "", "", "", "", "")
                Return True
            End If

            Dim data As Zai.Fw.Data.ZaiOutputStyleData = _
                CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' Without a style row nothing can be stored, so False is returned.
            If data.M_ZaiOutputStyle.Count = 0 Then
                Return False
            End If

            Dim row As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = data.M_ZaiOutputStyle(0)

            '用紙の種類
            If optYosanKanriHyoPaperKbn0.Checked Then
                ' Fields are written one by one straight into row 0. If a later check throws, the
                ' fields already assigned stay changed in the row.
                row.YosanKanriHyoPaperKbn = "0"
            ElseIf optYosanKanriHyoPaperKbn1.Checked Then
                row.YosanKanriHyoPaperKbn = "1"
            Else
                Throw New Framework.Library.Pap05ArgumentException("用紙の種類にエラーデータがあります。")
            End If

            '損益計算書
            If optYosanKanriHyoSonnekiOutput0.Checked Then
                row.YosanKanriHyoSonnekiOutput = True
            ElseIf optYosanKanriHyoSonnekiOutput1.Checked Then
                row.YosanKanriHyoSonnekiOutput = False
            Else
                Throw New Framework.Library.Pap05ArgumentException("損益計算書にエラーデータがあります。")
            End If

            '製造原価報告書
            If optYosanKanriHyoSeizoOutput0.Checked Then
                row.YosanKanriHyoSeizoOutput = True
            ElseIf optYosanKanriHyoSeizoOutput1.Checked Then
                row.YosanKanriHyoSeizoOutput = False
            Else
                Throw New Framework.Library.Pap05ArgumentException("製造原価報告書にエラーデータがあります。")
            End If

            '決算仕訳
            If optYosanKanriHyoKessanShiwakeKbn0.Checked Then
                ' Option 0 stores False and option 1 stores True, the reverse of the output
                ' settings above, so saving matches how PageAfterSelect loads this field.
                row.YosanKanriHyoKessanShiwakeKbn = False
            ElseIf optYosanKanriHyoKessanShiwakeKbn1.Checked Then
                row.YosanKanriHyoKessanShiwakeKbn = True
            Else
                Throw New Framework.Library.Pap05ArgumentException("決算仕訳にエラーデータがあります。")
            End If

            'ラジオボタン「白紙」を選択している場合
            If optYosanKanriHyoPaperKbn0.Checked Then
                '金額単位区分
                If optYosanKanriHyoTanniKbn0.Checked Then
                    ' The unit is written only for blank paper. With the form layout, the row
                    ' keeps its earlier unit value, and PageAfterSelect loads that value again
                    ' next time.
                    row.YosanKanriHyoTanniKbn = "0"
                ElseIf optYosanKanriHyoTanniKbn1.Checked Then
                    row.YosanKanriHyoTanniKbn = "1"
                Else
                    Throw New Framework.Library.Pap05ArgumentException("金額単位にエラーデータがあります。")
                End If
            End If

            ' Once all fields are written, the function returns False, and PageSave and
            ' PageBeforeSelect pass that value on unchanged.
            Return False

        Catch ex As Exception
            ' The exception is reported here and the function ends without Return, so it yields
            ' False.
            Framework.UI.UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Function

#End Region

End Class
