' Reads and updates which months of journal data are fixed (確定) or released for the
' extraction-date screen. Each method creates its own ZaiSpShiwakeKakuteiTsukiResultDac, so calls
' share no state. GetData loads the screen, GetShiwakeDenpyoTemp returns the months of temporary
' voucher data within the given periods, and SetData saves the screen's result.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕訳データ抽出日-確定（解除）処理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpShiwakeKakuteiTsukiBusinessLogic
	Inherits BusinessLogicBase

	''' <summary>
	''' 仕訳データ抽出日-確定（解除）取得処理
	''' </summary>
	''' <param name="userContext">ユーザコンテキスト</param>
	''' <returns>ZaiSpShiwakeKakuteiTsukiResultData</returns>
	''' <remarks></remarks>
	Public Function GetData(ByVal userContext As UserContextData) As ZaiSpShiwakeKakuteiTsukiResultData
		Dim dac As New ZaiSpShiwakeKakuteiTsukiResultDac

		Return dac.SelectData(userContext)
	End Function

	''' <summary>
	'''  仕訳伝票一時情報取得処理
	''' </summary>
	''' <param name="userContext">ユーザコンテキスト</param>
	''' <returns>仕訳伝票一時情報の月</returns>
	''' <remarks></remarks>
	Public Function GetShiwakeDenpyoTemp(ByVal userContext As UserContextData, _
                                               ByVal kikanFrom() As Date, ByVal kikanTo() As Date) As Integer()
           Dim dac As New ZaiSpShiwakeKakuteiTsukiResultDac

           Dim tsuki() As Integer

           ' kikanFrom and kikanTo are passed as parallel arrays with no check here. The month
           ' array comes back as the data access object returns it, Nothing included.
           tsuki = dac.SelectShiwakeDenpyoTemp(userContext, kikanFrom, kikanTo)

           Return tsuki

       End Function

       ''' <summary>
       ''' 仕訳データ抽出日確定（解除）処理
       ''' </summary>
	''' <param name="userContext">ユーザコンテキスト</param>
       ''' <param name="resultData">ZaiSpShiwakeKakuteiTsukiResultData</param>
       ''' <remarks></remarks>
       Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpShiwakeKakuteiTsukiResultData)
           Dim dac As New ZaiSpShiwakeKakuteiTsukiResultDac

           dac.UpdateData(userContext, resultData)

       End Sub

   End Class
