Partial Public Class ZaiInvoiceTokureiInfoData

    Partial Public Class M_ZaiInvoiceTokureiInfoRow

        ''' <summary>
        ''' The journal screens name the special-case number (the "+n" code typed in the extended
        ''' description and shown as "n:name" in the combos) in several ways; each of these reads
        ''' the row's Renban.
        ''' </summary>
        Public ReadOnly Property TokureiNo() As Integer
            Get
                Return Me.Renban
            End Get
        End Property

        ''' <summary>
        ''' As text: the transfer slip (Option Strict On) compares it with the typed code less its "+".
        ''' </summary>
        Public ReadOnly Property TokureiID() As String
            Get
                Return Me.Renban.ToString()
            End Get
        End Property

        Public ReadOnly Property Tokureibango() As Integer
            Get
                Return Me.Renban
            End Get
        End Property

        Public ReadOnly Property TSNumber() As Integer
            Get
                Return Me.Renban
            End Get
        End Property

        Public ReadOnly Property TokureiNaibuID() As Integer
            Get
                Return Me.Renban
            End Get
        End Property

        Public ReadOnly Property SeikyuKbn() As Integer
            Get
                Return Me.Renban
            End Get
        End Property

        ''' <summary>
        ''' The "+n" code typed in the extended description for this special case (the Ms journal
        ''' dictionary compares the typed code with it).
        ''' </summary>
        Public ReadOnly Property TorihikisakiCode() As String
            Get
                Return "+" & Me.Renban.ToString()
            End Get
        End Property

        ''' <summary>
        ''' The special-case name under the names the Ms screens use: the account master stores the
        ''' name (TokureiCode), and the journal dictionary searches by the text typed (KensakuName).
        ''' </summary>
        Public ReadOnly Property TokureiCode() As String
            Get
                Return Me.TokureiName
            End Get
        End Property

        Public ReadOnly Property KensakuName() As String
            Get
                Return Me.TokureiName
            End Get
        End Property

    End Class

End Class
