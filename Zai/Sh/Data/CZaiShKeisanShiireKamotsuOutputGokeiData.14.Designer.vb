Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property ShohizeigakuHiKazeiHenkan70 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiHenkan70' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKazeiHenkan70 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan70Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKazeiHenkan70 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan70Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKazeiHenkan70' の値" & _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiHenkan70Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiKojo50' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiTorihikiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiKojo50' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiKojo50' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiHiKaazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiHiKaazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiHiKaazeiKojo50"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiTorihikiHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiHiKazeiKojo50"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiHiKazeiKojo50' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHiKaazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHiKaazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHiKaazei"& _ 
                            "Kojo50' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiTorihikiKazeiHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiHiKazeiK"& _ 
                            "ojo50' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiHiKazeiKojo50' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiKojo50' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuHiKazeiKojo50"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingakuKazeiHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingakuKazeiHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiKingakuKazeiHiKazeiKo"& _ 
                            "jo50' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShohizeigakuKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiKojo50' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazeiKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiKojo50' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NShohizeigakuKazeiHiKaKojo50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKaKojo50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKaKojo50"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKaKojo50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiHenkan50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan50Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiHenkan50 As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan50Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiHenkan50"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiHenkan50Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NZeikomiTorihikiKazeiHenkan50 As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan50Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiHenkan50Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
