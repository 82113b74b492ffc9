' At report start, the customization data is read from the output info and kept in a field; each
' detail format then builds a new ZaiHjHibetsuShukei3OutputEditSub2 report with the same user
' context and that data, and attaches it to the subreport control. ReportStart must run before the
' detail formats, or a null customization is passed on.
Imports GrapeCity.ActiveReports.Document
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Hj.Data

Public Class ZaiHjHibetsuShukei3OutputEditSub
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    'NOTE: 環境依存メソッドのためServer・Client両方で動作します


    Dim m_CustomInfo As ZaiHjHibetsuShukeiOutputResultData

#Region "コンストラクタ"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後に初期化を追加します。
        Category = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.Hj
    End Sub

#End Region

#Region "レポートイベント処理"

#Region "レポート"

    ''' <summary>
    ''' Reads the customization once, so every detail pass reuses the same object.
    ''' </summary>
    Private Sub ZaiHjHibetsuShukei3OutputEdit_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        Try
            '編集対象のレポート情報オブジェクト
            ' OutputInfo = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwOutputInfoData
            ' UserContext = UserContextオブジェクト
            m_CustomInfo = OutputInfo.Customize
        Catch ex As Exception
            Throw
        End Try
    End Sub
#End Region

#Region "詳細"
    Private Sub Detail_Format1(sender As Object, e As EventArgs) Handles Detail.Format
        Try
            ' A fresh instance per detail format means no nested report object is shared between
            ' passes.
            Dim report = New ZaiHjHibetsuShukei3OutputEditSub2
            report.UserContext = UserContext
            report.OutputInfo.Customize = m_CustomInfo
            report.Script = ""
            SubReport.Report = report
        Catch ex As Exception
            Throw
        End Try
    End Sub
#End Region

#End Region


#Region "メソッド"


#End Region

End Class
