''' <summary>
''' CF残高（M_ZaiCFZandaka・M_ZaiCFZaimuZandaka）の期区分。
''' 1 が当期、2 が前期、3 が前々期（ZaiCfCfKamokuDac.SelectInfoCfZandaka と ZaiTransferLogic の期区分に同じ）。
''' </summary>
Friend Module ZaiCfKikbn

    ''' <summary>当期</summary>
    Public Const Zai_Kikbn_TD As Integer = 1
    ''' <summary>前期</summary>
    Public Const Zai_Kikbn_ZD As Integer = 2
    ''' <summary>前々期</summary>
    Public Const Zai_Kikbn_ZZD As Integer = 3

End Module
