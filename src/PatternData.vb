''' <summary>
''' Holds a width x height pattern of cells, each 0 or 1; cell (x, y) is column x, row y.
''' </summary>
Public Class PatternData

    Private m_Width As Integer
    Private m_Height As Integer
    Private m_Pattern(,) As Integer

    Public Sub New(ByVal width As Integer, ByVal height As Integer)
        m_Width = width
        m_Height = height
        ReDim m_Pattern(width - 1, height - 1)
    End Sub

    Public Function getWidth() As Integer
        Return m_Width
    End Function

    Public Function getHeight() As Integer
        Return m_Height
    End Function

    ' A cell outside the grid reads as 0.
    Public Function getPattern(ByVal x As Integer, ByVal y As Integer) As Integer
        If Not isInside(x, y) Then Return 0
        Return m_Pattern(x, y)
    End Function

    ' Writing a cell outside the grid changes nothing, so a drag past the edge is harmless.
    Public Sub setPattern(ByVal data As Integer, ByVal x As Integer, ByVal y As Integer)
        If isInside(x, y) Then m_Pattern(x, y) = data
    End Sub

    Private Function isInside(ByVal x As Integer, ByVal y As Integer) As Boolean
        Return x >= 0 AndAlso x < m_Width AndAlso y >= 0 AndAlso y < m_Height
    End Function

    Public Sub zeroClear()
        Array.Clear(m_Pattern, 0, m_Pattern.Length)
    End Sub

    ' Copies the cells only; this instance stays the one that Canvus holds.
    Public Sub duplicatePattern(ByVal src As PatternData)
        Array.Copy(src.m_Pattern, m_Pattern, m_Pattern.Length)
    End Sub

    Public Sub scrollUp(ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal flag As Boolean)
        scroll(x1, y1, x2, y2, 0, 1, flag)
    End Sub

    Public Sub scrollDown(ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal flag As Boolean)
        scroll(x1, y1, x2, y2, 0, -1, flag)
    End Sub

    Public Sub scrollLeft(ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal flag As Boolean)
        scroll(x1, y1, x2, y2, 1, 0, flag)
    End Sub

    Public Sub scrollRight(ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal flag As Boolean)
        scroll(x1, y1, x2, y2, -1, 0, flag)
    End Sub

    ' Each cell of the rectangle (x1, y1)-(x2, y2), corners included, takes the value of its
    ' neighbour at (dx, dy). The row or column on the far edge takes the one pushed off the near
    ' edge when flag is True, else it is cleared.
    Private Sub scroll(ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal flag As Boolean)
        Dim src As New PatternData(m_Width, m_Height)
        Dim x, y, srcX, srcY As Integer
        src.duplicatePattern(Me)

        For x = x1 To x2
            For y = y1 To y2
                srcX = x + dx
                srcY = y + dy
                If srcX > x2 Then srcX = x1
                If srcX < x1 Then srcX = x2
                If srcY > y2 Then srcY = y1
                If srcY < y1 Then srcY = y2
                If flag Or (srcX = x + dx And srcY = y + dy) Then
                    setPattern(src.getPattern(srcX, srcY), x, y)
                Else
                    setPattern(0, x, y)
                End If
            Next
        Next
    End Sub

End Class
