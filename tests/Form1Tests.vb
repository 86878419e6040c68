''' <summary>
''' Drives the form through its buttons: Compute shows a new form, fills height, period and particle
''' size and clicks Button1, and each test disposes it. Results must match a Wave run directly;
''' Button2 must blank the text boxes, after which Button1 raises a dialog and fills nothing.
''' </summary>
Public Class Form1Tests
    Private Shared Function Compute(H As String, T As String, dp As String) As Form1
        Dim f As New Form1
        ' PerformClick does nothing unless the button can be selected, which needs a shown form.
        f.Show()
        f.wheight.Text = H
        f.period.Text = T
        f.particle.Text = dp
        f.Button1.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Compute_FillsFourCriteria()
        Dim w As New Wave
        ' Particle size 0.2 typed into the form must give the same results as 0.0002 here.
        w.Criticalsand(2, 8, 0.0002)
        Dim expected = {w.Dcr1, w.Hs1, w.Ks1, w.Dcr2, w.Hs2, w.Ks2, w.Dcr3, w.Hs3, w.Ks3, w.Dcr4, w.Hs4, w.Ks4}
        Using f = Compute("2", "8", "0.2")
            Dim shown = {f.depthC1, f.criticalH1, f.shoal1, f.depthC2, f.criticalH2, f.shoal2,
                         f.depthC3, f.criticalH3, f.shoal3, f.depthC4, f.criticalH4, f.shoal4}
            For i = 0 To 11
                Assert.Equal(expected(i).ToString("f2"), shown(i).Text)
            Next
        End Using
        ' Each criterion holds Dcr, Hs and Ks in turn; Hs must be twice Ks, and Dcr must shrink
        ' across criteria.
        For i = 0 To 9 Step 3
            Assert.Equal(2 * expected(i + 2), expected(i + 1))
            If i > 0 Then Assert.True(expected(i) < expected(i - 3))
        Next
    End Sub

    <Fact>
    Public Sub Clear_EmptiesInputsAndResults()
        Using f = Compute("2", "8", "0.2")
            f.Button2.PerformClick()
            For Each box As Control In f.Controls
                If TypeOf box Is TextBox Then Assert.Equal("", box.Text.Trim())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Compute_AfterClearReportsInputAndComputesNothing()
        Dim reported As Boolean
        Using f = Compute("2", "8", "0.2"), closer As New Timer With {.Interval = 200}
            f.Button2.PerformClick()
            ' The message box runs its own message loop; the timer closes it from there.
            AddHandler closer.Tick, Sub()
                                        ' ToList takes a snapshot of OpenForms, since closing a
                                        ' dialog removes it from that collection.
                                        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(o) o IsNot f).ToList()
                                            reported = True
                                            dialog.Close()
                                        Next
                                    End Sub
            closer.Start()
            f.Button1.PerformClick()
            closer.Stop()
            Assert.True(reported)
            Assert.Equal("", f.depthC1.Text.Trim())
        End Using
    End Sub
End Class
