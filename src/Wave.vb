Public Class Wave
    Public Ks As Double
    Public Hs As Double
    Public Ks1 As Double
    Public Hs1 As Double
    Public Dcr1 As Double

    Public Ks2 As Double
    Public Hs2 As Double
    Public Dcr2 As Double

    Public Ks3 As Double
    Public Hs3 As Double
    Public Dcr3 As Double

    Public Ks4 As Double
    Public Hs4 As Double
    Public Dcr4 As Double

    Public d As Double
    Public H As Double
    Public T As Double
    ''' <summary>
    ''' kd, L, k, C and Cg are written by Newton and read by Criticalsand right after each call, so
    ''' they always describe the depth most recently passed to Newton.
    ''' </summary>
    Public kd As Double
    Public L As Double
    Public k As Double
    Public C As Double
    Public Cg As Double
    Sub Criticalsand(ByVal H As Double, ByVal T As Double, ByVal dp As Double)
        Dim Dcrtemp As Double, Dcastemp As Double, m As Double, a As Double, bta As Double, alpha As Double

        ' Each pass picks one (alpha, bta) pair and iterates a depth to convergence on its own.
        ' Pass 1 uses exponent 0.25; passes 2 to 4 use 0.333 with decreasing alpha. Results land
        ' in the fields numbered by the pass.
        For i As Integer = 1 To 4
            If i = 1 Then
                bta = 0.25
                alpha = 5.85
            End If
            If i = 2 Then
                bta = 0.333
                alpha = 1.77
            End If
            If i = 3 Then
                bta = 0.333
                alpha = 0.741
            End If
            If i = 4 Then
                bta = 0.333
                alpha = 0.417
            End If

            ' The fixed-point iteration starts at twice the wave height. After the first pass, m
            ' makes each pass reuse the previous depth estimate. The loop ends once successive
            ' depths differ by at most 0.005.
            Dcastemp = H * 2.0
            m = 0.0
            a = 1.0
            Do While (a > 0.005)
                If m = 1.0 Then
                    Dcastemp = Dcrtemp
                End If
                Newton(Dcastemp, T)

                Dim sinh_kd As Double = Math.Sinh(kd)
                Dim cosh_kd As Double = Math.Cosh(kd)
                Dim tanhkd As Double = sinh_kd / cosh_kd
                Dim sinh_2kd As Double = Math.Sinh(2.0 * kd)
                ' Linear-theory shoaling coefficient 1/sqrt(tanh kd·(1+2kd/sinh 2kd)), taken at
                ' the current trial depth. The value from the final iteration is what remains
                ' stored for the case.
                Ks = 1.0 / Math.Sqrt((1.0 + (2.0 * kd / sinh_2kd)) * tanhkd)
                Hs = H * Ks
                If i = 1 Then
                    Ks1 = Ks
                    Hs1 = Hs
                End If
                If i = 2 Then
                    Ks2 = Ks
                    Hs2 = Hs
                End If
                If i = 3 Then
                    Ks3 = Ks
                    Hs3 = Hs
                End If
                If i = 4 Then
                    Ks4 = Ks
                    Hs4 = Hs
                End If

                ' Uses the H argument rather than the H field, and the wavelength L just set by
                ' Newton.
                Dim hs_Ho As Double = Ks * alpha * H / L * (L / dp) ^ bta

                ' Log(x+sqrt(x²+1)) is asinh(x), so the new depth is the one where sinh(k·depth)
                ' equals hs_Ho, using k from the trial depth.
                Dcrtemp = Math.Log(hs_Ho + Math.Sqrt(hs_Ho * hs_Ho + 1.0)) / k

                a = Math.Abs(Dcrtemp - Dcastemp)
                m = 1.0
            Loop

            If i = 1 Then
                Dcr1 = Dcrtemp
            End If
            If i = 2 Then
                Dcr2 = Dcrtemp
            End If
            If i = 3 Then
                Dcr3 = Dcrtemp
            End If
            If i = 4 Then
                Dcr4 = Dcrtemp
            End If
        Next
    End Sub
    ''' <summary>
    ''' Solves kd·tanh(kd) = 2πd/L0, with L0 = gT²/2π, by Newton's method on f(x) = x −
    ''' temp·coth(x). It then derives L, C, Cg and k from kd into the shared fields.
    ''' </summary>
    Sub Newton(ByVal d As Double, ByVal T As Double)
        Dim pi As Double = System.Math.PI
        Dim g As Double = 9.8
        Dim no_iteration As Integer = 100
        Dim temp As Double, kd_temp As Double
        Dim eps As Double
        Dim tolorance As Double
        Dim kd_temp_h As Double
        Dim sinh_kd As Double
        Dim cothkd As Double
        Dim coshkd As Double
        Dim sinh_2kd As Double
        ' temp is 2πd/L0. For example, d = 10 and T = 8 give L0 ≈ 99.8 and temp ≈ 0.63, which
        ' takes the middle branch.
        temp = 2.0 * pi * d / (g * T * T / (2.0 * pi))
        eps = 10.0
        tolorance = 0.00001
        kd_temp = 0.0
        ' Above 100, tanh(kd) is treated as 1, so kd equals temp without iterating.
        If (temp > no_iteration) Then
            kd = temp
        ElseIf (temp < 1.0) Then
            kd_temp_h = Math.Sqrt(d)
            Do While (Math.Abs(eps) > tolorance)
                sinh_kd = Math.Sinh(kd_temp_h)
                coshkd = Math.Cosh(kd_temp_h)
                cothkd = coshkd / sinh_kd
                kd_temp = kd_temp_h - (kd_temp_h - (temp * cothkd)) / (1.0 + (temp * (cothkd * cothkd - 1.0)))
                ' Iteration stops when the relative change between successive kd estimates falls
                ' to 1e-5 or below.
                eps = 1.0 - kd_temp / kd_temp_h
                kd_temp_h = kd_temp
            Loop
            kd = kd_temp
        Else
            kd_temp_h = temp
            Do While (Math.Abs(eps) > tolorance)
                sinh_kd = Math.Sinh(kd_temp_h)
                coshkd = Math.Cosh(kd_temp_h)
                cothkd = coshkd / sinh_kd
                kd_temp = kd_temp_h - ((kd_temp_h - (temp * cothkd)) / (1.0 + (temp * (cothkd * cothkd - 1.0))))
                eps = 1.0 - kd_temp / kd_temp_h
                kd_temp_h = kd_temp
            Loop
            kd = kd_temp
        End If
        ' L comes from kd and d, C equals L/T, and Cg scales C by the group velocity factor
        ' (1+2kd/sinh 2kd)/2.
        L = 2.0 * pi * d / kd
        C = 2.0 * pi * d / T / kd
        sinh_2kd = Math.Sinh(2.0 * kd)
        Cg = C / 2.0 * (1.0 + (2.0 * kd / sinh_2kd))
        k = kd / d
    End Sub
End Class
