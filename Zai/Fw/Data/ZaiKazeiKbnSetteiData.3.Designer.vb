Option Strict Off
Option Explicit On

Partial Public Class ZaiKazeiKbnSetteiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKazeiKbnSetteiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiKazeiKbnSetteiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiKazeiKbnSetteiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiKazeiKbnSetteiRowDeleting(Me, New M_ZaiKazeiKbnSetteiRowChangeEvent(CType(e.Row,M_ZaiKazeiKbnSetteiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiKazeiKbnSetteiRow(ByVal row As M_ZaiKazeiKbnSetteiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiKazeiKbnSetteiData = New ZaiKazeiKbnSetteiData()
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
            attribute2.FixedValue = "M_ZaiKazeiKbnSetteiDataTable"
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
    Partial Public Class M_ZaiKazeiKbnSetteiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiKazeiKbnSettei As M_ZaiKazeiKbnSetteiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiKazeiKbnSettei = CType(Me.Table,M_ZaiKazeiKbnSetteiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKariYoso1() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariYoso1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariYoso1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKariYoso1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariYoso1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariYoso1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKariShikibetsuKbn1() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariShikibetsuKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariShikibetsuKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKariShikibetsuKbn1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariShikibetsuKbn1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKariShikibetsuKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKashiYoso1() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiYoso1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiYoso1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKashiYoso1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiYoso1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiYoso1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKashiShikibetsuKbn1() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiShikibetsuKbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiShikibetsuKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKashiShikibetsuKbn1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiShikibetsuKbn1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.SearchKashiShikibetsuKbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariDefaultKazeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariDefaultKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariDefaultKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariDefaultKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKazeiKbnSettei.KariDefaultKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariDefaultKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariDefaultKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiDefaultKazeiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KashiDefaultKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiDefaultKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiDefaultKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiKazeiKbnSettei.KashiDefaultKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KashiDefaultKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KashiDefaultKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn0() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn0Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn0Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn0() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn0Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn0' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn0Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn10() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn10() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn11() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn11() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn12() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn13() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn13() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn14() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn14() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn15() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn15() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn16() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn16() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn20() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn20() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn21() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn21() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn22() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn22() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn23() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn23Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn23() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKazeiKbnSettei' にある列 'KariKazeiKbn23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn24() As Object
            Get
                Return Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKazeiKbnSettei.KariKazeiKbn24Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
