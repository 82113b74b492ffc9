' Result data for the journal detail data output screen. It holds the export item and export
' pattern datasets, the pattern detail data and the billing-division data, plus four name strings
' for input division, tax rate, taxation division and billing division. Each value has its own
' private field and plain get/set property, and the class defines no Dispose of its own.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 仕訳明細データ出力画面の結果データクラスです
''' </summary>
Public Class ZaiSpShiwakeDataChushutsuResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"
    Private m_ShiwakeDataExportKoumoku As ZaiShiwakeDataExportKomokuData               '仕訳明細データエクスポート項目データクラス
    Private m_ShiwakeDataExportPattern As ZaiShiwakeDataExportPatternData              '仕訳明細データエクスポートパターンデータクラス
    ''' <summary>
    ''' Pattern detail data is a different type from the pattern dataset above even though both
    ''' comments call it pattern data, so each must be set through its own property.
    ''' </summary>
    Private m_ShiwakeDataExportPatternMeisai As CZaiShiwakeDataExportPatternMeisaiData '仕訳明細データエクスポートパターンデータクラス
    ''' <summary>
    ''' The four name strings are Nothing until set, and the getters then return Nothing rather than
    ''' an empty string.
    ''' </summary>
    Private m_InputKubunName As String                                                  '入力区分名称
    Private m_ZeiritsuKubunName As String                                               '税率名称
    Private m_KazeiKubunName As String                                                  '課税区分
    Private m_SeikyuKubunName As String                                                 '請求区分
#End Region


#Region "プロパティ"

    ''' <summary>仕訳明細データエクスポート項目データクラス</summary>
    Public Property ShiwakeDataExportKoumoku() As ZaiShiwakeDataExportKomokuData
        Get
            Return Me.m_ShiwakeDataExportKoumoku
        End Get
        Set(ByVal Value As ZaiShiwakeDataExportKomokuData)
            Me.m_ShiwakeDataExportKoumoku = Value
        End Set
    End Property

    ''' <summary>仕訳明細データエクスポートパターンデータクラス</summary>
    Public Property ShiwakeDataExportPattern() As ZaiShiwakeDataExportPatternData
        Get
            Return Me.m_ShiwakeDataExportPattern
        End Get
        Set(ByVal Value As ZaiShiwakeDataExportPatternData)
            Me.m_ShiwakeDataExportPattern = Value
        End Set
    End Property

    ''' <summary>仕訳明細データエクスポートパターンデータプロパティ</summary>
    ''' <value>仕訳明細データエクスポートパターンデータを設定します</value>
    Public Property ShiwakeDataExportPatternMeisai() As CZaiShiwakeDataExportPatternMeisaiData
        Get
            Return Me.m_ShiwakeDataExportPatternMeisai
        End Get
        Set(ByVal Value As CZaiShiwakeDataExportPatternMeisaiData)
            Me.m_ShiwakeDataExportPatternMeisai = Value
        End Set
    End Property

    ''' <summary>入力区分名称プロパティ</summary>
    '''--2011/10/19 10131対応
    Public Property InputKubunName() As String
        Get
            Return Me.m_InputKubunName
        End Get
        Set(ByVal Value As String)
            Me.m_InputKubunName = Value
        End Set
    End Property
    '--2011/10/19

    ''' <summary>税率名称プロパティ</summary>
    Public Property ZeiritsuKubunName() As String
        Get
            ' Getter and setter pass the string through unchanged, so any trimming or lookup of
            ' the name happens in the caller.
            Return Me.m_ZeiritsuKubunName
        End Get
        Set(ByVal Value As String)
            Me.m_ZeiritsuKubunName = Value
        End Set
    End Property

    ''' <summary>課税区分プロパティ</summary>
    Public Property KazeiKubunName() As String
        Get
            Return Me.m_KazeiKubunName
        End Get
        Set(ByVal Value As String)
            Me.m_KazeiKubunName = Value
        End Set
    End Property

    ''' <summary>請求区分プロパティ</summary>
    Public Property SeikyuKubunName() As String
        Get
            Return Me.m_SeikyuKubunName
        End Get
        Set(ByVal Value As String)
            Me.m_SeikyuKubunName = Value
        End Set
    End Property
    ''' <summary>
    ''' Backing field declared next to its property rather than in the member region; it is Nothing
    ''' until ShiwakeImportExportSeikyuData is set.
    ''' </summary>
    Private _ShiwakeImportExportSeikyuData As ZaiSeikyuKbnInfoData
    Public Property ShiwakeImportExportSeikyuData() As ZaiSeikyuKbnInfoData
        Get
            Return _ShiwakeImportExportSeikyuData
        End Get
        Set(ByVal value As ZaiSeikyuKbnInfoData)
            _ShiwakeImportExportSeikyuData = value
        End Set
    End Property
#End Region

End Class
