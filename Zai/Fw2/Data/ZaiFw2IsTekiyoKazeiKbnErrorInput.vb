' Bundles the inputs of a description (摘要) tax-category error check: two lookup data sets, the
' entry's category codes including which side, debit or credit, it is on, and the
' invalid-tax-category setting. Every property passes straight through to a private field without
' validation. FindDataset returns either data set by its type name. Dispose releases both data
' sets but leaves the fields pointing at them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 摘要課税区分エラーチェクの入力クラス
''' </summary>
<ClassVersionAttribute("11.1.0")> _
Public Class ZaiFw2IsTekiyoKazeiKbnErrorInput
    Inherits ResultData
    ''' <summary>課税区分データセット</summary>
    Private m_KazeiKbnDs As ZaiKazeiKbnData
    ''' <summary>税率データセット</summary>
    Private m_ZeiritsuDs As ZaiZeiritsuData
    ''' <summary>
    ''' Boolean flag behind JigyobunruiType; it is False until set.
    ''' </summary>
    Private m_JigyobunruiType As Boolean
    ''' <summary>課税種別</summary>
    Private m_KazeiType As String
    ''' <summary>課税区分(変換元はInteger)</summary>
    Private m_KazeiKbn As Integer
    ''' <summary>入力区分</summary>
    Private m_InputKbn As String
    ''' <summary>税率区分</summary>
    Private m_ZeiritsuKbn As String
    ''' <summary>請求書発行有無</summary>
    Private m_SeikyuKbn As String
    ''' <summary>借方貸方区分</summary>
    Private m_KariKashiKbn As String
    ''' <summary>無効な課税区分を利用するか否かの設定クラス</summary>
    Private m_IsInvalidKazeiKbnUse As New ZaiFwInvalidKazeiKbnUseSettingData

    ''' <summary>課税区分データセット</summary>
    Public Property KazeiKbnDs() As ZaiKazeiKbnData
        Get
            Return m_KazeiKbnDs
        End Get
        Set(ByVal Value As ZaiKazeiKbnData)
            m_KazeiKbnDs = Value
        End Set
    End Property

    ''' <summary>税率データセット</summary>
    Public Property ZeiritsuDs() As ZaiZeiritsuData
        Get
            Return m_ZeiritsuDs
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            m_ZeiritsuDs = Value
        End Set
    End Property

    Public Property JigyobunruiType() As Boolean
        Get
            Return m_JigyobunruiType
        End Get
        Set(ByVal Value As Boolean)
            m_JigyobunruiType = Value
        End Set
    End Property

    ''' <summary>課税種別</summary>
    Public Property KazeiType() As String
        Get
            Return m_KazeiType
        End Get
        Set(ByVal Value As String)
            m_KazeiType = Value
        End Set
    End Property

    ''' <summary>課税区分(変換元はInteger)</summary>
    Public Property KazeiKbn() As Integer
        Get
            Return m_KazeiKbn
        End Get
        Set(ByVal Value As Integer)
            m_KazeiKbn = Value
        End Set
    End Property

    ''' <summary>入力区分</summary>
    Public Property InputKbn() As String
        Get
            Return m_InputKbn
        End Get
        Set(ByVal Value As String)
            m_InputKbn = Value
        End Set
    End Property

    ''' <summary>税率区分</summary>
    Public Property ZeiritsuKbn() As String
        Get
            Return m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuKbn = Value
        End Set
    End Property

    ''' <summary>請求書発行有無</summary>

    Public Property SeikyuKbn() As String
        Get
            Return m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuKbn = Value
        End Set
    End Property

    ''' <summary>借方貸方区分</summary>
    Public Property KariKashiKbn() As String
        Get
            ' Holds whatever debit/credit code the caller set and is Nothing by default; no check
            ' limits it to a known value.
            Return m_KariKashiKbn
        End Get

        Set(ByVal Value As String)
            m_KariKashiKbn = Value
        End Set

    End Property

#Region "メソッド"

#Region "DataSet検索"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 指定された名前又はIDでデータセットを検索して返します。
    ''' </summary>
    ''' <param name="TypeDataSetId">データセットID</param>
    ''' <returns>DataSet</returns>
    ''' -----------------------------------------------------------------------------
    Public Function FindDataset( _
     ByVal TypeDataSetId As String) As DataSet

        ' Stays Nothing unless TypeDataSetId matches one of the two type names below.
        Dim rDs As DataSet = Nothing

        ' Matching is on the literal type-name strings, so renaming ZaiKazeiKbnData or
        ' ZaiZeiritsuData would not update these cases.
        Select Case TypeDataSetId

            Case "ZaiKazeiKbnData"

                ' Hands out the held instance itself, so disposing the result also disposes this
                ' object's set.
                rDs = m_KazeiKbnDs
            Case "ZaiZeiritsuData"

                rDs = m_ZeiritsuDs
            ' Any other id ends here and the method returns Nothing.
            Case Else

        End Select

        Return rDs

    End Function
#End Region

    ''' <summary>無効な課税区分を利用するか否かの設定クラス</summary>
    Public Property IsInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData
        Get
            ' The field initialiser creates a settings instance, so this reads non-Nothing unless
            ' a caller assigns Nothing.
            Return m_IsInvalidKazeiKbnUse
        End Get
        Set(ByVal Value As ZaiFwInvalidKazeiKbnUseSettingData)
            m_IsInvalidKazeiKbnUse = Value
        End Set
    End Property

#Region "Dispose"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データセットを解放します。
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Sub Dispose()

        ' Both sets must be assigned first, because each is disposed with no Nothing check; if the
        ' first Dispose throws, the second is not reached.
        m_KazeiKbnDs.Dispose()
        ' The fields keep their references, so FindDataset still returns these sets after
        ' disposal.
        m_ZeiritsuDs.Dispose()

    End Sub
#End Region


#End Region

End Class
