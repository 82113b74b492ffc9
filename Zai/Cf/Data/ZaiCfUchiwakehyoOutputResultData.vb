' Carries the result of producing the breakdown table output: a has-data flag, output style
' settings and separate header and detail objects. There is no constructor, so the flag starts
' False and the three references are Nothing until assigned. Every property is a direct get/set
' over its field.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 内訳表_出力クラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfUchiwakehyoOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Backs OutputDataFlg; False by default.
    ''' </summary>
    Private dataFlg As Boolean

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As ZaiOutputStyleData


    ''' <summary>内訳表_出力ヘッダー用データを保持します。</summary>
    Private outputHeaderDs As CZaiCfUchiwakehyoOutputHeader

    ''' <summary>内訳表_出力明細用データを保持します。</summary>
    Private outputMeisaiDs As CZaiCfUchiwakehyoOutputMeisaiData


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
    ''' 内訳表_出力ヘッダー用データを設定・取得します。
    ''' </summary>
    ''' <value>内訳表_出力ヘッダー用データ</value>
    Public Property UchiwakehyoOutputHeaderDs() As CZaiCfUchiwakehyoOutputHeader
        Set(ByVal Value As CZaiCfUchiwakehyoOutputHeader)
            ' Only the reference passed in is stored; setting the header leaves the detail field
            ' unchanged.
            outputHeaderDs = Value
        End Set
        Get
            Return outputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 内訳表_出力明細用データを設定・取得します。
    ''' </summary>
    ''' <value>内訳表_出力明細用データ</value>
    Public Property UchiwakehyoOutputMeisaiDs() As CZaiCfUchiwakehyoOutputMeisaiData
        Set(ByVal Value As CZaiCfUchiwakehyoOutputMeisaiData)
            ' Nothing here checks that the detail matches the header, so the code that fills this
            ' object must keep them consistent.
            outputMeisaiDs = Value
        End Set
        Get
            Return outputMeisaiDs
        End Get
    End Property

End Class
