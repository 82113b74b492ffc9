' Binds one settings page of the parent print style form to the five-period comparison marginal
' profit fields of the first output style row. Load takes the style dataset from the parent form.
' PageAfterSelect picks row 0 and maps its flags and "0"/"1" codes onto a check box and three
' option pairs. PageBeforeSelect calls PageSave, which writes the controls back into that same row
' through GetData. Load must run before the page is selected, and a row must be picked before
' anything is saved.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.8.50")> _
Public Class frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "定数"

    ''' <summary>
    ''' 前年度同月残高区分：各期末残高"0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ZennnenOutputKakuKimatsuZandaka As String = "0"

    ''' <summary>
    ''' 前年度同月残高区分：各期同月残高"1"
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ZennnenOutputDougetsuZandaka As String = "1"

    ''' <summary>
    ''' 発生区分：発生"0"
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HasseiKbnHassei As String = "0"

    ''' <summary>
    ''' 発生区分：累計"1"
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HasseiKbnRuikei As String = "1"

#End Region

#Region "フォームメンバ変数"

    ''' <summary>
    ''' 帳票スタイルデータ(現在選択している帳票スタイルデータ)
    ''' </summary>
    ''' <remarks></remarks>
    Private outputStyleData As ZaiOutputStyleData

    ''' <summary>
    ''' 五期比較限界利益推移表出力様式テーブルの行オブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

#End Region


#Region "Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'Windows フォーム デザイナでの作業に必要です。
        InitializeComponent()

    End Sub

#End Region


    ''' <summary>
    ''' The parent must be a frmZaiFw2PrintStyleInput. If the cast or the ResultData access fails,
    ''' the error is only shown and outputStyleData stays Nothing. The row lookup in PageAfterSelect
    ''' then raises an exception, which that method's own handler reports.
    ''' </summary>
    Private Sub frmZaiFw2GokiHikakuGenkaiRiekiYoshikiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            '帳票スタイルデータを読み込む
            outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            '例外が発生した時
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Protected Overrides Sub PageAfterSelect()

        Try
            ' Only the first style row is used. With an empty table the controls keep their state,
            ' and rowOutputStyleData keeps its earlier value, which is Nothing if no row was ever
            ' picked.
            If Me.outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                rowOutputStyleData = Me.outputStyleData.M_ZaiOutputStyle.Item(0)

                '五期比較限界利益推移表出力区分
                If rowOutputStyleData.Kb5kiGenkaiOutputKbn Then
                    Me.chkKb5kiGenkaiOutputKbn.Checked = True
                Else
                    Me.chkKb5kiGenkaiOutputKbn.Checked = False
                End If

                '前年度同月残高区分
                If rowOutputStyleData.Kb5kiGenkaiZennnenOutput = ZennnenOutputDougetsuZandaka Then
                    Me.optKb5kiGenkaiZennnenOutput1.Checked = True
                Else
                    Me.optKb5kiGenkaiZennnenOutput0.Checked = True
                End If

                '発生区分
                If rowOutputStyleData.Kb5kiGenkaiHasseiKbn = HasseiKbnRuikei Then
                    Me.optKb5kiGenkaiHasseiKbn1.Checked = True
                Else
                    Me.optKb5kiGenkaiHasseiKbn0.Checked = True
                End If

                '決算仕訳区分
                If rowOutputStyleData.Kb5kiGenkaiKessanShiwakeKbn Then
                    Me.optKb5kiGenkaiKessanShiwakeKbn1.Checked = True
                Else
                    Me.optKb5kiGenkaiKessanShiwakeKbn0.Checked = True
                End If
            End If
        Catch ex As Exception
            '例外が発生した時
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' Saves the controls into the row before another page is shown. An error is reported in a
    ''' message box rather than passed on to the base class.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            PageSave()
        Catch ex As Exception
            '例外が発生した時
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            ' On the last page, confirm closes the whole parent dialog. On any other page it only
            ' moves forward.
            If MyBase.IsLastPage = True Then
                '最終ページの場合

                'フォームを閉じる
                Me.ParentForm.Close()
            Else
                '最終ページでない場合

                '次のページに移動する
                MyBase.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' Reads the screen into the picked row. Any row check is left to GetData.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        '画面情報を格納
        GetData()

    End Function

    ''' <summary>
    ''' This writes into the row PageAfterSelect picked as rowOutputStyleData from the first row;
    ''' with no row picked, nothing is written.
    ''' </summary>
    Friend Sub GetData()

        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        '五期比較限界利益推移表出力区分
        If Me.chkKb5kiGenkaiOutputKbn.Checked Then
            rowOutputStyleData.Kb5kiGenkaiOutputKbn = True
        Else
            rowOutputStyleData.Kb5kiGenkaiOutputKbn = False
        End If

        '前年度同月残高区分
        If Me.optKb5kiGenkaiZennnenOutput1.Checked Then
            rowOutputStyleData.Kb5kiGenkaiZennnenOutput = ZennnenOutputDougetsuZandaka
        Else
            rowOutputStyleData.Kb5kiGenkaiZennnenOutput = ZennnenOutputKakuKimatsuZandaka
        End If

        '発生区分
        If Me.optKb5kiGenkaiHasseiKbn1.Checked Then
            rowOutputStyleData.Kb5kiGenkaiHasseiKbn = HasseiKbnRuikei
        Else
            rowOutputStyleData.Kb5kiGenkaiHasseiKbn = HasseiKbnHassei
        End If

        '決算仕訳区分
        If Me.optKb5kiGenkaiKessanShiwakeKbn1.Checked Then
            rowOutputStyleData.Kb5kiGenkaiKessanShiwakeKbn = True
        Else
            rowOutputStyleData.Kb5kiGenkaiKessanShiwakeKbn = False
        End If

    End Sub


End Class
