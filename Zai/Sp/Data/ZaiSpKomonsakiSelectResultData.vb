' Result data for builder selection. It holds the builder information and basic info datasets, an
' array of internal accounting-department IDs and an account-system name, each behind a get/set
' property. The two datasets are created with New when the object is constructed, and Dispose
' releases only those two.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 工務店選択の結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpKomonsakiSelectResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"
    Private m_CmmKomonsakiInfo As New CmmKomonsakiInfoData                  '工務店情報
    Private m_ZaiBasicInfo As New ZaiBasicInfoData                          '現場人工データ
    ''' <summary>
    ''' Nothing until assigned; the getter returns the array itself, so changing its elements
    ''' through the property changes the stored data.
    ''' </summary>
    Private m_KomonsakiNaibuID() As Integer                                 '会計部門内部ID
    Private m_KamokuTaikeiName As String                                    '科目体系名称メンバー
#End Region

#Region "プロパティ"

    ''' <summary>工務店情報プロパティ</summary>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return Me.m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            Me.m_CmmKomonsakiInfo = Value
        End Set
    End Property

    ''' <summary>現場人工データプロパティ</summary>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property

    ''' <summary>科目体系名称プロパティ</summary>
    Public Property KamokuTaikeiName() As String
        Get
            Return Me.m_KamokuTaikeiName
        End Get
        Set(ByVal Value As String)
            Me.m_KamokuTaikeiName = Value
        End Set
    End Property

    ''' <summary>会計部門内部IDプロパティ</summary>
    Public Property KomonsakiNaibuID() As Integer()
        Get
            Return Me.m_KomonsakiNaibuID
        End Get
        Set(ByVal Value As Integer())
            Me.m_KomonsakiNaibuID = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Both datasets start as new instances, so this works on an untouched object, but a setter
    ''' given Nothing makes it throw; the ID array and the name string are left alone.
    ''' </summary>
    Public Sub Dispose()
        Me.m_CmmKomonsakiInfo.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
    End Sub
End Class
