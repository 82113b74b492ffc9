' Prints one block per code in the DataSource list, and each block hands a different row array
' from the parent report to a nested subreport. ReportStart copies the row arrays and a heading
' from the parent and resets the position counter. FetchData reports the end of data once the
' counter reaches the list length. Detail_Format reads the code at the counter, picks the matching
' array, fills each row's TitleName, advances the counter and sets the flags. The counter moves
' only in Detail_Format, so FetchData depends on exactly one Format per fetched record.
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<ClassVersion("1.3.0")>
Partial Public Class ZaiGtKanjoshikiShisanhyoOutputEditSubL
    Inherits Global.Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    ''' <summary>
    ''' List of section codes taken from DataSource in ReportStart; each entry produces one detail
    ''' section and chooses which row array is printed.
    ''' </summary>
    Dim cntData As New ArrayList
    ''' <summary>
    ''' Index of the current code in cntData; it is set to 0 in ReportStart, rises by one in each
    ''' Detail_Format, and ends the data when it equals cntData.Count.
    ''' </summary>
    Dim i As Integer = 0

    ''' <summary>
    ''' Array chosen for the current detail and bound to the nested subreport at the end of
    ''' Detail_Format.
    ''' </summary>
    Dim setShisanhyoHakushiMeisaiRow() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow() As C_ZaiShisanhyoHakushiMeisaiRow

    ''' <summary>
    ''' Arrays picked by codes 1, 3 and 4 in Detail_Format, printed with account-section titles.
    ''' </summary>
    Dim shisanhyoHakushiMeisaiRow1() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow2() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow201() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow202() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow3() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow4() As C_ZaiShisanhyoHakushiMeisaiRow

    ''' <summary>
    ''' Arrays picked by codes 101 to 110 in that order, printed with breakdown titles.
    ''' </summary>
    Dim shisanhyoHakushiMeisaiRow011() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow012() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow013() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow014() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow015() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow016() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow017() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow018() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow019() As C_ZaiShisanhyoHakushiMeisaiRow
    Dim shisanhyoHakushiMeisaiRow020() As C_ZaiShisanhyoHakushiMeisaiRow

    ''' <summary>
    ''' Heading copied from the parent; it becomes TitleName for breakdown rows whose UchiwakeNumber
    ''' is 10.
    ''' </summary>
    Dim shosaiSeizogenkaHyodai As String
    ''' <summary>
    ''' True while the current code is between 101 and 110; it selects breakdown titles instead of
    ''' account-section titles.
    ''' </summary>
    Public uchiwakeFlag As Boolean = False

    'ページ先頭フラグ
    Public pageStartFlag As Boolean

    '内訳名白塗区分
    Public blankOutputKbn As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSubL_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        '**************************************************
        '* 【処理概要】
        '*    起動処理
        '*
        '* 【返送値】
        '*
        '**************************************************
        Const cMethodNm As String = "ZaiGtKanjoshikiShisanhyoOutputEditSubL_ReportStart"
        Dim cFree As ZaiGtKanjoshikiShisanhyoOutputEdit

        ' A new nested report is created at each start and attached to the SubReport control;
        ' Detail_Format later swaps only its DataSource.
        Dim objSubReport As New ZaiGtKanjoshikiShisanhyoOutputEditSub
        objSubReport.UserContext = UserContext
        objSubReport.Script = ""
        SubReport.Report = objSubReport

        ' ParentReport must be a ZaiGtKanjoshikiShisanhyoOutputEdit or CType throws; every array
        ' and the heading below are read from it.
        cFree = CType(ParentReport, ZaiGtKanjoshikiShisanhyoOutputEdit)

        '-----------------------------------------------------------------------------------------------
        'データを設定
        '-----------------------------------------------------------------------------------------------
        cntData = DataSource

        ' Arrays are assigned by reference, so the TitleName edits in Detail_Format change the
        ' parent's arrays as well.
        shisanhyoHakushiMeisaiRow = cFree.shisanhyoHakushiMeisaiRow
        shisanhyoHakushiMeisaiRow1 = cFree.shisanhyoHakushiMeisaiRow1
        shisanhyoHakushiMeisaiRow2 = cFree.shisanhyoHakushiMeisaiRow2
        shisanhyoHakushiMeisaiRow201 = cFree.shisanhyoHakushiMeisaiRow201
        shisanhyoHakushiMeisaiRow202 = cFree.shisanhyoHakushiMeisaiRow202
        shisanhyoHakushiMeisaiRow3 = cFree.shisanhyoHakushiMeisaiRow3
        shisanhyoHakushiMeisaiRow4 = cFree.shisanhyoHakushiMeisaiRow4

        shisanhyoHakushiMeisaiRow011 = cFree.shisanhyoHakushiMeisaiRow011
        shisanhyoHakushiMeisaiRow012 = cFree.shisanhyoHakushiMeisaiRow012
        shisanhyoHakushiMeisaiRow013 = cFree.shisanhyoHakushiMeisaiRow013
        shisanhyoHakushiMeisaiRow014 = cFree.shisanhyoHakushiMeisaiRow014
        shisanhyoHakushiMeisaiRow015 = cFree.shisanhyoHakushiMeisaiRow015
        shisanhyoHakushiMeisaiRow016 = cFree.shisanhyoHakushiMeisaiRow016
        shisanhyoHakushiMeisaiRow017 = cFree.shisanhyoHakushiMeisaiRow017
        shisanhyoHakushiMeisaiRow018 = cFree.shisanhyoHakushiMeisaiRow018
        shisanhyoHakushiMeisaiRow019 = cFree.shisanhyoHakushiMeisaiRow019
        shisanhyoHakushiMeisaiRow020 = cFree.shisanhyoHakushiMeisaiRow020

        shosaiSeizogenkaHyodai = cFree.shosaiSeizogenkaHyodai

        'データ設定
        i = 0
        ' Marks the first detail; Detail_Format clears it from the second record onward.
        pageStartFlag = True

    End Sub

    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSubL_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        '**************************************************
        '* 【処理概要】
        '*    データ群検索処理
        '*
        '* 【返送値】
        '*  True : 次のレコードがある/False：次のレコードがない
        '*
        '**************************************************
        Const cMethodNm As String = "ZaiGtKanjoshikiShisanhyoOutputEditSubL_FetchData"

        ' With three codes, the fetches at i = 0, 1 and 2 return a record, and the fetch at i = 3
        ' ends the report.
        If i = cntData.Count Then
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '**************************************************
        '* 【処理概要】
        '*    セクション出力処理
        '*
        '* 【返送値】
        '*
        '**************************************************
        Const cMethodNm As String = "Detail_Format"
        Dim cntSetL As Integer

        'データセット
        If cntData.Count = 0 Then
            ' With no codes, the nested report still receives the base array, but the detail
            ' section is hidden.
            SubReport.Report.DataSource = shisanhyoHakushiMeisaiRow
            Detail.Visible = False
            Exit Sub
        Else
            Detail.Visible = True
        End If


        ' The code at i selects both the array and the title mode; any code outside 1, 3, 4 and
        ' 101 to 110 leaves both as the previous record set them.
        Select Case NullReplace.NInt(cntData(i))
            Case 1
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow1
                uchiwakeFlag = False
            Case 3
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow3
                uchiwakeFlag = False
            Case 4
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow4
                uchiwakeFlag = False

            Case 101
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow011
                uchiwakeFlag = True
            Case 102
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow012
                uchiwakeFlag = True
            Case 103
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow013
                uchiwakeFlag = True
            Case 104
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow014
                uchiwakeFlag = True
            Case 105
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow015
                uchiwakeFlag = True
            Case 106
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow016
                uchiwakeFlag = True
            Case 107
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow017
                uchiwakeFlag = True
            Case 108
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow018
                uchiwakeFlag = True
            Case 109
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow019
                uchiwakeFlag = True
            Case 110
                setShisanhyoHakushiMeisaiRow = shisanhyoHakushiMeisaiRow020
                uchiwakeFlag = True
        End Select

        If uchiwakeFlag = True Then
            '-----------------------------------------------------------------------------------------------
            '内訳の場合には内訳表題をタイトルにそれ以外は各部の表題をタイトルにする
            '-----------------------------------------------------------------------------------------------
            For cntSetL = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                With setShisanhyoHakushiMeisaiRow(cntSetL)

                    ' Breakdown number 10 takes the parent's heading; every other breakdown uses
                    ' its own UchiwakeHyodai.
                    If .UchiwakeNumber = 10 Then
                        .TitleName = shosaiSeizogenkaHyodai
                    Else
                        .TitleName = setShisanhyoHakushiMeisaiRow(cntSetL).UchiwakeHyodai
                    End If

                End With
            Next
        Else
            '-----------------------------------------------------------------------------------------------
            '勘定科目
            '-----------------------------------------------------------------------------------------------
            For cntSetL = 0 To setShisanhyoHakushiMeisaiRow.Length - 1
                With setShisanhyoHakushiMeisaiRow(cntSetL)
                    ' HyoKbn 1 gets the assets title, and HyoKbn 2 gets the liabilities or net
                    ' assets title according to FusaiJunshisanKbn; HyoKbn 3 or 4, and
                    ' FusaiJunshisanKbn values other than 1 and 2, keep whatever TitleName the row
                    ' already holds.
                    Select Case .HyoKbn
                        Case 1
                            .TitleName = "資 産 の 部"
                        Case 2
                            If .FusaiJunshisanKbn = 1 Then
                                .TitleName = "負 債 の 部"
                            ElseIf .FusaiJunshisanKbn = 2 Then
                                .TitleName = "純 資 産 の 部"
                            End If
                        Case 3
                            'なにもなし
                        Case 4
                            'なにもなし
                    End Select
                End With
            Next
        End If


        ' At this point i still holds the current record's index, so the flag stays True only for
        ' the first record.
        If i <> 0 Then
            pageStartFlag = False
        End If


        'データセット件数
        i = i + 1

        ' Looks at the next code after the increment, and the i < Count check keeps the index in
        ' range; with codes {1, 101, 102}, the first two records set blankOutputKbn True and the
        ' last sets it False.
        If i < cntData.Count AndAlso CInt(cntData(i)) >= 101 AndAlso CInt(cntData(i)) <= 110 Then
            blankOutputKbn = True
        Else
            blankOutputKbn = False
        End If

        ' Binding comes after the titles are filled, so the nested report prints the edited rows.
        SubReport.Report.DataSource = setShisanhyoHakushiMeisaiRow

    End Sub

    ''' <summary>
    ''' Performs no work; the counter and flags are reset only in ReportStart.
    ''' </summary>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditSubL_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        '**************************************************
        '* 【処理概要】
        '*    終了処理
        '*
        '* 【返送値】
        '*
        '**************************************************
        Const cMethodNm As String = "ZaiGtKanjoshikiShisanhyoOutputEditSubL_ReportEnd"

    End Sub
End Class
