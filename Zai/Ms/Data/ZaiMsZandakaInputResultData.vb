' Carries a KiKbn value plus basic info, account balance and sub-account balance datasets as one
' result object. The three datasets are created together with the object through As New, and
' Dispose releases all of them without checking for Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   ZaiMsZandakaInputResultData クラス
''' </summary>
<ClassVersion("1.0.1")>
Public Class ZaiMsZandakaInputResultData
    Inherits ResultData

#Region "メンバー変数"

    ''' <summary>
    ''' A plain integer with no initializer, so it is 0 until assigned; Dispose leaves it alone.
    ''' </summary>
    Private m_KiKbn As Integer
    Private m_ZaiBasicInfo As New ZaiBasicInfoData
    Private m_ZaiKamokuZandaka As New ZaiKamokuZandakaData
    Private m_ZaiHojoZandaka As New ZaiHojoZandakaData

#End Region

#Region "プロパティ"

    ''' <summary>
    '''   前年対比用の起区分
    ''' </summary>
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    '''   財務基本情報データ
    ''' </summary>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property

    ''' <summary>
    '''   科目残高データ
    ''' </summary>
    Public Property ZaiKamokuZandaka() As ZaiKamokuZandakaData
        Get
            Return Me.m_ZaiKamokuZandaka
        End Get
        Set(ByVal Value As ZaiKamokuZandakaData)
            Me.m_ZaiKamokuZandaka = Value
        End Set
    End Property

    ''' <summary>
    '''   補助残高データ
    ''' </summary>
    Public Property ZaiHojoZandaka() As ZaiHojoZandakaData
        Get
            Return Me.m_ZaiHojoZandaka
        End Get
        Set(ByVal Value As ZaiHojoZandakaData)
            Me.m_ZaiHojoZandaka = Value
        End Set
    End Property

#End Region

#Region "関数"

    ''' <summary>
    '''   Dispose メソッド：リソースの後始末を行う
    ''' </summary>
    Public Overloads Sub Dispose()

        ' Assumes none of the three dataset properties was set to Nothing, since each is disposed
        ' without a check, in the order basic info, account balance, sub-account balance.
        Me.m_ZaiBasicInfo.Dispose()
        Me.m_ZaiKamokuZandaka.Dispose()
        Me.m_ZaiHojoZandaka.Dispose()

    End Sub

#End Region

End Class
