' Fills one printed page layout for either the profit-and-loss statement or the manufacturing cost
' statement from a ZaiKsKessanshoResultData passed in through OutputInfo.Customize, choosing the
' statement by OutputShorikbn (21 or 51). ReportStart runs first: it casts that data into
' m_CustomInfo, counts the rows of the chosen dataset, and derives a row spacing through GetGyoKan
' so the rows spread over the available page height. DataInitialize binds the controls to field
' names. For each record, FetchData copies the row's fields into the m_ work fields, and
' Detail_Format then reads only those fields to place the account name, its brackets and the
' underlines. m_CustomInfo is shared by every later event, so ReportStart must run before any of
' them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Public Class ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

#Region "定数"
    ''' <summary>
    ''' Candidate row spacings returned by GetGyoKan: Lv1 and Lv2 for a sparse single page, Lv4 when
    ''' the last of several pages holds very few rows.
    ''' </summary>
    Private Const GyoKanLv1 As Single = 0.42
    Private Const GyoKanLv2 As Single = 0.29
    Private Const GyoKanLv3 As Single = 0.22
    Private Const GyoKanLv4 As Single = 0.21
    ''' <summary>
    ''' Compared with m_CustomInfo.OutputShorikbn; any other value leaves the row count at 0 and
    ''' sets no title.
    ''' </summary>
    Private Const OutputKbnSonneki As Integer = 21
    Private Const OutputKbnSeizoGenka As Integer = 51

    Private Const MainReportPageHeaderHeight As Single = 0.197!
    Private Const MainReportPageFooterHeight As Single = 0.197!

    Private Const HanKanhiHeight As Single = 0.83
    Private Const TanaOroshiHeight As Single = 0.64

    Private Const KintouWaritukeCount As Integer = 1        '均等割付対象フィールド数
    Private Const KintouWaritukeLength As Integer = 30      '均等割付対象範囲
    Private Const KintouWaritukeMinFontSize As Double = 5.0 '均等割付時の最小フォントサイズ

    ''' <summary>
    ''' Codes for the name bracket kind: "1", "2" and "3" pick the matching Kakko1_n/Kakko2_n pair;
    ''' "0" or any other value yields Nothing.
    ''' </summary>
    Private Const MeishoKakkoKbnZero As String = "0"
    Private Const MeishoKakkoKbnIti As String = "1"
    Private Const MeishoKakkoKbnNi As String = "2"
    Private Const MeishoKakkoKbnSan As String = "3"
    Private Const Kakko1_1 As String = "【"
    Private Const Kakko1_2 As String = "〔"
    Private Const Kakko1_3 As String = "（"
    Private Const Kakko2_1 As String = "】"
    Private Const Kakko2_2 As String = "〕"
    Private Const Kakko2_3 As String = "）"

    ''' <summary>
    ''' Values of the KasenKbnL/KasenKbnR fields: "1" is a single line under the amount, "2"
    ''' switches on the shared double line, and "0" shows neither.
    ''' </summary>
    Private Const ConstLine0 As String = "0"
    Private Const ConstLine1 As String = "1"
    Private Const ConstLine2 As String = "2"

    Private Const OutputTitle As String = "損益計算書"
    Private Const MidashiNumberingKbn As String = "0"

    Private Const OutputShuruiA4 As Integer = 0
    ''' <summary>
    ''' Shift_JIS byte limit that sends a name to KamokuNameL2 (up to 20 bytes) or KamokuNameL3 (21
    ''' bytes or more); with two bytes per full-width character, 10 characters fit L2 and 11 go to
    ''' L3.
    ''' </summary>
    Private Const KamokumeiByte20 As Integer = 20
    Private Const KamokumeiByte21 As Integer = 21

    ''' <summary>
    ''' A HaichiKbn of "R" moves the name and its brackets to the right-hand name column and blanks
    ''' every left-hand name.
    ''' </summary>
    Private Const HaichiKbnR As String = "R"
    Private Const NameOutPutPosLv0 As Integer = 0
#End Region

#Region "初期処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        BoldOutputPermit = False
    End Sub
#End Region

#Region "フィールド"
    Private m_CustomInfo As ZaiKsKessanshoResultData '印字モジュールにデータを引き渡す為のワーク
    Private m_NumberingKbn As String        '見出番号区分保存ワーク
    Private m_NameKakkoKbn As String        '名称括弧区分保存ワーク
    Private m_NameL As String  '名称L
    Private m_NameR As String  '名称R
    Private m_KasenL As String '科線L
    Private m_KasenR As String '科線R
    Private m_RowNumber As Integer = 0      '行数
    Private m_HaichiKbn As String           '配置区分
    Private m_NameOutPutPos As Integer      '名称出力位置

#End Region

#Region "イベント"
    ''' <summary>
    ''' レポート開始時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub_ReportStart(ByVal sender As Object, _
                                                     ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Stays 0 when OutputShorikbn is neither 21 nor 51, so GetGyoKan then sizes a page with no
        ' data rows.
        Dim datakensu As Integer
        Dim StartGyokan As Single
        '-----------------------------------------------------------
        ' レポート出力情報をデータクラスにキャストする
        ' ※バインダ単位の各項目(自治会名称とか)の出力変数なので
        '   DetailFormatとかのイベントでは、セットしない
        '-----------------------------------------------------------
        m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiKsKessanshoResultData) '損益計算書データ。

        ' The remark footer appears only for a P&L whose notes are not printed separately;
        ' GetGyoKan tests the same condition to reserve footer height, so the two tests must be
        ' changed together.
        If (m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False) _
            AndAlso (m_CustomInfo.OutputShorikbn = OutputKbnSonneki) Then
            Me.Biko.Value = Me.m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui
            Me.ReportFooter.Visible = True
        Else
            Me.Biko.Value = ""
            Me.ReportFooter.Visible = False
        End If

        '出力行数の取得
        If m_CustomInfo.OutputShorikbn = OutputKbnSonneki Then
            datakensu = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka.Count
        ElseIf m_CustomInfo.OutputShorikbn = OutputKbnSeizoGenka Then
            datakensu = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka.Count
        End If

        '行間
        StartGyokan = GetGyoKan(datakensu)

        ' All three sections get the same spacing; the value depends on the designed section
        ' heights, so it is computed before any of them is resized.
        SetSectionHeightAndArrangement(Me.GroupHeader1, StartGyokan)
        SetSectionHeightAndArrangement(Me.GroupHeader2, StartGyokan)
        SetSectionHeightAndArrangement(Me.Detail, StartGyokan)

        ' Justification has to be set up for each section that holds a justified field, here the
        ' title in the report header and the names in the detail.
        Me.JustifyFieldCount = KintouWaritukeCount
        Me.JustifyLength = KintouWaritukeLength
        '	均等化を行う対象を設定する値を初期化、それぞれのセクションに対して行う必要がある。
        Me.JustifyFieldInit(Me.ReportHeader)
        Me.JustifyFieldInit(Me.Detail)
    End Sub

    ''' <summary>
    ''' データ取得イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        Try
            ' These names must match the field names read in FetchData and supplied by the bound
            ' dataset.
            Me.Number.DataField = "Numbering"      ''帳票イベント「FetchData」で登録したフィールドを指定
            Me.KamokuNameL1.DataField = "NameL" ''帳票イベント「FetchData」で登録したフィールドを指定                
            Me.KamokuNameL2.DataField = "NameL" ''帳票イベント「FetchData」で登録したフィールドを指定
            Me.KamokuNameR.DataField = "NameR" ''帳票イベント「FetchData」で登録したフィールドを指定             
            Me.KingakuL.DataField = "ZandakaL" ''帳票イベント「FetchData」で登録したフィールドを指定             
            Me.KingakuR.DataField = "ZandakaR" ''帳票イベント「FetchData」で登録したフィールドを指定            
            Me.LineKingakuL_u.DataField = "KasenKbnL" ''帳票イベント「FetchData」で登録したフィールドを指定            
            Me.LineKingakuR_u.DataField = "KasenKbnR" ''帳票イベント「FetchData」で登録したフィールドを指定         
            Me.LineUnder_u.DataField = "KasenKbn" ''帳票イベント「FetchData」で登録したフィールドを指定
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' フェッチデータイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks>印字対象のデータをセットしていく。</remarks>
    Private Sub ZaiKsKessanshoKanjoPLSeizoGenkaOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' Caches the current record's values as strings (and the position as an integer) before
        ' that record's Detail.Format runs, so the format handler works on plain strings instead
        ' of raw field values.
        Try
            '見出番号区分初期化
            m_NumberingKbn = NullReplace.NStr(Me.Fields("TitleNumberingKbn").Value)

            'ワーク名称Ｌをデータセットに置き換え
            m_NameL = NullReplace.NStr(Me.Fields("NameL").Value)

            'ワーク名称Ｒをデータセットに置き換え
            m_NameR = NullReplace.NStr(Me.Fields("NameR").Value)

            '名称括弧区分初期化
            m_NameKakkoKbn = NullReplace.NStr(Me.Fields("NameKakkoKbn").Value)

            'ワーク科線Ｌをデータセットに置き換え
            m_KasenL = NullReplace.NStr(Me.Fields("KasenKbnL").Value)

            'ワーク科線Ｒをデータセットに置き換え
            m_KasenR = NullReplace.NStr(Me.Fields("KasenKbnR").Value)

            '配置区分初期化
            m_HaichiKbn = NullReplace.NStr(Me.Fields("HaichiKbn").Value)

            '名称出力位置
            m_NameOutPutPos = NullReplace.NInt(Me.Fields("NameOutPutPos").Value)
        Catch ex As Exception
            '例外が発生した時の処理
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' レポートヘッダー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        Try
            ' The base class's common header handling runs first, and the title and period are
            ' overwritten afterwards.
            ReportHeaderFormat(sender, e)

            '表題
            If m_CustomInfo.OutputShorikbn = OutputKbnSonneki Then
                Me.Title.Value = OutputTitle
            ElseIf m_CustomInfo.OutputShorikbn = OutputKbnSeizoGenka Then
                ' The manufacturing cost statement takes its title from the output style settings,
                ' not from the fixed title.
                Me.Title.Value = m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai
            End If

            '均等化
            JustifyFull(Me.Title, False, 5, 0, 0)


            '顧問先名称
            Me.KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

            '自事業年度
            Me.FromJigyoNendo.Value = "自 " & ChangeGannen(m_CustomInfo.FromNendo)

            '至事業年度
            Me.ToJigyoNendo.Value = "至 " & ChangeGannen(m_CustomInfo.ToNendo)
        Catch ex As Exception
            '例外が発生した時の処理
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' グループヘッダー２
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format
        Try

            ' The unit label is printed again with each GroupHeader2.
            Me.Tanni.Value = m_CustomInfo.Tanni '単位

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 詳細を印刷する
    ''' </summary>
    ''' <param name="sender">発送元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            'フォーマット共通処理
            Me.DetailFormat(sender, e)

            '科目名（標準）
            Me.KamokuNameL1.Value = String.Empty
            ' All left-hand name controls are blanked first, so a name from the previous row never
            ' stays visible.
            Me.KamokuNameL2.Value = String.Empty
            Me.KamokuNameL3.Value = String.Empty

            '見出番号区分が"0"以外、または名称出力位置が"0"の場合
            If (m_NumberingKbn.Equals(MidashiNumberingKbn) = False OrElse m_NameOutPutPos = NameOutPutPosLv0) Then
                '配置区分が"R"以外の場合
                If Not m_HaichiKbn.Equals(HaichiKbnR) Then
                    ' This test is the exact opposite of the one below, so every row not placed on
                    ' the right uses either L1 or the L2/L3 pair, never both.
                    Me.KamokuNameL1.Value = m_NameL
                End If
            End If

            '見出番号区分が"0"、名称出力位置が"0"以外の場合
            If m_NumberingKbn.Equals(MidashiNumberingKbn) = True AndAlso Not m_NameOutPutPos = NameOutPutPosLv0 Then
                '配置区分が"R"以外の場合
                If Not m_HaichiKbn.Equals(HaichiKbnR) Then
                    ' The two byte tests together cover every integer, so exactly one of L2 and L3
                    ' gets the name. For example, an 8-character full-width name is 16 bytes and
                    ' goes to L2.
                    If Me.GetByte(m_NameL) < KamokumeiByte21 Then
                        Me.KamokuNameL2.Value = m_NameL
                    ElseIf Me.GetByte(m_NameL) > KamokumeiByte20 Then
                        Me.KamokuNameL3.Value = m_NameL
                    End If
                End If
            End If
            ' The right-hand name is set on every row, whatever HaichiKbn holds.
            Me.KamokuNameR.Value = m_NameR

            '科目名の均等化
            Me.JustifyFull(Me.KamokuNameL1, True, 5, 0, 0)
            Me.JustifyFull(Me.KamokuNameL2, False, 5, 0, 0)
            Me.JustifyFull(Me.KamokuNameL3, True, 5, 0, 0)
            Me.JustifyFull(Me.KamokuNameR, True, 5, 0, 0)

            '科目名括弧（標準）
            Me.KamokuNameL1KakkoF.Value = String.Empty
            Me.KamokuNameL1KakkoR.Value = String.Empty
            '見出番号区分が"0"以外、または名称出力位置が"0"の場合
            If m_NumberingKbn.Equals(MidashiNumberingKbn) = False OrElse m_NameOutPutPos = NameOutPutPosLv0 Then
                '配置区分が"R"以外の場合
                If Not m_HaichiKbn.Equals(HaichiKbnR) Then
                    ' The L1 brackets follow the same placement conditions as the L1 name above.
                    Me.KamokuNameL1KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                    Me.KamokuNameL1KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                End If
            End If

            '科目名括弧（項目名+1文字目以降）
            Me.KamokuNameL2KakkoF.Value = String.Empty
            Me.KamokuNameL2KakkoR.Value = String.Empty
            Me.KamokuNameL3KakkoR.Value = String.Empty

            '見出番号区分が"0"、名称出力位置が"0"以外の場合
            If m_NumberingKbn.Equals(MidashiNumberingKbn) = True AndAlso Not m_NameOutPutPos = NameOutPutPosLv0 Then
                '配置区分が"R"以外の場合
                If Not m_HaichiKbn.Equals(HaichiKbnR) Then

                    ' The opening bracket always goes before L2, while the closing bracket follows
                    ' whichever of L2 or L3 received the name, again using the 20/21-byte split.
                    Me.KamokuNameL2KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                    If Me.GetByte(m_NameL) < KamokumeiByte21 Then
                        Me.KamokuNameL2KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                    ElseIf Me.GetByte(m_NameL) > KamokumeiByte20 Then
                        Me.KamokuNameL3KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                    End If
                End If
            End If

            '科目名括弧（対象）
            If m_HaichiKbn.Equals(HaichiKbnR) = True Then
                ' For right-placed rows the brackets go around KamokuNameR; for every other row
                ' they are cleared.
                Me.KamokuNameRKakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                Me.KamokuNameRKakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
            Else
                Me.KamokuNameRKakkoF.Value = String.Empty
                Me.KamokuNameRKakkoR.Value = String.Empty
            End If

            '金額Ｌ括弧（文字列初期化）
            Me.KingakuLKakkoF.Text = ""
            Me.KingakuLKakkoR.Text = ""
            '金額Ｒ括弧（文字列初期化）
            Me.KingakuRKakkoF.Text = ""
            Me.KingakuRKakkoR.Text = ""

            'ワーク金額Ｌ科線（表示制御））
            If m_KasenL.Equals(ConstLine1) Then
                ' Only "1" shows the single line under the left amount; "0" and "2" hide it, and
                ' "2" is drawn by LineUnder_u instead.
                Me.LineKingakuL_u.Visible = True 'あり
            Else '0なし2二重
                Me.LineKingakuL_u.Visible = False
            End If
            'ワーク金額Ｒ科線（表示制御））
            If m_KasenR.Equals(ConstLine1) Then
                Me.LineKingakuR_u.Visible = True 'あり
            Else '0なし2二重
                Me.LineKingakuR_u.Visible = False 'なし
            End If

            'ワーク科線（表示制御））
            If m_KasenL.Equals(ConstLine2) OrElse m_KasenR.Equals(ConstLine2) Then
                ' The double line is shared by both amounts, so a "2" on either side shows it.
                Me.LineUnder_u.Visible = True '二重
            Else '0なし1あり
                Me.LineUnder_u.Visible = False 'なし
            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 行間取得メソッド
    ''' </summary>
    ''' <param name="dataKensu">データ件数</param>
    ''' <returns>算出した行間</returns>
    ''' <remarks></remarks>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single
        ' Estimates, using the designed section heights, how the rows would paginate at the
        ' current detail height, and then picks a spacing from how full the last page is.
        Dim result As Single = 0.0

        Dim AllHeight As Single = 0.0
        Dim ValidArea As Single
        Dim KessanshoEdit As ZaiKsKessanshoOutputEdit = New ZaiKsKessanshoOutputEdit

        '出力可能な高さを算出します。
        AllHeight = KessanshoEdit.PageSettings.PaperWidth
        ' The usable height is the PaperWidth of a new ZaiKsKessanshoOutputEdit's page settings,
        ' minus the fixed page header and footer heights and the top and bottom margins.
        ValidArea = AllHeight - MainReportPageHeaderHeight - MainReportPageFooterHeight - KessanshoEdit.PageSettings.Margins.Top - KessanshoEdit.PageSettings.Margins.Bottom
        KessanshoEdit = Nothing

        '指定件数において行間 Lv3 をもった場合のセクション・データすべての高さを算出します。
        Dim LineLv3 As Single = Detail.Height + 0.0001!
        ' The header heights are counted on the first page only, because tmpHeight restarts at 0
        ' whenever a row overflows to a new page.
        Dim UseLineLv3AllHeight As Single = ReportHeader.Height + GroupHeader1.Height + GroupHeader2.Height 'データ以外で使用する高さ
        Dim footerHeight As Single = 0 ''レポートフッタエリア高さ
        ' This is the same condition that makes the report footer visible in ReportStart.
        If (m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False) _
            AndAlso (m_CustomInfo.OutputShorikbn = OutputKbnSonneki) Then
            footerHeight = Me.ReportFooter.Height
        End If
        Dim pageCount As Integer = 1
        Dim tmpHeight As Single = UseLineLv3AllHeight
        Dim i As Integer = 0

        ' Each row adds one detail height. A row that would cross ValidArea starts a new page, and
        ' that page begins with the row's own height.
        For i = 1 To dataKensu
            If ValidArea < (tmpHeight + LineLv3) Then
                pageCount += 1
                tmpHeight = 0
                tmpHeight += LineLv3
            Else
                tmpHeight += LineLv3
            End If
        Next

        'フッタとして使用する高さを加算

        If ValidArea < (tmpHeight + footerHeight) Then
            ' The footer cannot be split, so if it does not fit on the last page it is counted as
            ' an extra page on its own.
            pageCount += 1
            tmpHeight = 0
            tmpHeight += footerHeight
        Else
            tmpHeight += footerHeight
        End If

        '最後のページの行間設定
        If pageCount = 1 Then
            ' Single page example: with ValidArea 7.0, headers 1.0, LineLv3 0.2001, 10 rows and no
            ' footer, tmpHeight is 3.001. The data part 2.001 is at most 6.0*0.45=2.7, so the
            ' result is GyoKanLv1. A data part above 4.2 falls through to LineLv3.
            If (tmpHeight - UseLineLv3AllHeight) <= (ValidArea - UseLineLv3AllHeight) * 0.45 Then
                result = GyoKanLv1
            ElseIf (tmpHeight - UseLineLv3AllHeight) <= (ValidArea - UseLineLv3AllHeight) * 0.7 Then
                result = GyoKanLv2
            Else
                result = LineLv3
            End If
        ElseIf pageCount > 1 Then
            '複数ページの場合
            If tmpHeight <= LineLv3 * 2 Then
                ' With several pages, a last page holding at most two rows' height gets GyoKanLv4.
                ' Otherwise the detail height plus 0.0001 is returned.
                result = GyoKanLv4
            Else
                result = LineLv3
            End If
        End If

        Return result


    End Function
    Private Function ChangeGannen(ByVal text As String) As String
        ' Writes the first year of an era as 元年, for example "X 1年" becomes "X元年"; the match needs
        ' the leading space.
        Return text.Replace(" 1年", "元年")
    End Function

    ''' <summary>
    ''' 文字列のバイト数を求める
    ''' </summary>
    ''' <param name="stTarget"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer
        Dim result As Integer = 0

        If stTarget IsNot Nothing Then
            ' Counts bytes in Shift_JIS, so full-width characters count 2 and half-width ASCII
            ' counts 1. A Nothing string counts as 0.
            result = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
        End If

        Return result
    End Function

    ''' <summary>
    ''' 名称括弧区分に対応する括弧(左)を返す
    ''' </summary>
    ''' <param name="meishoKakkoKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String
        Dim result As String = Nothing

        ' Returns Nothing for "0" or an unknown code, and that empty value is placed in the
        ' bracket control.
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then
            result = Kakko1_1
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then
            result = Kakko1_2
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then
            result = Kakko1_3
        End If

        Return result
    End Function
    ''' <summary>
    ''' 名称括弧区分に対応する括弧(右)を返す
    ''' </summary>
    ''' <param name="meishoKakkoKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String
        Dim result As String = Nothing

        ' Uses the same codes as GetMeishoKakkoF, so each closing bracket matches the opening
        ' bracket chosen for the same row.
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then
            result = Kakko2_1
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then
            result = Kakko2_2
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then
            result = Kakko2_3
        End If

        Return result
    End Function

#End Region

End Class
