Option Explicit On
Option Strict On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' 資産表勘定科目集計機能　結果データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSwShisanhyoKanjoShukeiResultData
    Inherits ResultData
#Region "変数宣言"

    ''' <summary>
    ''' 資産表勘定科目集計データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShisanhyoKanjoShukeiDs As CZaiShisanhyoKanjoShukeiData

    ''' <summary>
    ''' 入金計
    ''' </summary>
    ''' <remarks></remarks>
    Private m_NyukinTotal As Decimal

    ''' <summary>
    ''' 出金計
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShukkinTotal As Decimal

    ''' <summary>
    ''' 計
    ''' </summary>
    ''' <remarks></remarks>
    Private m_Total As Decimal

    ''' <summary>
    ''' 資産表の貸借バランスチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BalanceCheckDs As CZaiBalanceCheckData

#End Region

#Region "プロパティ"


    ''' <summary>
    ''' 資産表勘定科目集計のデータセットのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShisanhyoKanjoShukeiDs() As CZaiShisanhyoKanjoShukeiData
        Set(ByVal Value As CZaiShisanhyoKanjoShukeiData)
            ' This class declares no Dispose, so releasing the two datasets held here is left to
            ' the caller.
            m_ShisanhyoKanjoShukeiDs = Value
        End Set
        Get
            ShisanhyoKanjoShukeiDs = m_ShisanhyoKanjoShukeiDs
        End Get
    End Property

    ''' <summary>
    ''' 入金計のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NyukinTotal() As Decimal
        Set(ByVal Value As Decimal)
            ' Decimal keeps amounts exact: 0.1 plus 0.2 gives exactly 0.3, with no binary rounding
            ' drift.
            m_NyukinTotal = Value
        End Set
        Get
            NyukinTotal = m_NyukinTotal
        End Get
    End Property


    ''' <summary>
    ''' 出金計のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShukkinTotal() As Decimal
        Set(ByVal Value As Decimal)
            ' Each total is stored as given. No relation between the three totals is enforced
            ' here.
            m_ShukkinTotal = Value
        End Set
        Get
            ShukkinTotal = m_ShukkinTotal
        End Get
    End Property

    ''' <summary>
    ''' 計のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Total() As Decimal
        Set(ByVal Value As Decimal)
            ' This value is set independently and is not recomputed when NyukinTotal or
            ' ShukkinTotal change.
            m_Total = Value
        End Set
        Get
            Total = m_Total
        End Get
    End Property

    ''' <summary>
    ''' バランスチェックデータセットクラスのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BalanceCheckDs() As CZaiBalanceCheckData
        Set(ByVal Value As CZaiBalanceCheckData)
            ' The dataset is stored as given, and Nothing is accepted.
            m_BalanceCheckDs = Value
        End Set
        Get
            BalanceCheckDs = m_BalanceCheckDs
        End Get
    End Property
#End Region

End Class
