' Gathers everything loaded for the first display of the department allocation rate input screen
' into one ResultData object. It holds department information, account subjects, allocation bases,
' allocation rates, the allocation summary, rate-calculation subjects, category names and basic
' information. Each is exposed through a plain property over its own field. Dispose releases all
' eight in field order and then clears every reference.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>
''' 部門配賦率_入力_初期表示取得時の結果データクラス
''' </summary>
<ClassVersionAttribute("13.1.0")> _
Public Class ZaiBmHaifuritsuInputResultData
    Inherits ResultData

#Region "フィールド"
    ''' <summary>
    ''' All eight fields start as Nothing and nothing here creates them, so the loading code must
    ''' assign each one before Dispose is called.
    ''' </summary>
    Private m_CmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData
    Private m_ZaiKanjoKamokuData As ZaiKanjoKamokuData
    Private m_ZaiHaifuKijunData As ZaiHaifuKijunData
    ''' <summary>
    ''' The allocation rate data and the allocation summary data below are independent fields, each
    ''' with its own property and its own Dispose call.
    ''' </summary>
    Private m_ZaiBumonHaifuritsuData As ZaiBumonHaifuritsuData
    Private m_ZaiBumonHaifuShukeiData As ZaiBumonHaifuShukeiData
    Private m_ZaiHaifuritsuSanshutsuKamokuData As ZaiHaifuritsuSanshutsuKamokuData
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
    Private m_ZaiBasicInfoData As ZaiBasicInfoData
#End Region


#Region "プロパティー"
    ''' <summary>
    ''' 利用者に通知または値を割り当て、または取得します。
    ''' </summary>
    Public Property BumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return m_CmmZaiKomonsakiBumonInfoData
        End Get
        Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
            m_CmmZaiKomonsakiBumonInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 勘定科目コンボボックスのEnumerableなリストを設定する場合に使用します。を取得または設定します。
    ''' </summary>
    Public Property KanjoKamoku() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamokuData
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamokuData = Value
        End Set
    End Property

    ''' <summary>
    ''' 配賦基準情報を取得または設定します。
    ''' </summary>
    Public Property HaifuKijun() As ZaiHaifuKijunData
        Get
            Return m_ZaiHaifuKijunData
        End Get
        Set(ByVal Value As ZaiHaifuKijunData)
            m_ZaiHaifuKijunData = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門配賦率情報を取得または設定します。
    ''' </summary>
    Public Property BumonHaifuritsu() As ZaiBumonHaifuritsuData
        Get
            Return m_ZaiBumonHaifuritsuData
        End Get
        Set(ByVal Value As ZaiBumonHaifuritsuData)
            m_ZaiBumonHaifuritsuData = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門別配賦集計情報を取得または設定します。
    ''' </summary>
    Public Property BumonHaifuShukei() As ZaiBumonHaifuShukeiData
        Get
            Return m_ZaiBumonHaifuShukeiData
        End Get
        Set(ByVal Value As ZaiBumonHaifuShukeiData)
            m_ZaiBumonHaifuShukeiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 配賦率算出科目情報を取得または設定します。
    ''' </summary>
    Public Property HaifuritsuSanshutsuKamoku() As ZaiHaifuritsuSanshutsuKamokuData
        Get
            Return m_ZaiHaifuritsuSanshutsuKamokuData
        End Get
        Set(ByVal Value As ZaiHaifuritsuSanshutsuKamokuData)
            m_ZaiHaifuritsuSanshutsuKamokuData = Value
        End Set
    End Property
    ''' <summary>
    ''' 利用者に通知または値を割り当て、または取得します。
    ''' </summary>
    Public Property KbnNameInfo() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' Sessionに格納する、基本情報画面
    ''' 基本情報をを取得または設定します。
    ''' </summary>
    Public Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfoData = Value
        End Set
    End Property

#End Region

#Region "メソッドリスト"
    ''' <summary>
    ''' Dispose is called on every field without checking for Nothing, so each of the eight
    ''' properties must be set first. A field left as Nothing throws a NullReferenceException at its
    ''' line, and the fields after it are then neither disposed nor cleared.
    ''' </summary>
    Public Overloads Sub Dispose()
        m_CmmZaiKomonsakiBumonInfoData.Dispose()
        m_ZaiKanjoKamokuData.Dispose()
        m_ZaiHaifuKijunData.Dispose()
        m_ZaiBumonHaifuritsuData.Dispose()
        m_ZaiBumonHaifuShukeiData.Dispose()
        m_ZaiHaifuritsuSanshutsuKamokuData.Dispose()
        m_ZaiKbnNameInfoData.Dispose()
        m_ZaiBasicInfoData.Dispose()

        ' References are cleared only after all eight Dispose calls succeed. Afterwards each
        ' property returns Nothing, and a second call to Dispose would throw on the first field.
        m_CmmZaiKomonsakiBumonInfoData = Nothing
        m_ZaiKanjoKamokuData = Nothing
        m_ZaiHaifuKijunData = Nothing
        m_ZaiBumonHaifuritsuData = Nothing
        m_ZaiBumonHaifuShukeiData = Nothing
        m_ZaiHaifuritsuSanshutsuKamokuData = Nothing
        m_ZaiKbnNameInfoData = Nothing
        m_ZaiBasicInfoData = Nothing
    End Sub


#End Region

End Class
