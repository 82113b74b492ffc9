' Carries the result of producing the adjustment category table with its account breakdown: a
' has-data flag, a form count, the output style settings, and separate header and detail objects.
' There is no constructor, so the flag starts False and the count starts at 0. The three object
' references start as Nothing until code assigns them. Every property is a direct get/set over its
' field with no validation.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 調整区分表・調整科目情報(内訳)
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfChoseiKakuninHyoOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Backs OutputDataFlg; False until set.
    ''' </summary>
    Private dataFlg As Boolean

    ''' <summary>印刷帳票数を保持します。</summary>
    Private chohyoDs As Integer

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As ZaiOutputStyleData

    ''' <summary>調整区分表・調整科目情報(内訳)_出力ヘッダー用データを保持します。</summary>
    Private outputHeaderDs As CZaiCfChoseiKakuninHyoOutputHeader

    ''' <summary>調整区分表・調整科目情報(内訳)_出力明細用データを保持します。</summary>
    Private outputMeisaiDs As CZaiCfChoseiKakuninHyoOutputMeisai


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
    ''' 帳票数を設定・取得します。
    ''' </summary>
    Public Property OutputChohyoDs() As Integer
        Set(ByVal Value As Integer)
            ' Any Integer is accepted, including zero or negative values; nothing here ties the
            ' count to the header or detail contents.
            chohyoDs = Value
        End Set
        Get
            Return chohyoDs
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
    ''' 調整区分表・調整科目情報(内訳)_出力ヘッダー用データを設定・取得します。
    ''' </summary>
    ''' <value>調整区分表・調整科目情報(内訳)_出力ヘッダー用データ</value>
    Public Property ChoseiKakuninHyoOutputHeaderDs() As CZaiCfChoseiKakuninHyoOutputHeader
        Set(ByVal Value As CZaiCfChoseiKakuninHyoOutputHeader)
            ' Header and detail are independent fields, so a consumer that needs both must check
            ' each one.
            outputHeaderDs = Value
        End Set
        Get
            Return outputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 調整区分表・調整科目情報(内訳)_出力明細用データを設定・取得します。
    ''' </summary>
    ''' <value>調整区分表・調整科目情報(内訳)_出力明細用データ</value>
    Public Property ChoseiKakuninHyoOutputMeisaiDs() As CZaiCfChoseiKakuninHyoOutputMeisai
        Set(ByVal Value As CZaiCfChoseiKakuninHyoOutputMeisai)
            outputMeisaiDs = Value
        End Set
        Get
            Return outputMeisaiDs
        End Get
    End Property

End Class
