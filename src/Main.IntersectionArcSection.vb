Imports PntDet.PointDetermination, System.Globalization, System.Math

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Параметри

    ''' <summary>
    ''' Подпрограма за изчисляванена координатите на точка в секущ напред.
    ''' </summary>
    Private Sub intersection() Handles btnIntersectionSolve.Click
        Try
            Dim _directionAngleAB, _lineAB, _angleP, _directionAngleAP As Double, _lineAP, _angleA, _angleB As Double
            Dim temp As Double, mB As Double, errP As Double
            Dim pointP(3) As Point
            Dim KnownA As Point
            Dim KnownB As Point
            Dim _lineBP As Double
            Dim _directionAngleBP As Double
            isTextBoxEmpty()
            ' Any failure, including Parse on non-numeric text, lands in the Catch as a warning.
            ' Results already written to the boxes are left as they were.
            If errors = True Then Throw New System.Exception(My.Resources.invalidInputData)
            KnownA.X = Double.Parse(txtIntersectionXA.Text)
            KnownA.Y = Double.Parse(txtIntersectionYA.Text)
            KnownB.X = Double.Parse(txtIntersectionXB.Text)
            KnownB.Y = Double.Parse(txtIntersectionYB.Text)
            ' Both angles are in grads, where 200 is a straight angle.
            _angleA = Double.Parse(txtIntersectionB1.Text)
            _angleB = Double.Parse(txtIntersectionB2.Text)
            'Проверка за еднакви точки
            If KnownA.X = KnownB.X And KnownA.Y = KnownB.Y Then _
                Throw New System.Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
            'Проверка за надсочени ъгли
            If _angleA + _angleB >= 200 Then Throw New System.Exception(My.Resources.invalidAngleValue)
            'Проверка за неотрицателен или нулев ъгъл
            If _angleA <= 0 Or _angleB <= 0 Then Throw New System.Exception(My.Resources.invalidAngleValue)
            'Посочващ ъгъл и разстояние
            _directionAngleAB = angle.headingAngle(KnownB.Y - KnownA.Y, KnownB.X - KnownA.X)
            _lineAB = Sqrt((KnownB.Y - KnownA.Y) ^ 2 + (KnownB.X - KnownA.X) ^ 2)
            'Останал ъгъл на триъгълника
            _angleP = 200 - (_angleA + _angleB)
            'Дължина на страна единсочено засечка
            _lineAP = (_lineAB * Sin(angle.toRad(_angleB))) / Sin(angle.toRad(_angleP))
            'Дължина на страна обратна засечка
            _lineBP = (_lineAB * Sin(angle.toRad(_angleA))) / Sin(angle.toRad(_angleP))
            'Посочващ на страна единсочено засечка
            temp = _directionAngleAB - _angleA
            ' A negative azimuth is wrapped by one full circle of 400 grads.
            _directionAngleAP = If(temp < 0, temp + 400, temp)
            'Обратен посочващ ъгъл
            temp = If(_directionAngleAB < 200, _directionAngleAB + 200, _directionAngleAB - 200)
            'Посочващ на страна обратна засечка
            _directionAngleBP = If(temp + _angleB > 400, temp + _angleB - 400, temp + _angleB)
            'Единсочена засечка
            pointP(0).X = KnownA.X + _lineAP * Cos(angle.toRad(_directionAngleAP))
            ' Subtracting the angle at A and adding the angle at B puts P on the same side of AB in
            ' both computations. The mirror-image solution is never produced.
            pointP(0).Y = KnownA.Y + _lineAP * Sin(angle.toRad(_directionAngleAP))
            'Обратна засечка
            pointP(1).X = KnownB.X + _lineBP * Cos(angle.toRad(_directionAngleBP))
            pointP(1).Y = KnownB.Y + _lineBP * Sin(angle.toRad(_directionAngleBP))
            'Среднопретеглена точка
            pointP(2).X = (pointP(0).X + pointP(1).X) / 2
            ' Both estimates describe the same P and differ only by rounding. The average spreads
            ' that difference.
            pointP(2).Y = (pointP(0).Y + pointP(1).Y) / 2
            'Извеждане на резултатите
            txtIntersectionXP.Text = FormatNumber(pointP(2).X, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            ' No digit grouping and no parentheses for negatives.
            txtIntersectionYP.Text = FormatNumber(pointP(2).Y, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            If chkIntersectionAccuracyAnalysis.Checked = True Then
                mB = Double.Parse(txtIntersectionMB.Text)
                ' The error grows as sin(_angleP) shrinks, so a narrow angle at P inflates it.
                ' _angleP stays above zero because _angleA + _angleB < 200 was checked.
                errP = mB / (ro * Sin(angle.toRad(_angleP))) * Sqrt(_lineAP ^ 2 + _lineBP ^ 2) * multiplier(cfg.aaDimension)
                txtIntersectionMp.Text = FormatNumber(errP, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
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
            Dim dY, dX, _directionAngleAB, _directionAngleAP As Double, _lineAB, _directionAngleBP, _lineAP, _lineBP, _semiPerimeter As Double
            Dim _angleA, _angleB, _angleP As Double
            Dim temp As Double
            Dim pointP(3) As Point
            Dim KnownA As Point
            Dim KnownB As Point
            Dim mA, mB, Ml As Double
            Dim errX, errY, errP As Double
            isTextBoxEmpty()
            If errors = True Then Throw New System.Exception(My.Resources.invalidInputData)
            KnownA.X = Double.Parse(txtArcSectionXA.Text)
            KnownA.Y = Double.Parse(txtArcSectionYA.Text)
            KnownB.X = Double.Parse(txtArcSectionXB.Text)
            KnownB.Y = Double.Parse(txtArcSectionYB.Text)
            _lineAP = Double.Parse(txtArcSectionSAP.Text)
            _lineBP = Double.Parse(txtArcSectionSBP.Text)
            'Проверка за еднакви точки
            If KnownA.X = KnownB.X And KnownA.Y = KnownB.Y Then _
                Throw New System.Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
            'Проверка за неотрицателна или нулева дължина на страна
            If _lineAP <= 0 Or _lineBP <= 0 Then Throw New System.Exception(My.Resources.negativeOrZeroLengthSide)
            'Проверка за образуване на триъгълник с двете точки и дължините на страните до неизвестната точка
            If Sqrt((KnownA.X - KnownB.X) ^ 2 + (KnownA.Y - KnownB.Y) ^ 2) >= _lineAP + _lineBP Then _
                Throw New System.Exception(My.Resources.notAVerticesOfATriangle)
            ' Together with the check above, these keep the triangle strict. A collinear case
            ' would put a zero into a half-angle denominator and make sin(_angleP) zero.
            If Sqrt((KnownA.X - KnownB.X) ^ 2 + (KnownA.Y - KnownB.Y) ^ 2) + _lineAP <= _lineBP Then _
                Throw New System.Exception(My.Resources.notAVerticesOfATriangle)
            If Sqrt((KnownA.X - KnownB.X) ^ 2 + (KnownA.Y - KnownB.Y) ^ 2) + _lineBP <= _lineAP Then _
                Throw New System.Exception(My.Resources.notAVerticesOfATriangle)

            'Изчисления на посочващия ъгъл и разстоянието между двете известни точки
            dY = KnownB.Y - KnownA.Y
            dX = KnownB.X - KnownA.X
            _directionAngleAB = angle.headingAngle(dY, dX)
            ' With AP and BP, side AB feeds the half-angle formulas. Example: AB=5, AP=3, BP=4
            ' gives a semiperimeter of 6, and the P term is sqrt(3·2/(6·1))=1, so _angleP is twice
            ' atan(1), the right angle.
            _lineAB = Sqrt(dY ^ 2 + dX ^ 2)
            'Изчисляване на полупериметъра
            _semiPerimeter = 0.5 * (_lineAP + _lineBP + _lineAB)
            'Изчисляване на ъглите на триъгълника по формулата за половин ъгъл
            'Ъгъл при A
            _angleA = 2 * angle.toGrad(Atan(Sqrt(((_semiPerimeter - _lineAP) * (_semiPerimeter - _lineAB)) / (_semiPerimeter * (_semiPerimeter - _lineBP)))))
            'Ъгъл при B
            _angleB = 2 * angle.toGrad(Atan(Sqrt(((_semiPerimeter - _lineBP) * (_semiPerimeter - _lineAB)) / (_semiPerimeter * (_semiPerimeter - _lineAP)))))
            'Ъгъл при P
            _angleP = 2 * angle.toGrad(Atan(Sqrt(((_semiPerimeter - _lineAP) * (_semiPerimeter - _lineBP)) / (_semiPerimeter * (_semiPerimeter - _lineAB)))))
            'Посочващ на страна AP
            _directionAngleAP = If(_directionAngleAB - _angleA < 0, _directionAngleAB - _angleA + 400, _directionAngleAB - _angleA)
            'Обратен посочващ ъгъл
            temp = If(_directionAngleAB < 200, _directionAngleAB + 200, _directionAngleAB - 200)
            'Посочващ на страна BP
            _directionAngleBP = If(temp + _angleB > 400, temp + _angleB - 400, temp + _angleB)
            'Точка от страна AP
            pointP(0).X = KnownA.X + _lineAP * Cos(angle.toRad(_directionAngleAP))
            ' As in intersection, subtracting the angle at A and adding the angle at B keeps both
            ' computations of P on the same side of AB.
            pointP(0).Y = KnownA.Y + _lineAP * Sin(angle.toRad(_directionAngleAP))
            'Точка от страна BP
            pointP(1).X = KnownB.X + _lineBP * Cos(angle.toRad(_directionAngleBP))
            pointP(1).Y = KnownB.Y + _lineBP * Sin(angle.toRad(_directionAngleBP))
            If chkArcSectionAccuracyAnalysis.Checked = True Then
                mA = Double.Parse(txtArcSectionA.Text)
                mB = Double.Parse(txtArcSectionB.Text)
                ' The factor is the mean of AP and BP times 0.001, so AP+BP=2000 makes it 1 and Ml
                ' = mA + mB before scaling.
                Ml = (mA + mB * ((_lineAP + _lineBP) * 0.001 * 0.5)) * multiplier(cfg.aaDimension)
                ' sin(_angleP) is above zero because the triangle checks keep _angleP between 0 and
                ' 200 grads. The azimuths of both sides set how the error splits between X and Y.
                errX = Ml / Sin(angle.toRad(_angleP)) * Sqrt(Sin(angle.toRad(_directionAngleAP)) ^ 2 + Sin(angle.toRad(_directionAngleBP)) ^ 2)
                errY = Ml / Sin(angle.toRad(_angleP)) * Sqrt(Cos(angle.toRad(_directionAngleAP)) ^ 2 + Cos(angle.toRad(_directionAngleBP)) ^ 2)
                errP = Ml / Sin(angle.toRad(_angleP)) * Sqrt(2)
                txtArcSectionMx.Text = FormatNumber(errX, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
                txtArcSectionMy.Text = FormatNumber(errY, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
                txtArcSectionMp.Text = FormatNumber(errP, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
            Else
                txtArcSectionMx.Clear()
                txtArcSectionMy.Clear()
                txtArcSectionMp.Clear()
            End If
            'Средна точка
            pointP(2).X = (pointP(0).X + pointP(1).X) / 2
            ' The two points agree up to rounding, so the mean only absorbs that difference.
            pointP(2).Y = (pointP(0).Y + pointP(1).Y) / 2
            'Извеждане на резултатите
            txtArcSectionXP.Text = FormatNumber(pointP(2).X, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            txtArcSectionYP.Text = FormatNumber(pointP(2).Y, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, My.Resources.warning)
        End Try
    End Sub

End Class
