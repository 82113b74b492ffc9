' Holds the result of CSV import for the financial statements: one statement result set, three
' e-Tax account mapping and master sets, five CSV data sets (one per statement kind), a net-income
' mismatch flag and a message ID. Callers fill and read the properties directly, and no property
' validates its value. Calling Dispose disposes each data member that is not Nothing and clears
' its reference. Only the first Dispose call does any work.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 交際費調書作成処理にて使用ヘッダーレコードデータクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsCSVKessanshoResultData
    Inherits Framework.Data.ResultData
    Implements IDisposable

#Region " IDisposable Support "
    ''' <summary>
    ''' Set only at the end of the first Dispose(Boolean) call, so every later call skips all
    ''' cleanup.
    ''' </summary>
    Private disposedValue As Boolean ' 重複する呼び出しを検出するために使用します。

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Makes a repeated Dispose harmless, because the members below are not disposed a second
        ' time.
        If Not Me.disposedValue Then
            ' Only the public Dispose passes True here. A call with False releases nothing.
            If disposing Then
                ' Each member is disposed only if present and is then set to Nothing, so after
                ' disposal every data property returns Nothing. A member that was never assigned
                ' is simply skipped.
                If Not (KessanshoResultData Is Nothing) Then KessanshoResultData.Dispose()
                KessanshoResultData = Nothing
                If Not (eTaxKanjoKamokuMappingData Is Nothing) Then eTaxKanjoKamokuMappingData.Dispose()
                eTaxKanjoKamokuMappingData = Nothing
                If Not (eTaxKanjoKamokuData Is Nothing) Then eTaxKanjoKamokuData.Dispose()
                eTaxKanjoKamokuData = Nothing
                If Not (eTaxKanjoKamokuMappingGenponData Is Nothing) Then eTaxKanjoKamokuMappingGenponData.Dispose()
                eTaxKanjoKamokuMappingGenponData = Nothing
                ' The five CSV data sets share one type. Which statement a set belongs to is known
                ' only from the property that holds it, so each one must be released through its
                ' own property.
                If Not (CSVDataTaishaku Is Nothing) Then CSVDataTaishaku.Dispose()
                CSVDataTaishaku = Nothing
                If Not (CSVDataSoneki Is Nothing) Then CSVDataSoneki.Dispose()
                CSVDataSoneki = Nothing
                If Not (CSVDataSeizo Is Nothing) Then CSVDataSeizo.Dispose()
                CSVDataSeizo = Nothing
                If Not (CSVDataKabuRieki Is Nothing) Then CSVDataKabuRieki.Dispose()
                CSVDataKabuRieki = Nothing
                If Not (CSVDataChuki Is Nothing) Then CSVDataChuki.Dispose()
                CSVDataChuki = Nothing
            End If
        End If
        ' This line sits outside the disposing branch, so a call with False also marks the object
        ' as disposed. A later Dispose(True) would then release nothing.
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Me.Dispose(True)
        ' Cleanup has already run at this point, so finalization is suppressed for this instance.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region


    ''' <summary>
    ''' CSVデータ処理にて使用決算書情報クラス
    ''' </summary>
    Private _KessanshoResultData As ZaiKsKessanshoResultData

    ''' <summary>
    ''' Dispose disposes whatever object this property holds at that moment. Assigning a new value
    ''' does not dispose the old one, so an object that is replaced stays the caller's to release.
    ''' </summary>
    Public Property KessanshoResultData() As ZaiKsKessanshoResultData
        Get
            Return _KessanshoResultData
        End Get
        Set(ByVal value As ZaiKsKessanshoResultData)
            _KessanshoResultData = value
        End Set
    End Property

    '2011/07/25 Excelのデータ未入力行が取り込み対象となる具合の悪い不具合対応 Add Start
    '''<summary>
    ''' e-Tax科目マッピングデータクラス
    ''' </summary>
    Private _eTaxKanjoKamokuMappingData As ZaiEtaxKanjoKamokuMappingData

    '''<summary>
    ''' CSVデータ処理にて使用e-Tax科目マッピングクラスのプロパティ
    ''' </summary>
    Public Property eTaxKanjoKamokuMappingData As ZaiEtaxKanjoKamokuMappingData
        Get
            ' Returns the field as it stands. It is Nothing until a caller assigns a value,
            ' because no member is created by this class.
            Return Me._eTaxKanjoKamokuMappingData
        End Get
        Set(ByVal value As ZaiEtaxKanjoKamokuMappingData)
            Me._eTaxKanjoKamokuMappingData = value
        End Set
    End Property
    ''' <summary>
    ''' e-Tax科目マスタクラス
    ''' </summary>
    Private _eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData

    ''' <summary>
    ''' CSVデータ処理にて使用e-Tax科目マスタクラスのプロパティ
    ''' </summary>
    Public Property eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData
        Get
            Return Me._eTaxKanjoKamokuData
        End Get
        Set(ByVal value As ZaiEtaxKanjoKamokuData)
            Me._eTaxKanjoKamokuData = value
        End Set
    End Property
    ''' <summary>
    ''' e-Tax科目マッピング元帳クラス
    ''' </summary>
    Private _eTaxKanjoKamokuMappingGenponData As ZaiEtaxKanjoKamokuMappingGenponData
    ''' <summary>
    ''' CSVデータ処理にて使用e-Tax科目マッピング元帳クラスのプロパティ
    ''' </summary>
    Public Property eTaxKanjoKamokuMappingGenponData As ZaiEtaxKanjoKamokuMappingGenponData
        Get
            Return Me._eTaxKanjoKamokuMappingGenponData
        End Get
        Set(ByVal value As ZaiEtaxKanjoKamokuMappingGenponData)
            Me._eTaxKanjoKamokuMappingGenponData = value
        End Set
    End Property
    '2011/07/25 Excelのデータ未入力行が取り込み対象となる具合の悪い不具合対応 Add End
    ''' <summary>
    ''' CSVデータ処理にて使用 貸借対照表比較キーデータ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _CSVDataTaishaku As CZaiCSVKessanshoData

    ''' <summary>
    ''' The balance sheet key data. It is disposed with the other CSV sets, so anyone reading it
    ''' must do so before Dispose runs.
    ''' </summary>
    Public Property CSVDataTaishaku() As CZaiCSVKessanshoData
        Get
            Return _CSVDataTaishaku
        End Get
        Set(ByVal value As CZaiCSVKessanshoData)
            _CSVDataTaishaku = value
        End Set
    End Property

    ''' <summary>
    ''' CSVデータ処理にて使用 損益計算書比較キーデータ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _CSVDataSoneki As CZaiCSVKessanshoData

    Public Property CSVDataSoneki() As CZaiCSVKessanshoData
        Get
            Return _CSVDataSoneki
        End Get
        Set(ByVal value As CZaiCSVKessanshoData)
            _CSVDataSoneki = value
        End Set
    End Property

    ''' <summary>
    ''' CSVデータ処理にて使用 製造原価明細書比較キーデータ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _CSVDataSeizo As CZaiCSVKessanshoData

    Public Property CSVDataSeizo() As CZaiCSVKessanshoData
        Get
            Return _CSVDataSeizo
        End Get
        Set(ByVal value As CZaiCSVKessanshoData)
            _CSVDataSeizo = value
        End Set
    End Property

    ''' <summary>
    ''' CSVデータ処理にて使用 株主資本等変動計算書比較キーデータ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _CSVDataKabuRieki As CZaiCSVKessanshoData

    Public Property CSVDataKabuRieki() As CZaiCSVKessanshoData
        Get
            Return _CSVDataKabuRieki
        End Get
        Set(ByVal value As CZaiCSVKessanshoData)
            _CSVDataKabuRieki = value
        End Set
    End Property

    ''' <summary>
    ''' CSVデータ処理にて使用 損益及び剰余金処分計算書 比較キーデータ情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _CSVDataChuki As CZaiCSVKessanshoData

    Public Property CSVDataChuki() As CZaiCSVKessanshoData
        Get
            Return _CSVDataChuki
        End Get
        Set(ByVal value As CZaiCSVKessanshoData)
            _CSVDataChuki = value
        End Set
    End Property

    ''' <summary>
    ''' CSVデータ処理にて使用 損益計算書と株主資本等変動計算書の当期純利益が一致せず編集可能かどうかを示すフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private _IsTokiJunSonekiUnMatch As Boolean = False

    ''' <summary>
    ''' False unless a caller sets it. This class never changes the flag, and Dispose leaves it
    ''' unchanged.
    ''' </summary>
    Public Property IsTokiJunSonekiUnMatch() As Boolean
        Get
            Return _IsTokiJunSonekiUnMatch
        End Get
        Set(ByVal value As Boolean)
            _IsTokiJunSonekiUnMatch = value
        End Set
    End Property

    ''' <summary>
    ''' 画面に表示するメッセージID（空文字は表示なし）
    ''' </summary>
    Private _Message As String = String.Empty

    ''' <summary>
    ''' Starts as an empty string, which the field comment defines as showing no message. Dispose
    ''' does not reset it.
    ''' </summary>
    Public Property Message() As String
        Get
            Return _Message
        End Get
        Set(ByVal value As String)
            _Message = value
        End Set
    End Property

End Class
