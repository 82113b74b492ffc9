Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 株主資本等変動計算書処理にて使用する決算書データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsKabunushiShihonResultData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' 決算書データクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoData As New ZaiKessanshoData
    ''' <summary>
    ''' 決算書データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoData() As ZaiKessanshoData
        Get
            ' The field initializer creates this, so on a new object the getter returns an
            ' instance rather than Nothing.
            Return Me.m_ZaiKessanshoData
        End Get
        Set(ByVal Value As ZaiKessanshoData)
            Me.m_ZaiKessanshoData = Value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKessanshoKabunushiData クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoKabunushiData As New ZaiKessanshoKabunushiData
    ''' <summary>
    ''' 決算書 株主資本 データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoKabunushiData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoKabunushiData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoKabunushiData() As ZaiKessanshoKabunushiData
        Get
            ' This is separate from ZaiKessanshoData, so filling one does not fill the other.
            Return Me.m_ZaiKessanshoKabunushiData
        End Get
        Set(ByVal Value As ZaiKessanshoKabunushiData)
            Me.m_ZaiKessanshoKabunushiData = Value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKessanshoKabunushiGenponData クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoKabunushiGenponData As New ZaiKessanshoKabunushiGenponData
    ''' <summary>
    ''' 決算書 株主資本 原本データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoKabunushiGenponData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoKabunushiGenponData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoKabunushiGenponData() As ZaiKessanshoKabunushiGenponData
        Get
            ' The original data starts as its own instance, apart from
            ' ZaiKessanshoKabunushiData. Both need to be filled when both are used.
            Return Me.m_ZaiKessanshoKabunushiGenponData
        End Get
        Set(ByVal Value As ZaiKessanshoKabunushiGenponData)
            Me.m_ZaiKessanshoKabunushiGenponData = Value
        End Set
    End Property

End Class
