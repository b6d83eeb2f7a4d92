' Each test drives Form1 as the program makes it, firing its timers as they would fire, and reads
' what each gauge shows through its elements.
Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTheWindowWithItsThirteenGauges()
        Using form As New Form1()
            form.Show()
            Assert.True(form.IsHandleCreated)
            Assert.Equal("BeauGaugeExample062 - LED Digital Display", form.Text)
            ' Only the form's direct children are counted, so the thirteen gauges must sit on the
            ' form itself and not inside a container.
            Assert.Equal(13, form.Controls.OfType(Of AxBeauGaugeCtrlTrial)().Count())
        End Using
    End Sub

    <Fact>
    Public Sub Timer1CountsOnGauges1And2()
        Using form As New Form1()
            ' All three elements read one counter, and the test expects its first two ticks to
            ' show -99, then -98.
            AssertTicksShow(form, "Timer1", {"1.DigitalIndicator1", "2.DigitalIndicator1", "2.DigitalIndicator2"}, -99, -98)
        End Using
    End Sub

    <Fact>
    Public Sub Timer2FlipsTheStateIndicators()
        Using form As New Form1()
            ' Over three ticks the indicators alternate 1, 0, 1, and all three show the same state
            ' each time.
            AssertTicksShow(form, "Timer2", {"1.ImageStateIndicator1", "2.StateIndicator1", "2.StateIndicator2"}, 1, 0, 1)
        End Using
    End Sub

    <Fact>
    Public Sub Timer3DrivesTwoCounters()
        Using form As New Form1()
            ' Two counters advance together; gauges 3 and 12 show one, and gauges 4 and 11 show
            ' the other, 999 lower: 0 and -999 on the first tick, 1 and -998 on the second.
            For Each expected In {0, 1}
                Tick(form, "Timer3")
                AssertShows(form, expected, "3.DigitalIndicator1", "3.DigitalIndicator2", "3.DigitalIndicator3", "12.DigitalIndicator1")
                AssertShows(form, expected - 999, "4.DigitalIndicator1", "4.DigitalIndicator2", "4.DigitalIndicator3", "11.DigitalIndicator1")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Timer4CountsTenthsOnGauges5To8()
        Using form As New Form1()
            ' 0.0 is checked as "0", because both sides format the Double with ToString().
            AssertTicksShow(form, "Timer4", {"5.DigitalIndicator1", "6.DigitalIndicator1", "7.DigitalIndicator1", "8.DigitalIndicator1"}, 0.0, 0.1)
        End Using
    End Sub

    <Fact>
    Public Sub Timer5CountsTenthsOnGauges9And10()
        Using form As New Form1()
            AssertTicksShow(form, "Timer5", {"9.DigitalIndicator1", "10.DigitalIndicator1"}, -9.9, -9.8)
        End Using
    End Sub

    <Fact>
    Public Sub Timer6ShowsTheClock()
        Using form As New Form1()
            ' The display drops fractions of a second, so the lower bound truncates before to its
            ' whole second: before at 12:00:00.700 gives 12:00:00, which a shown 12:00:00 still
            ' meets.
            Dim before As DateTime = DateTime.Now
            Tick(form, "Timer6")
            Dim after As DateTime = DateTime.Now
            Dim text As String = form.Controls("AxBeauGaugeCtrlTrial13").Controls("DateTime1").Text
            ' The "DateTime1: " prefix that ShowElement adds is cut off before parsing with the
            ' same pattern SetDateTime formats with.
            Dim shown As DateTime = DateTime.ParseExact(text.Substring("DateTime1: ".Length), "yyyy/MM/dd HH:mm:ss", Nothing)
            Assert.InRange(shown, before.AddTicks(-(before.Ticks Mod TimeSpan.TicksPerSecond)), after)
        End Using
    End Sub

    <Fact>
    Public Sub CountersWrapPastTheirBounds()
        Using form As New Form1()
            ' Timer1 shows 999 once, then -99.
            SetCounter(form, "_nValue", 998)
            ' The counter set to 998 is shown by the first tick, so each tick is expected to show
            ' the value held before it advances.
            AssertTicksShow(form, "Timer1", {"1.DigitalIndicator1"}, 998, 999, -99)

            ' Timer3's counters wrap each at its own tick: 9999 to -999, then 9999 to 0.
            SetCounter(form, "_nValue3", 9998)
            SetCounter(form, "_nValue4", 9997)
            ' _nValue3 drives gauge 4 and _nValue4 drives gauge 3, so the arrays are checked
            ' against the crossed gauges.
            Dim counter3() As Double = {9998, 9999, -999, -998}
            Dim counter4() As Double = {9997, 9998, 9999, 0}
            For i As Integer = 0 To 3
                Tick(form, "Timer3")
                AssertShows(form, counter3(i), "4.DigitalIndicator1")
                AssertShows(form, counter4(i), "3.DigitalIndicator1")
            Next

            ' Timer4 wraps to 0 past 99999.9, Timer5 to -9.9 past 99.
            SetCounter(form, "_nValue5", 99999.9)
            AssertTicksShow(form, "Timer4", {"5.DigitalIndicator1"}, 99999.9, 0.0)
            SetCounter(form, "_nValue6", 98.9)
            AssertTicksShow(form, "Timer5", {"9.DigitalIndicator1"}, 98.9, 99.0, -9.9)
        End Using
    End Sub

    ' Raises the timer's Tick as the running timer does, so the handler runs through its Handles clause.
    Private Shared Sub Tick(ByVal form As Form1, ByVal timerName As String)
        ' Each timer is read as a non-public instance property of Form1, not as a field.
        Dim timer As Timer = GetType(Form1).GetProperty(timerName, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
        ' Only a timer the form has enabled is ticked, so a tick here matches one the running form
        ' would get.
        Assert.True(timer.Enabled)
        ' OnTick is protected, so reflection invokes it; it raises Tick to the form's handlers.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    Private Shared Sub SetCounter(ByVal form As Form1, ByVal field As String, ByVal value As Object)
        ' An unknown field name makes GetField return Nothing, and the SetValue call then throws,
        ' failing the test.
        GetType(Form1).GetField(field, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, value)
    End Sub

    ' Ticks the timer once a value, checking that each element then shows that value.
    Private Shared Sub AssertTicksShow(ByVal form As Form1, ByVal timerName As String, ByVal elements() As String, ByVal ParamArray values() As Double)
        For Each expected In values
            Tick(form, timerName)
            AssertShows(form, expected, elements)
        Next
    End Sub

    ' Each element is "gauge number.element name", e.g. "12.DigitalIndicator1".
    Private Shared Sub AssertShows(ByVal form As Form1, ByVal expected As Double, ByVal ParamArray elements() As String)
        For Each element In elements
            ' "12.DigitalIndicator1" splits into "12", which selects the control
            ' AxBeauGaugeCtrlTrial12, and "DigitalIndicator1", which is the element Label's name.
            Dim parts() As String = element.Split("."c)
            Dim gauge As Control = form.Controls("AxBeauGaugeCtrlTrial" & parts(0))
            ' Text is compared against "name: value" built the way ShowElement builds it, so
            ' number formatting must agree on both sides.
            Assert.Equal(parts(1) & ": " & expected.ToString(), gauge.Controls(parts(1)).Text)
        Next
    End Sub

End Class
