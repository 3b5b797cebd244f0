''' <summary>
''' Drives the wheel screen, reached through the menu's third button, with the WHEEL reading and
''' fourteen switch inputs, and reads back the calls it sends. Readings given to Driver.Run are in
''' place before the form opens, so WHEEL 5 counts toward the limits. The force-feedback check sets
''' check boxes in code, which raises their CheckedChanged handlers directly, and compares the whole
''' ordered list of calls.
''' </summary>
Public Class fWheelTests

    Private Shared Function OpenColumn() As fWheel
        Return Driver.OpenFromMenu(Of fWheel)(Function(menu) menu.Button3)
    End Function

    <Fact>
    Public Sub ColumnShowsReadingsLimitsRangeStabilityAndBar()
        Driver.Run(Sub()
                       Dim column = OpenColumn()
                       Driver.Pump(600)
                       Driver.SetInputs("WHEEL 1.5")
                       Driver.Pump(50)
                       Driver.SetInputs("WHEEL 8.5")
                       Driver.Pump(50)
                       ' The limits are now 1.5 to 8.5, a span of 7, which fails the range check.
                       Assert.NotEqual(Color.Green, column.wheelr.BackColor)
                       Driver.SetInputs("WHEEL 1")
                       Driver.Pump(50)
                       Driver.SetInputs("WHEEL 5")
                       Driver.Pump(50)
                       ' The reading of 1 widened the span to 7.5, which passes; 5 then shows both
                       ' as text and in the digital box.
                       Assert.Equal({"5", "5", "1", "8.5", "7.5"}, {column.wheelV.Text, column.wheeldigital.Text, column.wheelmin.Text, column.wheelmax.Text, column.wheelr.Text})
                       Assert.Equal({Color.Green, Color.Red}, {column.wheelr.BackColor, column.wheele.BackColor})
                       Assert.Equal(244, column.pbwheel.Width)
                       ' After 600 ms unchanged the stability box turns green, and 1000 ms more
                       ' turns the wheel label green.
                       Driver.Pump(600)
                       Assert.Equal(Color.Green, column.wheele.BackColor)
                       Driver.Pump(1000)
                       Assert.Equal(Color.Green, column.wheell.ForeColor)
                   End Sub, "WHEEL 5")
    End Sub

    <Fact>
    Public Sub SwitchesTickAndStayGreenOnceSeen()
        Driver.Run(Sub()
                       Dim column = OpenColumn()
                       Dim switches = {column.ini, column.ind, column.lpos, column.lcrc, column.lla, column.ndel, column.ntras, column.clx, column.limp1, column.limp2, column.limp3, column.agua, column.contact1, column.contact2}
                       ' KEY2 at 0.5 is not over half, so only the first thirteen boxes tick.
                       Driver.SetInputs("INTIZQ 1", "INTDER 1", "LUZPOS 1", "LUZCRUCE 1", "LUZLARGA 1", "FOGDEL 1", "FOGTRAS 1", "CLAXON 1", "WIPER1 1", "WIPER2 1", "WIPER3 1", "AGUA 1", "KEY1 1", "KEY2 0.5")
                       Driver.Pump(50)
                       Assert.Equal(Enumerable.Repeat(True, 13).Concat({False}), switches.Select(Function(s) s.Checked))
                       Driver.SetInputs()
                       Driver.Pump(50)
                       Assert.All(switches, Sub(s) Assert.False(s.Checked, s.Name))
                       ' Text colour remembers a switch once seen on: thirteen stay green after
                       ' clearing, while KEY2's stays red.
                       Assert.Equal(Enumerable.Repeat(Color.Green, 13).Concat({Color.Red}), switches.Select(Function(s) s.ForeColor))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ForceFeedbackStartsIdleAndFollowsItsBoxesAndTheLock()
        Driver.Run(Sub()
                       Dim column = OpenColumn()
                       ' Opening has already sent six calls leaving every effect idle; each box
                       ' change below appends its own calls to the same list.
                       column.activarcolumna.Checked = True
                       column.activarcolumna.Checked = False
                       ' CheckBox1 starts the vehicle, raising the first dynamic value and the
                       ' second road value to 0.5; CheckBox2 stops it and returns both to 0.
                       column.CheckBox1.Checked = True
                       column.CheckBox2.Checked = True
                       column.vibrtransm.Checked = True
                       column.colbloq.Checked = True
                       ' Setting Checked to the value it already holds raises no CheckedChanged,
                       ' so this line adds calls only if the lock step cleared the box.
                       column.vibrtransm.Checked = True
                       Assert.Equal({"FFB_updateDynamicParameters 0 0 0 0 0", "FFB_updateRoadParameters 0.5 0", "FFB_updateWheelParameters 0.5 0.5 0.5",
                                     "FFB_setActive 0", "FFB_setVehicleStarted 0", "FFB_setLock 0",
                                     "FFB_setActive 1", "FFB_setActive 0",
                                     "FFB_setVehicleStarted 1", "FFB_updateDynamicParameters 0.5 0 0 0 0", "FFB_updateRoadParameters 0.5 0.5",
                                     "FFB_setVehicleStarted 0", "FFB_updateDynamicParameters 0 0 0 0 0", "FFB_updateRoadParameters 0.5 0", "FFB_setLock 1",
                                     "FFB_setLock 0", "FFB_updateRoadParameters 0.5 0.5"}, Driver.Sent())
                   End Sub)
    End Sub

    <Fact>
    Public Sub FeedbackMotorSendsItsTrackBarOver255()
        Driver.Run(Sub()
                       Dim column = OpenColumn()
                       column.wheelm.Value = 255
                       Driver.Raise(column.wheelm, "Scroll", EventArgs.Empty)
                       ' Last is used because opening the column already sends its force-feedback
                       ' calls first.
                       Assert.Equal("setValue_JALTALORBabel WHEEL_F 1", Driver.Sent().Last())
                       Assert.Equal(Color.Green, column.Label11.ForeColor)
                   End Sub)
    End Sub
End Class
