''' <summary>
''' The menu offers the cash-flow jobs only to a client that uses cash flow (M_ZaiBasicInfo.CFShiyoKbn, page button
''' btnMenu8, 089 frmZaiFwMenu.4.vb:126) and, but for the period setting, has a calculation period kind
''' (KeisanKikankbn, frmZaiFwMenu.5.vb:376-510); the seeded client has neither, as a user would switch them.
''' Runs the body with cash flow on and the given kind (Nothing: left as it is), then puts both back.
''' </summary>
Friend Module CCfCashFlowOn

    Friend Sub Run(ByVal kind As String, ByVal body As Action)
        Dim settings As New List(Of Object()) From {New Object() {"M_ZaiBasicInfo", "CFShiyoKbn", True}}
        If kind IsNot Nothing Then settings.Add(New Object() {"M_ZaiBasicInfo", "KeisanKikankbn", kind})
        ClientSettings.Run(settings.ToArray(), body)
    End Sub

End Module
