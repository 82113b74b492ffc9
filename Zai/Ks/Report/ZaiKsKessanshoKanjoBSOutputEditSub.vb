''' <summary>
''' Lays out the balance-sheet page of the settlement report: a header with the title, client name
''' and as-of text, two side-by-side detail subreports, and a footer subreport of notes. ReportStart
''' must run first, because it loads the shared customization data into m_CustomInfo, which the
''' header and detail handlers then read. Detail_Format gives the ShisanDs rows to the left
''' subreport and the FusaiJunshisanDs rows to the right one. Both subreports get the same row
''' spacing, which GyouKanCell derives by simulating how the rows and notes fill pages. When the
''' output style sets the separate-notes flag, the footer is hidden instead of filled.
''' </summary>
Public Class ZaiKsKessanshoKanjoBSOutputEditSub
    Inherits Fw.Report.ZaiFwAREditBase

#Region " 宣言エリア "
    '-----------------------------------------------------------------------
    '　ユーザー定義定数
    '-----------------------------------------------------------------------
    Const MainReportPageHeaderHeight As Single = 0.197 'インチ (変更不可 個別設定項目は ioZaiBsBasseProcshとの関係で自由度に制限を伴う）
    Const MainReportPageFooterHeight As Single = 0.197 'インチ (変更不可 個別設定項目は ioZaiBsBasseProcshとの関係で自由度に制限を伴う) 
    ''' <summary>
    ''' Row-spacing values in inches that GyouKanCell can return: Lv1 and Lv2 for a single page with
    ''' much or some free space, and Lv4 for a last page holding at most two rows.
    ''' </summary>
    Const GyoKanLv1 As Single = 0.41 'インチ 
    Const GyoKanLv2 As Single = 0.28 'インチ
    Const GyoKanLv3 As Single = 0.22 'インチ
    Const GyoKanLv4 As Single = 0.208 'インチ 
    '-----------------------------------------------------------------------
    '　ユーザー定義変数
    '-----------------------------------------------------------------------
    Dim m_CustomInfo As Data.ZaiKsKessanshoResultData
    ''' <summary>
    ''' Justify settings: ReportStart sets one justified field with a target length of 30, and
    ''' ReportHeader_Format draws the title at font size 5.
    ''' </summary>
    Const KintouWaritukeCount As Integer = 1 '均等割り付けセル数
    Const KintouWaritukeLength As Integer = 30 '均等割り付けする相手の長さ
    Const KintouWaritukeFontSize As Single = 5 '均等割り付けする文字の大きさ

#End Region

#Region " Windows フォーム デザイナで生成されたコード "


    Public Sub New()
        MyBase.New()

        InitializeComponent()

        'MainReportとの接続インターフェースを初期化
        '[この機能は利用しない]
        BoldOutputPermit = False '太字で印字する権利を持たない

    End Sub

#End Region

#Region " イベント処理 "

    Private Sub ZaiKsKessanshoKanjoBSOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        Try
            '情報データを取得
            m_CustomInfo = Me.OutputInfo.Customize

            '均等割付のためのサイズ、文字サイズの設定
            Me.JustifyFieldCount = KintouWaritukeCount
            Me.JustifyLength = KintouWaritukeLength
            Me.JustifyFieldInit(Me.ReportHeader)

        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ReportHeader.Format

        Try
            '親クラスｰレポートヘッダーのイベントをコール
            ReportHeaderFormat(sender, e)

            Me.Title.Value = "貸借対照表"
            Me.JustifyFull(Me.Title, False, KintouWaritukeFontSize, 0.0, 0.0)

            '表紙の先名を表示
            Me.KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

            'ヘッダー部に現在日が入る場合
            Me.Genzaibi.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Try
            'サブレポート（左上）起動
            Dim SubReportLeftUpperData As ZaiKsKessanshoKanjoBSOutputEditSub2 = New ZaiKsKessanshoKanjoBSOutputEditSub2
            'サブレポート（右上）起動
            Dim SubReportRightUpperData As ZaiKsKessanshoKanjoBSOutputEditSub2 = New ZaiKsKessanshoKanjoBSOutputEditSub2

            'サブレポート（左上）基本構図作成
            SubReportLeftUpperData.UserContext = Me.UserContext
            SubReportLeftUpperData.DataSource = m_CustomInfo.ShisanDs.C_ZaiKessanshoZandaka
            SubReportLeftUpperData.OutputInfo.Customize = m_CustomInfo

            SubReportRightUpperData.UserContext = Me.UserContext
            SubReportRightUpperData.DataSource = m_CustomInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka
            SubReportRightUpperData.OutputInfo.Customize = m_CustomInfo

            ' Spacing is computed from the left side's row count only, and the same value goes to
            ' the right subreport, keeping both columns at one pitch.
            Dim GyouCount As Integer = m_CustomInfo.ShisanDs.C_ZaiKessanshoZandaka.Count
            Dim iGyoKanLv As Single = GyouKanCell(GyouCount)

            'レコード件数分の行間セルを作成する
            SubReportLeftUpperData.SubReport2SetGyoKanLv = iGyoKanLv
            SubReportRightUpperData.SubReport2SetGyoKanLv = iGyoKanLv

            SubReportLeftUpperData.Script = ""
            SubReportRightUpperData.Script = ""

            SubReportL.Report = SubReportLeftUpperData
            SubReportR.Report = SubReportRightUpperData

            '決算書_注記別紙_(整理番号13)は対象外
            If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then

                'DOWN存在チェック START

                If m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count = 0 Then
                    '(注記)の存在チェック
                    Me.lblChui.Visible = False
                Else
                    Me.lblChui.Visible = True
                    ' Cast to DataTable so Select can be used: the label is left-aligned if any
                    ' note has a nonzero KyakuchuKanjoToukiKingaku, and centred when every amount
                    ' is zero.
                    If CType(m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu, DataTable).Select("KyakuchuKanjoToukiKingaku <> 0").Length > 0 Then
                        Me.lblChui.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Left
                    Else
                        Me.lblChui.Alignment = GrapeCity.ActiveReports.Document.Section.TextAlignment.Center
                    End If

                End If


                'DOWN存在チェック END

                'レポート フッター エリアのサブレポート（左下）部を作成
                Dim SubReportLeftDownData As ZaiKsKessanshoKanjoBSOutputEditSub3 = New ZaiKsKessanshoKanjoBSOutputEditSub3

                SubReportLeftDownData.UserContext = Me.UserContext
                SubReportLeftDownData.DataSource = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu
                SubReportLeftDownData.OutputInfo.Customize = m_CustomInfo

                SubReportLeftDownData.Script = ""

                SubReportU.Report = SubReportLeftDownData

            Else '「決算書_注記別紙_(整理番号13)のとき、レポートフッターを出力しない」
                '全て別紙として用意されるので出力しない
                Me.ReportFooter.Visible = False

            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

#Region " 作成関数"
    ''' <summary>
    ''' Returns the detail row spacing by walking the rows and then the notes over pages of height
    ''' HanteiHyouzi, counting pages in RecordCount and the current page's used height in
    ''' GyoKanCell.
    ''' </summary>
    Private Function GyouKanCell(ByVal datacount As Integer) As Single
        '引数においてもらい何行目かを返す関数
        '基本的には  ※赤字自動行間隔調整が入った場合ver0.5から入れる
        '   1行目-----------------GyoKanLv1
        '   2行目   GyoKanLv2-----------
        '   3行目-----------------------------よりセル数が大きい場合

        Dim RecordCount As Integer
        Dim remainder As Single
        Dim PaperSizeWidth As Single = 0.0!
        Dim HanteiHyouzi As Single
        Dim i As Integer

        'ページの高さを取得
        Dim ExEdit As ZaiKsKessanshoOutputEdit = New ZaiKsKessanshoOutputEdit
        ' The fit test uses PaperWidth, not the height, taken with the margins from a fresh
        ' ZaiKsKessanshoOutputEdit as that class sets them on construction.
        PaperSizeWidth = ExEdit.PageSettings.PaperWidth

        '１ページに対して印字領域があるか？
        HanteiHyouzi = PaperSizeWidth - MainReportPageHeaderHeight - MainReportPageFooterHeight - ExEdit.PageSettings.Margins.Top - ExEdit.PageSettings.Margins.Bottom

        Dim KikanRowHeight As Single
        Dim GyoKanCell As Single

        Dim SubR As ZaiKsKessanshoKanjoBSOutputEditSub2 = New ZaiKsKessanshoKanjoBSOutputEditSub2
        Dim SubD As ZaiKsKessanshoKanjoBSOutputEditSub3 = New ZaiKsKessanshoKanjoBSOutputEditSub3

        Dim downGyoKanCell As Single

        ' The 0.0001 added to each row height makes a row that exactly fills the remaining space
        ' count as overflowing onto a new page.
        KikanRowHeight = SubR.Sections.Item("Detail").Height + 0.0001
        remainder = ReportHeader.Height + SubR.Sections.Item("GroupHeader1").Height + SubR.Sections.Item("GroupHeader2").Height + SubR.Sections.Item("GroupHeader3").Height

        Dim Count As Integer
        If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
            Count = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count
            'レポート フッター エリアのサブレポート（U）部の高さを算出
            downGyoKanCell = SubD.SubReport3DetailHeight + 0.0001
        ElseIf m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = True Then
            downGyoKanCell = 0.0
        End If

        RecordCount = 1
        GyoKanCell = remainder
        ' Each pass adds one row. When the row would pass HanteiHyouzi, the page count rises and
        ' the new page holds just that row, because the header heights in remainder count only on
        ' the first page.
        For i = 1 To datacount
            If HanteiHyouzi < GyoKanCell + KikanRowHeight Then
                RecordCount = RecordCount + 1
                GyoKanCell = 0.0!
                GyoKanCell += KikanRowHeight
            Else
                GyoKanCell += KikanRowHeight
            End If
        Next

        '注記情報
        If (Not m_CustomInfo.ZaiKessanshoKyakuchuDs Is Nothing) Then

            ' Notes continue on the same running height. With the separate-notes flag set,
            ' downGyoKanCell is 0, so notes add no height or pages.
            For i = 1 To m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count
                If HanteiHyouzi < GyoKanCell + downGyoKanCell Then
                    RecordCount = RecordCount + 1
                    GyoKanCell = 0.0!
                    GyoKanCell += downGyoKanCell
                Else
                    GyoKanCell += downGyoKanCell
                End If

            Next
        End If

        '行間調整
        If RecordCount = 1 Then
            ' Example: HanteiHyouzi 7.0, remainder 1.0, rows of about 0.2 and 10 rows give
            ' GyoKanCell 3.0. The 2.0 used is within 45% of the 6.0 free, so GyoKanLv1 is
            ' returned. With 25 rows, 5.0 is used, which is past 70%, so the plain row height is
            ' returned.
            If GyoKanCell - remainder <= ((HanteiHyouzi - remainder) * 0.45) Then
                GyouKanCell = GyoKanLv1
            ElseIf GyoKanCell - remainder <= ((HanteiHyouzi - remainder) * 0.7) Then
                GyouKanCell = GyoKanLv2
            Else
                GyouKanCell = KikanRowHeight
            End If
        ElseIf 1 < RecordCount Then
            ' On more than one page, GyoKanCell holds only the last page's height; if that is at
            ' most two rows, the tighter GyoKanLv4 is used.
            If GyoKanCell <= KikanRowHeight * 2 Then
                GyouKanCell = GyoKanLv4
            Else
                GyouKanCell = KikanRowHeight
            End If
        End If

    End Function

    Private Function ChangeGannen(ByVal text As String) As String
        ' Only the exact text space, 1, 年 is replaced, so a space-padded year 1 becomes 元年, while
        ' " 11年" or " 21年" stay unchanged.
        text = text.Replace(" 1年", "元年")
        Return text
    End Function

#End Region

End Class
