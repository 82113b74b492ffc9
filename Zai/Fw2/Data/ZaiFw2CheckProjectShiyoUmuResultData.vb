' Holds the result of a project-management usage check: a department internal ID and a message ID,
' each kept in a private field behind a plain property. Unlike the neighbouring result classes, it
' does not inherit ResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' -----------------------------------------------------------------------------
''' <summary>
''' プロジェクト管理使用有無チェック
''' </summary>
''' -----------------------------------------------------------------------------
<ClassVersionAttribute("1.7.0")> _
Public Class ZaiFw2CheckProjectShiyoUmuResultData
    ''' <summary>部門ID</summary>
    Private m_bumonNaibuID As Integer = 0
    ''' <summary>
    ''' Reads 0 until a caller assigns a department.
    ''' </summary>
    Public Property bumonNaibuID() As Integer
        Get
            Return m_bumonNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_bumonNaibuID = Value
        End Set
    End Property

    ''' <summary>メッセージID</summary>
    Private m_MessageID As String = ""
    Public Property messageID() As String
        Get
            Return m_MessageID
        End Get
        Set(ByVal Value As String)
            m_MessageID = Value
        End Set
    End Property


End Class
