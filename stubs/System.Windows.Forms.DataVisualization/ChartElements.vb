' This project's replacement for the chart elements of the assembly System.Windows.Forms.DataVisualization,
' which Mono lacks: only the members that Form1 uses.

Namespace Charting

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public Property BackColor As Color
        ''' <summary>
        ''' BackGradientStyle and BackSecondaryColor are only stored in this stub, and the stub
        ''' chart fills the plot with BackColor alone, whereas the library blends the two colours
        ''' along the gradient style.
        ''' </summary>
        Public Property BackGradientStyle As GradientStyle
        Public Property BackSecondaryColor As Color
        Public Property BorderColor As Color

        ''' <summary>Where the chart draws a point, in the chart's pixels.</summary>
        Friend Function PixelOf(point As DataPoint) As PointF
            Return New PointF(AxisX.ValueToPixel(point.XValue), AxisY.ValueToPixel(point.YValues(0)))
        End Function
    End Class

    Public Class Axis
        Public Property Interval As Double
        Public Property IsLabelAutoFit As Boolean = True
        Public Property IntervalAutoMode As IntervalAutoMode
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property LineColor As Color = Color.Black
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New Grid
        ''' <summary>
        ''' Minimum and Maximum start at 0 in this stub, unlike the library, where an unset bound is
        ''' NaN and the chart works it out from the data.
        ''' </summary>
        Public Property Minimum As Double
        Public Property Maximum As Double
        Public ReadOnly Property ScaleBreakStyle As New ScaleBreakStyle
        Public Property TitleForeColor As Color

        ' The pixels, in the chart's coordinates, at which the chart draws Minimum and Maximum.
        Friend PixelAtMinimum, PixelAtMaximum As Single

        ''' <summary>The value that the chart draws at a pixel: the inverse of ValueToPixel.</summary>
        Public Function PixelPositionToValue(position As Double) As Double
            Return Minimum + (position - PixelAtMinimum) / (PixelAtMaximum - PixelAtMinimum) * (Maximum - Minimum)
        End Function

        Friend Function ValueToPixel(value As Double) As Single
            Return CSng(PixelAtMinimum + (value - Minimum) / (Maximum - Minimum) * (PixelAtMaximum - PixelAtMinimum))
        End Function
    End Class

    Public Class LabelStyle
        Public Property Font As Font = Control.DefaultFont
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Grid
        Public Property IntervalType As DateTimeIntervalType
    End Class

    Public Class ScaleBreakStyle
        Public Property LineColor As Color
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property BackColor As Color
        Public Property ForeColor As Color = Color.Black
        Public Property Docking As Docking
        Public Property Alignment As StringAlignment
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property ChartType As SeriesChartType
        Public Property XValueMember As String
        Public Property YValueMembers As String
        Public Property BorderWidth As Integer = 1
        Public Property LabelForeColor As Color = Color.Black
        Public Property MarkerSize As Integer = 5
        Public Property MarkerStyle As MarkerStyle
        Public Property MarkerColor As Color
        Public Property MarkerBorderColor As Color
        Public Property MarkerBorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        ''' <summary>
        ''' Replaces the points by one for each item of dataSource, in its order, reading the member named
        ''' xField and those named in yFields (separated by commas) of each record.
        ''' </summary>
        Public Sub DataBind(dataSource As IEnumerable, xField As String, yFields As String, otherFields As String)
            Clear()
            For Each record In dataSource
                Dim members = TypeDescriptor.GetProperties(record)
                Add(New DataPoint With {
                    .XValue = CDbl(members(xField).GetValue(record)),
                    .YValues = yFields.Split(","c).Select(Function(field) CDbl(members(field.Trim()).GetValue(record))).ToArray()})
            Next
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0.0}
        Public Property IsValueShownAsLabel As Boolean
    End Class

    Public Class HitTestResult
        Public Property ChartElementType As ChartElementType
        Public Property [Object] As Object
        Public Property Series As Series
        Public Property PointIndex As Integer = -1
    End Class

    Public Enum ChartElementType
        [Nothing]
        DataPoint
    End Enum

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum Docking
        Bottom
    End Enum

    Public Enum MarkerStyle
        Circle
    End Enum

    Public Enum GradientStyle
        TopBottom
    End Enum

    Public Enum DateTimeIntervalType
        Auto
    End Enum

    Public Enum IntervalAutoMode
        VariableCount
    End Enum

End Namespace
