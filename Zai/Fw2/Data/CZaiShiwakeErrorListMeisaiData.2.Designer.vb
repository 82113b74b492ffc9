Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeErrorListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeErrorListMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShiwakeErrorListMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShiwakeErrorListMeisaiData = New CZaiShiwakeErrorListMeisaiData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = Global.System.Xml.Schema.XmlSchema.Namespace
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
            attribute2.FixedValue = "C_ZaiShiwakeErrorListMeisaiDataTable"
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
    Partial Public Class C_ZaiShiwakeErrorListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShiwakeErrorListMeisai As C_ZaiShiwakeErrorListMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShiwakeErrorListMeisai = CType(Me.Table,C_ZaiShiwakeErrorListMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchPatternSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.SearchPatternSerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.SearchPatternSerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchPatternSerialNumber() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.SearchPatternSerialNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'SearchPatternSerialNumber' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.SearchPatternSerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.GyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoKbn() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.GyoKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'GyoKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.GyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.ShiwakeSerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.ShiwakeSerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeSerialNumber() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.ShiwakeSerialNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'ShiwakeSerialNumber' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.ShiwakeSerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.TsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.TsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.TsukiColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'Tsuki' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.TsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHi() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.HiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.HiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hi() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.HiColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'Hi' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.HiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonHyojiName() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonHyojiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariBumonHyojiName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonHyojiName() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonHyojiNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiBumonHyojiName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.SerialNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SerialNumber() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.SerialNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'SerialNumber' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.SerialNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.DeleteKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DeleteKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.DeleteKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'DeleteKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.DeleteKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KessanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KessanKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KessanKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KessanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.NaibuTorihikiKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'NaibuTorihikiKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.InputSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InputSortNumber() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.InputSortNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'InputSortNumber' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumber() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoNumberColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'DenpyoNumber' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'DenpyoDate' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKamokuNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuID() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariHojoNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonNaibuID() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariBumonNaibuID' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKingaku() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKingaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHasseigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHasseigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariHasseigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
