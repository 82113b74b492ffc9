' Carries the inputs for checking a journal voucher's tax-category completion: four datasets (tax
' categories, tax-category settings, vouchers and tax rates), a processing division, an
' invalid-tax-category setting and an Integer switch for the dated tax-rate change. Callers fill
' the properties, and a consumer reads them directly or looks a dataset up by its type name
' through FindDataset. Dispose releases the four datasets, so it comes after the last lookup, and
' all four must be set by then.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳伝票入力課税区分補完チェック誤り入力チェック時設定情報を保持するクラス(新)
''' </summary>
Public Class ZaiFw2ShiwakeKazeiKbnErrCheckInputData
       Inherits ResultData
#Region "Member"
       Private m_KazeiKbnDs As ZaiKazeiKbnData          '課税区分データセット
	Private m_KazeiKbnSetteiDs As ZaiKazeiKbnSetteiData '課税区分設定データセット
	Private m_CShiwakeDs As ZaiShiwakeDenpyoData		'財務仕訳伝票データセット
	Private m_ZeiritsuDs As ZaiZeiritsuData          '税率データセット
	Private m_JigyobunruiType As Boolean
	Private m_KazeiType As String
	Private m_ShohizeiShoriHoho As String
	Private m_ShoriKbn As Integer							 '処理区分
	Private m_ShiwakeKazeiCheckLevelKbn As String
	''' <summary>
	''' Created with the instance, so IsInvalidKazeiKbnUse is never Nothing unless a caller assigns
	''' Nothing; Dispose does not release it.
	''' </summary>
	Private m_IsInvalidKazeiKbnUse As New ZaiFwInvalidKazeiKbnUseSettingData
	Private m_useBeforeTermNewTax As Integer
#End Region

#Region "Property"
	''' <summary>
	''' 課税区分データセットプロパティ
	''' </summary>
	Public Property KazeiKbnDs() As ZaiKazeiKbnData
		Get
			KazeiKbnDs = m_KazeiKbnDs
		End Get
		Set(ByVal Value As ZaiKazeiKbnData)
			m_KazeiKbnDs = Value
		End Set
	End Property

	''' <summary>
	''' 課税区分設定データセットプロパティ
	''' </summary>
	Public Property KazeiKbnSetteiDs() As ZaiKazeiKbnSetteiData
		Get
			KazeiKbnSetteiDs = m_KazeiKbnSetteiDs
		End Get
		Set(ByVal Value As ZaiKazeiKbnSetteiData)
			m_KazeiKbnSetteiDs = Value
		End Set
	End Property

	''' <summary>
	''' 財務仕訳伝票データセットプロパティ
	''' </summary>
	Public Property CShiwakeDs() As ZaiShiwakeDenpyoData
		Get
			CShiwakeDs = m_CShiwakeDs
		End Get
		Set(ByVal Value As ZaiShiwakeDenpyoData)
			m_CShiwakeDs = Value
		End Set
	End Property

	''' <summary>
	''' 税率データセットプロパティ
	''' </summary>
       Public Property ZeiritsuDs() As ZaiZeiritsuData
		Get
			ZeiritsuDs = m_ZeiritsuDs
		End Get
           Set(ByVal Value As ZaiZeiritsuData)
			m_ZeiritsuDs = Value
		End Set
	End Property

	''' <summary>処理区分プロパティ</summary>
	''' <value>0:課税区分1取得</value>
	''' <value>1:課税区分2取得</value>
	Public Property ShoriKbn() As Integer
		Get
			ShoriKbn = m_ShoriKbn
		End Get
           Set(ByVal Value As Integer)
			' Stored as a plain Integer; the 0/1 meanings in the doc comment are not enforced, so
			' any value passes through unchanged.
			m_ShoriKbn = Value
		End Set
       End Property

       ''' <summary>
       ''' 無効課税区分設定プロパティ
       ''' </summary>
       Public Property IsInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData
           Get
               Return m_IsInvalidKazeiKbnUse
           End Get
           Set(ByVal Value As ZaiFwInvalidKazeiKbnUseSettingData)
               m_IsInvalidKazeiKbnUse = Value
           End Set
       End Property

	''' <summary>
	''' 期日指定入力税率適用切替日付タイププロパティ
	''' </summary>
	Public Property UseBeforeTermNewTax() As Integer
		Get
			Return m_useBeforeTermNewTax
		End Get
		Set(ByVal Value As Integer)
			' Stored without validation; no range is checked here.
			m_useBeforeTermNewTax = Value
		End Set
	End Property
	''' <summary>
	''' DataSetをTypeIDで取得
	''' </summary>
	''' <param name="TypeDataSetId">取得するデータセットのタイプID</param>
	Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet

		' データセットの切り替え
		Select Case TypeDataSetId
			' Each Case is the type name of one dataset. An id with any other text falls to Case
			' Else, and a matching id whose dataset was never assigned also yields Nothing, so
			' callers check the result either way.
			Case "ZaiKazeiKbnData"
				FindDataset = m_KazeiKbnDs
			Case "ZaiKazeiKbnSetteiData"
				FindDataset = m_KazeiKbnSetteiDs
			Case "ZaiShiwakeDenpyoData"
				FindDataset = m_CShiwakeDs
			Case "ZaiZeiritsuData"
                   FindDataset = m_ZeiritsuDs
			Case Else
				' 該当しないId
				FindDataset = Nothing
		End Select

	End Function

	''' <summary>
	''' 自分自身が確保しているリソースを開放する
	''' </summary>
	Public Sub Dispose()
		' There are no Nothing checks, so an unset field raises NullReferenceException and the
		' datasets after it stay undisposed. Example: with only m_KazeiKbnDs and m_ZeiritsuDs set,
		' the call disposes m_KazeiKbnDs, then throws at m_KazeiKbnSetteiDs and leaves
		' m_ZeiritsuDs open.
		m_KazeiKbnDs.Dispose()
		m_KazeiKbnSetteiDs.Dispose()
		m_CShiwakeDs.Dispose()
		m_ZeiritsuDs.Dispose()

	End Sub
#End Region

#Region "Obsolate"
	''' <summary>
	''' These four properties are hidden from IntelliSense and from property grids but still read
	''' and write normally; they are backed by the underscore fields in the Private region at the
	''' end of the class.
	''' </summary>
	<EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
	<Browsable(False)>
	Public Property JigyobunruiType As Boolean
		Get
			Return _JigyobunruiType
		End Get
		Set(value As Boolean)
			_JigyobunruiType = value
		End Set
	End Property

	<Browsable(False)>
	<EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
	Public Property KazeiType As String
		Get
			Return _KazeiType
		End Get
		Set(value As String)
			_KazeiType = value
		End Set
	End Property

	<EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
	<Browsable(False)>
	Public Property ShohizeiShoriHoho As String
		Get
			Return _ShohizeiShoriHoho
		End Get
		Set(value As String)
			_ShohizeiShoriHoho = value
		End Set
	End Property

	''' <summary>出力チェックレベル区分プロパティ</summary>
	''' <value>出力チェックレベル区分</value>
	''' <returns>出力チェックレベル区分</returns>
	<EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
	<Browsable(False)>
	Public Property ShiwakeKazeiCheckLevelKbn As String
		Get
			Return _ShiwakeKazeiCheckLevelKbn
		End Get
		Set(value As String)
			_ShiwakeKazeiCheckLevelKbn = value
		End Set
	End Property
#End Region

#Region "Private"
	''' <summary>
	''' Backing stores for the hidden properties above; they start at False and Nothing.
	''' </summary>
	Private _JigyobunruiType As Boolean
	Private _KazeiType As String
	Private _ShohizeiShoriHoho As String
	Private _ShiwakeKazeiCheckLevelKbn As String
#End Region

End Class
