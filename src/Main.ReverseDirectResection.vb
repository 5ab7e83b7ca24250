' Solves three surveying tasks from button clicks: the inverse problem (distance and direction
' angle from A to B), the direct problem (B from A, a distance and a direction angle) and a
' three-point resection that places a new point P. Each handler runs the same path: call
' isTextBoxEmpty, read the shared errors flag, parse text boxes into PointDetermination.Point
' values, validate, compute, then write results with FormatNumber. Angles use a 400-unit full
' circle, so reversing a direction adds or subtracts 200 and wrapping uses 400. Any exception,
' parse failures included, ends in one warning box and leaves outputs not yet written unchanged.
Imports System.Math

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Обратная геодезическая задача.
    ''' </summary>
    ''' <remarks>На входе - координаты точек A, B. На выходе - длина стороны AB и дирекционный угол AB.</remarks>
    Private Sub reverse() Handles btnReverseSolve.Click
        Try
            ' errors is read right after isTextBoxEmpty, and a true value stops the handler before
            ' any parsing.
            isTextBoxEmpty()
            If errors Then Throw New Exception(My.Resources.invalidInputData)
            Dim pointA As New PointDetermination.Point With {.x = Double.Parse(txtReverseXA.Text), .y = Double.Parse(txtReverseYA.Text)}
            Dim pointB As New PointDetermination.Point With {.x = Double.Parse(txtReverseXB.Text), .y = Double.Parse(txtReverseYB.Text)}
            ' Identical points give zero length and no defined direction, so they are rejected
            ' before any arithmetic.
            If pointA.x = pointB.x And pointA.y = pointB.y Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
            ' For A(0,0) and B(3,4) the length is Sqrt(9+16) = 5.
            Dim _lineAB As Double = Sqrt((pointB.x - pointA.x) ^ 2 + (pointB.y - pointA.y) ^ 2)
            ' headingAngle takes the y difference first and the x difference second, matching the
            ' convention in direct where x follows the cosine and y the sine.
            Dim _directionAngleAB As Double = angle.headingAngle(pointB.y - pointA.y, pointB.x - pointA.x)
            ' Distance gets 3 decimals and the angle below gets 4, with leading zero on, no
            ' parentheses for negatives and no digit grouping.
            txtReverseSAB.Text = FormatNumber(_lineAB, 3, TriState.True, TriState.False, TriState.False)
            txtReverseAAB.Text = FormatNumber(_directionAngleAB, 4, TriState.True, TriState.False, TriState.False)
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, My.Resources.warning)
        End Try
    End Sub
    ''' <summary>
    ''' Прямая геодезическая задача.
    ''' </summary>
    ''' <remarks>На входе - координаты точки A, значение стороны AB, и дирекционный угол AB. На выходе - координаты точки B.</remarks>
    Private Sub direct() Handles btnDirectSolve.Click
        Try
            isTextBoxEmpty()
            If errors Then Throw New Exception(My.Resources.invalidInputData)
            Dim pointA As New PointDetermination.Point With {.x = Double.Parse(txtDirectXA.Text), .y = Double.Parse(txtDirectYA.Text)}
            Dim _lineAB As Double = Double.Parse(txtDirectSAB.Text)
            Dim _directionAngleAB As Double = Double.Parse(txtDirectAAB.Text)
            ' A zero or negative length cannot place B, so it is rejected.
            If _lineAB <= 0 Then Throw New Exception(String.Format(My.Resources.invalidSideValue, "AB"))
            ' Both bounds are inclusive, so 0 and 400 both pass and describe the same direction.
            If _directionAngleAB < 0 Or _directionAngleAB > 400 Then Throw New Exception(String.Format(My.Resources.invalidHeadingAngleValue, "AB"))
            ' With A(100,200), length 50 and angle 100 (a quarter of the 400 circle), Cos is 0 and
            ' Sin is 1, so B is (100,250).
            Dim pointB As New PointDetermination.Point With {.x = pointA.x + _lineAB * Cos(angle.toRad(_directionAngleAB)), .y = pointA.y + _lineAB * Sin(angle.toRad(_directionAngleAB))}
            ' Decimal places come from cfg.cDecimalPlaces rather than a fixed count.
            txtDirectXB.Text = FormatNumber(pointB.x, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            txtDirectYB.Text = FormatNumber(pointB.y, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, My.Resources.warning)
        End Try
    End Sub
    ''' <summary>
    ''' Задача обратной засечки.
    ''' </summary>
    ''' <remarks>На входе - координаты точек A, B, C и углы, измеренные на новой точке. На выходе - координаты новой точки P.</remarks>
    Private Sub resection() Handles btnResectionSolve.Click
        Try
            Dim dF_da, dF_db, _directionAngleAC, _directionAngleAD, _directionAngleAD1, _directionAngleCA, _directionAngleCD, _directionAngleCD1 As Double
            Dim _directionAngleDA, _directionAngleDB, _directionAngleDC As Double
            Dim _directionAnglePA, _directionAnglePB, _directionAnglePC As Double
            Dim _locationAngleB1, _locationAngleB2 As Double
            Dim dS_db1, dS_db2, _locationAngleB, _locationAngleA As Double
            Dim errorP, errorX, errorY As Double
            Dim mB As Double
            Dim k As Double
            Dim pointA, pointB, pointC As PointDetermination.Point, pointD(3) As PointDetermination.Point
            Dim pointD1(3) As PointDetermination.Point
            Dim _lineAC, _lineAD, _lineAD1, _lineCD, _lineCD1 As Double
            isTextBoxEmpty()
            If errors Then Throw New Exception(My.Resources.invalidInputData)
            pointA.x = Double.Parse(txtResectionXA.Text)
            pointA.y = Double.Parse(txtResectionYA.Text)
            pointB.x = Double.Parse(txtResectionXB.Text)
            pointB.y = Double.Parse(txtResectionYB.Text)
            pointC.x = Double.Parse(txtResectionXC.Text)
            pointC.y = Double.Parse(txtResectionYC.Text)
            _locationAngleB1 = Double.Parse(txtResectionB1.Text)
            _locationAngleB2 = Double.Parse(txtResectionB2.Text)
            If pointA.x = pointB.x And pointA.y = pointB.y Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
            If pointA.x = pointC.x And pointA.y = pointC.y Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "C"))
            If pointC.x = pointB.x And pointC.y = pointB.y Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "C", "B"))
            ' Only positivity is checked here; the sum b1+b2 is not limited.
            If _locationAngleB1 <= 0 Or _locationAngleB2 <= 0 Then Throw New Exception(My.Resources.invalidAngleValue)
            ' In triangle A-C-D the angle at A is b2 and at C is b1, so AD turns AC by -b2 and CD
            ' turns the reversed CA by +b1, each wrapped back into 0..400.
            _directionAngleAC = angle.headingAngle(pointC.y - pointA.y, pointC.x - pointA.x)
            _lineAC = Sqrt((pointC.y - pointA.y) ^ 2 + (pointC.x - pointA.x) ^ 2)
            _directionAngleAD = (If(_directionAngleAC - _locationAngleB2 < 0, _directionAngleAC - _locationAngleB2 + 400, _directionAngleAC - _locationAngleB2))
            _directionAngleCA = (If(_directionAngleAC < 200, _directionAngleAC + 200, _directionAngleAC - 200))
            _directionAngleCD = (If(_directionAngleCA + _locationAngleB1 > 400, _directionAngleCA + _locationAngleB1 - 400, _directionAngleCA + _locationAngleB1))
            ' Sine law: AD is opposite the angle b1 at C, and the angle at D is 200-(b1+b2), whose
            ' sine equals sin(b1+b2). If b1+b2 is 200 or 400 that sine is zero and Double division
            ' yields infinity or NaN instead of an exception.
            _lineAD = _lineAC * Sin(angle.toRad(_locationAngleB1)) / Sin(angle.toRad(_locationAngleB1 + _locationAngleB2))
            _lineCD = _lineAC * Sin(angle.toRad(_locationAngleB2)) / Sin(angle.toRad(_locationAngleB1 + _locationAngleB2))
            '| Ход 1 |'
            pointD(0).x = pointA.x + _lineAD * Cos(angle.toRad(_directionAngleAD))
            ' Index 0 holds D reached from A and index 1 D reached from C; index 2 is their mean,
            ' used as the provisional point for pass 2.
            pointD(0).y = pointA.y + _lineAD * Sin(angle.toRad(_directionAngleAD))
            pointD(1).x = pointC.x + _lineCD * Cos(angle.toRad(_directionAngleCD))
            pointD(1).y = pointC.y + _lineCD * Sin(angle.toRad(_directionAngleCD))
            pointD(2).x = (pointD(0).x + pointD(1).x) * 0.5
            pointD(2).y = (pointD(0).y + pointD(1).y) * 0.5
            '| Ход 2 |'
            _directionAngleDB = angle.headingAngle(pointB.y - pointD(2).y, pointB.x - pointD(2).x)
            ' Pass 2 re-derives the angles at D from the provisional point, taking the direction
            ' to B from coordinates and the directions to C and A by reversing CD and AD.
            _directionAngleDC = (If(_directionAngleCD < 200, _directionAngleCD + 200, _directionAngleCD - 200))
            ' locationAngleB is the turn from DC to DB and locationAngleA below the turn from DB
            ' to DA, each wrapped into 0..400.
            _locationAngleB = (If(_directionAngleDB - _directionAngleDC < 0, _directionAngleDB - _directionAngleDC + 400, _directionAngleDB - _directionAngleDC))
            _directionAngleDA = (If(_directionAngleAD < 200, _directionAngleAD + 200, _directionAngleAD - 200))
            _locationAngleA = (If(_directionAngleDA - _directionAngleDB < 0, _directionAngleDA - _directionAngleDB + 400, _directionAngleDA - _directionAngleDB))
            ' The new angles take the roles of b2 and b1: AD1 turns AC by +locationAngleB, CD1
            ' turns CA by -locationAngleA, and the sine law still divides by sin(b1+b2).
            _directionAngleAD1 = (If(_directionAngleAC + _locationAngleB > 400, _directionAngleAC + _locationAngleB - 400, _directionAngleAC + _locationAngleB))
            _directionAngleCD1 = (If(_directionAngleCA - _locationAngleA < 0, _directionAngleCA - _locationAngleA + 400, _directionAngleCA - _locationAngleA))
            _lineAD1 = _lineAC * Sin(angle.toRad(_locationAngleA)) / Sin(angle.toRad(_locationAngleB1 + _locationAngleB2))
            _lineCD1 = _lineAC * Sin(angle.toRad(_locationAngleB)) / Sin(angle.toRad(_locationAngleB1 + _locationAngleB2))
            ' Again one estimate from A and one from C; their mean below becomes P.
            pointD1(0).x = pointA.x + _lineAD1 * Cos(angle.toRad(_directionAngleAD1))
            pointD1(0).y = pointA.y + _lineAD1 * Sin(angle.toRad(_directionAngleAD1))
            pointD1(1).x = pointC.x + _lineCD1 * Cos(angle.toRad(_directionAngleCD1))
            pointD1(1).y = pointC.y + _lineCD1 * Sin(angle.toRad(_directionAngleCD1))
            '| Итоговые координаты точки D |'
            pointD1(2).x = (pointD1(0).x + pointD1(1).x) * 0.5
            pointD1(2).y = (pointD1(0).y + pointD1(1).y) * 0.5
            ' P is written before the accuracy block, so a failure there, such as an unparsable
            ' mB, leaves the new P shown while Mx, My and Mp keep their old values.
            txtResectionXP.Text = FormatNumber(pointD1(2).x, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            txtResectionYP.Text = FormatNumber(pointD1(2).y, cfg.cDecimalPlaces, TriState.True, TriState.False, TriState.False)
            If chkResectionAccuracyAnalysis.Checked Then
                mB = Double.Parse(txtResectionMB.Text)
                ' Directions run from each known point toward P; each coefficient below is ro over
                ' a distance times the sine or cosine of such a direction, differenced between B
                ' and A or between C and B.
                _directionAnglePA = angle.headingAngle(pointD1(2).y - pointA.y, pointD1(2).x - pointA.x)
                _directionAnglePB = angle.headingAngle(pointD1(2).y - pointB.y, pointD1(2).x - pointB.x)
                _directionAnglePC = angle.headingAngle(pointD1(2).y - pointC.y, pointD1(2).x - pointC.x)
                dF_da = ro / Sqrt((pointD1(2).x - pointB.x) ^ 2 + (pointD1(2).y - pointB.y) ^ 2) * Sin(angle.toRad(_directionAnglePB)) - ro / Sqrt((pointD1(2).x - pointA.x) ^ 2 + (pointD1(2).y - pointA.y) ^ 2) * Sin(angle.toRad(_directionAnglePA))
                dF_db = ro / Sqrt((pointD1(2).x - pointC.x) ^ 2 + (pointD1(2).y - pointC.y) ^ 2) * Sin(angle.toRad(_directionAnglePC)) - ro / Sqrt((pointD1(2).x - pointB.x) ^ 2 + (pointD1(2).y - pointB.y) ^ 2) * Sin(angle.toRad(_directionAnglePB))
                ' The cosine-based coefficients are negated by the multiplication by -1, unlike
                ' the sine-based ones above.
                dS_db1 = (ro / Sqrt((pointD1(2).x - pointB.x) ^ 2 + (pointD1(2).y - pointB.y) ^ 2) * Cos(angle.toRad(_directionAnglePB)) - ro / Sqrt((pointD1(2).x - pointA.x) ^ 2 + (pointD1(2).y - pointA.y) ^ 2) * Cos(angle.toRad(_directionAnglePA))) * -1
                dS_db2 = (ro / Sqrt((pointD1(2).x - pointC.x) ^ 2 + (pointD1(2).y - pointC.y) ^ 2) * Cos(angle.toRad(_directionAnglePC)) - ro / Sqrt((pointD1(2).x - pointB.x) ^ 2 + (pointD1(2).y - pointB.y) ^ 2) * Cos(angle.toRad(_directionAnglePB))) * -1
                ' k is the determinant of the 2x2 coefficient matrix; at zero, 1/k^2 becomes
                ' infinity in Double arithmetic.
                k = dF_da * dS_db2 - dF_db * dS_db1
                errorX = Sqrt(1 / (k ^ 2) * (dS_db1 ^ 2 + dS_db2 ^ 2) * mB ^ 2) * multiplier(cfg.aaDimension)
                errorY = Sqrt(1 / (k ^ 2) * (dF_da ^ 2 + dF_db ^ 2) * mB ^ 2) * multiplier(cfg.aaDimension)
                ' errorP sums all four squared coefficients, so its square equals errorX squared
                ' plus errorY squared: with errorX 3 and errorY 4 it is 5. All three share the
                ' multiplier(cfg.aaDimension) factor.
                errorP = Sqrt(1 / (k ^ 2) * (dF_da ^ 2 + dF_db ^ 2 + dS_db1 ^ 2 + dS_db2 ^ 2) * mB ^ 2) * multiplier(cfg.aaDimension)
                txtResectionMx.Text = FormatNumber(errorX, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
                txtResectionMy.Text = FormatNumber(errorY, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
                txtResectionMp.Text = FormatNumber(errorP, cfg.aaDecimalPlaces, TriState.True, TriState.False, TriState.False)
            Else
                ' Clearing keeps earlier accuracy figures from appearing beside a newly computed
                ' P.
                txtResectionMx.Clear()
                txtResectionMy.Clear()
                txtResectionMp.Clear()
            End If
        Catch ex As Exception
            ' Parse, validation and arithmetic exceptions all end here as a warning titled with
            ' My.Resources.warning.
            MsgBox(ex.Message, vbExclamation, My.Resources.warning)
        End Try
    End Sub
End Class
