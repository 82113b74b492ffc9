' Carries the result of producing the three-period comparison C/F statement output: a has-data
' flag, the output style settings, and separate header and detail data objects. Nothing here
' computes values. Code that fills the object sets the four properties, and code that uses the
' result reads them back. Each setter stores the value as given without any check. The header and
' detail references start as Nothing until they are assigned, so readers must expect Nothing if a
' producer skipped one.
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' C/F計算書（3期比較）_出力クラス
''' </summary>

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCf3kiHikakuCFKeisanshoOutputResultData
    Inherits ResultData
    'フラグ
    Private Flg As Boolean
    ''' <summary>出力スタイル情報データを保持します。</summary>
    Private styleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>C/F計算書（3期比較）_出力ヘッダー用データを保持します。</summary>
    Private outputHeaderDs As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData
    ''' <summary>C/F計算書（3期比較）_出力明細用データを保持します。</summary>
    Private outputMeisaiDs As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData

    ''' <summary>
    ''' 初期化処理を行います。
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Boolean fields already start as False, so this only makes explicit that a new instance
        ' reports no data until OutputDataFlg is set to True.
        Flg = False
    End Sub

    ''' <summary>
    ''' データの有無フラグを設定・取得します。
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            Flg = Value
        End Set
        Get
            Return Flg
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
    ''' 出力用ヘッダー情報を設定・取得します。
    ''' </summary>
    Public Property ZaiCf3kiHikakuCFKeisanshoOutputHeaderDs() As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData
        Set(ByVal Value As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData)
            ' Header and detail are held in separate fields, so replacing one leaves the other
            ' untouched.
            outputHeaderDs = Value
        End Set
        Get
            Return outputHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 出力用明細情報を設定・取得します。
    ''' </summary>
    Public Property ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs() As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData
        Set(ByVal Value As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData)
            outputMeisaiDs = Value
        End Set
        Get
            Return outputMeisaiDs
        End Get
    End Property


End Class
