''' <summary>
''' Reads wave period, wave height and grain size from three text boxes, passes them to a new Wave
''' object's Criticalsand, and shows its twelve results in four rows of three boxes. A second button
''' empties the inputs and outputs.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Double.TryParse uses the current culture and fails on empty or non-numeric text, as right
        ' after the clear button; the input is then reported and nothing is computed.
        Dim wavePeriod As Double, waveHeight As Double, grainSize As Double
        If Not Double.TryParse(period.Text, wavePeriod) OrElse Not Double.TryParse(wheight.Text, waveHeight) _
            OrElse Not Double.TryParse(particle.Text, grainSize) Then
            MessageBox.Show("請輸入數值")
            Exit Sub
        End If
        ' Grain size is scaled by 1/1000 before the call, so an entry of 0.25 is passed as
        ' 0.00025.
        grainSize = grainSize / 1000

        Dim user As New Wave
        ' The arguments go in height, period, grain order, which differs from the order they were
        ' parsed. The results are read only after this call.
        Call user.Criticalsand(waveHeight, wavePeriod, grainSize)
        criticalH1.Text = user.Hs1.ToString("f2")
        depthC1.Text = user.Dcr1.ToString("f2")
        shoal1.Text = user.Ks1.ToString("f2")
        criticalH2.Text = user.Hs2.ToString("f2")
        depthC2.Text = user.Dcr2.ToString("f2")
        shoal2.Text = user.Ks2.ToString("f2")
        criticalH3.Text = user.Hs3.ToString("f2")
        depthC3.Text = user.Dcr3.ToString("f2")
        shoal3.Text = user.Ks3.ToString("f2")
        criticalH4.Text = user.Hs4.ToString("f2")
        depthC4.Text = user.Dcr4.ToString("f2")
        shoal4.Text = user.Ks4.ToString("f2")
    End Sub

    ''' <summary>
    ''' The depth boxes are set to a single space rather than to empty text.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        period.Text = ""
        wheight.Text = ""
        particle.Text = ""
        shoal1.Text = ""
        criticalH1.Text = ""
        depthC1.Text = " "
        shoal2.Text = ""
        criticalH2.Text = ""
        depthC2.Text = " "
        shoal3.Text = ""
        criticalH3.Text = ""
        depthC3.Text = " "
        shoal4.Text = ""
        criticalH4.Text = ""
        depthC4.Text = " "
    End Sub
End Class
