Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiMotochoResultData
    Inherits Global.System.Data.DataSet
    Partial Public Class C_ZaiMotochoResultRow
        Inherits Global.System.Data.DataRow
        
        Public Property JiBumonNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.JiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiInputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiInputKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiZeiritsuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.JiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiZeiritsuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKazeiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKazeiKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiSeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiSeikyuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKariKashiFlg() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKariKashiFlgColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKariKashiFlgColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKariKashiFlg() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiKariKashiFlgColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKariKashiFlg' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKariKashiFlgColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.JiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiJodanInputKazeiKbnName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiGedanZeiritsuKbnName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.AiteKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.AiteHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteHojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
