' Input arguments for setting default consumption-tax categories on a journal voucher: the
' voucher, tax-category, tax-category-setting, client-information and basic-settings datasets.
' Callers assign them through the properties, and consumers read them directly or by type name
' through FindDataset. Dispose releases all five, so every one must be set before Dispose is
' called.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>消費税区分デフォルト設定Input引数クラス</summary>
<ClassVersion("1.0.0")>
Public Class ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData
    Inherits ResultData

#Region "メンバー"
    ''' <summary>
    ''' Nothing until assigned; the class never creates its own datasets.
    ''' </summary>
    Private m_CShiwakeDs As ZaiShiwakeDenpyoData        '仕訳伝票データセット
    Private m_KazeiKbnDs As ZaiKazeiKbnData             '課税区分データセット
    Private m_KazeiKbnSetteiDs As ZaiKazeiKbnSetteiData '課税区分設定データセット
    Private m_KomonsakiInfoDs As CmmKomonsakiInfoData   '控除仕入区分データセット
    Private m_BasicInfoDs As ZaiBasicInfoData 'ファームオプション機能設定情報データセット

#End Region

#Region "プロパティ"

''' <summary>仕訳伝票データセット</summary>
''' <value>仕訳伝票データセット</value>
''' <returns>仕訳伝票データセット</returns>
Public Property CShiwakeDs() As ZaiShiwakeDenpyoData
Get
' The getter assigns to the property name, which VB returns when the block ends; every property
' here passes its field through unchanged.
CShiwakeDs = m_CShiwakeDs
End Get
Set(ByVal Value As ZaiShiwakeDenpyoData)
m_CShiwakeDs = Value
End Set
End Property

''' <summary>課税区分データセット</summary>
''' <value>課税区分データセット</value>
''' <returns>課税区分データセット</returns>
Public Property KazeiKbnDs() As ZaiKazeiKbnData
Get
KazeiKbnDs = m_KazeiKbnDs
End Get
Set(ByVal Value As ZaiKazeiKbnData)
m_KazeiKbnDs = Value
End Set
End Property

''' <summary>課税区分設定データセット</summary>
''' <value>課税区分設定データセット</value>
''' <returns>課税区分設定データセット</returns>
Public Property KazeiKbnSetteiDs() As ZaiKazeiKbnSetteiData
Get
KazeiKbnSetteiDs = m_KazeiKbnSetteiDs
End Get
Set(ByVal Value As ZaiKazeiKbnSetteiData)
m_KazeiKbnSetteiDs = Value
End Set
End Property

    ''' <summary>顧問先情報データセット</summary>
    ''' <value>顧問先情報データセット</value>
    ''' <returns>顧問先情報データセット</returns>
    Public Property KomonsakiInfoDs() As CmmKomonsakiInfoData
        Get
            KomonsakiInfoDs = m_KomonsakiInfoDs
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            m_KomonsakiInfoDs = Value
        End Set
    End Property

    ''' <summary>ファームオプション機能設定情報データセット</summary>
    ''' <value>ファームオプション機能設定情報データセット</value>
    ''' <returns>ファームオプション機能設定情報データセット</returns>
    Public Property BasicInfoDs() As ZaiBasicInfoData
        Get
            BasicInfoDs = m_BasicInfoDs
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_BasicInfoDs = Value
        End Set
    End Property

#End Region

#Region "FindDataset"
    ''' <summary>
    ''' DataSetをTypeIDで取得
    ''' </summary>
    ''' <param name="TypeDataSetId">データセットID</param>
    ''' <returns>データセット</returns>
    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet

        ' Matches the exact type name of one of the five datasets. Any other id reaches Case Else,
        ' and an id whose dataset is unset also returns Nothing.
        Select Case TypeDataSetId
            Case "ZaiShiwakeDenpyoData"
                FindDataset = m_CShiwakeDs
            Case "ZaiKazeiKbnData"
                FindDataset = m_KazeiKbnDs
            Case "ZaiKazeiKbnSetteiData"
                FindDataset = m_KazeiKbnSetteiDs
            Case "CmmKomonsakiInfoData"
                FindDataset = m_KomonsakiInfoDs
            Case "ZaiBasicInfoData"
                FindDataset = m_BasicInfoDs
            Case Else
                ' 該当しないId
                FindDataset = Nothing
        End Select

    End Function
#End Region

    ''' <summary>
    ''' 自分自身が確保しているリソースを開放する
    ''' </summary>
    Public Sub Dispose()
' Disposes in declaration order with no Nothing checks, so a missing dataset throws
' NullReferenceException at that point. Example: if m_KomonsakiInfoDs is unset, the first three
' are disposed, the call throws, and m_BasicInfoDs is never released.
m_CShiwakeDs.Dispose()
m_KazeiKbnDs.Dispose()
m_KazeiKbnSetteiDs.Dispose()
m_KomonsakiInfoDs.Dispose()
m_BasicInfoDs.Dispose()
End Sub

End Class
