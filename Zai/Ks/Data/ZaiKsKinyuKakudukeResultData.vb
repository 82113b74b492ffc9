' A result holder that inherits no base class and sets itself up in its constructor. A new
' instance already has a new ZaiOutputStyleData and OutputDataFlg True, so those two need no
' setter call. Callers then fill CreateDateStr and kinyuKakudukeData through plain setters.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 決算の金融国際化対応印刷ユーティリティで使用する結果情報
''' </summary>
<ClassVersionAttribute("10.3.0")>
Public Class ZaiKsKinyuKakudukeResultData

    '' <now>結果データ初期化</now>
    Public Sub New()
        m_OutputStyleDs = New Zai.Fw.Data.ZaiOutputStyleData
        ' Starts True, so a new result reports output as present until a caller sets it False.
        m_OutputDataFlg = True
    End Sub

    ''　<now>CSV出力フラグ</now>
    Dim m_OutputDataFlg As Boolean
    Public Property OutputDataFlg() As Boolean
        Get
            Return (Me.m_OutputDataFlg)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property

    '' <now>出力スタイル※CSV時必要</now>
    Dim m_OutputStyleDs As Zai.Fw.Data.ZaiOutputStyleData
    Public Property OutputStyleDs() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return (Me.m_OutputStyleDs)
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    '' <now>フォルダに付与する作成年月日※CSV時必要</now>
    Dim m_CreateDateStr As String
    Public Property CreateDateStr() As String
        Get
            Return (Me.m_CreateDateStr)
        End Get
        Set(ByVal Value As String)
            Me.m_CreateDateStr = Value
        End Set
    End Property

    '' <now>印刷結果データ</now>
    Dim m_KinyuKakudukeData As CZaiKsKinyuKakudukeData
    ''' <summary>
    ''' Has no constructor default, unlike OutputStyleDs. It stays Nothing until assigned, and the
    ''' getter returns it as is.
    ''' </summary>
    Public Property kinyuKakudukeData() As CZaiKsKinyuKakudukeData
        Get
            Return (Me.m_KinyuKakudukeData)
        End Get

        Set(ByVal Value As CZaiKsKinyuKakudukeData)
            Me.m_KinyuKakudukeData = Value
        End Set

    End Property

End Class
