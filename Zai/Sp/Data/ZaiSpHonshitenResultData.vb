' Bundles five data sets for the head-office/branch account and period report: subsidiary info,
' subsidiary period control info, asset basic info, head-office/branch merge data and subsidiary
' department info. Each is created at construction and exposed through a plain get/set property.
' Dispose releases all five in declaration order.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 本支店勘定科目及び期間 帳票 結果データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpHonshitenResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' Fields are created with New, so each property returns an object until a caller replaces it.
    ''' The setters accept Nothing, but a Nothing field makes Dispose throw.
    ''' </summary>
    Private m_CmmKomonsakiInfo As New CmmKomonsakiInfoData
    Private m_CmmKomonsakiShoriKbn As New CmmKomonsakiShoriKbnData
    Private m_ZaiBasicInfo As New ZaiBasicInfoData
    Private m_ZaiHonshitenGappei As New ZaiHonshitenGappeiKomonsakiData
    Private m_CmmZaiKomonsakiBumonInfo As New CmmZaiKomonsakiBumonInfoData

    ''' <summary>
    '''　子会社情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfo = Value
        End Set
    End Property

    ''' <summary>
    '''　子会社期間制御情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiShoriKbn() As CmmKomonsakiShoriKbnData
        Get
            Return m_CmmKomonsakiShoriKbn
        End Get
        Set(ByVal Value As CmmKomonsakiShoriKbnData)
            m_CmmKomonsakiShoriKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 資産基本情報(資産固定資産管理テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' 本支店合併(資産本支店合併子会社テーブル)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ZaiHonshitenGappei() As ZaiHonshitenGappeiKomonsakiData
        Get
            Return m_ZaiHonshitenGappei
        End Get
        Set(ByVal Value As ZaiHonshitenGappeiKomonsakiData)
            m_ZaiHonshitenGappei = Value
        End Set
    End Property

    ''' <summary>
    ''' 資産子会社部門情報　
    ''' </summary>
    ''' <remarks></remarks>
    Public Property BumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            ' The public name BumonInfo maps to the field m_CmmZaiKomonsakiBumonInfo, so a search
            ' by the field's name will not find callers.
            Return m_CmmZaiKomonsakiBumonInfo
        End Get
        Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
            m_CmmZaiKomonsakiBumonInfo = Value
        End Set
    End Property

    ''' <summary>
    ''' Disposes the five fields without Nothing checks. An object assigned through a setter is
    ''' disposed here, and an instance it replaced is not disposed by this method.
    ''' </summary>
    Public Overloads Sub Dispose()
        Me.m_CmmKomonsakiInfo.Dispose()
        Me.m_CmmKomonsakiShoriKbn.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
        Me.m_ZaiHonshitenGappei.Dispose()
        Me.m_CmmZaiKomonsakiBumonInfo.Dispose()
    End Sub

End Class
