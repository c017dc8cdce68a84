'Stand-in for SoftwareFX.ChartFX.Lite.Chart (a chart renderer, which cannot be had here): a plain
'Control with the members the designer sets. It draws nothing but its background.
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
        Public Gallery As Gallery
        Public LineStyle As System.Drawing.Drawing2D.DashStyle
        Public MarkerShape As MarkerShape
        Public NSeries As Integer
    End Class
End Namespace
