' Carries the inputs for choosing default consumption-tax codes by tax category: a tax-category
' data set, the processing kind, the entry's category codes, the period kind and the
' invalid-tax-category setting. Each property passes its value straight through to a private
' field. Unlike the error-check input classes, it holds only the tax-category data set. As a
' result, FindDataset answers only "ZaiKazeiKbnData", and Dispose releases only that set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData
    Inherits ResultData

    ''' <summary>
    ''' 課税区分データセット
    ''' </summary>
    Private m_KazeiKbnDs As ZaiKazeiKbnData
    ''' <summary>
    ''' Must be assigned before Dispose is called, because Dispose disposes it without a Nothing
    ''' check.
    ''' </summary>
    Public Property KazeiKbnDs() As ZaiKazeiKbnData
        Get
            Return m_KazeiKbnDs
        End Get
        Set(ByVal Value As ZaiKazeiKbnData)
            m_KazeiKbnDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 事業分類種別
    ''' </summary>
    Private m_JigyobunruiType As Boolean

    ''' <summary>
    ''' 課税種別
    ''' </summary>
    Private m_KazeiType As String

    ''' <summary>
    ''' 処理区分(区分別初期値 or 消費税初期値)
    ''' </summary>
    Private m_ShoriKbn As String
    ''' <summary>
    ''' A free string; nothing here restricts it to the two processing kinds named in its field
    ''' comment.
    ''' </summary>
    Public Property ShoriKbn() As String
        Get
            Return m_ShoriKbn
        End Get
        Set(ByVal Value As String)
            m_ShoriKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 課税区分(変換元はInteger)
    ''' </summary>
    Private m_KazeiKbn As Integer
    ''' <summary>
    ''' Declared as Integer, so an unset value reads 0.
    ''' </summary>
    Public Property KazeiKbn() As Integer
        Get
            Return m_KazeiKbn
        End Get
        Set(ByVal Value As Integer)
            m_KazeiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 入力区分
    ''' </summary>
    Private m_InputKbn As String
    Public Property InputKbn() As String
        Get
            Return m_InputKbn
        End Get
        Set(ByVal Value As String)
            m_InputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 税率区分
    ''' </summary>
    Private m_ZeiritsuKbn As String
    Public Property ZeiritsuKbn() As String
        Get
            Return m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Rate-change code, matching ZeiritsuHenkoKbn in the output class; it is Nothing until set.
    ''' </summary>
    Private m_ZeiritsuHenkoKbn As String
    Public Property ZeiritsuHenkoKbn() As String
        Get
            Return m_ZeiritsuHenkoKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuHenkoKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 請求書発行有無
    ''' </summary>
    Private m_SeikyuKbn As String
    Public Property SeikyuKbn() As String
        Get
            Return m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_KiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.カレント期
    ''' <summary>
    ''' Reads カレント期 from the field initialiser until a caller assigns another period.
    ''' </summary>
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            Return m_KiKbn
        End Get
        Set(ByVal Value As ZaiFwConst.KiKbn)
            m_KiKbn = Value
        End Set
    End Property

    ''' <summary>無効な課税区分を利用するか否かの設定クラス</summary>
    Private m_IsInvalidKazeiKbnUse As New ZaiFwInvalidKazeiKbnUseSettingData
    ''' <summary>
    ''' The field initialiser creates the settings instance, so this reads non-Nothing unless a
    ''' caller assigns Nothing.
    ''' </summary>
    Public Property IsInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData
        Get
            Return m_IsInvalidKazeiKbnUse
        End Get
        Set(ByVal Value As ZaiFwInvalidKazeiKbnUseSettingData)
            m_IsInvalidKazeiKbnUse = Value
        End Set
    End Property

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

        ' Nothing is returned for every id except the one matched below.
        Dim rDs As DataSet = Nothing

        Select Case TypeDataSetId

            ' Only the tax-category set is known here; asking for "ZaiZeiritsuData" returns
            ' Nothing, unlike in the error-check input classes.
            Case "ZaiKazeiKbnData"

                ' Hands out the held instance itself, so disposing the result disposes this
                ' object's set too.
                rDs = m_KazeiKbnDs
            Case Else

        End Select

        Return rDs

    End Function
#End Region

#Region "Dispose"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' データセットを解放します。
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Sub Dispose()

        ' The field is not cleared, so FindDataset still returns the disposed set afterwards.
        m_KazeiKbnDs.Dispose()

    End Sub
#End Region

End Class
