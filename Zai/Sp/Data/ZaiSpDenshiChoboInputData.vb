''' <summary>
''' 電子帳簿出力入力クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpDenshiChoboInputData

    ''' <summary>
    ''' 出力区分(1:承認済データ 2:全データ)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property outputKbn As String = "1"

    ''' <summary>
    ''' [取引時期条件]開始年月データを取得または設定します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property outputMonthFrom As Integer

    ''' <summary>
    ''' [取引時期条件]終了年月データを取得または設定します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property outputMonthTo As Integer

    ''' <summary>
    ''' [取引時期条件]会計区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property outKessanKbn As Integer = 1

    ''' <summary>
    ''' [伝票番号条件]開始番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SerialNumberFrom As Integer = 0

    ''' <summary>
    ''' [伝票番号条件]終了番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SerialNumberTo As Integer = 0

    ''' <summary>
    ''' [操作日条件]開始日付
    ''' </summary>
    ''' <remarks></remarks>
    Public Property opeDataFrom As Date

    ''' <summary>
    ''' [操作日条件]終了日付
    ''' </summary>
    ''' <remarks></remarks>
    Public Property opeDataTo As Date

    ''' <summary>
    ''' [操作者条件]操作者ログインID
    ''' </summary>
    ''' <remarks></remarks>
    Public Property opeUserID As String = ""


    ''' <summary>
    ''' 資産仕訳データ出力有無
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsShiwakeOutput As Boolean

    ''' <summary>
    ''' マスタデータ出力有無
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsMasterOutput As Boolean

    ''' <summary>
    ''' 勘定科目データ出力有無
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsKanjoKamokuOutput As Boolean

    ''' <summary>
    ''' 補助科目データ出力有無
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsHojoKamokuOutput As Boolean

    ''' <summary>
    ''' 部門データ出力有無
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsBumonOutput As Boolean

    ''' <summary>
    ''' プロジェクトデータ出力有無
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsProjectOutput As Boolean

    ''' <summary>
    ''' ソート順
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SortOrder As Integer = 0

    ''' <summary>
    ''' [伝票日付条件]開始日付
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DenpyoDateFrom As Date

    ''' <summary>
    ''' [伝票日付条件]会計区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DenpyoDateFromKessanKbn As Boolean

    ''' <summary>
    ''' [伝票日付条件]終了日付
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DenpyoDateTo As Date

    ''' <summary>
    ''' [伝票日付条件]会計区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DenpyoDateToKessanKbn As Boolean

    ''' <summary>
    ''' [金額条件]開始金額
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KingakuFrom As Object = Nothing

    ''' <summary>
    ''' [金額条件]終了金額
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KingakuTo As Object = Nothing

End Class

''' <summary>
''' 電子帳簿出力結果クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpDenshiChoboResultData

    ''' <summary>
    ''' 伝票データ出力許可
    ''' </summary>
    ''' <remarks></remarks>
    Public Property canOutputDenpyoData As Boolean = True

    ''' <summary>
    ''' マスタデータ出力許可
    ''' </summary>
    ''' <remarks></remarks>
    Public Property canOutputMasterData As Boolean = True

    ''' <summary>
    ''' 電子帳簿伝票出力履歴クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Property historyDenpyoOutData As CZaiSpHistoryDenpyoOutData

    ''' <summary>
    ''' 電子帳簿マスタ出力履歴クラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Property historyMasterOutData As CZaiSpHistoryMasterOutData

    ''' <summary>
    ''' 出力形態データセット
    ''' </summary>
    ''' <remarks>
    ''' 電子帳簿とエビデンスメニューで同じ定義を使用する
    ''' </remarks>
    Public Property outputStyleDs As Fw.Data.ZaiOutputStyleData

End Class
