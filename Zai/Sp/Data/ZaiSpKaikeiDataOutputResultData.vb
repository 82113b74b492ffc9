' Carries the results of the accounting data output screen: a flag, an output style dataset and
' two export-instruction data objects, each held in a private field behind a plain get/set
' property. Dispose only drops the references to the two export-instruction objects. It does not
' call Dispose on them, and it leaves the flag and the style data as they are.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 会計データ出力画面の結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpKaikeiDataOutputResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"

    ''' <summary>
    ''' Defaults to False until a caller sets OutputDataFlg.
    ''' </summary>
    Private m_OutputDataFlg As Boolean
    Private m_OutputStyleDs As ZaiOutputStyleData
    Private m_kaikeiDataExportShijiOutput As CZaiKaikeiDataExportShijiOutputData
    Private m_kaikeiDataExportShijiShosaiOutput As CZaiKaikeiDataExportShijiShosaiOutputData
#End Region

#Region "プロパティ"

    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            ' Assigning to the property name inside Get sets VB's implicit return value, so this
            ' returns the field just as Return would.
            OutputStyleDs = Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property
    Public Property KaikeiDataExportShijiOutput() As zai.Fw2.Data.CZaiKaikeiDataExportShijiOutputData
        Get
            Return Me.m_kaikeiDataExportShijiOutput
        End Get
        Set(ByVal Value As zai.Fw2.Data.CZaiKaikeiDataExportShijiOutputData)
            Me.m_kaikeiDataExportShijiOutput = Value
        End Set
    End Property
    Public Property KaikeiDataExportShijiShosaiOutput() As zai.Fw2.Data.CZaiKaikeiDataExportShijiShosaiOutputData
        Get
            Return Me.m_kaikeiDataExportShijiShosaiOutput
        End Get
        Set(ByVal Value As zai.Fw2.Data.CZaiKaikeiDataExportShijiShosaiOutputData)
            Me.m_kaikeiDataExportShijiShosaiOutput = Value
        End Set
    End Property
    ''' <summary>
    ''' Only the references are set to Nothing and the objects themselves are not disposed here, so
    ''' any other holder keeps them usable, while these two getters return Nothing afterwards.
    ''' </summary>
    Public Sub Dispose() '2016/05/18 作業ID:012-005 修正 Start
        Me.m_kaikeiDataExportShijiOutput = Nothing
        Me.m_kaikeiDataExportShijiShosaiOutput = Nothing
    End Sub '2016/05/18 作業ID:012-005 修正 End
#End Region

End Class
