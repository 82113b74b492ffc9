Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShiwakeSearchKekkaInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeSearchKekkaInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'IsZeigakuOverWrite' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'IsZeigakuDenpyoOmit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsZeinukiSeparation() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeinukiSeparationColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsZeinukiSeparation() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeinukiSeparationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'IsZeinukiSeparation' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSerchCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSerchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSerchCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSerchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariSerchCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSerchCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSerchCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSerchCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSerchCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSerchCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSerchCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariHojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariBumonCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariBumonName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariInputKbnName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariInputKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName3() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariInputKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName1() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKazeiKbnName1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KariKazeiKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
