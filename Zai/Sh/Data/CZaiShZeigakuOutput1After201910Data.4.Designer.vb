Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShZeigakuOutput1After201910Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1After201910DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput1After201910Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShZeigakuOutput1After201910Row() As C_ZaiShZeigakuOutput1After201910Row
            Return CType(Me.NewRow,C_ZaiShZeigakuOutput1After201910Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShZeigakuOutput1After201910Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShZeigakuOutput1After201910Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShZeigakuOutput1After201910RowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput1After201910RowChanged(Me, New C_ZaiShZeigakuOutput1After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput1After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShZeigakuOutput1After201910RowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput1After201910RowChanging(Me, New C_ZaiShZeigakuOutput1After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput1After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShZeigakuOutput1After201910RowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput1After201910RowDeleted(Me, New C_ZaiShZeigakuOutput1After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput1After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShZeigakuOutput1After201910RowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShZeigakuOutput1After201910RowDeleting(Me, New C_ZaiShZeigakuOutput1After201910RowChangeEvent(CType(e.Row,C_ZaiShZeigakuOutput1After201910Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShZeigakuOutput1After201910Row(ByVal row As C_ZaiShZeigakuOutput1After201910Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShZeigakuOutput1After201910Data = New CZaiShZeigakuOutput1After201910Data()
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
            attribute2.FixedValue = "C_ZaiShZeigakuOutput1After201910DataTable"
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
    Partial Public Class C_ZaiShZeigakuOutput1After201910Row
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShZeigakuOutput1After201910 As C_ZaiShZeigakuOutput1After201910DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShZeigakuOutput1After201910 = CType(Me.Table,C_ZaiShZeigakuOutput1After201910DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbn() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KazeiKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'KazeiKbnName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanEra() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanEraColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'FromKazeiKikanEra' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanYY() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanYYColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'FromKazeiKikanYY' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanMM() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanMMColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'FromKazeiKikanMM' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanDD() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanDDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'FromKazeiKikanDD' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanEra() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanEraColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ToKazeiKikanEra' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanYY() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanYYColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ToKazeiKikanYY' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanMM() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanMMColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ToKazeiKikanMM' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanDD() As Integer
            Get
                Try 
                    Return CType(NullReplace.NInt(Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanDDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'ToKazeiKikanDD' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisseki1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jisseki1() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisseki2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jisseki2() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisseki3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jisseki3() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisseki4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jisseki4() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJisseki5() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Jisseki5() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1After201910' にある列 'Jisseki5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1After201910.Jisseki5Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
