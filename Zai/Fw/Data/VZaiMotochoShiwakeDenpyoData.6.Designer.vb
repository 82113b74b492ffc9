Option Strict Off
Option Explicit On

Partial Public Class VZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property MotoKashiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'MotoKashiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanTsukiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanTsukiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KessanTsukiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KessanTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKamokuHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKamokuHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiKamokuHojoCode' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuHojoCode' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariKamokuHojoCode' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiKamokuHojoCode' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'ZeikomiKingaku' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenTitle() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'FusenTitle' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'FusenText' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'FusenColorKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariKamokuCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KariHojoCode' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiKamokuCode' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'KashiHojoCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandaka() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'Zandaka' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSyubetsu() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Syubetsu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'Syubetsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.SyubetsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTukisuu() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TukisuuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TukisuuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tukisuu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TukisuuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'Tukisuu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.TukisuuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoYY() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'MotoYY' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoMMDD() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoMMDD() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'MotoMMDD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoMMDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NColorFlg() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ColorFlg() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'ColorFlg' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.ColorFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAnMatchKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AnMatchKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AnMatchKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AnMatchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPage() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Page() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'Page' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.PageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotochoSortKey() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotochoSortKeyColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotochoSortKeyColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
