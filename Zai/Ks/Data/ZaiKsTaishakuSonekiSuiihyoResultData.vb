'=========================================================================================
'　
'     クラス：貸借対照推移表データクラス
'
'       Module        ： 財務処理
'       Class         ： ZaiKsTaishakuSonekiSuiihyoResultData
'       Comment       ： 貸借対照推移表データクラス
'       Creation Date ： 2020/11
'=========================================================================================
Public Class ZaiKsTaishakuSonekiSuiihyoResultData

    '-----------------------------------------------------------------------------------
    ' フィールド宣言
    '-----------------------------------------------------------------------------------
    Private _TitleNendoData As TitleNendoData = New TitleNendoData() '各種タイトルなどの基本情報
    ''' <summary>
    ''' Starts as False and is changed only through its setter, so readers see False until a caller
    ''' sets it; nothing in this class sets it from whether the data fields below are filled.
    ''' </summary>
    Private _OutputDataFlg As Boolean = False '出力データがあるかどうかのフラグ
    ''' <summary>
    ''' Holds Nothing until assigned through OutputStyleDs, so any reader must check for Nothing
    ''' before using it.
    ''' </summary>
    Private _OutputStyleDs As Zai.Fw.Data.ZaiOutputStyleData = Nothing
    ''' <summary>
    ''' Has no initializer, so as a reference field it is Nothing until a caller assigns it through
    ''' zaiBasicInfoData.
    ''' </summary>
    Private _zaiBasicInfoData As Fw.Data.ZaiBasicInfoData '財務系基本情報データクラス
    ''' <summary>
    ''' The five CZaiTaishakuSonekiSuiihyoData fields all start as Nothing and are filled only
    ''' through their setters, so any of them may still be Nothing when this object is read.
    ''' </summary>
    Private _TokiTaishakuData As CZaiTaishakuSonekiSuiihyoData = Nothing '当期の貸借対象
    Private _TokiSonekiData As CZaiTaishakuSonekiSuiihyoData = Nothing '当期の損益計算書
    Private _ZenkiTaishakuData As CZaiTaishakuSonekiSuiihyoData = Nothing '前期の貸借対象
    Private _ZenkiSonekiData As CZaiTaishakuSonekiSuiihyoData = Nothing '前期の損益計算書
    Private _YosanData As CZaiTaishakuSonekiSuiihyoData = Nothing '予算の情報
    ''' <summary>
    ''' The three average fields use CZaiTaishakuSonekiSuiihyoGokiAveData instead of the type above,
    ''' and they also start as Nothing.
    ''' </summary>
    Private _AverageTaishakuData As CZaiTaishakuSonekiSuiihyoGokiAveData = Nothing '期間 平均情報（貸借対象）
    Private _AverageSonekiData As CZaiTaishakuSonekiSuiihyoGokiAveData = Nothing '期間 平均情報（損益計算）
    Private _AverageYosanData As CZaiTaishakuSonekiSuiihyoGokiAveData = Nothing '期間 平均情報(予算)
    ''' <summary>
    ''' Starts at zero. Nothing in this class ties it to the length of HeaderYMData, so the two can
    ''' disagree if they are set separately.
    ''' </summary>
    Private _Tsukisu As Integer = 0 '月数
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so reading it before it is set gives blank
    ''' text.
    ''' </summary>
    Private _CreateDateStr As String = String.Empty '作成日時
    ''' <summary>
    ''' Stays Nothing until assigned. The array is a reference type and the property does not copy
    ''' it, so a change a caller makes to an element is seen by every other reader of this object.
    ''' </summary>
    Private _HeaderYMData() As String = Nothing 'ヘッダーに表示する年月
    ''' <summary>
    ''' Has no initializer, so until it is set it holds the Date default of midnight on 1 January of
    ''' year 1, and a reader cannot tell that apart from a real value without a separate check.
    ''' </summary>
    Private _TokiFastTsukiDate As Date '今期の最初の月

    '各種プロパティ


    Public Property OutputDataFlg() As Boolean
        Get
            Return _OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            _OutputDataFlg = value
        End Set
    End Property

    Public Property OutputStyleDs() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return _OutputStyleDs
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiOutputStyleData)
            _OutputStyleDs = value
        End Set
    End Property

    Public Property zaiBasicInfoData() As Fw.Data.ZaiBasicInfoData
        Get
            Return _zaiBasicInfoData
        End Get
        Set(ByVal value As Fw.Data.ZaiBasicInfoData)
            _zaiBasicInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored instance itself and the setter stores the given reference, so
    ''' callers share one object rather than copies; the same holds for every reference-typed
    ''' property in this class.
    ''' </summary>
    Public Property TokiTaishakuData() As CZaiTaishakuSonekiSuiihyoData
        Get
            Return _TokiTaishakuData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoData)
            _TokiTaishakuData = value
        End Set
    End Property

    Public Property TokiSonekiData() As CZaiTaishakuSonekiSuiihyoData
        Get
            Return _TokiSonekiData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoData)
            _TokiSonekiData = value
        End Set
    End Property

    Public Property ZenkiTaishakuData() As CZaiTaishakuSonekiSuiihyoData
        Get
            Return _ZenkiTaishakuData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoData)
            _ZenkiTaishakuData = value
        End Set
    End Property

    Public Property ZenkiSonekiData() As CZaiTaishakuSonekiSuiihyoData
        Get
            Return _ZenkiSonekiData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoData)
            _ZenkiSonekiData = value
        End Set
    End Property

    Public Property YosanData() As CZaiTaishakuSonekiSuiihyoData
        Get
            Return _YosanData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoData)
            _YosanData = value
        End Set
    End Property

    Public Property AverageTaishakuData() As CZaiTaishakuSonekiSuiihyoGokiAveData
        Get
            Return _AverageTaishakuData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoGokiAveData)
            _AverageTaishakuData = value
        End Set
    End Property
    Public Property AverageSonekiData() As CZaiTaishakuSonekiSuiihyoGokiAveData
        Get
            Return _AverageSonekiData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoGokiAveData)
            _AverageSonekiData = value
        End Set
    End Property
    Public Property AverageYosanData() As CZaiTaishakuSonekiSuiihyoGokiAveData
        Get
            Return _AverageYosanData
        End Get
        Set(ByVal value As CZaiTaishakuSonekiSuiihyoGokiAveData)
            _AverageYosanData = value
        End Set
    End Property


    ''' <summary>
    ''' Unlike the other reference properties, this backing field starts with a new TitleNendoData,
    ''' so the getter returns a usable object from construction on. Assigning Nothing through the
    ''' setter removes that.
    ''' </summary>
    Public Property TitleNendoInfo() As TitleNendoData
        Get
            Return _TitleNendoData
        End Get
        Set(ByVal value As TitleNendoData)
            _TitleNendoData = value
        End Set
    End Property

    ''' <summary>
    ''' Any Integer is accepted here, including zero or negative values, because the setter does no
    ''' range check.
    ''' </summary>
    Public Property Tsukisu() As Integer
        Get
            Return _Tsukisu
        End Get
        Set(ByVal value As Integer)
            _Tsukisu = value
        End Set
    End Property

    Public Property CreateDateStr As String
        Get
            Return Me._CreateDateStr
        End Get
        Set(value As String)
            Me._CreateDateStr = value
        End Set
    End Property

    Public Property HeaderYMData() As String()
        Get
            Return Me._HeaderYMData
        End Get
        Set(value As String())
            Me._HeaderYMData = value
        End Set
    End Property

    Public Property TokiFastTsukiDate() As Date
        Get
            Return Me._TokiFastTsukiDate
        End Get
        Set(value As Date)
            Me._TokiFastTsukiDate = value
        End Set
    End Property

    '帳票に表示する情報に使用
    '帳票に表示するので日本語で
    Public Class TitleNendoData
        ' 事業計画データより
        Private _JigyoDataFrom As String = String.Empty '開始データ年月
        ''' <summary>
        ''' All five string fields of TitleNendoData start as empty strings, so a title part that is
        ''' never filled reads as blank text rather than Nothing.
        ''' </summary>
        Private _JigyoDataTo As String = String.Empty '終了データ年月
        Private _TsukiBun As String = String.Empty '月分
        ''' <summary>
        ''' Holds free text. The class does no formatting or validation, so exactly the wording that
        ''' was stored is read back.
        ''' </summary>
        Private _KonkiTsukime As String = String.Empty '今期通期 or 今期○月まで
        Private _Genzai As String = String.Empty '現在

#Region "プロパティ"
        Public Property JigyoDataFrom() As String
            Get
                Return _JigyoDataFrom
            End Get
            Set(ByVal value As String)
                _JigyoDataFrom = value
            End Set
        End Property
        Public Property JigyoDataTo() As String
            Get
                Return _JigyoDataTo
            End Get
            Set(ByVal value As String)
                _JigyoDataTo = value
            End Set
        End Property
        Public Property TsukiBun() As String 'COboFrom
            Get
                Return _TsukiBun
            End Get
            Set(ByVal value As String)
                _TsukiBun = value
            End Set
        End Property
        Public Property KonkiTsukime() As String 'COboTo
            Get
                Return _KonkiTsukime
            End Get
            Set(ByVal value As String)
                _KonkiTsukime = value
            End Set
        End Property
        ''' <summary>
        ''' Like the other title properties, this stores and returns the string unchanged, so any
        ''' wording or layout rule for the printed title has to be applied by whoever sets it.
        ''' </summary>
        Public Property Genzai() As String
            Get
                Return _Genzai
            End Get
            Set(ByVal value As String)
                _Genzai = value
            End Set
        End Property
#End Region
    End Class

End Class
