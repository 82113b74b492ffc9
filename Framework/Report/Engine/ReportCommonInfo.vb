' Holds process-wide report state: the output kind and colour flag that ReportController and
' ReportOutput write before each run, the progress counters, and a lookup of the local printer.
' ReportCommonInfo and PrinterLocalSettings are used through single shared instances, so every
' report run in the process reads and overwrites the same values. GetPrintSetting combines that
' shared output kind and colour flag with what the local printer reports to decide colour and
' duplex for one printer.
Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 出力種類
    ''' </summary>
    Public Enum OutputSyurui
        ''' <summary>印刷</summary>
        Print = 0
        ''' <summary>プレビュー</summary>
        Preview = 1
        ''' <summary>PDF</summary>
        Pdf = 2
        ''' <summary>Excel</summary>
        ExcelF = 3
        ''' <summary>専用用紙（青色申告決算書の様式）</summary>
        Ao = 4
        ''' <summary>ブラウザ表示</summary>
        Browser = 5
        ''' <summary>専用用紙の様式とPDFの両方</summary>
        FormAnd2Pdf = 6
        ''' <summary>財務帳票</summary>
        Zai = 7
        ''' <summary>財務帳票（Zai）</summary>
        Zaimu = Zai
        ''' <summary>帳票の閲覧画面（プレビュー）</summary>
        Berth = Preview
    End Enum

    ''' <summary>
    ''' 印刷の区分（ReportController.ReportStart に渡す。この端末では出力を変えない）
    ''' </summary>
    Public Enum PrintSyurui
        ''' <summary>財務帳票</summary>
        Zaimu = 0
        ''' <summary>帳票印刷</summary>
        ReportPrint = 1
        ''' <summary>みなし</summary>
        Minashi = 2
        ''' <summary>区分 1・2・3 の帳票</summary>
        Print1_Mh2_Th3 = 3
    End Enum

    ''' <summary>
    ''' 出力中の帳票に共通する情報（出力種類・カラー・進捗）
    ''' </summary>
    Public Class ReportCommonInfo

        Private Shared ReadOnly m_Instance As New ReportCommonInfo()

        Public Shared ReadOnly Property Instance As ReportCommonInfo
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>出力種類</summary>
        Public Property OutputSyurui As OutputSyurui = OutputSyurui.Print
        ''' <summary>カラーで出力する場合True</summary>
        Public Property Color As Boolean
        ''' <summary>進捗の現在値</summary>
        Public Property ProgressCurrentValue As Integer
        ''' <summary>進捗の最大値</summary>
        Public Property ProgressMaxValue As Integer

    End Class

    ''' <summary>
    ''' この端末のプリンタ設定
    ''' </summary>
    Public Class PrinterLocalSettings

        Private Shared ReadOnly m_Instance As New PrinterLocalSettings()

        Public Shared ReadOnly Property Instance As PrinterLocalSettings
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>既定のプリンタ名（プリンタのない端末では空）</summary>
        Public ReadOnly Property DefaultPrinter As String
            Get
                Try
                    ' A new PrinterSettings starts on the system default printer. Any exception
                    ' falls back to an empty name, so callers get an empty string instead of an
                    ' error.
                    Return New System.Drawing.Printing.PrinterSettings().PrinterName
                Catch ex As Exception
                    Return String.Empty
                End Try
            End Get
        End Property

        ''' <summary>
        ''' プリンタ名ごとの印刷設定（空は既定のプリンタ）
        ''' </summary>
        Public Function GetPrintSetting(ByVal printerName As String) As PrintSetting
            Dim setting As New PrintSetting()
            ' An empty or Nothing name means the default printer, which may itself be empty when
            ' none is found.
            setting.PrinterName = If(String.IsNullOrEmpty(printerName), DefaultPrinter, printerName)
            ' カラーで出力する指定のほか、ファイル（PDF・Excel）と画面への出力はプリンタによらずカラー
            setting.Color = ReportCommonInfo.Instance.Color OrElse ReportCommonInfo.Instance.OutputSyurui <> OutputSyurui.Print
            ' For example, with Color False and OutputSyurui Pdf, colour is already True here.
            ' Only Print with Color False depends on the printer check below.
            Try
                Dim printer As New System.Drawing.Printing.PrinterSettings()
                ' With an empty name, the settings object stays on the default printer.
                If Not String.IsNullOrEmpty(setting.PrinterName) Then
                    printer.PrinterName = setting.PrinterName
                End If
                ' Duplex and colour are taken from the printer only when the system recognises the
                ' name. In the catch, colour keeps the value decided from the output kind and
                ' flag.
                setting.DuplexPrint = printer.IsValid AndAlso printer.CanDuplex
                ' カラーのプリンタへの印刷もカラー
                setting.Color = setting.Color OrElse (printer.IsValid AndAlso printer.SupportsColor)
            Catch ex As Exception
                ' この端末にプリンタがない
                setting.DuplexPrint = False
            End Try
            Return setting
        End Function

    End Class

    ''' <summary>
    ''' 1台のプリンタの印刷設定
    ''' </summary>
    Public Class PrintSetting
        ''' <summary>
        ''' Holds the requested name or, when that is empty, the default printer; it is empty when
        ''' neither exists.
        ''' </summary>
        Public Property PrinterName As String = String.Empty
        ''' <summary>カラー印刷する場合True</summary>
        Public Property Color As Boolean
        ''' <summary>プリンタが両面印刷できる場合True</summary>
        Public Property DuplexPrint As Boolean
    End Class

End Namespace
