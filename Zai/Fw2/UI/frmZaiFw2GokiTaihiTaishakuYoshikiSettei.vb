' Provides a wizard page that edits four print-style settings for a balance-sheet report: closing
' entries included or not, the output unit, how prior-year amounts are taken, and the trend base
' year. PageAfterSelect reads the first row of M_ZaiOutputStyle in the parent
' frmZaiFw2PrintStyleInput's ResultData into option buttons through the N-prefixed properties.
' GetData writes the checked buttons back through the unprefixed properties, using the same
' constants in reverse. PageSave and PageBeforeSelect go through GetData, so leaving the page
' writes the data first.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

<ClassVersionAttribute("1.8.50")>
Public Class frmZaiFw2GokiTaihiTaishakuYoshikiSettei

#Region "定数"

    '' 予約印刷時の決算仕訳
    Const Fukumu As Boolean = True        ''含む
    Const Fukumanai As Boolean = False    ''含まない

    '' 予約印刷時の出力単位 
    Const Yen As String = "0"             ''円
    Const SenYen As String = "1"          ''千円

    '' 前年以前金額
    Const KakuKimatu As String = "0"      ''各期末残高
    Const DouGetu As String = "1"         ''各期同月残高

    ''すう勢基準
    Const Zen As String = "0"             ''前期
    Const Zenzen As String = "1"          ''前々期
    Const Sanki As String = "2"           ''３期前
    Const Yonki As String = "3"           ''４期前

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "ページ遷移イベントハンドラ"

    ''' <summary>
    ''' TabPageへのフォーカス時の処理を定義します。
    ''' </summary>
    ''' <remarks>フォーカスがセットされたときに発生します。</remarks>
    Protected Overrides Sub PageAfterSelect()

        ' Any failure, including a failed cast of the parent form, is shown in a message box and
        ' not rethrown, so the page still opens.
        Try

            With DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
                ' When the style table has no rows, no option button is touched and the designer
                ' defaults stay in place.
                If .M_ZaiOutputStyle.Count <> 0 Then

                    ' Only the first row is ever read; any later rows are ignored by this page.
                    With .M_ZaiOutputStyle(0)

                        '予約印刷時の決算仕訳
                        If .NGokiBSKessanShiwakeKbn.Equals(Fukumu) Then
                            Me.optGokiBSKessanShiwakeKbn0.Checked = True
                        ElseIf .NGokiBSKessanShiwakeKbn.Equals(Fukumanai) Then
                            Me.optGokiBSKessanShiwakeKbn1.Checked = True
                        Else
                            Throw New Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
                        End If

                        '予約印刷時の出力単位
                        If .NGokiBSTanniKbn.Equals(Yen) Then
                            Me.optGokiBSTanniKbn0.Checked = True
                        ElseIf .NGokiBSTanniKbn.Equals(SenYen) Then
                            Me.optGokiBSTanniKbn1.Checked = True
                        Else
                            Throw New Pap05ArgumentException("予約印刷時の出力単位にエラーデータがあります。")
                        End If

                        '前年以前金額
                        If .NGokiBSZennnenOutput.Equals(KakuKimatu) Then
                            Me.optGokiBSZennnenOutput0.Checked = True
                        ElseIf .NGokiBSZennnenOutput.Equals(DouGetu) Then
                            Me.optGokiBSZennnenOutput1.Checked = True
                        Else
                            Throw New Pap05ArgumentException("前年以前金額にエラーデータがあります。")
                        End If

                        'すう勢基準
                        If .NGokiBSSuseiKijunNen.Equals(Zen) Then
                            Me.optGokiBSSuseiKijunNen0.Checked = True
                        ElseIf .NGokiBSSuseiKijunNen.Equals(Zenzen) Then
                            Me.optGokiBSSuseiKijunNen1.Checked = True
                        ElseIf .NGokiBSSuseiKijunNen.Equals(Sanki) Then
                            Me.optGokiBSSuseiKijunNen2.Checked = True
                        ElseIf .GokiBSSuseiKijunNen.Equals(Yonki) Then
                            Me.optGokiBSSuseiKijunNen3.Checked = True
                        Else
                            Throw New Pap05ArgumentException("すう勢基準にエラーデータがあります。")
                        End If

                    End With

                End If

            End With

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' TabPageからのフォーカスオフの処理を定義します。
    ''' </summary>
    ''' <returns>相互入力チェックOK:True、NG:False</returns>
    ''' <remarks>フォーカスがはずれる時に発生します。</remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' The result of PageSave decides whether the page may be left: True allows the move
            ' and False keeps the focus here.
            If PageSave() = True Then
                Return True
            End If

            Return False

        Catch ex As Exception
            ' After the message, the function reaches its end without a Return, so Visual Basic
            ' returns the default False.
            Call UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

#Region "ボタンクリックイベントハンドラ"

    ''' <summary>
    ''' 確認ボタンクリック時の処理を行います。
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            ' IsLastPage comes from the base page class; on the last page the confirm button ends
            ' the whole input form instead of moving on.
            If MyBase.IsLastPage = True Then
                Dim frmForm As frmZaiFw2PrintStyleInput = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput)
                ' Closing the parent form also closes this page, because the page lives inside it.
                frmForm.Close()
            Else
                MyBase.MoveNext()
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "画面内データの取得"

    ''' <summary>
    ''' データセットの取得を行います。
    ''' </summary>
    ''' <returns>取得に成功した:True、失敗した:False</returns>
    Protected Overrides Function PageSave() As Boolean

        ' PageSave only passes on the result of GetData and adds no checks of its own.
        If GetData() = True Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region "画面内データの取得"

    ''' <summary>
    ''' データセットの取得を行います。
    ''' </summary>
    Friend Function GetData() As Boolean

        Try

            ' Writes to the same first row that PageAfterSelect read, so values round-trip between
            ' the data and the buttons.
            With DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
                If .M_ZaiOutputStyle.Count <> 0 Then

                    With .M_ZaiOutputStyle(0)

                        '予約印刷時の決算仕訳
                        If Me.optGokiBSKessanShiwakeKbn0.Checked = True Then
                            .GokiBSKessanShiwakeKbn = Fukumu
                        ElseIf Me.optGokiBSKessanShiwakeKbn1.Checked = True Then
                            .GokiBSKessanShiwakeKbn = Fukumanai
                        Else
                            Throw New Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
                        End If

                        '予約印刷時の出力単位
                        If Me.optGokiBSTanniKbn0.Checked = True Then
                            .GokiBSTanniKbn = Yen
                        ElseIf Me.optGokiBSTanniKbn1.Checked = True Then
                            .GokiBSTanniKbn = SenYen
                        Else
                            Throw New Pap05ArgumentException("予約印刷時の出力単位にエラーデータがあります。")
                        End If

                        '前年以前金額
                        If Me.optGokiBSZennnenOutput0.Checked = True Then
                            .GokiBSZennnenOutput = KakuKimatu
                        ElseIf Me.optGokiBSZennnenOutput1.Checked = True Then
                            .GokiBSZennnenOutput = DouGetu
                        Else
                            Throw New Pap05ArgumentException("前年以前金額にエラーデータがあります。")
                        End If

                        'すう勢基準
                        If Me.optGokiBSSuseiKijunNen0.Checked = True Then
                            .GokiBSSuseiKijunNen = Zen
                        ElseIf Me.optGokiBSSuseiKijunNen1.Checked = True Then
                            .GokiBSSuseiKijunNen = Zenzen
                        ElseIf Me.optGokiBSSuseiKijunNen2.Checked = True Then
                            .GokiBSSuseiKijunNen = Sanki
                        ElseIf Me.optGokiBSSuseiKijunNen3.Checked = True Then
                            .GokiBSSuseiKijunNen = Yonki
                        Else
                            Throw New Pap05ArgumentException("すう勢基準にエラーデータがあります。")
                        End If

                    End With

                End If

            End With


            Return False

        Catch ex As Exception
            ' An error here is reported to the user, and the function then returns the default
            ' False.
            Call UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

End Class
