' Lays out one statement report as a section subreport with three amount columns, drawing its rows
' from the result data passed in through OutputInfo.Customize. ReportStart binds the rows whose
' TabLevel is neither 1 nor 2, sorted by SortNo then Renban, and estimates the page count over the
' whole table in GetGyoKan to pick a detail line spacing. It then saves the resulting control
' sizes and line positions. FetchData copies each row's columns into member fields, and the Format
' handlers that follow read those fields to pick which name column, amount column and underlines
' are shown. Detail_Format restores the saved geometry on every row before it may widen a row for
' a long two-line name, so ReportStart must run before any row is formatted.
Imports System.Text
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report


'******************************************************************************
'
'  システム名      : KSシステム (Ixvorio)
'  サブシステム名  : 自治体会計決算仕訳入力システム
'  機能名          : 株主資本等変動計算書サブレポート
'  @Version         : 1.0.1.0
'  ファイル名      : $Workfile: ZaiKsKessanshoKabuTateOutputEditSub.vb $
'
'******************************************************************************
Public Class ZaiKsKessanshoKabuTateOutputEditSub
    Inherits ZaiFwAREditBase

#Region "定数宣言"

    ' フィールド定数
    Private m_CustomInfo As Zai.Ks.Data.ZaiKsKessanshoResultData
    ''' <summary>
    ''' Renban of the row last fetched; the format handlers compare it with 92 (the net-assets total
    ''' row) and with the 90 and 23 column thresholds.
    ''' </summary>
    Private m_Renban As Integer
    ''' <summary>
    ''' TabLevel of the current row; it picks which of the name columns 3 to 6 receives the item
    ''' name.
    ''' </summary>
    Private m_MeisyouKaisou As Integer
    ''' <summary>
    ''' Level of the current row: 0 fills the centre or right amount column, 1 fills the left amount
    ''' column and, under TabLevel 5 or 6, allows a two-line name.
    ''' </summary>
    Private m_Kaisou As Integer
    ''' <summary>
    ''' When True, the Renban threshold between the centre and right amount columns is 90 instead of
    ''' 23, and TabLevel 3 names get brackets.
    ''' </summary>
    Private m_SonotaRiekiJouyoKinFlg As Boolean
    ''' <summary>
    ''' Underline codes for the left, centre and right amount columns: "1" shows the upper line
    ''' only, "2" shows both the upper and the lower line.
    ''' </summary>
    Private m_LineL As String
    Private m_LineC As String
    Private m_LineR As String
    ''' <summary>
    ''' Item name and amount text of the current row, copied unchanged into the report controls.
    ''' </summary>
    Private m_GyoKamokuMeisyou As String
    Private m_Kingaku As String
    ''' <summary>長項目2行表示前の既定配置</summary>
    Private m_Name5SHeight As Single
    ''' <summary>
    ''' Saved after the line spacing is applied in ReportStart, so each row starts again from the
    ''' spaced layout.
    ''' </summary>
    Private m_Name6SHeight As Single
    Private m_KingakuLHeight As Single
    Private m_KingakuCHeight As Single
    Private m_KingakuRHeight As Single
    ''' <summary>
    ''' Only Y1 of each line is saved; on restore it is written to both Y1 and Y2, which keeps every
    ''' line horizontal.
    ''' </summary>
    Private m_LineL1Y As Single
    Private m_LineC1Y As Single
    Private m_LineR1Y As Single
    Private m_LineL2Y As Single
    Private m_LineC2Y As Single
    Private m_LineR2Y As Single

    ''' <summary>ページヘッダ行数</summary>
    Private Const MainReportPageHeaderHeight As Single = 0.197
    ''' <summary>ページフッタ行数</summary>
    Private Const MainReportPageFooterHeight As Single = 0.197
    ''' <summary>行間隔</summary>
    Private Const GyoKanLv1 As Single = 0.44
    ''' <summary>行間隔</summary>
    Private Const GyoKanLv2 As Single = 0.29
    ''' <summary>行間隔</summary>
    Private Const GyoKanLv3 As Single = 0.22
    ''' <summary>行間隔</summary>
    Private Const GyoKanLv4 As Single = 0.21
    ''' <summary>均等割付対象項目数</summary>
    Private Const KintouWaritukeCount As Integer = 4
    ''' <summary>均等割付対象文字数</summary>
    Private Const KintouWaritukeLength As Integer = 38
    ''' <summary>均等割付フォントサイズ</summary>
    Private Const KintouWaritukeFontSize As Single = 5
    ''' <summary>均等割付対象文字数</summary>
    Private Const KomonsakimeiByte As Integer = 34
    ''' <summary>連番番号 純資産合計</summary>
    Private Const RenbanJunSisanGokei As Integer = 92
    ''' <summary>明細階層 1</summary>
    Private Const MeiKaisouIti As Integer = 1
    ''' <summary>明細階層 3</summary>
    Private Const MeiKaisouSan As Integer = 3
    ''' <summary>明細階層 4</summary>
    Private Const MeiKaisouYon As Integer = 4
    ''' <summary>明細階層 5</summary>
    Private Const MeiKaisouGo As Integer = 5
    ''' <summary>明細階層 6</summary>
    Private Const MeiKaisouRoku As Integer = 6
    ''' <summary>階層 0 合計行/中点行</summary>
    Private Const KaisouZero As Integer = 0
    ''' <summary>階層 1 長項目</summary>
    Private Const KaisouIti As Integer = 1
    ''' <summary>仮線区分 実線</summary>
    Private Const KasenKbnJissen As String = "1"
    ''' <summary>仮線区分 不動線</summary>
    Private Const KasenKbnFutosen As String = "2"

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' Builds the designer controls and turns off the base class bold handling for this subreport.
    ''' </summary>
    Public Sub New()

        ' The base constructor runs first, so the base class is set up before InitializeComponent
        ' creates the controls.
        MyBase.New()

        '呼び出しの必要があります。InitializeComponent() にコンポーネント初期化コードを設定してください。
        Me.InitializeComponent()

        ' 太字設定に対応しない
        BoldOutputPermit = False

    End Sub

#End Region

#Region " 初期化 "

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiKsKessanshoKabuTateOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Each handler in this class catches and rethrows with a bare Throw, which keeps the
        ' original stack trace for the caller.
        Try
            ' カスタマイズ情報取得
            Me.m_CustomInfo = CType(Me.OutputInfo.Customize, Zai.Ks.Data.ZaiKsKessanshoResultData)

            ' データソース作成
            Dim DataSourceArray() As DataRow = Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("TabLevel <> 1 And TabLevel <> 2", "SortNo ASC, Renban ASC")

            ' The group header rows (TabLevel 1 and 2) are left out of the bound rows; their text
            ' comes from the FieldName1 and FieldName2 columns of the detail rows instead.
            Me.DataSource = DataSourceArray

            ' 均等割り付け設定 
            Me.JustifyFieldCount = KintouWaritukeCount

            ' 1行あたりの文字数をセットする
            Me.JustifyLength = KintouWaritukeLength

            ' Runs after JustifyFieldCount and JustifyFieldLength are assigned, for each of the
            ' four sections that hold justified fields.
            Me.JustifyFieldInit(Me.ReportHeader)
            Me.JustifyFieldInit(Me.GroupHeader1)
            Me.JustifyFieldInit(Me.GroupHeader2)
            Me.JustifyFieldInit(Me.Detail)

            ' 行間を設定　データ行数によって設定
            Dim dataKensu As Integer = m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Count
            ' The spacing depends on the current section heights, so it is computed before any
            ' heights below are changed.
            Dim lineSpacing As Single = Me.GetGyoKan(dataKensu)

            ' 行間設定
            Me.SetSectionHeightAndArrangement(Me.Detail, lineSpacing)

            ' 長項目2行表示前の配置を保持
            Me.m_Name5SHeight = Me.LineItemName5S.Height
            Me.m_Name6SHeight = Me.LineItemName6S.Height
            Me.m_KingakuLHeight = Me.KingakuL.Height
            Me.m_KingakuCHeight = Me.KingakuC.Height
            Me.m_KingakuRHeight = Me.KingakuR.Height
            Me.m_LineL1Y = Me.LineL1.Y1
            Me.m_LineC1Y = Me.LineC1.Y1
            Me.m_LineR1Y = Me.LineR1.Y1
            Me.m_LineL2Y = Me.LineL2.Y1
            Me.m_LineC2Y = Me.LineC2.Y1
            Me.m_LineR2Y = Me.LineR2.Y1

            ' 合計行、中点行の高さ
            If lineSpacing = GyoKanLv4 Then
                ' Subtracting -0.02 adds 0.02 in, so the group headers and the right overline move
                ' down 0.02 in together on the tightest spacing.
                Me.GroupHeader1.Height -= -0.02F
                Me.GroupHeader2.Height -= -0.02F

                Me.LineOverR.Y1 -= -0.02F
                Me.LineOverR.Y2 -= -0.02F
            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub



    ''' <summary>
    ''' レポートのデータバインディング設定を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>DataInitializeイベントは、 サブレポートを使用している際に、 
    ''' サブレポートのデータ初期化を行うタイミング(イベント発生後)にこのイベントが使えるため、 
    ''' ReportStartイベントにデータバウンド処理を行っていると、 サブレポート自体がNothingであると認識してしまう
    ''' ため、 サブレポートの処理は、DataInitializeイベントにて行うようにしています。</remarks>
    Private Sub ZaiKsKessanshoKabuTateOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        Try
            ' A group header's DataField makes a new group start whenever that column's value
            ' changes between consecutive sorted rows.
            Me.LineItemName1.DataField = "FieldName1"
            Me.GroupHeader1.DataField = "FieldName1"

            Me.LineItemName2.DataField = "FieldName2"
            ' The bracket fields hold their own columns, so brackets around the level 2 name come
            ' from the data.
            Me.LineItemName2Kakko1.DataField = "FieldName2MaeKakko"
            Me.LineItemName2Kakko2.DataField = "FieldName2UshiroKakko"
            Me.GroupHeader2.DataField = "FieldName2"
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' データフェッチイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks>
    ''' ※データフェッチイベントは、データソースに存在する要素の数だけ呼ばれ、
    ''' データフェッチイベントに処理を書くことで、
    ''' テーブルの要素を一つ一つ処理することが出来ます。
    ''' </remarks>
    Private Sub ZaiKsKessanshoKabuTateOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' All values are stored in members because the format events for this row run after
        ' FetchData and read them there.
        Try
            '行番号
            Me.m_Renban = NullReplace.NInt(Me.Fields("Renban").Value)
            '明細行階層
            Me.m_MeisyouKaisou = NullReplace.NInt(Me.Fields("TabLevel").Value)
            'レベル（階層）
            Me.m_Kaisou = NullReplace.NInt(Me.Fields("Level").Value)
            'その他利益剰余金フラグ
            Me.m_SonotaRiekiJouyoKinFlg = NullReplace.NBool(Me.Fields("SonotaRiekiJouyoFlg").Value)
            '前年仮線区分 左
            Me.m_LineL = NullReplace.NStr(Me.Fields("KasenKbnL").Value)
            '当年仮線区分 中央
            Me.m_LineC = NullReplace.NStr(Me.Fields("KasenKbnC").Value)
            '合計仮線区分 右
            Me.m_LineR = NullReplace.NStr(Me.Fields("KasenKbnR").Value)
            '行科目名称
            Me.m_GyoKamokuMeisyou = NullReplace.NStr(Me.Fields("LineItemName").Value)
            '金額
            Me.m_Kingaku = NullReplace.NStr(Me.Fields("Kingaku").Value)

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

#Region "ヘッダー"

    ''' <summary>
    ''' ヘッダーフォーマットイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format

        ' Every header value is read from row 0 of M_ZaiKessansho, so that table must hold at
        ' least one row.
        Try

            ' 基底クラスのメソッドをコールする
            MyBase.ReportHeaderFormat(sender, e)

            ' レポートタイトル設定
            Me.Title.Value = Me.m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle

            ' Title is justified with the same font size used for all the name fields in this
            ' report.
            Me.JustifyFull(Me.Title, False, KintouWaritukeFontSize, 0, 0)

            ' 項目名称
            ' 固定文字はExcel印刷には印刷されないため、この行は意味が無いのですが、セットしておきます。
            If Me.GetByte(Me.m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName) > KomonsakimeiByte Then
                Me.KomonsakiName.Value = ""
                Me.KomonsakiName2.Value = Me.m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            Else
                Me.KomonsakiName.Value = Me.m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                Me.KomonsakiName2.Value = ""
            End If


            ' 事業年度開始
            Me.FromJigyoNendo.Value = "自 " & ChangeGannen(Me.m_CustomInfo.FromNendo)
            ' 事業年度終了
            Me.ToJigyoNendo.Value = "至 " & ChangeGannen(Me.m_CustomInfo.ToNendo)

            ' 単位
            Me.Tanni.Value = "（単位：" & Me.m_CustomInfo.Tanni & "）"

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' m_Renban holds the row fetched last, so the group header reacts to the row that opens the
    ''' group.
    ''' </summary>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        Try
            MyBase.GroupHeaderFormat(sender, e)

            ' For the net-assets total row (Renban 92) the right overline replaces Line3.
            If Me.m_Renban = RenbanJunSisanGokei Then
                Me.LineOverR.Visible = True
                Me.Line3.Visible = False
            Else
                Me.LineOverR.Visible = False
                Me.Line3.Visible = True
            End If


            Me.JustifyFull(Me.LineItemName1, False, KintouWaritukeFontSize, 0, 0)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Hides the level 2 group header for the net-assets total row (Renban 92), so no level 2 name
    ''' is printed above it.
    ''' </summary>
    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format

        Try
            MyBase.GroupHeaderFormat(sender, e)

            Me.JustifyFull(Me.LineItemName2, False, KintouWaritukeFontSize, 0, 0)

            If Me.m_Renban = RenbanJunSisanGokei Then
                Me.GroupHeader2.Visible = False
            Else
                Me.GroupHeader2.Visible = True
            End If

        Catch ex As Exception
            Throw
        End Try

    End Sub
#End Region

#Region "詳細"

    ''' <summary>
    ''' 詳細フォーマットイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' Each name column is given text only when TabLevel (and Level for columns 5 and 6) match
        ' and is cleared otherwise, so at most one name column shows per row.
        Try

            ' 基底クラスのメソッドをコールする
            MyBase.DetailFormat(sender, e)

            If Me.m_MeisyouKaisou = MeiKaisouSan Then
                Me.LineItemName3.Value = Me.m_GyoKamokuMeisyou
            Else
                Me.LineItemName3.Value = ""
            End If

            If Me.m_MeisyouKaisou = MeiKaisouYon Then
                Me.LineItemName4.Value = Me.m_GyoKamokuMeisyou
            Else
                Me.LineItemName4.Value = ""
            End If

            ' TabLevel 5 or 6 with Level 0 uses the single name field; with Level 1 it uses the S
            ' field, which can split over two lines.
            If Me.m_MeisyouKaisou = MeiKaisouGo AndAlso Me.m_Kaisou = KaisouZero Then
                Me.LineItemName5.Value = Me.m_GyoKamokuMeisyou
            Else
                Me.LineItemName5.Value = ""
            End If

            ' Example: a Level 1 name of 10 full-width characters is 20 bytes, so it is split; one
            ' of 9 full-width characters is 18 bytes and stays on a single line.
            If Me.m_MeisyouKaisou = MeiKaisouGo AndAlso Me.m_Kaisou = KaisouIti Then
                ' 19バイト以上
                If Me.GetByte(Me.m_GyoKamokuMeisyou) >= 19 Then
                    ' StringDivide is asked for two pieces with 18 as the limit; the first piece
                    ' goes to the upper field and the second to the lower one.
                    Dim DividedString() As String = Framework.Library.Strings.StringDivide(Me.m_GyoKamokuMeisyou, 2, 18)
                    Me.LineItemName5S.Value = DividedString(0)
                    Me.LineItemName5S2.Value = DividedString(1)
                Else
                    Me.LineItemName5S.Value = Me.m_GyoKamokuMeisyou
                    Me.LineItemName5S2.Value = ""
                End If
            Else
                Me.LineItemName5S.Value = ""
                Me.LineItemName5S2.Value = ""
            End If

            If Me.m_MeisyouKaisou = MeiKaisouRoku AndAlso Me.m_Kaisou = KaisouZero Then
                Me.LineItemName6.Value = Me.m_GyoKamokuMeisyou
            Else
                Me.LineItemName6.Value = ""
            End If

            If Me.m_MeisyouKaisou = MeiKaisouRoku AndAlso Me.m_Kaisou = KaisouIti Then
                ' 19バイト以上
                If Me.GetByte(Me.m_GyoKamokuMeisyou) >= 19 Then
                    Dim DividedString() As String = Framework.Library.Strings.StringDivide(Me.m_GyoKamokuMeisyou, 2, 18)
                    Me.LineItemName6S.Value = DividedString(0)
                    Me.LineItemName6S2.Value = DividedString(1)
                Else
                    Me.LineItemName6S.Value = Me.m_GyoKamokuMeisyou
                    Me.LineItemName6S2.Value = ""
                End If
            Else
                Me.LineItemName6S.Value = ""
                Me.LineItemName6S2.Value = ""
            End If


            ' ★階層1の長項目で（）が必要なのは連番=90~91のその他利益剰余金のみ
            If Me.m_MeisyouKaisou = MeiKaisouSan AndAlso Me.m_SonotaRiekiJouyoKinFlg Then
                Me.LineItemName3Kakko1.Value = "（"
                Me.LineItemName3Kakko2.Value = "）"
            Else
                Me.LineItemName3Kakko1.Value = ""
                Me.LineItemName3Kakko2.Value = ""
            End If

            ' 階層数によって表示する金額に桁事更新
            If Me.m_Kaisou = KaisouIti Then
                Me.KingakuL.Value = Me.m_Kingaku
            Else
                Me.KingakuL.Value = ""
            End If

            ' Example: Renban 50 with the flag set is below 90 and goes to the centre, but without
            ' the flag it is at least 23 and goes to the right. Rows whose Level is neither 0 nor
            ' 1 show no amount in any column.
            If Me.m_SonotaRiekiJouyoKinFlg AndAlso Me.m_Kaisou = KaisouZero AndAlso Me.m_Renban < 90 Then
                Me.KingakuC.Value = Me.m_Kingaku
            ElseIf Not Me.m_SonotaRiekiJouyoKinFlg AndAlso Me.m_Kaisou = KaisouZero AndAlso Me.m_Renban < 23 Then
                Me.KingakuC.Value = Me.m_Kingaku
            Else
                Me.KingakuC.Value = ""
            End If

            If Me.m_SonotaRiekiJouyoKinFlg AndAlso Me.m_Kaisou = KaisouZero AndAlso Me.m_Renban >= 90 Then
                Me.KingakuR.Value = Me.m_Kingaku
            ElseIf Not Me.m_SonotaRiekiJouyoKinFlg AndAlso Me.m_Kaisou = KaisouZero AndAlso Me.m_Renban >= 23 Then
                Me.KingakuR.Value = Me.m_Kingaku
            Else
                Me.KingakuR.Value = ""
            End If

            ' 仮線表示制御：左
            If m_LineL Is Nothing Then
                ' 表示しない
                Me.LineL1.Visible = False
            ElseIf m_LineL.Equals(KasenKbnJissen) OrElse m_LineL.Equals(KasenKbnFutosen) Then
                ' 実線 or 不動線のとき
                Me.LineL1.Visible = True
            Else
                ' 表示しない
                Me.LineL1.Visible = False
            End If

            ' The lower left line shows only for code "2".
            If m_LineL Is Nothing Then
                ' 表示しない
                Me.LineL2.Visible = False
            ElseIf m_LineL.Equals(KasenKbnFutosen) Then
                ' 不動線のとき
                Me.LineL2.Visible = True
            Else
                ' 表示しない
                Me.LineL2.Visible = False
            End If

            ' 仮線表示制御：中央
            If m_LineC Is Nothing Then
                ' 表示しない
                Me.LineC1.Visible = False
            ElseIf m_LineC.Equals(KasenKbnJissen) OrElse m_LineC.Equals(KasenKbnFutosen) Then
                ' 実線 or 不動線のとき
                Me.LineC1.Visible = True
            Else
                ' 表示しない
                Me.LineC1.Visible = False
            End If

            ' The lower centre line shows only for code "2".
            If m_LineC Is Nothing Then
                ' 表示しない
                Me.LineC2.Visible = False
            ElseIf m_LineC.Equals(KasenKbnFutosen) Then
                ' 不動線のとき
                Me.LineC2.Visible = True
            Else
                ' 表示しない
                Me.LineC2.Visible = False
            End If

            ' 仮線表示制御：右
            If m_LineR Is Nothing Then
                ' 表示しない
                Me.LineR1.Visible = False
            ElseIf m_LineR.Equals(KasenKbnJissen) OrElse m_LineR.Equals(KasenKbnFutosen) Then
                ' 実線 or 不動線のとき
                Me.LineR1.Visible = True
            Else
                ' 表示しない
                Me.LineR1.Visible = False
            End If

            ' The lower right line shows only for code "2".
            If m_LineR Is Nothing Then
                ' 表示しない
                Me.LineR2.Visible = False
            ElseIf m_LineR.Equals(KasenKbnFutosen) Then
                ' 不動線のとき
                Me.LineR2.Visible = True
            Else
                ' 表示しない
                Me.LineR2.Visible = False
            End If

            ' 長項目2行表示の配置を既定に戻す
            Me.LineItemName5S.Height = Me.m_Name5SHeight
            Me.LineItemName6S.Height = Me.m_Name6SHeight
            Me.KingakuL.Height = Me.m_KingakuLHeight
            Me.KingakuC.Height = Me.m_KingakuCHeight
            Me.KingakuR.Height = Me.m_KingakuRHeight
            Me.LineL1.Y1 = Me.m_LineL1Y
            Me.LineL1.Y2 = Me.m_LineL1Y
            Me.LineC1.Y1 = Me.m_LineC1Y
            Me.LineC1.Y2 = Me.m_LineC1Y
            Me.LineR1.Y1 = Me.m_LineR1Y
            Me.LineR1.Y2 = Me.m_LineR1Y
            Me.LineL2.Y1 = Me.m_LineL2Y
            Me.LineL2.Y2 = Me.m_LineL2Y
            Me.LineC2.Y1 = Me.m_LineC2Y
            Me.LineC2.Y2 = Me.m_LineC2Y
            Me.LineR2.Y1 = Me.m_LineR2Y
            Me.LineR2.Y2 = Me.m_LineR2Y

            ' Uses the same 19-byte test as the name split above, so the taller layout is applied
            ' exactly to rows whose name was split.
            If Me.m_MeisyouKaisou = MeiKaisouGo OrElse Me.m_MeisyouKaisou = MeiKaisouRoku Then
                If Me.m_Kaisou = KaisouIti AndAlso Me.GetByte(Me.m_GyoKamokuMeisyou) >= 19 Then

                    ' Adding each height to itself doubles it to fit two text lines.
                    Me.LineItemName5S.Height += Me.LineItemName5S.Height
                    Me.LineItemName6S.Height += Me.LineItemName6S.Height

                    ' The amount columns stretch down to the bottom of LineItemName5S2, and that
                    ' height is used for TabLevel 6 rows as well.
                    Me.KingakuC.Height = Me.LineItemName5S2.Top + Me.LineItemName5S2.Height - Me.KingakuC.Top
                    Me.KingakuL.Height = Me.KingakuC.Height
                    Me.KingakuR.Height = Me.KingakuC.Height


                    ' Upper lines sit 0.017 in above the new bottom and lower lines on the bottom
                    ' itself; the right lines use KingakuL's height, which equals KingakuC's.
                    Me.LineC1.Y1 = Me.KingakuC.Height - 0.017F
                    Me.LineC1.Y2 = Me.KingakuC.Height - 0.017F
                    Me.LineL1.Y1 = Me.KingakuL.Height - 0.017F
                    Me.LineL1.Y2 = Me.KingakuL.Height - 0.017F
                    Me.LineR1.Y1 = Me.KingakuL.Height - 0.017F
                    Me.LineR1.Y2 = Me.KingakuL.Height - 0.017F

                    Me.LineC2.Y1 = Me.KingakuC.Height
                    Me.LineC2.Y2 = Me.KingakuC.Height
                    Me.LineL2.Y1 = Me.KingakuL.Height
                    Me.LineL2.Y2 = Me.KingakuL.Height
                    Me.LineR2.Y1 = Me.KingakuL.Height
                    Me.LineR2.Y2 = Me.KingakuL.Height

                    ' Detail grows to the doubled name height plus 0.003 in only when that height
                    ' is larger than the section.
                    If Me.LineItemName6S.Height > Me.Detail.Height Then
                        Me.Detail.Height = Me.LineItemName6S.Height + 0.003F
                    End If

                End If
            End If


            ' Justification runs after all values are set, on each name field including the ones
            ' cleared for this row.
            Me.JustifyFull(Me.LineItemName3, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName4, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName5, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName5S, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName5S2, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName6, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName6S, False, KintouWaritukeFontSize, 0, 0)
            Me.JustifyFull(Me.LineItemName6S2, False, KintouWaritukeFontSize, 0, 0)

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

#Region "関数"

    ''' <summary>
    ''' 文字列バイト数取得
    ''' </summary>
    ''' <param name="stTarget">対象文字列</param>
    ''' <returns>文字列バイト数</returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer

        ' Returns 0 for Nothing, so a missing name is treated as short everywhere this is used.
        If stTarget Is Nothing Then

            Return 0
        End If

        ' Half-width characters count 1 byte and full-width characters 2, which is the unit behind
        ' the 19 and 34 byte limits.
        Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
    End Function

    ''' <summary>
    ''' 行間処理：レポートの印刷エリアから判断
    ''' </summary>
    ''' <param name="dataKensu">出力するデータ行数</param>
    ''' <returns>行間隔(inch)</returns>
    ''' <remarks>なおサブクラスで独自に行間調整処理を行うと、
    ''' 万一の場合決算書も変更になりうるため行間調整の機能はFW側で闊歩行間を求める機能を
    ''' 行ってきたが、ひとまずサブクラス側で行間調整処理を記載する方針としました。ただし、
    ''' 閾値等を集計設定画面に持たせるか否かについては後で考える</remarks>
    Private Function GetGyoKan(ByVal dataKensu As Integer) As Single

        ' 行間隔
        Dim GyoKan As Single = 0

        ' Called from ReportStart before any row is bound; it simulates page filling over all
        ' table rows and maps the result to one of the four spacing constants.
        Dim paperHeight As Single = 0

        ' A new ZaiKsKessanshoOutputEdit is made only to read its page settings.
        Dim editOutput As New ZaiKsKessanshoOutputEdit

        If Me.m_CustomInfo.KessanshoShiji.OutputShurui = 1 _
            AndAlso Me.m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanOutPutTypeKbn.Equals("0") Then
            ' Excelサイズの幅（横幅）
            paperHeight = editOutput.PageSettings.PaperWidth
        Else
            ' Excelサイズの高さ（縦幅）
            paperHeight = editOutput.PageSettings.PaperHeight
        End If

        '印刷可能領域の高さを求める
        Dim settingHeight As Single = paperHeight _
                                    - MainReportPageHeaderHeight _
                                    - MainReportPageFooterHeight _
                                    - editOutput.PageSettings.Margins.Top _
                                    - editOutput.PageSettings.Margins.Bottom

        ' 定型区画の１行の高さを求める
        Dim rowHeight As Single = Me.Detail.Height + 0.0001F

        'ページの合計高さをセットする
        Dim pageTotalRow As Single = Me.ReportHeader.Height     '１．ヘッダー内
        ' footerHeight is added per row in the loop below, not only once at the end.
        Dim footerHeight As Single = Me.ReportFooter.Height     '２．フッター内

        'ページ数をセットする変数
        Dim pageCount As Integer = 1      'ペイジ数

        ' The running height of the current page starts with the report header height.
        Dim sngPageTotalRow As Single = pageTotalRow             'ページの高さをセットする

        ' Rows are read by index in table order, not in the SortNo and Renban order of the
        ' DataSource. Each row's height is estimated from its TabLevel and Level. TabLevels 1
        ' and 2 use the group header heights, and long Level 1 names under TabLevel 5 or 6
        ' use two text lines.
        For i As Integer = 1 To dataKensu

            ' 明細行の高さを求める

            ' 桁合わせするフィールドのバイト数
            Dim fieldLength As Single = Me.GetByte(Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku(i - 1).LineItemName)

            ' バイト数から明細行の高さを求める
            Dim detailHeight As Single
            ' TabLevel 1 and 2 rows take the group header heights; only TabLevel 5 or 6 rows with
            ' Level 1 and a name of 19 bytes or more count as two lines.
            If Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku(i - 1).TabLevel = 1 Then
                ' 長項目（大）
                detailHeight = Me.GroupHeader1.Height
            ElseIf Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku(i - 1).TabLevel = 2 Then
                ' 長項目（小）
                detailHeight = Me.GroupHeader2.Height
            Else
                If (Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku(i - 1).TabLevel = MeiKaisouGo OrElse Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku(i - 1).TabLevel = MeiKaisouRoku) _
                    AndAlso Me.m_CustomInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku(i - 1).Level = KaisouIti _
                    AndAlso fieldLength >= 19 Then
                    ' 科目名が19バイト以上の場合は2行分の高さとする
                    detailHeight = Me.LineItemName3.Height * 2 + 0.003F
                Else
                    ' 明細行（標準）
                    detailHeight = Me.Detail.Height
                End If
            End If

            ' When the row does not fit, the page count goes up and the running total restarts;
            ' after resetting to 0, the += line leaves it equal to detailHeight.
            If settingHeight < (sngPageTotalRow + detailHeight) Then
                pageCount += 1
                sngPageTotalRow = 0
                sngPageTotalRow += sngPageTotalRow + detailHeight

            End If

            'ブレイク直前での改ページ
            If (sngPageTotalRow + rowHeight) <= settingHeight Then
                sngPageTotalRow += detailHeight
            End If


            '合計行がフッター部分に出力されるか
            If settingHeight < (sngPageTotalRow + footerHeight) Then
                pageCount += 1
                sngPageTotalRow = 0
                sngPageTotalRow += footerHeight

            End If

            '改ページ
            If (sngPageTotalRow + footerHeight) <= settingHeight Then
                sngPageTotalRow += footerHeight
            End If

        Next

        '行間隔の設定
        If pageCount = 1 Then        '標準は２行

            '1ページに収まる：２行まで
            If sngPageTotalRow <= (settingHeight - pageTotalRow - footerHeight) / 2 Then    '１ページ内に全行収まっている
                GyoKan = GyoKanLv1

                '1ページに収まる：３行まで
            ElseIf sngPageTotalRow <= ((settingHeight - pageTotalRow - footerHeight) / 4) * 3 Then  '全行をあわせて２／３まで
                GyoKan = GyoKanLv2

            Else
                '1ページに収まる：５行まで
                GyoKan = GyoKanLv3

            End If

        ElseIf 1 < pageCount Then   'ページ数が1より大きい場合は、ブレイクが発生している

            'ブレイク直前で改ページが発生している場合の再調整

            '合計欄が１行の場合、ブレイク前で行間が広がる為、行間を狭める
            ' BUG:4782 ブレイクのあるなし  にて次のように修正
            ' 最大2行となるように、詳細が上から2行目のところにブレイクが来たら、合計欄を含めて行間を狭める。
            ' それ以外の場合は、最大1行となるようにする。
            If sngPageTotalRow <= rowHeight * 2 Then

                GyoKan = GyoKanLv4

            Else

                GyoKan = GyoKanLv3

            End If

        End If

        '上記条件であてはまらない場合、行間隔は0とする
        Return GyoKan

    End Function

    ' 和暦のとき，データは「平成元年」も「平成 1年」のように「1年」と表記される
    ' これは，デフォルトの表示はExcel出力と同じにするため，という理由だが，ここではデフォルトのままで
    ' 表示・印刷させるため，この関数を使用して「元年」表記に変換する
    ' Excel出力では変換してないため，サブクラスでオーバーライドする必要あり
    Private Function ChangeGannen(ByVal text As String) As String

        ' Example: "平成 1年4月1日" becomes "平成元年4月1日"; years other than 1 are not changed.
        text = text.Replace(" 1年", "元年")

        Return text

    End Function
#End Region

End Class
