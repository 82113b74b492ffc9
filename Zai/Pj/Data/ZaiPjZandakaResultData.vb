' Carries the data of a project Zandaka list: one ZaiProjectInfoData dataset and two strings. The
' constructor creates the dataset, so ProjectInfoData can be used at once. Dispose disposes
' whatever dataset the field holds at the moment it is called. Dispose is a plain public method,
' and the class does not implement IDisposable, so it cannot be used in a Using block and must be
' called by hand.
Imports Jalnorex.Ixvorio.Framework.Data

'===============================================================================
'   概要           ：   プロジェクト残高一覧画面で使用するデータクラスです。
'===============================================================================
<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjZandakaResultData
    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------
    Private m_ZaiProjectInfoData As Fw.Data.ZaiProjectInfoData
    Private m_RangeSeizogenka As String
    ''' <summary>
    ''' Both values are kept as strings, so any parsing or formatting happens in the code that sets
    ''' or reads them.
    ''' </summary>
    Private m_MiseiKojiShisyutsukin As String

    '-------------------------------------------------------------------------------
    '   プロパティの定義
    '-------------------------------------------------------------------------------
    Public Property ProjectInfoData() As Fw.Data.ZaiProjectInfoData
        Set(ByVal Value As Fw.Data.ZaiProjectInfoData)
            ' After the dataset is replaced, the one made by the constructor is no longer
            ' reachable through this class, and Dispose disposes the replacement instead.
            m_ZaiProjectInfoData = Value
        End Set
        Get
            Return m_ZaiProjectInfoData
        End Get
    End Property

    Public Property RangeSeizogenka() As String
        Set(ByVal Value As String)
            m_RangeSeizogenka = Value
        End Set
        Get
            Return m_RangeSeizogenka
        End Get
    End Property

    Public Property MiseiKojiShisyutsukin() As String
        Set(ByVal Value As String)
            m_MiseiKojiShisyutsukin = Value
        End Set
        Get
            Return m_MiseiKojiShisyutsukin
        End Get
    End Property

    Public Sub New()
        '-----------------------------------------------------------------------
        '   データセットの初期化処理を行ないます。
        '   　以下処理を行ないます。
        '   　・データセットインスタンスを生成します。
        '-----------------------------------------------------------------------
        Me.m_ZaiProjectInfoData = New Fw.Data.ZaiProjectInfoData
    End Sub

    ''' <summary>
    ''' ProjectInfoData must not be Nothing here, because Dispose is called on it with no check.
    ''' Calling this method twice calls the dataset's Dispose twice.
    ''' </summary>
    Public Sub Dispose()
        '-----------------------------------------------------------------------
        '   データセットの破棄処理を行ないます。
        '   　以下処理を行ないます。
        '   　・データセットインスタンスを破棄します。
        '-----------------------------------------------------------------------
        Me.m_ZaiProjectInfoData.Dispose()
    End Sub

End Class
