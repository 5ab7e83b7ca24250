''' <summary>
''' Turns a coordinate difference into a heading in grads (400 per turn), measured from positive dx
''' toward positive dy, and converts angles between radians and grads.
''' </summary>
Public Class Angle
    Private aab As Double

    Function headingAngle(ByVal dy, ByVal dx)

        If dy > 0 And dx > 0 Then
            aab = Math.Atan(Math.Abs(dy) / Math.Abs(dx)) * 63.661977236758132 ' 63.661977236758132 = 200/Pi и те радиани преобразува в грали.
        ElseIf dy > 0 And dx < 0 Then
            ' Example: dy=1, dx=-1 gives Atan(1)·200/π = 50, so 150 grads.
            aab = 200 - Math.Atan(Math.Abs(dy) / Math.Abs(dx)) * 63.661977236758132
        ElseIf dy < 0 And dx < 0 Then
            aab = 200 + Math.Atan(Math.Abs(dy) / Math.Abs(dx)) * 63.661977236758132
        ElseIf dx = 0 And dy > 0 Then
            aab = 100
        ElseIf dx = 0 And dy < 0 Then
            aab = 300
        ElseIf dx > 0 And dy = 0 Then
            aab = 0
        ElseIf dx < 0 And dy = 0 Then
            aab = 200
        Else
            ' Reached when dy is negative and dx positive (300 to 400), and also when both are
            ' zero.
            aab = 400 - Math.Atan(Math.Abs(dy) / Math.Abs(dx)) * 63.661977236758132
        End If

        Return aab
    End Function

    Function toGrad(ByVal angle)
        angle = angle * 63.661977236758132
        Return angle
    End Function

    Function toRad(ByVal angle)
        ' This factor is π/200, so 100 grads gives π/2 radians.
        angle = angle * 0.0157079632679489662
        Return angle
    End Function


End Class
