Partial Public Class CZaiTannitsuInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiTannitsuInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbnName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NKashiZeiritsuKbnName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiZeiritsuKbnName = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NKashiKazeiKbnName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiKazeiKbnName = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me.NKashiSeikyuKbnCode)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiSeikyuKbnCode = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NKashiSeikyuKbnName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiSeikyuKbnName = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHasseigaku() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHasseigaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKashiHasseigaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiHasseigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiHasseigaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariUkeShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKariUkeShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKariUkeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariUkeShohizei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKashiKariUkeShohizei)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKariUkeShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiKariUkeShohizei = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKariBaraiShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KashiKariBaraiShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KashiKariBaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKariBaraiShohizei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKashiKariBaraiShohizei)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KashiKariBaraiShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKashiKariBaraiShohizei = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiTorihikiKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NShohizeiTorihikiKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'ShohizeiTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NShohizeiTorihikiKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKingaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NShohizeiKingaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'ShohizeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NShohizeiKingaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kingaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me.NKingaku)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKingaku = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tekiyo() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NTekiyo)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NTekiyo = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me.NKakuninMarkNaibuID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KakuninMarkNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKakuninMarkNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NKakuninMarkName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KakuninMarkName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKakuninMarkName = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ActionKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NActionKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NActionKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.FusenDeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.FusenDeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenDeleteKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me.NFusenDeleteKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'FusenDeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFusenDeleteKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.FusenTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenTitle() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NFusenTitle)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'FusenTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFusenTitle = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NFusenText)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'FusenText' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFusenText = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NFusenColorKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'FusenColorKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFusenColorKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.InputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputStyleKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NInputStyleKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'InputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NInputStyleKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.ModeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ModeKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NModeKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'ModeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NModeKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSakuseiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.SakuseiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.SakuseiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SakuseiKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NSakuseiKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'SakuseiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NSakuseiKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoshinKbn() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.KoshinKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.KoshinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoshinKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me.NKoshinKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiTannitsuInfo' にある列 'KoshinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NKoshinKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiTannitsuInfo.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiTannitsuInfo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
