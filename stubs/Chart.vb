'Stand-in for SoftwareFX.ChartFX.Lite.Chart (a chart renderer, which cannot be had here): a plain
'Control with the members the designer sets, and Values, the one series the program gives it,
'which it draws as a plain line.
Namespace Global.SoftwareFX.ChartFX.Lite

    Public Enum Gallery
        Lines
    End Enum

    Public Enum MarkerShape
        None
    End Enum

    Public Class Grid
        Public Color As System.Drawing.Color
    End Class

    Public Class LabelsFormat
        Public Decimals As Integer
    End Class

    Public Class Axis
        Public ReadOnly Grid As New Grid
        Public ReadOnly LabelsFormat As New LabelsFormat
        Public Gridlines As Boolean
        Public TextColor As System.Drawing.Color
    End Class

    Public Class Chart
        Inherits System.Windows.Forms.Control

        Public ReadOnly AxisX As New Axis
        Public ReadOnly AxisY As New Axis
        ''' <summary>
        ''' Gallery, LineStyle, MarkerShape, NSeries and the axes' settings are only held in this
        ''' stub. OnPaint uses none of them, whereas the real chart draws by them.
        ''' </summary>
        Public Gallery As Gallery
        Public LineStyle As System.Drawing.Drawing2D.DashStyle
        Public MarkerShape As MarkerShape
        Public NSeries As Integer

        Private seriesValues() As Double = {}

        Public Property Values() As Double()
            Get
                Return seriesValues
            End Get
            Set(ByVal value As Double())
                seriesValues = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            If seriesValues.Length < 2 Then Return
            Dim low As Double = Math.Min(0, seriesValues.Min())
            Dim high As Double = Math.Max(low + 1, seriesValues.Max())
            Dim points(seriesValues.Length - 1) As System.Drawing.PointF
            For i As Integer = 0 To seriesValues.Length - 1
                points(i) = New System.Drawing.PointF(CSng(i * (Width - 1) / (seriesValues.Length - 1)), CSng((Height - 1) * (1 - (seriesValues(i) - low) / (high - low))))
            Next
            e.Graphics.DrawLines(System.Drawing.Pens.Black, points)
        End Sub
    End Class
End Namespace
