' Bundles a ZaiChohyoNameData and a ZaiKamokuTaikeiData into one ResultData subclass that callers
' read and replace through plain properties. Each field starts with a new instance, so the getters
' return a usable object until a caller assigns something else.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 線別科目詳細設定 入力値データ結果情報データクラス
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiSpShosaiOutputSetteiGenponInputResultData : Inherits ResultData

#Region "プロパティ定義"
    Private m_ZaiChohyoName As ZaiChohyoNameData = New ZaiChohyoNameData
    Private m_ZaiKamokuTaikei As ZaiKamokuTaikeiData = New ZaiKamokuTaikeiData

    ''' <summary>
    ''' 帳票名称データ
    ''' </summary>
    Public Property ZaiChohyoName() As ZaiChohyoNameData
        Get
            Return m_ZaiChohyoName
        End Get
        Set(ByVal value As ZaiChohyoNameData)
            m_ZaiChohyoName = value
        End Set
    End Property

    ''' <summary>
    ''' 科目体系データ
    ''' </summary>
    Public Property ZaiKamokuTaikei() As ZaiKamokuTaikeiData
        Get
            Return m_ZaiKamokuTaikei
        End Get
        Set(ByVal value As ZaiKamokuTaikeiData)
            m_ZaiKamokuTaikei = value
        End Set
    End Property
#End Region

#Region "メソッド定義"
    ''' <summary>
    ''' マネージドリソースの解放
    ''' </summary>
    Public Sub Dispose()
        ' Releases only the objects held now. An object replaced earlier through a setter is not
        ' released here, and a field set to Nothing makes this call throw.
        Me.m_ZaiChohyoName.Dispose()
        Me.m_ZaiKamokuTaikei.Dispose()
    End Sub
#End Region

End Class
