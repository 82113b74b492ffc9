' Carries the initial data for the accounting data extraction: the export instruction data set and
' its detail set, a last-processed month value and a department management flag. The two data sets
' are never created by this class, so their getters return Nothing until a caller assigns them.
' Dispose disposes whichever sets are present and resets the month value to 0.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 会計データ抽出指示クラス
''' </summary>
''' <remarks>
''' </remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> _
Public Class ZaiSpKaikeiDataChushutsuInitData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' The Integer and Boolean fields start at 0 and False until assigned.
    ''' </summary>
    Private m_SaishuShoriTsukiToki As Integer
    Private m_BumonKanriShiyoKbn As Boolean
    Private m_KaikeDataData As ZaiKaikeiDataExportShijiData
    Private m_KaikeDataShosaiData As ZaiKaikeiDataExportShijiShosaiData

    ''' <summary>
    ''' 会計データ出力指示戻り値データセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KaikeiDataExportShijiData() As ZaiKaikeiDataExportShijiData
        Get
            Return m_KaikeDataData
        End Get
        Set(ByVal Value As ZaiKaikeiDataExportShijiData)
            m_KaikeDataData = Value
        End Set
    End Property

    ''' <summary>
    ''' 会計データ出力指示詳細戻り値データセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KaikeiDataExportShijiShosaiData() As ZaiKaikeiDataExportShijiShosaiData
        Get
            Return m_KaikeDataShosaiData
        End Get
        Set(ByVal Value As ZaiKaikeiDataExportShijiShosaiData)
            m_KaikeDataShosaiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 最終処理のついた月時
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SaishuShoriTsukiToki() As Integer
        Get
            Return m_SaishuShoriTsukiToki
        End Get
        Set(ByVal Value As Integer)
            m_SaishuShoriTsukiToki = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門管理使用区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property BumonKanriShiyoKbn() As Boolean
        Get
            Return m_BumonKanriShiyoKbn
        End Get
        Set(ByVal Value As Boolean)
            m_BumonKanriShiyoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' The Nothing checks let Dispose run before either data set is assigned. The references are
    ''' not cleared, so the getters still return the disposed objects afterwards. BumonKanriShiyoKbn
    ''' keeps its value.
    ''' </summary>
    Public Overloads Sub Dispose()
        If Me.m_KaikeDataData IsNot Nothing Then
            Me.m_KaikeDataData.Dispose()
        End If
        If Me.m_KaikeDataShosaiData IsNot Nothing Then
            Me.m_KaikeDataShosaiData.Dispose()
        End If
        m_SaishuShoriTsukiToki = 0
    End Sub
End Class
