''' <summary>
''' Unset string properties read as String.Empty rather than Nothing, so callers can concatenate or
''' compare them without a null check. TradeDate has no initializer and reads as DateTime.MinValue
''' until set. An unset TransactionKbn reads as 0, which is the fee code, not 99 (other). An unset
''' InOutKbn is empty, so it matches neither IN nor OUT.
''' </summary>
Public Class ZaiFwFintechBankFileDataConvertResultCommonDetail
    ''' <summary>
    ''' 固定プロパティ:1
    ''' </summary>
    ''' <returns></returns>
    Public Property BankCode As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ:2
    ''' </summary>
    ''' <returns></returns>
    Public Property BankName As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ:3
    ''' </summary>
    ''' <returns></returns>
    Public Property BranchCode As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ:4
    ''' </summary>
    ''' <returns></returns>
    Public Property BranchName As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ:5
    ''' </summary>
    ''' <returns></returns>
    Public Property AccountType As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ:6
    ''' </summary>
    ''' <returns></returns>
    Public Property AccountNumber As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ:7
    ''' </summary>
    ''' <returns></returns>
    Public Property AccountName As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ10:取引日
    ''' </summary>
    ''' <returns></returns>
    Public Property TradeDate As DateTime
    ''' <summary>
    ''' 固定プロパティ11:入出金区分
    ''' </summary>
    ''' <returns>IN:入金　OUT:出金</returns>
    Public Property InOutKbn As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ12:取引金額
    ''' </summary>
    ''' <returns></returns>
    Public Property Amount As Decimal = 0
    ''' <summary>
    ''' 固定プロパティ13:摘要
    ''' </summary>
    ''' <returns></returns>
    Public Property Summary As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ14:キーワード
    ''' </summary>
    ''' <returns></returns>
    Public Property Keyword As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ15:取引区分
    ''' </summary>
    ''' <returns>(0:手数料　1:ATM　2:口座振替　3:納付　4:振込　5:振替　6:総合振込　7:その他振込　8:預け入れ　9:引き出し　99:その他　)</returns>
    Public Property TransactionKbn As Integer = 0
    ''' <summary>
    ''' 固定プロパティ16:小切手区分
    ''' </summary>
    ''' <returns></returns>
    Public Property CheckKbn As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ17:小切手番号
    ''' </summary>
    ''' <returns></returns>
    Public Property CheckNumber As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ18:EDI情報
    ''' </summary>
    ''' <returns></returns>
    Public Property EDIInfo As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ19:備考
    ''' </summary>
    ''' <returns></returns>
    Public Property Remarks As String = String.Empty
    ''' <summary>
    ''' 固定プロパティ20:科目コード
    ''' </summary>
    ''' <returns></returns>
    Public Property KamokuCode As String = String.Empty

End Class
