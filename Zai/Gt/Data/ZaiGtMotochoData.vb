' Holds a set of input settings: a period code and month range, and two Integer codes. It also
' holds From/To bounds on account code, subsidiary code, page and department code, ten numbered
' account/subsidiary pairs, several colour-marking settings and one Boolean switch. Every property
' is a plain pass-through to its field with no validation, so nothing stops a From bound from
' exceeding its To bound. Clone returns a shallow copy. Because all of this class's own fields are
' value types or immutable strings, a caller can change one copy without affecting the other.
Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<Serializable()> Public Class ZaiGtMotochoData
    Inherits ResultData

#Region "Properties"
    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_KiKbn As Integer
    ''' <summary>
    ''' An Integer code with no range check. It reads 0 on a new instance.
    ''' </summary>
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 月区分(開始)
    ''' </summary>
    Private m_TsukiFrom As Integer
    ''' <summary>
    ''' TsukiFrom and TsukiTo form a range, but neither setter compares them. A caller that sets
    ''' TsukiFrom to 10 and TsukiTo to 3 gets exactly those values back. Any swap or wrap-around
    ''' must happen where the range is used.
    ''' </summary>
    Public Property TsukiFrom() As Integer
        Get
            Return Me.m_TsukiFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukiFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 月区分(終了)
    ''' </summary>
    Private m_TsukiTo As Integer
    Public Property TsukiTo() As Integer
        Get
            Return Me.m_TsukiTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukiTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    Private m_KessanShiwakeKbn As Integer
    ''' <summary>
    ''' A bare Integer code with default 0; no enumeration limits it.
    ''' </summary>
    Public Property KessanShiwakeKbn() As Integer
        Get
            Return Me.m_KessanShiwakeKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KessanShiwakeKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 補助残高出力区分
    ''' </summary>
    Private m_OutPutKamoku As Integer
    ''' <summary>
    ''' Also a bare Integer with no enumeration or check limiting the values it accepts.
    ''' </summary>
    Public Property OutPutKamoku() As Integer
        Get
            Return Me.m_OutPutKamoku
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutPutKamoku = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業科目コード（開始)
    ''' </summary>
    Private m_JiKamokuCodeFrom As Integer
    ''' <summary>
    ''' The account bounds are Integers, while the matching subsidiary and department bounds are
    ''' Strings, so the two kinds order differently. As numbers, 9 is below 10. As text under
    ''' ordinal comparison, "10" sorts before "9".
    ''' </summary>
    Public Property JiKamokuCodeFrom() As Integer
        Get
            Return m_JiKamokuCodeFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiKamokuCodeFrom = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業補助コード（開始)
    ''' </summary>
    Private m_JiHojoCodeFrom As String
    ''' <summary>
    ''' Kept as text, so leading zeros survive. "001" and "1" remain different values here, whereas
    ''' an Integer would make them equal.
    ''' </summary>
    Public Property JiHojoCodeFrom() As String
        Get
            Return m_JiHojoCodeFrom
        End Get
        Set(ByVal Value As String)
            Me.m_JiHojoCodeFrom = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業ページ（開始)
    ''' </summary>
    Private m_JiPageFrom As Integer
    ''' <summary>
    ''' Page bounds start at 0, and no lower limit is enforced, so a negative page is stored as
    ''' given.
    ''' </summary>
    Public Property JiPageFrom() As Integer
        Get
            Return m_JiPageFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiPageFrom = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業科目コード（終了)
    ''' </summary>
    Private m_JiKamokuCodeTo As Integer
    ''' <summary>
    ''' The upper account bound is not compared with JiKamokuCodeFrom. Both read 0 on an untouched
    ''' instance, giving a range of 0 to 0.
    ''' </summary>
    Public Property JiKamokuCodeTo() As Integer
        Get
            Return m_JiKamokuCodeTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiKamokuCodeTo = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業補助コード（終了)
    ''' </summary>
    Private m_JiHojoCodeTo As String
    Public Property JiHojoCodeTo() As String
        Get
            Return m_JiHojoCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_JiHojoCodeTo = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業ページ（終了)
    ''' </summary>
    Private m_JiPageTo As Integer
    Public Property JiPageTo() As Integer
        Get
            Return m_JiPageTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiPageTo = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業部門コード（開始)
    ''' </summary>
    Private m_JiBumonCodeFrom As String
    ''' <summary>
    ''' The department bounds stay Nothing, not an empty string, until assigned. A reader testing
    ''' for an unset bound has to check for Nothing.
    ''' </summary>
    Public Property JiBumonCodeFrom() As String
        Get
            Return m_JiBumonCodeFrom
        End Get
        Set(ByVal Value As String)
            Me.m_JiBumonCodeFrom = Value
        End Set
    End Property

    ''' <summary>
    '''　自事業部門コード（終了)
    ''' </summary>
    Private m_JiBumonCodeTo As String
    Public Property JiBumonCodeTo() As String
        Get
            Return m_JiBumonCodeTo
        End Get
        Set(ByVal Value As String)
            Me.m_JiBumonCodeTo = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目1 
    ''' </summary>
    Private m_JiShiteiKamoku1 As Integer
    ''' <summary>
    ''' First of ten numbered pairs (1 through 10) of identical shape. Each pair has an Integer
    ''' account and a String subsidiary. They are separate properties rather than an array, so code
    ''' handling all of them must name each one, and an eleventh pair would need a new field and
    ''' property of each kind.
    ''' </summary>
    Public Property JiShiteiKamoku1() As Integer
        Get
            Return m_JiShiteiKamoku1
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku1 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目1補助
    ''' </summary>
    Private m_JiShiteiHojo1 As String
    ''' <summary>
    ''' The subsidiary half of pair 1. It is a String while the account half is an Integer, matching
    ''' the From/To bounds above.
    ''' </summary>
    Public Property JiShiteiHojo1() As String
        Get
            Return m_JiShiteiHojo1
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo1 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目2 
    ''' </summary>
    Private m_JiShiteiKamoku2 As Integer
    Public Property JiShiteiKamoku2() As Integer
        Get
            Return m_JiShiteiKamoku2
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku2 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目2補助
    ''' </summary>
    Private m_JiShiteiHojo2 As String
    Public Property JiShiteiHojo2() As String
        Get
            Return m_JiShiteiHojo2
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo2 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目3 
    ''' </summary>
    Private m_JiShiteiKamoku3 As Integer
    Public Property JiShiteiKamoku3() As Integer
        Get
            Return m_JiShiteiKamoku3
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku3 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目3補助
    ''' </summary>
    Private m_JiShiteiHojo3 As String
    Public Property JiShiteiHojo3() As String
        Get
            Return m_JiShiteiHojo3
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo3 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目4 
    ''' </summary>
    Private m_JiShiteiKamoku4 As Integer
    Public Property JiShiteiKamoku4() As Integer
        Get
            Return m_JiShiteiKamoku4
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku4 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目4補助
    ''' </summary>
    Private m_JiShiteiHojo4 As String
    Public Property JiShiteiHojo4() As String
        Get
            Return m_JiShiteiHojo4
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo4 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目5 
    ''' </summary>
    Private m_JiShiteiKamoku5 As Integer
    Public Property JiShiteiKamoku5() As Integer
        Get
            Return m_JiShiteiKamoku5
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku5 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目5補助
    ''' </summary>
    Private m_JiShiteiHojo5 As String
    Public Property JiShiteiHojo5() As String
        Get
            Return m_JiShiteiHojo5
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo5 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目6 
    ''' </summary>
    Private m_JiShiteiKamoku6 As Integer
    Public Property JiShiteiKamoku6() As Integer
        Get
            Return m_JiShiteiKamoku6
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku6 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目6補助
    ''' </summary>
    Private m_JiShiteiHojo6 As String
    Public Property JiShiteiHojo6() As String
        Get
            Return m_JiShiteiHojo6
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo6 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目7 
    ''' </summary>
    Private m_JiShiteiKamoku7 As Integer
    Public Property JiShiteiKamoku7() As Integer
        Get
            Return m_JiShiteiKamoku7
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku7 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目7補助
    ''' </summary>
    Private m_JiShiteiHojo7 As String
    Public Property JiShiteiHojo7() As String
        Get
            Return m_JiShiteiHojo7
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo7 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目8 
    ''' </summary>
    Private m_JiShiteiKamoku8 As Integer
    Public Property JiShiteiKamoku8() As Integer
        Get
            Return m_JiShiteiKamoku8
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku8 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目8補助
    ''' </summary>
    Private m_JiShiteiHojo8 As String
    Public Property JiShiteiHojo8() As String
        Get
            Return m_JiShiteiHojo8
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo8 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目9 
    ''' </summary>
    Private m_JiShiteiKamoku9 As Integer
    Public Property JiShiteiKamoku9() As Integer
        Get
            Return m_JiShiteiKamoku9
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku9 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目9補助
    ''' </summary>
    Private m_JiShiteiHojo9 As String
    Public Property JiShiteiHojo9() As String
        Get
            Return m_JiShiteiHojo9
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo9 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目10 
    ''' </summary>
    Private m_JiShiteiKamoku10 As Integer
    ''' <summary>
    ''' Last of the ten pairs. No property records how many pairs are in use; an untouched pair
    ''' simply keeps 0 for its account and Nothing for its subsidiary.
    ''' </summary>
    Public Property JiShiteiKamoku10() As Integer
        Get
            Return m_JiShiteiKamoku10
        End Get
        Set(ByVal Value As Integer)
            Me.m_JiShiteiKamoku10 = Value
        End Set
    End Property

    ''' <summary>
    '''　ジャンプ指定科目10補助
    ''' </summary>
    Private m_JiShiteiHojo10 As String
    Public Property JiShiteiHojo10() As String
        Get
            Return m_JiShiteiHojo10
        End Get
        Set(ByVal Value As String)
            Me.m_JiShiteiHojo10 = Value
        End Set
    End Property

    ''' <summary>
    '''　色付入力区分
    ''' </summary>
    Private m_ColorInputKbn As String
    ''' <summary>
    ''' ColorInputKbn, ColorZeiritsuKbn and ColorSeikyuKbn are Strings, while ColorKazeiKbnFrom and
    ''' ColorKazeiKbnTo are Integers. Each starts at its type default, so the String settings read
    ''' Nothing until set.
    ''' </summary>
    Public Property ColorInputKbn() As String
        Get
            Return m_ColorInputKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ColorInputKbn = Value
        End Set
    End Property

    ''' <summary>
    '''　色付指定税率
    ''' </summary>
    Private m_ColorZeiritsuKbn As String
    Public Property ColorZeiritsuKbn() As String
        Get
            Return m_ColorZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ColorZeiritsuKbn = Value
        End Set
    End Property


    ''' <summary>
    ''' カラー税区分（開始)
    ''' </summary>
    Private m_ColorKazeiKbnFrom As Integer
    ''' <summary>
    ''' Another unchecked From/To pair. Both start at 0, so an untouched range is 0 to 0.
    ''' </summary>
    Public Property ColorKazeiKbnFrom() As Integer
        Get
            Return m_ColorKazeiKbnFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_ColorKazeiKbnFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' カラー税区分（終了)
    ''' </summary>
    Private m_ColorKazeiKbnTo As Integer
    Public Property ColorKazeiKbnTo() As Integer
        Get
            Return m_ColorKazeiKbnTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_ColorKazeiKbnTo = Value
        End Set
    End Property

    ''' <summary>
    '''　色付指定請求取込区分
    ''' </summary>
    Private m_ColorSeikyuKbn As String
    Public Property ColorSeikyuKbn() As String
        Get
            Return m_ColorSeikyuKbn
        End Get
        Set(ByVal Value As String)
            Me.m_ColorSeikyuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' The explicit False initialiser equals the Boolean default. The switch turns on only when a
    ''' caller assigns True.
    ''' </summary>
    Private _DisableGokeiTenki As Boolean = False
    ''' <summary>
    '''　計部分表示無効フラグ
    ''' </summary>
    Public Property DisableGokeiTenki() As Boolean
        Get
            Return _DisableGokeiTenki
        End Get
        Set(ByVal Value As Boolean)
            _DisableGokeiTenki = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses MemberwiseClone, which copies every field, including those inherited from ResultData,
    ''' without copying the objects they refer to. The String fields end up shared between original
    ''' and copy. This is harmless because strings cannot be changed in place, so assigning a new
    ''' value on the copy leaves the original untouched. Any objects referenced by inherited fields
    ''' are shared by both copies. The CType cast cannot fail, because MemberwiseClone returns an
    ''' object of the same runtime type as Me.
    ''' </summary>
    Public Function Clone() As ZaiGtMotochoData
        Return CType(Me.MemberwiseClone(), ZaiGtMotochoData)
    End Function

#End Region '"Properties"

End Class
