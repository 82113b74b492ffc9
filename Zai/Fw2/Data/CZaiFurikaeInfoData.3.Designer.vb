Option Strict Off
Option Explicit On

Partial Public Class CZaiFurikaeInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiFurikaeInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KariHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KariBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariBumonNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariShohizeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariShohizeiTorihikiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariShohizeiTorihikiKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariShohizeiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariShohizeiKingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiFurikaeInfo.KariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTekiyo() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariTekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariTekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariKakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKakuninMarkName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariKakuninMarkNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariKakuninMarkName' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariKakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariFusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariFusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariFusenColorKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariFusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariFusenColorKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariFusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariTokureiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariTokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariTokureiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KariTokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariTokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariTokureiNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
