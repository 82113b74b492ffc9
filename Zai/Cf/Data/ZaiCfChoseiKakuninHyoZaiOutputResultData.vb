' Carries the result of producing the second breakdown variant of the adjustment category table: a
' has-data flag, the output style settings and separate header and detail objects. It has the same
' shape as the first breakdown result class but has no form count. With no constructor, the flag
' starts False and the object references start as Nothing. Each property simply stores or returns
' its field.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 調整区分表・調整科目情報(内訳２)_出力クラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfChoseiKakuninHyoZaiOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Backs OutputDataFlg and defaults to False, so a fresh instance reports no data.
    ''' </summary>
    Private dataFlg As Boolean

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As ZaiOutputStyleData


    ''' <summary>調整区分表・調整科目情報(内訳２)_出力ヘッダー用データを保持します。</summary>
    Private outputHeaderDs As CZaiCfChoseiKakuninHyoZaiOutputHeader

    ''' <summary>調整区分表・調整科目情報(内訳２)_出力明細用データを保持します。</summary>
    Private outputMeisaiDs As CZaiCfChoseiKakuninHyoZaiOutputMeisai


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
    ''' 調整区分表・調整科目情報(内訳２)_出力ヘッダー用データを設定・取得します。
    ''' </summary>
    ''' <value>調整区分表・調整科目情報(内訳２)_出力ヘッダー用データ</value>
    Public Property ChoseiKakuninHyoZaiOutputHeaderDs() As CZaiCfChoseiKakuninHyoZaiOutputHeader
        Set(ByVal Value As CZaiCfChoseiKakuninHyoZaiOutputHeader)
            ' Setting the header does not touch the detail field; both must be assigned for a
            ' complete result.
            outputHeaderDs = Value
        End Set
        Get
            Return outputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 調整区分表・調整科目情報(内訳２)_出力明細用データを設定・取得します。
    ''' </summary>
    ''' <value>調整区分表・調整科目情報(内訳２)_出力明細用データ</value>
    Public Property ChoseiKakuninHyoZaiOutputMeisaiDs() As CZaiCfChoseiKakuninHyoZaiOutputMeisai
        Set(ByVal Value As CZaiCfChoseiKakuninHyoZaiOutputMeisai)
            outputMeisaiDs = Value
        End Set
        Get
            Return outputMeisaiDs
        End Get
    End Property

End Class
