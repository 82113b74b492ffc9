' Carries the result of producing the account output: a has-data flag, the output style settings
' and one account data object, each exposed through a plain get/set property. With no constructor,
' the flag starts False and both references start as Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 科目_出力クラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfKamokuOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Backs OutputDataFlg; it stays False until code sets it.
    ''' </summary>
    Private dataFlg As Boolean

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As ZaiOutputStyleData

    ''' <summary>科目_出力用データを保持します。</summary>
    Private outputDs As CZaiCfKamokuOutputData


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
    ''' 科目_出力用データを設定・取得します。
    ''' </summary>
    ''' <value>科目_出力用データ</value>
    Public Property C_ZaiCfKamokuOutputDs() As CZaiCfKamokuOutputData
        Set(ByVal Value As CZaiCfKamokuOutputData)
            ' The value is stored as given, so assigning Nothing clears the data.
            outputDs = Value
        End Set
        Get
            Return outputDs
        End Get
    End Property

End Class
