' Carries a Kanri output result: a flag saying whether there is data to output, the output style,
' a header dataset and a detail dataset. All three datasets are created when the object is built,
' so the getters return usable instances until a caller assigns something else. The properties are
' plain get and set with no checks, and nothing here keeps the flag in step with the contents of
' the datasets.
Imports Jalnorex.Ixvorio.Framework.Data

<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjKanriOutputResultData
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
    Private m_KanriHeaderDs As CZaiKanriHeaderData = New CZaiKanriHeaderData
    ''' <summary>
    ''' 出力情報保有データセット
    ''' </summary>
    Private m_KanriMeisaiDs As CZaiKanriMeisaiData = New CZaiKanriMeisaiData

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

    Public Property KanriHeaderDs() As CZaiKanriHeaderData
        Set(ByVal Value As CZaiKanriHeaderData)
            ' Replacing the header dataset does not affect KanriMeisaiDs, because the two are
            ' independent and any link between their rows is kept by the code that fills them.
            m_KanriHeaderDs = Value
        End Set
        Get
            Return m_KanriHeaderDs
        End Get
    End Property

    Public Property KanriMeisaiDs() As CZaiKanriMeisaiData
        Set(ByVal Value As CZaiKanriMeisaiData)
            m_KanriMeisaiDs = Value
        End Set
        Get
            Return m_KanriMeisaiDs
        End Get
    End Property
End Class
