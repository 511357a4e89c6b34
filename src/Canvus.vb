''' <summary>
''' Draws a grid of cells onto a Graphics surface and keeps a PatternData in step with what is
''' shown. paint clears the surface to black, draws the grid lines, then fills red each cell whose
''' pattern value is above zero. putADot stores one cell's value and repaints only that cell, and
''' clear zeroes the pattern before a full repaint. The pattern size used for dots is read once in
''' the constructor, while drawGridLine reads it again on each call.
''' </summary>
Public Class Canvus

    Private m_ScreenGraphics As Graphics
    Private m_PatternData As PatternData

    Private m_ScreenBackgroundColor As Color

    Private m_PatternWidth As Integer
    Private m_PatternHeight As Integer
    Private m_CellWidth As Integer
    Private m_CellHeight As Integer

    Public Sub New(ByVal ScreenGraphics As Graphics, ByVal Pattern As PatternData, ByVal CellWidth As Integer, ByVal CellHeight As Integer)
        m_ScreenGraphics = ScreenGraphics
        m_PatternData = Pattern

        m_PatternWidth = m_PatternData.getWidth()
        m_PatternHeight = m_PatternData.getHeight()

        m_CellWidth = CellWidth
        m_CellHeight = CellHeight
        m_ScreenBackgroundColor = Color.Black
    End Sub

    Public Sub putADot(ByVal data As Integer, ByVal x As Integer, ByVal y As Integer)
        ' Cell (x, y) starts at pixel (x*CellWidth, y*CellHeight), so cell (3, 2) with 10x10 cells
        ' starts at (30, 20). Each fill is 2 pixels smaller, which leaves the grid lines at its
        ' right and bottom edges uncovered.
        Dim paintX As Integer = x * m_CellWidth
        Dim paintY As Integer = y * m_CellHeight

        ' Any positive data is stored as 1. Zero or a negative value stores 0 and paints the cell
        ' black to erase it.
        If (data > 0) Then
            m_PatternData.setPattern(1, x, y)
            m_ScreenGraphics.FillRectangle(Brushes.Red, paintX, paintY, m_CellWidth - 2, m_CellHeight - 2)
        Else
            m_PatternData.setPattern(0, x, y)
            m_ScreenGraphics.FillRectangle(Brushes.Black, paintX, paintY, m_CellWidth - 2, m_CellHeight - 2)
        End If
    End Sub

    Public Sub paint()
        m_ScreenGraphics.Clear(m_ScreenBackgroundColor)

        Call drawGridLine()
        Call paintAllDots()
    End Sub

    Private Sub paintAllDots()
        Dim i, j As Integer
        Dim paintX, paintY As Integer

        For i = 0 To m_PatternWidth - 1
            For j = 0 To m_PatternHeight - 1
                ' Only positive cells are filled, because Clear has already made the rest black.
                If (m_PatternData.getPattern(i, j) > 0) Then
                    paintX = i * m_CellWidth
                    paintY = j * m_CellHeight
                    m_ScreenGraphics.FillRectangle(Brushes.Red, paintX, paintY, m_CellWidth - 2, m_CellHeight - 2)
                End If
            Next
        Next
    End Sub

    Private Sub drawGridLine()
        Dim j As Integer
        Dim width As Integer = m_PatternData.getWidth()
        Dim height As Integer = m_PatternData.getHeight()
        Dim paintX, paintY As Integer

        ' 縦線を描画
        For j = 0 To width
            paintX = j * m_CellWidth
            m_ScreenGraphics.DrawLine(SystemPens.ButtonShadow, paintX - 1, 0, paintX - 1, m_CellHeight * height)
            m_ScreenGraphics.DrawLine(SystemPens.ButtonHighlight, paintX - 2, 0, paintX - 2, m_CellHeight * height)
        Next

        ' 横線を描画
        For j = 0 To height
            paintY = j * m_CellHeight
            m_ScreenGraphics.DrawLine(SystemPens.ButtonShadow, 0, paintY - 1, m_CellWidth * width, paintY - 1)
            m_ScreenGraphics.DrawLine(SystemPens.ButtonHighlight, 0, paintY - 2, m_CellWidth * width, paintY - 2)
        Next

    End Sub

    Public Sub clear()
        ' The data is zeroed first so that paint draws no dots.
        m_PatternData.zeroClear()
        Call paint()
    End Sub

End Class
