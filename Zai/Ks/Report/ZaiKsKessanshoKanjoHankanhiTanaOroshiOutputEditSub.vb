' Lays out a subreport of the settlement statement that prints either the selling and general
' administrative expenses list (output code 31) or the inventory breakdown (code 41), chosen from
' the customize data. At report start the row count of the chosen dataset goes to GetGyoKan.
' GetGyoKan simulates paging against the main report's printable height and returns a spacing
' height. That height is applied to both group headers at start and to the detail section on each
' Detail format. FetchData copies each record's underline, name and bracket codes into fields,
' which the following Detail format turns into name placement, underline weight and bracket
' characters.
Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub
    Inherits ZaiFwAREditBase

#Region "定数宣言"

    ''' <summary>
    ''' Title texts written to Title1 or Title2 in ReportHeader_Format and then spread over five
    ''' characters by JustifyFull.
    ''' </summary>
    Private Const HanKanhi As String = "販売費及び一般管理費"
    Private Const TanaOroshi As String = "棚卸資産の内訳"

    '均等割り        
    Private Const KintouWaritukeCount As Integer = 1            '均等割り対象のフィールド数
    ''' <summary>
    ''' Passed to JustifyLength in ReportStart, with the field count of 1, before JustifyFieldInit
    ''' runs.
    ''' </summary>
    Private Const KintouWaritukeLength As Integer = 30          '均等割り対象のフィールドバイト数
    Private Const KintouWaritukeFontSize As Integer = 5         '均等割り対象の文字数

    '出力判定区分
    Private Const OutputKbnHankanhi As Integer = 31
    ''' <summary>
    ''' Compared with OutputShorikbn; for any other code dataKensu stays 0 and the report header
    ''' keeps its designer height.
    ''' </summary>
    Private Const OutputKbnTanaOroshi As Integer = 41

    '行間
    Private Const MainReportPageHeaderHeight As Single = 0.197
    ''' <summary>
    ''' Subtracted from the page extent in GetGyoKan to leave the height the main report can fill.
    ''' </summary>
    Private Const MainReportPageFooterHeight As Single = 0.197
    ''' <summary>
    ''' Used for the expense list and also for the inventory list when HanbaihiNextPageKbn is False.
    ''' </summary>
    Private Const HanKanhiHeight As Single = 0.83               '販売費、管理費ヘッダエリア 行間明細1行分
    Private Const TanaOroshiHeight As Single = 0.64             '棚卸高ヘッダエリア         行間明細1行分
    ''' <summary>
    ''' Spacing candidates returned by GetGyoKan; the larger values go to lists that fill less of a
    ''' single page.
    ''' </summary>
    Private Const GyoKanLv1 As Single = 0.42
    Private Const GyoKanLv2 As Single = 0.29
    Private Const GyoKanLv3 As Single = 0.22
    Private Const GyoKanLv4 As Single = 0.21

    '科目名禁則一桁判別
    Private Const KamokumeiByte20 As Integer = 20
    ''' <summary>
    ''' Split point for the name: up to 20 Shift_JIS bytes goes in KamokuName1, 21 or more in
    ''' KamokuName2, so 10 full-width characters still fit the first field.
    ''' </summary>
    Private Const KamokumeiByte21 As Integer = 21

    '名称括弧区分 
    Private Const MeishoKakkoKbnZero As String = "0"
    ''' <summary>
    ''' Codes "1", "2" and "3" select the 【】, 〔〕 and （） pairs in GetMeishoKakkoF and
    ''' GetMeishoKakkoR.
    ''' </summary>
    Private Const MeishoKakkoKbnIti As String = "1"
    Private Const MeishoKakkoKbnNi As String = "2"
    Private Const MeishoKakkoKbnSan As String = "3"

    '名称括弧区分/括弧文字
    Private Const MeishoKakkoFront1 As String = "【"
    Private Const MeishoKakkoFront2 As String = "〔"
    Private Const MeishoKakkoFront3 As String = "（"

    Private Const MeishoKakkoBack1 As String = "】"
    Private Const MeishoKakkoBack2 As String = "〕"
    Private Const MeishoKakkoBack3 As String = "）"

    '金額括弧区分 
    Private Const KingakuKakkoKbnIti As String = "1"
    ''' <summary>
    ''' Same mapping for amounts; any other code, including an empty one, prints the amount without
    ''' brackets.
    ''' </summary>
    Private Const KingakuKakkoKbnNi As String = "2"
    Private Const KingakuKakkoKbnSan As String = "3"

    '金額括弧区分/括弧文字
    Private Const KingakuKakkoFront1 As String = "【"
    Private Const KingakuKakkoFront2 As String = "〔"
    Private Const KingakuKakkoFront3 As String = "（"

    Private Const KingakuKakkoBack1 As String = "】"
    Private Const KingakuKakkoBack2 As String = "〕"
    Private Const KingakuKakkoBack3 As String = "）"

#End Region

#Region "フィールド変数"

    ''' <summary>
    ''' Set in ReportStart; every later event reads it, so those events rely on ReportStart having
    ''' run first.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData
    Private m_MainReportPageHeaderHeight As Single
    Private m_MainReportPageFooterHeight As Single

    ''' <summary>
    ''' Filled per record in FetchData and read by the Detail format of that same record.
    ''' </summary>
    Private m_KasenKbnL As String
    Private m_KamokuNameL As String
    Private m_NameKakkoKbn As String
    Private m_KingakuKakkoKbn As String

    ''' <summary>
    ''' Computed once in ReportStart and reused for every detail row.
    ''' </summary>
    Private m_gyoKanLv As Single

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Returns the section height as it stands when read, so a caller reading it after ReportStart
    ''' sees any change made there.
    ''' </summary>
    Public ReadOnly Property MyReportGroupHeader1Height() As Single
        Get
            Return Me.GroupHeader1.Height
        End Get
    End Property

    Public ReadOnly Property MyReportGroupHeader2Height() As Single
        Get
            Return Me.GroupHeader2.Height
        End Get
    End Property

    Public ReadOnly Property MyReportDetailHeight() As Single
        Get
            Return Me.Detail.Height
        End Get
    End Property

#End Region

#Region "コンストラクタ"

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        Me.BoldOutputPermit = False  '明細行の太字指定はさせない
    End Sub

#End Region

#Region "コントロールイベント"

    Private Sub ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim dataKensu As Integer
        Try
            'カスタムデータを取得
            m_CustomInfo = OutputInfo.Customize

            ' Chooses the header height and the row count that drives the spacing calculation.
            If m_CustomInfo.OutputShorikbn = OutputKbnHankanhi Then
                Me.ReportHeader.Height = HanKanhiHeight
                dataKensu = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka.Count
            ElseIf m_CustomInfo.OutputShorikbn = OutputKbnTanaOroshi Then
                ' True gives the shorter inventory header; False reuses the expense header height.
                If m_CustomInfo.HanbaihiNextPageKbn = True Then
                    Me.ReportHeader.Height = TanaOroshiHeight
                    dataKensu = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count
                Else
                    Me.ReportHeader.Height = HanKanhiHeight
                    dataKensu = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka.Count
                End If
            End If

            '明細を行間セクションの高さを必要な行数に合わせてセット
            m_gyoKanLv = GetGyoKan(dataKensu)
            ' Both group headers get the spacing before any data is formatted; the detail section
            ' gets it later, once per row.
            Call Me.SetSectionHeightAndArrangement(GroupHeader1, m_gyoKanLv)
            Call Me.SetSectionHeightAndArrangement(GroupHeader2, m_gyoKanLv)

            ' These two settings are assigned before the JustifyFieldInit calls on the header and
            ' detail sections.
            Me.JustifyFieldCount = KintouWaritukeCount
            Me.JustifyLength = KintouWaritukeLength

            Call JustifyFieldInit(Me.ReportHeader)
            Call JustifyFieldInit(Me.Detail)

        Catch ex As Exception
            ' Rethrows with the original stack so the caller sees where the failure happened.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Binds the amount control to the ZandakaL column before records are fetched.
    ''' </summary>
    Private Sub ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Try
            '金額フォーマット処理
            Me.Kingaku.DataField = "ZandakaL"

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        Try
            ' The base formatting runs first, and the assignments below override the controls it
            ' may have set.
            Call MyBase.ReportHeaderFormat(sender, e)

            If m_CustomInfo.OutputShorikbn = OutputKbnHankanhi Then
                Me.Title1.Value = HanKanhi
                Me.Title2.Value = ""
                Me.KomonsakiNameUe.Value = ""
                Me.KomonsakiNameShita.Value = ""
                ' The client name comes from the first M_ZaiKessansho row, so that table must hold
                ' at least one row.
                Me.KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                ' Period strings pass through ChangeGannen so an era year of 1 prints as 元年.
                Me.FromJigyoNendo.Value = "自 " & ChangeGannen(m_CustomInfo.FromNendo)
                Me.ToJigyoNendo.Value = "至 " & ChangeGannen(m_CustomInfo.ToNendo)
                Me.Line1Title1.Visible = True
                Me.Line2Title1.Visible = True
                Me.Line1Title2.Visible = False
                Me.Line2Title2.Visible = False

            ElseIf m_CustomInfo.OutputShorikbn = OutputKbnTanaOroshi Then

                ' True puts the inventory title in Title1 with the first title's lines; False
                ' leaves Title1 blank and shows the second title's lines.
                If m_CustomInfo.HanbaihiNextPageKbn = True Then
                    Me.Title1.Value = TanaOroshi
                    Me.Line1Title1.Visible = True
                    Me.Line1Title2.Visible = False
                    Me.Line2Title2.Visible = False
                    Me.KomonsakiNameUe.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                    Me.KomonsakiNameShita.Value = ""
                    Me.FromJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"
                    Me.ToJigyoNendo.Value = ""

                Else
                    Me.Title1.Value = ""
                    Me.Line1Title1.Visible = False
                    Me.Line1Title2.Visible = True
                    Me.Line2Title2.Visible = True
                    Me.KomonsakiNameUe.Value = ""
                    Me.KomonsakiNameShita.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                    Me.FromJigyoNendo.Value = ""
                    Me.ToJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"

                End If

                ' Tests the same flag again; the client-name and period values here match the
                ' first block, so this block mainly decides Title2 and Line2Title1.
                If m_CustomInfo.HanbaihiNextPageKbn = True Then
                    Me.Title2.Value = ""
                    Me.Line2Title1.Visible = True
                    Me.Line1Title2.Visible = False
                    Me.Line2Title2.Visible = False
                    Me.KomonsakiNameUe.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                    Me.KomonsakiNameShita.Value = ""
                    Me.FromJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"
                    Me.ToJigyoNendo.Value = ""
                Else
                    Me.Title2.Value = TanaOroshi
                    Me.Line2Title1.Visible = False
                    Me.Line1Title2.Visible = True
                    Me.Line2Title2.Visible = True
                    Me.KomonsakiNameUe.Value = ""
                    Me.KomonsakiNameShita.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                    Me.FromJigyoNendo.Value = ""
                    Me.ToJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"
                End If

                ' Cleared for inventory output because the name is shown in the upper or lower
                ' field instead.
                Me.KomonsakiName.Value = ""

            End If

            ' Both titles are spread over five characters after their text is final; a blank title
            ' is justified too.
            JustifyFull(Me.Title1, False, 5, 0, 0)                '均等割り
            JustifyFull(Me.Title2, False, 5, 0, 0)                '均等割り

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format
        Try
            'タイトル部単位を設定
            Me.Tanni.Value = m_CustomInfo.Tanni
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ZaiKsKessanshoKanjoHankanhiTanaoroshiOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Try
            ' Read through CStr, unlike the other three fields, which go through NullReplace.NStr.
            m_KasenKbnL = CStr(Me.Fields("KasenKbnL").Value)
            m_KamokuNameL = NullReplace.NStr(Me.Fields("NameL").Value)
            m_NameKakkoKbn = NullReplace.NStr(Me.Fields("NameKakkoKbn").Value)
            m_KingakuKakkoKbn = NullReplace.NStr(Me.Fields("KingakuKakkoKbn").Value)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try

            ' Base detail formatting runs before the name, line and bracket controls are set.
            Call MyBase.DetailFormat(sender, e)

            ' Example: a name of 8 full-width characters is 16 bytes, so it goes in the first
            ' field and the second is blanked; with 11 characters (22 bytes) the reverse happens.
            If GetByte(m_KamokuNameL) < KamokumeiByte21 Then 'バイト数２０バイト以下
                Me.KamokuName1.Value = m_KamokuNameL
                JustifyFull(Me.KamokuName1, True, 5, 0, 0)                '均等割り
            Else
                Me.KamokuName1.Value = ""
            End If

            If GetByte(m_KamokuNameL) > KamokumeiByte20 Then 'バイト数２０バイト超える場合
                Me.KamokuName2.Value = m_KamokuNameL
                JustifyFull(Me.KamokuName2, True, 5, 0, 0)                  '均等割り
            Else
                Me.KamokuName2.Value = ""
            End If

            '科目名下線区分
            If m_KasenKbnL.Equals("0") Then          '下線:なし
                ' "0" hides the underline, "1" draws it thin and "2" draws it bold; any other code
                ' changes neither visibility nor weight, so the line keeps its state from an
                ' earlier row.
                Me.LineUnder_u.Visible = False
            ElseIf m_KasenKbnL.Equals("1") Then      '下線:細線
                SetLineWeight(Me.LineUnder_u, FwkConst.LineWeight.Fin)
                Me.LineUnder_u.Visible = True
            ElseIf m_KasenKbnL.Equals("2") Then      '下線:太線
                SetLineWeight(Me.LineUnder_u, FwkConst.LineWeight.Bold)
                Me.LineUnder_u.Visible = True
            End If

            ' The opening bracket is set whatever the name length; only the closing bracket
            ' follows the name into field 1 or 2.
            Me.KamokuNameKakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)

            'バイト数２０バイト以下
            If GetByte(m_KamokuNameL) < KamokumeiByte21 Then
                ' Closes the bracket next to the short-name field.
                Me.KamokuNameKakkoR1.Value = GetMeishoKakkoR(m_NameKakkoKbn)
            Else
                Me.KamokuNameKakkoR1.Value = String.Empty
            End If

            'バイト数２０バイト超える場合
            If KamokumeiByte20 < GetByte(m_KamokuNameL) Then
                ' Closes the bracket next to the long-name field, using the same 20-byte split as
                ' the name.
                Me.KamokuNameKakkoR2.Value = GetMeishoKakkoR(m_NameKakkoKbn)
            Else
                Me.KamokuNameKakkoR2.Value = String.Empty
            End If

            '金額括弧区分
            If (KingakuKakkoKbnIti).Equals(m_KingakuKakkoKbn) Then               '１：【】の場合
                ' Opening and closing amount brackets always come from the same code, so they stay
                ' paired.
                Me.KingakuKakkoF.Value = KingakuKakkoFront1
                Me.KingakuKakkoR.Value = KingakuKakkoBack1

            ElseIf (KingakuKakkoKbnNi).Equals(m_KingakuKakkoKbn) Then            '２：〔〕の場合
                Me.KingakuKakkoF.Value = KingakuKakkoFront2
                Me.KingakuKakkoR.Value = KingakuKakkoBack2

            ElseIf (KingakuKakkoKbnSan).Equals(m_KingakuKakkoKbn) Then           'または 3：（）の場合
                Me.KingakuKakkoF.Value = KingakuKakkoFront3
                Me.KingakuKakkoR.Value = KingakuKakkoBack3
            Else
                '０or該当無し：括弧付加無し
                Me.KingakuKakkoF.Value = String.Empty
                Me.KingakuKakkoR.Value = String.Empty
            End If


            ' Reapplies the spacing to the detail section for each record.
            Call Me.SetSectionHeightAndArrangement(Detail, m_gyoKanLv)           '行間セクションの高さを必要な行数に合わせてセット

        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

#Region "共通関数"

    ''' <summary>
    ''' 行間を取得します
    ''' </summary>
    ''' <returns>行間</returns>
    ''' <remarks></remarks>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single
        ' Estimates how full the printed list will be and picks a spacing from that estimate.
        Dim detailHeight As Single
        Dim pageHeight As Single
        Dim pageUsedHeight As Single
        Dim headerFooterHeight As Single
        Dim footerHeight As Single
        Dim tmpHeight As Single
        Dim i As Integer
        Dim lineCount As Integer
        Dim retGyoKan As Single

        Dim reportDummy As ZaiKsKessanshoOutputEdit
        ' A main report instance is built only to read its page settings and is disposed at once.
        reportDummy = New ZaiKsKessanshoOutputEdit
        ' The paper width is taken as the vertical extent to lay out against.
        pageHeight = reportDummy.PageSettings.PaperWidth '用紙幅

        ' Example: an 8.27 extent with 0.5 top and bottom margins gives 8.27 − 0.394 − 1.0 =
        ' 6.876.
        pageUsedHeight = pageHeight - MainReportPageHeaderHeight - MainReportPageFooterHeight _
                        - reportDummy.PageSettings.Margins.Top - reportDummy.PageSettings.Margins.Bottom '用紙内容エリア高(印字内容エリア高)
        reportDummy.Dispose()

        'サブレポートの明細1行分の高さを取得
        detailHeight = Me.Detail.Height + 0.0001F

        '（ヘッダー、フッター）エリアの高さを取得
        headerFooterHeight = Me.ReportHeader.Height + Me.GroupHeader1.Height + Me.GroupHeader2.Height
        ' Footer height charged in the paging loop below.
        footerHeight = Me.ReportFooter.Height

        ' Extra rows from OutputGyosu are counted only if all rows plus doubled header and footer
        ' fit on one page; then the header and footer heights are doubled too.
        If m_CustomInfo.OutputGyosu > 0 Then
            If ((dataKensu + m_CustomInfo.OutputGyosu) * detailHeight + (headerFooterHeight * 2) + (footerHeight * 2)) <= pageUsedHeight Then

                dataKensu = dataKensu + m_CustomInfo.OutputGyosu
                headerFooterHeight = headerFooterHeight * 2
                footerHeight = footerHeight * 2

            End If
        End If

        ' Counts pages; a break in either check below starts a new one.
        lineCount = 1

        tmpHeight = headerFooterHeight
        ' With no rows the loop is skipped, and the single-page test then compares 0 and picks
        ' GyoKanLv1.
        For i = 1 To dataKensu
            ' A row that would overflow starts a new page holding only that row.
            If pageUsedHeight < (tmpHeight + detailHeight) Then
                lineCount = lineCount + 1
                tmpHeight = 0
                tmpHeight = tmpHeight + detailHeight
            Else
                tmpHeight = tmpHeight + detailHeight
            End If

            ' The footer height is added after every row, so each row costs detail plus footer
            ' height.
            If pageUsedHeight < (tmpHeight + footerHeight) Then
                lineCount = lineCount + 1
                tmpHeight = 0
                tmpHeight = tmpHeight + footerHeight
            Else
                tmpHeight = tmpHeight + footerHeight
            End If
        Next i

        ' Example: usable 10, headers 2, row plus footer 0.4, five rows: tmpHeight is 4, and 4 − 2
        ' = 2 ≤ 8 × 0.45 = 3.6, so GyoKanLv1 is chosen.
        If lineCount = 1 Then
            If tmpHeight - headerFooterHeight <= (pageUsedHeight - headerFooterHeight) * 0.45 Then
                retGyoKan = GyoKanLv1
            ElseIf tmpHeight - headerFooterHeight <= (pageUsedHeight - headerFooterHeight) * 0.7 Then
                retGyoKan = GyoKanLv2
            Else
                retGyoKan = detailHeight
            End If
        ElseIf 1 < lineCount Then
            ' On a multi-page list, a last page holding at most two rows' height gets GyoKanLv4.
            If tmpHeight <= detailHeight * 2 Then
                retGyoKan = GyoKanLv4
            Else
                retGyoKan = detailHeight
            End If
        End If

        ' With lineCount always at least 1, one of the two branches sets the value.
        Return retGyoKan

    End Function

    ''' <summary>
    ''' 元号を入力フォーマットに変換します
    ''' </summary>        
    Private Function ChangeGannen(ByVal text As String) As String
        ' Every " 1年" is replaced, so "… 1年3月31日" becomes "…元年3月31日"; years such as 11 are left
        ' alone.
        text = text.Replace(" 1年", "元年")

        Return text
    End Function

    ''' <summary>
    '''  全角２バイト半角１バイトで文字列のバイト数を取得します
    ''' </summary>
    ''' <param name="stTarget">取得対象文字列</param>
    ''' <returns>バイト数</returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer

        If stTarget IsNot Nothing Then

            ' Shift_JIS counts full-width characters as 2 bytes and half-width as 1, matching the
            ' 20-byte split used for names.
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

            Return enc.GetByteCount(stTarget)

        End If

        ' Nothing counts as 0 bytes, which places the name in the first field.
        Return 0
    End Function

    ''' <summary>
    '''名称括弧区分で前括弧文字を取得します
    ''' </summary>
    ''' <param name="meishoKakkoKbn">名称括弧区分</param>
    ''' <returns>返されるString</returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String

        Dim bgColor As String
        ' Codes "1" to "3" select the opening bracket.
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then               '１：【】の場合

            bgColor = MeishoKakkoFront1

        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then            '２：〔〕の場合

            bgColor = MeishoKakkoFront2

        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then           'または 3：（）の場合

            bgColor = MeishoKakkoFront3

        End If
        ' Any code other than "1" to "3", including "0", leaves bgColor unassigned, so Nothing is
        ' returned.
        Return bgColor

    End Function

    ''' <summary>
    '''名称括弧区分で後括弧文字を取得します
    ''' </summary>
    ''' <param name="meishoKakkoKbn">名称括弧区分</param>
    ''' <returns>返されるString</returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String

        Dim bgColor As String
        ' Mirrors GetMeishoKakkoF with the closing characters, so front and back always come from
        ' the same code.
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then               '１：【】の場合

            bgColor = MeishoKakkoBack1

        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then            '２：〔〕の場合

            bgColor = MeishoKakkoBack2

        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then           'または 3：（）の場合

            bgColor = MeishoKakkoBack3

        End If
        ' Returns Nothing for unmatched codes, in the same way as the opening-bracket lookup.
        Return bgColor

    End Function


#End Region

End Class
