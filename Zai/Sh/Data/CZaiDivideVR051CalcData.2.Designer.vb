Option Strict Off
Option Explicit On

Partial Public Class CZaiDivideVR051CalcData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiDivideVR051CalcDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiDivideVR051CalcRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiDivideVR051CalcData = New CZaiDivideVR051CalcData()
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
            attribute2.FixedValue = "C_ZaiDivideVR051CalcDataTable"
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
    Partial Public Class C_ZaiDivideVR051CalcRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiDivideVR051Calc As C_ZaiDivideVR051CalcDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiDivideVR051Calc = CType(Me.Table,C_ZaiDivideVR051CalcDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_2Kingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_2Kingaku1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_2Kingaku1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_2Kingaku1_1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1B() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_2Kingaku1_1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku1_1C() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku1_1C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_2Kingaku1_1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_2Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku1D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_1Kingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku1E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_1Kingaku1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku1_1D() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku1_1D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_1Kingaku1_1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku1_1E() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku1_1E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo4_1Kingaku1_1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo4_1Kingaku1_1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinkokushoKani_KaniKingaku15() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.ShinkokushoKani_KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.ShinkokushoKani_KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinkokushoKani_KaniKingaku15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.ShinkokushoKani_KaniKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'ShinkokushoKani_KaniKingaku15' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.ShinkokushoKani_KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiuriagewariai_Kazeiuriagedaka_Kbn1() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Kazeiuriagewariai_Kazeiuriagedaka_Kbn1' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiuriagewariai_Kazeiuriagedaka_Kbn2() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Kazeiuriagewariai_Kazeiuriagedaka_Kbn2' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiuriagewariai_Kazeiuriagedaka_Kbn3() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Kazeiuriagewariai_Kazeiuriagedaka_Kbn3' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiuriagewariai_Kazeiuriagedaka_Kbn4() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Kazeiuriagewariai_Kazeiuriagedaka_Kbn4' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiuriagewariai_Kazeiuriagedaka_Kbn5() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kazeiuriagewariai_Kazeiuriagedaka_Kbn5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Kazeiuriagewariai_Kazeiuriagedaka_Kbn5' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Kazeiuriagewariai_Kazeiuriagedaka_Kbn5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10A() As Object
            Get
                Return Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiDivideVR051Calc' にある列 'Fhyo2_2Kingaku10A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiDivideVR051Calc.Fhyo2_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
