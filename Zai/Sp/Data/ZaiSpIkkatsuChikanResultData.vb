' Holds the values of the bulk replace process: a 会計区分, a FromTsuki/ToTsuki month range, a
' SerialNumber, and two mirrored groups of ten values each, Before for the replace source and
' After for the replace target. Both groups cover the same fields from Tsuki through Kessankbn:
' month, Hi, item code, sub-item code, department code, amount, description, taxation class, tax
' rate class and closing class. The range and KiKbn are Integer and default to 0. Every
' Before/After value is Object and defaults to Nothing, so an unassigned value can be told apart
' from 0 or an empty string. There is no Dispose and no logic beyond storing each value in its own
' backing field.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 一括置換処理 結果データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> _
Public Class ZaiSpIkkatsuChikanResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' 会計区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KiKbn As Integer
    ''' <summary>
    ''' Because KiKbn is Integer, an unassigned value reads as 0, and a caller cannot tell "not set"
    ''' from an explicit 0.
    ''' </summary>
    Public Property KiKbn() As Integer
        Get
            Return m_KiKbn
        End Get

        Set(ByVal Value As Integer)
            m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]仕訳年月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_FromTsuki As Integer
    ''' <summary>
    ''' The setter stores any Integer as given. This class does not enforce that FromTsuki is not
    ''' later than ToTsuki, and both stay 0 until assigned.
    ''' </summary>
    Public Property FromTsuki() As Integer
        Get
            Return m_FromTsuki
        End Get

        Set(ByVal Value As Integer)
            m_FromTsuki = Value
        End Set
    End Property

    ''' <summary>
    ''' ToTsuki is the upper end of the month range that starts at FromTsuki. It is stored unchanged
    ''' and is 0 until assigned.
    ''' </summary>
    Private m_ToTsuki As Integer
    Public Property ToTsuki() As Integer
        Get
            Return m_ToTsuki
        End Get

        Set(ByVal Value As Integer)
            m_ToTsuki = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]仕訳年月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeTsuki As Object
    ''' <summary>
    ''' The Before group starts here. Each of its ten properties has an After twin with the same
    ''' suffix, so a criterion added to one group needs its match in the other to keep them
    ''' mirrored.
    ''' </summary>
    Public Property BeforeTsuki() As Object
        Get
            Return m_BeforeTsuki
        End Get

        Set(ByVal Value As Object)
            m_BeforeTsuki = Value
        End Set
    End Property

    ''' <summary>
    ''' Like every Before value, BeforeHi is Nothing until assigned and is returned exactly as
    ''' stored, with no conversion or validation.
    ''' </summary>
    Private m_BeforeHi As Object
    Public Property BeforeHi() As Object
        Get
            Return m_BeforeHi
        End Get

        Set(ByVal Value As Object)
            m_BeforeHi = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]科目コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeKamokuCode As Object
    Public Property BeforeKamokuCode() As Object
        Get
            Return m_BeforeKamokuCode
        End Get

        Set(ByVal Value As Object)
            m_BeforeKamokuCode = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]補助科目コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeHojoCode As Object
    Public Property BeforeHojoCode() As Object
        Get
            Return m_BeforeHojoCode
        End Get

        Set(ByVal Value As Object)
            m_BeforeHojoCode = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeBumonCode As Object
    Public Property BeforeBumonCode() As Object
        Get
            Return m_BeforeBumonCode
        End Get

        Set(ByVal Value As Object)
            m_BeforeBumonCode = Value
        End Set
    End Property

    ''' <summary>
    '''  [置換元/先]金額
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeKingaku As Object
    ''' <summary>
    ''' BeforeKingaku is Object rather than a numeric type, so the amount keeps whatever type the
    ''' caller stored and must be converted before arithmetic or comparison.
    ''' </summary>
    Public Property BeforeKingaku() As Object
        Get
            Return m_BeforeKingaku
        End Get

        Set(ByVal Value As Object)
            m_BeforeKingaku = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]摘要
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeTekiyo As Object
    Public Property BeforeTekiyo() As Object
        Get
            Return m_BeforeTekiyo
        End Get

        Set(ByVal Value As Object)
            m_BeforeTekiyo = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]課税区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeKazeikbn As Object
    Public Property BeforeKazeikbn() As Object
        Get
            Return m_BeforeKazeikbn
        End Get

        Set(ByVal Value As Object)
            m_BeforeKazeikbn = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]税率区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeZeiritsukbn As Object
    Public Property BeforeZeiritsukbn() As Object
        Get
            Return m_BeforeZeiritsukbn
        End Get

        Set(ByVal Value As Object)
            m_BeforeZeiritsukbn = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]決算区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeKessankbn As Object
    Public Property BeforeKessankbn() As Object
        Get
            Return m_BeforeKessankbn
        End Get

        Set(ByVal Value As Object)
            m_BeforeKessankbn = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]仕訳年月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterTsuki As Object
    ''' <summary>
    ''' The After group mirrors the Before group one for one. Each value is returned exactly as
    ''' stored, so a reader must convert it to the type it needs.
    ''' </summary>
    Public Property AfterTsuki() As Object
        Get
            Return m_AfterTsuki
        End Get

        Set(ByVal Value As Object)
            m_AfterTsuki = Value
        End Set
    End Property

    Private m_AfterHi As Object
    Public Property AfterHi() As Object
        Get
            Return m_AfterHi
        End Get

        Set(ByVal Value As Object)
            m_AfterHi = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]科目コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterKamokuCode As Object
    Public Property AfterKamokuCode() As Object
        Get
            Return m_AfterKamokuCode
        End Get

        Set(ByVal Value As Object)
            m_AfterKamokuCode = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]補助科目コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterHojoCode As Object
    Public Property AfterHojoCode() As Object
        Get
            Return m_AfterHojoCode
        End Get

        Set(ByVal Value As Object)
            m_AfterHojoCode = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterBumonCode As Object
    Public Property AfterBumonCode() As Object
        Get
            Return m_AfterBumonCode
        End Get

        Set(ByVal Value As Object)
            m_AfterBumonCode = Value
        End Set
    End Property

    ''' <summary>
    '''  [置換元/先]金額
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterKingaku As Object
    ''' <summary>
    ''' Converting an unset amount gives 0, since CDec(Nothing) returns 0 in Visual Basic, and that
    ''' hides the fact that it was never assigned. Testing for Nothing first keeps "no value"
    ''' distinct from a zero amount.
    ''' </summary>
    Public Property AfterKingaku() As Object
        Get
            Return m_AfterKingaku
        End Get

        Set(ByVal Value As Object)
            m_AfterKingaku = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]摘要
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterTekiyo As Object
    Public Property AfterTekiyo() As Object
        Get
            Return m_AfterTekiyo
        End Get

        Set(ByVal Value As Object)
            m_AfterTekiyo = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]課税区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterKazeikbn As Object
    Public Property AfterKazeikbn() As Object
        Get
            Return m_AfterKazeikbn
        End Get

        Set(ByVal Value As Object)
            m_AfterKazeikbn = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]税率区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterZeiritsukbn As Object
    Public Property AfterZeiritsukbn() As Object
        Get
            Return m_AfterZeiritsukbn
        End Get

        Set(ByVal Value As Object)
            m_AfterZeiritsukbn = Value
        End Set
    End Property

    ''' <summary>
    ''' [置換元/先]決算区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_AfterKessankbn As Object
    Public Property AfterKessankbn() As Object
        Get
            Return m_AfterKessankbn
        End Get

        Set(ByVal Value As Object)
            m_AfterKessankbn = Value
        End Set
    End Property

    ''' <summary>
    ''' シリアル番号
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SerialNumber As String
    ''' <summary>
    ''' SerialNumber is a String with no initializer, so it is Nothing, not an empty string, until
    ''' assigned. String.IsNullOrEmpty covers both cases.
    ''' </summary>
    Public Property SerialNumber() As String
        Get
            Return m_SerialNumber
        End Get

        Set(ByVal Value As String)
            m_SerialNumber = Value
        End Set
    End Property
End Class
