' Holds the output side of the report. It carries a data flag, an output style, header and detail
' objects, a number and the From/To period pair, all behind setters that store values unchecked.
' Clone returns a copy of the whole object, including fields inherited from ResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 三期比較損益計算書用結果
''' </summary>
<ClassVersionAttribute("11.1.0")> _
Public Class ZaiKsSankiHikakuSonnekiOutputResultData
    Inherits ResultData

#Region " Publicプロパティ "

    ''' <summary>
    ''' 発生医療区分
    ''' </summary>
    Dim m_HasseiKbn As Integer
    Property HasseiKbn() As Integer
        Set(ByVal Value As Integer)
            Me.m_HasseiKbn = Value
        End Set
        Get
            Return Me.m_HasseiKbn
        End Get
    End Property

    ''' <summary>
    ''' データの有無
    ''' </summary>
    Dim m_OutputDataFlg As Boolean
    ''' <summary>
    ''' Defaults to False here, while ZaiKsKinyuKakudukeResultData sets its OutputDataFlg to True in
    ''' its constructor.
    ''' </summary>
    Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
        Get
            Return Me.m_OutputDataFlg
        End Get
    End Property

    ''' <summary>
    ''' 出力設定データ
    ''' </summary>
    Dim m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' No constructor creates this value, so it is Nothing until assigned.
    ''' </summary>
    Property OutputStyleDs() As ZaiOutputStyleData
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
        Get
            Return Me.m_OutputStyleDs
        End Get
    End Property

    ''' <summary>
    ''' 三期比較損益計算書ヘッダ情報
    ''' </summary>
    Dim m_SankiHikakuSonnekiHeaderDs As CZaiSankiHikakuSonnekiHeaderData
    ''' <summary>
    ''' The header and detail objects are set independently. Nothing here checks that both are
    ''' present or that they belong together.
    ''' </summary>
    Property SankiHikakuSonnekiHeaderDs() As CZaiSankiHikakuSonnekiHeaderData
        Set(ByVal Value As CZaiSankiHikakuSonnekiHeaderData)
            Me.m_SankiHikakuSonnekiHeaderDs = Value
        End Set
        Get
            Return Me.m_SankiHikakuSonnekiHeaderDs
        End Get
    End Property

    ''' <summary>
    ''' 三期比較損益計算書明細
    ''' </summary>
    Dim m_SankiHikakuSonnekiMeisaiDs As CZaiSankiHikakuSonnekiMeisaiData
    Property SankiHikakuSonnekiMeisaiDs() As CZaiSankiHikakuSonnekiMeisaiData
        Set(ByVal Value As CZaiSankiHikakuSonnekiMeisaiData)
            Me.m_SankiHikakuSonnekiMeisaiDs = Value
        End Set
        Get
            Return Me.m_SankiHikakuSonnekiMeisaiDs
        End Get
    End Property

    ''' <summary>
    ''' 帳票用連番
    ''' </summary>
    Dim m_ChohyoNumber As Integer
    Property ChohyoNumber() As Integer
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
        Get
            Return Me.m_ChohyoNumber
        End Get
    End Property

    ''' <summary>
    ''' 対象期間From
    ''' </summary>
    Dim _FromTsukisu As Integer
    ''' <summary>
    ''' The backing fields from here on use a leading underscore instead of m_; they behave the
    ''' same.
    ''' </summary>
    Property FromTsukisu() As Integer
        Set(ByVal Value As Integer)
            Me._FromTsukisu = Value
        End Set
        Get
            Return Me._FromTsukisu
        End Get
    End Property

    ''' <summary>
    ''' 対象期間To
    ''' </summary>
    Dim _ToTsukisu As Integer
    Property ToTsukisu() As Integer
        Set(ByVal Value As Integer)
            Me._ToTsukisu = Value
        End Set
        Get
            Return Me._ToTsukisu
        End Get
    End Property
#End Region

#Region " Clone "
    ''' <summary>
    ''' Makes a shallow copy. Value fields are duplicated, but the clone and the original share the
    ''' same output-style, header and detail instances. For example, setting ChohyoNumber from 3 to
    ''' 4 on the clone leaves the original at 3. A change made inside the shared detail object,
    ''' however, shows in both.
    ''' </summary>
    Public Function Clone() As ZaiKsSankiHikakuSonnekiOutputResultData

        ' MemberwiseClone returns an object of the runtime type of Me, so the DirectCast also
        ' succeeds when Clone is called on a derived instance.
        Return DirectCast(Me.MemberwiseClone(), ZaiKsSankiHikakuSonnekiOutputResultData)

    End Function
#End Region

End Class
