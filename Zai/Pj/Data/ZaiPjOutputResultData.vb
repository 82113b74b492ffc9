' Carries a project output result: a flag for whether there is data to output, the output style, a
' header dataset and the output dataset. Unlike the Kanri and Tangetsu result classes, only the
' flag is initialized here. The three dataset fields stay Nothing until they are assigned, so a
' reader must check them or be sure the producer set them.
Imports Jalnorex.Ixvorio.Framework.Data

<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjOutputResultData
    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------

    Private m_OutputDataFlg As Boolean = False
    ''' <summary>
    ''' No instance is created here, so OutputStyleDs returns Nothing on a new object.
    ''' </summary>
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData
    Private m_PjOutputHeaderDs As CZaiProjectOutputHeaderData
    Private m_PjOutputDs As CZaiProjectOutputData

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

    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
        Get
            Return m_OutputStyleDs
        End Get
    End Property

    ''' <summary>
    ''' 出力ヘッダー情報保有データセットを取得または設定します
    ''' </summary>
    Public Property PjOutputHeaderDs() As CZaiProjectOutputHeaderData
        Set(ByVal Value As CZaiProjectOutputHeaderData)
            ' The header and output datasets are set separately, and nothing here checks that both
            ' are present.
            m_PjOutputHeaderDs = Value
        End Set
        Get
            Return m_PjOutputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 出力情報保有データセットを取得または設定します
    ''' </summary>
    Public Property PjOutputDs() As CZaiProjectOutputData
        Set(ByVal Value As CZaiProjectOutputData)
            m_PjOutputDs = Value
        End Set
        Get
            Return m_PjOutputDs
        End Get
    End Property

End Class
