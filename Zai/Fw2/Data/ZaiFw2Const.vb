''' <summary>
''' ZaiFw2（サーバー）を使用するモジュール側で参照するコンスト定義を保持するクラス
''' </summary>
Public Class ZaiFw2Const


    ''' <summary>科目内部ID(変換対価未払金未収金)を使用する勘定科目</summary>
    Public Shared UseHenkanTaikaKazeiKbnKamoku As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

    ''' <summary>
    ''' Runs once, before ZaiFw2Const is first used. The ReadOnlyCollection wraps the array, so
    ''' callers cannot add, remove or replace entries through the collection.
    ''' </summary>
    Shared Sub New()
        ' kamoku(4) declares five elements, indexes 0 to 4. The bound must grow with every
        ' code added below, or the next assignment throws IndexOutOfRangeException.
        Dim kamoku(4) As String
        kamoku(0) = "31112200037000"
        kamoku(1) = "41507000062000"
        kamoku(2) = "31122000006000"
        kamoku(3) = "31112200078000"
        kamoku(4) = "41507000077000"
        ' The codes are strings, so any leading and trailing zeros are kept exactly as
        ' written.
        UseHenkanTaikaKazeiKbnKamoku = New System.Collections.ObjectModel.ReadOnlyCollection(Of String)(kamoku)
    End Sub

    ''' <summary>仕訳入力課税区分エラーフラグ</summary>
    Public Enum ShiwakeKazeiKbnErrorCode
        ''' <summary>入力区分エラー</summary>
        InpuKbnError = 1
        ''' <summary>税率区分エラー</summary>
        ZeiritsuKbnError = 2
        ''' <summary>課税区分エラー</summary>
        KariKazeiKbnError = 4
        ''' <summary>入力区分エラー</summary>
        KariInputKbnError = 8
        ''' <summary>税率区分エラー</summary>
        KariZeiritsuKbnError = 16
        ''' <summary>請求区分起票エラー</summary>
        KariSeikyuKbnError = 32
        ''' <summary>課税区分エラー</summary>
        KashiKazeiKbnError = 64
        ''' <summary>入力区分エラー</summary>
        KashiInputKbnError = 128
        ''' <summary>税率区分エラー</summary>
        KashiZeiritsuKbnError = 256
        ''' <summary>請求区分起票エラー</summary>
        KashiSeikyuKbnError = 512
    End Enum

    ''' <summary>
    ''' Fintechサムネイルコントロール
    ''' </summary>
    Public Class FintechThumbnailControl
        ''' <summary>
        ''' FintechAnalysisステータス
        ''' </summary>
        Public Enum Status As Integer
            ''' <summary>なし</summary>
            None = 0
            ''' <summary>済み</summary>
            Already = 1
            ''' <summary>再解析可能</summary>
            Reparseable = 2
            ''' <summary>ロック中</summary>
            Lock = 3
            ''' <summary>通常 (no status: the control's default, the same as None)</summary>
            Normal = 0
            ''' <summary>済み・再解析可能 (processed and may be analysed again: the same as Reparseable)</summary>
            Already_Reparseable = 2
            ''' <summary>他占有 (locked: the same as Lock, which the thumbnail form sets and the tile shows as its lock mark)</summary>
            Occupancy = 3
            ''' <summary>解析済みの画像 (an image the client's journal extension already holds)</summary>
            Analysis = 4
            ''' <summary>回転 (a rotated image, ImageType 3/4: analysed again)</summary>
            Kaiten = 5
            ''' <summary>新規取込 (newly taken in: treated as None)</summary>
            NewImplant = 6
            ''' <summary>対象外 (not analysed)</summary>
            NonTarget = 7
            ''' <summary>証憑ファイル (a voucher file)</summary>
            VoucherFile = 8
        End Enum

    End Class

    ''' <summary>
    ''' 共通取込
    ''' </summary>
    Public Class SharedImport
        ''' <summary>
        ''' 解析結果の画像種別("1" 領収書, "2" 請求書, "3" クレジット, "4" 通帳, "5" 帳簿, "0" 解析不能)。
        ''' 文字列から変換し、I がその数値(取込一覧の ImageType 列に入れる値)。
        ''' </summary>
        Public Class ImageType
            Public ReadOnly Property I As Integer

            Private Sub New(ByVal value As Integer)
                I = value
            End Sub

            Public Shared Narrowing Operator CType(ByVal value As String) As ImageType
                Dim number As Integer
                Integer.TryParse(value, number)
                Return New ImageType(number)
            End Operator
        End Class
    End Class
End Class
