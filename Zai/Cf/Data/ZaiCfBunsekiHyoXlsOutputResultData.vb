' Carries the result of producing the analysis table output for spreadsheet form: a has-data flag,
' the output style settings and one data object for the table. Setters store values unchanged and
' getters return them, so the class only moves data between the code that fills it and the code
' that reads it.
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' 分析表_出力クラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfBunsekiHyoXlsOutputResultData
    Inherits ResultData

    ''' <summary>データの有無フラグを保持します。</summary>
    Private flg As Boolean

    ''' <summary>ワークスタイルデータを保持します。</summary>
    Private styleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>分析表_出力用データを保持します。</summary>
    Private zaiCfBunsekiHyoOutputDs As CZaiCfBunsekiHyoXlsOutputData

    ''' <summary>
    ''' 初期化処理を行います。
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' A new instance reports no data until OutputDataFlg is set; False is also the default for
        ' a Boolean field.
        flg = False
    End Sub

    ''' <summary>
    ''' データの有無フラグを設定・取得します。
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            flg = Value
        End Set
        Get
            Return flg
        End Get
    End Property


    ''' <summary>
    ''' スタイルデータを設定・取得します。
    ''' </summary>
    ''' <value>財務_出力_スタイル情報に格納される内容</value>
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            styleDs = Value
        End Set
        Get
            Return styleDs
        End Get
    End Property


    ''' <summary>
    ''' XLS出力用データクラスを設定・取得します。
    ''' </summary>
    Public Property BunsekiHyoXlsOutputDs() As CZaiCfBunsekiHyoXlsOutputData
        Set(ByVal Value As CZaiCfBunsekiHyoXlsOutputData)
            ' Unlike the statement result classes, this one holds a single data object rather than
            ' separate header and detail parts.
            zaiCfBunsekiHyoOutputDs = Value
        End Set
        Get
            Return zaiCfBunsekiHyoOutputDs
        End Get
    End Property


End Class
