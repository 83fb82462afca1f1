Public Class PlotterClass

    ''' <summary>
    ''' Colour of the lines that PlotLine draws; PlotAxis takes its colour from the caller.
    ''' </summary>
    Private Shared ReadOnly LineColor As Color = Color.Blue

    ''' <summary>
    ''' Lines are drawn straight onto the picture box, so its own Refresh() erases them.
    ''' </summary>
    Private mPictureBoxPointer As PictureBox
    Private mGraphics As Graphics
    Private mXLowerBound As Double
    Private mXUpperBound As Double
    Private mYLowerBound As Double
    Private mYUpperBound As Double

    Property PictureBoxPointer() As PictureBox
        Get
            Return (mPictureBoxPointer)
        End Get
        Set(ByVal Value As PictureBox)
            mPictureBoxPointer = Value
        End Set
    End Property
    Property XLowerBound() As Double
        Get
            Return (mXLowerBound)
        End Get
        Set(ByVal Value As Double)
            mXLowerBound = Value
        End Set
    End Property
    Property XUpperBound() As Double
        Get
            Return (mXUpperBound)
        End Get
        Set(ByVal Value As Double)
            mXUpperBound = Value
        End Set
    End Property
    Property YLowerBound() As Double
        Get
            Return (mYLowerBound)
        End Get
        Set(ByVal Value As Double)
            mYLowerBound = Value
        End Set
    End Property
    Property YUpperBound() As Double
        Get
            Return (mYUpperBound)
        End Get
        Set(ByVal Value As Double)
            mYUpperBound = Value
        End Set
    End Property

    ''' <summary>
    ''' Ties the plotter to PictureBoxPointer; set that first.
    ''' </summary>
    Public Sub Initialize()
        mGraphics = mPictureBoxPointer.CreateGraphics()
    End Sub

    ''' <summary>
    ''' Maps a world value onto 0 to size pixels. Equal bounds put every value in the middle, so a
    ''' flat run still draws.
    ''' </summary>
    Private Function ScaleValue(ByVal value As Double, ByVal lowerBound As Double, ByVal upperBound As Double, ByVal size As Integer) As Single
        If upperBound = lowerBound Then
            Return (size / 2)
        Else
            Return CSng((value - lowerBound) / (upperBound - lowerBound) * size)
        End If
    End Function
    Private Function ToPoint(ByVal x As Double, ByVal y As Double) As PointF
        ' Pixel rows grow downwards, so y is measured from the bottom of the box.
        Dim size As Size = mPictureBoxPointer.ClientSize
        Return New PointF(ScaleValue(x, mXLowerBound, mXUpperBound, size.Width - 1), size.Height - 1 - ScaleValue(y, mYLowerBound, mYUpperBound, size.Height - 1))
    End Function

    ''' <summary>
    ''' Draws the horizontal axis at y = 0 and the vertical axis at x = XLowerBound.
    ''' </summary>
    Public Sub PlotAxis(ByVal axisColor As Color)
        Using axisPen As New Pen(axisColor)
            mGraphics.DrawLine(axisPen, ToPoint(mXLowerBound, 0), ToPoint(mXUpperBound, 0))
            mGraphics.DrawLine(axisPen, ToPoint(mXLowerBound, mYLowerBound), ToPoint(mXLowerBound, mYUpperBound))
        End Using
    End Sub

    Public Sub PlotLine(ByVal x1 As Double, ByVal y1 As Double, ByVal x2 As Double, ByVal y2 As Double)
        Using linePen As New Pen(LineColor)
            mGraphics.DrawLine(linePen, ToPoint(x1, y1), ToPoint(x2, y2))
        End Using
    End Sub

    Public Sub New()
    End Sub
End Class
