Partial Public Class CZaiFurikaeInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiFurikaeInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariIsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariIsZeigakuOverWrite' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariIsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KariIsZeigakuDenpyoOmit' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KariIsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiTanitsuUIKanriID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiTanitsuUIKanriIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiTanitsuUIKanriIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiTanitsuUIKanriID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiTanitsuUIKanriIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiTanitsuUIKanriID' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiTanitsuUIKanriIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiDeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiDeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiDeleteKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiFurikaeInfo.KashiDeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiDeleteKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiDeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiInputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiInputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputSortNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiInputSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiInputSortNumber' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiInputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiKamokuNaibuID' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiHojoNaibuID' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiBumonNaibuID' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiKamokuCode' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiHojoCode' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiBumonCode' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiInputKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiZeiritsuKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiKazeiKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiSeikyuKbnCode' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiSeikyuKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiKamokuName' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiHojoName' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiInputKbnName' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiZeiritsuKbnName' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiKazeiKbnName' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiFurikaeInfo' にある列 'KashiSeikyuKbnName' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiFurikaeInfo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
