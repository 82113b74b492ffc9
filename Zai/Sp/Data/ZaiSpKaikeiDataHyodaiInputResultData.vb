''' <summary>会計データを出力するための条件を入力する画面のデータにアクセスするクラスから返されるデータを保持</summary>
''' <remarks>
''' </remarks>
<Framework.Library.Attribute.ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpKaikeiDataHyodaiInputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' All three data sets are created at construction, so the getters return an object until a
    ''' caller assigns another. Dispose calls into each one without a Nothing check, which works
    ''' only while no setter has stored Nothing.
    ''' </summary>
    Private m_ZaiKaikeiDataExportShiji As New Fw.Data.ZaiKaikeiDataExportShijiData
    Private m_ZaiKaikeiDataExportShijiShosai As New Fw.Data.ZaiKaikeiDataExportShijiShosaiData
    Private m_ZaiKbnNameInfoData As New Fw.Data.ZaiKbnNameInfoData

    ''' <summary>
    ''' 会計データ出力指示テーブルデータを取得します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property ZaiKaikeiDataExportShiji() As Fw.Data.ZaiKaikeiDataExportShijiData
        Get
            Return m_ZaiKaikeiDataExportShiji
        End Get
        Set(ByVal Value As Fw.Data.ZaiKaikeiDataExportShijiData)
            m_ZaiKaikeiDataExportShiji = Value
        End Set
    End Property

    ''' <summary>
    ''' 会計データ出力指示詳細テーブルデータを取得します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property ZaiKaikeiDataExportShijiShosai() As Fw.Data.ZaiKaikeiDataExportShijiShosaiData
        Get
            Return m_ZaiKaikeiDataExportShijiShosai
        End Get
        Set(ByVal Value As Fw.Data.ZaiKaikeiDataExportShijiShosaiData)
            m_ZaiKaikeiDataExportShijiShosai = Value
        End Set
    End Property

    ''' <summary>
    ''' 区分名称マスタデータを取得します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property KbnNameInfoData() As Fw.Data.ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal Value As Fw.Data.ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' Disposes whatever the three fields hold at call time, including objects given through the
    ''' setters. The references stay in place, so the getters return the disposed objects
    ''' afterwards. Declared Overloads, so it runs only through a reference typed as this class.
    ''' </summary>
    Public Overloads Sub Dispose()
        Me.m_ZaiKaikeiDataExportShiji.Dispose()
        Me.m_ZaiKaikeiDataExportShijiShosai.Dispose()
        Me.m_ZaiKbnNameInfoData.Dispose()
    End Sub

End Class
