' Handlers for the form's solve buttons, all working in grads (400 per circle), with X taken along
' the cosine and Y along the sine of an azimuth. Each handler calls isTextBoxEmpty, stops through
' the shared errors flag, parses its text boxes with CDbl, checks the geometry, computes, and
' writes results back through FormatNumber. Any exception, whether from parsing or from an
' explicit check, reaches that handler's Catch and is shown by MsgBox under the defaultError
' title. Resection finds P from three known points and two angles, with optional accuracy figures;
' direct and reverse convert between coordinates and distance with azimuth.
Option Explicit On
Partial Public Class PntDet
    Inherits System.Windows.Forms.Form

    Private Sub resection(sender As Object, e As EventArgs) Handles btnResectionSolve.Click

        Try
            ' The errors flag is read right after this call, so the call must come first.
            isTextBoxEmpty()

            If errors Then
                Throw New Exception(invalidData)
            End If

            ' CDbl parses with the current culture; text that is not a number throws, and the
            ' Catch reports it.
            Dim XA As Double = CDbl(txtResectionXA.Text)
            Dim YA As Double = CDbl(txtResectionYA.Text)
            Dim XB As Double = CDbl(txtResectionXB.Text)
            Dim YB As Double = CDbl(txtResectionYB.Text)
            Dim XC As Double = CDbl(txtResectionXC.Text)
            Dim YC As Double = CDbl(txtResectionYC.Text)
            Dim B1 As Double = CDbl(txtResectionB1.Text)
            Dim B2 As Double = CDbl(txtResectionB2.Text)

            ' AC is used as a base length and azimuth below, so A and C must differ.
            If XA = XB And YA = YB Then
                Throw New Exception("Координатите на точки A и B съвпадат")
            End If

            If XA = XC And YA = YC Then
                Throw New Exception("Координатите на точки A и C съвпадат")
            End If

            If XC = XB And YC = YB Then
                Throw New Exception("Координатите на точки C и B съвпадат")
            End If

            ' Only positivity is checked: if B1 + B2 equals 200, sin(B1 + B2) is zero and the
            ' length divisions give Infinity or NaN instead of an exception.
            If B1 <= 0 Or B2 <= 0 Then
                Throw New Exception("Невалидни стойности за ъглите B1 и B2")
            End If

            Dim AC, azimuthAP, azimuthCA, azimuthCP As Double
            Dim AP, CP, AP2, CP2 As Double
            Dim azimuthAP2, azimuthPC, anglePCB, azimuthPA, anglePBA, azimuthCP2 As Double
            Dim X1 As Double
            Dim X2 As Double
            Dim y1 As Double
            Dim y2 As Double
            Dim XP As Double
            Dim yP As Double
            ' Ъгли при т.A
            Dim azimuthAC As Double = angle.headingAngle((YC - YA), (XC - XA))
            AC = System.Math.Sqrt((System.Math.Pow((YC - YA), 2) + System.Math.Pow((XC - XA), 2)))
            ' Angles are in grads (400 per circle), and the result is wrapped into 0..400. For
            ' example, azimuthAC = 50 and B2 = 80 give -30 + 400 = 370.
            azimuthAP = If(azimuthAC - B2 < 0, azimuthAC - B2 + 400, azimuthAC - B2)
            ' A back azimuth differs by 200; this maps, for example, 370 to 170 and 50 to 250.
            azimuthCA = If(azimuthAC < 200, azimuthAC + 200, azimuthAC - 200)
            ' The wrap uses "> 400", so a sum of exactly 400 stays 400, which gives the same sine
            ' and cosine as 0.
            azimuthCP = If(azimuthCA + B1 > 400, azimuthCA + B1 - 400, azimuthCA + B1)
            ' Дължини при т.А
            AP = AC * System.Math.Sin(angle.toRad(B1)) / System.Math.Sin(angle.toRad(B1 + B2))
            CP = AC * System.Math.Sin(angle.toRad(B2)) / System.Math.Sin(angle.toRad(B1 + B2))
            X1 = XA + AP * System.Math.Cos(angle.toRad(azimuthAP))
            y1 = YA + AP * System.Math.Sin(angle.toRad(azimuthAP))
            X2 = XC + CP * System.Math.Cos(angle.toRad(azimuthCP))
            y2 = YC + CP * System.Math.Sin(angle.toRad(azimuthCP))
            ' Both legs give a position for P; the first estimate is their mean.
            XP = (X1 + X2) / 2
            yP = (y1 + y2) / 2
            ' Ъгли при т.B
            Dim azimuthPB As Double = angle.headingAngle((YB - yP), (XB - XP))
            azimuthPC = If(azimuthCP < 200, azimuthCP + 200, azimuthCP - 200)
            anglePCB = If(azimuthPB - azimuthPC < 0, azimuthPB - azimuthPC + 400, azimuthPB - azimuthPC)
            ' Ъгли при т.С
            azimuthPA = If(azimuthAP < 200, azimuthAP + 200, azimuthAP - 200)
            anglePBA = If(azimuthPA - azimuthPB < 0, azimuthPA - azimuthPB + 400, azimuthPA - azimuthPB)
            ' Those angles replace B2 and B1 in the azimuths from A and C, and the lengths keep
            ' sin(B1 + B2) as divisor.
            azimuthAP2 = If(azimuthAC + anglePCB > 400, azimuthAC + anglePCB - 400, azimuthAC + anglePCB)
            azimuthCP2 = If(azimuthCA - anglePBA < 0, azimuthCA - anglePBA + 400, azimuthCA - anglePBA)
            ' Дължини
            AP2 = AC * System.Math.Sin(angle.toRad(anglePBA)) / System.Math.Sin(angle.toRad(B1 + B2))
            CP2 = AC * System.Math.Sin(angle.toRad(anglePCB)) / System.Math.Sin(angle.toRad(B1 + B2))
            ' Coordinates of P
            X1 = XA + AP2 * System.Math.Cos(angle.toRad(azimuthAP2))
            y1 = YA + AP2 * System.Math.Sin(angle.toRad(azimuthAP2))
            X2 = XC + CP2 * System.Math.Cos(angle.toRad(azimuthCP2))
            y2 = YC + CP2 * System.Math.Sin(angle.toRad(azimuthCP2))
            XP = (X1 + X2) / 2
            yP = (y1 + y2) / 2

            ' Three decimals, with a leading zero for values below one.
            txtResectionXP.Text = FormatNumber(XP, 3, TriState.True)
            txtResectionYP.Text = FormatNumber(yP, 3, TriState.True)

            If chkResectionMp.Checked Then
                ' Text that is not a number throws, which the Catch reports.
                Dim mB As Double = CDbl(txtResectionMB.Text)

                ' S1, S2 and S3 are azimuths from A, B and C toward P, read with headingAngle
                ' taking the Y difference first.
                Dim S1 As Double = angle.headingAngle((yP - YA), (XP - XA))
                Dim S2 As Double = angle.headingAngle((yP - YB), (XP - XB))
                Dim S3 As Double = angle.headingAngle((yP - YC), (XP - XC))

                ' Дефиниране на елементите на уравненията на поправките
                Dim coefA1 As Double = ro / System.Math.Sqrt(System.Math.Pow((XP - XB), 2) + System.Math.Pow((yP - YB), 2)) * System.Math.Sin(angle.toRad(S2)) - ro / System.Math.Sqrt(System.Math.Pow((XP - XA), 2) + System.Math.Pow((yP - YA), 2)) * System.Math.Sin(angle.toRad(S1))
                Dim coefA2 As Double = ro / System.Math.Sqrt(System.Math.Pow((XP - XC), 2) + System.Math.Pow((yP - YC), 2)) * System.Math.Sin(angle.toRad(S3)) - ro / System.Math.Sqrt(System.Math.Pow((XP - XB), 2) + System.Math.Pow((yP - YB), 2)) * System.Math.Sin(angle.toRad(S2))
                Dim coefB1 As Double = (ro / System.Math.Sqrt(System.Math.Pow((XP - XB), 2) + System.Math.Pow((yP - YB), 2)) * System.Math.Cos(angle.toRad(S2)) - ro / System.Math.Sqrt(System.Math.Pow((XP - XA), 2) + System.Math.Pow((yP - YA), 2)) * System.Math.Cos(angle.toRad(S1))) * -1
                Dim coefB2 As Double = (ro / System.Math.Sqrt(System.Math.Pow((XP - XC), 2) + System.Math.Pow((yP - YC), 2)) * System.Math.Cos(angle.toRad(S3)) - ro / System.Math.Sqrt(System.Math.Pow((XP - XB), 2) + System.Math.Pow((yP - YB), 2)) * System.Math.Cos(angle.toRad(S2))) * -1
                ' det is the determinant of the two correction equations. If it is zero, the Double
                ' divisions below give Infinity or NaN rather than an exception.
                Dim det As Double = coefA1 * coefB2 - coefA2 * coefB1

                ' Mx = |mB|·sqrt(coefB1² + coefB2²)/|det|. For example, coefB1 = 3, coefB2 = 4,
                ' det = 10 and mB = 2 give Mx = 1.
                Dim Mx As Double = System.Math.Sqrt((1.0 / System.Math.Pow(det, 2)) * (System.Math.Pow(coefB1, 2) + System.Math.Pow(coefB2, 2)) * System.Math.Pow(mB, 2))
                Dim [My] As Double = System.Math.Sqrt((1.0 / System.Math.Pow(det, 2)) * (System.Math.Pow(coefA1, 2) + System.Math.Pow(coefA2, 2)) * System.Math.Pow(mB, 2))
                ' Mp works out to sqrt(Mx² + My²), because the same factor multiplies the sum of
                ' all four squared coefficients.
                Dim Mp As Double = System.Math.Sqrt((1.0 / System.Math.Pow(det, 2)) * (System.Math.Pow(coefA1, 2) + System.Math.Pow(coefA2, 2) + System.Math.Pow(coefB1, 2) + System.Math.Pow(coefB2, 2)) * System.Math.Pow(mB, 2))
                txtResectionMx.Text = FormatNumber(Mx, 2, TriState.True)
                txtResectionMy.Text = FormatNumber([My], 2, TriState.True)
                txtResectionMp.Text = FormatNumber(Mp, 2, TriState.True)
            Else
                ' Cleared so that results from an earlier checked run do not stay on screen.
                txtResectionMx.Clear()
                txtResectionMy.Clear()
                txtResectionMp.Clear()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try
    End Sub

    Private Sub direct(sender As Object, e As EventArgs) Handles btnDirectSolve.Click

        Try
            isTextBoxEmpty()

            If errors Then
                Throw New Exception(invalidData)
            End If

            Dim dblDirectXA As Double = CDbl(txtDirectXA.Text)
            Dim dblDirectYA As Double = CDbl(txtDirectYA.Text)
            Dim dblDirectSAB As Double = CDbl(txtDirectSAB.Text)
            Dim dblDirectAAB As Double = CDbl(txtDirectAAB.Text)

            ' The distance must be strictly positive.
            If dblDirectSAB <= 0 Then
                Throw New Exception("Невалидна стойност за страната AB")
            End If

            ' Both 0 and 400 are accepted, since they give the same direction.
            If dblDirectAAB < 0 Or dblDirectAAB > 400 Then
                Throw New Exception("Невалидна стойност за посочния ъгъл A на страната AB")
            End If

            ' For example, XA = 100, YA = 200, SAB = 10 and azimuth 100 give cos = 0 and sin = 1,
            ' so XB = 100 and YB = 210.
            Dim dblXB As Double = dblDirectXA + dblDirectSAB * System.Math.Cos(angle.toRad(dblDirectAAB))
            Dim dblYB As Double = dblDirectYA + dblDirectSAB * System.Math.Sin(angle.toRad(dblDirectAAB))

            txtDirectXB.Text = FormatNumber(dblXB, 3, TriState.True)
            txtDirectYB.Text = FormatNumber(dblYB, 3, TriState.True)

        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try

    End Sub

    Private Sub reverse(sender As Object, e As EventArgs) Handles ReverseSolveButton.Click

        Try
            isTextBoxEmpty()

            If errors Then
                Throw New Exception(invalidData)
            End If

            Dim dblReverseXA As Double = CDbl(txtReverseXA.Text)
            Dim dblReverseYA As Double = CDbl(txtReverseYA.Text)
            Dim dblReverseXB As Double = CDbl(txtReverseXB.Text)
            Dim dblReverseYB As Double = CDbl(txtReverseYB.Text)

            ' Equal points would give zero distance and an undefined azimuth.
            If dblReverseXA = dblReverseXB And dblReverseYA = dblReverseYB Then
                Throw New Exception("Координатите на точки A и B съвпадат")
            End If

            ' Euclidean distance from A to B.
            Dim dblSAB As Double = System.Math.Sqrt(System.Math.Pow((dblReverseXB - dblReverseXA), 2) + System.Math.Pow((dblReverseYB - dblReverseYA), 2))
            ' headingAngle takes the Y difference first and the X difference second, as in the
            ' other handlers.
            Dim dblAAB As Double = angle.headingAngle((dblReverseYB - dblReverseYA), (dblReverseXB - dblReverseXA))

            txtReverseSAB.Text = FormatNumber(dblSAB, 3, TriState.True)
            ' The azimuth gets four decimals and the distance three.
            txtReverseAAB.Text = FormatNumber(dblAAB, 4, TriState.True)

        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try

    End Sub

    Private Sub GooglePlus_Click(sender As Object, e As EventArgs) Handles lblGooglePlus.Click

        Try
            ' Process.Start hands the link to the system's default handler; if that fails, the
            ' exception is shown like the others.
            System.Diagnostics.Process.Start("https://plus.google.com/100000000000000000000")
        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try

    End Sub

End Class
