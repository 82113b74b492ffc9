' Gateway for ZaiKanjoKamokuGenponData lookups scoped by KamokuTaikeiNaibuID. It can fetch the
' whole set, or narrow it by KamokuCode, internal ID, ShiyoKbn or YosoShikibetsuID. It also has a
' separate ZaiYosoShikibetsuData lookup. Every call passes its arguments to Invoke in declaration
' order and casts the result.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Marks the class with ClassVersionAttribute carrying the version string 1.8.0.
''' </summary>
<ClassVersionAttribute("1.8.0")>
Public Class ZaiFwGenponKanjoKamokuLogicGW
    Inherits ServiceGatewayBase

	Public Function GetGenponKanjoKamoku(
		ByVal UserContext As UserContextData,
		ByVal KamokuTaikeiNaibuID As Integer
	) As ZaiKanjoKamokuGenponData

		' 証憑口座ナビ仮払消費税 AddStart 2025/07/28
		Return CType(Invoke(UserContext, "GetGenponKanjoKamoku", KamokuTaikeiNaibuID),
					ZaiKanjoKamokuGenponData)
		' 証憑口座ナビ仮払消費税 AddEnd 2025/07/28

	End Function

	Public Function GetGenponKamokuDataByKamokuCode(
		 ByVal UserContext As UserContextData,
		 ByVal KamokuTaikeiNaibuID As Integer,
		 ByVal KamokuCode As Integer
	 ) As ZaiKanjoKamokuGenponData

		' KamokuTaikeiNaibuID goes first and KamokuCode second. Both are Integer, so swapping them
		' still compiles but sends each value in the other's position.
		Return CType(Invoke(UserContext, "GetGenponKamokuDataByKamokuCode", KamokuTaikeiNaibuID, KamokuCode),
						ZaiKanjoKamokuGenponData)

	End Function

	Public Function GetGenponKamokuDataByNaibuID(
	   ByVal UserContext As UserContextData,
	   ByVal KamokuTaikeiNaibuID As Integer,
	   ByVal KamokuNaibuID As Integer
   ) As ZaiKanjoKamokuGenponData

		' Same ordering rule as GetGenponKamokuDataByKamokuCode, with two Integer arguments the
		' compiler cannot tell apart.
		Return CType(Invoke(UserContext, "GetGenponKamokuDataByNaibuID", KamokuTaikeiNaibuID, KamokuNaibuID),
						ZaiKanjoKamokuGenponData)

	End Function

	''' <summary>
	''' Sends ShiyoKbn as an Integer after KamokuTaikeiNaibuID, in that order.
	''' </summary>
	Public Function GetGenponKamokuDataByShiyoKbn(
	ByVal UserContext As UserContextData,
	ByVal KamokuTaikeiNaibuID As Integer,
	ByVal ShiyoKbn As Integer
) As ZaiKanjoKamokuGenponData

		' 証憑口座ナビ仮払消費税 AddStart 2025/07/28
		Return CType(Invoke(UserContext, "GetGenponKamokuDataByShiyoKbn", KamokuTaikeiNaibuID, ShiyoKbn),
					ZaiKanjoKamokuGenponData)
		' 証憑口座ナビ仮払消費税 AddEnd 2025/07/28

	End Function
	''' <summary>
	''' Does not take KamokuTaikeiNaibuID. Only the ID string is forwarded.
	''' </summary>
	Public Function GetYosoShikibetsuData(
		ByVal UserContext As UserContextData,
		ByVal YosoShikibetsuID As String
	) As ZaiYosoShikibetsuData

		Return CType(Invoke(UserContext, "GetYosoShikibetsuData", YosoShikibetsuID),
						 ZaiYosoShikibetsuData)

	End Function

	Public Function GetGenponKamokuDataByYosoShikibetsuID(
		 ByVal UserContext As UserContextData,
		 ByVal KamokuTaikeiNaibuID As Integer,
		 ByVal YosoShikibetsuID As String
	 ) As ZaiKanjoKamokuGenponData

		' The selector here is a String, so the compiler catches a swap with the Integer
		' KamokuTaikeiNaibuID.
		Return CType(Invoke(UserContext, "GetGenponKamokuDataByYosoShikibetsuID", KamokuTaikeiNaibuID, YosoShikibetsuID),
						ZaiKanjoKamokuGenponData)

	End Function

End Class
