' Shows per-month Data.ZaiShiwakeMaisuData records in ShiwakeSheet, one sheet row per element of
' the Shiwakeds array. The data is fetched and drawn on Load (outside design mode) and again
' whenever ChangeKomonsakiGuide replaces the user context. In both cases GetDBtoGuideData fetches
' month data and then the per-month records built from it, and DisplayGuide writes them to the
' sheet. The three Boolean properties only store flags that DisplayGuide reads, so changing one
' shows nothing until DisplayGuide runs again. GetSelectRow searches the same array that the sheet
' displays.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Public Class frmZaiFwInnerShiwakeGuide
    Inherits ZaiFwUserControlBase

    ''' <summary>
    ''' Backing array for GuideData; element i is written to sheet row i. GetDBtoGuideData replaces
    ''' it wholesale, so an array set through GuideData before Load is overwritten by the fetched
    ''' data.
    ''' </summary>
    Private Shiwakeds() As Data.ZaiShiwakeMaisuData
    Private m_ShowDeleteCount As Boolean = False
    Private m_ShowYokki As Boolean = False
    ''' <summary>
    ''' Holds the result of GetTsukiInfoEx, which is then passed to GetShiwakeMaisuCount2.
    ''' </summary>
    Private TsukisuData As Data.ZaiFwTsukisuExpansionData
    Private m_ShiwakeStartCheck As Boolean = False

    ''' <summary>
    ''' 仕訳開始月未満を表示または非表示にします
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("仕訳開始月未満を表示または非表示にします"), _
        Category("Jalnorex"), DefaultValue(False)> _
    Public Property ShiwakeStartCheck() As Boolean
        Get
            Return m_ShiwakeStartCheck
        End Get
        Set(ByVal value As Boolean)
            m_ShiwakeStartCheck = value
        End Set
    End Property

    ''' <summary>
    ''' 削除枚数を表示または非表示にします
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("削除枚数を表示または非表示にします"), _
        Category("Jalnorex"), DefaultValue(False)> _
    Public Property ShowDeleteCount() As Boolean
        Get
            Return m_ShowDeleteCount
        End Get
        Set(ByVal value As Boolean)
            m_ShowDeleteCount = value
        End Set
    End Property

    ''' <summary>
    ''' 翌期の仕訳月を表示または非表示にします
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Description("翌期の仕訳月を表示または非表示にします"), _
        Category("Jalnorex"), DefaultValue(False)> _
    Public Property ShowYokki() As Boolean
        Get
            Return m_ShowYokki
        End Get
        Set(ByVal value As Boolean)
            m_ShowYokki = value
        End Set
    End Property

    ''' <summary>
    ''' データセットを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>PG側で条件取得前にセットすることを想定している。
    ''' 本プロパティセット後、実行するようにすること。</remarks>
    <Description("データセットを取得または設定します"), _
        Category("Jalnorex"), DefaultValue("")> _
    Public Property GuideData() As Data.ZaiShiwakeMaisuData()
        Get
            Return Shiwakeds
        End Get
        Set(ByVal value As Data.ZaiShiwakeMaisuData())
            Shiwakeds = value
        End Set
    End Property

    Private Sub frmZaiFwInnerShiwakeGuide_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Returning early in design mode keeps the designer from calling the gateways.
        If Me.DesignMode = True Then Exit Sub

        'DBから表示する分を取得
        'ガイドDS作成
        GetDBtoGuideData()
        DisplayGuide()
    End Sub

    Private Sub GetDBtoGuideData()
        Dim tsukisuGW As New ZaiFwTsukisuCalcLogicGW
        ' The month data is fetched first because the count query below takes it as an argument.
        TsukisuData = tsukisuGW.GetTsukiInfoEx(UserContext, 1)
        'メインクラスのプロパティにセット
        Dim gw As New ZaiFwShiwakeLogicGW
        '仕訳枚数を取得
        Shiwakeds = gw.GetShiwakeMaisuCount2(UserContext, TsukisuData)

    End Sub

    Public Sub DisplayGuide()

        With ShiwakeSheet
            ' Redraw stays off while every cell is written and is turned back on at the end, so
            ' the sheet repaints once.
            .Redraw = False
            ' Column 3 holds DeleteCount and is hidden unless ShowDeleteCount is True.
            If ShowDeleteCount = True Then
                .Columns(3).Hidden = False
            Else
                .Columns(3).Hidden = True
            End If

            Dim isData As Boolean
            ' Shiwakeds must be set before this runs, because reading Length on Nothing raises
            ' NullReferenceException.
            For i As Integer = 0 To Shiwakeds.Length - 1
                isData = True
                ' When ShowYokki is False, rows whose KiKbn is YokuKi are blanked but their back
                ' color is not touched, so they keep whatever color an earlier pass set. And does
                ' not short-circuit, so KiKbn is read even when ShowYokki is True.
                If m_ShowYokki = False And Shiwakeds(i).KiKbn = Data.ZaiFwConst.KiKbn.YokuKi Then
                    .Item(0, i).Value = Nothing
                    .Item(1, i).Value = Nothing
                    .Item(2, i).Value = Nothing
                    .Item(3, i).Value = Nothing
                    .Item(4, i).Value = Nothing
                    .Item(5, i).Value = Nothing
                Else
                    ' A row counts as data only if YukoKbn is true and, when ShiwakeStartCheck is
                    ' on, ShiwakeInputUmu is also true. Example: with YukoKbn true,
                    ' ShiwakeStartCheck True and ShiwakeInputUmu false, isData is False and the
                    ' row turns light gray with empty cells. With ShiwakeStartCheck False, the
                    ' same row is shown.
                    If NBool(Shiwakeds(i).YukoKbn) = False Then
                        isData = False
                    ElseIf m_ShiwakeStartCheck = True Then
                        If NBool(Shiwakeds(i).ShiwakeInputUmu) = False Then
                            isData = False
                        End If
                    End If

                    If isData = True Then

                        '確定月(翌期を除く)は背景色を変える
                        If NBool(Shiwakeds(i).KakuteiTsukiStatus) = True Then
                            ' A true KakuteiTsukiStatus paints the row Thistle. Any other value
                            ' resets it to Transparent, which also clears gray or Thistle left by
                            ' an earlier pass.
                            .Rows(i).BackColor = Color.Thistle
                        Else
                            .Rows(i).BackColor = System.Drawing.Color.Transparent
                        End If

                        ' Columns 0 to 5 take Tsukisu, NenGetsu, ShiwakeCount, DeleteCount, Nen
                        ' and Tsuki in that order.
                        .Item(0, i).Value = Shiwakeds(i).Tsukisu
                        .Item(1, i).Value = Shiwakeds(i).NenGetsu
                        .Item(2, i).Value = Shiwakeds(i).ShiwakeCount
                        .Item(3, i).Value = Shiwakeds(i).DeleteCount
                        .Item(4, i).Value = Shiwakeds(i).Nen
                        .Item(5, i).Value = Shiwakeds(i).Tsuki
                    Else
                        ' On this path the background changes and the cell values are cleared.
                        .Rows(i).BackColor = Color.LightGray
                        .Item(0, i).Value = Nothing
                        .Item(1, i).Value = Nothing
                        .Item(2, i).Value = Nothing
                        .Item(3, i).Value = Nothing
                        .Item(4, i).Value = Nothing
                        .Item(5, i).Value = Nothing
                    End If
                End If
                ' Column 1 is centered on every row, including blanked ones.
                .Item(1, i).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            Next
            .Redraw = True
        End With
    End Sub

    Public Function GetSelectRow(ByVal KiKbn As Data.ZaiFwConst.KiKbn, ByVal Tsukisu As String) As Data.ZaiShiwakeMaisuData
        GetSelectRow = Nothing

        Dim SelectNo As Integer = -1
        ' Linear search that stops at the first element whose KiKbn and Tsukisu both match; if
        ' none matches, the function result stays Nothing. Example: when the same Tsukisu appears
        ' under two KiKbn values, only the element with the requested KiKbn is returned.
        For i As Integer = 0 To Shiwakeds.Length - 1
            If Shiwakeds(i).KiKbn = KiKbn And Shiwakeds(i).Tsukisu = Tsukisu Then
                SelectNo = i
                Exit For
            End If
        Next

        If SelectNo <> -1 Then
            Return Shiwakeds(SelectNo)
        End If
    End Function

    ''' <summary>
    ''' 月数拡張プロパティにユーザーコンテクストをセットしてDBからデータ取得してガイドへ表示する
    ''' </summary>
    ''' <param name="Usercontext"></param>
    ''' <remarks></remarks>
    Public Sub ChangeKomonsakiGuide(ByVal Usercontext As Framework.Data.UserContextData)
        '月数拡張にセット
        Me.UserContext = Usercontext
        'ガイドDS作成
        GetDBtoGuideData()
        ' This runs only after UserContext is replaced and the data is refetched, since
        ' GetDBtoGuideData reads UserContext and DisplayGuide reads the array it fills.
        DisplayGuide()
    End Sub
End Class
