Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 残高更新結果クラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2AppointZandakaResultData
    Inherits ResultData

    ''' <summary>残高</summary>
    Public Property AppointmentZandaka As Decimal

    ''' <summary>処理結果</summary>
    Public Property ShoriKekka As Boolean

End Class
