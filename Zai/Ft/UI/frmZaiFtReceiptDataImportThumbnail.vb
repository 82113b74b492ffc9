' Backs a thumbnail form, which also filters window messages, with settings that are either read
' from controls or passed through to the owning receipt-import form. Most of the private
' properties hold no state of their own: each access casts Owner to frmZaiFtReceiptDataImport and
' reads or writes that form's value live. The public properties hold caller-set values in backing
' fields, except IsSeizo and IsAllAnalys, which are worked out from the form's own controls.
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiFtReceiptDataImportThumbnail
    Implements IMessageFilter

#Region "フィールド"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 作成済金融機関通帳仕訳取込登録画面(前画面)のプロパティ
    ''' </summary>
    Private Property IsImageImplant() As Boolean
        Get
            ' Owner must already be a frmZaiFtReceiptDataImport before any of these pass-through
            ' properties is used; another form type makes the cast throw, and a missing owner
            ' throws on member access.
            Return CType(Me.Owner, frmZaiFtReceiptDataImport).IsImageImplant
        End Get
        Set(ByVal value As Boolean)
            ' Writes straight to the owner, so the previous form sees the change without copying
            ' it back.
            CType(Me.Owner, frmZaiFtReceiptDataImport).IsImageImplant = value
        End Set
    End Property

    ''' <summary>
    ''' クラスの取引分類：作成済金融機関通帳仕訳取込登録画面(前画面)プロパティー
    ''' </summary>
    Private ReadOnly Property FintechInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFintechInfoData
        Get
            Return CType(Me.Owner, frmZaiFtReceiptDataImport).FintechInfoData
        End Get
    End Property
    Private ReadOnly Property VectorPath() As String
        Get
            Return CType(Me.Owner, frmZaiFtReceiptDataImport).VectorPath
        End Get
    End Property
    Private ReadOnly Property PDF_DPI() As Integer
        Get
            Return CType(Me.Owner, frmZaiFtReceiptDataImport).PDF_DPI
        End Get
    End Property

    ''' <summary>
    ''' <para>[ 科目体系ID , Read/Write ]</para>
    ''' <para>会社共通DBから適切な科目体系IDを設定する必要がある</para>
    ''' </summary>
    Public Property KamokuTaikeiID() As Integer
        Get
            Return _KamokuTaikeiID
        End Get
        Set(ByVal Value As Integer)
            _KamokuTaikeiID = Value
        End Set
    End Property
    ''' <summary>
    ''' Stays 0 until a caller sets it.
    ''' </summary>
    Private _KamokuTaikeiID As Integer

    ''' <summary>
    ''' <para>[ 証憑仕訳クラス配列 , Read/Write ]</para>
    ''' </summary>
    Public Property ReceiptImportData() As Data.ZaiFtReceiptImportData
        Get
            Return _ReceiptImportData
        End Get
        Set(ByVal Value As Data.ZaiFtReceiptImportData)
            _ReceiptImportData = Value
        End Set
    End Property
    Private _ReceiptImportData As Data.ZaiFtReceiptImportData

    ''' <summary>
    ''' <para>[ ワークパス項目 , Read/Write ]</para>
    ''' </summary>
    Public Property WorkPath() As String
        Get
            Return _WorkPath
        End Get
        Set(ByVal Value As String)
            _WorkPath = Value
        End Set
    End Property
    Private _WorkPath As String


    ''' <summary>
    ''' 製造原価として取り込むかどうか
    ''' </summary>
    Public ReadOnly Property IsSeizo() As Boolean
        Get
            ' Only index 1 means manufacturing cost; index 0, or -1 with nothing selected, gives
            ' False.
            Return cboAiteKamoku.SelectedIndex = 1
        End Get
    End Property

    ''' <summary>
    ''' 全て解析後通知するモードか
    ''' </summary>
    Public Property IsAllAnalys() As Boolean
        Get
            ' A checked but disabled box reads as False, so reading right after setting True can
            ' still return False.
            If chkAllAnalys.Enabled AndAlso chkAllAnalys.Checked Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Sets Checked whether or not the box is enabled.
            chkAllAnalys.Checked = value
        End Set
    End Property

#End Region

End Class
