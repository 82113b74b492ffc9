Partial Public Class CZaiGokeiKamokuZandakaExData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaExDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiGokeiKamokuZandakaExRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiGokeiKamokuZandakaExRow() As C_ZaiGokeiKamokuZandakaExRow
            Return CType(Me.NewRow,C_ZaiGokeiKamokuZandakaExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiGokeiKamokuZandakaExRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiGokeiKamokuZandakaExRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiGokeiKamokuZandakaExRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokeiKamokuZandakaExRowChanged(Me, New C_ZaiGokeiKamokuZandakaExRowChangeEvent(CType(e.Row,C_ZaiGokeiKamokuZandakaExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiGokeiKamokuZandakaExRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokeiKamokuZandakaExRowChanging(Me, New C_ZaiGokeiKamokuZandakaExRowChangeEvent(CType(e.Row,C_ZaiGokeiKamokuZandakaExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiGokeiKamokuZandakaExRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokeiKamokuZandakaExRowDeleted(Me, New C_ZaiGokeiKamokuZandakaExRowChangeEvent(CType(e.Row,C_ZaiGokeiKamokuZandakaExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiGokeiKamokuZandakaExRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiGokeiKamokuZandakaExRowDeleting(Me, New C_ZaiGokeiKamokuZandakaExRowChangeEvent(CType(e.Row,C_ZaiGokeiKamokuZandakaExRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiGokeiKamokuZandakaExRow(ByVal row As C_ZaiGokeiKamokuZandakaExRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiGokeiKamokuZandakaExData = New CZaiGokeiKamokuZandakaExData()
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
            attribute2.FixedValue = "C_ZaiGokeiKamokuZandakaExDataTable"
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
    Partial Public Class C_ZaiGokeiKamokuZandakaExRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiGokeiKamokuZandakaEx As C_ZaiGokeiKamokuZandakaExDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiGokeiKamokuZandakaEx = CType(Me.Table,C_ZaiGokeiKamokuZandakaExDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiNaibuID() As Integer 
            Get 
                Return Ixvorio.Framework.Library.NullReplace.NInt(Me.NGokeiNaibuID)
            End Get 
            Set 
                Me.NGokeiNaibuID = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCode() As Integer 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NInt(Me.NGokeiCode)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'GokeiCode' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NGokeiCode = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiCodeChar() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NGokeiCodeChar)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'GokeiCodeChar' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NGokeiCodeChar = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiHyojiName() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NGokeiHyojiName)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'GokeiHyojiName' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NGokeiHyojiName = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.YosoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.YosoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoKbn() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NYosoKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'YosoKbn' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NYosoKbn = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKashiKbn() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NKariKashiKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KariKashiKbn' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NKariKashiKbn = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBSPLKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.BSPLKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.BSPLKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BSPLKbn() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NBSPLKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'BSPLKbn' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NBSPLKbn = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NHyoKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HyoKbn' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NHyoKbn = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.LevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LevelKbn() As Integer 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NInt(Me.NLevelKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'LevelKbn' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NLevelKbn = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeifuKbn() As String 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NStr(Me.NSeifuKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'SeifuKbn' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NSeifuKbn = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeisakiNaibuID() As Integer 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NInt(Me.NShukeisakiNaibuID)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'ShukeisakiNaibuID' の値は DBNull で" & _ 
                            "す。", e)
                End Try 
            End Get 
            Set 
                Me.NShukeisakiNaibuID = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKishuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KishuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KishuZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KishuZandaka() As Decimal 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKishuZandaka)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KishuZandaka' の値は DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NKishuZandaka = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKarikataHasseiGaku1KessanNashi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KarikataHasseiGaku1KessanNashi' の値は" & _ 
                            " DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NKarikataHasseiGaku1KessanNashi = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1KessanNashi() As Decimal 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NKashikataHasseiGaku1KessanNashi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'KashikataHasseiGaku1KessanNashi' の値は" & _ 
                            " DBNull です。", e)
                End Try 
            End Get 
            Set 
                Me.NKashikataHasseiGaku1KessanNashi = Value
            End Set 
        End Property 
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiGokeiKamokuZandakaEx.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku1KessanNashi() As Decimal 
            Get 
                Try
                    Return Ixvorio.Framework.Library.NullReplace.NDec(Me.NHasseiGaku1KessanNashi)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiGokeiKamokuZandakaEx' にある列 'HasseiGaku1KessanNashi' の値は DBNu" & _ 
                            "ll です。", e)
                End Try 
            End Get 
            Set 
                Me.NHasseiGaku1KessanNashi = Value
            End Set 
        End Property 
        
    End Class
    
End Class
