' Returns the result of setting breakdown values: a breakdown-total dataset and a category-name
' dataset. Both are created with the instance, so the properties never read Nothing unless a
' caller assigns Nothing. The class has no Dispose of its own to release them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>内訳値設定処理の結果情報クラス(新)</summary>
<ClassVersion("1.3.0")>
Public Class ZaiFw2UchiwakeSetteiResultData
Inherits ResultData

#Region "メンバー"
Private m_ZaiGokeiUchiwakeData As New ZaiGokeiUchiwakeData '内訳値計データセット
Private m_ZaiKbnNameInfoData As New ZaiKbnNameInfoData  '科目名称データセット
#End Region

#Region "プロパティ"
''' <summary>借方貸方並列用 項目値プロパティ</summary>
''' <value>内訳値計データセット</value>
''' <returns>内訳値計データセット</returns>
Public Property ZaiGokeiUchiwakeData() As ZaiGokeiUchiwakeData
	Get
		Return m_ZaiGokeiUchiwakeData
	End Get
	Set(ByVal Value As ZaiGokeiUchiwakeData)
		m_ZaiGokeiUchiwakeData = Value
	End Set
End Property
''' <summary>科目名称データセット</summary>
''' <value>科目名称データセット</value>
''' <returns>科目名称データセット</returns>
Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
	Get
		Return m_ZaiKbnNameInfoData
	End Get
	Set(ByVal Value As ZaiKbnNameInfoData)
		m_ZaiKbnNameInfoData = Value
	End Set
End Property

#End Region

End Class
