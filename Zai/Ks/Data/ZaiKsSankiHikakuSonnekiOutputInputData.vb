' Carries five Integer parameters as plain properties with no validation: a From/To pair bounding
' the period and three codes. Although its name ends in InputData, it derives from ResultData like
' the result classes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 三期比較損益計算書出力情報
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsSankiHikakuSonnekiOutputInputData
    Inherits ResultData

#Region "Public プロパティ"
    ''' <summary>
    ''' 対象期間From
    ''' </summary>
    Dim m_TsukisuFrom As Integer
    ''' <summary>
    ''' The result class names the same pair FromTsukisu and ToTsukisu, so copying between the two
    ''' classes has to map the names explicitly.
    ''' </summary>
    Public Property TsukisuFrom() As Integer
        Set(ByVal Value As Integer)
            Me.m_TsukisuFrom = Value
        End Set
        Get
            Return Me.m_TsukisuFrom
        End Get
    End Property

    ''' <summary>
    ''' 対象期間To
    ''' </summary>
    Dim m_TsukisuTo As Integer
    ''' <summary>
    ''' There is no check that TsukisuTo is at least TsukisuFrom, so a reversed pair is kept as
    ''' given.
    ''' </summary>
    Public Property TsukisuTo() As Integer
        Set(ByVal Value As Integer)
            Me.m_TsukisuTo = Value
        End Set
        Get
            Return Me.m_TsukisuTo
        End Get
    End Property

    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    Dim m_KessanShiwakeKbn As Integer
    Public Property KessanShiwakeKbn() As Integer
        Set(ByVal Value As Integer)
            Me.m_KessanShiwakeKbn = Value
        End Set
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
    End Property

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    Dim m_KingakuTanni As Integer
    Public Property KingakuTanni() As Integer
        Set(ByVal Value As Integer)
            Me.m_KingakuTanni = Value
        End Set
        Get
            Return Me.m_KingakuTanni
        End Get
    End Property

    ''' <summary>
    ''' 発生医療区分
    ''' </summary>
    Dim m_HasseiKbn As Integer
    ''' <summary>
    ''' The result class has a HasseiKbn property of the same Integer type.
    ''' </summary>
    Public Property HasseiKbn() As Integer
        Set(ByVal Value As Integer)
            Me.m_HasseiKbn = Value
        End Set
        Get
            Return Me.m_HasseiKbn
        End Get
    End Property
#End Region

End Class
