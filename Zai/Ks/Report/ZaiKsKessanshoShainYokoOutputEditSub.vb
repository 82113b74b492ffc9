' Lays out one row per record of a detail table, plus a header, for a financial statement
' subreport built on ZaiFwAREditBase. ReportStart takes the customize data from OutputInfo and
' sets up justified fields. DataInitialize binds fourteen amount text boxes to data fields. For
' each record, FetchData stores the level, underline code and item name in fields, which
' Detail_Format then reads to choose the name column, the underline and the amount font reduction.
' ReportHeader_Format fills the title, name, period and unit from the customize data set in
' ReportStart, so it depends on that handler having run.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' 決算書（本体項目）
''' </summary>
Public Partial Class ZaiKsKessanshoShainYokoOutputEditSub
    Inherits ZaiFwAREditBase

#Region "定数"
    ''' <summary>
    ''' The count and total length are given to the base class before JustifyFieldInit runs. The
    ''' font size is passed only when the header title is justified.
    ''' </summary>
    Private Const KintouWaritukeCount As Integer = 1 '均等割付数
    Private Const KintouWaritukeLength As Integer = 30 '均等割付合計長さ
    Private Const KintouWaritukeFontSize As Single = 4.3

    Private Const DefaultFontSize As Single = 7.5

    ''' <summary>
    ''' Every amount box is passed this length together with DefaultFontSize to TextAutoReduction,
    ''' and the base class decides how far to shrink the text.
    ''' </summary>
    Private Const MaxLength As Integer = 19

    ' 階層：0「空白」
    Private Const KaisouZero As Integer = 0
    ' 階層：1「空白」
    Private Const KaisouIti As Integer = 1

    ''' <summary>
    ''' These are compared as strings with the KasenKbn field. Any other code matches no branch, so
    ''' LineUnder keeps the visibility and weight set for the previous row.
    ''' </summary>
    Private Const KasenKbnNasi As String = "0"      '下線無し
    Private Const KasenKbnJissen As String = "1"    '下線_実線
    Private Const KasenKbnFutosen As String = "2"   '下線_太線

#End Region

#Region "レポートスコープ変数"
    ''' <summary>
    ''' Assigned in ReportStart and read only in ReportHeader_Format.
    ''' </summary>
    Private m_CustomInfo As Data.ZaiKsKessanshoResultData
    ''' <summary>
    ''' These three fields carry values from FetchData to the Detail_Format of the same record.
    ''' </summary>
    Private m_Kaisou As Integer
    Private m_LineUnder As String
    Private m_LineItemName As String

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
        BoldOutputPermit = False
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' レポート前処理－イベント
    ''' </summary>
    Private Sub ZaiKsKessanshoShainYokoOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        Try
            '固定領域のカスタマイズ情報を受け取る
            m_CustomInfo = CType(OutputInfo.Customize, Data.ZaiKsKessanshoResultData)

            '均等割付設定
            JustifyFieldCount = KintouWaritukeCount
            JustifyLength = KintouWaritukeLength

            '均等割付フィールド初期化（ReportHeader）
            JustifyFieldInit(ReportHeader)

            '均等割付フィールド初期化（Detail）
            JustifyFieldInit(Detail)

        Catch Ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ZaiKsKessanshoShainYokoOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.DataInitialize
        Try
            ' Each DataField string must name a column in the data source, not a control.
            ' KurinobeHejjiSonneki, for example, is bound to "KurinobeHedgeSonneki".
            Shihonkin.DataField = "Shihonkin"
            ShihonJunbikin.DataField = "ShihonJunbikin"
            SonotaShihonjoyokin.DataField = "SonotaShihonjoyokin"
            ShihonjoyokinGokei.DataField = "ShihonjoyokinGokei"
            RiekiJunbikin.DataField = "RiekiJunbikin"
            Tsumitatekin1.DataField = "Tsumitatekin1"
            Tsumitatekin2.DataField = "Tsumitatekin2"
            KurinobeRiekiJoyokin.DataField = "KurinobeRiekiJoyokin"
            RiekiJoyokinGokei.DataField = "RiekiJoyokinGokei"
            KabunushiShihonGokei.DataField = "KabunushiShihonGokei"
            SonotaYukashokenHyokasagakukin.DataField = "SonotaYukashokenHyokasagakukin"
            KurinobeHejjiSonneki.DataField = "KurinobeHedgeSonneki"
            HyokaKansanSagakutoGokei.DataField = "HyokaKansanSagakutoGokei"
            JunShisanGokei.DataField = "JunShisanGokei"

            Exit Sub
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' ReportHeaderフォーマットイベント.
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント発生時の状況を保持する EventArgs。</param>
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        Try
            ReportHeaderFormat(sender, e)

            '---- ヘッダー情報 ----

            '決算書
            Title.Value = m_CustomInfo.KessanshoDs.m_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle
            JustifyFull(Title, False, KintouWaritukeFontSize, 0, 0)

            '所属先名
            KomonsakiName.Value = m_CustomInfo.KessanshoDs.m_ZaiKessansho(0).HyoshikomonsakiName

            '自事業年度
            FromJigyoNendo.Value = "自 " + ChangeGannen(m_CustomInfo.FromNendo)

            '至事業年度
            ToJigyoNendo.Value = "至 " + ChangeGannen(m_CustomInfo.ToNendo)

            '単位
            Tanni.Value = "（単位：" & m_CustomInfo.Tanni & "）"

            '列名１，２
            RowName1.Value = m_CustomInfo.KessanshoDs.m_ZaiKessansho(0).KabunushiShihonRowName1
            RowName2.Value = m_CustomInfo.KessanshoDs.m_ZaiKessansho(0).KabunushiShihonRowName2

        Catch ex As Exception
            Throw
        End Try
    End Sub
#End Region

#Region "メソッド"

    Private Sub ZaiKsKessanshoShainYokoOutputEditSub_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData
        Try
            ' The values are read here, while Fields still points at the current record.
            m_Kaisou = NullReplace.NInt(Fields("Level").Value)
            m_LineUnder = NullReplace.NStr(Fields("KasenKbn").Value)
            m_LineItemName = NullReplace.NStr(Fields("LineItemName").Value)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            '階層
            If m_Kaisou = KaisouZero Then
                KamokuNameS.Value = ""
            ElseIf m_Kaisou = KaisouIti Then
                KamokuNameS.Value = m_LineItemName
            End If

            If m_Kaisou = KaisouZero Then
                KamokuNameL.Value = m_LineItemName
            ElseIf m_Kaisou = KaisouIti Then
                KamokuNameL.Value = ""
            End If

            '下線
            If m_LineUnder = KasenKbnNasi Then
                '設定なし
                LineUnder.Visible = False

            ElseIf m_LineUnder = KasenKbnJissen Then
                ' 実線0.5
                LineUnder.Visible = True
                SetLineWeight(LineUnder, FwkConst.LineWeight.Jissen)

            ElseIf m_LineUnder = KasenKbnFutosen Then
                ' 太線1
                LineUnder.Visible = True
                SetLineWeight(LineUnder, FwkConst.LineWeight.Futoi)
            End If

            '縮小処理
            TextAutoReduction(Shihonkin, DefaultFontSize, MaxLength)
            TextAutoReduction(ShihonJunbikin, DefaultFontSize, MaxLength)
            TextAutoReduction(SonotaShihonjoyokin, DefaultFontSize, MaxLength)
            TextAutoReduction(ShihonjoyokinGokei, DefaultFontSize, MaxLength)
            TextAutoReduction(RiekiJunbikin, DefaultFontSize, MaxLength)
            TextAutoReduction(Tsumitatekin1, DefaultFontSize, MaxLength)
            TextAutoReduction(Tsumitatekin2, DefaultFontSize, MaxLength)
            TextAutoReduction(KurinobeRiekiJoyokin, DefaultFontSize, MaxLength)
            TextAutoReduction(RiekiJoyokinGokei, DefaultFontSize, MaxLength)
            TextAutoReduction(KabunushiShihonGokei, DefaultFontSize, MaxLength)
            TextAutoReduction(SonotaYukashokenHyokasagakukin, DefaultFontSize, MaxLength)
            TextAutoReduction(KurinobeHejjiSonneki, DefaultFontSize, MaxLength)
            TextAutoReduction(HyokaKansanSagakutoGokei, DefaultFontSize, MaxLength)
            TextAutoReduction(JunShisanGokei, DefaultFontSize, MaxLength)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' 文字列の「年」を「元年」に変換します。
    ''' </summary>
    ''' <param name="text">文字列</param>
    Private Function ChangeGannen(ByVal text As String) As String
        ' Replace changes every occurrence, including the leading space. " 11年" does not contain "
        ' 1年", so it is left as it is. A Nothing argument throws a NullReferenceException here.
        text = text.Replace(" 1年", "元年")
        Return text
    End Function

#End Region

End Class
