Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' Receipt-image analysis request. The four List properties start as empty lists and stay
''' non-Nothing unless replaced. PDFSplitFiles has no initializer and is Nothing until assigned.
''' In BankDateOrder, True means the analysis point comes first.
''' </summary>
Public Class ZaiFw2FintechAnalysisInstructData
    ''' <summary>
    ''' PDFファイルのハッシュ
    ''' </summary>
    Public Property ImageHash As Byte()
    ''' <summary>
    ''' PDFファイルのハッシュ(文字列)
    ''' </summary>
    Public Property ImageHashText As String
    ''' <summary>
    ''' 整造済みフラグ
    ''' </summary>
    Public Property isSeizo As Boolean
    ''' <summary>
    ''' PDFファイルのフルパス
    ''' </summary>
    Public Property ImageFullPath As String
    ''' <summary>
    ''' 解析に使用するPDFファイルのパス
    ''' </summary>
    Public Property PDFImagePath As New List(Of String)
    ''' <summary>
    ''' 解析に使用する画像のパス
    ''' </summary>
    Public Property CutImagePath As New List(Of String)
    ''' <summary>
    ''' 解析に使用する画像番号
    ''' </summary>
    Public Property UseImage As New List(Of Integer)
    ''' <summary>
    ''' 金融機関と解析時点時点の日付の前後, true= 解析時点が前
    ''' </summary>
    Public Property BankDateOrder As New List(Of Boolean)
    ''' <summary>
    ''' PDFの分割情報
    ''' </summary>
    Public Property PDFSplitFiles As List(Of ZaiFwFintechSplitPageData)
    ''' <summary>
    ''' 解析中画面から呼ばれた場合True
    ''' </summary>
    Public Property IsReparse As Boolean
    ''' <summary>
    ''' 実行中の解析コマンド数
    ''' </summary>
    Public Property CommandRunningCount As Integer
    ''' <summary>
    ''' 解析結果の画像種別(解析結果の ImageType。解析できなかった時は "0")
    ''' </summary>
    Public Property ImageType As String
    ''' <summary>
    ''' 取込一覧の行番号(CZaiSharedImportDataListData の C_ZaiSharedImportDataListID)
    ''' </summary>
    Public Property ImageListID As Integer
End Class
