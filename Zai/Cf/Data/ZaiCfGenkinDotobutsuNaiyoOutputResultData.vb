' Carries the result of producing the cash-equivalents content output: a has-data flag, the output
' style settings and separate header and detail objects. There is no constructor, so the flag
' starts False and the three references start as Nothing until code assigns them. The properties
' store and return their fields directly, with no checks and no link between header and detail.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 現金同等物の内容_出力クラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfGenkinDotobutsuNaiyoOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Backs OutputDataFlg; it is False by default, so a new instance reports no data.
    ''' </summary>
    Private dataFlg As Boolean

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As ZaiOutputStyleData

    ''' <summary>現金同等物の内容_出力ヘッダー用データを保持します。</summary>
    Private outputHeaderDs As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData

    ''' <summary>現金同等物の内容_出力明細用データを保持します。</summary>
    Private outputMeisaiDs As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData


    ''' <summary>
    ''' データの有無フラグを設定・取得します。
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            dataFlg = Value
        End Set
        Get
            Return dataFlg
        End Get
    End Property

    ''' <summary>
    ''' ワークスタイルデータを設定・取得します。
    ''' </summary>
    ''' <value>財務_出力_スタイル情報に格納される内容</value>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Set(ByVal Value As ZaiOutputStyleData)
            styleDs = Value
        End Set
        Get
            Return styleDs
        End Get
    End Property

    ''' <summary>
    ''' 現金同等物の内容_出力ヘッダー用データを設定・取得します。
    ''' </summary>
    ''' <value>現金同等物の内容_出力ヘッダー用データ</value>
    Public Property GenkinDotobutsuOutputHeaderDs() As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData
        Set(ByVal Value As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData)
            ' Assigning a new header replaces only this reference; the detail object must be set
            ' separately.
            outputHeaderDs = Value
        End Set
        Get
            Return outputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 現金同等物の内容_出力明細用データを設定・取得します。
    ''' </summary>
    ''' <value>現金同等物の内容_出力明細用データ</value>
    Public Property GenkinDotobutsuOutputMeisaiDs() As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData
        Set(ByVal Value As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData)
            outputMeisaiDs = Value
        End Set
        Get
            Return outputMeisaiDs
        End Get
    End Property

End Class
