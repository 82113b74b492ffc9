' Lets the user pick a colour for each of four report categories and saves the choices when the
' form closes. On load, the stored colour data is fetched through the business-logic gateway. Each
' of the four combo boxes is then set from the colour gateway's current value for its category,
' turned into a list index by GetColor. Whenever the form closes, whether by the confirm button,
' F12 or otherwise, the Closing handler first writes the four combo choices into the
' report-category rows through SaveColorData and SetColor. It then sends the whole colour data set
' back through SetData, so Load must have fetched that data first.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' 財務諸表色設定のフォームコントローラ
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class frmZaiMsColorSettei
    Inherits frmZaiFwFormBase

#Region "定数定義"

    ''' <summary>
    ''' Values 0 to 2 serve both as combo-box indexes and as stored colour codes, so green, blue and
    ''' orange map onto themselves; NoneColor is only a stored code and shows in the list as index
    ''' 3.
    ''' </summary>
    Private Const GreenColor As Integer = 0
    Private Const BlueColor As Integer = 1
    Private Const OrangeColor As Integer = 2
    Private Const NoneColor As Integer = 9

#End Region

#Region "変数定義"

    Private m_Category As ZaiFwConst.Category

#End Region

#Region "メンバ変数定義"

    ''' <summary>
    ''' 色設定データセットメンバー
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ColorSettei As ZaiMsColorSetteiResultData

    ''' <summary>
    ''' 色設定データセットメンバー
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ReportCategory As ZaiReportCategoryData

#End Region

#Region "プロパティ"


#End Region

#Region "内部プロパティ宣言"

    ''' <summary>
    ''' 色設定データプロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Private Property ColorSettei() As ZaiMsColorSetteiResultData
        Get
            Return m_ColorSettei
        End Get
        Set(ByVal value As ZaiMsColorSetteiResultData)
            m_ColorSettei = value
        End Set
    End Property

    ''' <summary>
    ''' 色設定データプロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Private Property ReportCategory() As ZaiReportCategoryData
        Get
            Return m_ReportCategory
        End Get
        Set(ByVal value As ZaiReportCategoryData)
            m_ReportCategory = value
        End Set
    End Property

#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'フォームロード
    Private Sub frmZaiMsColorSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim bizLogicGW As New ZaiMsColorSetteiBusinessLogicGW
            ' The fetched data is kept for the life of the form; its ReportCategory part is what
            ' SaveColorData later edits and what SetData sends back on close.
            m_ColorSettei = bizLogicGW.GetData(Me.UserContext)
            m_ReportCategory = ColorSettei.ZaiReportCategory
            Dim colorLogicGW As New ZaiFwColorSettingLogicGW
            ' The shown choice comes from the colour gateway, not from the data just fetched.
            ' GetColor turns a stored code into a list index, e.g. stored 9 becomes index 3, so
            ' each combo needs at least four items or this assignment throws and the message below
            ' is shown.
            cboCategoryKbn0.SelectedIndex = GetColor(colorLogicGW.GetCategoryColor(UserContext, ZaiFwConst.Category.Category0))
            cboCategoryKbn1.SelectedIndex = GetColor(colorLogicGW.GetCategoryColor(UserContext, ZaiFwConst.Category.Category1))
            cboCategoryKbn2.SelectedIndex = GetColor(colorLogicGW.GetCategoryColor(UserContext, ZaiFwConst.Category.Category2))
            cboCategoryKbn3.SelectedIndex = GetColor(colorLogicGW.GetCategoryColor(UserContext, ZaiFwConst.Category.Category3))
        Catch ex As Exception
            ' The error is reported but not rethrown, so the form still opens, possibly with some
            ' combos left unset.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, _
                MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 画面終了時処理
    ''' </summary>
    ''' <param name="sender">呼出し元Object</param>
    ''' <param name="e">イベント内容</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsColorSettei_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            Dim bizLogicGW As New ZaiMsColorSetteiBusinessLogicGW
            ' The combo values must be copied into the rows before SetData, otherwise the previous
            ' colours would be sent.
            Call SaveColorData()
            bizLogicGW.SetData(Me.UserContext, ColorSettei)
        Catch ex As Exception
            ' e.Cancel is never set, so the form closes even when saving fails; the user only sees
            ' this message.
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, _
            MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認イベント
    ''' </summary>
    ''' <param name="sender">呼出し元Object</param>
    ''' <param name="e">イベント内容</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Closing the form raises the Closing handler, which is where the colours are saved;
            ' this button adds no other step.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, _
                MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認へ実行時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 neither saves nor closes; it only moves focus to the confirm button, which the user
        ' must then press.
        Try
            '確認へボタンが非活性の場合、何もしない
            If Me.uclBaseFunction.F10Enabled = False Then
                Exit Sub
            End If

            '確認ボタンにフォーカスを当てます
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, _
              MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 終了時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Closing here also raises the Closing handler, so F12 saves the colours just as the
        ' confirm button does.
        Try
            '終了ボタンが非活性の場合、何もしない
            If uclBaseFunction.F12Enabled = False Then
                Exit Sub
            End If

            ' 画面を閉じます
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, _
            MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 全終了時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            '全終了ボタンが非活性の場合、何もしない
            If uclBaseFunction.SF12Enabled = False Then
                Exit Sub
            End If

            ' 全画面を閉じてメニュー画面に戻ります
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, _
            MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "内部処理"
    ''' <summary>
    ''' RE_ZAI_REPORT_CATEGORYに設定データをセットします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveColorData()

        ' created is reset before each of the four blocks, which repeat one pattern: look up the
        ' row by JimushoID, NaibuID and CategoryKbn, and if none exists build a new row with those
        ' three key fields. A row found by the lookup is updated in place and never added a second
        ' time.
        Dim created As Boolean = False

        Dim drZaiReportCategory0 _
            As ZaiReportCategoryData.M_ZaiReportCategoryRow _
            = ReportCategory.M_ZaiReportCategory.FindByJimushoIDNaibuIDCategoryKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Convert.ToInt16(ZaiFwConst.Category.Category0))
        If drZaiReportCategory0 Is Nothing Then
            created = True
            drZaiReportCategory0 = ReportCategory.M_ZaiReportCategory.NewM_ZaiReportCategoryRow()
            drZaiReportCategory0.JimushoID = Me.UserContext.JimushoID
            drZaiReportCategory0.NaibuID = Me.UserContext.Komonsaki.NaibuID
            drZaiReportCategory0.CategoryKbn = ZaiFwConst.Category.Category0
        End If
        ' SetColor stores the list index as a colour code; index 3, or -1 when nothing is
        ' selected, becomes NoneColor 9.
        drZaiReportCategory0.ColorKbn = SetColor(cboCategoryKbn0.SelectedIndex)
        If created Then
            ' A new row stays detached until this call, so it is added only after its key fields
            ' and ColorKbn are filled in.
            ReportCategory.M_ZaiReportCategory.AddM_ZaiReportCategoryRow(drZaiReportCategory0)
        End If

        created = False
        Dim drZaiReportCategory1 _
            As ZaiReportCategoryData.M_ZaiReportCategoryRow _
            = ReportCategory.M_ZaiReportCategory.FindByJimushoIDNaibuIDCategoryKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Convert.ToInt16(ZaiFwConst.Category.Category1))
        If drZaiReportCategory1 Is Nothing Then
            created = True
            drZaiReportCategory1 = ReportCategory.M_ZaiReportCategory.NewM_ZaiReportCategoryRow()
            drZaiReportCategory1.JimushoID = Me.UserContext.JimushoID
            drZaiReportCategory1.NaibuID = Me.UserContext.Komonsaki.NaibuID
            drZaiReportCategory1.CategoryKbn = ZaiFwConst.Category.Category1
        End If
        drZaiReportCategory1.ColorKbn = SetColor(cboCategoryKbn1.SelectedIndex)
        If created Then
            ReportCategory.M_ZaiReportCategory.AddM_ZaiReportCategoryRow(drZaiReportCategory1)
        End If

        created = False
        Dim drZaiReportCategory2 _
            As ZaiReportCategoryData.M_ZaiReportCategoryRow _
            = ReportCategory.M_ZaiReportCategory.FindByJimushoIDNaibuIDCategoryKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Convert.ToInt16(ZaiFwConst.Category.Category2))
        If drZaiReportCategory2 Is Nothing Then
            created = True
            drZaiReportCategory2 = ReportCategory.M_ZaiReportCategory.NewM_ZaiReportCategoryRow()
            drZaiReportCategory2.JimushoID = Me.UserContext.JimushoID
            drZaiReportCategory2.NaibuID = Me.UserContext.Komonsaki.NaibuID
            drZaiReportCategory2.CategoryKbn = ZaiFwConst.Category.Category2
        End If
        drZaiReportCategory2.ColorKbn = SetColor(cboCategoryKbn2.SelectedIndex)
        If created Then
            ReportCategory.M_ZaiReportCategory.AddM_ZaiReportCategoryRow(drZaiReportCategory2)
        End If

        created = False
        Dim drZaiReportCategory3 _
            As ZaiReportCategoryData.M_ZaiReportCategoryRow _
            = ReportCategory.M_ZaiReportCategory.FindByJimushoIDNaibuIDCategoryKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, 3)
        If drZaiReportCategory3 Is Nothing Then
            created = True
            drZaiReportCategory3 = ReportCategory.M_ZaiReportCategory.NewM_ZaiReportCategoryRow()
            drZaiReportCategory3.JimushoID = Me.UserContext.JimushoID
            drZaiReportCategory3.NaibuID = Me.UserContext.Komonsaki.NaibuID
            drZaiReportCategory3.CategoryKbn = ZaiFwConst.Category.Category3
        End If
        drZaiReportCategory3.ColorKbn = SetColor(cboCategoryKbn3.SelectedIndex)
        If created Then
            ReportCategory.M_ZaiReportCategory.AddM_ZaiReportCategoryRow(drZaiReportCategory3)
        End If


    End Sub


    ''' <summary>
    ''' Colorに合ったColor値を返す
    ''' </summary>
    ''' <param name="color"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetColor(ByVal color As Integer) As Integer

        ' Indexes 0 to 2 pass through unchanged; every other value becomes 9. Example: index 1
        ' stores 1, while index 3 or -1 stores 9.
        If color.Equals(GreenColor) Then
            Return GreenColor
        ElseIf color.Equals(BlueColor) Then
            Return BlueColor
        ElseIf color.Equals(OrangeColor) Then
            Return OrangeColor
        Else
            Return NoneColor
        End If
    End Function

    ''' <summary>
    ''' Colorに合ったColor値を返す
    ''' </summary>
    ''' <param name="colorKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetColor(ByVal colorKbn As Integer) As Integer

        ' This is the inverse of SetColor: codes 0 to 2 become the same index, and any other code,
        ' such as 9, selects index 3, so a 9 read back and saved again stays 9.
        If colorKbn.Equals(GreenColor) Then
            Return GreenColor
        ElseIf colorKbn.Equals(BlueColor) Then
            Return BlueColor
        ElseIf colorKbn.Equals(OrangeColor) Then
            Return OrangeColor
        Else
            ' 3 is a list position, the item that SetColor saves as NoneColor, not a stored colour
            ' code.
            Return 3
        End If
    End Function

#End Region

End Class
