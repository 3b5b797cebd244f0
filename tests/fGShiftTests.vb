''' <summary>
''' Drives the gear-lever screen, reached through the menu's second button, by rewriting its GEARX,
''' GEARY, GEAR and FMANO readings with Driver.SetInputs and letting its timers run with
''' Driver.Pump. The readings given to Driver.Run are written before the form opens, so they are the
''' first values it sees and count toward its limits. The checks cover the limits with their range
''' and stability colours, the centring check behind Button1, when setCalibration calls reach
''' Driver.Sent, and the value sent from the feedback-motor track bar.
''' </summary>
Public Class fGShiftTests

    Private Shared Function OpenLever() As fGShift
        Return Driver.OpenFromMenu(Of fGShift)(Function(menu) menu.Button2)
    End Function

    <Fact>
    Public Sub LeverShowsReadingLimitsRangeStabilityBarsGearAndSensors()
        Driver.Run(Sub()
                       Dim lever = OpenLever()
                       Driver.Pump(600)
                       Driver.SetInputs("GEARX -2.5", "GEARY 2", "GEAR 2", "FMANO 1")
                       Driver.Pump(50)
                       ' X is now -2.75 within limits -3 to -2.5, and Y is 1 within limits 0 to 2,
                       ' so both sit halfway.
                       Driver.SetInputs("GEARX -2.75", "GEARY 1", "GEAR 2", "FMANO 1")
                       Driver.Pump(50)
                       Assert.Equal({"-2.75", "-3", "-2.5", "0.5"}, {lever.xv.Text, lever.xmin.Text, lever.xmax.Text, lever.xr.Text})
                       Assert.Equal({"1", "0", "2", "2"}, {lever.yv.Text, lever.ymin.Text, lever.ymax.Text, lever.yr.Text})
                       ' A span of 0.5 fails the range check while a span of 2 passes it.
                       Assert.NotEqual(Color.Green, lever.xr.BackColor)
                       Assert.Equal(Color.Green, lever.yr.BackColor)
                       ' Both readings moved within the last 50 ms, so the stability boxes are
                       ' still red.
                       Assert.Equal({Color.Red, Color.Red}, {lever.xe.BackColor, lever.ye.BackColor})
                       ' Both bars get the same width because both readings sit halfway between
                       ' their limits.
                       Assert.Equal({219, 219}, {lever.ppbx.Width, lever.ppby.Width})
                       Assert.Equal("2", lever.marcha.Text)
                       Assert.Equal({True, False}, {lever.fmano.Checked, lever.cinturon.Checked})
                       Assert.Equal(Color.Green, lever.fmano.ForeColor)
                       Driver.Pump(600)
                       Assert.Equal({Color.Green, Color.Green}, {lever.xe.BackColor, lever.ye.BackColor})
                   End Sub, "GEARX -3", "GEARY 0", "GEAR 1")
    End Sub

    <Fact>
    Public Sub CentringPassesWithinAnEighthOfTheMidpoint()
        Driver.Run(Sub()
                       Dim lever = OpenLever()
                       Driver.Pump(50)
                       Driver.SetInputs("GEARX 1", "GEARY 1")
                       Driver.Pump(50)
                       Driver.SetInputs("GEARX 0.1", "GEARY 0.75")
                       Driver.Pump(50)
                       lever.Button1.PerformClick()
                       ' X's limits are -1 to 1, midpoint 0, so 0.1 is off by 0.1, inside an
                       ' eighth of the span of 2 (0.25); Y's are 0 to 1, midpoint 0.5, so 0.75 is
                       ' off by 0.25, beyond 0.125.
                       Assert.Equal({"0.1", "0.25"}, {lever.desvx.Text, lever.desvy.Text})
                       Assert.Equal({Color.Green, Color.Red}, {lever.desvx.BackColor, lever.desvy.BackColor})
                   End Sub, "GEARX -1", "GEARY 0")
    End Sub

    <Fact>
    Public Sub CalibrationIsSentOnlyWhileBothAxesPassAndOnlyWhenTheLimitsChange()
        Driver.Run(Sub()
                       Dim lever = OpenLever()
                       Driver.Pump(50)
                       Driver.SetInputs("GEARX 0.65", "GEARY 0.5")
                       Driver.Pump(50)
                       Driver.SetInputs("GEARX 0", "GEARY 0")
                       Driver.Pump(600)
                       ' Centring passes here: both axes rest at 0, the midpoint of -0.65 to 0.65
                       ' and of -0.5 to 0.5.
                       lever.Button1.PerformClick()
                       ' Steps no larger than 0.15 keep the axes stable while the limits widen; GEARY's range
                       ' stays at 1.2 and fails until the last step.
                       For i = 1 To 5
                           Driver.SetInputs("GEARX " & 0.14 * i, "GEARY " & -0.14 * i)
                           Driver.Pump(50)
                       Next
                       ' The 1100 ms wait gives the form time to send, yet nothing goes while
                       ' GEARY fails.
                       Driver.Pump(1100)
                       Assert.Empty(Driver.Sent())
                       ' Another step of 0.14; GEARY now spans -0.84 to 0.5, which is 1.34, and
                       ' passes, so both axes' limits are sent.
                       Driver.SetInputs("GEARX 0.84", "GEARY -0.84")
                       Driver.Pump(1100)
                       Dim calibration = {"setCalibration_JALTALORBabel GEARX -0.65 0.84", "setCalibration_JALTALORBabel GEARY -0.84 0.5"}
                       Assert.Equal(calibration, Driver.Sent())
                       ' A further wait with unchanged limits must add nothing to the calls sent.
                       Driver.Pump(1100)
                       Assert.Equal(calibration, Driver.Sent())
                   End Sub, "GEARX -0.65", "GEARY -0.5")
    End Sub

    <Fact>
    Public Sub LimitsSeenBeforeTheCentringTestAreSentOnceBothAxesPass()
        Driver.Run(Sub()
                       Dim lever = OpenLever()
                       Driver.Pump(50)
                       Driver.SetInputs("GEARX 0.7", "GEARY 0.7")
                       Driver.Pump(50)
                       Driver.SetInputs("GEARX 0", "GEARY 0")
                       ' The limits -0.7 to 0.7 span 1.4 on each axis and already pass before
                       ' Button1 is clicked.
                       Driver.Pump(1600)
                       lever.Button1.PerformClick()
                       Driver.Pump(1100)
                       ' Once centring passes, the limits gathered earlier are sent without any
                       ' new reading.
                       Assert.Equal({"setCalibration_JALTALORBabel GEARX -0.7 0.7", "setCalibration_JALTALORBabel GEARY -0.7 0.7"}, Driver.Sent())
                   End Sub, "GEARX -0.7", "GEARY -0.7")
    End Sub

    <Fact>
    Public Sub FeedbackMotorSendsItsTrackBarOver255()
        Driver.Run(Sub()
                       Dim lever = OpenLever()
                       lever.gearm.Value = 255
                       ' Setting Value does not raise Scroll, so the handler runs through
                       ' OnScroll; 255 over 255 is sent as 1.
                       Driver.Raise(lever.gearm, "Scroll", EventArgs.Empty)
                       Assert.Equal({"setValue_JALTALORBabel GEAR_F 1"}, Driver.Sent())
                       Assert.Equal(Color.Green, lever.motorl.ForeColor)
                   End Sub)
    End Sub
End Class
