Imports System.Xml.Serialization
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 合計対比表 （売上カスタマイズ）入力リクエストクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsGokiTaihiInputData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' 対象月数-開始月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TsukisuFrom As Integer
    ''' <summary>
    ''' 対象月数-開始月プロパティ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>対象月数-開始月</returns>
    ''' <remarks></remarks>
    Public Property TsukisuFrom() As Integer
        Get
            ' No constructor is declared, so every setting here starts at 0 until the caller
            ' assigns it. Nothing checks that TsukisuFrom does not exceed TsukisuTo.
            Return Me.m_TsukisuFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 対象月数-終了月
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TsukisuTo As Integer
    ''' <summary>
    ''' 対象月数-終了月プロパティ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>対象月数-終了月</returns>
    ''' <remarks></remarks>
    Public Property TsukisuTo() As Integer
        Get
            ' The value is stored as given, with no range check and no comparison against
            ' TsukisuFrom.
            Return Me.m_TsukisuTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KessanShiwakeKbn As Integer
    ''' <summary>
    ''' 決算仕訳区分プロパティ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>決算仕訳区分</returns>
    ''' <remarks></remarks>
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            ' This is carried as a plain Integer code; this class does not restrict it to
            ' particular values.
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KingakuTanni As Integer
    ''' <summary>
    ''' 金額単位プロパティ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>金額単位</returns>
    ''' <remarks></remarks>
    Public Property KingakuTanni() As Integer
        Get
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal Value As Integer)
            ' This is also a plain code. When the caller leaves it unset, it stays 0.
            Me.m_KingakuTanni = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力区分（方式）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputKbn As Integer
    ''' <summary>
    ''' 出力区分（方式）プロパティ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>出力区分（方式）</returns>
    ''' <remarks></remarks>
    Public Property OutputKbn() As Integer
        Get
            Return Me.m_OutputKbn
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer is accepted; the meaning of each value is not defined here.
            Me.m_OutputKbn = Value
        End Set
    End Property

End Class
