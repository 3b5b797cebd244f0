''' <summary>
''' Drives the pedal screen, reached through the menu's first button, with GAS, BRAKE and CLUTCH
''' readings plus the switch inputs, written through Driver.SetInputs while Driver.Pump lets its
''' timers run. Each wait has a role: 50 ms lets one new reading be taken, 600 ms unchanged turns a
''' stability box green, and a further 1000 ms settles the pedal's label. Calls for the feedback
''' motors and the warning light are read back from Driver.Sent.
''' </summary>
Public Class fGearTests

    Private Shared Function OpenPedals() As fGear
        Return Driver.OpenFromMenu(Of fGear)(Function(menu) menu.Button1)
    End Function

    <Fact>
    Public Sub PedalsShowReadingLimitsRangeStabilityAndBars()
        Driver.Run(Sub()
                       Dim pedals = OpenPedals()
                       Driver.Pump(600)
                       Driver.SetInputs("GAS 0.5", "BRAKE 4", "CLUTCH 1")
                       Driver.Pump(50)
                       ' Gas is now 0.25 within limits 0 to 0.5, brake 2 within 0 to 4, clutch
                       ' 0.125 within 0 to 1.
                       Driver.SetInputs("GAS 0.25", "BRAKE 2", "CLUTCH 0.125")
                       Driver.Pump(50)
                       Assert.Equal({"0.25", "0", "0.5", "0.5"}, {pedals.gasV.Text, pedals.gasmin.Text, pedals.gasmax.Text, pedals.gasr.Text})
                       Assert.Equal({"2", "0", "4", "4"}, {pedals.brakeV.Text, pedals.brakemin.Text, pedals.brakemax.Text, pedals.braker.Text})
                       Assert.Equal({"0.125", "0", "1", "1"}, {pedals.clutchV.Text, pedals.clutchmin.Text, pedals.clutchmax.Text, pedals.clutchr.Text})
                       ' Spans of 0.5, 4 and 1 all pass the range check.
                       Assert.Equal({Color.Green, Color.Green, Color.Green}, {pedals.gasr.BackColor, pedals.braker.BackColor, pedals.clutchr.BackColor})
                       Assert.Equal({Color.Red, Color.Red, Color.Red}, {pedals.gase.BackColor, pedals.brakee.BackColor, pedals.clutche.BackColor})
                       ' Gas and brake, each halfway between their limits, get 219; the clutch, an
                       ' eighth of the way up, gets 383.
                       Assert.Equal({219, 219, 383}, {pedals.pbgas.Width, pedals.pbbrake.Width, pedals.pbclutch.Width})
                       Driver.Pump(600)
                       Assert.Equal({Color.Green, Color.Green, Color.Green}, {pedals.gase.BackColor, pedals.brakee.BackColor, pedals.clutche.BackColor})
                       ' With range and stability boxes both green, a further 1000 ms turns each
                       ' pedal's label green.
                       Driver.Pump(1000)
                       Assert.Equal({Color.Green, Color.Green, Color.Green}, {pedals.lgas.ForeColor, pedals.lbrake.ForeColor, pedals.lclutch.ForeColor})
                   End Sub, "GAS 0", "BRAKE 0", "CLUTCH 0")
    End Sub

    <Fact>
    Public Sub BoxesKeepTheirColourAtTheirLimitsAndThePedalLabelNeedsBoth()
        Driver.Run(Sub()
                       Dim pedals = OpenPedals()
                       Driver.Pump(600)
                       ' Moves of 0.02, 0.05 and 0.02 from 0 are small enough to keep each
                       ' stability box green.
                       Driver.SetInputs("GAS 0.02", "BRAKE 0.05", "CLUTCH 0.02")
                       Driver.Pump(50)
                       Assert.Equal({Color.Green, Color.Green, Color.Green}, {pedals.gase.BackColor, pedals.brakee.BackColor, pedals.clutche.BackColor})
                       Driver.SetInputs("GAS 0.4", "BRAKE 3", "CLUTCH 0.5")
                       Driver.Pump(600)
                       Assert.Equal({Color.Green, Color.Green, Color.Green}, {pedals.gase.BackColor, pedals.brakee.BackColor, pedals.clutche.BackColor})
                       Driver.Pump(1000)
                       ' Spans of 0.4, 3 and 0.5 fall short, where spans of 0.5, 4 and 1 passed
                       ' above.
                       Assert.NotEqual(Color.Green, pedals.gasr.BackColor)
                       Assert.NotEqual(Color.Green, pedals.braker.BackColor)
                       Assert.NotEqual(Color.Green, pedals.clutchr.BackColor)
                       ' Stable readings alone do not turn a pedal label green while its range
                       ' fails.
                       Assert.Equal({Color.Red, Color.Red, Color.Red}, {pedals.lgas.ForeColor, pedals.lbrake.ForeColor, pedals.lclutch.ForeColor})
                   End Sub, "GAS 0", "BRAKE 0", "CLUTCH 0")
    End Sub

    <Fact>
    Public Sub SwitchesTickOverHalfAndStayGreenOnceSeen()
        Driver.Run(Sub()
                       Dim pedals = OpenPedals()
                       Dim switches = {pedals.ear, pedals.eab, pedals.eiz, pedals.ede, pedals.ece, pedals.war}
                       ' WARNING at 0.5 is not over half, so its box stays clear and its text red.
                       Driver.SetInputs("ESPUP 1", "ESPDOWN 1", "ESPLEFT 1", "ESPRIGHT 1", "ESPSEL 1", "WARNING 0.5")
                       Driver.Pump(50)
                       Assert.Equal({True, True, True, True, True, False}, switches.Select(Function(s) s.Checked))
                       Assert.Equal({Color.Green, Color.Green, Color.Green, Color.Green, Color.Green, Color.Red}, switches.Select(Function(s) s.ForeColor))
                       ' With no lines every input reads as off, yet a switch once seen on keeps
                       ' its green text.
                       Driver.SetInputs()
                       Driver.Pump(50)
                       Assert.All(switches, Sub(s) Assert.False(s.Checked))
                       Assert.Equal(Color.Green, pedals.ear.ForeColor)
                   End Sub)
    End Sub

    <Fact>
    Public Sub FeedbackMotorsSendTheirTrackBarOver255()
        Driver.Run(Sub()
                       Dim pedals = OpenPedals()
                       ' Setting Value does not raise Scroll, so the handlers run through
                       ' OnScroll; 255 over 255 sends 1 and 51 over 255 sends 0.2.
                       pedals.brakem.Value = 255
                       Driver.Raise(pedals.brakem, "Scroll", EventArgs.Empty)
                       pedals.clutchm.Value = 51
                       Driver.Raise(pedals.clutchm, "Scroll", EventArgs.Empty)
                       Assert.Equal({"setValue_JALTALORBabel BRAKE_F 1", "setValue_JALTALORBabel CLUTCH_F 0.2"}, Driver.Sent())
                       ' The brake label turns green at full value, while the clutch label at 51
                       ' does not.
                       Assert.Equal(Color.Green, pedals.Label11.ForeColor)
                       Assert.NotEqual(Color.Green, pedals.Label12.ForeColor)
                   End Sub)
    End Sub

    <Fact>
    Public Sub WarningLightButtonSwitchesOnThenOff()
        Driver.Run(Sub()
                       Dim pedals = OpenPedals()
                       pedals.Button1.PerformClick()
                       ' The first click sends WARNL 1 and changes the text to offer switching the
                       ' light off.
                       Assert.Equal("Apagar warning", pedals.Button1.Text)
                       Assert.NotEqual(Color.Green, pedals.Button1.ForeColor)
                       pedals.Button1.PerformClick()
                       Assert.Equal("Encender warning", pedals.Button1.Text)
                       Assert.Equal(Color.Green, pedals.Button1.ForeColor)
                       Assert.Equal({"setValue_JALTALORBabel WARNL 1", "setValue_JALTALORBabel WARNL 0"}, Driver.Sent())
                   End Sub)
    End Sub
End Class
