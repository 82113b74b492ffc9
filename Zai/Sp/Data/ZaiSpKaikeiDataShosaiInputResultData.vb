' Result data for the accounting data export detail input screen, holding one division-name master
' dataset behind a get/set property that Dispose releases.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 会計データエクスポート詳細入力画面の結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpKaikeiDataShosaiInputResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
#End Region

#Region "プロパティ"

Public Property KbnNameInfoData() As ZaiKbnNameInfoData
    Get
        Return Me.m_ZaiKbnNameInfoData
    End Get
    Set(ByVal Value As ZaiKbnNameInfoData)
        Me.m_ZaiKbnNameInfoData = Value
    End Set
End Property
''' <summary>
''' Calls Dispose on the field directly, so KbnNameInfoData must have been set first or this throws
''' a NullReferenceException.
''' </summary>
Public Sub Dispose() '2016/05/26 作業ID:012-005 修正 Start 
    ' 平成29年度修正依頼 070 会計データエクスポートから戻った際、閉じるボタン押下時に【閉じる】ダイヤログが表示される件
    Me.m_ZaiKbnNameInfoData.Dispose()
End Sub '2016/05/26 作業ID:012-005 修正 End
#End Region

End Class
