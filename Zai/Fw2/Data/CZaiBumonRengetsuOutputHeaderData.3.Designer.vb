Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiBumonRengetsuOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonRengetsuOutputHeaderRow
        Inherits Global.System.Data.DataRow
        
        Public Property FromJigyoNendoYY As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'FromJigyoNendoYY' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoMM As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoMM As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'FromJigyoNendoMM' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromJigyoNendoDD As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromJigyoNendoDD As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'FromJigyoNendoDD' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.FromJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuGengo As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuGengo As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuGengoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'TeishutsuGengo' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuNen As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuNenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'TeishutsuNen' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuTsuki As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'TeishutsuTsuki' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisseki As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.JissekiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.JissekiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Jisseki As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.JissekiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Jisseki' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.JissekiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHaifuGakuKbn As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.HaifuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuGakuKbn As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.HaifuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'HaifuGakuKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.HaifuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoGGG As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoGGGColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoGGG As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoGGGColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'ToJigyoNendoGGG' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoYY As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'ToJigyoNendoYY' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoMM As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'ToJigyoNendoMM' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToJigyoNendoDD As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'ToJigyoNendoDD' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era1 As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era1' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen1 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen1' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki1 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki1' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era2 As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era2' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen2 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen2' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki2 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki2' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era3 As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era3' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen3 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen3' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki3 As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki3' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era4 As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era4' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen4 As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
