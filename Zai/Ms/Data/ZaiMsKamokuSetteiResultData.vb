' Carries two data objects of a ResultData search result: a ZaiKanjoKamokuData and a
' CZaiFukaInfoKamokuSetteiData, both Nothing until set. Dispose releases each one that is present
' and then clears its field, so a second call does nothing.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 科目設定入力 検索結果データへのバージョン管理付与(対応キャッシュid:1200)
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.3.1")> _
Public Class ZaiMsKamokuSetteiResultData
    Inherits ResultData

    ''' <summary>ZaiKanjoKamokuData</summary>
    Private m_ZaiKanjoKamoku As ZaiKanjoKamokuData
    ''' <summary>
    ''' Starts as Nothing and is set only through CZaiFukaInfoKamokuSetteiInitial.
    ''' </summary>
    Private m_CZaiFukaInfoKamokuSetteiInitial As CZaiFukaInfoKamokuSetteiData

    ''' <summary>
    ''' ZaiKanjoKamokuDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiKanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamoku
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamoku = value
        End Set
    End Property

    ''' <summary>
    ''' CZaiFukaInfoKamokuSetteiDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CZaiFukaInfoKamokuSetteiInitial() As CZaiFukaInfoKamokuSetteiData
        Get
            Return m_CZaiFukaInfoKamokuSetteiInitial
        End Get
        Set(ByVal value As CZaiFukaInfoKamokuSetteiData)
            m_CZaiFukaInfoKamokuSetteiInitial = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        'ZaiKanjoKamokuDataの破棄
        If Not Me.m_ZaiKanjoKamoku Is Nothing Then
            Me.m_ZaiKanjoKamoku.Dispose()
            ' Clearing the field after disposal makes later Dispose calls skip this object. It
            ' also makes the property return Nothing from then on.
            Me.m_ZaiKanjoKamoku = Nothing
        End If

        If Me.m_CZaiFukaInfoKamokuSetteiInitial IsNot Nothing Then
            Me.m_CZaiFukaInfoKamokuSetteiInitial.Dispose()
            ' Same pattern as above: the Nothing check plus clearing keeps repeated Dispose calls
            ' harmless for this object.
            Me.m_CZaiFukaInfoKamokuSetteiInitial = Nothing
        End If
    End Sub
End Class
