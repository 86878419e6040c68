''' <summary>
''' Checks that Wave.Newton solves the dispersion relation for kd and derives k, L, C and Cg from it
''' in three depth regimes.
''' </summary>
Public Class WaveTests
    Private Const g As Double = 9.8

    <Fact>
    Public Sub Newton_EachBranchSolvesDispersionRelation()
        ' Deep-water kd above 100, kd below 1, and kd between.
        For Each c In {(d:=2000.0, T:=3.0), (d:=5.0, T:=10.0), (d:=30.0, T:=5.0)}
            Dim w As New Wave
            w.Newton(c.d, c.T)
            Dim kd0 As Double = 2 * Math.PI * c.d / (g * c.T * c.T / (2 * Math.PI))
            ' For d 2000 and T 3, L0 is about 14.0 and kd0 about 895, so kd must equal kd0
            ' exactly.
            If kd0 > 100 Then
                Assert.Equal(kd0, w.kd)
            Else
                Assert.Equal(kd0, w.kd * Math.Tanh(w.kd), 6)
            End If
            Assert.Equal(w.kd / c.d, w.k, 9)
            Assert.Equal(2 * Math.PI / w.k, w.L, 6)
            Assert.Equal(w.L / c.T, w.C, 6)
            Assert.Equal(w.C / 2 * (1 + 2 * w.kd / Math.Sinh(2 * w.kd)), w.Cg, 6)
        Next
    End Sub
End Class
