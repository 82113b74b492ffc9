Option Strict Off
Option Explicit On


Partial Public Class CZaiKeieiHitsuyoUriageMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiHitsuyoUriageMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki6() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki7() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki7' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki8() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki8' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki9' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki10' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki11' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageTsuki12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageTsuki12' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageTsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku5' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku6' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageKingaku7' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageKingaku8Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
