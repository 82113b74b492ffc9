' Input for splitting journal-voucher search results by tax amount: a search-result dataset
' created with the instance, plus an Integer processing division. It overrides ResultData's
' FindDataset and Dispose, so callers working through the base type reach the one dataset by its
' type name and release it through the same base call.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳伝票検索結果データを分割するためのInput引数クラス(新)
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiFw2ZeigakuShiwakeBunriByShiwakeSearchKekkaInfoInputData
    Inherits ResultData

#Region "メンバー"
    ''' <summary>会計仕訳検索結果情報データセット</summary>
Private m_CShiwakeSearchKekkaDs As New CZaiShiwakeSearchKekkaInfoData

    '処理区分
    Private m_ShoriKbn As Integer

#End Region
#Region "プロパティ"
    ''' <summary>会計仕訳検索結果情報データセット</summary>
''' <value>会計仕訳検索結果情報データセット</value>
''' <returns>会計仕訳検索結果情報データセット</returns>
Public Property CShiwakeSearchKekkaDs() As CZaiShiwakeSearchKekkaInfoData
Get
CShiwakeSearchKekkaDs = m_CShiwakeSearchKekkaDs
End Get
Set(ByVal Value As CZaiShiwakeSearchKekkaInfoData)
m_CShiwakeSearchKekkaDs = Value
End Set
End Property

''' <summary>処理区分プロパティ</summary>
''' <value>0:新規仕訳追加、税額検索成功の場合、1:税額検索失敗の場合、2:税額詳細検索成功の場合、3:税額詳細検索失敗の場合、4:検索失敗の場合</value>
''' <returns>処理区分</returns>
Public Property ShoriKbn() As Integer
Get
' Returned as stored; the 0 to 4 meanings in the doc comment are not checked, and an unset value
' reads 0.
ShoriKbn = m_ShoriKbn
End Get
Set(ByVal Value As Integer)
m_ShoriKbn = Value
End Set
End Property
#End Region
#Region "FindDataset"
''' <summary>
''' DataSetをTypeIDで取得
''' </summary>
''' <param name="TypeDataSetId">取得するデータセットのタイプID</param>
Public Overrides Function FindDataset(ByVal TypeDataSetId As String) As DataSet

' データセットの切り替え
Select Case TypeDataSetId
Case "CZaiShiwakeSearchKekkaInfoData"
	FindDataset = m_CShiwakeSearchKekkaDs
Case Else
	' 該当しないId
	FindDataset = Nothing
End Select

End Function
#End Region

''' <summary>
''' 自分自身が確保しているリソースを開放する
''' </summary>
Public Overrides Sub Dispose()
' There is no Nothing check. The dataset exists from construction, but if a caller assigned
' Nothing to CShiwakeSearchKekkaDs, this call throws NullReferenceException.
m_CShiwakeSearchKekkaDs.Dispose()
End Sub
End Class
