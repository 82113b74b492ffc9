Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeJishoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeJishoMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiShiwakeJishoMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As VZaiShiwakeJishoMeisaiData = New VZaiShiwakeJishoMeisaiData()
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
            attribute2.FixedValue = "V_ZaiShiwakeJishoMeisaiDataTable"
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
    Partial Public Class V_ZaiShiwakeJishoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_ZaiShiwakeJishoMeisai As V_ZaiShiwakeJishoMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_ZaiShiwakeJishoMeisai = CType(Me.Table,V_ZaiShiwakeJishoMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.JimushoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'JimushoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'NaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJishoID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JishoID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'JishoID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJishoCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JishoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'JishoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.JishoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorihikiTekiyoName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikiTekiyoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'TorihikiTekiyoName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTorihikiTekiyoNameFurigana() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TorihikiTekiyoNameFurigana() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameFuriganaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'TorihikiTekiyoNameFurigana' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.TorihikiTekiyoNameFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.MeisaiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'MeisaiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKamokuNaibuID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariHojoNaibuID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariBumonNaibuID' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariInputKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariZeiritsuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKazeiKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariSeikyuKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKamokuNaibuID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiHojoNaibuID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonNaibuID() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiBumonNaibuID' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiInputKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
