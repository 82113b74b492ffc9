' Helpers for the receipt import form: they take a trade name from a bracketed file name, add a
' page offset to every item position inside an analysis result by walking it with reflection, read
' analysis items with fallbacks for Nothing, and turn four corner points into a bounding
' rectangle.
Imports System.Net.Mail
Imports System.Reflection.Emit
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Security
Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.ServiceGateway

Imports System.Drawing.Imaging

Partial Public Class frmZaiFtReceiptDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase
    Implements IMessageFilter

    'ファイル名から商号を取得する
    Private Function GetTradeNameFromFileName(fileName As String) As String
        Dim tradeName As String = String.Empty

        ' Only the first 【 and the first 】 count; for "領収書【ABC商事】.pdf" the text between them,
        ' "ABC商事", is passed through MidB with 1 and 100, and any other layout returns an empty
        ' string.
        Dim startIndex As Integer = fileName.IndexOf("【"c)
        Dim endIndex As Integer = fileName.IndexOf("】"c)

        If startIndex <> -1 AndAlso endIndex <> -1 AndAlso endIndex > startIndex Then
            tradeName = MidB(fileName.Substring(startIndex + 1, endIndex - startIndex - 1), 1, 100)
        End If

        Return tradeName
    End Function

    Private Sub PagesVisit(obj As Object, AddPages As Integer)
        If obj Is Nothing Then Exit Sub

        Dim pagesDataType As Type = obj.GetType()
        ' Types match on their simple name, ignoring case, so a same-named type from another
        ' namespace is also treated as a position.
        If String.Equals(pagesDataType.Name, GetType(ZaiFwFintechAnalysisItemPosition).Name, StringComparison.OrdinalIgnoreCase) Then
            IncrementPage(obj, AddPages)
            Exit Sub
        End If
        ' Only List(Of T) is walked item by item; arrays and other collections fall through to the
        ' property walk below.
        If IsGenericList(pagesDataType) Then
            Dim vals As System.Collections.IEnumerable = CType(obj, System.Collections.IEnumerable)

            For Each val As Object In vals
                PagesVisit(val, AddPages)
            Next

            Exit Sub
        End If

        '再帰的にプロパティを探索してIncrementPageを呼び出す
        For Each prop As Reflection.PropertyInfo In pagesDataType.GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
            If Not prop.CanRead Then Continue For
            Dim o As Object = Nothing
            ' A getter that throws, such as an indexed property read without an index, is skipped
            ' so one bad property does not stop the walk.
            Try
                o = prop.GetValue(obj)
            Catch
                Continue For
            End Try
            PagesVisit(o, AddPages)
        Next
    End Sub

    Private Function IsGenericList(t As Type) As Boolean
        If Not t.IsGenericType Then Return False
        Return t.GetGenericTypeDefinition() Is GetType(List(Of ))
    End Function

    ''' <summary>
    ''' Types without a public readable and writable Page property are left untouched.
    ''' </summary>
    Private Sub IncrementPage(pagesDataObj As Object, AddPages As Integer)
        Dim pagesDataType As Type = pagesDataObj.GetType()
        Dim pageProp As Reflection.PropertyInfo = pagesDataType.GetProperty("Page", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        If pageProp Is Nothing Then Exit Sub
        If Not pageProp.CanRead Then Exit Sub
        If Not pageProp.CanWrite Then Exit Sub

        Dim pageType As Type = pageProp.PropertyType
        Dim pageValue As Object = pageProp.GetValue(pagesDataObj)

        ' A plain Integer page of 2 with AddPages 3 becomes 5.
        If pageType Is GetType(Integer) Then
            Dim v As Integer = If(pageValue Is Nothing, 0, CInt(pageValue))
            pageProp.SetValue(pagesDataObj, v + AddPages)
        ElseIf IsNullableInteger(pageType) AndAlso pageValue IsNot Nothing Then
            Dim v As Integer = CInt(pageValue)
            pageProp.SetValue(pagesDataObj, v + AddPages)
        End If
    End Sub

    Private Function IsNullableInteger(t As Type) As Boolean
        If Not t.IsGenericType Then Return False
        If t.GetGenericTypeDefinition() IsNot GetType(Nullable(Of )) Then Return False
        Return t.GetGenericArguments()(0) Is GetType(Integer)
    End Function

    Private Function GetStringItemValue(val As ZaiFwFintechAnalysisStringItem) As String
        If val Is Nothing OrElse val.Value Is Nothing Then Return String.Empty
        Return val.Value
    End Function
    Private Function GetDecimalItemValue(val As ZaiFwFintechAnalysisDecimalItem) As Decimal
        If val Is Nothing Then Return 0D
        Return val.Value
    End Function
    ''' <summary>
    ''' A missing position is replaced by a new one on page 1, so callers always get an object back.
    ''' </summary>
    Private Function GetPositionItemValue(val As ZaiFwFintechAnalysisItemPosition) As ZaiFwFintechAnalysisItemPosition
        If val Is Nothing Then
            Dim position As New ZaiFwFintechAnalysisItemPosition()
            position.Page = 1
            Return position
        End If
        Return val
    End Function

    ''' <summary>
    ''' Point order does not matter: the rectangle spans the smallest to largest X and Y, so corners
    ''' (10,20), (50,18), (52,60) and (8,62) give left 8, top 18, width 44 and height 44.
    ''' </summary>
    Private Function CovertFourPointsToRectangle(fourPoints As ZaiFwFintechAnalysisFourPoints) As Rectangle
        Dim xList As Integer() = {fourPoints.X1, fourPoints.X2, fourPoints.X3, fourPoints.X4}
        Dim yList As Integer() = {fourPoints.Y1, fourPoints.Y2, fourPoints.Y3, fourPoints.Y4}

        Dim left = xList.Min()
        Dim right = xList.Max()
        Dim top = yList.Min()
        Dim bottom = yList.Max()

        Dim rect As New Rectangle(left, top, right - left, bottom - top)
        Return rect

    End Function

End Class
