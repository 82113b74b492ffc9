' Holds the result of computing next-period opening balances: account and sub-account balances for
' the current period and for the next period, in four datasets of the same type. Because all four
' share CZaiKamokuZandakaData, the compiler does not catch one being assigned to the wrong slot.
' Nothing is allocated here and there is no Dispose, so the datasets start as Nothing and this
' class never releases them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' サブシステムで使われる翌期首残高計算結果保持用クラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiFw2YokukiKishuZanCalcInfoData
    Inherits ResultData

#Region "メンバー"
    ''' <summary>
    ''' Current-period (Toki) datasets; account balances and sub-account balances are kept in
    ''' separate datasets.
    ''' </summary>
    Private m_TokiKanjoKamokuZandakaDs As CZaiKamokuZandakaData      '当期勘定科目残高データセットデータ
    Private m_TokiHojoKamokuZandakaDs As CZaiKamokuZandakaData       '当期補助科目残高データセットデータ
    ''' <summary>
    ''' Next-period (Yokuki) datasets, matching the two current-period fields one for one.
    ''' </summary>
    Private m_YokukiKanjoKamokuZandakaDs As CZaiKamokuZandakaData    '翌期勘定科目残高データセットデータ
    Private m_YokukiHojoKamokuZandakaDs As CZaiKamokuZandakaData     '翌期補助科目残高データセットデータ
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 当期勘定科目残高データセットデータプロパティ
    ''' </summary>
    Public Property TokiKanjoKamokuZandakaDs() As CZaiKamokuZandakaData
        Get
            ' Getters return the field through the property name; setters store the value
            ' unchanged.
            TokiKanjoKamokuZandakaDs = m_TokiKanjoKamokuZandakaDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            m_TokiKanjoKamokuZandakaDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 当期補助科目残高データセットデータ
    ''' </summary>
    Public Property TokiHojoKamokuZandakaDs() As CZaiKamokuZandakaData
        Get
            TokiHojoKamokuZandakaDs = m_TokiHojoKamokuZandakaDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            m_TokiHojoKamokuZandakaDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 翌期勘定科目残高データセットデータ
    ''' </summary>
    Public Property YokukiKanjoKamokuZandakaDs() As CZaiKamokuZandakaData
        Get
            YokukiKanjoKamokuZandakaDs = m_YokukiKanjoKamokuZandakaDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            m_YokukiKanjoKamokuZandakaDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 翌期補助科目残高データセットデータ
    ''' </summary>
    Public Property YokukiHojoKamokuZandakaDs() As CZaiKamokuZandakaData
        Get
            YokukiHojoKamokuZandakaDs = m_YokukiHojoKamokuZandakaDs
        End Get
        Set(ByVal Value As CZaiKamokuZandakaData)
            m_YokukiHojoKamokuZandakaDs = Value
        End Set
    End Property

#End Region

End Class
