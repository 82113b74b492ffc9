Option Strict Off
Option Explicit On

Partial Public Class CZaiShKeisanHohoBetsuOutputData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanHohoBetsuOutputRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CZaiShKeisanHohoBetsuOutputData = New CZaiShKeisanHohoBetsuOutputData()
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
            attribute2.FixedValue = "C_ZaiShKeisanHohoBetsuOutputDataTable"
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
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiShKeisanHohoBetsuOutput As C_ZaiShKeisanHohoBetsuOutputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiShKeisanHohoBetsuOutput = CType(Me.Table,C_ZaiShKeisanHohoBetsuOutputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KazeiKbnName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoujoZeigakuCalcName() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KoujoZeigakuCalcNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KoujoZeigakuCalcNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoujoZeigakuCalcName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KoujoZeigakuCalcNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'KoujoZeigakuCalcName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.KoujoZeigakuCalcNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'FromKazeiKikanEra' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'FromKazeiKikanYY' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanMM() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'FromKazeiKikanMM' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFromKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FromKazeiKikanDD() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'FromKazeiKikanDD' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.FromKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanEra() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanEraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanEra() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanEraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'ToKazeiKikanEra' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanEraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanYY() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanYYColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanYY() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanYYColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'ToKazeiKikanYY' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanYYColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanMM() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanMMColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanMM() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanMMColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'ToKazeiKikanMM' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanMMColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NToKazeiKikanDD() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanDDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ToKazeiKikanDD() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanDDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'ToKazeiKikanDD' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.ToKazeiKikanDDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku1' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku2' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku3' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku4' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku5' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku6' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HonsokuZengakuKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShKeisanHohoBetsuOutput' にある列 'HonsokuZengakuKingaku7' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHonsokuZengakuKingaku8() As Object
            Get
                Return Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShKeisanHohoBetsuOutput.HonsokuZengakuKingaku8Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
