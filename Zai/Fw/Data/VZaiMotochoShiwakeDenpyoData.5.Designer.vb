Option Strict Off
Option Explicit On

Partial Public Class VZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiZeiritsu() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiZeiritsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiZeiritsuKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiKazeiKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKazeiKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiKazeiKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiSeikyuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiSeikyuKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKariKashiFlg() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKariKashiFlg() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName))
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiKariKashiFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiHojoShiyoKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiJodanInputKazeiKbnName' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'JiGedanZeiritsuKbnName' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuNaibuID' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteHyojiName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoHyojiName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoHyojiName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonCode() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonName() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoShiyoKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKariKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoKariKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiMotochoShiwakeDenpyo' にある列 'MotoKariKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKashiKingaku() As Object
            Get
                Return Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
