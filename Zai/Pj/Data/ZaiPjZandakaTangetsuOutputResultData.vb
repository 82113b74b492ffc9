' Carries a project Zandaka Tangetsu output result: a flag for whether there is data to output,
' the output style, a header dataset and a detail dataset. All three datasets are created when the
' object is built, so they can be filled straight through the getters. The properties are plain
' get and set with no checks.
Imports Jalnorex.Ixvorio.Framework.Data

<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjZandakaTangetsuOutputResultData
    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------

    ''' <summary>
    ''' 出力されるデータがあるか
    ''' </summary>
    Private m_OutputDataFlg As Boolean = False
    ''' <summary>
    ''' 出力設定
    ''' </summary>
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData = New Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' 出力ヘッダー情報保有データセット
    ''' </summary>
    Private m_PjZandakaHeaderDs As CZaiProjectZandakaTangetsuHeaderData = New CZaiProjectZandakaTangetsuHeaderData
    ''' <summary>
    ''' 出力情報保有データセット
    ''' </summary>
    Private m_PjZandakaDs As CZaiProjectZandakaTangetsuMeisaiData = New CZaiProjectZandakaTangetsuMeisaiData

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
    ''' These properties share their names with those in ZaiPjOutputResultData, but they are typed
    ''' to the Tangetsu header and detail datasets and are backed by fields named
    ''' m_PjZandakaHeaderDs and m_PjZandakaDs. As a result, code written for one class does not
    ''' compile against the other.
    ''' </summary>
    Public Property PjOutputHeaderDs() As CZaiProjectZandakaTangetsuHeaderData
        Set(ByVal Value As CZaiProjectZandakaTangetsuHeaderData)
            m_PjZandakaHeaderDs = Value
        End Set
        Get
            Return m_PjZandakaHeaderDs
        End Get
    End Property

    Public Property PjOutputDs() As CZaiProjectZandakaTangetsuMeisaiData
        Set(ByVal Value As CZaiProjectZandakaTangetsuMeisaiData)
            m_PjZandakaDs = Value
        End Set
        Get
            Return m_PjZandakaDs
        End Get
    End Property
End Class
