' Renders one line per officer or auditor row from the array given as DataSource, printing the
' title either justified or plain depending on its Shift_JIS byte length. ReportStart sets up one
' justified field of 20 bytes on Detail, and DataInitialize binds both title fields to
' YakushokuName and Name to YakuinName. For each record, FetchData measures the current title into
' m_MojiByteCnt, and Detail.Format then uses that count to blank one of the two title fields, so
' only one shows per row.
Imports Jalnorex.Ixvorio.Framework.Report

Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData

Imports System.Text

Public Class ZaiKsKessanshoYakuinOutputEditSub2
  Inherits Zai.Fw.Report.ZaiFwAREditBase

  ''' <summary>１行あたりのバイト数</summary>
  Private m_MojiByteCnt As Integer

  ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
  ''全角の場合の１行あたりの文字数
  Const MojiByte As Integer = 10

  ''均等割付行数
  Const KintouWaritukeCount As Integer = 1

  ''均等割付けバイト数
  Const KintouWaritukeLength As Integer = 20

  ''均等割りつけフォントサイズ
  Const KintouWaritukeFontSize As Single = 5
  ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了

  Public Sub New()
    InitializeComponent()
    BoldOutputPermit = False
  End Sub

#Region " 初期処理 "
  '-----------------------------------------------------------------------------
  '　処理概要　：　初期処理
  '-----------------------------------------------------------------------------
  Private Sub ZaiKsKessanshoYakuinOutputEditSub2_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    Try
    ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
      ' 均等割付行数
      Me.JustifyFieldCount = KintouWaritukeCount
      ' 均等割付文字数
      Me.JustifyLength = KintouWaritukeLength
      ' 均等割付初期処理
      Me.JustifyFieldInit(Me.Detail)
    ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了
    Catch ex As Exception
      Throw

    End Try
  End Sub
#End Region

#Region " データ初期処理 "
  '-----------------------------------------------------------------------------
  '　処理概要　：　データバイドの設定
  '-----------------------------------------------------------------------------
  Private Sub ZaiKsKessanshoYakuinOutputEditSub2_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
    Try

      Yakushoku1.DataField = "YakushokuName"
      Yakushoku2.DataField = "YakushokuName"
      Name.DataField = "YakuinName"

    Catch ex As Exception
      Throw

    End Try
  End Sub
#End Region

#Region " データフェッチ時処理 "
  '-----------------------------------------------------------------------------
  '　処理概要　：　データフェッチ
  '-----------------------------------------------------------------------------
  Private Sub ZaiKsKessanshoYakuinOutputEditSub2_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    Try

      ' With an empty array there is no record, so the count is not measured and keeps its prior
      ' value.
      If CType(Me.DataSource, Array).Length > 0 Then
        Dim stYakuinName As String = NullReplace.NStr(Me.Fields("YakushokuName").Value)

        ' 全体
        m_MojiByteCnt = GetByte(stYakuinName)

      End If
    Catch ex As Exception
      Throw
    End Try
  End Sub

#End Region

#Region " 詳細表示時処理 "
  '-----------------------------------------------------------------------------
  '　処理概要　：　詳細表示時処理
  '-----------------------------------------------------------------------------
  Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
    Try
      MyBase.DetailFormat(sender, e)

    ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)開始
      ' 役職は全部10バイト以下のケース
      If m_MojiByteCnt <= MojiByte Then
        ' Titles of up to 10 Shift_JIS bytes go to Yakushoku2 and are spread across it at font
        ' size 5. For example, "取締役" is 3 full-width characters × 2 bytes = 6 bytes.
        Yakushoku1.Value = String.Empty
        ' 均等割付実行
        Me.JustifyFull(Yakushoku2, True, KintouWaritukeFontSize, 0, 0)

      Else
        ' Longer titles stay in Yakushoku1 as bound. For example, "代表取締役社長" is 7 × 2 = 14 bytes.
        Yakushoku2.Value = String.Empty
      End If
    ' 2016/05/25 #23514 M2.帳簿／財務諸表(修正依頼№117)終了

    Catch ex As Exception
      Throw
    End Try
  End Sub
#End Region

#Region "バイト数の取得"
  '-----------------------------------------------------------------------------
  '　処理概要　：　バイト数取得
  '　引　数　　:　(IN)stTarget：文字列
  '-----------------------------------------------------------------------------
  Private Function GetByte(ByVal stTarget As String) As Integer

    ' A Nothing string counts as 0 bytes, which makes Detail.Format choose the justified field.
    If stTarget Is Nothing Then
      GetByte = 0
    Else
      ' Shift_JIS counts each full-width character as 2 bytes and each half-width ASCII character
      ' as 1 byte, so "CEO" counts as 3 bytes.
      Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
    End If

  End Function
#End Region

End Class
