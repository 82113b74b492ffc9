Option Strict Off
Option Explicit On

Partial Public Class CZaiKeieiUriageKeikakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiUriageKeikakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku8' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku9' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku12' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku1' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku2' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku3' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku4' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku5' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku6' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku7' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku8' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku9' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku10' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku11' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRuikeiKingaku12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RuikeiKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'RuikeiKingaku12' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHeikinUriage() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.HeikinUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.HeikinUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HeikinUriage() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.HeikinUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'HeikinUriage' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.HeikinUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMokuhyoGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMokuhyoGakuNull()
            Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRuikeiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRuikeiGakuNull()
            Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.RuikeiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTasseiritsuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TasseiritsuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTasseiritsuNull()
            Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TasseiritsuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMokuhyoUriageNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoUriageColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMokuhyoUriageNull()
            Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MokuhyoUriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMikomigakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MikomigakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMikomigakuNull()
            Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.MikomigakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUriageEra1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra1Column.ColumnName)
        End Function
        
    End Class
    
End Class
