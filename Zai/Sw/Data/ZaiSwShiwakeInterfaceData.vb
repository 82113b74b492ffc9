Option Explicit On
Option Strict On

Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳入力処理インターフェースデータクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSwShiwakeInterfaceData
    Inherits ResultData

#Region "変数宣言 "

    ''' <summary>
    ''' 単銘柄取得用データセットインスタンス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TannitsuInfoDs As Fw.Data.CZaiTannitsuInfoData

    ''' <summary>
    ''' 帳簿情報データインスタンス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ChoboInfoDs As CZaiChoboInfoData

    ''' <summary>
    ''' 表示形式
    ''' </summary>
    ''' <remarks></remarks>
    Private m_Hyojikeishiki As Integer

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 単銘柄取得用データセット
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property TannitsuInfoDs() As Fw.Data.CZaiTannitsuInfoData
        Set(ByVal Value As Fw.Data.CZaiTannitsuInfoData)
            ' Nothing is accepted. This class declares no Dispose, so releasing the dataset stored
            ' here is left to the caller.
            m_TannitsuInfoDs = Value
        End Set
        Get
            TannitsuInfoDs = m_TannitsuInfoDs
        End Get
    End Property

    ''' <summary>
    ''' 帳簿情報データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ChoboInfoDs() As CZaiChoboInfoData
        Set(ByVal Value As CZaiChoboInfoData)
            ' The same holds here: the class never creates or releases this dataset.
            m_ChoboInfoDs = Value
        End Set
        Get
            ChoboInfoDs = m_ChoboInfoDs
        End Get
    End Property

    ''' <summary>
    ''' 表示形式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Hyojikeishiki() As Integer
        Set(ByVal Value As Integer)
            ' Any Integer is stored with no range check, and the value is 0 until a caller sets
            ' it.
            m_Hyojikeishiki = Value
        End Set
        Get
            Hyojikeishiki = m_Hyojikeishiki
        End Get
    End Property

    ''' <summary>
    ''' 日記帳元帳統合単銘柄取得用データセット
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NikkichoMotochoTanitsuData As Fw.Data.CZaiTannitsuInfoData
#End Region

End Class
