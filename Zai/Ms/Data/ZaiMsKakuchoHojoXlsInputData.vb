' Bundles the conditions for an XLS output of extended sub-account settings: a report kind and ID,
' a start and end account code kept as text, and five data objects that the caller fills before
' passing this object on. Unlike the result classes beside it, it does not inherit ResultData.
' Dispose calls Dispose on all five data objects in declaration order without checking for
' Nothing. So every one of them must be assigned before Dispose runs; otherwise a
' NullReferenceException stops it and the remaining objects stay undisposed.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' XLS出力入力クラス 拡張補助科目 (対応No.441)
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.3.0")> _
Public Class ZaiMsKakuchoHojoXlsInputData

    ''' <summary>
    ''' Report kind is free text; nothing in this class restricts its values.
    ''' </summary>
    Private m_ChohyoKbn As String
    ''' <summary>
    ''' The report ID reads as 0 until it is set.
    ''' </summary>
    Private m_ChohyoID As Integer
    ''' <summary>
    ''' Start and end account codes are strings, so they reach consumers exactly as entered, with
    ''' any leading zeros intact. Nothing here checks that the start is not greater than the end.
    ''' </summary>
    Private m_FromKamokuCodeChar As String
    Private m_ToKamokuCodeChar As String
    ''' <summary>
    ''' These five data objects are Nothing until assigned through their properties, and Dispose
    ''' dereferences each of them without a check.
    ''' </summary>
    Private m_ZaiFukaInfoKamokuSetteiDs As ZaiFukaInfoKamokuSetteiData
    Private m_ZaiKakuchoKanjoKusDs As ZaiKakuchoKanjoKusData
    Private m_ZaiKakuchoHojoKusDs As ZaiKakuchoHojoKusData
    Private m_ZaiKanjoKamokuDs As ZaiKanjoKamokuData
    Private m_ZaiHojoKamokuDs As ZaiHojoKamokuData

    ''' <summary>
    ''' 帳票区分を取得する
    ''' </summary>
    ''' <value>帳票区分</value>
    ''' <returns>帳票区分</returns>
    ''' <remarks></remarks>
    Property ChohyoKbn() As String
        Get
            Return m_ChohyoKbn
        End Get
        Set(ByVal Value As String)
            m_ChohyoKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' 帳票IDを取得する
    ''' </summary>
    ''' <value>(long)帳票IDを引き渡す</value>
    ''' <returns>int:帳票ID</returns>
    ''' <remarks></remarks>
    Property ChohyoID() As Integer
        Get
            Return m_ChohyoID
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoID = Value
        End Set
    End Property

    ''' <summary>
    ''' 科目設定条件(開始科目コード)を取得する
    ''' </summary>
    ''' <value>科目設定条件(開始科目コード)を引き渡す</value>
    ''' <returns>科目設定条件(開始科目コード)</returns>
    ''' <remarks></remarks>
    Property FromKamokuCodeChar() As String
        Get
            Return m_FromKamokuCodeChar
        End Get
        Set(ByVal Value As String)
            ' Stored as given with no validation or trimming, so an empty string or Nothing is
            ' kept as is.
            m_FromKamokuCodeChar = Value
        End Set
    End Property

    ''' <summary>
    ''' 科目設定条件(終了科目コード)を取得する
    ''' </summary>
    ''' <value>科目設定条件(終了科目コード)を引き渡す</value>
    ''' <returns>科目設定条件(終了科目コード)</returns>
    ''' <remarks></remarks>
    Property ToKamokuCodeChar() As String
        Get
            Return m_ToKamokuCodeChar
        End Get
        Set(ByVal Value As String)
            m_ToKamokuCodeChar = Value
        End Set
    End Property

    ''' <summary>
    ''' ZaiFukaInfoKamokuSetteiDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiFukaInfoKamokuSetteiDs() As ZaiFukaInfoKamokuSetteiData
        Get
            Return m_ZaiFukaInfoKamokuSetteiDs
        End Get
        Set(ByVal value As ZaiFukaInfoKamokuSetteiData)
            ' Assigning a new object does not dispose the one it replaces. Dispose releases only
            ' the objects held at the moment it runs.
            m_ZaiFukaInfoKamokuSetteiDs = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKakuchoKanjoKusDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKakuchoKanjoKusDs() As ZaiKakuchoKanjoKusData
        Get
            Return m_ZaiKakuchoKanjoKusDs
        End Get
        Set(ByVal value As ZaiKakuchoKanjoKusData)
            m_ZaiKakuchoKanjoKusDs = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKakuchoHojoKusDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKakuchoHojoKusDs() As ZaiKakuchoHojoKusData
        Get
            Return m_ZaiKakuchoHojoKusDs
        End Get
        Set(ByVal value As ZaiKakuchoHojoKusData)
            m_ZaiKakuchoHojoKusDs = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiKanjoKamokuDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKanjoKamokuDs() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamokuDs
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamokuDs = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiHojoKamokuDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiHojoKamokuDs() As ZaiHojoKamokuData
        Get
            Return m_ZaiHojoKamokuDs
        End Get
        Set(ByVal value As ZaiHojoKamokuData)
            m_ZaiHojoKamokuDs = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        'ZaiFukaInfoKamokuSetteiDataの破棄
        Me.m_ZaiFukaInfoKamokuSetteiDs.Dispose()

        'ZaiKakuchoKanjoKusDataの破棄
        Me.m_ZaiKakuchoKanjoKusDs.Dispose()

        'ZaiKakuchoHojoKusDataの破棄
        Me.m_ZaiKakuchoHojoKusDs.Dispose()

        'ZaiKanjoKamokuDataの破棄
        Me.m_ZaiKanjoKamokuDs.Dispose()

        'ZaiHojoKamokuDataの破棄
        Me.m_ZaiHojoKamokuDs.Dispose()
    End Sub
End Class
