Option Strict Off
Option Explicit On

Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property RiekikinKabunushiShihonOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.RiekikinKabunushiShihonOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'RiekikinKabunushiShihonOutputKbn' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.RiekikinKabunushiShihonOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekikinUchiTokiJunriekiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.RiekikinUchiTokiJunriekiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.RiekikinUchiTokiJunriekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekikinUchiTokiJunriekiOutputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.RiekikinUchiTokiJunriekiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'RiekikinUchiTokiJunriekiOutputKbn' の値は" & _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.RiekikinUchiTokiJunriekiOutputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiUriageMokuhyoGaku() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.TokiUriageMokuhyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TokiUriageMokuhyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiUriageMokuhyoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.TokiUriageMokuhyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'TokiUriageMokuhyoGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TokiUriageMokuhyoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKiboKeijoRiekiGaku() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KiboKeijoRiekiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KiboKeijoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KiboKeijoRiekiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.KiboKeijoRiekiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KiboKeijoRiekiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KiboKeijoRiekiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNenkanYosoKoteihiGaku() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.NenkanYosoKoteihiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenkanYosoKoteihiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NenkanYosoKoteihiGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.NenkanYosoKoteihiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'NenkanYosoKoteihiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.NenkanYosoKoteihiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYosoLimitRiekiRitsu() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.YosoLimitRiekiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.YosoLimitRiekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YosoLimitRiekiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.YosoLimitRiekiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'YosoLimitRiekiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.YosoLimitRiekiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiyuShinryoChoseiRitsu() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.JiyuShinryoChoseiRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JiyuShinryoChoseiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiyuShinryoChoseiRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.JiyuShinryoChoseiRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'JiyuShinryoChoseiRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JiyuShinryoChoseiRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeizogenkaShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.SeizogenkaShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SeizogenkaShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeizogenkaShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.SeizogenkaShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'SeizogenkaShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SeizogenkaShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTaikeiNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTaikeiNaibuID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KamokuTaikeiNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTaikeiID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTaikeiID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KamokuTaikeiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTaikeiSubID() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiSubIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiSubIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTaikeiSubID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiSubIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KamokuTaikeiSubID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiSubIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGyoshuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.GyoshuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.GyoshuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GyoshuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.GyoshuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'GyoshuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.GyoshuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuTaikeiName() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuTaikeiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KamokuTaikeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KamokuTaikeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiShiwakeSanshutsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShohizeiShiwakeSanshutsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeiShiwakeSanshutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiShiwakeSanshutsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ShohizeiShiwakeSanshutsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShohizeiShiwakeSanshutsuKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeiShiwakeSanshutsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeishinnkokushoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShohizeishinnkokushoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeishinnkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeishinnkokushoKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShohizeishinnkokushoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShohizeishinnkokushoKbn' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeishinnkokushoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGenkaHiritsu() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.GenkaHiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.GenkaHiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkaHiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiBasicInfo.GenkaHiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'GenkaHiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.GenkaHiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeRowKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeRowKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeRowKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeRowKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShiwakeRowKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeRowKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeRowKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDenpyoNumberSaibanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.DenpyoNumberSaibanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DenpyoNumberSaibanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DenpyoNumberSaibanKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.DenpyoNumberSaibanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'DenpyoNumberSaibanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DenpyoNumberSaibanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeSortNumber() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeSortNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShiwakeSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSuitouchoIchiranDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.SuitouchoIchiranDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SuitouchoIchiranDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SuitouchoIchiranDispKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.SuitouchoIchiranDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'SuitouchoIchiranDispKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.SuitouchoIchiranDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDelDenpyoDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.DelDenpyoDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DelDenpyoDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DelDenpyoDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.DelDenpyoDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'DelDenpyoDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.DelDenpyoDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuchoTekiyoInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KakuchoTekiyoInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KakuchoTekiyoInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuchoTekiyoInputKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.KakuchoTekiyoInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KakuchoTekiyoInputKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KakuchoTekiyoInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
