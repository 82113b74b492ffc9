' Carries what a daily-total report output receives: a slip date, the print detail data and a flag
' for calls from the material menu. Properties are plain read/write over their fields, with no
' checks.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
''' <summary>
''' 出力電票(日計表)へのインターフェース構造体
''' </summary>
''' <history>
''' v1.3.0　2009.03.11　構造体にファイル名追加
'''                 20090227 処理追加（日計表出力電票に引き渡しクラスにフラグを追加）
''' </history>
''' <VersionInfo>
''' 1.2.0
''' </VersionInfo>
<ClassVersionAttribute(("1.2.0"))> _
Public Class ZaiSwNikkeiHyoOutputHolder
    Inherits DataHolder

#Region "メンバ変数"


    ''' <summary>
    ''' A Date field defaults to Date.MinValue (1 January of year 1) until a caller assigns a slip
    ''' date.
    ''' </summary>
    Private m_DenpyoDate As Date

''' <summary>日計表印刷データ </summary>
Private m_NikkeiHyoOutputMeisai As CZaiNikkeihyoOutputMeisaiData

''' <summary>
''' This flag reads False unless a caller sets it.
''' </summary>
Private m_IsFromZaiMenu As Boolean


#End Region

#Region "プロパティ"


''' <summary>
''' 日付
''' </summary>
Public Property DenpyoDate() As Date
Get
Return m_DenpyoDate
End Get
Set(ByVal Value As Date)

m_DenpyoDate = Value
End Set
End Property

''' <summary>日計表印刷データ</summary>
Public Property NikkeiHyoOutputMeisai() As CZaiNikkeihyoOutputMeisaiData
Get

Return m_NikkeiHyoOutputMeisai
End Get
Set(ByVal Value As CZaiNikkeihyoOutputMeisaiData)

m_NikkeiHyoOutputMeisai = Value
End Set
End Property

''' <summary>資材メニューより呼ばれたか</summary>
''' <remarks>20090227</remarks>
Public Property IsFromZaiMenu() As Boolean
Get

Return m_IsFromZaiMenu
End Get
Set(ByVal Value As Boolean)

m_IsFromZaiMenu = Value
End Set
End Property

#End Region

End Class
