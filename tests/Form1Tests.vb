Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports WindowsApplication1
Imports Xunit

''' <summary>
''' Drives Form1 as a user does: the form is shown, so that Form1_Load runs, and the mouse goes
''' through Chart1's own MouseDown, MouseMove and MouseUp events.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        ' Showing the form raises Load, so each test starts from the data Form1_Load binds;
        ' DoEvents then lets queued window messages, such as the resize that places the axes, be
        ' handled before any pixel is computed.
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' The chart pixel nearest to a value; PixelPositionToValue is linear.
    Private Shared Function PixelOf(axis As Axis, value As Double) As Integer
        ' The value read at pixel 0 and the value read at pixel 1000 fix the line, and the value
        ' is then solved for: if pixel 0 reads 10 and pixel 1000 reads 30, then 15 gives (15 - 10)
        ' / 20 * 1000 = 250.
        Dim atZero = axis.PixelPositionToValue(0)
        Return CInt(Math.Round((value - atZero) / (axis.PixelPositionToValue(1000) - atZero) * 1000))
    End Function

    ' The whole PWM that the form makes of the pixel nearest to a value.
    Private Function PwmAt(pwm As Double) As Single
        Dim axisY = form.Chart1.ChartAreas(0).AxisY
        ' The mouse can only land on a whole pixel, so the PWM is taken to its nearest pixel and
        ' read back; a test compares against this value and not against the PWM it asked for.
        Return CSng(Math.Round(axisY.PixelPositionToValue(PixelOf(axisY, pwm))))
    End Function

    ' Raises a mouse event of Chart1 ("MouseDown", "MouseMove" or "MouseUp") at the pixel of (hour, pwm).
    Private Sub Mouse(eventName As String, button As MouseButtons, hour As Double, pwm As Double)
        Dim area = form.Chart1.ChartAreas(0)
        Dim args As New MouseEventArgs(button, 1, PixelOf(area.AxisX, hour), PixelOf(area.AxisY, pwm), 0)
        ' Calling Control's protected OnMouseDown, OnMouseMove or OnMouseUp raises the event, so
        ' Form1's handlers run as if the mouse had moved; a name without such a method makes
        ' GetMethod return Nothing and the Invoke call fail.
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Chart1, {args})
    End Sub

    <Fact>
    Public Sub Open_PlotsAndListsBothChannels()
        ' The X values of both channels after Load, in the order their points were bound.
        Assert.Equal({8.0, 10, 11, 13, 14, 15, 16, 18, 19, 20}, form.Chart1.Series(0).Points.Select(Function(p) p.XValue))
        Assert.Equal({9.0, 11, 13, 14, 15, 17, 18, 19, 20, 21}, form.Chart1.Series(1).Points.Select(Function(p) p.XValue))
        Assert.Equal(New PointF(11, 1300), form.ListBoxA.Items(2))
        Assert.Equal(New PointF(21, 0), form.ListBoxB.Items(9))
        Assert.Equal({"8", "0", "9", "0"}, {form.txtXA.Text, form.txtYA.Text, form.txtXB.Text, form.txtYB.Text})
    End Sub

    <Fact>
    Public Sub Select_ShowsLabelAndChannel()
        ' (11, 1300) is point 2 of channel A, which ListBoxA item 2 holds.
        Mouse("MouseDown", MouseButtons.Left, 11, 1300)
        Assert.True(form.Chart1.Series(0).Points(2).IsValueShownAsLabel)
        Assert.Equal("Selected = Canal A", form.Label_Canal.Text)

        ' (13, 1300) is point 2 of channel B, since that series' X values run 9, 11, 13.
        Mouse("MouseDown", MouseButtons.Left, 13, 1300)
        Assert.True(form.Chart1.Series(1).Points(2).IsValueShownAsLabel)
        Assert.Equal("Selected = Canal B", form.Label_Canal.Text)
    End Sub

    <Fact>
    Public Sub Drag_MovesOnlyTheHitChannel()
        ' Channel B is set to item 7 beforehand, so the later asserts can show that dragging A
        ' leaves B's boxes on that item.
        form.ListBoxB.SelectedIndex = 7
        Mouse("MouseDown", MouseButtons.Left, 11, 1300)
        Mouse("MouseMove", MouseButtons.Left, 12, 2000)
        Assert.Equal(New PointF(12, PwmAt(2000)), form.ListBoxA.Items(2))
        Assert.Equal(12.0, form.Chart1.Series(0).Points(2).XValue)
        Assert.Equal({"12", PwmAt(2000).ToString(), "2"}, {form.txtXA.Text, form.txtYA.Text, form.txtIndexA.Text})
        Assert.Equal(New PointF(13, 1300), form.ListBoxB.Items(2))
        Assert.Equal({"19", "1300", "7"}, {form.txtXB.Text, form.txtYB.Text, form.txtIndexB.Text})

        Mouse("MouseDown", MouseButtons.Left, 13, 1300)
        Mouse("MouseMove", MouseButtons.Left, 12, 500)
        Assert.Equal(New PointF(12, PwmAt(500)), form.ListBoxB.Items(2))
        Assert.Equal({"12", PwmAt(500).ToString(), "2"}, {form.txtXB.Text, form.txtYB.Text, form.txtIndexB.Text})
        Assert.Equal(New PointF(12, PwmAt(2000)), form.ListBoxA.Items(2))
        Assert.Equal("2", form.txtIndexA.Text)
    End Sub

    <Fact>
    Public Sub Drag_PastTheAxesStopsAtTheirEnds()
        Mouse("MouseDown", MouseButtons.Left, 20, 0)
        ' X 26.3 and PWM -300 lie past the axes; the point is expected to stop at X 24 and PWM 0.
        Mouse("MouseMove", MouseButtons.Left, 26.3, -300)
        Assert.Equal(New PointF(24, 0), form.ListBoxA.Items(9))
        Mouse("MouseMove", MouseButtons.Left, -2, 4500)
        Assert.Equal(New PointF(0, 4095), form.ListBoxA.Items(9))
    End Sub

    <Fact>
    Public Sub RightClick_CommitsAndClearsTheSelection()
        Mouse("MouseDown", MouseButtons.Left, 11, 1300)
        ' A right press and release after selecting should keep the values in the text boxes and
        ' drop the selection, so the left move that follows changes neither list.
        Mouse("MouseDown", MouseButtons.Right, 11, 1300)
        Mouse("MouseUp", MouseButtons.Right, 11, 1300)
        Assert.Equal({"2", "11", "1300"}, {form.txtIndexA.Text, form.txtXA.Text, form.txtYA.Text})
        Mouse("MouseMove", MouseButtons.Left, 12, 2000)
        Assert.Equal(New PointF(11, 1300), form.ListBoxA.Items(2))
        Assert.Equal(New PointF(13, 1300), form.ListBoxB.Items(2))
    End Sub

    <Fact>
    Public Sub PressOnNoPoint_SelectsAndMovesNothing()
        ' No point has X 3, so the press misses every marker and the canal label keeps its text.
        Mouse("MouseDown", MouseButtons.Left, 3, 3000)
        Mouse("MouseMove", MouseButtons.Left, 11, 1300)
        Assert.Equal("Canal", form.Label_Canal.Text)
        Assert.Equal(New PointF(8, 0), form.ListBoxA.Items(0))
        Assert.Equal(New PointF(9, 0), form.ListBoxB.Items(0))
    End Sub

    <Fact>
    Public Sub Browse_ShowsTheChosenItem()
        ' Setting SelectedIndex raises SelectedIndexChanged, which is expected to copy the item's
        ' index, X and PWM into that channel's boxes.
        form.ListBoxA.SelectedIndex = 4
        form.ListBoxB.SelectedIndex = 7
        Assert.Equal({"4", "14", "3500"}, {form.txtIndexA.Text, form.txtXA.Text, form.txtYA.Text})
        Assert.Equal({"7", "19", "1300"}, {form.txtIndexB.Text, form.txtXB.Text, form.txtYB.Text})
    End Sub

End Class
