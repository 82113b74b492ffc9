' Carries the result of producing the C/F statement output: a has-data flag, output style settings
' and separate header and detail objects. Its shape matches the three-period statement result
' class, but there is no constructor, so the flag is False and the references are Nothing until
' assigned. Each property reads or writes its field directly.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' C/F計算書_出力クラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfKeisanshoOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' Backs OutputDataFlg; a new instance reports no data because Boolean fields start False.
    ''' </summary>
    Private dataFlg As Boolean

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As ZaiOutputStyleData

    ''' <summary>C/F計算書_出力ヘッダー用データを保持します。</summary>
    Private outputHeaderDs As CZaiCfKeisanshoOutputHeaderData

    ''' <summary>C/F計算書_出力明細用データを保持します。</summary>
    Private outputMeisaiDs As CZaiCfKeisanshoOutputMeisaiData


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
    ''' C/F計算書_出力ヘッダー用データを設定・取得します。
    ''' </summary>
    ''' <value>C/F計算書_出力ヘッダー用データ</value>
    Public Property KeisanshoOutputHeaderDs() As CZaiCfKeisanshoOutputHeaderData
        Set(ByVal Value As CZaiCfKeisanshoOutputHeaderData)
            ' Header and detail are set independently, so a consumer reading both should expect
            ' either to be Nothing if the producer skipped it.
            outputHeaderDs = Value
        End Set
        Get
            Return outputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' C/F計算書_出力明細用データを設定・取得します。
    ''' </summary>
    ''' <value>C/F計算書_出力明細用データ</value>
    Public Property KeisanshoOutputMeisaiDs() As CZaiCfKeisanshoOutputMeisaiData
        Set(ByVal Value As CZaiCfKeisanshoOutputMeisaiData)
            outputMeisaiDs = Value
        End Set
        Get
            Return outputMeisaiDs
        End Get
    End Property

End Class
