Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiGokeiKamokuZandakaExRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka6KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka6KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka6KessanNashi' の値は " & _
                            "DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka6KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku7KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku7KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku7KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku7KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka7KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka7KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka7KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka7KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KarikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku8KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KashikataHasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku8KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property HasseiGaku8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku8KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka8KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property Zandaka8KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka8KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka8KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KarikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku9KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KashikataHasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku9KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property HasseiGaku9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku9KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka9KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property Zandaka9KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka9KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka9KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KarikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku10KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KashikataHasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku10KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property HasseiGaku10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku10KessanNashi' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZandaka10KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property Zandaka10KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'Zandaka10KessanNashi' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.Zandaka10KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKarikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KarikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku11KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKashikataHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property KashikataHasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku11KessanNashi' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHasseiGaku11KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


        Public Property HasseiGaku11KessanNashi() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11KessanNashiColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku11KessanNashi' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku11KessanNashiColumn.ColumnName) = value
            End Set
        End Property


    End Class

End Class
