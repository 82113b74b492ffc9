Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits Global.System.Data.DataRow
        
        Public Property KingakuF10 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KingakuF10' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KingakuF10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenShori As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShoriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShoriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenShori As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShoriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenShori' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShoriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenSanshutsu As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenSanshutsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenSanshutsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenSanshutsu As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenSanshutsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenSanshutsu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenSanshutsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenKazeiKbn As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenKazeiKbn As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenKazeiKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenAnbunKbn1 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenAnbunKbn1 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenAnbunKbn1' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJoKenWariai1 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JoKenWariai1 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JoKenWariai1' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutsuKbnC As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShutsuKbnC As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnCColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ShutsuKbnC' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ShutsuKbnCColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenShohizei As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenShohizei As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenShohizei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenGyoshu As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenGyoshuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenGyoshuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenGyoshu As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenGyoshuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenGyoshu' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenGyoshuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenAnbunKbn2 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenAnbunKbn2 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenAnbunKbn2' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenAnbunKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJoKenWariai2 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JoKenWariai2 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JoKenWariai2' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JoKenWariai2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenKanniShohizei As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenKanniShohizei As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenKanniShohizei' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenKanniShiireZeigaku As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShiireZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenKanniShiireZeigaku As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShiireZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenKanniShiireZeigaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenKanniShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenHonsokuShiireZeigaku As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenHonsokuShiireZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenHonsokuShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenHonsokuShiireZeigaku As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenHonsokuShiireZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'JokenHonsokuShiireZeigak"& _ 
                            "u' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.JokenHonsokuShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoNo1 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoNo1 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoNo1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoShurui1 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoShurui1 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoShurui1' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoTeishutsubi1 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoTeishutsubi1 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoTeishutsubi1' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoKaishibi1 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoKaishibi1 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoKaishibi1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoNo2 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoNo2 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoNo2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoNo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoShurui2 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoShurui2 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoShurui2' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoShurui2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoTeishutsubi2 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoTeishutsubi2 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoTeishutsubi2' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoTeishutsubi2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoKaishibi2 As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoKaishibi2 As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'SankoKaishibi2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.SankoKaishibi2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
