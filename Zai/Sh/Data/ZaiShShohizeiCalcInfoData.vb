Imports System.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 消費税申告書計算情報データテーブルと消費税確定申告書計算情報データテーブルを管理するクラス。
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("11.1.0")> _
Public Class ZaiShShohizeiCalcInfoData
    Inherits ResultData

    '消費税前期前々期消費税額
    Private m_ShzBaseDS As New DataSet
    '個別 拡張 付表2 一般
    Private m_Fhyo2IppanDs As New DataSet
    '個別 拡張 確定申告書 一般
    Private m_ShinkokushoIppanDs As New DataSet
    '個別 拡張 付表5 簡易
    Private m_Fhyo5KanniDs As New DataSet
    '個別 拡張 確定申告書 簡易
    Private m_ShinkokushoKanniDs As New DataSet
    '軽減 拡張 付表1-8% 一般
    Private m_Shz8perFhyo1Ds As New DataSet
    '軽減 拡張 付表2-8% 一般
    Private m_Shz8perFhyo2Ds As New DataSet
    '軽減 拡張 付表2-2-8% 一般
    Private m_Shz8perFhyo22Ds As New DataSet
    '軽減 拡張 確定申告書 一般
    Private m_Shz8perShinkokushoIppanDs As New DataSet
    '軽減 付表4-8% 簡易
    Private m_Shz8perFhyo4Ds As New DataSet
    '軽減 付表5-8% 簡易
    Private m_Shz8perFhyo5Ds As New DataSet
    '軽減 付表5-2-8% 簡易
    Private m_Shz8perFhyo52Ds As New DataSet
    '軽減 拡張 確定申告書 簡易
    Private m_Shz8perShinkokushoKanniDs As New DataSet
    '軽減 旧6種類 付表5 簡易
    Private m_Shz6ShuFhyo5Ds As New DataSet
    '軽減 旧6種類付表5-2 簡易
    Private m_Shz6ShuFhyo52Ds As New DataSet
    '軽減 旧6種類確定申告書 簡易
    Private m_Shz6ShuShinkokushoKanniDs As New DataSet

    ''' <summary>
    ''' 個別 拡張 付表1 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzV272Fhyo1Ds() As DataSet = New DataSet
    ''' <summary>
    ''' 個別 拡張 付表2 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzV272Fhyo2Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 拡張 付表2-2 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzV272Fhyo22Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 拡張 確定申告書 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzV272ShinkokushoIppanDs() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 拡張 6の2表 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzV272TokuKazeiShiireDs() As DataSet = New DataSet


    ''' <summary>
    ''' 軽減 拡張 付表11 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo11Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表12 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo12Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表21 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo21Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表22 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo22Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 確定申告書 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerShinkokushoIppanDs() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表41 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo41Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表42 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo42Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表51 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo51Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 付表52 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerFuhyo52Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張 確定申告書 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerShinkokushoKaniDs() As DataSet = New DataSet


    ''' <summary>
    ''' 軽減 拡張 課税標準額本店集計用消費税集計表 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerKazeihyojunDs() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張T05x01x 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerT05x01xDs() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張T05x02x 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerT05x02xDs() As DataSet = New DataSet

    ''' <summary>
    ''' 軽減 拡張T05x03x 新様式
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property Shz10PerT05x03xDs() As DataSet = New DataSet

    '--------- 多業種
    ''' <summary>
    ''' 個別 多業種 付表1-3 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR030Fuhyo13Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 多業種 付表2（1） 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR030Fuhyo21Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 多業種 付表2（2） 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR030Fuhyo22Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 多業種 付表2（3） 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR030Fuhyo23Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 多業種 付表2（4） 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR030Fuhyo43Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 多業種 付表 5-3 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR030Fuhyo53Ds() As DataSet = New DataSet

    ''' <summary>
    ''' 個別 多業種 様式2-2 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR051ShinkokushoIppanDs() As DataSet = New DataSet

    ''' <summary>
    ''' 個別グループ 様式3-1 2年目～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR051Fuhyo21Ds() As DataSet = New DataSet
    ''' <summary>
    ''' 個別グループ 様式3-2 2年目～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR051Fuhyo22Ds() As DataSet = New DataSet
    ''' <summary>
    ''' 個別グループ 様式3-3 2年目～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR051Fuhyo23Ds() As DataSet = New DataSet
    ''' <summary>
    ''' 個別 多業種 様式2-3 平成30年～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR051ShinkokushoKaniDs() As DataSet = New DataSet

    ''' <summary>
    ''' 多業種 様式6-9-C～G 2年目～
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzVR051Fhyo6xDs() As DataSet = New DataSet

    ''' <summary>
    ''' 消費税前期前々期消費税額
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzBaseDs() As DataSet
        Get
            ' Every dataset in this class, fields and auto-properties alike, starts as a new
            ' empty DataSet, so a freshly created object never yields Nothing from these
            ' properties.
            Return Me.m_ShzBaseDS
        End Get
        Set(ByVal value As DataSet)
            ' Setters replace the reference without disposing the old dataset and accept
            ' Nothing; once Nothing is assigned, readers get Nothing instead of an empty
            ' dataset.
            Me.m_ShzBaseDS = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別 拡張 付表2 一般 のデータを設定または取得します
    ''' を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Fhyo2IppanDs() As DataSet
        Get
            ' The held DataSet itself is handed out, not a copy, so tables a caller loads
            ' through this reference are what every later reader of this object sees.
            Return Me.m_Fhyo2IppanDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_Fhyo2IppanDs = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別 確定申告書 拡張 一般 のデータを設定または取得します
    ''' を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShinkokushoIppanDs() As DataSet
        Get
            ' The 一般 return has its own dataset, separate from 付表2 above, so assigning one
            ' never changes the other.
            Return Me.m_ShinkokushoIppanDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_ShinkokushoIppanDs = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別簡易 付表5 拡張 のデータを設定または取得します
    ''' を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Fhyo5KanniDs() As DataSet
        Get
            ' The 簡易 付表5 and the 簡易 return below are separate datasets, in the same way as the
            ' 一般 pair.
            Return Me.m_Fhyo5KanniDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_Fhyo5KanniDs = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別簡易 確定申告書 拡張 のデータを設定または取得します
    ''' を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShinkokushoKanniDs() As DataSet
        Get
            Return Me.m_ShinkokushoKanniDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_ShinkokushoKanniDs = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減 付表1-8% 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo1Ds() As DataSet
        Get
            ' Each 8% property wraps its own field and shares no dataset with the 個別 拡張 ones
            ' above, so one form can be replaced alone.
            Return Me.m_Shz8perFhyo1Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perFhyo1Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減 付表2-8% 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo2Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo2Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perFhyo2Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減 付表2-2-8% 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo22Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo22Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perFhyo22Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減 確定申告書 一般 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perShinkokushoIppanDs() As DataSet
        Get
            Return Me.m_Shz8perShinkokushoIppanDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perShinkokushoIppanDs = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減簡易 付表4-8% 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo4Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo4Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perFhyo4Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減簡易 付表5-8% 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo5Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo5Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perFhyo5Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減簡易 付表5-2-8% 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perFhyo52Ds() As DataSet
        Get
            Return Me.m_Shz8perFhyo52Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perFhyo52Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類軽減簡易 確定申告書 簡易 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz8perShinkokushoKanniDs() As DataSet
        Get
            Return Me.m_Shz8perShinkokushoKanniDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz8perShinkokushoKanniDs = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類付表5 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz6ShuFhyo5Ds() As DataSet
        Get
            ' The 旧6種類 datasets are held apart from the 8% 簡易 ones above, even where the form
            ' numbers match, such as 付表5 and 5-2.
            Return Me.m_Shz6ShuFhyo5Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz6ShuFhyo5Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類付表5-2 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz6ShuFhyo52Ds() As DataSet
        Get
            Return Me.m_Shz6ShuFhyo52Ds
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz6ShuFhyo52Ds = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税個別旧6種類確定申告書 簡易 拡張 のデータを設定または取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Shz6ShuShinkokushoKanniDs() As DataSet
        Get
            Return Me.m_Shz6ShuShinkokushoKanniDs
        End Get
        Set(ByVal value As DataSet)
            Me.m_Shz6ShuShinkokushoKanniDs = value
        End Set
    End Property
    ''' <summary>
    ''' 各データセットが持つテーブルの名前
    ''' </summary>
    Public Class TableName
        Public Const T_ShzFhyo2Ippan As String = "T_ShzFhyo2Ippan"
        Public Const T_ShzShinkokushoIppan As String = "T_ShzShinkokushoIppan"
        Public Const T_ShzShinkokushoKani As String = "T_ShzShinkokushoKani"
        Private Sub New()
        End Sub
    End Class
End Class
