''' <summary>
''' Carries the output data of the accounting data export instruction and its detail as two
''' aggregated objects, which stay Nothing until a caller assigns them through the plain get/set
''' properties.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpKaikeiDataOutputData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' Neither field has an initializer, so this class only holds references to objects made
    ''' elsewhere.
    ''' </summary>
    Private m_kaikeiDataExportShijiOutput As Zai.Fw2.Data.CZaiKaikeiDataExportShijiOutputData
    Private m_kaikeiDataExportShijiShosaiOutput As Zai.Fw2.Data.CZaiKaikeiDataExportShijiShosaiOutputData

    ''' <summary>
    ''' 会計データ出力指示 出力データプロパティ（集約）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KaikeiDataExportShijiOutput() As Zai.Fw2.Data.CZaiKaikeiDataExportShijiOutputData
        Get
            Return m_kaikeiDataExportShijiOutput
        End Get
        Set(ByVal Value As Zai.Fw2.Data.CZaiKaikeiDataExportShijiOutputData)
            m_kaikeiDataExportShijiOutput = Value
        End Set
    End Property

    ''' <summary>
    ''' 会計データ出力指示 詳細 出力データプロパティ（集約）
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KaikeiDataExportShijiShosaiOutput() As Zai.Fw2.Data.CZaiKaikeiDataExportShijiShosaiOutputData
        Get
            Return m_kaikeiDataExportShijiShosaiOutput
        End Get
        Set(ByVal Value As Zai.Fw2.Data.CZaiKaikeiDataExportShijiShosaiOutputData)
            m_kaikeiDataExportShijiShosaiOutput = Value
        End Set
    End Property

    ''' <summary>
    ''' Only clears the two references and does not call Dispose on the objects, so releasing them
    ''' is left to any other holder. Afterwards both getters return Nothing.
    ''' </summary>
    Public Overloads Sub Dispose()
        m_kaikeiDataExportShijiOutput = Nothing
        m_kaikeiDataExportShijiShosaiOutput = Nothing
    End Sub
End Class
