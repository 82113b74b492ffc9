Option Strict Off
Option Explicit On

Partial Public Class CZaiChoboInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiChoboInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property ChoboInputKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoboSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoboSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ChoboSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.ChoboSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.AiteKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.AiteHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.AiteBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.AiteKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteInputKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'AiteSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.AiteSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNyukinKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.NyukinKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.NyukinKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NyukinKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiChoboInfo.NyukinKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'NyukinKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiChoboInfo.NyukinKingakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
