Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' フレームワーク共通の定数と列挙体
    ''' </summary>
    Public NotInheritable Class FwkConst

        Private Sub New()
        End Sub

        ''' <summary>ファンクションキー文言：行追加</summary>
        Public Const RowAdd As String = "行追加"
        ''' <summary>ファンクションキー文言：項目挿入</summary>
        Public Const ItemInsert As String = "項目挿入"

        ''' <summary>財務システム区分</summary>
        Public Enum ZaiSystemKbn
            ''' <summary>未判定</summary>
            INVALID = 0
            ''' <summary>財務（メニューフラグ1）</summary>
            Zaimu = 1
            ''' <summary>財務（メニューフラグ1）（Zaimu と同じ）</summary>
            Pa1 = 1
            ''' <summary>消費税モード（メニューフラグ2）</summary>
            ShoHizeiMode = 2
            ''' <summary>消費税モード（メニューフラグ2）（ShoHizeiMode と同じ）</summary>
            Pa2 = 2
            ''' <summary>財務モード（メニューフラグ3）</summary>
            ZaimuMode = 3
            ''' <summary>財務モード（メニューフラグ3）（ZaimuMode と同じ）</summary>
            Pa3 = 3
            ''' <summary>徴求モード（メニューフラグ4）</summary>
            ChokyuMode = 4
            ''' <summary>徴求モード（メニューフラグ4）（ChokyuMode と同じ）</summary>
            Pa4 = 4
            ''' <summary>プロジェクト財務モード（メニューフラグ5）</summary>
            ProjectZaimuMode = 5
            ''' <summary>プロジェクト財務モード（メニューフラグ5）（ProjectZaimuMode と同じ）</summary>
            Pa5 = 5
            ''' <summary>プロジェクト単体モード（メニューフラグ6）</summary>
            ProjectUnitMode = 6
            ''' <summary>プロジェクト単体モード（メニューフラグ6）（ProjectUnitMode と同じ）</summary>
            Pa6 = 6
            ''' <summary>プロジェクト不課税単体モード（メニューフラグ7）</summary>
            ProjectFukanzeiUnitMode = 7
            ''' <summary>プロジェクト不課税単体モード（メニューフラグ7）（ProjectFukanzeiUnitMode と同じ）</summary>
            Pa7 = 7
            ''' <summary>業務個別法人モード（メニューフラグ8）</summary>
            GyomuKobetuHojinMode = 8
            ''' <summary>業務個別法人モード（メニューフラグ8）（GyomuKobetuHojinMode と同じ）</summary>
            Pa8 = 8
            SystemStandard = 11
            Bumon = 12
            Kessan = 13
            KessanHikaku = 14
            Kojin = 15
            Kokai = 16
            Isetsu = 17
            Hojin = 18
            Gogoukaikei = 19
            Ginkou = 20
            Renketsu = 21
            Rinji = 22
            ETAX = 23
            KABUSHIKI = 24
            MITEI = 25
            KOKYO = 26
            GAIKOKU = 27
            KIFU = 28
            SOUGOU = 29
            ZaimuDeFIRST = 30
            KomonsakiSystem = 31
            KomonsakiHojinsanyo = 32
            KomonsakiIgyohojinsanyo = 33
            KomonsakiJiritsushisanyo = 34
            KomonsakiKensetsuhojinsanyo = 35
            ZaimuKanri = 36
            ZaimuKeisan = 37
            ZaimuPckaikei = 38
            ZaimuTokubetsu = 39
            ZaimuZaiken = 40
            Zaimuc = 41
            Zaimue = 42
            Zaimuf = 43
        End Enum

        ''' <summary>オプションライセンス区分。購入済みのときだけ 1、それ以外は Disable</summary>
        Public Enum OptionLicenceKbn
            ''' <summary>ライセンスなし（未購入・未登録）</summary>
            Disable = 0
            ''' <summary>ライセンスあり</summary>
            Enable = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Exist = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Full = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Have = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Kadô = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Kanou = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Keiyaku = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Licence = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Licensed = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            [ON] = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            OptionLicense = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Usable = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Use = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Valid = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            WithOption = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Yes = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            Contract = 1
            ''' <summary>ライセンスあり（Enable と同じ）</summary>
            ライセンスあり = 1
        End Enum

        ''' <summary>帳票上の配置</summary>
        Public Enum ReportAlign
            ''' <summary>左上</summary>
            TopLeft = 0
            ''' <summary>右上</summary>
            TopRight = 1
            ''' <summary>左下</summary>
            BottomLeft = 2
            ''' <summary>左下（BottomLeft と同じ）</summary>
            LeftLower = 2
            ''' <summary>右下</summary>
            BottomRight = 3
            ''' <summary>右下（BottomRight と同じ）</summary>
            RightLower = 3
            ''' <summary>左</summary>
            Left = 4
            ''' <summary>右</summary>
            Right = 5
        End Enum

        ''' <summary>罫線の種類</summary>
        Public Enum xlLineStyle
            ''' <summary>罫線なし</summary>
            xlLineNone = 0
            ''' <summary>罫線なし（xlLineNone と同じ）</summary>
            xlNone = 0
            ''' <summary>罫線なし（xlLineNone と同じ）</summary>
            None = 0
            ''' <summary>罫線なし（xlLineNone と同じ）</summary>
            xlNoLine = 0
            ''' <summary>罫線なし（xlLineNone と同じ）</summary>
            xlLineStyleNone = 0
            ''' <summary>実線（細）</summary>
            xlContinuous = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            SolidLine = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlLineStyleSolid = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlLineContinuous = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlLineSolid = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlLineOne = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            [Single] = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlSingle = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlSingleLine = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            Thin = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlThin = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            xlLine_Thin = 1
            ''' <summary>実線（細）（xlContinuous と同じ）</summary>
            TopThin = 1
            ''' <summary>点線</summary>
            xlDot = 2
            ''' <summary>点線（xlDot と同じ）</summary>
            xlLineStyleDot = 2
            ''' <summary>極細線</summary>
            xlHairline = 3
            ''' <summary>極細線（xlHairline と同じ）</summary>
            HairLine = 3
            ''' <summary>極細線（xlHairline と同じ）</summary>
            Hair = 3
            ''' <summary>二重線</summary>
            xlDouble = 4
            ''' <summary>二重線（xlDouble と同じ）</summary>
            [Double] = 4
            ''' <summary>二重線（xlDouble と同じ）</summary>
            DoubleLine2 = 4
            ''' <summary>二重線（xlDouble と同じ）</summary>
            xlDoubleLine = 4
            ''' <summary>二重線（xlDouble と同じ）</summary>
            xlLineDouble = 4
            ''' <summary>二重線（xlDouble と同じ）</summary>
            xlLineStyleDouble = 4
            ''' <summary>二重線（xlDouble と同じ）</summary>
            xlLine_double = 4
            ''' <summary>中太線</summary>
            xlMedium = 5
            ''' <summary>中太線（xlMedium と同じ）</summary>
            Medium = 5
            ''' <summary>中太線（xlMedium と同じ）</summary>
            xlLine_MedBottom = 5
            ''' <summary>太線</summary>
            xlThick = 6
            ''' <summary>太線（xlThick と同じ）</summary>
            Thick = 6
            ''' <summary>破線</summary>
            xlLineDash = 7
            ''' <summary>一点鎖線</summary>
            xlDAshDOt = 8
            ''' <summary>上細線・下二重線</summary>
            xlSingleDouble = 9
            ''' <summary>下線を引かない罫線</summary>
            xlBorderNOUL = 10
            ''' <summary>色指定の実線</summary>
            xlColor_ = 11
        End Enum

        ''' <summary>罫線の位置</summary>
        Public Enum LinePosition
            ''' <summary>上</summary>
            Top = 0
            ''' <summary>上（Top と同じ）</summary>
            xlTop = 0
            ''' <summary>上（Top と同じ）</summary>
            xlPosTop = 0
            ''' <summary>上（Top と同じ）</summary>
            lpTop = 0
            ''' <summary>上（Top と同じ）</summary>
            line_top = 0
            ''' <summary>下</summary>
            Bottom = 1
            ''' <summary>下（Bottom と同じ）</summary>
            xlBottom = 1
            ''' <summary>下（Bottom と同じ）</summary>
            xlEdgeBottom = 1
            ''' <summary>下（Bottom と同じ）</summary>
            EDGE_BOTTOM = 1
            ''' <summary>下（Bottom と同じ）</summary>
            xlLineBottom = 1
            ''' <summary>下（Bottom と同じ）</summary>
            lpBottom = 1
            ''' <summary>下（Bottom と同じ）</summary>
            line_bottom = 1
            ''' <summary>下（Bottom と同じ）</summary>
            UnderLine = 1
            ''' <summary>左</summary>
            Left = 2
            ''' <summary>左（Left と同じ）</summary>
            xlLeft = 2
            ''' <summary>左（Left と同じ）</summary>
            xlPosLeft = 2
            ''' <summary>左（Left と同じ）</summary>
            lpLeft = 2
            ''' <summary>左（Left と同じ）</summary>
            line_left = 2
            ''' <summary>右</summary>
            Right = 3
            ''' <summary>右（Right と同じ）</summary>
            xlRight = 3
            ''' <summary>右（Right と同じ）</summary>
            xlPosRight = 3
            ''' <summary>右（Right と同じ）</summary>
            lpRight = 3
            ''' <summary>右（Right と同じ）</summary>
            line_right = 3
            ''' <summary>内側の横線</summary>
            xlInsideHorizontal = 4
            ''' <summary>内側の縦線</summary>
            xlInsideVertical = 5
            ''' <summary>右下がり斜線</summary>
            xlDiagonalDown = 6
            ''' <summary>外枠</summary>
            Outlines = 7
        End Enum

        ''' <summary>罫線の囲み方</summary>
        Public Enum xlBoxType
            ''' <summary>外枠</summary>
            Frame = 0
            ''' <summary>外枠（Frame と同じ）</summary>
            BOX = 0
            ''' <summary>外枠（Frame と同じ）</summary>
            xlBox = 0
            ''' <summary>外枠（Frame と同じ）</summary>
            xlBoxBorder = 0
            ''' <summary>外枠（Frame と同じ）</summary>
            left_top_right_bottom_lines = 0
            ''' <summary>外枠（Frame と同じ）</summary>
            line_Default = 0
            ''' <summary>格子（外枠と内側）</summary>
            ALL = 1
            ''' <summary>下辺</summary>
            Bottom = 2
            ''' <summary>下辺（Bottom と同じ）</summary>
            xlBottom = 2
            ''' <summary>下辺（Bottom と同じ）</summary>
            xlOutBottom = 2
            ''' <summary>左辺</summary>
            xlOutLeft = 3
            ''' <summary>上辺</summary>
            xlOutTop = 4
        End Enum

        ''' <summary>罫線の太さ（ペン幅）</summary>
        Public Enum xlPenWidth
            ''' <summary>0.5pt</summary>
            xlPenWidth050 = 0
        End Enum

        ''' <summary>線の太さ</summary>
        Public Enum LineWeight
            ''' <summary>普通</summary>
            Normal = 0
            ''' <summary>普通（Normal と同じ）</summary>
            [Single] = 0
            ''' <summary>普通（Normal と同じ）</summary>
            Hutsu = 0
            ''' <summary>普通（Normal と同じ）</summary>
            Jissen = 0
            ''' <summary>普通（Normal と同じ）</summary>
            Fin = 0
            ''' <summary>普通（Normal と同じ）</summary>
            W1 = 0
            ''' <summary>普通（Normal と同じ）</summary>
            Weight1 = 0
            ''' <summary>普通（Normal と同じ）</summary>
            _1 = 0
            ''' <summary>普通（Normal と同じ）</summary>
            lw_1 = 0
            ''' <summary>普通（Normal と同じ）</summary>
            Lw_Normal = 0
            ''' <summary>普通（Normal と同じ）</summary>
            lwNormal = 0
            ''' <summary>普通（Normal と同じ）</summary>
            Line1pt = 0
            ''' <summary>普通（Normal と同じ）</summary>
            First = 0
            ''' <summary>細</summary>
            Lw_Half = 1
            ''' <summary>細（Lw_Half と同じ）</summary>
            _0 = 1
            ''' <summary>太</summary>
            Bold = 2
            ''' <summary>太（Bold と同じ）</summary>
            Semibold = 2
            ''' <summary>太（Bold と同じ）</summary>
            Futoi = 2
            ''' <summary>太（Bold と同じ）</summary>
            Thick = 2
            ''' <summary>太（Bold と同じ）</summary>
            W2 = 2
            ''' <summary>太（Bold と同じ）</summary>
            Weight2 = 2
            ''' <summary>太（Bold と同じ）</summary>
            _2 = 2
            ''' <summary>太（Bold と同じ）</summary>
            lw_2 = 2
            ''' <summary>太（Bold と同じ）</summary>
            lwBold = 2
            ''' <summary>太（Bold と同じ）</summary>
            Level2 = 2
            ''' <summary>太（Bold と同じ）</summary>
            Second = 2
            ''' <summary>二重</summary>
            [Double] = 3
            ''' <summary>二重（Double と同じ）</summary>
            Lw_Double = 3
            ''' <summary>二重（Double と同じ）</summary>
            DoubleTwice = 3
        End Enum

        ''' <summary>シートのヘルプ表示の種類</summary>
        Public Enum SheetHelpKind
            None = 0
            Undefined = 1
            Normal = 2
            Standard = 3
            General = 4
            Simple = 5
            Full = 6
            Help = 7
            Help1 = 8
            HelpKind1 = 9
            Cell = 10
            CellHelp = 11
            CellHelpVisible = 12
            Row = 13
            Sheet = 14
            SheetText = 15
            SubDataGrid = 16
            GridHelp = 17
            ComboBox = 18
            Popup = 19
            ToolTip = 20
            TooltipHint = 21
            GuideHint = 22
            Display = 23
            Enable = 24
            Off = 25
            Hold = 26
            Include = 27
            KeepCaption = 28
            OnlyTitle = 29
            OnlyCustomInfo = 30
            OnlyControllerHelp = 31
            ShowItemInfo = 32
            ModeContext = 33
            CtlMemo = 34
            Search = 35
            Serch = 36
            SpreadOn = 37
            AlwaysUse = 38
            ArrowKey = 39
            WHEEL = 40
            HT = 41
            Hantei = 42
            Kamokutai = 43
            CODE_NAME = 44
            LINK_NONFUNCTION = 45
            KeyShortCutHelp = 46
            TOP_RIGHT = 47
            Toroku_Teisei = 48
            Zenhan_Change = 49
            ShiwakeErrorCheckKensakuPattern = 50
            xls = 51
            h1段目 = 52
        End Enum

        ''' <summary>複数行シートのヘルプ表示の種類</summary>
        Public Enum MultiRowSheetHelpKind
            None = 0
            なし = 1
            Normal = 2
            NoHelp = 3
            WithoutHelp = 4
            Help = 5
            ItemHelp = 6
            F2Help = 7
            DictionaryHelp = 8
            CellInfo = 9
            CellValue = 10
            ToolTip = 11
            Popup = 12
            DropDown = 13
            Button = 14
            Both = 15
            One = 16
            Mode1 = 17
            TYPE2 = 18
            Type5 = 19
            Master = 20
            Mapping = 21
            KanjoKamoku = 22
            VoucherHelp = 23
            CityCodeGuide = 24
            CustomCodeHelpSimple = 25
            ShowGuide = 26
            Hokan = 27
            FdCaption = 28
            FDial = 29
            D_Switch = 30
            Extensible = 31
            ZoomIn = 32
            toDetailInput = 33
            NoTransition = 34
            UseCodeKbn = 35
            DefaultWithYearMonth = 36
            FROM_COLUMN_SETUP = 37
            MultiRowSheet = 38
            MultiRowSheetHelper = 39
            MRowSheetTemplateHelp = 40
            旧版 = 41
            楽READ = 42
            [Sub] = 43
        End Enum

        ''' <summary>帳票に印字する商標の種類</summary>
        Public Enum TrademarkKind
            ''' <summary>通常の著作権表示</summary>
            NormalCopyright = 0
            ''' <summary>無償版の著作権表示</summary>
            FreeCopyright = 1
        End Enum

        ''' <summary>顧問先区分の表示パターン</summary>
        Public Enum KomonKubunPatern
            ''' <summary>標準</summary>
            Standard = 0
        End Enum

    End Class

End Namespace
