Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class CZaiRengetsuSonnekiOutputHeaderData
    Inherits DataSet
    
    Partial Public Class C_ZaiRengetsuSonnekiOutputHeaderRow
        Inherits DataRow
        
        '<summary>
        'ToJigyoNendoGGG のデータを取得または設定します。
        '</summary>
        Public Property ToJigyoNendoGGG() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoGGGColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'ToJigyoNendoGGG' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoGGGColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'ToJigyoNendoYY のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoYY() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'ToJigyoNendoYY のデータを取得または設定します。
        '</summary>
        Public Property ToJigyoNendoYY() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoYYColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'ToJigyoNendoYY' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoYYColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'ToJigyoNendoMM のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoMM() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'ToJigyoNendoMM のデータを取得または設定します。
        '</summary>
        Public Property ToJigyoNendoMM() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoMMColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'ToJigyoNendoMM' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoMMColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'ToJigyoNendoDD のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToJigyoNendoDD() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'ToJigyoNendoDD のデータを取得または設定します。
        '</summary>
        Public Property ToJigyoNendoDD() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoDDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'ToJigyoNendoDD' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.ToJigyoNendoDDColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'TeishutsuGengo のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuGengo() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuGengoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'TeishutsuGengo のデータを取得または設定します。
        '</summary>
        Public Property TeishutsuGengo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuGengoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'TeishutsuGengo' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuGengoColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'TeishutsuNen のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuNen() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuNenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'TeishutsuNen のデータを取得または設定します。
        '</summary>
        Public Property TeishutsuNen() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuNenColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'TeishutsuNen' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuNenColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'TeishutsuTsuki のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'TeishutsuTsuki のデータを取得または設定します。
        '</summary>
        Public Property TeishutsuTsuki() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuTsukiColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'TeishutsuTsuki' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TeishutsuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsukisu のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukisu() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsukisu のデータを取得または設定します。
        '</summary>
        Public Property Tsukisu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TsukisuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsukisu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.TsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era1 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era1 のデータを取得または設定します。
        '</summary>
        Public Property Era1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era1' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation1 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAbbreviation1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation1 のデータを取得または設定します。
        '</summary>
        Public Property Abbreviation1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen1 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen1 のデータを取得または設定します。
        '</summary>
        Public Property Nen1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsuki1 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsuki1 のデータを取得または設定します。
        '</summary>
        Public Property Tsuki1() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki1Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki1' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki1Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era2 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era2 のデータを取得または設定します。
        '</summary>
        Public Property Era2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era2' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation2 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAbbreviation2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation2 のデータを取得または設定します。
        '</summary>
        Public Property Abbreviation2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen2 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen2 のデータを取得または設定します。
        '</summary>
        Public Property Nen2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsuki2 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsuki2 のデータを取得または設定します。
        '</summary>
        Public Property Tsuki2() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki2' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki2Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era3 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era3 のデータを取得または設定します。
        '</summary>
        Public Property Era3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era3' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation3 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAbbreviation3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation3 のデータを取得または設定します。
        '</summary>
        Public Property Abbreviation3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen3 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen3 のデータを取得または設定します。
        '</summary>
        Public Property Nen3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Nen3' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsuki3 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Tsuki3 のデータを取得または設定します。
        '</summary>
        Public Property Tsuki3() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki3Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Tsuki3' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Tsuki3Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era4 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Era4 のデータを取得または設定します。
        '</summary>
        Public Property Era4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Era4' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Era4Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation4 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAbbreviation4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation4Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Abbreviation4 のデータを取得または設定します。
        '</summary>
        Public Property Abbreviation4() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiRengetsuSonnekiOutputHeader' にある列 'Abbreviation4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Abbreviation4Column.ColumnName) = value
            End Set
        End Property
        
        '<summary>
        'Nen4 のデータを取得または設定します。
        '</summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen4() As Object
            Get
                Return Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiRengetsuSonnekiOutputHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
