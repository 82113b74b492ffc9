''' <summary>
''' 交際費（Ver.1.8）入力処理レスポンスデータクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersionAttribute("1.8.60")>
Public Class ZaiKsInputResultData
    Inherits Framework.Data.ResultData

    ''' <summary>
    ''' 交際費基本情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiInfoData As New Zai.Fw.Data.CmmKomonsakiInfoData
    ''' <summary>
    ''' 出力データ交際費基本情報クラスプロパティ
    ''' </summary>
    ''' <value>InfoKomonsakiData クラスオブジェクト</value>
    ''' <returns>CmmKomonsakiInfoData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInfoData() As Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            ' The backing field is created with New when this response is constructed. Unless the
            ' setter stores Nothing, this getter never returns Nothing, and callers can fill the
            ' instance in place.
            Return Me.m_CmmKomonsakiInfoData
        End Get
        Set(ByVal Value As Zai.Fw.Data.CmmKomonsakiInfoData)
            ' Takes the place of the instance created at construction. Nothing is accepted with no
            ' check, after which the getter returns Nothing.
            Me.m_CmmKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBasicInfoData As New Zai.Fw.Data.ZaiBasicInfoData
    ''' <summary>
    ''' 基本情報プロパティ
    ''' </summary>
    ''' <value>ZaiBasicInfoData クラスオブジェクト</value>
    ''' <returns>ZaiBasicInfoData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiBasicInfoData() As Zai.Fw.Data.ZaiBasicInfoData
        Get
            ' The getter creates nothing, so repeated reads see whatever the setter last stored,
            ' or the instance created at construction.
            Return Me.m_ZaiBasicInfoData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiBasicInfoData)
            ' The value is stored as given, with no validation or merging with the previous
            ' contents.
            Me.m_ZaiBasicInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算書データのクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoData As New Zai.Fw.Data.ZaiKessanshoData
    ''' <summary>
    ''' 決算書データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoData() As Zai.Fw.Data.ZaiKessanshoData
        Get
            ' A new response already carries an empty statement data instance, so readers do not
            ' need a Nothing check unless a caller has assigned Nothing.
            Return Me.m_ZaiKessanshoData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoData)
            ' Replacing this does not touch the officer, shareholder or note properties. Each
            ' property is held on its own.
            Me.m_ZaiKessanshoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力レスポンスの出力スタイル設定情報クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiOutputStyleData As New Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' 出力レスポンスの出力スタイル設定情報プロパティ
    ''' </summary>
    ''' <value>ZaiOutputStyleData クラスオブジェクト</value>
    ''' <returns>ZaiOutputStyleData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiOutputStyleData() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' Exists from construction, so reading this on a new response yields a default
            ' ZaiOutputStyleData rather than Nothing.
            Return Me.m_ZaiOutputStyleData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiOutputStyleData)
            ' Any assigned instance, including Nothing, replaces the default style object
            ' outright.
            Me.m_ZaiOutputStyleData = Value
        End Set
    End Property

    ''' <summary>
    ''' 役員・監査役データのクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoYakuinKansayakuData As New Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData
    ''' <summary>
    ''' 決算書役員・監査役データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoYakuinKansayakuData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoYakuinKansayakuData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoYakuinKansayakuData() As Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData
        Get
            ' Returns the held officer and auditor data. Nothing here ties its contents to the
            ' statement data above.
            Return Me.m_ZaiKessanshoYakuinKansayakuData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData)
            ' Stored with no check, so a caller can set this independently of ZaiKessanshoData.
            Me.m_ZaiKessanshoYakuinKansayakuData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算書上株主資本のクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoKabunushiData As New Zai.Fw.Data.ZaiKessanshoKabunushiData
    ''' <summary>
    ''' 決算書上株主資本データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoKabunushiData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoKabunushiData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoKabunushiData() As Zai.Fw.Data.ZaiKessanshoKabunushiData
        Get
            ' Shareholders' equity data, created empty at construction like every other member of
            ' this class.
            Return Me.m_ZaiKessanshoKabunushiData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoKabunushiData)
            ' Replaces the equity data reference only. The other statement parts are unaffected.
            Me.m_ZaiKessanshoKabunushiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算書上利益金処分項目のクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoRiekikinShobunData As New Zai.Fw.Data.ZaiKessanshoRiekikinShobunData
    ''' <summary>
    ''' 決算書上利益金処分項目データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoRiekikinShobunData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoRiekikinShobunData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoRiekikinShobunData() As Zai.Fw.Data.ZaiKessanshoRiekikinShobunData
        Get
            ' The profit appropriation items and their per-schedule names are kept in two separate
            ' properties. Nothing in this class keeps them consistent.
            Return Me.m_ZaiKessanshoRiekikinShobunData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoRiekikinShobunData)
            ' Assigning new items here does not replace the matching name data at
            ' ZaiKessanshoRiekikinShobunNameData.
            Me.m_ZaiKessanshoRiekikinShobunData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算書上利益金処分項目別表毎名称データのクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoRiekikinShobunNameData As New Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData
    ''' <summary>
    ''' 決算書上利益金処分項目別表毎名称データプロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoRiekikinShobunNameData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoRiekikinShobunNameData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoRiekikinShobunNameData() As Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData
        Get
            ' The per-schedule name data, created empty at construction and read independently of
            ' the items property.
            Return Me.m_ZaiKessanshoRiekikinShobunNameData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoRiekikinShobunNameData)
            ' Stored as given. No relation to the item data is checked.
            Me.m_ZaiKessanshoRiekikinShobunNameData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算書上注記情報（大）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoChukiDaiData As New Zai.Fw.Data.ZaiKessanshoChukiDaiData
    ''' <summary>
    '''決算書上注記情報（大）プロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoChukiDaiData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoChukiDaiData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoChukiDaiData() As Zai.Fw.Data.ZaiKessanshoChukiDaiData
        Get
            ' Note data is split into a large and a small part, each with its own property. This
            ' getter returns only the large part.
            Return Me.m_ZaiKessanshoChukiDaiData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoChukiDaiData)
            ' Replaces the large-part note data alone. The small part keeps its own instance.
            Me.m_ZaiKessanshoChukiDaiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算書上注記情報（小）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiKessanshoChukiShoData As New Zai.Fw.Data.ZaiKessanshoChukiShoData
    ''' <summary>
    '''決算書上注記情報（小）プロパティ
    ''' </summary>
    ''' <value>ZaiKessanshoChukiShoData クラスオブジェクト</value>
    ''' <returns>ZaiKessanshoChukiShoData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiKessanshoChukiShoData() As Zai.Fw.Data.ZaiKessanshoChukiShoData
        Get
            ' Returns the small-part note data, which exists from construction unless a caller has
            ' assigned Nothing.
            Return Me.m_ZaiKessanshoChukiShoData
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiKessanshoChukiShoData)
            ' Like every setter in this class, it accepts any value, including Nothing, without
            ' validation.
            Me.m_ZaiKessanshoChukiShoData = Value
        End Set
    End Property

End Class
