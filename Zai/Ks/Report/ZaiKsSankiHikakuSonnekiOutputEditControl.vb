''' <summary>
''' 三期比較損益出力クラス
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.1.0")> _
Public Class ZaiKsSankiHikakuSonnekiOutputEditControl
    Inherits Jalnorex.Ixvorio.Framework.Report.Engine.AREditControllerBase

    '--------------------------------------------------------------------
    ' 　プライベート変数宣言
    '--------------------------------------------------------------------
    Private m_CustomInfo As Jalnorex.Ixvorio.Zai.Ks.Data.ZaiKsSankiHikakuSonnekiOutputResultData

    '--------------------------------------------------------------------
    ' 　コンストラクタ
    '--------------------------------------------------------------------
    Public Sub New()
        MyBase.New()
    End Sub

    '****************************************************************************************************
    '* 開始処理.
    '*
    '* [引数] sender : センダ
    '*        e      : イベント
    '****************************************************************************************************
    Private Sub ZaiKsSankiHikakuSonnekiOutputEditControl_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' Becomes True once any month's document has a current page; it decides the no-data flag
        ' after the loop.
        Dim flag As Boolean = False
        ' The original result data is kept in this field because OutputInfo.Customize is replaced
        ' by the per-month copy inside the loop.
        Me.m_CustomInfo = CType(OutputInfo.Customize, Ixvorio.Zai.Ks.Data.ZaiKsSankiHikakuSonnekiOutputResultData)
        ' One clone is reused for every month; only its header and detail datasets are swapped
        ' each pass.
        Dim cleanInfo As Ixvorio.Zai.Ks.Data.ZaiKsSankiHikakuSonnekiOutputResultData = m_CustomInfo.Clone
        ' Months run inclusively from FromTsukisu to ToTsukisu; if From is greater than To, no
        ' document is added and the flag stays False.
        For nowMonth As Integer = Me.m_CustomInfo.FromTsukisu To Me.m_CustomInfo.ToTsukisu
            ' A new detail dataset each pass keeps the previous month's rows out of this month's
            ' merge.
            cleanInfo.SankiHikakuSonnekiMeisaiDs = New Zai.Ks.Data.CZaiSankiHikakuSonnekiMeisaiData
            Dim sankihikakusonnekimeisaide_data As DataView = m_CustomInfo.SankiHikakuSonnekiMeisaiDs.C_ZaiSankiHikakuSonnekiMeisai.DefaultView
            ' For nowMonth 4 the filter is "Tsukisu=4", and ToTable copies just those rows; this
            ' filter is set on the source table's default view.
            sankihikakusonnekimeisaide_data.RowFilter = "Tsukisu=" & nowMonth
            cleanInfo.SankiHikakuSonnekiMeisaiDs.C_ZaiSankiHikakuSonnekiMeisai.Merge(sankihikakusonnekimeisaide_data.ToTable)

            ' Header rows are split by month the same way, but only detail rows decide whether the
            ' month is printed.
            cleanInfo.SankiHikakuSonnekiHeaderDs = New Zai.Ks.Data.CZaiSankiHikakuSonnekiHeaderData
            Dim sankihikakusonnekiheader_data As DataView = m_CustomInfo.SankiHikakuSonnekiHeaderDs.C_ZaiSankiHikakuSonnekiHeader.DefaultView
            sankihikakusonnekiheader_data.RowFilter = "Tsukisu=" & nowMonth
            cleanInfo.SankiHikakuSonnekiHeaderDs.C_ZaiSankiHikakuSonnekiHeader.Merge(sankihikakusonnekiheader_data.ToTable)
            '対象データがある月だけ出力する
            If cleanInfo.SankiHikakuSonnekiMeisaiDs.C_ZaiSankiHikakuSonnekiMeisai.Rows.Count <> 0 Then
                Me.OutputInfo.Customize = cleanInfo

                ' Each qualifying month gets its own edit instance and document.
                Dim oEdit As New Ixvorio.Zai.Ks.Report.ZaiKsSankiHikakuSonnekiOutputEdit

                AddDocument(oEdit, OutputInfo)
                If oEdit.CurrentPage IsNot Nothing Then
                    flag = True
                End If
            End If
        Next
        If flag = False Then
            ' The flag is set on the original data held in the field, not on the per-month clone.
            m_CustomInfo.OutputDataFlg = False
        End If

    End Sub

    '/// <summary>
    '/// レポート終了
    '/// </summary>
    '/// <param name="sender">イベントの発生元</param>
    '/// <param name="e">イベント引数</param>
    Private Sub ZaiGtKanjoshikiShisanhyoOutputEditControl_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        ' Drops the reference taken at report start.
        Me.m_CustomInfo = Nothing
    End Sub

End Class
