' Lays out the balance-sheet subreport of the settlement document. FetchData copies each row's
' table kind, long account name, bracket codes, heading-numbering code, underline code and name
' position into private fields, and the Format handlers of the group headers and the detail
' section then read those fields to choose titles, brackets and lines. ReportStart reads the
' custom result data from the output info and sizes the group headers using the line-spacing
' level, so the parent report must set SubReport2SetGyoKanLv before the report runs. For each row,
' the detail handler places the account name in one of four text boxes, chosen by numbering code,
' output position and Shift_JIS byte length, and puts the name brackets in the boxes that match.
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' Section report whose per-row state lives in private fields filled by FetchData; the
''' GroupHeader1, GroupHeader2 and Detail Format handlers depend on FetchData having run for the
''' current row first.
''' </summary>
Public Class ZaiKsKessanshoKanjoBSOutputEditSub2

    '=========================================================================================
    '= 定数定義
    '=========================================================================================
    '均等割付のための定数
    Private Const KintouWaritukeCount As Integer = 1            '1:均等
    ''' <summary>
    ''' Passed to the base class as JustifyLength in ReportStart, with JustifyFieldCount set from
    ''' the count of 1 above.
    ''' </summary>
    Private Const KintouWaritukeLength As Integer = 30          'Label長はちょっと大きめにとる
    ''' <summary>
    ''' Font size passed to every JustifyFull call in the detail handler.
    ''' </summary>
    Private Const KintouWaritukeFontSize As Single = 5

    ''' <summary>
    ''' Table kind codes read from HyoKbn: 1 selects the assets title, 2 liabilities and 3 net
    ''' assets in GroupHeader1.
    ''' </summary>
    Private Const KubunIti = 1
    Private Const KubunNi = 2
    Private Const KubunSan = 3
    '文字数制限 
    Private Const KamokumeiByte16 As Integer = 16
    ''' <summary>
    ''' Byte thresholds on the Shift_JIS length of the long account name; together they split names
    ''' into under 17, 17 to 20, and over 20 bytes.
    ''' </summary>
    Private Const KamokumeiByte17 As Integer = 17
    Private Const KamokumeiByte20 As Integer = 20
    Private Const KamokumeiByte21 As Integer = 21
    ''添え字用科目括弧区分定数
    Private Const MeishoKakkoKbnZero As String = "0"
    ''' <summary>
    ''' Name bracket codes: 1 gives 【】, 2 gives 〔〕, 3 gives （）; any other value gives no bracket.
    ''' </summary>
    Private Const MeishoKakkoKbnIti As String = "1"
    Private Const MeishoKakkoKbnNi As String = "2"
    Private Const MeishoKakkoKbnSan As String = "3"
    ''金額括弧区分定数
    Private Const KingakuKakkoKbnIti As String = "1"
    ''' <summary>
    ''' Amount bracket codes use the same characters per code as the name brackets; any other value
    ''' clears both amount bracket boxes.
    ''' </summary>
    Private Const KingakuKakkoKbnNi As String = "2"
    Private Const KingakuKakkoKbnSan As String = "3"
    ''下線区分定数
    Private Const KasenKbnNasi As String = "0"
    ''' <summary>
    ''' Underline codes: 0 hides the line, 1 shows it at normal weight, 2 shows it bold.
    ''' </summary>
    Private Const KasenKbnJissen As String = "1"
    Private Const KasenKbnFutosen As String = "2"

    Private Const NumberingZero As Integer = 0
    '科目名出力位置
    Private Const NameOutPutPosLv0 As Integer = 0

    '=========================================================================================
    '= 変数定義
    '=========================================================================================
    'フィールド
    Private m_CustomInfo As ZaiKsKessanshoResultData
    ''' <summary>
    ''' Per-row values, overwritten by FetchData for every record and read by the Format handlers
    ''' that follow it.
    ''' </summary>
    Private m_HyoKbn As Integer                 '表区分
    Private m_KamokumeiL As String              '科目名L
    Private m_MeishoKakkoKbn As String          '名称括弧区分
    ''' <summary>
    ''' Any non-zero value forces the name into the numbering column, whatever the name's length.
    ''' </summary>
    Private m_MidasiNumberingKbn As Integer     '見出し採番区分
    Private m_KingakuKakkoKbn As String         '金額括弧区分
    Private m_KasenKbnL As String               '下線区分L

    '科目名称出力位置
    Private m_NameOutPutPos As Integer

    '=========================================================================================
    '= プロパティ
    '=========================================================================================
    '行間レベル（親レポートから受け取る）
    Private m_GyoKanLv As Single
    ''' <summary>
    ''' Must be set before the report starts, since ReportStart passes it to the sizing of the three
    ''' group headers; Detail_Format1 also uses it for every row.
    ''' </summary>
    Public WriteOnly Property SubReport2SetGyoKanLv() As Single
        Set(ByVal value As Single)
            m_GyoKanLv = value
        End Set
    End Property

    '=========================================================================================
    '= コンストラクタ
    '=========================================================================================
    Public Sub New()
        InitializeComponent()
        BoldOutputPermit = False
    End Sub

    '=========================================================================================
    '= イベントメソッド
    '=========================================================================================

    ''' <summary>
    ''' レポート開始イベント
    ''' </summary>
    Private Sub ZaiKsKessanshoKanjoBSOutputEditSub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' DirectCast below throws if Customize holds another type; that exception, like any other
        ' here, is rethrown to the caller unchanged.
        Try

            'カスタム情報を取得
            m_CustomInfo = DirectCast(Me.OutputInfo.Customize, ZaiKsKessanshoResultData)

            '金額を出力する１つのTextBoxで金額～千円単位までを出力するので
            '金額領域を分割する
            '出力欄数を設定
            JustifyFieldCount = KintouWaritukeCount
            'Length設定
            JustifyLength = KintouWaritukeLength

            '金額出力項目を初期化
            JustifyFieldInit(Detail)

            'セクションの高さ等(自動行間)設定
            SetSectionHeightAndArrangement(GroupHeader1, m_GyoKanLv)
            SetSectionHeightAndArrangement(GroupHeader2, m_GyoKanLv)
            SetSectionHeightAndArrangement(GroupHeader3, m_GyoKanLv)
        Catch ex As Exception
            '呼び出し元へ通知
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' データ割り当てイベント
    ''' </summary>
    Private Sub ZaiKsKessanshoKanjoBSOutputEditSub2_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' Grouping GroupHeader1 on HyoKbn makes a new title section format each time the table
        ' kind changes between rows.
        Try

            'TextBox3「採番」にデータ割り当て
            Number.DataField = "Numbering"
            'TextBox13「金額」にデータ割り当て
            Kingaku.DataField = "ZandakaL"

            'GroupHeader1のGroupBy項目
            GroupHeader1.DataField = "HyoKbn"

        Catch ex As Exception
            '呼び出し元へ通知
            Throw
        End Try

    End Sub

    '------------------------------------------------------------------------------
    'GroupHeader1　イベント
    '------------------------------------------------------------------------------
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        '表区分が資産であれば「資産の部」表示
        If m_HyoKbn.Equals(KubunIti) Then
            '表示
            Title.Value = "資　産　の　部"
        ElseIf m_HyoKbn.Equals(KubunNi) Then
            '負債
            '表示
            Title.Value = "負　債　の　部"
        ElseIf m_HyoKbn.Equals(KubunSan) Then
            '純資産
            '表示
            Title.Value = "純　資　産　の　部"
        End If

    End Sub

    '表区分が純資産の場合は見出し行を表示しない
    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format

        ' Compares against the literal 3, the same value as KubunSan, so net-asset rows hide this
        ' header; Visible is set in both branches because the same section object is reused for
        ' every group.
        If Me.m_HyoKbn.Equals(3) Then
            Me.GroupHeader2.Visible = False
        Else
            Me.GroupHeader2.Visible = True
        End If

    End Sub

    '単位を表示する
    Private Sub GroupHeader3_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader3.Format

        ' Taken from the custom result data read in ReportStart, so every group shows the same
        ' unit.
        Tanni.Value = m_CustomInfo.Tanni

    End Sub

    '------------------------------------------------------------------------------
    '5)  Detail begin
    '------------------------------------------------------------------------------
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' The base DetailFormat runs first, before the name boxes are cleared and refilled below.
        Try

            'ベース処理はAR帳票共通設定をもとに行う
            DetailFormat(sender, e)

            '科目名の出力制御をする前にTextboxにセットされている文字列を消さないと「文字位置」が正しく計算できない
            'そのため、制御も兼ねて行頭で全てのTextboxに空文字をセットする
            '科目L初期化
            KamokuName1.Text = ""
            KamokuName2.Text = ""
            KamokuName3.Text = ""
            KamokuName4.Text = ""
            KamokuName1KakkoF.Text = ""
            KamokuName1KakkoR.Text = ""
            KamokuName2KakkoF.Text = ""
            KamokuName2KakkoR.Text = ""
            KamokuName3KakkoR.Text = ""
            KamokuName4KakkoF.Text = ""

            '---------------------------------------------------------------------------------------------
            '科目名の出力制御処理 
            ' 
            ' 1.見出し採番区分が0以外、または出力位置が0の場合は、
            ' 　科目名称を採番欄の位置(KamokuName1)へ表示する 
            ' 2.それ以外の場合は科目名のバイト数で出力位置を決める
            ' （１）16バイト以下の場合は(KamokuName2)に出力する
            ' （２）17バイト以上21バイト未満の場合は(KamokuName3)に出力する
            ' （３）21バイト以上の場合は(KamokuName4)に出力する
            '-----------------------------------------------------------------------------------------------
            If m_MidasiNumberingKbn <> 0 OrElse m_NameOutPutPos = NameOutPutPosLv0 Then
                '採番欄に出力する場合
                KamokuName1.Text = m_KamokumeiL
                ' A heading row with TitleNumberingKbn 1 goes here even if its name is 30 bytes
                ' long; so does any row whose NameOutPutPos is 0.
                JustifyFull(KamokuName1, True, KintouWaritukeFontSize, 0, 0)
            ElseIf GetByte(m_KamokumeiL) < KamokumeiByte17 Then
                'テキストボックスに出力（（２)欄へ）
                KamokuName2.Text = m_KamokumeiL
                ' Names under 17 Shift_JIS bytes land here; for example 現金, two full-width
                ' characters, counts as 4 bytes. An empty name counts as 0 bytes and also lands
                ' here with empty text.
                JustifyFull(KamokuName2, False, KintouWaritukeFontSize, 0, 0)
            ElseIf GetByte(m_KamokumeiL) > KamokumeiByte16 And GetByte(m_KamokumeiL) < KamokumeiByte21 Then
                'テキストボックスに出力（（３)欄へ）
                KamokuName3.Text = m_KamokumeiL
                ' Reached for 17 to 20 bytes; a name of nine full-width characters is 18 bytes and
                ' goes here.
                JustifyFull(KamokuName3, False, KintouWaritukeFontSize, 0, 0)
            ElseIf GetByte(m_KamokumeiL) > KamokumeiByte20 Then
                'テキストボックスに出力（（-1)欄へ）
                KamokuName4.Text = m_KamokumeiL
                ' Reached for more than 20 bytes, such as eleven full-width characters at 22
                ' bytes; the three length tests together cover every length, so exactly one box
                ' receives the name.
                JustifyFull(KamokuName4, True, KintouWaritukeFontSize, 0, 0)
            End If

            '科目の括弧L設定
            '採番欄に出力する場合は採番欄の括弧を出力する
            'それ以外の場合は科目名のバイト数に応じた位置に括弧を出力する
            If m_MidasiNumberingKbn <> 0 OrElse m_NameOutPutPos = NameOutPutPosLv0 Then
                ' In the numbering column both brackets sit around KamokuName1, regardless of name
                ' length.
                KamokuName1KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                KamokuName1KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
            Else
                '（２)、（３)の位置に出力する場合の開き括弧
                If GetByte(m_KamokumeiL) < KamokumeiByte21 Then
                    ' The opening bracket for both the under-17 and the 17-to-20 cases sits before
                    ' KamokuName2, so an 18-byte name with code 2 gets 〔 here and 〕 in
                    ' KamokuName3KakkoR.
                    KamokuName2KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                End If

                '（２)の位置に出力する場合の閉じ括弧
                If GetByte(m_KamokumeiL) < KamokumeiByte17 Then
                    ' The closing bracket goes beside KamokuName2 only when the name itself was
                    ' placed there.
                    KamokuName2KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
                End If
                '（３)、（-１)の位置に出力する場合の閉じ括弧
                If GetByte(m_KamokumeiL) > KamokumeiByte16 Then
                    ' The closing bracket for every name over 16 bytes sits after KamokuName3; a
                    ' 22-byte name therefore pairs this with the opening bracket in
                    ' KamokuName4KakkoF.
                    KamokuName3KakkoR.Text = GetMeishoKakkoR(m_MeishoKakkoKbn)
                End If

                '（-１)の位置に出力する場合の開き括弧
                If GetByte(m_KamokumeiL) > KamokumeiByte20 Then
                    KamokuName4KakkoF.Text = GetMeishoKakkoF(m_MeishoKakkoKbn)
                End If
            End If

            '金額L括弧
            If m_KingakuKakkoKbn.Equals(KingakuKakkoKbnIti) Then
                'TextBox15「金額 】」
                KingakuKakko1.Value = "【"
                KingakuKakko2.Value = "】"
            ElseIf m_KingakuKakkoKbn.Equals(KingakuKakkoKbnNi) Then
                'TextBox15「金額 】」
                KingakuKakko1.Value = "〔"
                KingakuKakko2.Value = "〕"
            ElseIf m_KingakuKakkoKbn.Equals(KingakuKakkoKbnSan) Then
                'TextBox15「金額 】」
                KingakuKakko1.Value = "（"
                KingakuKakko2.Value = "）"
            Else
                ' Any other code clears both boxes, so the previous row's amount brackets do not
                ' remain.
                KingakuKakko1.Value = ""
                KingakuKakko2.Value = ""
            End If

            '下線L区分制御
            If m_KasenKbnL.Equals(KasenKbnNasi) Then
                '下線なし
                LineUnder_u.Visible = False
            ElseIf m_KasenKbnL.Equals(KasenKbnJissen) Then
                '実線
                LineUnder_u.Visible = True
                ' Visibility and weight are both set here, because the line object is reused from
                ' the previous row, which may have been hidden or bold.
                SetLineWeight(LineUnder_u, LineWeight.lwNormal)
            ElseIf m_KasenKbnL.Equals(KasenKbnFutosen) Then
                '太線
                LineUnder_u.Visible = True
                SetLineWeight(LineUnder_u, LineWeight.lwBold)
            End If

            'セクションの高さ等(自動行間)設定
            SetSectionHeightAndArrangement(Detail, m_GyoKanLv)

        Catch ex As Exception
            '呼び出し元へ通知
            Throw
        End Try

    End Sub

    '------------------------------------------------------------------------------
    '6)  Detail end
    '------------------------------------------------------------------------------
    'データ取得
    Private Sub ZaiKsKessanshoKanjoBSOutputEditSub2_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        '1)  表区分
        m_HyoKbn = NullReplace.NInt(Me.Fields("HyoKbn").Value)
        '2)  科目名（長）
        m_KamokumeiL = NullReplace.NStr(Me.Fields("NameL").Value)
        '3)  名称括弧区分
        m_MeishoKakkoKbn = NullReplace.NStr(Me.Fields("NameKakkoKbn").Value)
        '4)  見出し採番区分
        m_MidasiNumberingKbn = NullReplace.NInt(Me.Fields("TitleNumberingKbn").Value)
        '5)  金額括弧区分
        m_KingakuKakkoKbn = NullReplace.NStr(Me.Fields("KingakuKakkoKbn").Value)
        '6)  下線区分（長）
        m_KasenKbnL = NullReplace.NStr(Me.Fields("KasenKbnL").Value)
        '科目名称出力位置
        m_NameOutPutPos = NullReplace.NInt(Me.Fields("NameOutPutPos").Value)

    End Sub

    '------------------------------------------------------------------------------------
    '= ロジックメソッド
    '------------------------------------------------------------------------------------

    ''' <summary>
    ''' バイト数取得
    ''' </summary>
    ''' <param name="stTarget"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer

        ' Nothing counts as zero bytes, which sends the name to the under-17 branch in the detail
        ' handler.
        If stTarget Is Nothing Then
            Return 0
        Else
            ' Counts bytes in Shift_JIS, where full-width characters take two bytes and half-width
            ' ASCII takes one, so 経費ABC is 4 + 3 = 7 bytes.
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
        End If

    End Function

    ''' <summary>
    ''' 名称括弧（開き）取得
    ''' </summary>
    ''' <param name="meishoKakkoKbn">名称括弧区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String

        ' Starts empty, so a code outside 1 to 3, including 0, returns no bracket.
        Dim retValue As String = ""

        ' meishoKakkoKbn must not be Nothing, since Equals is called on it.
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then
            retValue = "【"
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then
            retValue = "〔"
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then
            retValue = "（"
        End If

        Return retValue

    End Function

    ''' <summary>
    ''' 名称括弧（閉じ）取得
    ''' </summary>
    ''' <param name="meishoKakkoKbn">名称括弧区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String

        ' Mirrors GetMeishoKakkoF with the closing characters, so each code yields a matched pair:
        ' 1 gives 】, 2 gives 〕 and 3 gives ）.
        Dim retValue As String = ""

        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then
            retValue = "】"
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then
            retValue = "〕"
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then
            retValue = "）"
        End If

        Return retValue

    End Function

End Class
