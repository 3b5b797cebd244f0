''' <summary>
''' Pedal and panel input check form that reads gas, brake and clutch analog values from fMain on
''' each Timer1 tick and shows the current value, the running min and max, the range and the change
''' since the previous tick, plus a bar for the position within the seen range. Load seeds the min
''' and max with one reading and then starts the timers. A range that passes its threshold turns
''' green for good. A jump above its noise threshold turns red until the matching Timer2, Timer3 or
''' Timer4 tick sets it green again. Timer5 folds both results into one label per pedal, and the
''' scrollbars and button write values back through fMain.
''' </summary>
Public Class fGear


    ''' <summary>
    ''' The -1 values are replaced in fGear_Load before Timer1 is enabled, so min and max both start
    ''' at the first reading.
    ''' </summary>
    Dim minGas As Single = -1
    Dim maxGas As Single = -1
    Dim minClutch As Single = -1
    Dim maxClutch As Single = -1
    Dim minBrake As Single = -1
    Dim maxBrake As Single = -1

    ''' <summary>
    ''' A pedal's range (max minus min) must exceed this to mark its range box green, in the units
    ''' returned by getAIValueForCalibration_JALTALORBabel.
    ''' </summary>
    Const minGasRange As Single = 0.4
    Const minClutchRange As Single = 0.5
    Const minBrakeRange As Single = 3
    ''' <summary>
    ''' The largest change allowed between two consecutive ticks before the change box is marked red
    ''' as noisy.
    ''' </summary>
    Const maxGasEst As Single = 0.02
    Const maxClutchEst As Single = 0.02
    Const maxBrakeEst As Single = 0.05

    ''' <summary>
    ''' Clamps v into [min, max], for example limit(500, 0, 438) gives 438 and limit(-3, 0, 438)
    ''' gives 0.
    ''' </summary>
    Function limit(ByVal v As Single, ByVal min As Single, ByVal max As Single) As Single
        If v < min Then
            Return min
        ElseIf v > max Then
            Return max
        Else
            Return v
        End If
    End Function

    ''' <summary>
    ''' Readings from the previous tick; they start at 0, so the first tick measures its change
    ''' against 0.
    ''' </summary>
    Dim lgg As Single
    Dim lbb As Single
    Dim lcc As Single


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim cvg, cvb, cvc As Single

        cvg = fMain.getAIValueForCalibration_JALTALORBabel("GAS")
        cvb = fMain.getAIValueForCalibration_JALTALORBabel("BRAKE")
        cvc = fMain.getAIValueForCalibration_JALTALORBabel("CLUTCH")

        gasV.Text = cvg
        brakeV.Text = cvb
        clutchV.Text = cvc

        ' Min and max only ever widen, so the range grows as the pedal is moved through its
        ' travel.
        If cvg < minGas Then minGas = cvg
        If cvb < minBrake Then minBrake = cvb
        If cvc < minClutch Then minClutch = cvc
        If cvg > maxGas Then maxGas = cvg
        If cvb > maxBrake Then maxBrake = cvb
        If cvc > maxClutch Then maxClutch = cvc

        gasmin.Text = minGas
        gasmax.Text = maxGas
        brakemin.Text = minBrake
        brakemax.Text = maxBrake
        clutchmin.Text = minClutch
        clutchmax.Text = maxClutch

        Dim rangeg, rangeb, rangec As Single
        rangeg = maxGas - minGas
        rangeb = maxBrake - minBrake
        rangec = maxClutch - minClutch

        gasr.Text = rangeg
        braker.Text = rangeb
        clutchr.Text = rangec

        ' No code sets these boxes back to another colour, so once green they stay green.
        If rangeg > minGasRange Then gasr.BackColor = Color.Green
        If rangec > minClutchRange Then clutchr.BackColor = Color.Green
        If rangeb > minBrakeRange Then braker.BackColor = Color.Green

        Dim estg, estb, estc As Single
        estg = Math.Abs(cvg - lgg)
        estb = Math.Abs(cvb - lbb)
        estc = Math.Abs(cvc - lcc)

        lgg = cvg
        lbb = cvb
        lcc = cvc

        gase.Text = estg
        brakee.Text = estb
        clutche.Text = estc

        ' Timer2 later sets the box back to green and disables itself, so red shows only for about
        ' one Timer2 interval after a jump.
        If estg > maxGasEst Then
            gase.BackColor = Color.Red
            Timer2.Enabled = True
        End If
        If estb > maxBrakeEst Then
            brakee.BackColor = Color.Red
            Timer3.Enabled = True
        End If
        If estc > maxClutchEst Then
            clutche.BackColor = Color.Red
            Timer4.Enabled = True
        End If

        Dim w As Single
        ' Position within the seen range scaled to 438 pixels, for example min 0.1, max 0.9 and
        ' reading 0.5 give 0.5 * 438 = 219. While max equals min the Single division gives NaN,
        ' limit passes NaN through unchanged, the conversion to the integer Width throws, and the
        ' Catch sets 0.
        w = (cvg - minGas) / (maxGas - minGas)
        w = w * 438
        Try
            pbgas.Width = limit(w, 0, 438)
        Catch ex As Exception
            pbgas.Width = 0
        End Try


        w = (cvc - minClutch) / (maxClutch - minClutch)
        w = w * 438
        ' The clutch bar is inverted: it is full when the reading is at its minimum and empty at
        ' its maximum.
        w = 438 - w
        Try
            pbclutch.Width = limit(w, 0, 438)
        Catch ex As Exception
            pbclutch.Width = 0
        End Try

        w = (cvb - minBrake) / (maxBrake - minBrake)
        w = w * 438
        Try
            pbbrake.Width = limit(w, 0, 438)
        Catch ex As Exception
            pbbrake.Width = 0
        End Try

        ' Each digital input counts as on when its value is above 0.5.
        If fMain.getValue_JALTALORBabel("ESPDOWN") > 0.5 Then eab.Checked = True Else eab.Checked = False
        If fMain.getValue_JALTALORBabel("ESPSEL") > 0.5 Then ece.Checked = True Else ece.Checked = False
        If fMain.getValue_JALTALORBabel("ESPUP") > 0.5 Then ear.Checked = True Else ear.Checked = False
        If fMain.getValue_JALTALORBabel("ESPLEFT") > 0.5 Then eiz.Checked = True Else eiz.Checked = False
        If fMain.getValue_JALTALORBabel("ESPRIGHT") > 0.5 Then ede.Checked = True Else ede.Checked = False
        If fMain.getValue_JALTALORBabel("WARNING") > 0.5 Then war.Checked = True Else war.Checked = False

        ' Checkboxes are set red in Load and turn green here once seen checked, never reverting,
        ' so green marks each input that has been activated at least once.
        Dim co
        For Each co In GroupBox3.Controls
            If TypeOf co Is CheckBox Then
                If co.checked = True Then
                    co.ForeColor = Color.Green
                End If
            End If
        Next


    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub fGear_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        minClutch = fMain.getAIValueForCalibration_JALTALORBabel("CLUTCH")
        minBrake = fMain.getAIValueForCalibration_JALTALORBabel("BRAKE")
        minGas = fMain.getAIValueForCalibration_JALTALORBabel("GAS")
        maxGas = minGas
        maxBrake = minBrake
        maxClutch = minClutch

        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True
        Timer4.Enabled = True

        Dim co
        For Each co In GroupBox3.Controls
            If TypeOf co Is CheckBox Then co.ForeColor = Color.Red
        Next

    End Sub

    Private Sub pbgass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbgass.Click

    End Sub

    Private Sub brakem_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brakem.Scroll
        ' The scrollbar value is divided by 255 before it is written, so 255 sends 1, and reaching
        ' 255 marks the label green.
        fMain.setValue_JALTALORBabel("BRAKE_F", brakem.Value / 255)
        If brakem.Value = 255 Then Label11.ForeColor = Color.Green
    End Sub

    Private Sub clutchm_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clutchm.Scroll
        fMain.setValue_JALTALORBabel("CLUTCH_F", clutchm.Value / 255)
        If clutchm.Value = 255 Then Label12.ForeColor = Color.Green
    End Sub


    Dim botw As Boolean = False
    ''' <summary>
    ''' botw holds the current warning state: the first click sends 1, the next sends 0, and the
    ''' button text turns green only on that switch-off path.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not botw Then
            fMain.setValue_JALTALORBabel("WARNL", 1)
            Button1.Text = "Apagar warning"
            botw = True
        Else
            Button1.ForeColor = Color.Green
            fMain.setValue_JALTALORBabel("WARNL", 0)
            Button1.Text = "Encender warning"
            botw = False
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' One-shot: the timer disables itself, so it fires again only after Timer1 re-enables it
        ' on another jump.
        Timer2.Enabled = False
        gase.BackColor = Color.Green
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        brakee.BackColor = Color.Green
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer4.Enabled = False
        clutche.BackColor = Color.Green
    End Sub

    Private Sub gase_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gase.TextChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' A pedal's label is green only while its range box is green and its change box is green
        ' at this moment, so a recent jump turns it red again.
        If clutchr.BackColor = Color.Green And clutche.BackColor = Color.Green Then lclutch.ForeColor = Color.Green Else lclutch.ForeColor = Color.Red
        If gasr.BackColor = Color.Green And gase.BackColor = Color.Green Then lgas.ForeColor = Color.Green Else lgas.ForeColor = Color.Red
        If braker.BackColor = Color.Green And brakee.BackColor = Color.Green Then lbrake.ForeColor = Color.Green Else lbrake.ForeColor = Color.Red
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
