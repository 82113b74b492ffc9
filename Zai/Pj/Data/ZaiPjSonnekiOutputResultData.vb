' Carries the result of a project Sonneki output as a ResultData. The constructor sets the flag to
' False and OutputTargetKbn to 2. The four header and detail datasets, the title and the month
' range are left at Nothing or 0 until they are assigned. Every property is a plain get and set
' over its own field, and nothing here relates OutputTargetKbn to which of the Misei and Kansei
' pairs is filled.
Imports Jalnorex.Ixvorio.Framework.Data

'===============================================================================
'   概要           ：   プロジェクト損益の出力する時に使用するデータクラスです。
'===============================================================================
''' <summary>
''' Carries two profit and loss outputs, Misei and Kansei. Each is split into a header dataset and a
''' detail dataset, and the title and the FromTsukisu to ToTsukisu range come with them.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjSonnekiOutputResultData
    Inherits Framework.Data.ResultData

    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------
    Private m_OutputDataFlg As Boolean
    ''' <summary>
    ''' An Integer code with no range check, which the constructor starts at 2 rather than 0.
    ''' </summary>
    Private m_OutputTargetKbn As Integer
    ''' <summary>
    ''' The field names contain Meisai but the property names drop it. This field backs
    ''' MiseiSonnekiOutputHeaderDs, so a search for the field name will not find the property name.
    ''' </summary>
    Private m_MiseiSonnekiMeisaiOutputHeaderDs As CZaiPjSonnekiOutputHeaderData
    Private m_MiseiSonnekiMeisaiOutputMeisaiDs As CZaiPjSonnekiOutputMeisaiData
    ''' <summary>
    ''' The Kansei pair uses the same two dataset types as the Misei pair, so a Misei dataset can be
    ''' assigned here without a compile error, and keeping the two apart is up to the caller.
    ''' </summary>
    Private m_KanseiSonnekiMeisaiOutputHeaderDs As CZaiPjSonnekiOutputHeaderData
    Private m_KanseiSonnekiMeisaiOutputMeisaiDs As CZaiPjSonnekiOutputMeisaiData
    Private m_Title As String
    ''' <summary>
    ''' FromTsukisu and ToTsukisu are stored as given and both start at 0. Nothing here enforces
    ''' their order, so a From of 5 with a To of 3 is kept as it is.
    ''' </summary>
    Private m_FromTsukisu As Integer
    Private m_ToTsukisu As Integer

    '-------------------------------------------------------------------------------
    '   プロパティの定義
    '-------------------------------------------------------------------------------
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
        Get
            Return m_OutputDataFlg
        End Get
    End Property

    Public Property OutputTargetKbn() As Integer
        Set(ByVal Value As Integer)
            m_OutputTargetKbn = Value
        End Set
        Get
            Return m_OutputTargetKbn
        End Get
    End Property

    Public Property MiseiSonnekiOutputHeaderDs() As CZaiPjSonnekiOutputHeaderData
        Set(ByVal Value As CZaiPjSonnekiOutputHeaderData)
            m_MiseiSonnekiMeisaiOutputHeaderDs = Value
        End Set
        Get
            Return m_MiseiSonnekiMeisaiOutputHeaderDs
        End Get
    End Property

    Public Property MiseiSonnekiOutputMeisaiDs() As CZaiPjSonnekiOutputMeisaiData
        Set(ByVal Value As CZaiPjSonnekiOutputMeisaiData)
            m_MiseiSonnekiMeisaiOutputMeisaiDs = Value
        End Set
        Get
            Return m_MiseiSonnekiMeisaiOutputMeisaiDs
        End Get
    End Property

    Public Property KanseiSonnekiOutputHeaderDs() As CZaiPjSonnekiOutputHeaderData
        Set(ByVal Value As CZaiPjSonnekiOutputHeaderData)
            m_KanseiSonnekiMeisaiOutputHeaderDs = Value
        End Set
        Get
            Return m_KanseiSonnekiMeisaiOutputHeaderDs
        End Get
    End Property

    Public Property KanseiSonnekiOutputMeisaiDs() As CZaiPjSonnekiOutputMeisaiData
        Set(ByVal Value As CZaiPjSonnekiOutputMeisaiData)
            m_KanseiSonnekiMeisaiOutputMeisaiDs = Value
        End Set
        Get
            Return m_KanseiSonnekiMeisaiOutputMeisaiDs
        End Get
    End Property

    Public Property Title As String
        Set(ByVal Value As String)
            m_Title = Value
        End Set
        Get
            Return m_Title
        End Get
    End Property

    Public Property FromTsukisu As Integer
        Set(ByVal Value As Integer)
            m_FromTsukisu = Value
        End Set
        Get
            Return m_FromTsukisu
        End Get
    End Property

    Public Property ToTsukisu As Integer
        Set(ByVal Value As Integer)
            m_ToTsukisu = Value
        End Set
        Get
            Return m_ToTsukisu
        End Get
    End Property

    ''' <summary>
    ''' Only the flag and OutputTargetKbn get values here, and the datasets and Title remain
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        '-----------------------------------------------------------------------
        '   初期値の設定を行ないます。
        '-----------------------------------------------------------------------

        Me.m_OutputDataFlg = False
        ' Callers that never set OutputTargetKbn read 2, not the Integer default of 0.
        Me.m_OutputTargetKbn = 2


    End Sub

End Class
