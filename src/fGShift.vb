''' <summary>
''' Drives a calibration screen for a two-axis gear lever. Load seeds each axis's limits from the
''' current reading and starts the timers. Timer1 polls both axes, widens the observed limits,
''' measures the jump between samples and draws position bars. Button1 checks how far the current
''' reading sits from the middle of the range, and Timer5 combines the range, jump and middle checks
''' into a pass per axis. When both axes pass, Timer5 writes new calibration limits. The checks
''' share their results through the colours of labels, not through fields.
''' </summary>
Public Class fGShift

    ''' <summary>
    ''' The largest allowed distance between the current reading and the midpoint of the observed
    ''' range, checked in Button1.
    ''' </summary>
    Dim maxDeadZone As Single = 0.125
    ''' <summary>
    ''' These start at -1 but Load overwrites them before any timer uses them.
    ''' </summary>
    Dim minx As Single = -1
    Dim maxx As Single = -1
    Dim miny As Single = -1
    Dim maxy As Single = -1
    ''' <summary>
    ''' The limits last sent to setCalibration_JALTALORBabel, so Timer5 writes a calibration only
    ''' when a limit changes.
    ''' </summary>
    Dim lminx, lmaxx, lminy, lmaxy As Single

    ''' <summary>
    ''' The observed range of an axis must exceed this before its range label turns green.
    ''' </summary>
    Const minxRange As Single = 1.2
    Const minyRange As Single = 1.2
    ''' <summary>
    ''' A change larger than this between two Timer1 samples marks that axis's jump label red.
    ''' </summary>
    Const maxxEst As Single = 0.15
    Const maxyEst As Single = 0.15
    ''' <summary>
    ''' The previous Timer1 sample for each axis. Both start at 0, so the first jump is measured
    ''' from zero.
    ''' </summary>
    Dim lxx, lyy As Single
    ''' <summary>
    ''' Clamps v into min..max. With min 0 and max 438, a value of 500 gives 438 and -3 gives 0.
    ''' </summary>
    Private Function limit(ByVal v As Single, ByVal min As Single, ByVal max As Single) As Single
        If v < min Then
            Return min
        ElseIf v > max Then
            Return max
        Else
            Return v
        End If
    End Function
    Private Sub fGShift_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        minx = fMain.getAIValueForCalibration_JALTALORBabel("GEARX")
        miny = fMain.getAIValueForCalibration_JALTALORBabel("GEARY")
        ' Min and max start equal, so the range begins at 0 and grows only as the lever moves.
        maxx = minx
        maxy = miny
        ' Timer2, Timer3 and Timer4 each switch themselves off on their first tick, so starting
        ' them here runs them once.
        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True
        Timer4.Enabled = True

    End Sub

    Private Sub marchal_Click(sender As System.Object, e As System.EventArgs) Handles marchal.Click

    End Sub

    Private Sub GroupBox1_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim pw As Single

        Dim av As Single = fMain.getAIValueForCalibration_JALTALORBabel("GEARX")
        Dim estx, esty, rangex As Single

        Dim bv As Single = fMain.getAIValueForCalibration_JALTALORBabel("GEARY")
        xv.Text = av
        yv.Text = bv
        If av < minx Then minx = av
        If bv < miny Then miny = bv
        If av > maxx Then maxx = av
        If bv > maxy Then maxy = bv
        xmin.Text = minx
        xmax.Text = maxx
        ymin.Text = miny
        ymax.Text = maxy

        rangex = maxx - minx
        Dim rangey = maxy - miny
        xr.Text = rangex
        yr.Text = rangey
        If rangex > minxRange Then xr.BackColor = Color.Green
        If rangey > minyRange Then yr.BackColor = Color.Green
        ' Previous 0.4 and current 0.6 give 0.2, which is over 0.15, so the label turns red and
        ' Timer3 is restarted to turn it green again on its next tick.
        estx = Math.Abs(av - lxx)
        esty = Math.Abs(bv - lyy)
        lxx = av
        lyy = bv

        xe.Text = estx
        ye.Text = esty
        If estx > maxxEst Then
            xe.BackColor = Color.Red
            Timer3.Enabled = True
        End If
        If esty > maxyEst Then
            ye.BackColor = Color.Red
            Timer4.Enabled = True
        End If
        ' Maps the reading to 0..1 within the observed limits and then to 0..438 pixels. With min
        ' -1, max 1 and reading 0 the result is 219. While the range is still 0 the ratio is not a
        ' number, the width conversion fails, and the Catch sets the width to 0.
        av = av - (minx)
        av = av / (maxx - minx)
        pw = av * 438
        Try
            ppbx.Width = limit(pw, 0, 438)
        Catch ex As Exception
            ppbx.Width = 0
        End Try

        av = bv - (miny)
        av = av / (maxy - miny)
        pw = av * 438
        Try
            ppby.Width = limit(pw, 0, 438)
        Catch ex As Exception
            ppby.Width = 0
        End Try
        marcha.Text = fMain.getValue_JALTALORBabel("GEAR")
        ' The value is treated as a switch, with 0.5 as the threshold.
        If fMain.getValue_JALTALORBabel("FMANO") > 0.5 Then fmano.Checked = True Else fmano.Checked = False

        If fMain.getValue_JALTALORBabel("BELT") > 0.5 Then cinturon.Checked = True Else cinturon.Checked = False
        Dim cx As Object
        ' Nothing turns a checkbox back, so one that has been green stays green.
        For Each cx In GroupBox3.Controls
            If TypeOf cx Is CheckBox Then
                If cx.checked = True Then cx.ForeColor = Color.Green
            End If
        Next

    End Sub

    Private Sub gearm_Scroll(sender As Object, e As System.EventArgs) Handles gearm.Scroll
        ' Dividing by 255 makes a value of 255 send 1.
        fMain.setValue_JALTALORBabel("GEAR_F", gearm.Value / 255)
        If gearm.Value = 255 Then motorl.ForeColor = Color.Green

    End Sub

    Private Sub marcha_TextChanged(sender As System.Object, e As System.EventArgs) Handles marcha.TextChanged
        ' Each change of the shown gear flashes it red. Timer2 turns it green again only if both
        ' axis labels have already passed in Timer5.
        marcha.BackColor = Color.Red
        Timer2.Enabled = True
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        If xl.ForeColor = Color.Green And yl.ForeColor = Color.Green Then
            marcha.BackColor = Color.Green
        End If
        Timer2.Enabled = False
    End Sub

    Private Sub ear_CheckedChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        xe.BackColor = Color.Green
        Timer3.Enabled = False
    End Sub

    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        ye.BackColor = Color.Green
        Timer4.Enabled = False
    End Sub

    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        Dim a As Integer = 0

        ' An axis passes only when its range, jump and midpoint labels are all green. Those
        ' colours are set by Timer1, Timer3 or Timer4, and Button1.
        If xr.BackColor = Color.Green And xe.BackColor = Color.Green And desvx.BackColor = Color.Green Then
            a = a + 1
            xl.ForeColor = Color.Green
        Else
            xl.ForeColor = Color.Red
        End If
        If yr.BackColor = Color.Green And ye.BackColor = Color.Green And desvy.BackColor = Color.Green Then
            a = a + 1
            yl.ForeColor = Color.Green
        Else
            yl.ForeColor = Color.Red
        End If
        If a = 2 Then
            marchal.ForeColor = Color.Green
            marcha.BackColor = Color.Green
            'CALIBRAMOS MARCHA:
            If (lminx <> Single.Parse(xmin.Text)) Or (lmaxx <> Single.Parse(xmax.Text)) Then
                fMain.setCalibration_JALTALORBabel("GEARX", Single.Parse(xmin.Text), Single.Parse(xmax.Text))
            End If
            If (lminy <> Single.Parse(ymin.Text)) Or (lmaxy <> Single.Parse(ymax.Text)) Then
                fMain.setCalibration_JALTALORBabel("GEARY", Single.Parse(ymin.Text), Single.Parse(ymax.Text))
            End If
            ' These are refreshed only on a passing tick, so limits seen while an axis failed are
            ' still sent once both pass.
            lminx = Single.Parse(xmin.Text)
            lmaxx = Single.Parse(xmax.Text)
            lminy = Single.Parse(ymin.Text)
            lmaxy = Single.Parse(ymax.Text)

        Else
            marchal.ForeColor = Color.Red
            marcha.BackColor = Color.Red

        End If

    End Sub


    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The midpoint is half the range added to min. With min -1 and max 1 it is 0, so a reading
        ' of 0.1 gives a distance of 0.1, which is within 0.125 and shows green.
        Dim a As Single = (Single.Parse(xmax.Text) - Single.Parse(xmin.Text))
        a = (a / 2) + Single.Parse(xmin.Text)
        desvx.Text = Math.Abs(Single.Parse(xv.Text) - a)
        If Single.Parse(desvx.Text) > maxDeadZone Then
            desvx.BackColor = Color.Red
        Else
            desvx.BackColor = Color.Green
        End If

        a = (Single.Parse(ymax.Text) - Single.Parse(ymin.Text))
        a = (a / 2) + Single.Parse(ymin.Text)
        desvy.Text = Math.Abs(Single.Parse(yv.Text) - a)
        If Single.Parse(desvy.Text) > maxDeadZone Then
            desvy.BackColor = Color.Red
        Else
            desvy.BackColor = Color.Green
        End If
    End Sub

    Private Sub xr_TextChanged(sender As System.Object, e As System.EventArgs) Handles xr.TextChanged

    End Sub
End Class
