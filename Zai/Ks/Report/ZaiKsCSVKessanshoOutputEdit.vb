' Prints a settlement-statement report from CSV text held in the output info's Customize property,
' using one layout form per page with up to 61 detail rows. PrintReport walks the text record by
' record and uses GetOneLineData to rebuild five-field records whose quoted fields may contain
' commas or line breaks. Records keyed A, B, C1 and C2 set the data type and the header values,
' and all other records are detail rows written to numbered layout fields. PageInit opens and
' prepares each page and SetHeaderData fills in its header. OutputChukiNaiyo wraps long remark
' text and starts new pages on its own, sharing the row counter and the opened flag with the
' caller through ByRef parameters.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report.Engine.EditBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Windows.Forms


Public Class ZaiKsCSVKessanshoOutputEdit
    Inherits ZaiFwEditBase


    ''' <summary>
    ''' 1ページに印字可能な行数
    ''' </summary>
    ''' <remarks></remarks>
    Const maxOutputRowCount As Integer = 61

    ''' <summary>
    ''' 帳票編集処理
    ''' </summary>
    ''' <param name="report">帳票エンジンオブジェクト</param>
    ''' <param name="info">出力情報オブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)

        ' 計算書印字処理
        Call PrintReport(report, info)

    End Sub

    ''' <summary>
    ''' 計算書印字処理
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">出力情報オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)

        ' Each element is one physical line, and a record with a quoted line break spans several
        ' elements, which GetOneLineData joins back together.
        Dim outputData = Split(info.Customize, vbCrLf)

        'M_科目領域を取得
        Dim eTaxKanjoKamokuData = (New ZaiKsCSVKessanshoBusinessLogicGW).GetETaxKanjoKamokuData(UserContext)
        ' Keys are Industry, Category and Code joined with no separator, and they are matched
        ' later against a detail record's fifth field to decide whether it is a total account.
        Dim totalCategoryCodeList = New List(Of String)
        For Each row As Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.Select("IsTotal=True")
            totalCategoryCodeList.Add(row.Industry & row.Category & row.Code)
        Next

        '印字する行数
        Dim rowCount As Integer = 0

        ' index points at the physical line being read; GetOneLineData moves it to the last line a
        ' record used, and the end of the loop steps past that line.
        Dim index As Integer = 0

        '初回かどうか
        Dim isFirst = True
        Dim isFirstFromJigyoNendo = True
        Dim isFirstToJigyoNendo = True
        ' isFirstMArray stays true from an A record until the first detail record after it, which
        ' is never printed as a detail and can only supply the title.
        Dim isFirstMArray = False
        Dim dataType As String = String.Empty
        Dim header As New HeaderData
        Dim hasOpened = False

        '次ページに変わるかを判定
        Dim isNextPage As Boolean = False

        ' The last element of outputData is never read here, so text ending in CRLF, whose final
        ' element is empty, adds no record.
        Do While index < outputData.Length - 1
            Dim line = GetOneLineData(index, outputData)

            ' Records with fewer than five fields, such as blank lines or an unclosed quote at the
            ' end, are skipped, and the five-field indexes below depend on this.
            If line.Length < 5 Then
                index += 1
                Continue Do
            End If

            Select Case line(0).ToUpper
                Case "A"
                    '出力するデータタイプ
                    dataType = line(1).ToUpper
                    ' Setting isNextPage makes the check after this record close any open page, so
                    ' each new section starts on a fresh form.
                    isFirstMArray = True

                    'タイトル行が次の行なので
                    isNextPage = True

                ' Only the first B, C1 and C2 records count, so later sections reuse the header
                ' values already gathered.
                Case "B"
                    '顧問先の場合
                    If isFirst Then
                        header.KomonsakiName = line(1)
                        isFirst = False
                    End If

                Case "C1"
                    'From事業年度
                    If isFirstFromJigyoNendo Then
                        ' A value that is not a date leaves the period as it was but still marks
                        ' it as read.
                        If IsDate(line(1)) Then
                            header.FromJigyoNendo = New Framework.Library.DateUtil().ToJapaneseEra(CDate(line(1))).Text2
                        End If
                        isFirstFromJigyoNendo = False
                    End If

                Case "C2"
                    'To事業年度
                    If isFirstToJigyoNendo Then
                        If IsDate(line(1)) Then
                            header.ToJigyoNendo = New Framework.Library.DateUtil().ToJapaneseEra(CDate(line(1))).Text2
                        End If
                        isFirstToJigyoNendo = False
                    End If


                Case Else
                    '編集した帳票を開き、ヘッダーを印字する
                    If rowCount = 0 Then
                        ' rowCount 0 means no page is open; detail rows are numbered from 1, so a
                        ' value of 1 also marks the first row of a page, where the header is
                        ' written.
                        Call PageInit(report, info, hasOpened)
                        rowCount = 1
                    End If

                    ' A title is taken only when the first field has text and the other four are
                    ' blank.
                    If rowCount = 1 Then
                        'データの１行目にタイトルを確認する
                        If isFirstMArray AndAlso line(0).Length <> 0 AndAlso line(1).Trim.Length = 0 AndAlso line(2).Trim.Length = 0 AndAlso line(3).Trim.Length = 0 AndAlso line(4).Trim.Length = 0 Then
                            '一行目にタイトルが入っている場合は、ヘッダーにタイトルとして設定する
                            header.Title = line(0)
                        End If
                        ' Called at the first row of every page, so the header values gathered so
                        ' far appear on each page.
                        Call SetHeaderData(report, header, dataType)
                    End If

                    '読みだしたデータにより処理の流れが異なる
                    If isFirstMArray Then
                        ' The first record after an A record is used up here without being
                        ' printed, whether or not it held a title.
                        isFirstMArray = False

                    ElseIf dataType <> "NT" Then
                        ' ヘッダ付き明細帳票
                        '▼カテゴリは以下の処理を行う事で、ヘッダ部分で解り易く表示する
                        '   ・インデントをカテゴリレベル-2だけ下げる。
                        '   ・アンダーラインを表示する。


                        'M_科目領域の合計科目か判断する.
                        Dim isGokeiKamoku = totalCategoryCodeList.Contains(line(4))

                        ' The indent is two spaces for each level above 2 and is never negative:
                        ' level 4 gives 4 spaces, and level 1 or a non-numeric level gives none.
                        report.Text(String.Format("KamokuName{0:00}", rowCount), Space(If(IsNumeric(line(3)), Math.Max(CInt(line(3)) - 2, 0) * 2, 0)) & line(0))

                        ' The third field selects the row kind: 1 writes an amount, 2 writes
                        ' remark text, and any other value writes only the name.
                        Select Case line(2)
                            Case "1"
                                '★ 金額行の場合

                                '金額項目の合計なら「KingakuTotal##」、そうでないなら「Kingaku##」の項目を出力
                                If Not line(1).Trim.Equals(String.Empty) AndAlso IsNumeric(line(1)) Then
                                    ' Blank or non-numeric amounts stay unprinted; total accounts
                                    ' go to the KingakuTotal field instead of Kingaku.
                                    report.Text(String.Format("Kingaku{0}{1:00}", If(isGokeiKamoku, "Total", ""), rowCount), RSetFormat(CDec(line(1)), "###,###,###,###,##0", 19, True))
                                End If
                            Case "2"
                                '★ 摘要内容行の場合
                                report.Text(String.Format("ChukiNaiyo{0:00}", rowCount), line(1))

                        End Select

                        ' Set on every row so a line shows only under total accounts, on top of
                        ' PageInit hiding all of them.
                        report.Visible(String.Format("UnderLine{0:00}", rowCount), isGokeiKamoku) '線の表示/非表示切り替え
                        rowCount += 1

                    Else
                        '中起債データ
                        '▼カテゴリは以下の処理を行う事で、解り易く表示する
                        '   ・インデントをカテゴリレベル-2だけ下げる。

                        ' 中起債名（摘要内容は中起債名を基準に何行あってもよい）
                        report.Text(String.Format("ChukiName{0:00}", rowCount), Space(If(IsNumeric(line(3)), (CInt(line(3)) - 2) * 2, 0)) & line(0))

                        ' Total行かを判定し、Total行なら2行目は表示しない
                        If line(2) = "T" Then
                            '★ Total行の場合
                            rowCount += 1

                        ElseIf line(2) = "1" AndAlso IsNumeric(line(1)) Then
                            ' An amount in this branch is written to the remark field and uses
                            ' exactly one row.
                            report.Text(String.Format("ChukiNaiyo{0:00}", rowCount), RSetFormat(CDec(line(1)), "###,###,###,###,##0", 19, True))
                            rowCount += 1

                        Else
                            ' When the remark equals the name, the text to print comes from the
                            ' next record with that same name, which is then used up; otherwise
                            ' the remark itself is printed.
                            Dim str As String = line(1)

                            '中起債名が後続行（摘要内容行）と同じなら次の行を取得.
                            If line(0) = str Then
                                ' GetOneLineData moves nextLineIndex past any lines the next
                                ' record spans, so assigning it to index below skips that whole
                                ' record.
                                Dim nextLineIndex = index + 1

                                Dim nextLine As String()

                                If index <= outputData.Length - 1 Then
                                    nextLine = GetOneLineData(nextLineIndex, outputData)
                                End If

                                ' If the next record has another name or fewer than five fields,
                                ' only the name row is counted, and that record is read normally
                                ' on the next pass.
                                If nextLine.Length = 5 AndAlso nextLine(0) = line(0) Then
                                    'データがあれば次の摘要内容を出力する
                                    Call OutputChukiNaiyo(report, info, nextLine(1), header, dataType, rowCount, hasOpened)

                                    index = nextLineIndex
                                Else
                                    'もうデータがない場合
                                    rowCount += 1
                                End If

                            Else
                                ' OutputChukiNaiyo adds one to rowCount for each wrapped line and
                                ' may start a new page itself.
                                Call OutputChukiNaiyo(report, info, str, header, dataType, rowCount, hasOpened)
                            End If
                        End If
                    End If
            End Select

            ' Moves past the last physical line that this record used.
            index += 1

            ' A rowCount above 61 means the page is full: after row 61 is written the count is 62,
            ' the form closes, and the next detail opens a new page at row 1. If no page is open,
            ' only isNextPage is cleared.
            If rowCount > maxOutputRowCount OrElse isNextPage Then

                '印字行数上限を超えた場合
                If hasOpened Then
                    report.FormClose()
                    hasOpened = False
                    rowCount = 0
                End If

                isNextPage = False
            End If
        Loop


        ' Closes the last page, which stays open when the data ends before the page fills.
        If hasOpened Then
            report.FormClose()
            hasOpened = False
            rowCount = 0
        End If

    End Sub

    '次の改行が来るまでの1行分のデータを返す
    Private Function GetOneLineData(ByRef dataIndex As Integer, ByVal outputData As String()) As String()
        ' Builds one five-field record starting at dataIndex. A piece that opens with a double
        ' quote is held and joined to the pieces that follow it, using a comma within a line and
        ' CRLF across lines, until it also ends with a quote; the outer quotes are then removed.
        Dim resultList = New List(Of String)
        Dim previousStr As String = Nothing
        Do While dataIndex <= outputData.Length - 1
            Dim divStr() As String = Split(outputData(dataIndex), ",")

            For i As Integer = 0 To divStr.Length - 1
                If previousStr Is Nothing Then
                    previousStr = divStr(i)
                Else
                    If i = 0 Then
                        previousStr = previousStr & vbCrLf & divStr(i)
                    Else
                        previousStr = previousStr & "," & divStr(i)
                    End If
                End If

                ' Example: the lines N,"a,b and c",1,3,X give N, then the held text a,b CRLF c,
                ' then 1, 3 and X, which makes five fields.
                If Not previousStr.StartsWith("""") Then
                    resultList.Add(previousStr)
                    previousStr = Nothing
                ElseIf previousStr.StartsWith("""") AndAlso previousStr.EndsWith("""") AndAlso previousStr.Length > 1 Then
                    resultList.Add(previousStr.Substring(1, previousStr.Length - 2))
                    previousStr = Nothing
                End If
            Next

            ' This is checked only after a whole physical line, so a record ends where the line
            ' holding its fifth field ends, and dataIndex is left on that line.
            If resultList.Count = 5 Then
                '5カラムのデータが取れれば帰る
                Exit Do
            End If

            ' If five fields are never reached, reading continues to the end of the data and
            ' dataIndex ends at outputData.Length, which ends the caller's loop.
            dataIndex += 1

        Loop

        Return resultList.ToArray

    End Function

    ''' <summary>
    ''' 編集した帳票を開く
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">出力情報オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub PageInit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByRef hasOpened As Boolean)

        ' Opening sets hasOpened, which PrintReport and OutputChukiNaiyo check before each
        ' FormClose.
        report.FormOpen("ZaiKsCSVKessanshoOutputEdit", True)
        hasOpened = True

        '出力レイヤーを設定
        report.LayerSet("A,B,C")

        'ユーザー作成帳票ヘッダー部の印字
        Call DrawInfo(report, info, info.ClassName, "", 0, False)

        'ユーザー作成帳票ヘッダー部の印字位置変更
        Call PositionSetting(report, info, info.ClassName)

        '太文字に設定.(クエリによってベースラインの影響で太さが変わる為)
        Call SetBoldAll(report)


        ' Hides the underlines on all 61 rows so that only total rows marked later show one.
        For i = 1 To maxOutputRowCount
            report.Visible(String.Format("UnderLine{0:00}", i), False)
        Next

    End Sub




    ''' <summary>
    ''' ヘッダー部印字処理
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="header">ヘッダー部</param>
    ''' <remarks></remarks>
    Private Sub SetHeaderData(ByVal report As Framework.Report.Engine.EngineBase, ByVal header As HeaderData, ByVal dataType As String)


        ' Runs after PageInit on each page, using the values gathered before that page began.
        report.Text("Title", header.Title)
        report.Text("KomonsakiName", header.KomonsakiName)


        ' BS prints only the end of the period followed by 現在; PL, SC, SS, SE and SR print the
        ' range and show Tani; any other type prints the range with Tani hidden.
        Select Case dataType

            Case "BS"
                report.Visible("Tani", True)
                report.Text("JigyoNendo", header.ToJigyoNendo & "現在")

            Case "PL", "SC", "SS",
                 "SE", "SR"

                report.Visible("Tani", True)
                report.Text("JigyoNendo", String.Format("{0}～{1}", header.FromJigyoNendo, header.ToJigyoNendo))

            Case Else
                report.Visible("Tani", False)
                report.Text("JigyoNendo", String.Format("{0}～{1}", header.FromJigyoNendo, header.ToJigyoNendo))
        End Select

    End Sub

    ''' <summary>
    ''' Writes text over as many remark rows as it needs. rowIndex and hasOpened are the caller's
    ''' own variables, so its row count and page state carry on after the call returns.
    ''' </summary>
    Private Sub OutputChukiNaiyo(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem, ByVal value As String, ByVal header As HeaderData, ByVal dataType As String,
                                 ByRef rowIndex As Int32, ByRef hasOpened As Boolean)

        'まず、改行で分割.
        Dim valueArray As String() = Split(value, vbCrLf)
        Dim valueSplitted As String
        Dim cell As String

        For Each d As String In valueArray
            'その後、スペース位置で分割したものを行とする(表示幅は80ポイント)
            valueSplitted = d
            ' Each CRLF-separated part is split by ZaiFwUIUtil.StringDivide with a width of 80,
            ' and each piece takes one row.
            Dim StringArray As String() = ZaiFwUIUtil.StringDivide(valueSplitted, 80)

            For Each c As String In StringArray
                cell = c
                report.Text(String.Format("ChukiNaiyo{0:00}", rowIndex), cell)
                rowIndex += 1

                ' Example: with rowIndex 60 and three pieces, rows 60 and 61 are written, the page
                ' closes after row 61, a new page with its header opens, and the third piece goes
                ' on row 1.
                If rowIndex > maxOutputRowCount Then

                    '印字行数上限を超えた場合
                    If hasOpened Then
                        report.FormClose()
                        hasOpened = False

                        PageInit(report, info, hasOpened)
                        SetHeaderData(report, header, dataType)
                        rowIndex = 1                                                                         ' 印字行数カウンタのリセット

                    End If

                End If

            Next

        Next

    End Sub

#Region "内部構造体・配列"
    ''' <summary>
    ''' Holds the header values gathered from the B, C1 and C2 records and the title row; because it
    ''' is a structure, it is copied when passed ByVal to SetHeaderData and OutputChukiNaiyo.
    ''' </summary>
    Private Structure HeaderData
        Dim Title As String
        Dim KomonsakiName As String
        Dim FromJigyoNendo As String
        Dim ToJigyoNendo As String
    End Structure
#End Region
End Class
