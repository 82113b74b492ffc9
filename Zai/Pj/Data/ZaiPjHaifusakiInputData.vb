' Bundles three reference data objects (basic financial information, department information and
' category-name information) into one input object. Each is a read and write property over a field
' that starts as Nothing, and each Description attribute gives designers and property grids that
' read System.ComponentModel metadata a text to display.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 財務プロジェクト情報_入力情報クラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.7.0")> _
Public Class ZaiPjHaifusakiInputData
    ''' <summary>
    ''' 財務基本情報データを取得または設定します
    ''' </summary>
    ''' <value>財務基本情報データ</value>
    ''' <returns>財務基本情報データ</returns>
    <Description("財務基本情報データを取得または設定します。")>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData

        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = value
        End Set
    End Property
    ''' <summary>
    ''' All three fields start explicitly as Nothing and the class never creates them, so a consumer
    ''' has to check each one before use.
    ''' </summary>
    Private m_ZaiBasicInfo As ZaiBasicInfoData = Nothing

    ''' <summary>
    ''' 財務用部門情報データを取得または設定します
    ''' </summary>
    ''' <value>財務用部門情報データ</value>
    ''' <returns>財務用部門情報データ</returns>
    <Description("財務用部門情報データを取得または設定します。")>
    Public Property CmmZaiBumonInfo() As CmmZaiKomonsakiBumonInfoData

        Get
            Return Me.m_CmmZaiBumonInfo
        End Get
        Set(value As CmmZaiKomonsakiBumonInfoData)
            Me.m_CmmZaiBumonInfo = value
        End Set
    End Property
    Private m_CmmZaiBumonInfo As CmmZaiKomonsakiBumonInfoData = Nothing

    ''' <summary>
    ''' 区分名称情報データを取得または設定します
    ''' </summary>
    ''' <value>区分名称情報データ</value>
    ''' <returns>区分名称情報データ</returns>
    <Description("区分名称情報データを取得または設定します。")>
    Public Property ZaiKbnNameInfo() As ZaiKbnNameInfoData

        Get
            Return Me.m_ZaiKbnNameInfo
        End Get
        Set(value As ZaiKbnNameInfoData)
            Me.m_ZaiKbnNameInfo = value
        End Set
    End Property
    Private m_ZaiKbnNameInfo As ZaiKbnNameInfoData = Nothing

End Class
