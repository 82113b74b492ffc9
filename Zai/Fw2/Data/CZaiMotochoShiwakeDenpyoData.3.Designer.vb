Partial Public Class CZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiMotochoShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiMotochoShiwakeDenpyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiMotochoShiwakeDenpyoData = New CZaiMotochoShiwakeDenpyoData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "C_ZaiMotochoShiwakeDenpyoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiMotochoShiwakeDenpyoRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiMotochoShiwakeDenpyo As C_ZaiMotochoShiwakeDenpyoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiMotochoShiwakeDenpyo = CType(Me.Table,C_ZaiMotochoShiwakeDenpyoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'JimushoID' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'NaibuID' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'SerialNumber' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'DeleteKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KessanKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'NaibuTorihikiKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputSortNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'InputSortNumber' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'DenpyoNumber' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'DenpyoDate' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariKamokuNaibuID' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariHojoNaibuID' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariBumonNaibuID' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariKingaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariInputKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariZeiritsuKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariKazeiKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KariSeikyuKbn' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoShiwakeDenpyo' にある列 'KashiKamokuNaibuID' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoShiwakeDenpyo.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
