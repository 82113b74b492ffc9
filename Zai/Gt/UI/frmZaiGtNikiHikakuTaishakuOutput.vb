''' <summary>
''' 二期比較貸借対照表出力 (mnuGtNikiHikakuTaishakuOutput): the two-period income statement's screen, printing the
''' balance sheet through its own gateway and report.
''' </summary>
Public Class frmZaiGtNikiHikakuTaishakuOutput
    Inherits frmZaiGtNikiHikakuSonnekiOutput

    Public Sub New()
        MyBase.New()
        Me.Name = "frmZaiGtNikiHikakuTaishakuOutput"
        Me.Text = "二期比較貸借対照表出力"
        Me.GroupCode = New String() {"GtNikiHikakuTaishaku"}
    End Sub

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiGtNikiHikakuTaishakuOutputEditControl"
        End Get
    End Property

    Protected Overrides Function CreateReportData(ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal kessanShiwake As Integer, ByVal kingakuTanni As Integer) As Object
        Return New ServiceGateway.ZaiGtNikiHikakuTaishakuOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukisuFrom, tsukisuTo, kessanShiwake, kingakuTanni)
    End Function

End Class
