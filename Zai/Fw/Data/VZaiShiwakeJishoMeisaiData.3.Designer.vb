Partial Public Class VZaiShiwakeJishoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeJishoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Overloads Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeJishoMeisai.KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property ShohizeiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'ShohizeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property Tekiyo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.TokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property TokureiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'IsZeigakuOverWrite' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'IsZeigakuDenpyoOmit' の値は DBNull" &  _
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoiceNumber() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.InvoiceNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.InvoiceNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property InvoiceNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.InvoiceNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'InvoiceNumber' の値は DBNull で" &  _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.InvoiceNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableV_ZaiShiwakeJishoMeisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'LastUpdateUserID' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'LastUpdateTime' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKamokuCode' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariKamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKamokuCodeChar' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKamokuName' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariHojoShiyoKbn' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariHojoCode' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariHojoName' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariBumonCode' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariBumonName' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Overloads Property KariInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariInputKbnName1' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
