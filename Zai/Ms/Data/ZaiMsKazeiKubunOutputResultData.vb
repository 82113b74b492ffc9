' Carries the result of a taxation-class XLS output as a ResultData: an output flag, a style
' object and an array of ZaiFwKazeiKbnData rows. All three stay at their defaults, False and
' Nothing, until set, and the class defines no Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 課税区分XLS出力戻り値データクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.0.1")> _
Public Class ZaiMsKazeiKubunOutputResultData
    Inherits ResultData

    'ZaiOutputStyleData用変数
    Private m_OutputDataFlg As Boolean
    '帳票スタイル
    Private m_OutputStyleDs As ZaiOutputStyleData
    '課税区分名称出力用データ部
    Private m_KazeiKubunOutputDs As ZaiFwKazeiKbnData()

    ''' <summary>
    ''' OutputDataFlgを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns>bool:OutputDataFlg</returns>
    ''' <remarks></remarks>
    Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' OutputStyleDsオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' KazeiKubunOutputDsオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property KazeiKubunOutputDs() As ZaiFwKazeiKbnData()
        Get
            ' Returns the array reference itself, not a copy, so element changes made by a caller
            ' are seen by this result too. Nothing and an empty array are distinct states that
            ' readers must handle separately.
            Return m_KazeiKubunOutputDs
        End Get
        Set(ByVal Value As ZaiFwKazeiKbnData())
            m_KazeiKubunOutputDs = Value
        End Set
    End Property
End Class
