Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaExRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka1KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka1KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku2KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku2KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku2KessanNashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka2KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka2KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku3KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku3KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku3KessanNashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka3KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka3KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka3KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka3KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka3KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka3KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku4KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku4KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku4KessanNashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka4KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka4KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka4KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka4KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku5KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku5KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku5KessanNashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka5KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka5KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka5KessanNashi' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka5KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku6KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku6KessanNashi'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku6KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku6KessanNashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku6KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
