''' <summary>
''' Runs a steering wheel check form. Timer2 polls fMain for the wheel reading and the digital
''' inputs, tracks the widest range seen and the change since the last tick, draws a bar, and
''' mirrors each input into a checkbox. Load sets the force feedback to a fixed starting state,
''' seeds the range from the current reading and starts the timers. The checkbox handlers send
''' effect settings to fMain, and the lock box excludes the other three effects. Colours act as pass
''' marks: red at load, green once a condition is met, and Timer3 combines the range and stability
''' marks into one result.
''' </summary>
Public Class fWheel
    ''' <summary>
    ''' Load overwrites both -1 values with the first reading, so the range starts at zero.
    ''' </summary>
    Dim minWheel As Single = -1, maxWheel As Single = -1 'ultimos valores de min y max del volante

    ''' <summary>
    ''' A reading of 1.5 draws the full 488 bar and 8.5 draws an empty bar.
    ''' </summary>
    Dim minWheelG As Single = 1.5 'Valor mini del volante En Gradians 
    Dim maxWheelG As Single = 8.5 ' este es el valor max 
    ''' <summary>
    ''' wheelr turns green once max minus min exceeds this, and no shown code turns it back.
    ''' </summary>
    Const minWheelRange As Single = 7
    ''' <summary>
    ''' A change between ticks above this turns wheele red until Timer1 next ticks.
    ''' </summary>
    Const maxWheelEst As Single = 0.05
    ''' <summary>
    ''' Holds the previous tick's reading. It starts at 0, so the first tick measures its change
    ''' against 0.
    ''' </summary>
    Dim lww As Single

    Private Function limit(ByVal v As Single, ByVal min As Single, ByVal max As Single) As Single
        If (v < min) Then
            Return min
        End If
        If (v > max) Then
            Return max
        End If
        Return v
    End Function
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim val, valR As Single

        Dim valu, vRange, vStab As Single

        valu = fMain.getValue_JALTALORBabel("WHEEL")
        ' Only valR feeds the range, stability and bar; valu is only displayed.
        valR = fMain.getAIValueForCalibration_JALTALORBabel("WHEEL")
        wheelV.Text = valR
        wheeldigital.Text = valu


        'Mostrar valores
        If (valR < minWheel) Then minWheel = valR
        ' The seeded min and max can only widen, so the range never shrinks while the form is
        ' open.
        If (valR > maxWheel) Then maxWheel = valR


        wheelmin.Text = minWheel
        wheelmax.Text = maxWheel
        ' For example, min 1.0 and max 8.5 give 7.5, which is above 7, so wheelr turns green.
        vRange = maxWheel - minWheel
        wheelr.Text = vRange
        If (vRange > minWheelRange) Then
            wheelr.BackColor = Color.Green
        End If

        ' For example, 3.20 followed by 3.30 gives 0.10, which is above 0.05. The box turns red
        ' and Timer1 is re-armed to restore the green.
        vStab = Math.Abs(valR - lww)
        lww = valR
        wheele.Text = vStab
        If (vStab > maxWheelEst) Then
            wheele.BackColor = Color.Red
            Timer1.Enabled = True
        End If

        'dibujamos el progress bar dle volante
        val = valR
        ' Maps the reading onto 0 to 1 and then inverts it onto the bar width. For example, 5.0
        ' gives (5 - 1.5) / 7 = 0.5, then 244, then 488 - 244 = 244. Readings below 1.5 give more
        ' than 488 and are clamped.
        val = (val - minWheelG) / (maxWheelG - minWheelG) 'para poner un valor entre 0 o 1
        val = val * 488
        val = 488 - val
        Try
            pbwheel.Width = limit(val, 0, 488)

        Catch ex As Exception
            pbwheell.Value = 0 'para asegurarnos que no nos crasea aqui
        End Try

 
        ' Each input counts as on when its value is above 0.5. The same pattern repeats for every
        ' signal below.
        If (fMain.getValue_JALTALORBabel("INTIZQ") > 0.5) Then
            ini.Checked = True
        Else
            ini.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("INTDER") > 0.5) Then
            ind.Checked = True
        Else
            ind.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("LUZPOS") > 0.5) Then
            lpos.Checked = True
        Else
            lpos.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("LUZCRUCE") > 0.5) Then
            lcrc.Checked = True
        Else
            lcrc.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("LUZLARGA") > 0.5) Then
            lla.Checked = True
        Else
            lla.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("FOGDEL") > 0.5) Then
            ndel.Checked = True
        Else
            ndel.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("FOGTRAS") > 0.5) Then
            ntras.Checked = True
        Else
            ntras.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("CLAXON") > 0.5) Then
            clx.Checked = True
        Else
            clx.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("WIPER1") > 0.5) Then
            limp1.Checked = True
        Else
            limp1.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("WIPER2") > 0.5) Then
            limp2.Checked = True
        Else
            limp2.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("WIPER3") > 0.5) Then
            limp3.Checked = True
        Else
            limp3.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("AGUA") > 0.5) Then
            agua.Checked = True
        Else
            agua.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("KEY1") > 0.5) Then
            contact1.Checked = True
        Else
            contact1.Checked = False
        End If
        If (fMain.getValue_JALTALORBabel("KEY2") > 0.5) Then
            contact2.Checked = True
        Else
            contact2.Checked = False
        End If

        ' The code only ever sets green, never back to red, so green means the input was seen on
        ' at least once since Load.
        For Each ctrl As Object In GroupBox3.Controls

            If TypeOf ctrl Is CheckBox Then
                If (ctrl.checked = True) Then
                    ctrl.ForeColor = Color.Green

                End If

            End If
        Next

        'GROUP 4 LIGHTS

        For Each ctrl As Object In GroupBox4.Controls

            If TypeOf ctrl Is CheckBox Then
                If (ctrl.checked = True) Then
                    ctrl.ForeColor = Color.Green

                End If

            End If
        Next

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    ''' <summary>
    ''' FFB_setActive receives 1 or 0. The label turns green after any toggle, in either direction.
    ''' </summary>
    Private Sub activarcolumna_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles activarcolumna.CheckedChanged

        If activarcolumna.Checked = True Then
            fMain.FFB_setActive(1)
        Else
            fMain.FFB_setActive(0)
        End If
        activarcolumna.ForeColor = Color.Green
    End Sub

    Private Sub wheelm_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wheelm.Scroll
        ' Scales the 0 to 255 slider to 0 to 1. The label turns green only when the slider reaches
        ' 255.
        fMain.setValue_JALTALORBabel("WHEEL_F", wheelm.Value / 255)

        If (wheelm.Value = 255) Then
            Label11.ForeColor = Color.Green
        End If
    End Sub

    Private Sub fWheel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Seeds the range from the live reading so the first tick does not compare it against the
        ' -1 defaults.
        minWheel = fMain.getAIValueForCalibration_JALTALORBabel("WHEEL")
        maxWheel = minWheel
        ' Puts every effect in its unchecked state before the timers start. The values match what
        ' the checkbox handlers send when they are cleared.
        fMain.FFB_updateDynamicParameters(0, 0, 0, 0, 0)
        fMain.FFB_updateRoadParameters(0.5, 0)
        fMain.FFB_updateWheelParameters(0.5, 0.5, 0.5)

        fMain.FFB_setActive(0)
        fMain.FFB_setVehicleStarted(0)
        fMain.FFB_setLock(0)

        Timer2.Enabled = True
        ' Enabling Timer1 here makes wheele green on its first tick, before any instability is
        ' seen.
        Timer1.Enabled = True

        'GROUP 3 LIGHTS
        For Each ctrl As Object In GroupBox3.Controls

            ' Every checkbox starts red, and Timer2 turns it green once its input is seen on.
            If TypeOf ctrl Is CheckBox Then
                ctrl.ForeColor = Color.Red

            End If
        Next

        'GROUP 4 LIGHTS

        For Each ctrl As Object In GroupBox4.Controls

            If TypeOf ctrl Is CheckBox Then

                ctrl.ForeColor = Color.Red


            End If
        Next



    End Sub

    ''' <summary>
    ''' Clearing the three effect boxes fires their handlers, which send their off values when the
    ''' box was checked. Each of them clears colbloq when checked, so lock and the effects exclude
    ''' each other.
    ''' </summary>
    Private Sub colbloq_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colbloq.CheckedChanged
        If (colbloq.Checked = True) Then
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            vibrtransm.Checked = False
            fMain.FFB_setLock(1)
        Else
            fMain.FFB_setLock(0)
        End If
        colbloq.ForeColor = Color.Green
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If (CheckBox1.Checked = True) Then
            colbloq.Checked = False
            fMain.FFB_setVehicleStarted(1)
        Else
            fMain.FFB_setVehicleStarted(0)
        End If
        CheckBox1.ForeColor = Color.Green
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If (CheckBox2.Checked = True) Then
            colbloq.Checked = False
            ' Only the first dynamic parameter changes, to 0.5, and unchecking restores all zeros
            ' as in Load.
            fMain.FFB_updateDynamicParameters(0.5, 0, 0, 0, 0)
        Else
            fMain.FFB_updateDynamicParameters(0, 0, 0, 0, 0)
        End If
        CheckBox2.ForeColor = Color.Green
    End Sub

    Private Sub vibrtransm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vibrtransm.CheckedChanged
        If (vibrtransm.Checked = True) Then
            colbloq.Checked = False
            ' Only the second road parameter toggles, between 0.5 and 0. The first stays at the
            ' 0.5 that Load set.
            fMain.FFB_updateRoadParameters(0.5, 0.5)
        Else
            fMain.FFB_updateRoadParameters(0.5, 0)
        End If
        vibrtransm.ForeColor = Color.Green
    End Sub

    Private Sub GroupBox1_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub pbwheell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbwheell.Click

    End Sub

    ''' <summary>
    ''' Runs once per arming. It clears the red that Timer2 set and then disables itself until the
    ''' next jump.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        wheele.BackColor = Color.Green
        Timer1.Enabled = False
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' wheell is green only while both the range mark and the stability mark are green.
        If wheele.BackColor = Color.Green And wheelr.BackColor = Color.Green Then
            wheell.ForeColor = Color.Green
        Else
            wheell.ForeColor = Color.Red

        End If
    End Sub

    Private Sub wheelV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wheelV.TextChanged

    End Sub
End Class
