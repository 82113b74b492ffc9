' Holds the result of a per-kamoku shukei run: a two-slot Boolean flag array and three data sets
' for header, body and zei-betsu rows. The data sets are supplied by callers through plain
' properties, and Dispose releases all three and clears the references.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
''' <summary>
''' [本処理用]勘定科目別消費税集計処理結果データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.9.0")> _
Public Class ZaiShKamokuShukeiResultData
    Inherits ResultData

    ''' <summary>
    ''' Declared with upper bound 1, so the array starts with two elements, at indexes 0 and 1, both
    ''' False; the setter replaces the whole array, so its length afterwards is whatever the caller
    ''' passed.
    ''' </summary>
    Private m_OutputDataFlg(1) As Boolean
    Private m_KamokuShukeiHeaderDs As CZaiShKamokuShukeiHeaderData
    Private m_KamokuShukeiDs As CZaiShKamokuShukeiData
    Private m_KamokuShukeiZeiBetsuDs As CZaiShKamokuShukeiZeiBetsuData

    Public Property OutputDataFlg() As Boolean()
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean())
            Me.m_OutputDataFlg = value
        End Set
    End Property
    Public Property KamokuShukeiHeaderDs() As CZaiShKamokuShukeiHeaderData
        Get
            Return Me.m_KamokuShukeiHeaderDs
        End Get
        Set(ByVal value As CZaiShKamokuShukeiHeaderData)
            Me.m_KamokuShukeiHeaderDs = value
        End Set
    End Property
    Public Property KamokuShukeiDs() As CZaiShKamokuShukeiData
        Get
            Return Me.m_KamokuShukeiDs
        End Get
        Set(ByVal value As CZaiShKamokuShukeiData)
            Me.m_KamokuShukeiDs = value
        End Set
    End Property
    Public Property KamokuShukeiZeiBetsuDs() As CZaiShKamokuShukeiZeiBetsuData
        Get
            Return Me.m_KamokuShukeiZeiBetsuDs
        End Get
        Set(ByVal value As CZaiShKamokuShukeiZeiBetsuData)
            Me.m_KamokuShukeiZeiBetsuDs = value
        End Set
    End Property

    ''' <summary>
    ''' Disposes the three data sets in order, then clears the fields. All three must be set
    ''' beforehand, because a Nothing field throws at its Dispose call and leaves the later ones
    ''' undisposed; a second call throws at the first line for the same reason.
    ''' </summary>
    Public Sub Dispose()
        m_KamokuShukeiHeaderDs.Dispose()
        m_KamokuShukeiDs.Dispose()
        m_KamokuShukeiZeiBetsuDs.Dispose()

        m_KamokuShukeiHeaderDs = Nothing
        m_KamokuShukeiDs = Nothing
        m_KamokuShukeiZeiBetsuDs = Nothing
    End Sub

End Class
