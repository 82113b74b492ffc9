Option Strict Off
Option Explicit On

Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiBasicInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_ZaiBasicInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicInfoRowChanging(Me, New M_ZaiBasicInfoRowChangeEvent(CType(e.Row,M_ZaiBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_ZaiBasicInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicInfoRowDeleted(Me, New M_ZaiBasicInfoRowChangeEvent(CType(e.Row,M_ZaiBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_ZaiBasicInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_ZaiBasicInfoRowDeleting(Me, New M_ZaiBasicInfoRowChangeEvent(CType(e.Row,M_ZaiBasicInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_ZaiBasicInfoRow(ByVal row As M_ZaiBasicInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZaiBasicInfoData = New ZaiBasicInfoData()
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
            attribute2.FixedValue = "M_ZaiBasicInfoDataTable"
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
    Partial Public Class M_ZaiBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_ZaiBasicInfo As M_ZaiBasicInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_ZaiBasicInfo = CType(Me.Table,M_ZaiBasicInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeInputKaishiTsuki() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeInputKaishiTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeInputKaishiTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeInputKaishiTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ShiwakeInputKaishiTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeInputKaishiTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeInputKaishiTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaishuShoriTsukiToki() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiTokiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiTokiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaishuShoriTsukiToki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiTokiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'SaishuShoriTsukiToki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiTokiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaishuShoriTsukiYokuki() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiYokukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiYokukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaishuShoriTsukiYokuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiYokukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'SaishuShoriTsukiYokuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiYokukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMenzeiShohizeiCalcKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.MenzeiShohizeiCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.MenzeiShohizeiCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MenzeiShohizeiCalcKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.MenzeiShohizeiCalcKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'MenzeiShohizeiCalcKbn' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.MenzeiShohizeiCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyobunruiHohoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.JigyobunruiHohoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JigyobunruiHohoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyobunruiHohoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.JigyobunruiHohoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'JigyobunruiHohoKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JigyobunruiHohoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeKazeiCheckLevelKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeKazeiCheckLevelKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeKazeiCheckLevelKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDirectDebitKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.DirectDebitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DirectDebitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DirectDebitKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.DirectDebitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'DirectDebitKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DirectDebitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiCalcMethodKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShohizeiCalcMethodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeiCalcMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiCalcMethodKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShohizeiCalcMethodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShohizeiCalcMethodKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeiCalcMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRitsu() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KazeiUriageRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KazeiUriageRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriageRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.KazeiUriageRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KazeiUriageRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KazeiUriageRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonKanriShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.BumonKanriShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.BumonKanriShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonKanriShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.BumonKanriShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'BumonKanriShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.BumonKanriShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCFShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.CFShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.CFShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CFShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.CFShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'CFShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.CFShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NProjectKanriShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ProjectKanriShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ProjectKanriShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ProjectKanriShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ProjectKanriShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ProjectKanriShiyoKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ProjectKanriShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendoUpdateDeleteShiwakeClearKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NendoUpdateDeleteShiwakeClearKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NendoUpdateDeleteShiwakeClearKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NendoUpdateDeleteShiwakeClearKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.NendoUpdateDeleteShiwakeClearKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'NendoUpdateDeleteShiwakeClearKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NendoUpdateDeleteShiwakeClearKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNendoUpdateShiwakeKakuteiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NendoUpdateShiwakeKakuteiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NendoUpdateShiwakeKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NendoUpdateShiwakeKakuteiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.NendoUpdateShiwakeKakuteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'NendoUpdateShiwakeKakuteiKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NendoUpdateShiwakeKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKabunushiShihontoKeisanshoMakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KabunushiShihontoKeisanshoMakeKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KabunushiShihontoKeisanshoMakeKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekikinKabunushiShihonOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.RiekikinKabunushiShihonOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.RiekikinKabunushiShihonOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
