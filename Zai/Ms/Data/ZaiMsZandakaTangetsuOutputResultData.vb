' Holds the result handed back for a balance list output: a flag for whether data exists, print
' style settings, a report kind number, and a header and a detail data object. Each property is a
' plain get/set over its private field, with no checks or side effects. Callers fill these values,
' and a consumer later reads them together to produce the output.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' =========================================================================================
''' <summary>
'''     残高資料　リストアウトデータＣｌａｓｓ </summary>
''' 
''' <remarks></remarks>
''' =========================================================================================
<ClassVersion("1.0.0")>
Public Class ZaiMsZandakaTangetsuOutputResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    ''' Defaults to False until a caller sets it; nothing here ties it to whether the detail data
    ''' has rows.
    ''' </summary>
    Private m_OutputDataFlg As Boolean                                                      '// データ有り判断フラグ
    Private m_OutputStyleDs As New ZaiOutputStyleData()                                     '// 印字設定情報

    ''' <summary>
    ''' Defaults to 0, and the setter accepts any integer without a range check.
    ''' </summary>
    Private m_ChohyoNumber As Integer                                                       '// 帳票種類（１：印字種類）
    Private m_ZandakaTangetsuHeaderDs As New CZaiZandakaTangetsuHeaderData()                   '// 残高資料ヘッダ
    ''' <summary>
    ''' Created empty along with the header, so both getters return an object until a caller
    ''' replaces it.
    ''' </summary>
    Private m_ZandakaTangetsuMeisaiDs As New CZaiZandakaTangetsuMeisaiData()

#Region "プロパティ"

    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property

    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            ' Swaps the whole instance, and Nothing is accepted, so later reads can return
            ' Nothing.
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property

    Public Property ZandakaTangetsuHeaderDs() As CZaiZandakaTangetsuHeaderData
        Get
            Return Me.m_ZandakaTangetsuHeaderDs
        End Get
        Set(ByVal Value As CZaiZandakaTangetsuHeaderData)
            Me.m_ZandakaTangetsuHeaderDs = Value
        End Set
    End Property

    Public Property ZandakaTangetsuMeisaiDs() As CZaiZandakaTangetsuMeisaiData
        Get
            Return Me.m_ZandakaTangetsuMeisaiDs
        End Get
        Set(ByVal Value As CZaiZandakaTangetsuMeisaiData)
            ' Any reference taken earlier from the getter keeps pointing at the old detail object
            ' after this replacement.
            Me.m_ZandakaTangetsuMeisaiDs = Value
        End Set
    End Property

#End Region

End Class
