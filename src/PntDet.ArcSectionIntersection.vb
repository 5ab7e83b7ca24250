' Two click handlers locate a new point P from known points A and B, write its coordinates to the
' form and, when the matching checkbox is ticked, its mean square errors. Angles use a 400-unit
' full circle, so 200 is a half turn. Each handler computes P twice, along a ray from A and along
' a ray from B, and outputs the average of the two results. Validation failures and failed
' text-to-number conversions are raised as exceptions and shown in a message box by each handler's
' Catch.
Imports System.Math
Partial Public Class PntDet
    Inherits System.Windows.Forms.Form

    Private Sub arcSection(sender As Object, e As System.EventArgs) Handles btnArcSectionSolve.Click

        Try

            ' isTextBoxEmpty reports through the shared errors flag, so it must run before the
            ' flag is read.
            isTextBoxEmpty()

            If errors = True Then
                Throw New Exception(invalidData)
            End If

            'Входни данни
            Dim Ax As Double = txtArcSectionXA.Text
            Dim Bx As Double = txtArcSectionXB.Text
            Dim Ay As Double = txtArcSectionYA.Text
            Dim By As Double = txtArcSectionYB.Text

            Dim SAPo As Double = txtArcSectionSAP.Text
            Dim SBPo As Double = txtArcSectionSBP.Text

            ' Coinciding A and B would give AB = 0 and no azimuth from A to B.
            If (Ax = Bx And Ay = By) Then
                Throw New Exception("Координатите на точки A и B съвпадат")
            End If

            If ((SAPo <= 0) Or (SBPo <= 0)) Then
                Throw New Exception("Отрицателни или нулеви дължини на страните SAP и SBP")
            End If
            ' These three checks are the strict triangle inequality on AB, SAP and SBP. Equality
            ' is rejected as well, because a flat triangle puts a zero into the half-angle roots
            ' below. Example: AB 10, SAP 6, SBP 5 passes all three checks.
            If Sqrt(((Ax - Bx) ^ 2) + ((Ay - By) ^ 2)) >= SAPo + SBPo Then
                Throw New Exception("Точките A, B и P не са върхове на триъгълник")
            End If
            If Sqrt(((Ax - Bx) ^ 2) + ((Ay - By) ^ 2)) + SAPo <= SBPo Then
                Throw New Exception("Точките A, B и P не са върхове на триъгълник")
            End If
            If Sqrt(((Ax - Bx) ^ 2) + ((Ay - By) ^ 2)) + SBPo <= SAPo Then
                Throw New Exception("Точките A, B и P не са върхове на триъгълник")
            End If


            'Алгоритъм
            'Стойностите на азимута, синуса и косинуса се изчисляват в radians

            'Необходими данни

            'Азимут AB
            Dim dY As Double = By - Ay
            Dim dX As Double = Bx - Ax
            Dim azimuthAB As Double = angle.headingAngle(dY, dX)

            'AB
            Dim AB As Double = Sqrt((dY ^ 2) + (dX ^ 2))

            'Полупериметър
            Dim s As Double = 0.5 * (SAPo + SBPo + AB)

            'А/
            Dim A As Double = 2 * angle.toGrad(Atan(Sqrt(((s - SAPo) * (s - AB)) / (s * (s - SBPo)))))

            'B/
            Dim B As Double = 2 * angle.toGrad(Atan(Sqrt(((s - SBPo) * (s - AB)) / (s * (s - SAPo)))))

            'P/
            Dim P As Double = 2 * angle.toGrad(Atan(Sqrt(((s - SAPo) * (s - SBPo)) / (s * (s - AB)))))

            'Азимут на права от точка A през т. O
            Dim Ao As Double = If(azimuthAB - A < 0, azimuthAB - A + 400, azimuthAB - A)

            'Азимут BA
            Dim azimuthBA As Double = If(azimuthAB < 200, azimuthAB + 200, azimuthAB - 200)

            'Azimut на права от точка В през т.О
            Dim Bo As Double = If((azimuthBA + B) > 400, (azimuthBA + B) - 400, azimuthBA + B)

            ' Ao turns the azimuth AB back by angle A and wraps the result into 0..400, so 50 − 70
            ' gives 380. Bo turns BA forward by angle B, so 250 + 170 = 420 wraps to 20. The two
            ' rays therefore meet on the same side of AB. X is taken with cosine and Y with sine.
            Dim Xo As Double = Ax + SAPo * Cos(angle.toRad(Ao))
            Dim Yo As Double = Ay + SAPo * Sin(angle.toRad(Ao))


            ' This is the same P reached from B along Bo with length SBP. In exact arithmetic it
            ' matches the point computed from A.
            Dim Xov As Double = Bx + SBPo * Cos(angle.toRad(Bo))
            Dim Yov As Double = By + SBPo * Sin(angle.toRad(Bo))

            'Изчисляване на средни кв. отн. грешки ако е избрана опцията
            If chkArcSectionMp.Checked Then

                Dim mA As Double = txtArcSectionA.Text
                Dim mB As Double = txtArcSectionB.Text

                ' The distance error is a constant part plus mB scaled by the mean side divided by
                ' 1000. Example: mA 5, mB 3, SAP + SBP 2000 gives 5 + 3·1 = 8.
                Dim mPo As Double = mA + (mB * ((SAPo + SBPo) / 1000 / 2))

                ' Dividing by sin P inflates the error as the angle at P approaches 0 or 200. The
                ' X error sums sin² of both azimuths, and the Y error sums cos².
                Dim mOx As Double = mPo / Sin(angle.toRad(P)) * Sqrt(Pow(Sin(angle.toRad(Ao)), 2) + Pow(Sin(angle.toRad(Bo)), 2))
                Dim mOy As Double = mPo / Sin(angle.toRad(P)) * Sqrt(Pow(Cos(angle.toRad(Ao)), 2) + Pow(Cos(angle.toRad(Bo)), 2))

                Dim mo As Double = (mPo / Sin(angle.toRad(P))) * Sqrt(2)


                txtArcSectionMx.Text = FormatNumber(mOx, 2, TriState.True, TriState.False, TriState.False)
                txtArcSectionMy.Text = FormatNumber(mOy, 2, TriState.True, TriState.False, TriState.False)
                txtArcSectionMp.Text = FormatNumber(mo, 2, TriState.True, TriState.False, TriState.False)

            Else
                ' Clearing the fields keeps earlier error values from being shown next to a new
                ' solution.
                txtArcSectionMx.Clear()
                txtArcSectionMy.Clear()
                txtArcSectionMp.Clear()
            End If


            'ИЗЧИСЛЯВАНЕ НА Xo и Yo
            Dim XoCenter As Double = (Xo + Xov) / 2
            ' The output is the average of the two computed positions of P.
            Dim YoCenter As Double = (Yo + Yov) / 2


            txtArcSectionXP.Text = FormatNumber(XoCenter, 3, TriState.True, TriState.False, TriState.False)
            txtArcSectionYP.Text = FormatNumber(YoCenter, 3, TriState.True, TriState.False, TriState.False)


        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try

    End Sub

    ''' <summary>
    ''' A forward intersection finds P from the angles B1 at A and B2 at B, measured from the base
    ''' AB.
    ''' </summary>
    Private Sub intersection(sender As Object, e As System.EventArgs) Handles btnIntersectionSolve.Click

        Try
            isTextBoxEmpty()

            If errors = True Then
                Throw New Exception(invalidData)
            End If

            'Входни данни

            Dim AXo As Double = txtIntersectionXA.Text
            Dim AYo As Double = txtIntersectionYA.Text
            Dim BXo As Double = txtIntersectionXB.Text
            Dim BYo As Double = txtIntersectionYB.Text

            Dim B1 As Double = txtIntersectionB1.Text
            Dim B2 As Double = txtIntersectionB2.Text

            If (AXo = BXo And AYo = BYo) Then
                Throw New Exception("Координатите на точки A и B съвпадат")
            End If
            ' The angle at P is C = 200 − (B1 + B2), so it must be positive. Together with the
            ' next check, this gives a real triangle.
            If (B1 + B2 >= 200) Then
                Throw New Exception("(B1 + B2) >= 200")
            End If
            If B1 <= 0 Or B2 <= 0 Then
                Throw New Exception("Невалидни стойности за ъглите B1 и B2")
            End If

            'Алгоритъм
            Dim azimuthAB As Double = angle.headingAngle(BYo - AYo, BXo - AXo)
            Dim AB As Double = Sqrt(((BYo - AYo) ^ 2) + ((BXo - AXo) ^ 2))

            Dim C As Double = 200 - (B1 + B2)

            ' By the law of sines, the side from A faces B2 and the side from B faces B1, each
            ' divided by sin C. Example: B1 = B2 = 50 gives C = 100 and AO = BO = AB·sin 50 gon.
            Dim AO_D As Double = (AB * Sin((angle.toRad(B2)))) / Sin(angle.toRad(C))
            Dim BO_D As Double = (AB * Sin((angle.toRad(B1)))) / Sin(angle.toRad(C))

            ' Ao and Bo use the same turning directions as in arcSection, so P lies on the same
            ' side of AB.
            Dim Ao As Double = If(azimuthAB - B1 < 0, azimuthAB - B1 + 400, azimuthAB - B1)
            Dim azimuthBA As Double = If(azimuthAB < 200, azimuthAB + 200, azimuthAB - 200)
            Dim Bo As Double = If((azimuthBA + B2) > 400, (azimuthBA + B2) - 400, azimuthBA + B2)

            Dim XoAO As Double = AXo + AO_D * Cos(angle.toRad(Ao))
            Dim YoAO As Double = AYo + AO_D * Sin(angle.toRad(Ao))
            Dim XoBO As Double = BXo + BO_D * Cos(angle.toRad(Bo))
            Dim YoBO As Double = BYo + BO_D * Sin(angle.toRad(Bo))

            Dim XO As Double = (XoAO + XoBO) / 2
            Dim YO As Double = (YoAO + YoBO) / 2

            Dim MO As Double
            Dim mB As Double

            txtIntersectionXP.Text = FormatNumber(XO, 3, TriState.True, TriState.False, TriState.False)
            txtIntersectionYP.Text = FormatNumber(YO, 3, TriState.True, TriState.False, TriState.False)

            If chkIntersectionMp.Checked Then
                mB = txtIntersectionMB.Text

                ' The angular error mB is divided by ro and sin C, then scaled by the root sum of
                ' squares of both side lengths.
                MO = mB / (ro * Sin(angle.toRad(C))) * Sqrt(Pow(AO_D, 2) + Pow(BO_D, 2))
                txtIntersectionMp.Text = FormatNumber(MO, 2, TriState.True, TriState.False, TriState.False)

            Else
                txtIntersectionMp.Clear()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, , defaultError)
        End Try

    End Sub

End Class
