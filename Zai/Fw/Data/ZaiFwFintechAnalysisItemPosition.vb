''' <summary>
''' Locates an item in the analysed document by a page number, two four-point outlines and two
''' rectangles. All of these default to Nothing, except Page, which defaults to 0.
''' </summary>
Public Class ZaiFwFintechAnalysisItemPosition
    Public Property Page As Integer
    Public Property Points As ZaiFwFintechAnalysisFourPoints
    Public Property Points1 As ZaiFwFintechAnalysisFourPoints
    Public Property Rect1 As RectData
    Public Property Rect2 As RectData

    ''' <summary>
    ''' An axis-aligned box given by an X/Y origin plus a width and height.
    ''' </summary>
    Public Class RectData
        Public Property X As Integer
        Public Property Y As Integer
        Public Property Width As Integer
        Public Property Height As Integer
    End Class
End Class
