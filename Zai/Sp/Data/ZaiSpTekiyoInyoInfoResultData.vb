' Carries values between callers as a ResultData subclass: an error code, an internal ID, a name
' and two lists of integers. None of the fields has an initializer, so a new instance holds
' Nothing for the strings and lists and 0 for the ID until a caller fills them in. Readers
' therefore have to check the lists for Nothing before iterating them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 摘要引用情報(遷移パラメータ)
' </summary>
'************************************************************************************************************************

Public Class ZaiSpTekiyoInyoInfoResultData : Inherits ResultData

#Region "明細(TradeOn)連携対応懸案"
    ''' <summary>エラーコード</summary>
    Private m_ErrorCode As String
    ''' <summary>工事内部ID</summary>
    Private m_KomonsakiNaibuID As Integer
    ''' <summary>工事名称</summary>
    Private m_KomonsakiName As String

    '**V1.0.2
    ''' <summary>使用経過層（外注）</summary>
    Private _UseKeikasochiOutSide As List(Of Integer)
    ''' <summary>使用経過層（期末）</summary>
    Private _UseKeikasochiKimatsu As List(Of Integer)
    '**V1.0.2

    ''' <summary>エラーコードプロパティ</summary>
    ''' <value>The String</value>
    Public Property ErrorCode() As String
        Get
            Return Me.m_ErrorCode
        End Get
        Set(ByVal Value As String)
            Me.m_ErrorCode = Value
        End Set
    End Property

    ''' <summary>工事内部IDプロパティ</summary>
    ''' <value>The Integer</value>
    Public Property KomonsakiNaibuID() As Integer
        Get
            ' Returns 0 when the ID was never set, which cannot be told apart from an ID that was
            ' set to 0.
            Return Me.m_KomonsakiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_KomonsakiNaibuID = Value
        End Set
    End Property

    ''' <summary>工事名称プロパティ</summary>
    ''' <value>The String</value>
    Public Property KomonsakiName() As String
        Get
            Return Me.m_KomonsakiName
        End Get
        Set(ByVal Value As String)
            Me.m_KomonsakiName = Value
        End Set
    End Property


    '**V1.0.2
    ''' <summary>使用経過層（外注）</summary>
    ''' <returns>使用経過層（外注）</returns>
    Public Property UseKeikasochiOutSide() As List(Of Integer)
        Get
            ' Returns the very list passed to the setter, so changes that either side makes to it
            ' show through here.
            Return Me._UseKeikasochiOutSide
        End Get
        Set(ByVal value As List(Of Integer))
            Me._UseKeikasochiOutSide = value
        End Set
    End Property
    ''' <summary>使用経過層（期末）</summary>
    ''' <returns>使用経過層（期末）</returns>
    Public Property UseKeikasochiKimatsu() As List(Of Integer)
        Get
            ' Shares its list in the same way as the outside list: the stored reference is not
            ' copied, and the property returns Nothing until a list is assigned.
            Return Me._UseKeikasochiKimatsu
        End Get
        Set(ByVal value As List(Of Integer))
            Me._UseKeikasochiKimatsu = value
        End Set
    End Property
    '**V1.0.2

#End Region

End Class
