' Pairs a CZaiKamokuZandakaData with a CZaiGokeiKamokuZandakaExData. The setters store whatever
' reference they are given, with no copying or disposal here.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKsShihankiZandakaData
    Inherits ResultData

    Private m_KamokuZandakaDs As CZaiKamokuZandakaData = Nothing
    Property KamokuZandakaDs() As CZaiKamokuZandakaData
        Get
            Return m_KamokuZandakaDs
        End Get
        Set(ByVal value As CZaiKamokuZandakaData)
            m_KamokuZandakaDs = value
        End Set
    End Property

    ''' <summary>
    ''' The explicit Nothing initializers match the default, so an unfilled instance returns Nothing
    ''' from both getters.
    ''' </summary>
    Private m_TotalKamokuZandakaDs As CZaiGokeiKamokuZandakaExData = Nothing
    Property TotalKamokuZandakaDs() As CZaiGokeiKamokuZandakaExData
        Get
            Return m_TotalKamokuZandakaDs
        End Get
        Set(ByVal value As CZaiGokeiKamokuZandakaExData)
            m_TotalKamokuZandakaDs = value
        End Set
    End Property

End Class
