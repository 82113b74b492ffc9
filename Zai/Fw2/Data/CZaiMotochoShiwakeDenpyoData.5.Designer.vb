Option Strict Off
Option Explicit On

Partial Public Class CZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteHyojiName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoNaibuID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoCode' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoHyojiName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonNaibuID' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteBumonName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteInputKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteInputKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteInputKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteZeiritsuKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteZeiritsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteZeiritsuKbnName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKazeiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteKazeiKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteSeikyuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteSeikyuKbnCode' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteSeikyuKbnName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'AiteHojoShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.AiteHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoKariKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotoKariKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKashiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoKashiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'MotoKashiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.MotoKashiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
