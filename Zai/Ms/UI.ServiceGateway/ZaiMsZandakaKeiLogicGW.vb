' Six calculation calls that pass balance data objects and integer IDs or month counts to the
' inherited Invoke and return the cast result. They are ZandakaToHassei and HasseiToZandaka calls
' in both directions for the plain and Bumon data types, a KariKashi sum and a Sagaku check. Each
' method sends its arguments positionally under a string operation name.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiMsZandakaKeiLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' カリクラスのメソッド：借方貸方差額計算  
    ''' </summary>
    ''' <returns>ZaiMsZandakaKariKashiSumData</returns>
    Public Function KariKashiGokeiCalc(ByVal userContext As UserContextData, ByVal CZaiKamokuZandaka As CZaiKamokuZandakaData, ByVal tsukisu() As Integer) As ZaiMsZandakaKariKashiSumData()
        ' The result is cast to an array type, so if Invoke returns anything that is not that
        ' array type, CType throws InvalidCastException. tsukisu is sent as a whole array.
        Return CType(MyBase.Invoke(userContext, "KariKashiGokeiCalc", CZaiKamokuZandaka, tsukisu), ZaiMsZandakaKariKashiSumData())
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：残高の発生への振り替え  
    ''' </summary>
    ''' <returns>kamokuZandakaObj</returns>
    Public Function ZandakaToHasseiCalc(ByVal userContext As UserContextData, ByVal kamokuZandaka As CZaiKamokuZandakaData, ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Object, ByVal tsukisu As Integer) As CZaiKamokuZandakaData
        ' hojoNaibuID is typed Object, so Nothing or a boxed value can be sent. It sits between
        ' kamokuNaibuID and tsukisu.
        Return CType(MyBase.Invoke(userContext, "ZandakaToHasseiCalc", kamokuZandaka, kamokuNaibuID, hojoNaibuID, tsukisu), CZaiKamokuZandakaData)
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：部門残高の発生への振り替え  
    ''' </summary>
    ''' <returns>bumonZandakaObj</returns>
    Public Function BumonZandakaToHasseiCalc(ByVal userContext As UserContextData, ByVal bumonZandaka As CZaiBumonZandakaData, ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, ByVal tsukisu As Integer) As CZaiBumonZandakaData
        ' The Bumon variant sends bumonNaibuID before kamokuNaibuID and has no hojoNaibuID.
        Return CType(MyBase.Invoke(userContext, "BumonZandakaToHasseiCalc", bumonZandaka, bumonNaibuID, kamokuNaibuID, tsukisu), CZaiBumonZandakaData)
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：科目補助に多履歴差額無いかチェック  
    ''' </summary>
    ''' <returns>ZaiMsZandakaKamokuSagakuCheckErrorData</returns>
    Public Function CheckKamokuHojoSagaku(ByVal userContext As UserContextData, ByVal zaiKamokuZandaka As CZaiKamokuZandakaData, ByVal tsukisu() As Integer) As ZaiMsZandakaKamokuSagakuCheckErrorData
        ' It has the same argument shape as KariKashiGokeiCalc but returns a single error data
        ' object rather than an array.
        Return CType(MyBase.Invoke(userContext, "CheckKamokuHojoSagaku", zaiKamokuZandaka, tsukisu), ZaiMsZandakaKamokuSagakuCheckErrorData)
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：発生の残高への振り替え  
    ''' </summary>
    ''' <returns>kamokuZandakaObj</returns>
    Public Function HasseiToZandakaCalc(ByVal userContext As UserContextData, ByVal kamokuZandaka As CZaiKamokuZandakaData, ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Object, ByVal tsukisu As Integer, ByVal inputStyle As String) As CZaiKamokuZandakaData
        ' It mirrors ZandakaToHasseiCalc's arguments and adds inputStyle last, a string passed on
        ' unchecked.
        Return CType(MyBase.Invoke(userContext, "HasseiToZandakaCalc", kamokuZandaka, kamokuNaibuID, hojoNaibuID, tsukisu, inputStyle), CZaiKamokuZandakaData)
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：部門発生の残高への振り替え  
    ''' </summary>
    ''' <returns>bumonZandakaObj</returns>
    Public Function BumonHasseiToZandakaCalc(ByVal userContext As UserContextData, ByVal bumonZandaka As CZaiBumonZandakaData, ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, ByVal tsukisu As Integer, ByVal inputStyle As String) As CZaiBumonZandakaData
        ' It mirrors BumonZandakaToHasseiCalc's arguments with inputStyle appended last.
        Return CType(MyBase.Invoke(userContext, "BumonHasseiToZandakaCalc", bumonZandaka, bumonNaibuID, kamokuNaibuID, tsukisu, inputStyle), CZaiBumonZandakaData)
    End Function

End Class
