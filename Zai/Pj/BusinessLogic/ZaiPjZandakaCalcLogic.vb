' The class recalculates the month columns of one row in a project total-balance dataset, picking
' the row by department internal ID and GokeiNaibuID; the columns are KishuZandaka plus months 1
' to 13. ZandakaToHasseiCalc turns an entered Zandaka into that month's HasseiGaku and then calls
' HasseiToZandakaCalc, which splits or combines the Karikata/Kashikata amounts and rolls Zandaka
' forward to month 13. MiseiKojiShisyutsukinCalc sums a summary row and a set of source rows into
' the single row whose YosoKbn matches a given code. GetData, SelectData and WriteData hand
' loading and saving to data access classes. The calc methods change rows of the dataset passed in
' and return that same instance, or Nothing.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.3")> _
Public Class ZaiPjZandakaCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Values compared with inputStyle in HasseiToZandakaCalc. With "0" the Karikata/Kashikata
    ''' columns are the source and HasseiGaku is derived from them; any other value, "1" included,
    ''' treats HasseiGaku as the source and splits it into the two columns.
    ''' </summary>
    Private Const InputStyleTsukibetsu As String = "0"
    Private Const InputStyleRengetsu As String = "1"

    ''' <summary>
    ''' KariKashiKbn values that fix the sign direction. With "0", HasseiGaku is Karikata minus
    ''' Kashikata; with any other value it is the reverse.
    ''' </summary>
    Private Const KariKashiKbnKarikata As String = "0"
    Private Const KariKashiKbnKashikata As String = "1"

    ''' <summary>
    ''' Month index 0 addresses KishuZandaka instead of a numbered column. Month 1 is the first
    ''' month whose Zandaka is built on KishuZandaka.
    ''' </summary>
    Private Const TsukisuKisyu As Integer = 0
    Private Const Tsuki1 As Integer = 1

    Private Const KingakuClear As Decimal = 0

    ''' <summary>
    ''' Expects Zandaka for month tsukisu to be already entered. The method sets that month's
    ''' HasseiGaku to the difference from the previous balance, then calls HasseiToZandakaCalc in
    ''' InputStyleRengetsu mode. That call splits the new HasseiGaku into Karikata/Kashikata and
    ''' rebuilds Zandaka from tsukisu to 13 using the stored HasseiGaku of the later months.
    ''' </summary>
    Public Function ZandakaToHasseiCalc(ByVal userContext As UserContextData, _
                                        ByVal projectZandaka As CZaiProjectGokeiZandakaData, _
                                        ByVal bumonNaibuID As Integer, _
                                        ByVal kamokuNaibuID As Integer, _
                                        ByVal tsukisu As Integer) As CZaiProjectGokeiZandakaData

        '******************************************************************************
        'ex)   【保険料】 （相手勘定科目は、貸借を無視して加減算する）
        '      １）10月分の経理において、残高を指定した場合の発生額算出方法
        '        １０月の発生額 ＝ １０月の残高 － ９月の残高（9月が前受だった場合、その金額になっている）
        '
        '      ２）7月以降に予算なしが発生した想定し為発生額を入力した場合の、残高算出方法
        '        ７月の残高 ＝ 前月の残高(6月が前受だった場合、その金額になっている） ＋ ７月の発生額
        '******************************************************************************

        If tsukisu < 0 OrElse 13 < tsukisu Then
            ' Month 0 is the opening balance and 13 is the last month column, so anything outside
            ' 0 to 13 has no column to address.
            Throw New Pap05Exception("月数が0～13の範囲外です。")
        End If

        ' The filter is built by concatenating the integer IDs. Only the first match is used, so
        ' any further rows matching the same IDs are left unchanged.
        Dim selectRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow() = _
              projectZandaka.C_ZaiProjectGokeiZandaka.Select("BumonNaibuID = " & bumonNaibuID & _
                                                             " And GokeiNaibuID = " & kamokuNaibuID, _
                                                             "BumonNaibuID ASC")

        ' A missing row throws here, whereas MiseiKojiShisyutsukinCalc returns Nothing in the same
        ' situation.
        If selectRow.Length = 0 Then
            Throw New Pap05Exception("プロジェクト別勘定・合計残高テーブルから、部門内部ID・勘定科目IDのデータを抽出できませんでした。")
        End If

        ' For month 0 no HasseiGaku is changed, and the later call still rebuilds every Zandaka
        ' from month 1 onward.
        Select Case tsukisu
            Case TsukisuKisyu
                'データセットの初期値（ClearData呼び出し時）に、ゼロが設定されている為、処理は何もしない。
            Case Tsuki1
                '***期首残高からの計算***
                selectRow(0).HasseiGaku1 = NDec(selectRow(0).Zandaka1) - NDec(selectRow(0).KishuZandaka)
            ' Column names are built from the month number. Example: tsukisu 10 with Zandaka9 =
            ' 500 and Zandaka10 = 800 gives HasseiGaku10 = 300, and the following roll-forward
            ' rebuilds Zandaka10 as 500 + 300, the same 800.
            Case Else
                '***前月との残高差額***
                selectRow(0)("HasseiGaku" & tsukisu.ToString()) = NDec(selectRow(0)("Zandaka" & tsukisu.ToString())) - NDec(selectRow(0)("Zandaka" & (tsukisu - 1).ToString()))
        End Select

        '******************************************************************************
        'ex)   【保険料】 （相手勘定科目は、貸借を無視して加減算する）
        '        １０月の発生額 ＝ １０月の残高 － ９月の残高
        '******************************************************************************

        projectZandaka = HasseiToZandakaCalc(userContext, projectZandaka, bumonNaibuID, kamokuNaibuID, tsukisu, InputStyleRengetsu)

        ' The rows changed above belong to projectZandaka, so the caller receives its own dataset,
        ' updated.
        Return projectZandaka

    End Function

    ''' <summary>
    ''' Works in two steps. First it reconciles HasseiGaku with the Karikata/Kashikata columns for
    ''' month tsukisu, in the direction chosen by inputStyle. Then it rebuilds Zandaka for every
    ''' month from tsukisu (or 1) through 13 as a running sum starting at KishuZandaka.
    ''' </summary>
    Public Function HasseiToZandakaCalc(ByVal userContext As UserContextData, _
                                        ByVal projectZandaka As CZaiProjectGokeiZandakaData, _
                                        ByVal bumonNaibuID As Integer, _
                                        ByVal kamokuNaibuID As Integer, _
                                        ByVal tsukisu As Integer, _
                                        ByVal inputStyle As String) As CZaiProjectGokeiZandakaData

        '******************************************************************************
        'ex)   【流動資産】 （相手勘定科目は、貸借逆に加減算する）
        '        １０月の発生額 ＝ １０月の残高 ー ９月の残高 ・・・A
        '      【流動負債】を計算する場合には、AでなくBの計算式となります。
        '        １０月の発生額 ＝ ９月の残高 ー １０月の残高 ・・・B
        '******************************************************************************
        '残高入力方式 (inputStyle)
        '　"0":月別行動計算モード
        '　　　　　　　  期首,1月～13月合計が金額が入力されていることが条件
        '    "1":連月行動計算モード
        '　　　　　　　　期首が入力されていることが条件
        '******************************************************************************

        '***処理説明***
        '***ダミー月度が1以上の時***
        '①。指定月度が0の場合
        '　　　　行動計算、発生額計算を行い、残高0を(-1)へセットする
        '　　ただし、計算対象項目は借入金等とし、該当項目でない場合はスルーとする
        '②。その他の場合は、全項目対象とする

        '***ダミー月度が0の時***
        '更新月度0の方法（１～13月の残高を0にセットする）30秒/100件
        '更新月度1の方法（全残高をセットする）9秒/100件

        '更新月度0の方法（１～13月の残高を0にセットする）
        '１～13月　発生額 ← 金額
        '１ ～ 13月　残高　　 ← 計算
        '期首　　　　←　前期計算

        '更新月度1の方法（全残高をセットする）
        '１月　発生額　　 ← 金額
        '２～13月　発生額　　← 計算
        '１～13月　残高　　　← 計算
        '期首　　　　← 前期計算

        If tsukisu < 0 OrElse 13 < tsukisu Then
            ' The accepted range is 0 to 13, the same check as in ZandakaToHasseiCalc.
            Throw New Pap05Exception("月数が1～13の範囲外です。")
        End If

        ' Same single-row lookup as ZandakaToHasseiCalc; only the first match is updated.
        Dim selectRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow() = _
                projectZandaka.C_ZaiProjectGokeiZandaka.Select("BumonNaibuID = " & bumonNaibuID & _
                                                               " And GokeiNaibuID = " & kamokuNaibuID, _
                                                               "BumonNaibuID ASC")

        If selectRow.Length = 0 Then
            Throw New Pap05Exception("プロジェクト別勘定・合計残高テーブルから、部門内部ID・勘定科目IDのデータを抽出できませんでした。")
        End If

        ' Month 0 has no HasseiGaku or Karikata/Kashikata columns, so for it only the balance
        ' roll-forward from month 1 runs.
        If tsukisu <> TsukisuKisyu Then
            ' Example with Karikata 100 and Kashikata 30: KariKashiKbn "0" gives HasseiGaku 70,
            ' any other value gives -70.
            If inputStyle.Equals(InputStyleTsukibetsu) Then
                '月別入力方式の場合のみ、貸借が反対になる可能性あり。
                If selectRow(0).KariKashiKbn = KariKashiKbnKarikata Then
                    '相手勘定の貸借区分が、借方の場合
                    selectRow(0)("HasseiGaku" & tsukisu.ToString()) = NDec(selectRow(0)("KarikataHasseiGaku" & tsukisu.ToString())) - NDec(selectRow(0)("KashikataHasseiGaku" & tsukisu.ToString()))
                Else
                    '相手勘定の貸借区分が、貸方の場合
                    selectRow(0)("HasseiGaku" & tsukisu.ToString()) = NDec(selectRow(0)("KashikataHasseiGaku" & tsukisu.ToString())) - NDec(selectRow(0)("KarikataHasseiGaku" & tsukisu.ToString()))
                End If
            Else
                ' This is the reverse of the "0" branch: the signed HasseiGaku goes into exactly
                ' one column as a non-negative amount and the other column is zeroed. Example:
                ' KariKashiKbn "0" with HasseiGaku -50 gives Karikata 0 and Kashikata 50, and the
                ' "0" branch would rebuild -50 from these.
                If selectRow(0).KariKashiKbn = KariKashiKbnKarikata Then
                    '相手勘定の貸借区分が、借方の場合
                    If NDec(selectRow(0)("HasseiGaku" & tsukisu.ToString())) >= 0 Then
                        selectRow(0)("KarikataHasseiGaku" & tsukisu.ToString()) = NDec(selectRow(0)("HasseiGaku" & tsukisu.ToString()))
                        selectRow(0)("KashikataHasseiGaku" & tsukisu.ToString()) = 0
                    Else
                        selectRow(0)("KarikataHasseiGaku" & tsukisu.ToString()) = 0
                        ' Math.Abs keeps both columns non-negative; the sign is carried only by
                        ' which column is filled.
                        selectRow(0)("KashikataHasseiGaku" & tsukisu.ToString()) = Math.Abs(NDec(selectRow(0)("HasseiGaku" & tsukisu.ToString())))
                    End If
                Else
                    '相手勘定の貸借区分が、貸方の場合
                    If NDec(selectRow(0)("HasseiGaku" & tsukisu.ToString())) >= 0 Then
                        ' This side covers every KariKashiKbn other than "0". A positive amount
                        ' goes to Kashikata and a negative one to Karikata.
                        selectRow(0)("KarikataHasseiGaku" & tsukisu.ToString()) = 0
                        selectRow(0)("KashikataHasseiGaku" & tsukisu.ToString()) = NDec(selectRow(0)("HasseiGaku" & tsukisu.ToString()))
                    Else
                        selectRow(0)("KarikataHasseiGaku" & tsukisu.ToString()) = Math.Abs(NDec(selectRow(0)("HasseiGaku" & tsukisu.ToString())))
                        selectRow(0)("KashikataHasseiGaku" & tsukisu.ToString()) = 0
                    End If
                End If
            End If
        End If

        ' KishuZandaka is an input and is never recalculated, so a month-0 request starts the
        ' roll-forward at month 1.
        Dim calcTsukisu As Integer = tsukisu
        If tsukisu = TsukisuKisyu Then
            calcTsukisu = Tsuki1
        End If

        '***残高の設定***
        For index As Integer = CInt(calcTsukisu) To 13
            ' Example: KishuZandaka 1000, HasseiGaku1 200 and HasseiGaku2 -50 give Zandaka1 1200
            ' and Zandaka2 1150. Every month after the start is rebuilt, so changing one month's
            ' HasseiGaku shifts all later balances.
            If index = Tsuki1 Then
                selectRow(0)("Zandaka" & index.ToString()) = NDec(selectRow(0)("KishuZandaka")) + NDec(selectRow(0)("HasseiGaku" & index.ToString()))
            Else
                selectRow(0)("Zandaka" & index.ToString()) = NDec(selectRow(0)("Zandaka" & (index - 1).ToString())) + NDec(selectRow(0)("HasseiGaku" & index.ToString()))
            End If
        Next

        Return projectZandaka

    End Function

    ''' <summary>
    ''' Accumulates per-month totals, starting from the first row of miseiZanShukei. It then adds
    ''' the rows of the department with KamokuKbn 0 and YosoKbn beginning with rangeSeizogenka, and
    ''' writes the totals into the one row whose YosoKbn equals miseiKojiShisyutsukin. The month
    ''' range depends on kanseiDate. Nothing is returned whenever a precondition fails.
    ''' </summary>
    Public Function MiseiKojiShisyutsukinCalc(ByVal userContext As UserContextData, _
                                              ByVal projectZandaka As CZaiProjectGokeiZandakaData, _
                                              ByVal bumonNaibuID As Integer, _
                                              ByVal kamokuNaibuID As Integer, _
                                              ByVal kanseiDate As Date, _
                                              ByVal furikaeKbn As Boolean, _
                                              ByVal kanseiDateKessanKbn As Boolean, _
                                              ByVal tsukisu As Integer, _
                                              ByVal rangeSeizogenka As String, _
                                              ByVal miseiKojiShisyutsukin As String, _
                                              ByVal miseiZanShukei As CZaiProjectGokeiZandakaData) As CZaiProjectGokeiZandakaData

        '***処理説明***
        '***ダミー月度が1以上の時***
        '①。指定月度が0の場合
        '　　　　行動計算、発生額計算を行い、残高0を(-1)へセットする
        '　　ただし、計算対象項目は借入金等とし、該当項目でない場合はスルーとする
        '②。その他の場合は、全項目対象とする

        '***ダミー月度が0の時***
        '更新月度0の方法（１～13月の残高を0にセットする）30秒/100件
        '更新月度1の方法（全残高をセットする）9秒/100件

        '更新月度0の方法（１～13月の残高を0にセットする）
        '１～13月　発生額 ← 金額
        '１ ～ 13月　残高　　 ← 計算
        '期首　　　　←　前期計算

        '更新月度1の方法（全残高をセットする）
        '１月　発生額　　 ← 金額
        '２～13月　発生額　　← 計算
        '１～13月　残高　　　← 計算
        '期首　　　　← 前期計算

        If tsukisu < 0 OrElse 13 < tsukisu Then
            ' An out-of-range month returns Nothing instead of throwing, so callers must check the
            ' result.
            Return Nothing
        End If

        ' A kamokuNaibuID of -1 skips this existence check. The rows found here are used only for
        ' the check.
        If kamokuNaibuID <> -1 Then
            Dim selectRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow() = _
                    projectZandaka.C_ZaiProjectGokeiZandaka.Select("BumonNaibuID = " & bumonNaibuID & _
                                                                   "AND YosoKbn like '" & rangeSeizogenka & "%' AND GokeiNaibuID = " & kamokuNaibuID, _
                                                                   "BumonNaibuID ASC")

            If selectRow.Length = 0 Then
                Return Nothing
            End If
        End If

        ' dummyTsuki is the first month processed. dummyTsuki2 stays 99 unless an end month is
        ' fixed inside the fiscal year, and 99 disables both the start shift and the final month
        ' adjustment.
        Dim dummyTsuki As Integer = tsukisu
        Dim dummyTsuki2 As Integer = 99

        ' With furikaeKbn False nothing is calculated and the dataset is left unchanged.
        If Not furikaeKbn Then
            Return Nothing
        End If

        Dim tukisu As Integer
        ' tukisu is the last month processed. With no kanseiDate (MinValue), or a date after the
        ' fiscal year, processing runs to 13; a date before the year returns Nothing.
        If kanseiDate = DateTime.MinValue Then
            tukisu = 13
        Else
            If userContext.Komonsaki.FromJigyoNendo <= kanseiDate AndAlso kanseiDate <= userContext.Komonsaki.ToJigyoNendo Then
                If kanseiDateKessanKbn = False Then
                    Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic

                    Dim kanseiTuki As Integer = tsukisuCalcLogic.ConvertNengetsuToTsukisu(userContext, kanseiDate)

                    tukisu = kanseiTuki

                    dummyTsuki2 = kanseiTuki

                    ' Example: tsukisu 5 and a kanseiDate that converts to month 3 ends before the
                    ' start, so Nothing is returned.
                    If kanseiTuki < tsukisu Then
                        Return Nothing
                    End If
                Else
                    tukisu = 13
                    dummyTsuki2 = 13
                End If
            ElseIf userContext.Komonsaki.ToJigyoNendo < kanseiDate Then
                tukisu = 13
            Else
                Return Nothing
            End If
        End If

        ' arrMiseiHasseiGaku uses index 0 for KishuZandaka and 1 to 13 for Zandaka1 to 13. The
        ' Kari/Kashi arrays hold months 1 to 13 at indexes 0 to 12, so month m is stored at m - 1.
        Dim arrMiseiHasseiGaku As Decimal()
        Dim arrMiseiKari As Decimal()
        Dim arrMiseiKashi As Decimal()

        Dim selectRows As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow()

        ReDim arrMiseiHasseiGaku(13)
        ReDim arrMiseiKari(12)
        ReDim arrMiseiKashi(12)

        ' All months are seeded from the first summary row, but only the months in the processed
        ' range are written back later.
        For index As Integer = 0 To 13
            If index = 0 Then
                arrMiseiHasseiGaku(index) = NDec(miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows(0)("KishuZandaka"))
            Else
                arrMiseiHasseiGaku(index) = NDec(miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows(0)("Zandaka" & index.ToString()))
                arrMiseiKari(index - 1) = NDec(miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows(0)("KarikataHasseiGaku" & index.ToString()))
                arrMiseiKashi(index - 1) = NDec(miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows(0)("KashikataHasseiGaku" & index.ToString()))
            End If
        Next

        '***未済交付金(国)の発生額設定***
        selectRows = projectZandaka.C_ZaiProjectGokeiZandaka.Select("BumonNaibuID = " & bumonNaibuID & _
                                                                    "AND KamokuKbn = 0 AND YosoKbn like '" & rangeSeizogenka & "%'", _
                                                                    "BumonNaibuID ASC")

        ' If there are no source rows, the method returns before anything in the dataset is
        ' changed.
        If selectRows.Length = 0 Then
            Return Nothing
        End If

        ' When the end month is fixed, the start moves back one month so that the previous month's
        ' balance, read below as zen, is rebuilt too. Example: tsukisu 5 and kanseiTuki 7 process
        ' months 4 to 7, and tsukisu 1 also takes in KishuZandaka.
        If Not dummyTsuki2.Equals(99) Then
            If dummyTsuki > 0 Then
                dummyTsuki -= 1
            End If
        End If

        '資金前受金の取込み
        For Each selectRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow In selectRows
            ' Zandaka is added for SeifuKbn "P" and subtracted otherwise. The Karikata/Kashikata
            ' amounts are always added whatever SeifuKbn is.
            For index As Integer = CInt(dummyTsuki) To CInt(tukisu)
                If index <> TsukisuKisyu Then
                    If selectRow.SeifuKbn = "P" Then
                        arrMiseiHasseiGaku(index) += NDec(selectRow("Zandaka" & index.ToString()))
                    Else
                        arrMiseiHasseiGaku(index) += (NDec(selectRow("Zandaka" & index.ToString())) * -1)
                    End If

                    arrMiseiKari(index - 1) += NDec(selectRow("KarikataHasseiGaku" & index.ToString()))

                    arrMiseiKashi(index - 1) += NDec(selectRow("KashikataHasseiGaku" & index.ToString()))
                Else
                    If selectRow.SeifuKbn = "P" Then
                        arrMiseiHasseiGaku(0) += selectRow.KishuZandaka
                    Else
                        arrMiseiHasseiGaku(0) += (selectRow.KishuZandaka * -1)
                    End If

                End If
            Next
        Next

        selectRows = projectZandaka.C_ZaiProjectGokeiZandaka.Select("BumonNaibuID = " & bumonNaibuID & _
                                                                    "AND YosoKbn = '" & miseiKojiShisyutsukin & "'", _
                                                                    "BumonNaibuID ASC")

        ' Zero or several target rows return Nothing. At this point only the local arrays have
        ' been filled, so the dataset is unchanged.
        If selectRows.Length <> 1 Then
            Return Nothing
        End If

        ' Months are written in ascending order, so the previous Zandaka used for HasseiGaku is
        ' already the new value inside the range. Example: written Zandaka4 300 and Zandaka5 450
        ' give HasseiGaku5 150.
        For index As Integer = CInt(dummyTsuki) To CInt(tukisu)
            Select Case index
                Case TsukisuKisyu
                    selectRows(0).KishuZandaka = arrMiseiHasseiGaku(index)
                Case Else
                    selectRows(0)("Zandaka" & index.ToString()) = arrMiseiHasseiGaku(index)

                    If index = 1 Then
                        selectRows(0)("HasseiGaku" & index.ToString()) = NDec(selectRows(0)("Zandaka" & index.ToString())) - NDec(selectRows(0)("KishuZandaka"))
                    Else
                        selectRows(0)("HasseiGaku" & index.ToString()) = NDec(selectRows(0)("Zandaka" & index.ToString())) - NDec(selectRows(0)("Zandaka" & (index - 1).ToString()))
                    End If

                    selectRows(0)("KarikataHasseiGaku" & index.ToString()) = arrMiseiKari(index - 1)
                    selectRows(0)("KashikataHasseiGaku" & index.ToString()) = arrMiseiKashi(index - 1)

            End Select
        Next

        ' This adjustment runs only when the end month was fixed inside the fiscal year, and it
        ' rewrites only month tukisu.
        If Not dummyTsuki2.Equals(99) Then
            If tukisu > 0 Then

                ' The opposite-side totals are seeded crosswise, and then the absolute prior
                ' balance is added to one side; GoTo skips the Kashikata addition. Example:
                ' KariKashiKbn "0", Kari 100, Kashi 40, zen 500 gives Karikata 140, Kashikata 640
                ' and HasseiGaku -500.
                Dim kari As Decimal = arrMiseiKashi(tukisu - 1)
                Dim kashi As Decimal = arrMiseiKari(tukisu - 1)
                Dim zen As Decimal

                ' zen is the target row's balance before tukisu, and it reads the value written in
                ' the loop above.
                If tukisu = 1 Then
                    zen = NDec(selectRows(0)("KishuZandaka"))
                Else
                    zen = NDec(selectRows(0)("Zandaka" & (tukisu - 1).ToString()))
                End If

                If selectRows(0).KariKashiKbn.Equals(KariKashiKbnKarikata) AndAlso zen >= 0 Then
                    '借方
                ElseIf selectRows(0).KariKashiKbn.Equals(KariKashiKbnKashikata) AndAlso zen < 0 Then
                Else
                    kari += Math.Abs(zen)
                    GoTo Line1
                End If

                kashi += Math.Abs(zen)

Line1:

                selectRows(0)("KarikataHasseiGaku" & tukisu.ToString()) = (CDec(arrMiseiKari(tukisu - 1)) + kari)
                selectRows(0)("KashikataHasseiGaku" & tukisu.ToString()) = (CDec(arrMiseiKashi(tukisu - 1)) + kashi)

                Dim hasseigaku As Decimal

                If selectRows(0).KariKashiKbn.Equals(KariKashiKbnKarikata) Then
                    hasseigaku = NDec(selectRows(0)("KarikataHasseiGaku" & tukisu.ToString())) - NDec(selectRows(0)("KashikataHasseiGaku" & tukisu.ToString()))
                Else
                    hasseigaku = NDec(selectRows(0)("KashikataHasseiGaku" & tukisu.ToString())) - NDec(selectRows(0)("KarikataHasseiGaku" & tukisu.ToString()))
                End If

                selectRows(0)("HasseiGaku" & tukisu.ToString()) = hasseigaku
                ' Zandaka for tukisu is replaced by the summary row's value alone, and HasseiGaku
                ' is not derived again from it.
                selectRows(0)("Zandaka" & tukisu.ToString()) = NDec(miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows(0)("Zandaka" & tukisu.ToString()))

            End If
        End If

        Return projectZandaka

    End Function

    ''' <summary>
    ''' Loads project info together with two YosoKbn codes looked up under the keys
    ''' "RangeSeizogenka" and "MiseiKojiShisyutsukin". MiseiKojiShisyutsukinCalc takes values of
    ''' this kind as a prefix filter and as an exact YosoKbn match.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiPjZandakaResultData

        Dim retData As New ZaiPjZandakaResultData

        Dim projectDac As New ZaiProjectInfoDac

        retData.ProjectInfoData = projectDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim yosoKamokuDAC As New ZaiYosoShikibetsuDac
        Dim ds As DataSet

        ds = yosoKamokuDAC.SelectInfoByKamoku(userContext.JimushoID, "RangeSeizogenka", Nothing, Nothing, 0)
        ' Only the first returned row is read. If no rows come back, Rows(0) throws instead of
        ' producing an empty code.
        retData.RangeSeizogenka = ds.Tables("M_ZaiYosoShikibetsu").Rows(0)("YosoKbn").ToString()

        ds = yosoKamokuDAC.SelectInfoByKamoku(userContext.JimushoID, "MiseiKojiShisyutsukin", Nothing, Nothing, 0)
        retData.MiseiKojiShisyutsukin = ds.Tables("M_ZaiYosoShikibetsu").Rows(0)("YosoKbn").ToString()

        Return retData

    End Function

    ''' <summary>
    ''' All filters go unchanged to ZaiPjZandakaResultDac, with Nothing, Nothing and 0 as its last
    ''' three arguments.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData, _
                               ByVal kikbn As String, _
                               ByVal gokeiKamokuKbn As Boolean, _
                               ByVal kessanShiwake As Boolean, _
                               ByVal haifuFlg As Boolean, _
                               ByVal KansetsuhiMeisaiFlg As Boolean, _
                               ByVal fromBumonCode As String, _
                               ByVal toBumonCode As String) As CZaiProjectGokeiZandakaData

        Dim resultDac As New Pj.DataAccess.ZaiPjZandakaResultDac

        Return resultDac.SelectData(userContext, kikbn, gokeiKamokuKbn, kessanShiwake, haifuFlg, KansetsuhiMeisaiFlg, fromBumonCode, toBumonCode, Nothing, Nothing, 0)

    End Function

    ''' <summary>
    ''' Saves the dataset for the given department through ZaiPjZandakaResultDac, using the same
    ''' trailing Nothing, Nothing and 0 arguments.
    ''' </summary>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal bumonNaibuID As Integer, _
                         ByVal zaiProjectGokeiZandakaDS As CZaiProjectGokeiZandakaData)

        Dim resultDac As New Pj.DataAccess.ZaiPjZandakaResultDac

        resultDac.WriteData(userContext, bumonNaibuID, zaiProjectGokeiZandakaDS, Nothing, Nothing, 0)

    End Sub

End Class
