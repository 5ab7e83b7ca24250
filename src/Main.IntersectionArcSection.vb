Imports PntDet.PointDetermination, System.Globalization, System.Math

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Параметри

    ''' <summary>
    ''' Подпрограма за изчисляванена координатите на точка в секущ напред.
    ''' </summary>
    Private Sub intersection() Handles btnIntersectionSolve.Click
        Try
            Dim a, b, e, o As Double, x, y, z As Double
            Dim temp As Double, mB As Double, ma As Double
            Dim known(3) As Point
            Dim KnownX As Point
            Dim KnownB As Point
            Dim m1 As Double
            Dim m2 As Double
            isTextBoxEmpty()
            ' Any failure, including Parse on non-numeric text, lands in the Catch as a warning.
            ' Results already written to the boxes are left as they were.
            If errors = True Then Throw New System.Exception(My.Resources.invalidInputData)
            KnownX.X = Double.Parse(txtIntersectionXA.Text)
            KnownX.Y = Double.Parse(txtIntersectionYA.Text)
            KnownB.X = Double.Parse(txtIntersectionXB.Text)
            KnownB.Y = Double.Parse(txtIntersectionYB.Text)
            ' y is the angle at A and z the angle at B, both in grads, where 200 is a straight
            ' angle.
            y = Double.Parse(txtIntersectionB1.Text)
            z = Double.Parse(txtIntersectionB2.Text)
            'Проверка за еднакви точки
            If KnownX.X = KnownB.X And KnownX.Y = KnownB.Y Then _
                Throw New System.Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
            'Проверка за надсочени ъгли
            If y + z >= 200 Then Throw New System.Exception(My.Resources.invalidAngleValue)
            'Проверка за неотрицателен или нулев ъгъл
            If y <= 0 Or z <= 0 Then Throw New System.Exception(My.Resources.invalidAngleValue)
            'Посочващ ъгъл и разстояние
            a = angle.headingAngle(KnownB.Y - KnownX.Y, KnownB.X - KnownX.X)
            b = Sqrt((KnownB.Y - KnownX.Y) ^ 2 + (KnownB.X - KnownX.X) ^ 2)
            'Останал ъгъл на триъгълника
            e = 200 - (y + z)
            'Дължина на страна единсочено засечка
            x = (b * Sin(angle.toRad(z))) / Sin(angle.toRad(e))
            'Дължина на страна обратна засечка
            m1 = (b * Sin(angle.toRad(y))) / Sin(angle.toRad(e))
            'Посочващ на страна единсочено засечка
            temp = a - y
            ' A negative azimuth is wrapped by one full circle of 400 grads.
            o = If(temp < 0, temp + 400, temp)
            'Обратен посочващ ъгъл
            temp = If(a < 200, a + 200, a - 200)
            'Посочващ на страна обратна засечка
            m2 = If(temp + z > 400, temp + z - 400, temp + z)
            'Единсочена засечка
            known(0).X = KnownX.X + x * Cos(angle.toRad(o))
            ' Subtracting y at A and adding z at B puts P on the same side of AB in both
            ' computations. The mirror-image solution is never produced.
            known(0).Y = KnownX.Y + x * Sin(angle.toRad(o))
            'Обратна засечка
            known(1).X = KnownB.X + m1 * Cos(angle.toRad(m2))
            known(1).Y = KnownB.Y + m1 * Sin(angle.toRad(m2))
            'Среднопретеглена точка
            known(2).X = (known(0).X + known(1).X) / 2
            ' Both estimates describe the same P and differ only by rounding. The average spreads
            ' that difference.
            known(2).Y = (known(0).Y + known(1).Y) / 2
            'Извеждане на резултатите
            txtIntersectionXP.Text = FormatNumber(known(2).X, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            ' No digit grouping and no parentheses for negatives.
            txtIntersectionYP.Text = FormatNumber(known(2).Y, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            If chkIntersectionAccuracyAnalysis.Checked = True Then
                mB = Double.Parse(txtIntersectionMB.Text)
                ' The error grows as sin(e) shrinks, so a narrow angle at P inflates it. e stays
                ' above zero because y+z < 200 was checked.
                ma = mB / (ro * Sin(angle.toRad(e))) * Sqrt(x ^ 2 + m1 ^ 2) * multiplier(cfg.aaDimension)
                txtIntersectionMp.Text = FormatNumber(ma, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
            Else
                txtIntersectionMp.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub
    ''' <summary>
    ''' Подпрограма за изчисляванена координатите на точка в дъга през две точки.
    ''' </summary>
    Private Sub arcSection() Handles btnArcSectionSolve.Click
        Try
            Dim a, b, e, o As Double, x, y, z, g, k As Double
            Dim m, p, m3 As Double
            Dim temp As Double
            Dim knownX(3) As Point
            Dim KnownA As Point
            Dim KnownB As Point
            Dim m1, m2, Ml As Double
            Dim errX, errY, errP As Double
            isTextBoxEmpty()
            If errors = True Then Throw New System.Exception(My.Resources.invalidInputData)
            KnownA.X = Double.Parse(txtArcSectionXA.Text)
            KnownA.Y = Double.Parse(txtArcSectionYA.Text)
            KnownB.X = Double.Parse(txtArcSectionXB.Text)
            KnownB.Y = Double.Parse(txtArcSectionYB.Text)
            z = Double.Parse(txtArcSectionSAP.Text)
            g = Double.Parse(txtArcSectionSBP.Text)
            'Проверка за еднакви точки
            If KnownA.X = KnownB.X And KnownA.Y = KnownB.Y Then _
                Throw New System.Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
            'Проверка за неотрицателна или нулева дължина на страна
            If z <= 0 Or g <= 0 Then Throw New System.Exception(My.Resources.negativeOrZeroLengthSide)
            'Проверка за образуване на триъгълник с двете точки и дължините на страните до неизвестната точка
            If Sqrt((KnownA.X - KnownB.X) ^ 2 + (KnownA.Y - KnownB.Y) ^ 2) >= z + g Then _
                Throw New System.Exception(My.Resources.notAVerticesOfATriangle)
            ' Together with the check above, these keep the triangle strict. A collinear case
            ' would put a zero into a half-angle denominator and make sin(m3) zero.
            If Sqrt((KnownA.X - KnownB.X) ^ 2 + (KnownA.Y - KnownB.Y) ^ 2) + z <= g Then _
                Throw New System.Exception(My.Resources.notAVerticesOfATriangle)
            If Sqrt((KnownA.X - KnownB.X) ^ 2 + (KnownA.Y - KnownB.Y) ^ 2) + g <= z Then _
                Throw New System.Exception(My.Resources.notAVerticesOfATriangle)

            'Изчисления на посочващия ъгъл и разстоянието между двете известни точки
            a = KnownB.Y - KnownA.Y
            b = KnownB.X - KnownA.X
            e = angle.headingAngle(a, b)
            ' x is side AB. With z and g it feeds the half-angle formulas. Example: AB=5, AP=3,
            ' BP=4 gives k=6, and the P term is sqrt(3·2/(6·1))=1, so m3 is twice atan(1), the
            ' right angle.
            x = Sqrt(a ^ 2 + b ^ 2)
            'Изчисляване на полупериметъра
            k = 0.5 * (z + g + x)
            'Изчисляване на ъглите на триъгълника по формулата за половин ъгъл
            'Ъгъл при A
            m = 2 * angle.toGrad(Atan(Sqrt(((k - z) * (k - x)) / (k * (k - g)))))
            'Ъгъл при B
            p = 2 * angle.toGrad(Atan(Sqrt(((k - g) * (k - x)) / (k * (k - z)))))
            'Ъгъл при P
            m3 = 2 * angle.toGrad(Atan(Sqrt(((k - z) * (k - g)) / (k * (k - x)))))
            'Посочващ на страна AP
            o = If(e - m < 0, e - m + 400, e - m)
            'Обратен посочващ ъгъл
            temp = If(e < 200, e + 200, e - 200)
            'Посочващ на страна BP
            y = If(temp + p > 400, temp + p - 400, temp + p)
            'Точка от страна AP
            knownX(0).X = KnownA.X + z * Cos(angle.toRad(o))
            ' As in intersection, subtracting m at A and adding p at B keeps both computations of
            ' P on the same side of AB.
            knownX(0).Y = KnownA.Y + z * Sin(angle.toRad(o))
            'Точка от страна BP
            knownX(1).X = KnownB.X + g * Cos(angle.toRad(y))
            knownX(1).Y = KnownB.Y + g * Sin(angle.toRad(y))
            If chkArcSectionAccuracyAnalysis.Checked = True Then
                m1 = Double.Parse(txtArcSectionA.Text)
                m2 = Double.Parse(txtArcSectionB.Text)
                ' The factor is the mean of AP and BP times 0.001, so AP+BP=2000 makes it 1 and Ml
                ' = m1 + m2 before scaling.
                Ml = (m1 + m2 * ((z + g) * 0.001 * 0.5)) * multiplier(cfg.aaDimension)
                ' sin(m3) is above zero because the triangle checks keep m3 between 0 and 200
                ' grads. The azimuths of both sides set how the error splits between X and Y.
                errX = Ml / Sin(angle.toRad(m3)) * Sqrt(Sin(angle.toRad(o)) ^ 2 + Sin(angle.toRad(y)) ^ 2)
                errY = Ml / Sin(angle.toRad(m3)) * Sqrt(Cos(angle.toRad(o)) ^ 2 + Cos(angle.toRad(y)) ^ 2)
                errP = Ml / Sin(angle.toRad(m3)) * Sqrt(2)
                txtArcSectionMx.Text = FormatNumber(errX, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
                txtArcSectionMy.Text = FormatNumber(errY, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
                txtArcSectionMp.Text = FormatNumber(errP, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
            Else
                txtArcSectionMx.Clear()
                txtArcSectionMy.Clear()
                txtArcSectionMp.Clear()
            End If
            'Средна точка
            knownX(2).X = (knownX(0).X + knownX(1).X) / 2
            ' The two points agree up to rounding, so the mean only absorbs that difference.
            knownX(2).Y = (knownX(0).Y + knownX(1).Y) / 2
            'Извеждане на резултатите
            txtArcSectionXP.Text = FormatNumber(knownX(2).X, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            txtArcSectionYP.Text = FormatNumber(knownX(2).Y, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

End Class
