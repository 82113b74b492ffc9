' Carries the inputs and data for one analysis-table output. These are the output style, the
' period and creation dates as text, the account-system ID, the cash-flow calculation period, the
' office name, and the data objects for the table, its Meisai side and the cash-flow Meisai. Each
' property only reads and writes its backing field, with no checks. Apart from the two fields set
' in the constructor, every field keeps its default until a caller sets it: Nothing for strings
' and objects, and 0 for KamokuTaikeiID.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data

<ClassVersionAttribute("1.0.0")>
Public Class ZaiKsBunsekihyoResultData

    ''' <summary>
    ''' Because the style object exists from construction, callers can change style settings without
    ''' creating one first. Data output is on unless OutputDataFlg is later set to False.
    ''' </summary>
    Public Sub New()
        m_OutputStyleDs = New ZaiOutputStyleData
        m_OutputDataFlg = True
    End Sub

    Private m_OutputDataFlg As Boolean
    Public Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            m_OutputDataFlg = value
        End Set
    End Property

    Private m_OutputStyleDs As ZaiOutputStyleData
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            ' The setter accepts any value, including Nothing, which replaces the instance made in
            ' the constructor.
            m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>
    ''' Dates are held as already-formatted text and are never parsed here, so nothing checks their
    ''' format.
    ''' </summary>
    Private m_FromDateStr As String
    Public Property FromDateStr() As String
        Get
            Return m_FromDateStr
        End Get
        Set(ByVal value As String)
            m_FromDateStr = value
        End Set
    End Property

    Private m_ToDataStr As String
    Public Property ToDataStr() As String
        Get
            Return m_ToDataStr
        End Get
        Set(ByVal value As String)
            m_ToDataStr = value
        End Set
    End Property
    Private m_CreateDateStr As String
    Public Property CreateDateStr() As String
        Get
            Return m_CreateDateStr
        End Get
        Set(ByVal value As String)
            m_CreateDateStr = value
        End Set
    End Property

    Private m_KamokuTaikeiID As Integer
    Public Property KamokuTaikeiID() As Integer
        Get
            Return m_KamokuTaikeiID
        End Get
        Set(ByVal value As Integer)
            m_KamokuTaikeiID = value
        End Set
    End Property

    ''' <summary>
    ''' The cash-flow period is a separate From/To pair from FromDateStr and ToDataStr, so the two
    ''' ranges are stored independently.
    ''' </summary>
    Private m_CFKeisanKikanFromStr As String
    Public Property CFKeisanKikanFromStr() As String
        Get
            Return m_CFKeisanKikanFromStr
        End Get
        Set(ByVal value As String)
            m_CFKeisanKikanFromStr = value
        End Set
    End Property
    Private m_CFKeisanKikanToStr As String
    Public Property CFKeisanKikanToStr() As String
        Get
            Return m_CFKeisanKikanToStr
        End Get
        Set(ByVal value As String)
            m_CFKeisanKikanToStr = value
        End Set
    End Property

    Private m_JimushoName As String
    Public Property JimushoName() As String
        Get
            Return m_JimushoName
        End Get
        Set(ByVal value As String)
            m_JimushoName = value
        End Set
    End Property

    ''' <summary>
    ''' BunsekiHyoData and BunsekiHyoMeisaiData share the type CZaiKsBunsekihyoData but are separate
    ''' references that both start as Nothing. A caller that fills only one leaves the other at
    ''' Nothing.
    ''' </summary>
    Private m_BunsekiHyoData As CZaiKsBunsekihyoData
    Public Property BunsekiHyoData() As CZaiKsBunsekihyoData
        Get
            Return m_BunsekiHyoData
        End Get
        Set(ByVal value As CZaiKsBunsekihyoData)
            m_BunsekiHyoData = value
        End Set
    End Property
    Private m_BunsekiHyoMeisaiData As CZaiKsBunsekihyoData
    Public Property BunsekiHyoMeisaiData() As CZaiKsBunsekihyoData
        Get
            Return m_BunsekiHyoMeisaiData
        End Get
        Set(ByVal value As CZaiKsBunsekihyoData)
            m_BunsekiHyoMeisaiData = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as Nothing, since the constructor does not create it.
    ''' </summary>
    Private m_CFMeisaiData As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData
    Public Property CFMeisaiData() As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData
        Get
            Return m_CFMeisaiData
        End Get
        Set(ByVal value As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData)
            m_CFMeisaiData = value
        End Set
    End Property

End Class
