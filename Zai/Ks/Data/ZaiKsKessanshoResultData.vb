' Holds the results of one statement-output run. It carries Boolean, Integer and String settings
' alongside references to dataset objects, one per part of the output. A producer fills the
' properties through setters that store the given reference as is, and a consumer reads them back
' through the getters. Dispose works through nineteen dataset fields in a fixed order: it disposes
' each one that is set and then clears it. A twentieth field, KessanshoShiji, is only cleared, and
' the value and string fields are left as they were. Disposing this object therefore disposes the
' same instances that were passed to its setters.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 財務諸表結果情報
''' </summary>
Public Class ZaiKsKessanshoResultData
    Inherits ResultData
    Implements IDisposable

    Private disposedValue As Boolean

    ''' <summary>
    ''' Does the release work once. It disposes each non-null dataset and then sets its field to
    ''' Nothing, so every dataset getter returns Nothing afterwards. Only a call with disposing True
    ''' touches the fields; disposedValue stops any repeat.
    ''' </summary>
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        ' A second call finds disposedValue already True and skips all release work, so each field
        ' is disposed at most once by this object.
        If Not Me.disposedValue Then
            ' When disposing is False, no field is released. Only the flag below is set, so a
            ' later Dispose() call releases nothing either.
            If disposing Then
                ' Each field is null-checked before Dispose because any property may never have
                ' been assigned. The field is cleared afterwards either way.
                If (Not (Me.m_OutputStyleDs) Is Nothing) Then
                    Me.m_OutputStyleDs.Dispose()
                End If
                Me.m_OutputStyleDs = Nothing
                ' The ZaiKsKessanshoShijiData reference is dropped without a Dispose call, unlike
                ' every other object field in this method.
                Me.m_KessanshoShiji = Nothing
                If (Not (Me.m_ZaiBalanceCheckDs) Is Nothing) Then
                    Me.m_ZaiBalanceCheckDs.Dispose()
                End If
                Me.m_ZaiBalanceCheckDs = Nothing
                If Not (Me.m_ControlDataDs Is Nothing) Then
                    Me.m_ControlDataDs.Dispose()
                End If
                Me.m_ControlDataDs = Nothing
                ' Seven CZaiKessanshoZandakaData slots start here and are disposed one by one. If
                ' a caller stores the same instance in two of them, Dispose is called on that
                ' instance twice.
                If Not (Me.m_TaishakuDs Is Nothing) Then
                    Me.m_TaishakuDs.Dispose()
                End If
                Me.m_TaishakuDs = Nothing
                If Not (Me.m_ShisanDs Is Nothing) Then
                    Me.m_ShisanDs.Dispose()
                End If
                Me.m_ShisanDs = Nothing
                If Not (Me.m_FusaiJunshisanDs Is Nothing) Then
                    Me.m_FusaiJunshisanDs.Dispose()
                End If
                Me.m_FusaiJunshisanDs = Nothing
                If Not (Me.m_SonekiDs Is Nothing) Then
                    Me.m_SonekiDs.Dispose()
                End If
                Me.m_SonekiDs = Nothing
                If Not (Me.m_HankanhiDs Is Nothing) Then
                    Me.m_HankanhiDs.Dispose()
                End If
                Me.m_HankanhiDs = Nothing
                If Not (Me.m_TanaoroshiDs Is Nothing) Then
                    Me.m_TanaoroshiDs.Dispose()
                End If
                Me.m_TanaoroshiDs = Nothing
                If Not (Me.m_SeizogenkaDs Is Nothing) Then
                    Me.m_SeizogenkaDs.Dispose()
                End If
                Me.m_SeizogenkaDs = Nothing
                If Not (Me.m_ZaiKessanshoKabuYokoHyouDs Is Nothing) Then
                    Me.m_ZaiKessanshoKabuYokoHyouDs.Dispose()
                End If
                Me.m_ZaiKessanshoKabuYokoHyouDs = Nothing
                If Not (Me.m_ZaiKessanshoKabuTateHokokuDs Is Nothing) Then
                    Me.m_ZaiKessanshoKabuTateHokokuDs.Dispose()
                End If
                Me.m_ZaiKessanshoKabuTateHokokuDs = Nothing
                If Not (Me.m_ZaiKessanshoChukiDs Is Nothing) Then
                    Me.m_ZaiKessanshoChukiDs.Dispose()
                End If
                Me.m_ZaiKessanshoChukiDs = Nothing
                If Not (Me.m_ZaiKessanshoKyakuchuDs Is Nothing) Then
                    Me.m_ZaiKessanshoKyakuchuDs.Dispose()
                End If
                Me.m_ZaiKessanshoKyakuchuDs = Nothing
                If (Not (Me.m_YakushokuDs) Is Nothing) Then
                    Me.m_YakushokuDs.Dispose()
                End If
                Me.m_YakushokuDs = Nothing
                If (Not (Me.m_KessanshoDs) Is Nothing) Then
                    Me.m_KessanshoDs.Dispose()
                End If
                Me.m_KessanshoDs = Nothing
                If (Not (Me.m_ZaiBasicInfoData) Is Nothing) Then
                    Me.m_ZaiBasicInfoData.Dispose()
                End If
                Me.m_ZaiBasicInfoData = Nothing
                If Not (Me.m_CZaiKessanshoRiekikinShobun Is Nothing) Then
                    Me.m_CZaiKessanshoRiekikinShobun.Dispose()
                End If
                Me.m_CZaiKessanshoRiekikinShobun = Nothing
                If (Not (Me.m_MishiteiKamokuListDs) Is Nothing) Then
                    Me.m_MishiteiKamokuListDs.Dispose()
                End If
                Me.m_MishiteiKamokuListDs = Nothing
            End If
        End If
        ' Set outside both checks, so the object counts as disposed after either kind of call.
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Public entry of the IDisposable pattern. It runs the full release with disposing True.
    ''' </summary>
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        ' Called after the release, so the runtime skips any finalizer for this object; the
        ' release work is already done.
        GC.SuppressFinalize(Me)
    End Sub

    '1995/04/25 データの有無
    Dim m_OutputDataUmuFlag As Boolean
    ''' <summary>
    ''' A plain Boolean that reads False until set. Dispose leaves it unchanged, so it can still be
    ''' read after disposal.
    ''' </summary>
    Public Property OutputDataUmuFlag() As Boolean
        Get
            Return (Me.m_OutputDataUmuFlag)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataUmuFlag = Value
        End Set
    End Property

    '2002/03/24 ADD STR CS-0065
    Dim m_OutputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' No constructor assigns this field, so it stays Nothing until a caller sets it. As with every
    ''' dataset property here, the setter does not dispose the value it replaces, while Dispose
    ''' disposes whatever instance is current at that time.
    ''' </summary>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return (Me.m_OutputStyleDs)
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer fields such as this one read 0 when never set, so 0 cannot be told apart from an
    ''' unset value. Nothing here limits them to a range.
    ''' </summary>
    Dim m_ChohyoNumber As Integer
    Public Property ChohyoNumber() As Integer
        Get
            Return (Me.m_ChohyoNumber)
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds the ZaiKsKessanshoShijiData that was passed in. It is the only object field that
    ''' Dispose clears without disposing.
    ''' </summary>
    Dim m_KessanshoShiji As ZaiKsKessanshoShijiData
    Public Property KessanshoShiji() As ZaiKsKessanshoShijiData
        Get
            Return (Me.m_KessanshoShiji)
        End Get
        Set(ByVal Value As ZaiKsKessanshoShijiData)
            Me.m_KessanshoShiji = Value
        End Set
    End Property

    Dim m_HonShitenFlag As Boolean
    Public Property HonShitenFlag() As Boolean
        Get
            Return (Me.m_HonShitenFlag)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HonShitenFlag = Value
        End Set
    End Property

    Dim m_ZaiBalanceCheckDs As CZaiBalanceCheckData
    Public Property ZaiBalanceCheckDS() As CZaiBalanceCheckData
        Get
            Return (Me.m_ZaiBalanceCheckDs)
        End Get
        Set(ByVal Value As CZaiBalanceCheckData)
            Me.m_ZaiBalanceCheckDs = Value
        End Set
    End Property

    Dim m_TokiErrFlag As Boolean
    Public Property TokiErrFlag() As Boolean
        Get
            Return (Me.m_TokiErrFlag)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_TokiErrFlag = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here checks that FromTsukisu is not above ToTsukisu. A reversed pair is stored and
    ''' returned as given.
    ''' </summary>
    Dim m_FromTsukisu As Integer
    Public Property FromTsukisu() As Integer
        Get
            Return (Me.m_FromTsukisu)
        End Get
        Set(ByVal Value As Integer)
            Me.m_FromTsukisu = Value
        End Set
    End Property

    Dim m_ToTsukisu As Integer
    Public Property ToTsukisu() As Integer
        Get
            Return (Me.m_ToTsukisu)
        End Get
        Set(ByVal Value As Integer)
            Me.m_ToTsukisu = Value
        End Set
    End Property

    ' 23/01/31 FKK-2347  STR
    Dim m_FromNendo As String
    ''' <summary>
    ''' Stored as a String, unlike the Integer month bounds above, so an unset value reads Nothing
    ''' rather than 0.
    ''' </summary>
    Public Property FromNendo() As String
        Get
            Return (Me.m_FromNendo)
        End Get
        Set(ByVal Value As String)
            Me.m_FromNendo = Value
        End Set
    End Property

    Dim m_ToNendo As String
    Public Property ToNendo() As String
        Get
            Return (Me.m_ToNendo)
        End Get
        Set(ByVal Value As String)
            Me.m_ToNendo = Value
        End Set
    End Property

    ' 1999/11/24 三期比較決算書
    Dim m_Chuki As String
    ''' <summary>
    ''' This String is separate from the ZaiKessanshoChukiDs dataset further down. Dispose clears
    ''' that dataset but leaves this value.
    ''' </summary>
    Public Property Chuki() As String
        Get
            Return (Me.m_Chuki)
        End Get
        Set(ByVal Value As String)
            Me.m_Chuki = Value
        End Set
    End Property
    ' 23/01/31 FKK-2347  END

    Dim m_YakuinDate1 As String
    ''' <summary>
    ''' Kept as text with no format check, so consumers read exactly the string the setter received.
    ''' </summary>
    Public Property YakuinDate1() As String
        Get
            Return (Me.m_YakuinDate1)
        End Get
        Set(ByVal Value As String)
            Me.m_YakuinDate1 = Value
        End Set
    End Property

    Dim m_YakuinDate2 As String
    Public Property YakuinDate2() As String
        Get
            Return (Me.m_YakuinDate2)
        End Get
        Set(ByVal Value As String)
            Me.m_YakuinDate2 = Value
        End Set
    End Property

    Dim m_Tanni As String
    Public Property Tanni() As String
        Get
            Return (Me.m_Tanni)
        End Get
        Set(ByVal Value As String)
            Me.m_Tanni = Value
        End Set
    End Property

    Dim m_HanbaihiNextPageKbn As Boolean
    Public Property HanbaihiNextPageKbn() As Boolean
        Get
            Return (Me.m_HanbaihiNextPageKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HanbaihiNextPageKbn = Value
        End Set
    End Property

    Dim m_OutputGyosu As Integer
    Public Property OutputGyosu() As Integer
        Get
            Return (Me.m_OutputGyosu)
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputGyosu = Value
        End Set
    End Property

    Dim m_OutputShorikbn As Integer
    Public Property OutputShorikbn() As Integer
        Get
            Return (Me.m_OutputShorikbn)
        End Get
        Set(ByVal Value As Integer)
            Me.m_OutputShorikbn = Value
        End Set
    End Property

    '2014.04.25 add 前期データ印刷タイプ
    Dim m_HikakuKessanshoKbn As Boolean
    Public Property HikakuKessanshoKbn() As Boolean
        Get
            Return (Me.m_HikakuKessanshoKbn)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HikakuKessanshoKbn = Value
        End Set
    End Property

    Dim m_ControlDataDs As CZaiKessanshoControlData
    Public Property ControlDataDs() As CZaiKessanshoControlData
        Get
            Return (Me.m_ControlDataDs)
        End Get
        Set(ByVal Value As CZaiKessanshoControlData)
            Me.m_ControlDataDs = Value
        End Set
    End Property

    ''' <summary>
    ''' First of seven properties typed CZaiKessanshoZandakaData. Their type does not tell them
    ''' apart, so only the property a producer chooses decides which slot a dataset fills.
    ''' </summary>
    Dim m_TaishakuDs As CZaiKessanshoZandakaData
    Public Property TaishakuDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_TaishakuDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_TaishakuDs = Value
        End Set
    End Property

    Dim m_ShisanDs As CZaiKessanshoZandakaData
    Public Property ShisanDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_ShisanDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_ShisanDs = Value
        End Set
    End Property

    Dim m_FusaiJunshisanDs As CZaiKessanshoZandakaData
    Public Property FusaiJunshisanDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_FusaiJunshisanDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_FusaiJunshisanDs = Value
        End Set
    End Property

    Dim m_SonekiDs As CZaiKessanshoZandakaData
    Public Property SonekiDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_SonekiDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_SonekiDs = Value
        End Set
    End Property

    Dim m_HankanhiDs As CZaiKessanshoZandakaData
    Public Property HankanhiDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_HankanhiDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_HankanhiDs = Value
        End Set
    End Property

    Dim m_TanaoroshiDs As CZaiKessanshoZandakaData
    Public Property TanaoroshiDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_TanaoroshiDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_TanaoroshiDs = Value
        End Set
    End Property

    Dim m_SeizogenkaDs As CZaiKessanshoZandakaData
    Public Property SeizogenkaDs() As CZaiKessanshoZandakaData
        Get
            Return (Me.m_SeizogenkaDs)
        End Get
        Set(ByVal Value As CZaiKessanshoZandakaData)
            Me.m_SeizogenkaDs = Value
        End Set
    End Property

    Dim m_ZaiKessanshoKabuYokoHyouDs As CZaiKessanshoKabuYokoHyouData
    Public Property ZaiKessanshoKabuYokoHyouDs() As CZaiKessanshoKabuYokoHyouData
        Get
            Return (Me.m_ZaiKessanshoKabuYokoHyouDs)
        End Get
        Set(ByVal Value As CZaiKessanshoKabuYokoHyouData)
            Me.m_ZaiKessanshoKabuYokoHyouDs = Value
        End Set
    End Property

    Dim m_ZaiKessanshoKabuTateHokokuDs As CZaiKessanshoKabuTateHokokuData
    Public Property ZaiKessanshoKabuTateHokokuDs() As CZaiKessanshoKabuTateHokokuData
        Get
            Return (Me.m_ZaiKessanshoKabuTateHokokuDs)
        End Get
        Set(ByVal Value As CZaiKessanshoKabuTateHokokuData)
            Me.m_ZaiKessanshoKabuTateHokokuDs = Value
        End Set
    End Property

    Dim m_ZaiKessanshoChukiDs As CZaiKessanshoChukiData
    Public Property ZaiKessanshoChukiDs() As CZaiKessanshoChukiData
        Get
            Return (Me.m_ZaiKessanshoChukiDs)
        End Get
        Set(ByVal Value As CZaiKessanshoChukiData)
            Me.m_ZaiKessanshoChukiDs = Value
        End Set
    End Property

    Dim m_ZaiKessanshoKyakuchuDs As CZaiKessanshoKyakuchuData
    Public Property ZaiKessanshoKyakuchuDs() As CZaiKessanshoKyakuchuData
        Get
            Return (Me.m_ZaiKessanshoKyakuchuDs)
        End Get
        Set(ByVal Value As CZaiKessanshoKyakuchuData)
            Me.m_ZaiKessanshoKyakuchuDs = Value
        End Set
    End Property

    Dim m_YakushokuDs As ZaiKessanshoYakuinKansayakuData
    Public Property YakushokuDs() As ZaiKessanshoYakuinKansayakuData
        Get
            Return (Me.m_YakushokuDs)
        End Get
        Set(ByVal Value As ZaiKessanshoYakuinKansayakuData)
            Me.m_YakushokuDs = Value
        End Set
    End Property

    Dim m_KessanshoDs As ZaiKessanshoData
    Public Property KessanshoDs() As ZaiKessanshoData
        Get
            Return (Me.m_KessanshoDs)
        End Get
        Set(ByVal Value As ZaiKessanshoData)
            Me.m_KessanshoDs = Value
        End Set
    End Property

    Dim m_KomonsakiHyojiName As String
    Public Property KomonsakiHyojiName() As String
        Get
            Return (Me.m_KomonsakiHyojiName)
        End Get
        Set(ByVal Value As String)
            Me.m_KomonsakiHyojiName = Value
        End Set
    End Property

    Dim m_JimushoName As String
    Public Property JimushoName() As String
        Get
            Return (Me.m_JimushoName)
        End Get
        Set(ByVal Value As String)
            Me.m_JimushoName = Value
        End Set
    End Property

    '2015.02.27 Add
    Dim m_ZaiBasicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' The property name matches its type. Unlike ZaiKsOutputResultData, which creates a
    ''' ZaiBasicInfoData up front, this field starts as Nothing, and Dispose disposes it like the
    ''' other datasets.
    ''' </summary>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            Return (Me.m_ZaiBasicInfoData)
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfoData = Value
        End Set
    End Property

    '' 2022/04/12 第2期対応 STR
    Dim m_CZaiKessanshoRiekikinShobun As CZaiKessanshoRiekikinShobunData
    Public Property CZaiKessanshoRiekikinShobun() As CZaiKessanshoRiekikinShobunData
        Get
            Return (Me.m_CZaiKessanshoRiekikinShobun)
        End Get
        Set(ByVal Value As CZaiKessanshoRiekikinShobunData)
            Me.m_CZaiKessanshoRiekikinShobun = Value
        End Set
    End Property

    '' 2022/04/12 第2期対応 STR
    Dim m_RiekikinShobunTitle As String
    ''' <summary>
    ''' A plain string kept next to the CZaiKessanshoRiekikinShobun dataset. Dispose clears the
    ''' dataset but not this title.
    ''' </summary>
    Public Property RiekikinShobunTitle() As String
        Get
            Return (Me.m_RiekikinShobunTitle)
        End Get
        Set(ByVal Value As String)
            Me.m_RiekikinShobunTitle = Value
        End Set
    End Property

    '2023.04.07 改善要望対応 表紙・未指定勘定科目一覧は会社情報と競合を防ぐため、表紙(このクラスに持たせる）・未指定勘定科目一覧(CZaiChohyoMishiteiKamokuListDataに持たせる）にデータを保持
    Dim m_MishiteiKamokuListDs As CZaiChohyoMishiteiKamokuListData
    ''' <summary>
    ''' This is the last field released in Dispose. A new dataset property needs its own
    ''' dispose-and-clear step there, or this class never disposes that instance.
    ''' </summary>
    Public Property MishiteiKamokuListDs() As CZaiChohyoMishiteiKamokuListData
        Get
            Return (Me.m_MishiteiKamokuListDs)
        End Get
        Set(ByVal Value As CZaiChohyoMishiteiKamokuListData)
            Me.m_MishiteiKamokuListDs = Value
        End Set
    End Property

End Class
