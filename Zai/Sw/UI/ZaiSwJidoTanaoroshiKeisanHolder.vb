' Carries two data objects, a from/to month range and a recalculation flag between screens as
' plain properties on a DataHolder subclass. Setters store what they are given with no checks. The
' month range is neither ordered nor range-checked here, and the two data objects are shared by
' reference with whoever assigned them.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

    ''' <summary>基本情報データ保持クラス</summary>
    ''' <remarks>基本情報データを画面クラス間で直接参照渡しを行わないためのクラスです。</remarks>
<Framework.Library.Attribute.ClassVersion("1.3.0")> _
Public Class ZaiSwJidoTanaoroshiKeisanHolder
    Inherits Framework.UI.DataHolder

#Region " コンストラクタ "

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
    End Sub

#End Region

#Region " 定数，変数 "

    ''' <summary>
    ''' Both data-object fields stay Nothing until assigned. Because the setters keep the reference
    ''' itself, changes that a receiving screen makes to these objects are visible to the screen
    ''' that supplied them.
    ''' </summary>
    Private _ZaiBasicInfo As ZaiBasicInfoData
    Private _ZaiShohinUriageKamokuInfo As CZaiShohinUriageKamokuData
    ''' <summary>
    ''' Both months read 0 until assigned, and nothing here keeps FromShoriMonth at or below
    ''' ToShoriMonth.
    ''' </summary>
    Private _FromShoriMonth As Integer
    Private _ToShoriMonth As Integer
    ''' <summary>
    ''' Defaults to False, so a holder whose IsUpdate is never set reads as not being a
    ''' recalculation.
    ''' </summary>
    Private _IsUpdate As Boolean

#End Region

#Region " プロパティ "

    ''' <summary>基本情報データ</summary>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return _ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            _ZaiBasicInfo = Value
        End Set
    End Property

    ''' <summary>製品売上科目設定データ</summary>
    Public Property ZaiShohinUriageKamokuInfo() As CZaiShohinUriageKamokuData
        Get
            Return _ZaiShohinUriageKamokuInfo
        End Get
        Set(ByVal Value As CZaiShohinUriageKamokuData)
            _ZaiShohinUriageKamokuInfo = Value
        End Set
    End Property

    ''' <summary>処理対象開始月</summary>
    Public Property FromShoriMonth() As Integer
        Get
            Return _FromShoriMonth
        End Get
        Set(ByVal Value As Integer)
            _FromShoriMonth = Value
        End Set
    End Property

    ''' <summary>処理対象終了月</summary>
    Public Property ToShoriMonth() As Integer
        Get
            Return _ToShoriMonth
        End Get
        Set(ByVal Value As Integer)
            _ToShoriMonth = Value
        End Set
    End Property


    '2014.09.05 追加 start 単一銀行入力支援Ver3.0.0
    ''' <summary>再計算かどうか</summary>
    Public Property IsUpdate() As Boolean
        Get
            Return _IsUpdate
        End Get
        Set(ByVal Value As Boolean)
            _IsUpdate = Value
        End Set
    End Property
    '2014.09.05 追加 end 単一銀行入力支援Ver3.0.0

#End Region

End Class
