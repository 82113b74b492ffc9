' Fills one trial-balance form page following the same flow as the Son editor above, but for
' detail rows with HyoKbn 1 (first column, suffix-1 fields) and HyoKbn 2 (second column, suffix-2
' fields), writing the ratio into the Koseihi fields. OutputEdit loads the result data and the
' output-style row into fields. PrintReport then chooses the layout by GyoshuKbn, writes the
' header, walks every detail row of the dataset selected by HairetsuNumber, and closes the form in
' a Finally block. Unlike the Son editor, no slot gets a special format, and the sticky note is
' written regardless of OutputTaiKbn.
#Region " Option宣言 "

Option Explicit On
Option Strict On

#End Region

#Region " Imports "

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports JalnorexException = Jalnorex.Ixvorio.Framework.Library.Exception.JalnorexException
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

#End Region

''' <summary>
'''貸借対照表フォームの帳票クラスです
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiGtHokokuShisanhyoFormTaiOutputEdit
    Inherits ZaiFwEditBase

#Region "Const"
    ''' <summary>定数フォーム</summary>
    Private Const FORM0 As String = "ZaiGtHokokuShisanhyoFormTaiOutputEdit"
    ''' <summary>
    ''' PrintReport matches FORM0, FORM1 and FORM2 to GyoshuKbn "0", "1" and "2" by comparing string
    ''' literals, not named constants.
    ''' </summary>
    Private Const FORM1 As String = "ZaiGtIgyoHojinShisanhyoFormTaiOutputEdit"
    Private Const FORM2 As String = "ZaiGtKensetsuShisanhyoFormTaiOutputEdit"
#End Region

#Region " Private変数 "

    ''' <summary>
    ''' OutputEdit replaces this whole object with the caller's data, and PrintReport reads from it,
    ''' so OutputEdit must run first.
    ''' </summary>
    Private reportData As New ZaiGtShisanhyoFormOutputResultData
    ''ユーザー共通設定情報
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    '符号反転のフラグ
    Private minusReplacement As Boolean
#End Region

    ''' <summary>
    ''' 帳票データを印刷する
    ''' </summary>
    ''' <param name="report">出力するレポートを示すオブジェクト</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        '帳票データの取得
        reportData = CType(info.Customize, ZaiGtShisanhyoFormOutputResultData)

        '出力スタイル情報の取得
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' PrintReport reloads row 0 of the output-style table itself, so it sees the same style as
        ' the one stored above.
        Call PrintReport(report, info)

    End Sub

    ''' <summary>
    ''' 帳票データを印刷する
    ''' </summary>
    ''' <param name="report">出力するレポートを示すオブジェクト</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim pageFormat As String

        ' An exact string match on "0", "1" or "2" picks the form that FormOpen opens below.
        If reportData.GyoshuKbn.ToString() = "0" Then
            pageFormat = FORM0
        ElseIf reportData.GyoshuKbn.ToString() = "1" Then
            pageFormat = FORM1
        ElseIf reportData.GyoshuKbn.ToString() = "2" Then
            pageFormat = FORM2
        End If

        Dim meisaiCounter As Integer
        Dim debitMeisaiCounter As Integer
        Dim creditMeisaiCounter As Integer
        ' Layers A, B and C are set on the form before any field is written.
        Dim layerList As String = "A,B,C"

        'データ抽出カウンタ
        Dim count As Integer

        'データテーブルの取得
        Dim shisanhyoFormHeaderDs As CZaiShisanhyoFormHeaderData() = reportData.ShisanhyoFormHeaderDs
        ' This single detail array serves both columns and is indexed by the same count as the
        ' header array. The loop splits its rows by HyoKbn 1 and 2.
        Dim shisanhyoFormDebitMeisaiDs As CZaiShisanhyoFormMeisaiData() = reportData.ShisanhyoFormMeisaiDs

        '処理対象のデータテーブル行
        Dim shisanhyoFormRow As CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow
        Dim shisanhyoFormMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

        '配列番号
        count = reportData.HairetsuNumber

        '処理対象のデータテーブル行への参照を取得
        shisanhyoFormRow = shisanhyoFormHeaderDs(count).C_ZaiShisanhyoFormHeader(0)

        '出力スタイル情報の取得
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' Any ShosaiFugoKbn value other than "0" sets minusReplacement, which is passed to every
        ' RSetFormat call below.
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            minusReplacement = False
        Else
            minusReplacement = True
        End If

        ' Because FormOpen is inside the Try, FormClose in the Finally block runs even when
        ' opening the form or any later write throws.
        Try

            'ドキュメントオープン
            report.FormOpen(pageFormat, True)

            'レイヤーリスト設定
            report.LayerSet(layerList)

            ' 色属性の設定
            ColorSetting(report, info, ZaiFwConst.Category.Form0301)

            '印字情報設定
            DrawInfo(report, info, info.ClassName, "", 0, False)

            '項目位置の設定
            Me.PositionSetting(report, info, info.ClassName)

            '太字設定
            SetBoldAll(report)

            '精算表区分
            If shisanhyoFormRow.ChohyoKbn.Equals(0) Then
                ' A ChohyoKbn of 0 blanks the label and 1 prints the marker, while other values
                ' leave SeisanKbn as the layout has it.
                report.Text("SeisanKbn", "")
            ElseIf shisanhyoFormRow.ChohyoKbn.Equals(1) Then
                report.Text("SeisanKbn", "※精算表※")
            End If

            '累計区分
            report.Text("RuikeiKbn1", shisanhyoFormRow.RuisekiKbn1)
            report.Text("RuikeiKbn2", shisanhyoFormRow.RuisekiKbn2)
            '工事先番号　帳票出力スタイル設定：工事先番号マスタのコード出力区分を参照 2010/02/22 追加
            If Not outputStyleRow.KomonsakiNumberOutputKbn Then
                ' When the code-output flag is off, the ID field is explicitly written as an empty
                ' string.
                report.Text("KomonsakiID", String.Empty)
            Else
                report.Text("KomonsakiID", shisanhyoFormRow.KomonsakiCode)
            End If

            report.Text("KomonsakiName", shisanhyoFormRow.KomonsakiName)
            report.Text("FromJigyoNendoEra", shisanhyoFormRow.FromJigyoNendoEra)
            ' Year values go through ReplaceGannen, while era, month and day are printed as
            ' stored.
            report.Text("FromJigyoNendoNen", ReplaceGannen(shisanhyoFormRow.FromJigyoNendoYear))
            report.Text("FromJigyoNendoTsuki", shisanhyoFormRow.FromJigyoNendoMonth)
            report.Text("FromJigyoNendoHi", shisanhyoFormRow.FromJigyoNendoDay)
            report.Text("ToJigyoNendoEra", shisanhyoFormRow.ToJigyoNendoEra)
            report.Text("ToJigyoNendoNen", ReplaceGannen(shisanhyoFormRow.ToJigyoNendoYear))
            report.Text("ToJigyoNendoTsuki", shisanhyoFormRow.ToJigyoNendoMonth)
            report.Text("ToJigyoNendoHi", shisanhyoFormRow.ToJigyoNendoDay)
            report.Text("TeishutsuEra", shisanhyoFormRow.OutputEra)
            report.Text("TeishutsuNen", ReplaceGannen(shisanhyoFormRow.OutputNen))
            report.Text("TeishutsuTsuki", shisanhyoFormRow.OutputTsuki)
            report.Text("Tsukisu", shisanhyoFormRow.OutputTsukisu)
            report.Text("Tanni", shisanhyoFormRow.Tanni)


            ' The slot counters start at 1 and carry over between detail rows, so each column
            ' fills its slots in increasing order.
            debitMeisaiCounter = 1
            creditMeisaiCounter = 1

            '繰り返し設定
            'FormHeaderData内で持っている数分繰り返し処理を行う
            For meisaiCounter = 0 To shisanhyoFormDebitMeisaiDs(count).C_ZaiShisanhyoFormMeisai.Count - 1
                '処理対象のデータテーブル行への参照を取得
                shisanhyoFormMeisaiRow = shisanhyoFormDebitMeisaiDs(count).C_ZaiShisanhyoFormMeisai(meisaiCounter)

                '借方と貸方の出力判定を行い、項目を設定する
                If shisanhyoFormMeisaiRow.HyoKbn.Equals(1) Then

                    ' The counter steps up to GyoRenban, writing only when the two are equal. For
                    ' example, with the counter at 1 and rows numbered 1, 1 and 3: slot 1 is
                    ' written (the counter becomes 2), the repeated 1 is dropped because the loop
                    ' does not run, and then slot 2 is skipped and slot 3 is written.
                    Do While shisanhyoFormMeisaiRow.GyoRenban >= debitMeisaiCounter

                        '取得した残高行番号の順に1からカウントアップし出力対象の行番号と一致するのを確認し繰り返す
                        If debitMeisaiCounter.Equals(shisanhyoFormMeisaiRow.GyoRenban) Then
                            '項目設定
                            report.Text("KamokuName1(" & debitMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuName)
                            report.Text("KamokuCode1(" & debitMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuCode)
                            ' The prior balance uses the 19-wide pattern ending in 0 on every
                            ' slot.
                            report.Text("ZenZandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.ZengetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                            report.Text("KariKingaku1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KarikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            report.Text("KashiKingaku1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KashikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            ' 今月残高出力に方針を変更　2010/02/03
                            If shisanhyoFormRow.ChohyoKbn.Equals(0) Then ' 精算表区分
                                ' 残高は金額のみ出力する。
                                report.Text("Zandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                            Else
                                ' A ChohyoKbn of 0 gives the current balance the pattern ending in
                                ' 0, while any other value uses the pattern ending in #.
                                report.Text("Zandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                            End If
                            ' この設定はレポートファイルで行う 2010/01/12
                            If 0 <= shisanhyoFormMeisaiRow.Kouseihi Then
                                '構成比が0の場合、「######.##」とする
                                If shisanhyoFormMeisaiRow.Kouseihi = 0 Then
                                    ' A ratio of exactly 0 uses the all-# pattern, and a positive
                                    ' ratio uses #####0.00, both 9 wide.
                                    report.Text("Koseihi1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "######.##", 9, Me.minusReplacement))
                                Else
                                    report.Text("Koseihi1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            Else
                                ' A negative ratio prints as dashes unless ShisanhyoRedKouseihiKbn
                                ' is set, in which case it is formatted with #####0.00.
                                If Not outputStyleRow.ShisanhyoRedKouseihiKbn Then 'ShisanhyoRedKouseihiKbn(資金収支計算書赤文字構成比区分)にて出力する構成比の切り替え
                                    report.Text("Koseihi1(" & debitMeisaiCounter.ToString() & ")", "------")
                                ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn Then
                                    report.Text("Koseihi1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            End If
                        End If

                        ' The counter advances on every pass, whether or not the slot matched, so
                        ' after a write it points one past the filled slot.
                        debitMeisaiCounter += 1
                    Loop

                ElseIf shisanhyoFormMeisaiRow.HyoKbn.Equals(2) Then

                    ' The second column uses the same slot walk for HyoKbn 2 rows, with its own
                    ' counter. Rows with other HyoKbn values are skipped.
                    Do While shisanhyoFormMeisaiRow.GyoRenban >= creditMeisaiCounter

                        '取得した残高行番号の順に1からカウントアップし出力対象の行番号と一致するのを確認し繰り返す
                        If shisanhyoFormMeisaiRow.GyoRenban.Equals(creditMeisaiCounter) Then
                            '項目設定
                            report.Text("KamokuName2(" & creditMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuName)
                            report.Text("KamokuCode2(" & creditMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuCode)
                            report.Text("ZenZandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.ZengetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                            report.Text("KariKingaku2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KarikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            report.Text("KashiKingaku2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KashikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            ' 今月残高出力に方針を変更　2010/02/03
                            If shisanhyoFormRow.ChohyoKbn.Equals(0) Then ' 精算表区分
                                ' 残高は金額のみ出力する。
                                report.Text("Zandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                            Else
                                report.Text("Zandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                            End If
                            ' この設定はレポートファイルで行う 2010/01/12
                            If 0 <= shisanhyoFormMeisaiRow.Kouseihi Then
                                '構成比が0の場合、「######.##」とする
                                If shisanhyoFormMeisaiRow.Kouseihi = 0 Then
                                    report.Text("Koseihi2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "######.##", 9, Me.minusReplacement))
                                Else
                                    report.Text("Koseihi2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            Else
                                If Not outputStyleRow.ShisanhyoRedKouseihiKbn Then 'ShisanhyoRedKouseihiKbn(資金収支計算書赤文字構成比区分)にて出力する構成比の切り替え
                                    report.Text("Koseihi2(" & creditMeisaiCounter.ToString() & ")", "------")
                                ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn Then
                                    report.Text("Koseihi2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            End If
                        End If

                        creditMeisaiCounter += 1
                    Loop

                End If
            Next

            '事務所名の出力区分
            If Not outputStyleRow.JimushoNameOutputKbn Then
                'データ印刷
                report.Text("JimushoName", String.Empty)
            Else
                'データ印刷
                report.Text("JimushoName", shisanhyoFormRow.JimushoName)
            End If

            ' An OutputSyugouKbn of 1 shows Label1_c1 and 0 hides it, while other values keep the
            ' layout's visibility.
            If reportData.OutputSyugouKbn.Equals(1) Then
                report.Visible("Label1_c1", True)
            ElseIf reportData.OutputSyugouKbn.Equals(0) Then
                report.Visible("Label1_c1", False)
            End If

            ' 付箋の設定
            report.Text("Fusen", shisanhyoFormRow.Fusen)

        Finally
            'ドキュメントクローズ
            report.FormClose()
        End Try

    End Sub

End Class
