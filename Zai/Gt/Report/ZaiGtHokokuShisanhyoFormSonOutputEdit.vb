' Fills one trial-balance form page from the ZaiGtShisanhyoFormOutputResultData held in
' info.Customize. OutputEdit stores that data, the industry code (GyoshuKbn) and the output-style
' row in fields, then PrintReport picks the layout by industry code, opens it and writes the
' header text. PrintReport then places each detail row into numbered slots, in a first column for
' HyoKbn 3 rows and a second column for HyoKbn 4 rows. reportData.HairetsuNumber chooses which
' header/detail dataset pair is printed, so the caller controls the page through that index.
' TorihikiGyoCheck reads the stored industry code and the user context to give one fixed slot a
' different amount format under industry codes "0" and "1".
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
Public Class ZaiGtHokokuShisanhyoFormSonOutputEdit
    Inherits ZaiFwEditBase

#Region "Const"
    ''' <summary>定数フォーム</summary>
    Private Const FORM0 As String = "ZaiGtHokokuShisanhyoFormSonOutputEdit"
    Private Const FORM1 As String = "ZaiGtIgyoHojinShisanhyoFormSonOutputEdit"
    Private Const FORM2 As String = "ZaiGtKensetsuShisanhyoFormSonOutputEdit"
    ''' <summary>
    ''' These GyoshuKbn codes are compared as strings. "0" selects FORM0 and the first rule in
    ''' TorihikiGyoCheck, "1" selects FORM1 and the second rule, and "2" selects FORM2 with no
    ''' special slot.
    ''' </summary>
    Private Const GyoshuKbnIppan As String = "0"
    Private Const GyoshuKbnIgyo As String = "1"
    Private Const GyoshuKbnKensetsu As String = "2"

    Private Const HojinKojinKbnHojin As Integer = 0
    Private Const HojinKojinKbnKojin As Integer = 1
#End Region

#Region " Private変数 "

    ''' <summary>
    ''' OutputEdit replaces this whole object with the caller's data, and PrintReport reads from it,
    ''' so OutputEdit has to run before PrintReport.
    ''' </summary>
    Private reportData As New ZaiGtShisanhyoFormOutputResultData
    ''ユーザー共通設定情報
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    '符号反転のフラグ
    Private minusReplacement As Boolean

    ' 業種区分
    Private gyoshuKbn As String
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
        ' 業種区分
        Me.gyoshuKbn = reportData.GyoshuKbn

        '出力スタイル情報の取得
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' This call must come after the assignments above, because only OutputEdit sets the
        ' gyoshuKbn field that TorihikiGyoCheck compares against.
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

        ' An exact string match on "0", "1" or "2" picks the layout that FormOpen opens below.
        If reportData.GyoshuKbn.ToString() = GyoshuKbnIppan Then
            pageFormat = FORM0
        ElseIf reportData.GyoshuKbn.ToString() = GyoshuKbnIgyo Then
            pageFormat = FORM1
        ElseIf reportData.GyoshuKbn.ToString() = GyoshuKbnKensetsu Then
            pageFormat = FORM2
        End If

        Dim meisaiCounter As Integer
        Dim debitMeisaiCounter As Integer
        Dim creditMeisaiCounter As Integer

        ' Layers A, B and C are enabled on the opened form before any text is written.
        Dim layerList As String = "A,B,C"

        'データ抽出カウンタ
        Dim count As Integer

        'データテーブルの取得
        Dim shisanhyoFormHeaderDs As CZaiShisanhyoFormHeaderData() = reportData.ShisanhyoFormHeaderDs
        ' This array holds the detail rows for both columns, and the loop below splits them by
        ' HyoKbn. It is indexed with the same count as the header array, so the two arrays must
        ' line up position by position.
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

        ' Any ShosaiFugoKbn value other than "0" turns on minusReplacement, which every RSetFormat
        ' call below receives as its last argument.
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            minusReplacement = False
        Else
            minusReplacement = True
        End If

        ' FormOpen sits inside the Try, so FormClose in the Finally block runs even if opening the
        ' form or any write throws, and the exception still propagates to the caller.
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
                ' A ChohyoKbn of 0 blanks the label and 1 prints the marker, while any other value
                ' leaves SeisanKbn untouched. ChohyoKbn 0 also enables the per-slot choice of
                ' balance format inside the loop.
                report.Text("SeisanKbn", "")
            ElseIf shisanhyoFormRow.ChohyoKbn.Equals(1) Then
                report.Text("SeisanKbn", "※精算表※")
            End If

            '累計区分
            report.Text("RuikeiKbn1", shisanhyoFormRow.RuisekiKbn1)
            report.Text("RuikeiKbn2", shisanhyoFormRow.RuisekiKbn2)
            '工事先番号　帳票出力スタイル設定：工事先番号マスタのコード出力区分を参照 2010/02/22 追加
            If Not outputStyleRow.KomonsakiNumberOutputKbn Then
                ' When the code-output flag is off, the ID field is written as an empty string
                ' rather than skipped, so any text the layout already holds there is overwritten.
                report.Text("KomonsakiID", String.Empty)
            Else
                report.Text("KomonsakiID", shisanhyoFormRow.KomonsakiCode)
            End If

            report.Text("KomonsakiName", shisanhyoFormRow.KomonsakiName)
            report.Text("FromJigyoNendoEra", shisanhyoFormRow.FromJigyoNendoEra)
            ' Year values pass through ReplaceGannen before printing, while era, month and day are
            ' written as stored.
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

            ' Each column's slot counter starts at 1 and is never reset between detail rows, so
            ' slot numbers only grow as the loop proceeds.
            debitMeisaiCounter = 1
            creditMeisaiCounter = 1

            '繰り返し設定
            'FormHeaderData内で持っている数分繰り返し処理を行う
            For meisaiCounter = 0 To shisanhyoFormDebitMeisaiDs(count).C_ZaiShisanhyoFormMeisai.Count - 1
                '処理対象のデータテーブル行への参照を取得
                shisanhyoFormMeisaiRow = shisanhyoFormDebitMeisaiDs(count).C_ZaiShisanhyoFormMeisai(meisaiCounter)

                '借方と貸方の出力判定を行い、項目を設定する
                If shisanhyoFormMeisaiRow.HyoKbn.Equals(3) Then

                    ' This loop walks the counter up to the row's GyoRenban, writes only when the
                    ' two match, and skips the slots in between. For example, with the counter at
                    ' 1 and rows numbered 2 then 5, slot 2 is written (the counter becomes 3),
                    ' then slots 3 and 4 are passed over and slot 5 is written (the counter
                    ' becomes 6). Rows must arrive in ascending GyoRenban within each column,
                    ' because a row whose number is below the counter, including a repeat, is
                    ' never printed.
                    Do While shisanhyoFormMeisaiRow.GyoRenban >= debitMeisaiCounter

                        '取得した残高行番号の順に1からカウントアップし出力対象の行番号と一致するのを確認し繰り返す
                        If debitMeisaiCounter.Equals(shisanhyoFormMeisaiRow.GyoRenban) Then
                            '項目設定
                            report.Text("KamokuName1(" & debitMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuName)
                            report.Text("KamokuCode1(" & debitMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuCode)
                            ' 業種区分：一般、法人のみ出力
                            If TorihikiGyoCheck(shisanhyoFormMeisaiRow.HyoKbn, debitMeisaiCounter) Then
                                ' TorihikiGyoCheck is True for at most one fixed slot. That slot
                                ' gets the pattern ending in #, all other slots get the pattern
                                ' ending in 0, and both use the same 19-character width.
                                report.Text("ZenZandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.ZengetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                            Else
                                report.Text("ZenZandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.ZengetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                            End If
                            ' Debit and credit movement amounts use a 16-character width and the
                            ' same pattern on every slot.
                            report.Text("KariKingaku1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KarikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            report.Text("KashiKingaku1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KashikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            ' 今月残高出力に方針を変更　2010/02/03
                            If shisanhyoFormRow.ChohyoKbn.Equals(0) Then ' 精算表区分
                                ' 残高は金額のみ出力する。
                                If TorihikiGyoCheck(shisanhyoFormMeisaiRow.HyoKbn, debitMeisaiCounter) Then
                                    report.Text("Zandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                                Else
                                    report.Text("Zandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                                End If
                            Else
                                ' When ChohyoKbn is anything other than 0, the current balance
                                ' always uses the pattern ending in #, whatever TorihikiGyoCheck
                                ' would return.
                                report.Text("Zandaka1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                            End If

                            ' この設定はレポートファイルで行う 2010/01/12
                            If 0 <= shisanhyoFormMeisaiRow.Kouseihi Then
                                '構成比が0の場合、「######.##」とする
                                If shisanhyoFormMeisaiRow.Kouseihi = 0 Then
                                    ' A ratio of exactly 0 gets the all-# pattern, while a
                                    ' positive ratio gets #####0.00, which keeps a leading zero
                                    ' and two decimals. Both are padded to 9 characters.
                                    report.Text("Uriagehi1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "######.##", 9, Me.minusReplacement))
                                Else
                                    report.Text("Uriagehi1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            Else
                                ' A negative ratio prints as dashes unless ShisanhyoRedKouseihiKbn
                                ' is set. When that flag is set, the value is formatted with
                                ' #####0.00 and the sign flag, like a positive ratio.
                                If Not outputStyleRow.ShisanhyoRedKouseihiKbn Then 'ShisanhyoRedKouseihiKbn(資金収支計算書赤文字構成比区分)にて出力する構成比の切り替え
                                    report.Text("Uriagehi1(" & debitMeisaiCounter.ToString() & ")", "------")
                                ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn Then
                                    report.Text("Uriagehi1(" & debitMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            End If
                        End If

                        ' The counter advances on every pass, matched or not, so after a write it
                        ' already points one past the slot just filled.
                        debitMeisaiCounter += 1
                    Loop

                ElseIf shisanhyoFormMeisaiRow.HyoKbn.Equals(4) Then

                    ' The second column uses the same slot walk as the first, with its own
                    ' counter, for HyoKbn 4 rows writing to the suffix-2 fields. Rows with any
                    ' HyoKbn other than 3 or 4 are ignored.
                    Do While shisanhyoFormMeisaiRow.GyoRenban >= creditMeisaiCounter

                        '取得した残高行番号の順に1からカウントアップし出力対象の行番号と一致するのを確認し繰り返す
                        If shisanhyoFormMeisaiRow.GyoRenban.Equals(creditMeisaiCounter) Then
                            '項目設定
                            report.Text("KamokuName2(" & creditMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuName)
                            report.Text("KamokuCode2(" & creditMeisaiCounter.ToString() & ")", shisanhyoFormMeisaiRow.KamokuCode)
                            ' 業種区分：一般、法人のみ出力
                            If TorihikiGyoCheck(shisanhyoFormMeisaiRow.HyoKbn, creditMeisaiCounter) Then
                                report.Text("ZenZandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.ZengetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                            Else
                                report.Text("ZenZandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.ZengetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                            End If
                            report.Text("KariKingaku2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KarikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            report.Text("KashiKingaku2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.KashikataHasseiGaku, "####,###,###,###", 16, Me.minusReplacement))
                            ' 今月残高出力に方針を変更　2010/02/03
                            If shisanhyoFormRow.ChohyoKbn.Equals(0) Then ' 精算表区分
                                ' 残高は金額のみ出力する。
                                If TorihikiGyoCheck(shisanhyoFormMeisaiRow.HyoKbn, creditMeisaiCounter) Then
                                    report.Text("Zandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                                Else
                                    report.Text("Zandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,##0", 19, Me.minusReplacement))
                                End If
                            Else
                                report.Text("Zandaka2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.TougetsuZandaka, "###,###,###,###,###", 19, Me.minusReplacement))
                            End If

                            ' この設定はレポートファイルで行う 2010/01/12
                            If 0 <= shisanhyoFormMeisaiRow.Kouseihi Then

                                '構成比が0の場合、「######.##」とする
                                If shisanhyoFormMeisaiRow.Kouseihi = 0 Then
                                    report.Text("Uriagehi2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "######.##", 9, Me.minusReplacement))
                                Else
                                    report.Text("Uriagehi2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
                                End If
                            Else
                                If Not outputStyleRow.ShisanhyoRedKouseihiKbn Then 'ShisanhyoRedKouseihiKbn(資金収支計算書赤文字構成比区分)にて出力する構成比の切り替え
                                    report.Text("Uriagehi2(" & creditMeisaiCounter.ToString() & ")", "------")
                                ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn Then
                                    report.Text("Uriagehi2(" & creditMeisaiCounter.ToString() & ")", RSetFormat(shisanhyoFormMeisaiRow.Kouseihi, "#####0.00", 9, Me.minusReplacement))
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

            ' An OutputSyugouKbn of 1 shows Label1_c1 and 0 hides it, while any other value leaves
            ' the layout's own visibility in place.
            If reportData.OutputSyugouKbn.Equals(1) Then
                report.Visible("Label1_c1", True)
            ElseIf reportData.OutputSyugouKbn.Equals(0) Then
                report.Visible("Label1_c1", False)
            End If

            ' The sticky-note text is written only when OutputTaiKbn is 1, so otherwise Fusen
            ' keeps whatever the layout holds.
            If reportData.OutputTaiKbn = 1 Then
                ' 付箋の設定
                report.Text("Fusen", shisanhyoFormRow.Fusen)
            End If

        Finally
            'ドキュメントクローズ
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' 総勘定元帳10にて業種区分をチェックしレイアウトの出力の可不可を判定する処理
    ''' </summary>
    ''' <returns>True(対象業種区分の条件と一致する場合)</returns>
    ''' <remarks>
    '''     2009/12/09 1業者1業種対応
    ''' </remarks>
    Private Function TorihikiGyoCheck(ByVal hyoKbn As Integer, ByVal gyoRenban As Integer) As Boolean
        ' This returns True only when UserContext.Komonsaki.Kubun is 0 and one of two cases holds:
        ' gyoshuKbn is "0" with hyoKbn 4 and slot 15, or gyoshuKbn is "1" with hyoKbn 3 and slot
        ' 62. Every other combination, including gyoshuKbn "2" or Nothing, gives False. For
        ' example, with Kubun 0 and gyoshuKbn "0", a call from the HyoKbn 4 loop at slot 15
        ' returns True, while the same call at slot 14 returns False.
        Dim ret As Boolean = False

        If Me.UserContext.Komonsaki.Kubun = 0 Then
            If GyoshuKbnIppan.Equals(Me.gyoshuKbn) Then   ' 一般
                If hyoKbn = 4 AndAlso gyoRenban = 15 Then   ' 対象レイアウト(積立預金仮勘定　積立預金仮払金 and 受領情報あり and ふるさと納税)
                    ret = True
                End If
            ElseIf GyoshuKbnIgyo.Equals(Me.gyoshuKbn) Then   ' 医療法人
                If hyoKbn = 3 AndAlso gyoRenban = 62 Then   ' 対象レイアウト(公益事業回転資金貸し付け)
                    ret = True
                End If
            End If

        End If

        Return ret
    End Function

End Class
