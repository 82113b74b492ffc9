Partial Public Class CZaiChoboInfoData
    Inherits Global.System.Data.DataSet

    Partial Public Class C_ZaiChoboInfoRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShukkinKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ShukkinKingakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.ShukkinKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShukkinKingaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiChoboInfo.ShukkinKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ShukkinKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiChoboInfo.ShukkinKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeiTorihikiKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ShohizeiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ShohizeiTorihikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ShohizeiKingakuColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShohizeiKingaku() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiChoboInfo.ShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ShohizeiKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiChoboInfo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.TekiyoColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property Tekiyo() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.TekiyoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.KakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property KakuninMarkNaibuID() As Integer
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiChoboInfo.KakuninMarkNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'KakuninMarkNaibuID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableC_ZaiChoboInfo.KakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.KakuninMarkNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property KakuninMarkName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.KakuninMarkNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'KakuninMarkName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NGenzaiZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.GenzaiZandakaColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.GenzaiZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property GenzaiZandaka() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiChoboInfo.GenzaiZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'GenzaiZandaka' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableC_ZaiChoboInfo.GenzaiZandakaColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ActionKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ActionKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ActionKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ActionKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NFusenDeleteKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.FusenDeleteKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.FusenDeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusenDeleteKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiChoboInfo.FusenDeleteKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'FusenDeleteKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiChoboInfo.FusenDeleteKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.FusenTitleColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusenTitle() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'FusenTitle' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.FusenTextColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.FusenTextColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusenText() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'FusenText' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.FusenTextColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.FusenColorKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property FusenColorKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'FusenColorKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NInputStyleKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.InputStyleKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property InputStyleKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.InputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'InputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.InputStyleKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NModeKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.ModeKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property ModeKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.ModeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'ModeKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.ModeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NSakuseiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.SakuseiKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.SakuseiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SakuseiKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.SakuseiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'SakuseiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.SakuseiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NKoshinKbn() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.KoshinKbnColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.KoshinKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KoshinKbn() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.KoshinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'KoshinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.KoshinKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NTokureiName() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.TokureiNameColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokureiName() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.TokureiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'TokureiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.TokureiNameColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NIsZeigakuOverWrite() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.IsZeigakuOverWriteColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsZeigakuOverWrite() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiChoboInfo.IsZeigakuOverWriteColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'IsZeigakuOverWrite' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiChoboInfo.IsZeigakuOverWriteColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NIsZeigakuDenpyoOmit() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.IsZeigakuDenpyoOmitColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property

        Public Property IsZeigakuDenpyoOmit() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiChoboInfo.IsZeigakuDenpyoOmitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'IsZeigakuDenpyoOmit' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Boolean)
                Me(Me.tableC_ZaiChoboInfo.IsZeigakuDenpyoOmitColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.RowVersionColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableC_ZaiChoboInfo.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Byte())
                Me(Me.tableC_ZaiChoboInfo.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiChoboInfo.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableC_ZaiChoboInfo.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableC_ZaiChoboInfo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(value As Object)
                Me(Me.tableC_ZaiChoboInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CDate(Me(Me.tableC_ZaiChoboInfo.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiChoboInfo' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tableC_ZaiChoboInfo.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiChoboInfo.JimushoIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiChoboInfo.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiChoboInfo.NaibuIDColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub SetNaibuIDNull()
            Me(Me.tableC_ZaiChoboInfo.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiChoboInfo.SerialNumberColumn.ColumnName)
        End Function

    End Class
End Class
