' Bundles a CZaiShiwakeJishoZeiritsuChikanData object with two Integer IDs, KariukeNaibuID and
' KaribaraiNaibuID, through plain get/set properties with no logic.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' ZaiFw2ShiwakeJishoZeiritsuChikanDataデータクラスを構成します。
''' </summary>
''' <remarks>
''' 本クラスでは共通的に参照、設定したいプロパティを設定します。
''' </remarks>
<ClassVersion("11.1.0")> _
Public Class ZaiFw2ShiwakeJishoZeiritsuChikanData

    ''' <summary>仕訳辞書税率置換データ </summary>
    Private m_ShiwakeJishoZeiritsuChikanDs As CZaiShiwakeJishoZeiritsuChikanData

    ''' <summary>仮受内部ID </summary>
    Private m_KariukeNaibuID As Integer

    ''' <summary>仮払内部ID </summary>
    Private m_KaribaraiNaibuID As Integer


    ''' <summary>
    ''' The empty constructor leaves the data field at Nothing and both IDs at 0, because no field
    ''' has an initializer.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>ShiwakeJishoZeiritsuChikanDataクラスをデータクラスへ設定します。</summary>
    Public Property ShiwakeJishoZeiritsuChikanDs() As CZaiShiwakeJishoZeiritsuChikanData
        Get
            ' Returns Nothing until the setter is called, so callers must check it before use,
            ' unlike the objects that the other data classes create up front.
            Return Me.m_ShiwakeJishoZeiritsuChikanDs
        End Get
        Set(ByVal Value As CZaiShiwakeJishoZeiritsuChikanData)
            Me.m_ShiwakeJishoZeiritsuChikanDs = Value
        End Set
    End Property

    ''' <summary>仮受内部ID を設定します。</summary>
    Public Property KariukeNaibuID() As Integer
        Get
            Return Me.m_KariukeNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' Stores any Integer, 0 and negative values included, and the class never compares it
            ' with KaribaraiNaibuID.
            Me.m_KariukeNaibuID = Value
        End Set
    End Property

    ''' <summary>仮払内部ID を設定します。</summary>
    Public Property KaribaraiNaibuID() As Integer
        Get
            Return Me.m_KaribaraiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_KaribaraiNaibuID = Value
        End Set
    End Property

End Class
