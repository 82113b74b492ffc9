Option Strict Off
Option Explicit On


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class CZaiMotochoResultData
    Inherits Global.System.Data.DataSet

Partial Public Class C_ZaiMotochoResultDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiMotochoResultRow)

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
Dim ds As CZaiMotochoResultData = New CZaiMotochoResultData()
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
attribute2.FixedValue = "C_ZaiMotochoResultDataTable"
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
Partial Public Class C_ZaiMotochoResultRow
        Inherits Global.System.Data.DataRow

Private tableC_ZaiMotochoResult As C_ZaiMotochoResultDataTable

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
MyBase.New(rb)
Me.tableC_ZaiMotochoResult = CType(Me.Table,C_ZaiMotochoResultDataTable)
End Sub

<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
Public Property NJimushoID() As Object
Get
	Return Me(Me.tableC_ZaiMotochoResult.JimushoIDColumn.ColumnName)
End Get
Set
	Me(Me.tableC_ZaiMotochoResult.JimushoIDColumn.ColumnName) = value
End Set
End Property

Public Property JimushoID() As String
Get
	Try 
		Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JimushoIDColumn.ColumnName))
	Catch e As Global.System.InvalidCastException
		Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JimushoID' の値は DBNull です。", e)
	End Try
End Get
Set
	Me(Me.tableC_ZaiMotochoResult.JimushoIDColumn.ColumnName) = value
End Set
End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.NaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NSerialNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.SerialNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.SerialNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property SerialNumber() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.SerialNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'SerialNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.SerialNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NKessanKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.KessanKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.KessanKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KessanKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.KessanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'KessanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.KessanKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.NaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuTorihikiKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.NaibuTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'NaibuTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiMotochoResult.NaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NInputSortNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.InputSortNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property InputSortNumber() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.InputSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'InputSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.InputSortNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NDenpyoNumber() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.DenpyoNumberColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoNumber() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.DenpyoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'DenpyoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.DenpyoNumberColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NDenpyoDate() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.DenpyoDateColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        Public Property DenpyoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiMotochoResult.DenpyoDateColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'DenpyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableC_ZaiMotochoResult.DenpyoDateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.TekiyoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tekiyo() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'KakuninMarkNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.InputStyleKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property InputStyleKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'InputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.ModeKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ModeKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'ModeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.TokureiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokureiName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NIsZeinukiSeparation() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.IsZeinukiSeparationColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsZeinukiSeparation() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.IsZeinukiSeparationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'IsZeinukiSeparation' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiMotochoResult.IsZeinukiSeparationColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JiKamokuNaibuID() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.JiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKamokuNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.JiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property JiKamokuCode() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.JiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiHyojiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property JiHyojiName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.JiHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiHojoNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiHojoNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JiHojoNaibuID() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.JiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiHojoNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiMotochoResult.JiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiHojoCodeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property JiHojoCode() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.JiHojoCodeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiHojoHyojiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property JiHojoHyojiName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiHojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiMotochoResult.JiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NJiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiBumonNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiMotochoResult.JiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

End Class

End Class
