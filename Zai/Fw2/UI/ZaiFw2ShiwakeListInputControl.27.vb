' Declares the nested types this partial control class shares across its parts: enums for the
' tax-category default side, debit or credit side, kind of code update and operating mode, small
' value structures for undo entries, key pairs and write results, an interface with a single
' import method, and delegate signatures for its events. No logic runs here. The numeric values of
' the enums are fixed, so code that stores or compares them as integers depends on the values
' given below.
Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

#Region "[enum] 共通定数"
    Private Enum ShohizeiKbnDefaultMode As Integer
        KarikataOnly = 0
        KashikataOnly = 1
        KariKashi = 2
        ''' <summary>
        ''' The value -1 sits outside 0 to 2, so "no mode" can never be mistaken for a mode that
        ''' names one or both sides.
        ''' </summary>
        none = -1
    End Enum

#Region "[public enum] 貸借区分"
    ''' <summary>
    ''' <para>KariKashiKbn</para>
    ''' <para>貸借区分を表す列挙体</para>
    ''' <para>(0)借方</para>
    ''' <para>(1)貸方</para>
    ''' <para>0:借方, 1:貸方</para>
    ''' </summary>
    Public Enum KariKashiKbn
        ''' <summary>
        ''' The explicit values let an integer side flag be cast directly, so 0 becomes Kari and 1
        ''' becomes Kashi.
        ''' </summary>
        Kari = 0
        Kashi = 1
    End Enum

    ''' <summary>
    ''' No values are given, so they follow declaration order: Other is 0, Kamoku 1, Hojo 2 and
    ''' Bumon 3. Reordering the members changes the stored integers.
    ''' </summary>
    Private Enum CodeUpdateKbn
        Other
        Kamoku
        Hojo
        Bumon
    End Enum

#End Region
#End Region

#Region "[public enum] 操作モード"
    ''' <summary>
    ''' <para>モード切替用列挙体</para>
    ''' <para>(0)証憑取込モード</para>
    ''' <para>(1)AI-OCR取込モード(発生後)</para>
    ''' <para>(2)銀行データ取込モード</para>
    ''' <para>(3)会計データ取込モード</para>
    ''' </summary>
    Public Enum ModeType
        ' 定数名, 値 
        ZaimImportMode = 0
        ReceiptImportMode = 1
        BankFileImportMode = 2
        NormalImportMode = 3
        ''' <summary>
        ''' The values continue past 3, so the mode range is 0 to 6.
        ''' </summary>
        SmartStorageMode = 4
        BillOneMode = 5
        SmartSeikyuKanriMode = 6
        ' 068 の画面が設定する名前: 口座連携(Zaim)、レシート、ファイル取込、スマートストレージ、BillOne(請求書事前取込)、請求管理
        Gonzo = ZaimImportMode
        PapaDetail = ReceiptImportMode
        Import = BankFileImportMode
        Shiwake = SmartStorageMode
        Normal = BillOneMode
        Invoice = SmartSeikyuKanriMode
    End Enum
#End Region

    Private Structure EscUndoData
        Public Value As Object
        Public MRow As Integer
        Public Key As String
    End Structure

    Private Structure feedBackKeyForStorageData
        Public key1 As Integer
        Public key2 As Integer
    End Structure

#Region "[private structure] 仕訳書き込み用構造体"

#Region "[pirvate structure] 仕訳書き込み結果情報構造体"
    ''' <summary>
    ''' Inside a Structure, Dim declares public fields, so callers can read and set these counts and
    ''' messages directly.
    ''' </summary>
    Private Structure shiwakeWriteResultInfo

        Dim IsError As Boolean
        Dim ShiwakeCount As Integer
        Dim BunriCount As Integer
        Dim ErrorCount As Integer
        Dim DeleteCount As Integer
        Dim ErrorMessage As String
        Dim shiwakeEx As Fw.Data.ZaiShiwakeDenpyoExtensionData

    End Structure
#End Region

#End Region

#Region "[public interface] IZaiFw2ShiwakeListInputControlInterface"
    ''' <summary>
    ''' <para>IZaiFw2ShiwakeListInputControlInterface</para>
    ''' <para>会計ファイルインポート</para>
    ''' </summary>
    Public Interface IZaiFw2ShiwakeListInputControlInterface


        ''' <summary>
        ''' <para>会計データ取込</para>
        ''' </summary>
        Sub ShiwakeImportMethod()


    End Interface
#End Region

#Region "[public deletegate] ZaiFw2ShiwakeListInputControl"

#Region "[public delegate] DateDisplayTypeChangeEventHandler"
    ''' <summary>
    ''' <para>DateDisplayTypeChangeEventHandler</para>
    ''' <para>日付表示形式の変更を通知します。</para>
    ''' </summary>
    Public Delegate Sub DateDisplayTypeChangeEventHandler(ByVal IsWarekiInput As Boolean)
#End Region

#Region "[public delegate] DuplicateCheckEventEventHandler"
    ''' <summary>
    ''' <para>DuplicateCheckEventEventHandler</para>
    ''' <para>重複チェック</para>
    ''' </summary>
    Public Delegate Sub DuplicateCheckEventEventHandler(ByVal CellKey As String, ByVal row As Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)

    ''' <summary>
    ''' The row comes first and the cell key second, the reverse of the order in
    ''' DuplicateCheckEventEventHandler.
    ''' </summary>
    Public Delegate Sub FastYokinEventHandler(ByVal row As Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByVal CellKey As String)
#End Region


#Region "[public delegate] ImageChangeEventHandler"
    ''' <summary>
    ''' <para>ImageChangeEventHandler</para>
    ''' <para>イメージの変更を通知します。</para>
    ''' </summary>
    ''' <remarks>追加 2008.05.19</remarks>
    Public Delegate Sub ImageChangeEventHandler(ByVal IsNext As Boolean)
#End Region

#Region "[public deletegate] ImportCheckErrorEventHandler"

    ''' <summary>
    ''' <para>インポートチェックエラーイベント</para>
    ''' </summary>
    ''' <param name="Key">仕訳明細キー</param>
    Public Delegate Sub ImportCheckErrorEventHandler(ByVal Key As String, ByVal KeyNumber As Integer, ByVal KeySubNumber As Integer, ByVal MessageID As String, ByVal ColumnName As String)

#End Region

#End Region

End Class
