' Holds the default consumption-tax codes for a tax category as four String codes, named like
' those in the input class, and two Boolean validity flags for the tax and invoice parts. Strings
' start as Nothing and flags start as False, so a caller cannot tell an unset flag from one set to
' False.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
    Inherits ResultData

    ''' <summary>
    ''' 入力区分
    ''' </summary>
    Private m_InputKbn As String
    ''' <summary>
    ''' Stored as given; no check ties it to the codes in the input class.
    ''' </summary>
    Public Property InputKbn() As String
        Get
            Return m_InputKbn
        End Get
        Set(ByVal Value As String)
            m_InputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 税率区分
    ''' </summary>
    Private m_ZeiritsuKbn As String
    Public Property ZeiritsuKbn() As String
        Get
            Return m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 税率変更区分
    ''' </summary>
    Private m_ZeiritsuHenkoKbn As String
    ''' <summary>
    ''' Has the same name as ZeiritsuHenkoKbn in the input class and is Nothing until assigned.
    ''' </summary>
    Public Property ZeiritsuHenkoKbn() As String
        Get
            Return m_ZeiritsuHenkoKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuHenkoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 請求書発行有無
    ''' </summary>
    Private m_SeikyuKbn As String
    ''' <summary>
    ''' A String code that is Nothing until assigned; SeikyuYukoKbn is a separate Boolean flag that
    ''' is set on its own.
    ''' </summary>
    Public Property SeikyuKbn() As String
        Get
            Return m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 課税有効区分
    ''' </summary>
    Private m_KazeiYukoKbn As Boolean
    Public Property KazeiYukoKbn() As Boolean
        Get
            Return m_KazeiYukoKbn
        End Get
        Set(ByVal Value As Boolean)
            m_KazeiYukoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 請求書有効区分
    ''' </summary>
    Private m_SeikyuYukoKbn As Boolean
    Public Property SeikyuYukoKbn() As Boolean
        Get
            Return m_SeikyuYukoKbn
        End Get
        Set(ByVal Value As Boolean)
            m_SeikyuYukoKbn = Value
        End Set
    End Property

End Class
