Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' -----------------------------------------------------------------------------
''' Project	 : 財務インターフェース
''' Class	 : ZaiSwNikkeiHyoData.vb
''' -----------------------------------------------------------------------------
''' <summary>
''' 仕訳帳処理データクラス
''' </summary>
''' <remarks></remarks>
''' <history>
'''     2011/02/05
'''         データクラスバージョン　1.2.0　に変更する
''' </history>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSwNikkeiHyoData
    Inherits ResultData

#Region "変数宣言"
    ''' <summary>
    ''' 現金出納帳作成データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_NikkeihyoOutputMeisaiData As CZaiNikkeihyoOutputMeisaiData

    ''' <summary>
    ''' 勘定科目データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KanjoKamokuData As ZaiKanjoKamokuData

    ''' <summary>
    ''' 基本情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BasicInfoData As ZaiBasicInfoData

    ''' <summary>
    ''' 借受科目（内部ID）
    ''' </summary>
    '''<remarks></remarks>
    Private m_KariukeKamokuNaibuID As Integer

    ''' <summary>
    ''' 借払科目（内部ID）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KaribaraiKamokuNaibuID As Integer

    ''' <summary>
    ''' 前回渡された伝票選択コントロール日付
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SaveDate As Date

    ''' <summary>
    ''' 記区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SaveKiKbn As Integer

    ''' <summary>
    ''' 決算区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SaveKessanKbn As Integer

    ''' <summary>
    ''' 月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SaveTsuki As Integer

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 現金出納帳作成データプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property NikkeihyoOutputMeisaiData() As CZaiNikkeihyoOutputMeisaiData
        Set(ByVal Value As CZaiNikkeihyoOutputMeisaiData)
            ' This class never creates any dataset member, so each stays Nothing until a caller
            ' assigns it. That is why Dispose tests for Nothing first.
            m_NikkeihyoOutputMeisaiData = Value
        End Set
        Get
            NikkeihyoOutputMeisaiData = m_NikkeihyoOutputMeisaiData
        End Get
    End Property

    ''' <summary>
    ''' 勘定科目データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KanjoKamokuData() As ZaiKanjoKamokuData
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_KanjoKamokuData = Value
        End Set
        Get
            KanjoKamokuData = m_KanjoKamokuData
        End Get
    End Property

    ''' <summary>
    ''' 基本情報データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BasicInfoData() As ZaiBasicInfoData
        Set(ByVal Value As ZaiBasicInfoData)
            m_BasicInfoData = Value
        End Set
        Get
            BasicInfoData = m_BasicInfoData
        End Get
    End Property

    ''' <summary>
    ''' 借受科目（内部ID）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KariukeKamokuNaibuID() As Integer
        Set(ByVal Value As Integer)
            ' 0 is the default until a caller sets it, and no range or existence check is applied
            ' to the ID here.
            m_KariukeKamokuNaibuID = Value
        End Set
        Get
            KariukeKamokuNaibuID = m_KariukeKamokuNaibuID
        End Get
    End Property

    ''' <summary>
    ''' 借払科目（内部ID）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KaribaraiKamokuNaibuID() As Integer
        Set(ByVal Value As Integer)
            ' As with KariukeKamokuNaibuID, the value is stored as given and defaults to 0.
            m_KaribaraiKamokuNaibuID = Value
        End Set
        Get
            KaribaraiKamokuNaibuID = m_KaribaraiKamokuNaibuID
        End Get
    End Property

    ''' <summary>
    ''' SaveDate
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SaveDate() As Date
        Set(ByVal Value As Date)
            ' This holds the previous selection together with SaveKiKbn, SaveKessanKbn and
            ' SaveTsuki. It reads as Date.MinValue until it has been set once.
            m_SaveDate = Value
        End Set
        Get
            SaveDate = m_SaveDate
        End Get
    End Property

    ''' <summary>
    ''' SaveKiKbn
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SaveKiKbn() As Integer
        Set(ByVal Value As Integer)
            ' The value is stored as given, with no range or code check, and defaults to 0.
            m_SaveKiKbn = Value
        End Set
        Get
            SaveKiKbn = m_SaveKiKbn
        End Get
    End Property

    ''' <summary>
    ''' SaveKessanKbn
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SaveKessanKbn() As Integer
        Set(ByVal Value As Integer)
            m_SaveKessanKbn = Value
        End Set
        Get
            SaveKessanKbn = m_SaveKessanKbn
        End Get
    End Property

    ''' <summary>
    ''' SaveTsuki
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SaveTsuki() As Integer
        Set(ByVal Value As Integer)
            ' No check is made that the month lies in any range; 0 means only that nothing has
            ' been assigned yet.
            m_SaveTsuki = Value
        End Set
        Get
            SaveTsuki = m_SaveTsuki
        End Get
    End Property
#End Region

#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' All three datasets can be Nothing because the class never creates them, so each one is
        ' checked before its Dispose call.
        If m_NikkeihyoOutputMeisaiData IsNot Nothing Then
            m_NikkeihyoOutputMeisaiData.Dispose()
        End If
        If m_KanjoKamokuData IsNot Nothing Then
            m_KanjoKamokuData.Dispose()
        End If
        If m_BasicInfoData IsNot Nothing Then
            m_BasicInfoData.Dispose()
        End If
    End Sub
#End Region

End Class
