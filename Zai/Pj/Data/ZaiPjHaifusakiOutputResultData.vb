' Carries one project Haifusaki output result between layers: a flag, an output style dataset, the
' CZaiHaifusakiOutputData dataset that holds the rows, a title, and a Komonsaki ID and name. Every
' property is a plain get and set over its own field, with no checks and no side effects. The
' object is filled either by assigning values or by writing into the datasets the getters return.
' Nothing here ties the members together, so whether the flag matches the contents of the datasets
' is left to the code that fills them.
Imports Jalnorex.Ixvorio.Framework.Data

'===============================================================================
'   概要           ：   プロジェクト配布先を出力する時に使用するデータクラスです。
'===============================================================================
''' <summary>
''' Holds the project Haifusaki output and inherits ResultData, as ZaiPjSonnekiOutputResultData
''' does. The flag starts False, the style and output datasets are created up front, and the three
''' strings stay Nothing until set.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjHaifusakiOutputResultData
    Inherits Framework.Data.ResultData

    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------
    Private m_OutputDataFlg As Boolean
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData = New Fw.Data.ZaiOutputStyleData
    Private m_PjHaifusakiOutputDs As CZaiHaifusakiOutputData = New CZaiHaifusakiOutputData
    Private m_Title As String
    ''' <summary>
    ''' The Komonsaki ID and name are stored as given, and no lookup links one to the other, so
    ''' keeping the pair consistent is up to the caller.
    ''' </summary>
    Private m_KomonsakiID As String
    Private m_KomonsakiName As String

    '-------------------------------------------------------------------------------
    '   プロパティの定義
    '-------------------------------------------------------------------------------
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
        Get
            Return m_OutputDataFlg
        End Get
    End Property

    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            ' Assigning Nothing or another dataset drops the instance that was built with the
            ' object, and later reads return the new value.
            m_OutputStyleDs = Value
        End Set
        Get
            Return m_OutputStyleDs
        End Get
    End Property

    Public Property PjHaifusakiOutputDs() As CZaiHaifusakiOutputData
        Set(ByVal Value As CZaiHaifusakiOutputData)
            ' The output dataset can be replaced in the same way, and the instance created with
            ' the object is then no longer reachable through this class.
            m_PjHaifusakiOutputDs = Value
        End Set
        Get
            Return m_PjHaifusakiOutputDs
        End Get
    End Property

    Public Property Title() As String
        Set(ByVal Value As String)
            m_Title = Value
        End Set
        Get
            Return m_Title
        End Get
    End Property

    Public Property KomonsakiID() As String
        Set(ByVal Value As String)
            m_KomonsakiID = Value
        End Set
        Get
            Return m_KomonsakiID
        End Get
    End Property

    Public Property KomonsakiName() As String
        Set(ByVal Value As String)
            m_KomonsakiName = Value
        End Set
        Get
            Return m_KomonsakiName
        End Get
    End Property

End Class
