' Stores values for other code to set and read: a TransitionKbn flag, a search-result object, two
' CZaiTannitsuInfoData objects and an IsModified flag, each in a plain property over a private
' field. DispShiwakeDenpyo and SelecteShiwakeDenpyo are independent slots with nothing linking
' them, so they may hold the same object or different ones, and assigning one leaves the other
' unchanged.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiMsShiwakeListZaimu2Holder
    Inherits Framework.UI.DataHolder

    ' 画面遷移先識別設定
    Private m_TransitionKbn As Boolean
    Public Property TransitionKbn() As Boolean
        Get
            Return (m_TransitionKbn)
        End Get
        Set(ByVal Value As Boolean)
            m_TransitionKbn = Value
        End Set
    End Property

    ' 仕訳検索結果情報クラス
    Private m_ShiwakeSearchKekka As CZaiShiwakeSearchKekkaInfoData
    ''' <summary>
    ''' Returns the object last assigned, or Nothing until then; the holder neither creates nor
    ''' releases it.
    ''' </summary>
    Public Property ShiwakeSearchKekka() As CZaiShiwakeSearchKekkaInfoData
        Get
            Return (m_ShiwakeSearchKekka)
        End Get
        Set(ByVal Value As CZaiShiwakeSearchKekkaInfoData)
            m_ShiwakeSearchKekka = Value
        End Set
    End Property

    ' 表示中の仕訳データ 
    ' → 更新内容を保持する
    Private m_DispShiwakeDenpyo As CZaiTannitsuInfoData
    Public Property DispShiwakeDenpyo() As CZaiTannitsuInfoData
        Get
            Return (m_DispShiwakeDenpyo)
        End Get
        Set(ByVal Value As CZaiTannitsuInfoData)
            m_DispShiwakeDenpyo = Value
        End Set
    End Property

    ' 選択中の仕訳データ 
    ' → 更新内容を保持する
    Private m_SelecteShiwakeDenpyo As CZaiTannitsuInfoData
    Public Property SelecteShiwakeDenpyo() As CZaiTannitsuInfoData
        Get
            Return (m_SelecteShiwakeDenpyo)
        End Get
        Set(ByVal Value As CZaiTannitsuInfoData)
            m_SelecteShiwakeDenpyo = Value
        End Set
    End Property

    ' 仕訳登録更新フラグ
    Private m_IsModified As Boolean
    ''' <summary>
    ''' Defaults to False; only a caller's assignment changes it.
    ''' </summary>
    Public Property IsModified() As Boolean
        Get
            Return (m_IsModified)
        End Get
        Set(ByVal Value As Boolean)
            m_IsModified = Value
        End Set
    End Property

End Class
