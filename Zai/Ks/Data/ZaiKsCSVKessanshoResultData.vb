''' <summary>
''' CZaiCSV独自取込処理のCSVマッピングデータ束縛クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsCSVKessanshoMappingOutputResultData
    Inherits Framework.Data.ResultData
    ''' <summary>
    ''' 出力データ有無フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private _OutputDataFlg As Boolean
    ''' <summary>
    ''' 出力データ有無フラグプロパティ
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>出力データ有無フラグ</returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            ' The field has no initializer, so a new instance reports False here. A service that
            ' finds data must set it explicitly.
            Return _OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            _OutputDataFlg = value
        End Set
    End Property
    ''' <summary>
    ''' 出力 交際費率計算用データ項目部
    ''' </summary>
    ''' <remarks></remarks>
    Private _KomonsakiName As String
    ''' <summary>
    ''' 出力 交際費率計算用データ項目部プロパティ
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>交際費率計算用データ項目部</returns>
    ''' <remarks></remarks>
    Public Property KomonsakiName() As String
        Get
            ' This starts as Nothing, not String.Empty, so a caller comparing it with an empty
            ' string must also handle Nothing.
            Return _KomonsakiName
        End Get
        Set(ByVal value As String)
            _KomonsakiName = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(自)元号
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>事業年度(自)元号</returns>
    Private _FromJigyoEra As String
    ''' <summary>
    ''' 事業年度(自)元号プロパティ
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>事業年度(自)元号</returns>
    Public Property FromJigyoEra() As String
        Get
            ' The start date is held as four separate values with no combined date. Comparing two
            ' periods therefore means comparing era, year, month and day together.
            Return _FromJigyoEra
        End Get
        Set(ByVal value As String)
            _FromJigyoEra = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(自)年
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(自)年</returns>
    ''' <remarks></remarks>
    Private _FromJigyoYear As Int32
    ''' <summary>
    ''' 事業年度(自)年プロパティ
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(自)年プロパティ</returns>
    ''' <remarks></remarks>
    Public Property FromJigyoYear() As Int32
        Get
            Return _FromJigyoYear
        End Get
        Set(ByVal value As Int32)
            ' Any Int32 is stored as given with no range check, and an unset year reads 0.
            _FromJigyoYear = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(自)月
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(自)月</returns>
    ''' <remarks></remarks>
    Private _FromJigyoMonth As Int32
    ''' <summary>
    ''' 事業年度(自)月プロパティ
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(自)月プロパティ</returns>
    ''' <remarks></remarks>
    Public Property FromJigyoMonth() As Int32
        Get
            Return _FromJigyoMonth
        End Get
        Set(ByVal value As Int32)
            ' Any value is accepted, including 0 or 13; nothing here limits it to a calendar
            ' month.
            _FromJigyoMonth = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(自)日
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(自)日</returns>
    ''' <remarks></remarks>
    Private _FromJigyoDay As Int32
    ''' <summary>
    ''' 事業年度(自)日プロパティ
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(自)日プロパティ</returns>
    ''' <remarks></remarks>
    Public Property FromJigyoDay() As Int32
        Get
            Return _FromJigyoDay
        End Get
        Set(ByVal value As Int32)
            ' Any value is accepted. An unset day reads 0, which is not a valid day of the month.
            _FromJigyoDay = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(至)元号
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>事業年度(至)元号</returns>
    Private _ToJigyoEra As String
    ''' <summary>
    ''' 事業年度(至)元号プロパティ
    ''' </summary>
    ''' <value>String</value>
    ''' <returns>事業年度(至)元号</returns>
    Public Property ToJigyoEra() As String
        Get
            Return _ToJigyoEra
        End Get
        Set(ByVal value As String)
            ' Like the start era, this starts as Nothing until a caller sets it.
            _ToJigyoEra = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(至)年
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(至)年</returns>
    ''' <remarks></remarks>
    Private _ToJigyoYear As Int32
    ''' <summary>
    ''' 事業年度(至)年プロパティ
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(至)年</returns>
    ''' <remarks></remarks>
    Public Property ToJigyoYear() As Int32
        Get
            Return _ToJigyoYear
        End Get
        Set(ByVal value As Int32)
            _ToJigyoYear = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(至)月
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(至)月</returns>
    ''' <remarks></remarks>
    Private _ToJigyoMonth As Int32
    ''' <summary>
    ''' 事業年度(至)月プロパティ
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(至)月プロパティ</returns>
    ''' <remarks></remarks>
    Public Property ToJigyoMonth() As Int32
        Get
            Return _ToJigyoMonth
        End Get
        Set(ByVal value As Int32)
            ' The end month and day are not checked against the start date, so an end earlier than
            ' the start is stored as given.
            _ToJigyoMonth = value
        End Set
    End Property
    ''' <summary>
    ''' 事業年度(至)日
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(至)日</returns>
    ''' <remarks></remarks>
    Private _ToJigyoDay As Int32
    ''' <summary>
    ''' 事業年度(至)日プロパティ
    ''' </summary>
    ''' <value>Int32</value>
    ''' <returns>事業年度(至)日プロパティ</returns>
    ''' <remarks></remarks>
    Public Property ToJigyoDay() As Int32
        Get
            Return _ToJigyoDay
        End Get
        Set(ByVal value As Int32)
            _ToJigyoDay = value
        End Set
    End Property
    ''' <summary>
    ''' 出力 生データ抽出
    ''' </summary>
    ''' <remarks></remarks>
    Private _MappingOutputData As CZaiCSVKessanshoMappingOutputData
    ''' <summary>
    ''' 出力 生データ抽出プロパティ
    ''' </summary>
    ''' <value>CZaiCSVKessanshoMappingOutputData クラス</value>
    ''' <returns>MappingOutputData</returns>
    ''' <remarks></remarks>
    Public Property MappingOutputData() As CZaiCSVKessanshoMappingOutputData
        Get
            ' This starts as Nothing and is not created in this class, so a caller must assign it
            ' before reading its contents.
            Return _MappingOutputData
        End Get
        Set(ByVal value As CZaiCSVKessanshoMappingOutputData)
            _MappingOutputData = value
        End Set
    End Property
    ''' <summary>
    ''' 出力スタイル設定情報
    ''' </summary>
    ''' <remarks></remarks>
    Private _OutputStyleDs As Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' 出力スタイル設定情報プロパティ
    ''' </summary>
    ''' <value>Zai.Fw.Data.ZaiOutputStyleData クラスオブジェクト</value>
    ''' <returns>ZaiOutputStyleData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return _OutputStyleDs
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiOutputStyleData)
            ' This starts as Nothing; this class never creates a style object itself.
            _OutputStyleDs = value
        End Set
    End Property
End Class
''' <summary>
''' StreamReaderCSVレスポンスデータクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsCSVKessanshoReaderResultData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' This has no initializer and starts as Nothing, unlike the error strings below, which start
    ''' as String.Empty.
    ''' </summary>
    Private _ResultText As String

    Public Property ResultText() As String
        Get
            Return _ResultText
        End Get
        Set(ByVal value As String)
            _ResultText = value
        End Set
    End Property

    ''' <summary>
    ''' エラー詳細情報
    ''' </summary>
    Public Enum ErrID
        ''' <summary>
        ''' NoneError must stay 0 because it is the default of ErrorID. Members without an explicit
        ''' value count up from here, so TypeDuplicate is 1 and TitleValueSet is 17. Inserting a
        ''' member in the middle shifts every later value by one.
        ''' </summary>
        NoneError = 0

        ''' <summary>
        ''' 種類重複エラー
        ''' </summary>
        '''<remarks></remarks>
        TypeDuplicate

        ''' <summary>
        ''' 交際費調書用データに取り込み対象のCSVファイル間での項目部相違
        ''' </summary>
        '''<remarks></remarks>
        KomonsakiNameDifference

        ''' <summary>
        ''' 事業年度（自）エラー
        ''' </summary>
        '''<remarks></remarks>
        FromJigyoNendoError

        ''' <summary>
        ''' 交際費調書用データに取り込み対象のCSVファイル間での事業年度（自）相違
        ''' </summary>
        '''<remarks></remarks>
        FromJigyoNendoDifference

        ''' <summary>
        ''' 事業年度（至）エラー
        ''' </summary>
        '''<remarks></remarks>
        ToJigyoNendoError

        ''' <summary>
        ''' 交際費調書用データに取り込み対象のCSVファイル間での事業年度（至）相違
        ''' </summary>
        '''<remarks></remarks>
        ToJigyoNendoDifference

        ''' <summary>
        ''' 種類見出しエラー
        ''' </summary>
        '''<remarks></remarks>
        TypeTitleError

        ''' <summary>
        ''' 行種類エラー
        ''' </summary>
        '''<remarks></remarks>
        LineTypeError

        ''' <summary>
        ''' 階層エラー
        ''' </summary>
        '''<remarks></remarks>
        DepthError

        ''' <summary>
        ''' 数値以外(数値流入)エラー
        ''' </summary>
        '''<remarks></remarks>
        ContentsNoNumeric

        ''' <summary>
        ''' 科目コードが存在しないエラー
        ''' </summary>
        '''<remarks></remarks>
        NotExistKamokuCode

        ''' <summary>
        ''' 必要な見出し行が存在しない
        ''' </summary>
        '''<remarks></remarks>
        HeaderLack

        ''' <summary>
        ''' 必要な見出し行がシートの先頭にない
        ''' </summary>
        '''<remarks></remarks>
        HeaderPositionError

        ''' <summary>
        ''' スプレッドに存在する項目部数と取り込みファイルで定義されている項目部数が違う
        ''' </summary>
        ColumnCountError

        ''' <summary>
        ''' CSVに文字列を設定する場合にダブルクオートでくくっていない
        ''' </summary>
        TypeError

        ''' <summary>
        ''' 科目、内訳コードとして使用不可能な文字列が含まれている
        ''' </summary>
        UnusableChar

        ''' <summary>
        ''' [前期]にのみ編集可能な科目への値設定があった場合の警告
        ''' </summary>
        TitleValueSet

        ''' <summary>
        ''' This is pinned at 90 so its value does not move when members are added above. A member
        ''' appended after TitleValueSet takes 18, and the sequence would reach 90 only after 72
        ''' more.
        ''' </summary>
        FileNotExsist = 90

        '同じエラーの別名（呼び出し側の名前）
        NoError = NoneError
        SameKessanshoType = TypeDuplicate
        FoundDifferentKomonsaki = KomonsakiNameDifference
        DifferentJigyoNendoFromNotDate = FromJigyoNendoError
        FoundDifferentJigyoNendoFrom = FromJigyoNendoDifference
        DifferentJigyoNendoToNotDate = ToJigyoNendoError
        FoundDifferentJigyoNendoTo = ToJigyoNendoDifference
        FoundUnknownValueKessanshoMeisho = TypeTitleError
        DivRowKbnNotDefine = LineTypeError
        DivHierarchyNotNumber = DepthError
        DivNaiyoNotNumber = ContentsNoNumeric
        KamokuCodeNotDefine = NotExistKamokuCode
        HeaderNotFound = HeaderLack
        FirstRowIsNotHeader = HeaderPositionError
        CsvFormatError = ColumnCountError
        DivZaimushoKbnTypeNotDefine = TypeError
        FoundUnusable = UnusableChar
        Non = NoneError
        NOERR = NoneError
        FileUsableChr = UnusableChar
        FAILED_USUABLE_CHR = UnusableChar
        TitleContain = TitleValueSet
        FileNotFound = FileNotExsist
    End Enum

    ''' <summary>
    ''' エラーID
    ''' </summary>
    ''' <remarks></remarks>
    Private _ErrorID As ErrID = ErrID.NoneError

    ''' <summary>
    ''' A result that never has ErrorID assigned reports NoneError.
    ''' </summary>
    Public Property ErrorID() As ErrID
        Get
            Return _ErrorID
        End Get
        Set(ByVal Value As ErrID)
            _ErrorID = Value
        End Set
    End Property

    ''' <summary>
    ''' エラー情報
    ''' </summary>
    ''' <remarks></remarks>
    Private _ErrorDescription As String = String.Empty

    ''' <summary>
    ''' This starts as String.Empty, so reading it when there was no error gives an empty string
    ''' rather than Nothing.
    ''' </summary>
    Public Property ErrorDescription() As String
        Get
            Return _ErrorDescription
        End Get
        Set(ByVal Value As String)
            _ErrorDescription = Value
        End Set
    End Property

    ''' <summary>
    ''' This starts as String.Empty and carries meaning only when ErrorID is not NoneError.
    ''' </summary>
    Private _ErrorFile As String = String.Empty

    Public Property ErrorFile() As String
        Get
            Return _ErrorFile
        End Get
        Set(ByVal Value As String)
            _ErrorFile = Value
        End Set
    End Property

    ''' <summary>
    ''' The default is 0, which cannot be told apart from a real row index 0. Check ErrorID before
    ''' using this value.
    ''' </summary>
    Private _ErrorRowIndex As Integer = 0

    Public Property ErrorRowIndex() As Integer
        Get
            Return _ErrorRowIndex
        End Get
        Set(ByVal Value As Integer)
            _ErrorRowIndex = Value
        End Set
    End Property

    Private _ErrorUunusableChr As String = String.Empty

    ''' <summary>
    ''' This starts as String.Empty and keeps any value assigned, including Nothing.
    ''' </summary>
    Public Property ErrorUunusableChr() As String
        Get
            Return _ErrorUunusableChr
        End Get
        Set(ByVal Value As String)
            _ErrorUunusableChr = Value
        End Set
    End Property
End Class
