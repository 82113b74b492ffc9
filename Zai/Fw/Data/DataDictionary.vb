Namespace DataDictionary

    ''' <summary>
    ''' The original-account kind passed as GenponKamokuTaikeiNaibuID to
    ''' ZaiFwKamokuTaikeiLogicGW.GetChohyoMishiyoKamokuCheckData: Kari0 = 0, the client's own accounts
    ''' (not an original account system).
    ''' </summary>
    Public Enum Pcd001kamokuUnuseKbn As Integer
        Kari0 = 0
    End Enum

End Namespace
