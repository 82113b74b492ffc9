' Carries a project Yosan output: a flag, the output style, the CZaiProjectYosanMeisaiData detail
' dataset and four strings. The flag starts True, unlike the other output result classes here, so
' a producer that finds nothing to output has to clear it explicitly. The style and detail
' datasets are not created here and stay Nothing until assigned, as do the four strings. All
' properties are plain get and set with no checks.
Imports Jalnorex.Ixvorio.Framework.Data

'===============================================================================
'   概要           ：   プロジェクト予算別で出力する時に使用するデータクラスです。
'===============================================================================
''' <summary>
''' Holds the project budget output together with the title, client code, client name and Tanni
''' printed with it.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiPjYosanOutputResultData
    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------
    Private m_OutputDataFlg As Boolean = True
    Private m_OutputStyleDs As Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' This is the only dataset in the class, and it starts as Nothing, so ProjectYosanMeisaiDs
    ''' must be assigned before anything is written into it.
    ''' </summary>
    Private m_ProjectYosanMeisaiDs As CZaiProjectYosanMeisaiData
    ''' <summary>
    ''' タイトル
    ''' </summary>
    Private m_Title As String
    ''' <summary>
    ''' 顧問先コード
    ''' </summary>
    Private m_KomonsakiCode As String
    ''' <summary>
    ''' 顧問先名
    ''' </summary>
    Private m_KomonsakiName As String
    ''' <summary>
    ''' 単位
    ''' </summary>
    Private m_Tanni As String

    '-------------------------------------------------------------------------------
    '   プロパティの定義
    '-------------------------------------------------------------------------------
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            ' Nothing in the class changes the flag after construction, so it stays True until a
            ' caller sets it.
            m_OutputDataFlg = Value
        End Set
        Get
            Return m_OutputDataFlg
        End Get
    End Property

    Public Property OutputStyleDs() As Fw.Data.ZaiOutputStyleData
        Set(ByVal Value As Fw.Data.ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
        Get
            Return m_OutputStyleDs
        End Get
    End Property

    Public Property ProjectYosanMeisaiDs() As CZaiProjectYosanMeisaiData
        Set(ByVal Value As CZaiProjectYosanMeisaiData)
            m_ProjectYosanMeisaiDs = Value
        End Set
        Get
            Return m_ProjectYosanMeisaiDs
        End Get
    End Property

    ''' <summary>
    ''' タイトルを取得、設定します。
    ''' </summary>
    Public Property Title() As String
        Set(ByVal Value As String)
            m_Title = Value
        End Set
        Get
            Return m_Title
        End Get
    End Property

    ''' <summary>
    ''' 顧問先コードを設定します
    ''' </summary>
    Public Property KomonsakiCode() As String
        Set(ByVal Value As String)
            ' The code and the name are stored independently, and nothing here checks that they
            ' belong to the same Komonsaki.
            m_KomonsakiCode = Value
        End Set
        Get
            Return m_KomonsakiCode
        End Get
    End Property

    ''' <summary>
    ''' 顧問先名を設定します
    ''' </summary>
    Public Property KomonsakiName() As String
        Set(ByVal Value As String)
            m_KomonsakiName = Value
        End Set
        Get
            Return m_KomonsakiName
        End Get
    End Property

    ''' <summary>
    ''' 単位を設定します
    ''' </summary>
    Public Property Tanni() As String
        Set(ByVal Value As String)
            ' Tanni is stored as text, and this class does no conversion with it.
            m_Tanni = Value
        End Set
        Get
            Return m_Tanni
        End Get
    End Property
End Class
