' Fills the officer section of a financial statement report. At report start it splits the officer
' and auditor rows of the customize data by YakushokuKbn. On each detail format it hands each set
' to its own ZaiKsKessanshoYakuinOutputEditSub2 subreport, copies three statement texts and the
' advisor name from the first M_ZaiKessansho row, and writes two submission dates through
' ChangeGannen. ReportStart must run before Detail.Format, because the format pass reads the
' arrays and m_CustomInfo that it sets.
Imports Jalnorex.Ixvorio.Framework.Report

Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData


Public Class ZaiKsKessanshoYakuinOutputEditSub
  Inherits Zai.Fw.Report.ZaiFwAREditBase

  '来期の決算書データのRow
  Private m_CustomInfo As Zai.Ks.Data.ZaiKsKessanshoResultData

  '役員データ取得用データ
  Private m_YakuinData As Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow()

  '監査役データ取得用データ
  Private m_KansayakuData As Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow()

  ' 役員区分(0:役員/1:監査役)
  Const YakuinKbn As String = "0"
  Const KansayakuKbn As String = "1"

  Public Sub New()
    InitializeComponent()
    BoldOutputPermit = False
  End Sub

#Region " 初期処理 "
  '-----------------------------------------------------------------------------
  '　処理概要　：　初期処理
  '-----------------------------------------------------------------------------
  Private Sub ZaiKsKessanshoYakuinOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    Try
      ' OutputInfo.Customize must hold a ZaiKsKessanshoResultData; any other type makes CType
      ' throw, and the Catch rethrows it unchanged.
      m_CustomInfo = CType(Me.OutputInfo.Customize, Zai.Ks.Data.ZaiKsKessanshoResultData)

      '役員を抽出
      m_YakuinData = CType(m_CustomInfo.YakushokuDs.M_ZaiKessanshoYakuinKansayaku.Select("YakushokuKbn = " & YakuinKbn), M_ZaiKessanshoYakuinKansayakuRow())

      '監査役を抽出
      m_KansayakuData = CType(m_CustomInfo.YakushokuDs.M_ZaiKessanshoYakuinKansayaku.Select("YakushokuKbn = " & KansayakuKbn), M_ZaiKessanshoYakuinKansayakuRow())

    Catch ex As Exception
      Throw
    End Try
  End Sub
#End Region

#Region " Detail処理 "
  Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    Try
      ' サブレポートの設定
      Dim subRep As New ZaiKsKessanshoYakuinOutputEditSub2
      ' A new pair of subreports is built each time Detail formats, one for officer rows and one
      ' for auditor rows; Select returns an empty array when no row has that kind.
      Dim subRep2 As New ZaiKsKessanshoYakuinOutputEditSub2

      ' ユーザコンテキスト
      subRep.UserContext = UserContext
      ' The same array goes into Customize and DataSource; the subreport's FetchData casts
      ' DataSource to Array to check its length.
      subRep.OutputInfo.Customize = m_YakuinData
      subRep.DataSource = m_YakuinData
      subRep.Script = ""
      Me.SubReport1.Report = subRep

      ' ユーザコンテキスト
      subRep2.UserContext = UserContext
      subRep2.OutputInfo.Customize = m_KansayakuData
      subRep2.DataSource = m_KansayakuData
      subRep2.Script = ""
      Me.SubReport2.Report = subRep2

      '以上の通り提出します
      YakuinText1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).YakuinText1
      '以上の決算書を公正妥当な監査基準により監査し
      YakuinText2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).YakuinText2
      'いずれも適法正確なる事を証明する
      YakuinText3.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).YakuinText3

      ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
      '提出日
      YakuinKessanDate1.Value = ChangeGannen(m_CustomInfo.YakuinDate1)

      ' Like the three texts above, index 0 needs at least one M_ZaiKessansho row; an empty table
      ' throws and the error propagates.
      KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).YakuinkomonsakiName

      '提出日
      YakuinKessanDate2.Value = ChangeGannen(m_CustomInfo.YakuinDate2)
      ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了

    Catch ex As Exception
      Throw

    End Try
  End Sub
#End Region

  ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
  Private Function ChangeGannen(ByVal text As String) As String

    ' 一年は元年に変換する。
    text = text.Replace(" 1年", "元年")

    ' Only a space-padded one is matched: "令和 1年5月" becomes "令和元年5月", while "令和11年" contains no "
    ' 1年" and is left as is.
    ChangeGannen = text
  End Function
  ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了

End Class
