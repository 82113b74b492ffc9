Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KokuzeiHiKazeiKamotsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiHiKazeiKamotsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'KokuzeiHiKazeiKamotsu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiHiKazeiKamotsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokuzeiKazeiHiKazeiKamotsu() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiHiKazeiKamotsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiHiKazeiKamotsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KokuzeiKazeiHiKazeiKamotsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiHiKazeiKamotsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'KokuzeiKazeiHiKazeiKamotsu' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.KokuzeiKazeiHiKazeiKamotsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazeiTokushi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazeiTokushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShiharaiTaikagakuKazeiToku"& _ 
                            "shi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiTokushi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiTokushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiTokushi' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuHiKazeiTokushi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuHiKazeiTokushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShiharaiTaikagakuHiKazeiTok"& _ 
                            "ushi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiTokushi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazeiTokushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiTokushi"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazeiHiKazeiTokushi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazeiHiKazeiTokushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShiharaiTaikagakuKazeiHiKaz"& _ 
                            "eiTokushi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKazeiTokushi() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKazeiTokushi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKazeiToku"& _ 
                            "shi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazeiTokuhen() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokuhenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazeiTokuhen() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokuhenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShiharaiTaikagakuKazeiTokuh"& _ 
                            "en' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiTokuhen() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokuhenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiTokuhen() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokuhenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiTokuhen' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuHiKazeiTokuhen() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokuhenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuHiKazeiTokuhen() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokuhenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShiharaiTaikagakuHiKazeiToku"& _ 
                            "hen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuHiKazeiTokuhen() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokuhenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuHiKazeiTokuhen() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokuhenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuHiKazeiTokuhen' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiTaikagakuKazeiHiKazeiTokuhen() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokuhenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiTaikagakuKazeiHiKazeiTokuhen() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokuhenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShiharaiTaikagakuKazeiHiKaz"& _ 
                            "eiTokuhen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeigakuKazeiHiKazeiTokuhen() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokuhenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeigakuKazeiHiKazeiTokuhen() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokuhenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeigakuKazeiHiKazeiToku"& _ 
                            "hen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeigakuKazeiHiKazeiTokuhenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiKazeiKojo80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiKazeiKojo80"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiTorihikiKazeiKojo80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeikomiTorihikiKazeiKojo80"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKazeiKojo80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ShohizeiKazeiKojo80' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ShohizeiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeinukiTorihikiHiKaazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeinukiTorihikiHiKaazeiKojo80() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo80Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanShiireKamotsuOutputGokei' にある列 'ZeinukiTorihikiHiKaazeiKojo"& _ 
                            "80' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeinukiTorihikiHiKaazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiTorihikiHiKazeiKojo80() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo80Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanShiireKamotsuOutputGokei.ZeikomiTorihikiHiKazeiKojo80Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
