''' <summary>
''' Locates an unknown planar point from known points, with angles measured on a 400-unit circle
''' where 200 is a half turn. The three methods cover forward intersection from two points and the
''' angles at them, intersection by two distances from two points, and resection from three points.
''' Each method checks its input and throws an Exception with a resource message, then computes the
''' point from both ends of a base line and returns the average of the two positions together with
''' error estimates. Direction angles and unit conversions come from the Angle class through calls
''' on an Object variable, which are resolved at run time. The ro field, set in the constructor,
''' scales the error formulas.
''' </summary>
Public Class PointDetermination
    ''' <summary>
    ''' Coordinate pair; throughout the class x is paired with the cosine of a direction and y with
    ''' its sine.
    ''' </summary>
    Structure Point
        Dim x As Double
        Dim y As Double
    End Structure
    ''' <summary>
    ''' Averaged coordinates and their estimated errors; intersection always leaves m_x and m_y at
    ''' zero.
    ''' </summary>
    Structure Result
        Dim x As Double
        Dim y As Double
        Dim m_x As Double
        Dim m_y As Double
        Dim m_p As Double
    End Structure
    ''' <summary>
    ''' Scale factor assigned only in the constructor; it divides the error in intersection and
    ''' multiplies the equation coefficients in resection.
    ''' </summary>
    Dim ro As Double
    Sub New()
        ro = 636.6197
    End Sub

    Public Function intersection(ByVal pntA As Point, ByVal pntB As Point, ByVal b1 As Double, ByVal b2 As Double, ByVal mB As Integer) As Result 'Засечка права
        ' Coincident points give a zero base length, so sAB would be zero and no direction could
        ' be formed.
        If (pntA.x = pntB.x And pntA.y = pntB.y) Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
        ' The third angle c = 200 - (b1 + b2) must stay positive, because sin(c) is the divisor of
        ' the sine law below.
        If (b1 + b2 >= 200) Then Throw New Exception(My.Resources.invalidAngleValue)
        If (b1 <= 0 Or b2 <= 0) Then Throw New Exception(My.Resources.invalidAngleValue)

        Dim A As Object = New Angle
        Dim a_AB As Double = A.headingAngle(pntB.y - pntA.y, pntB.x - pntA.x)
        Dim sAB As Double = Math.Sqrt((pntB.y - pntA.y) ^ 2 + (pntB.x - pntA.x) ^ 2)
        ' Example: b1 = b2 = 50 gives c = 100, sin(c) = 1, so sAc = sBc = sAB * sin(50), about
        ' 0.7071 * sAB.
        Dim c As Double = 200 - (b1 + b2)
        Dim sAc As Double = sAB * Math.Sin(A.toRad(b2)) / Math.Sin(A.toRad(c))
        Dim sBc As Double = sAB * Math.Sin(A.toRad(b1)) / Math.Sin(A.toRad(c))

        ' Turning back from direction A→B by the angle at A gives direction A→C; one addition of
        ' 400 brings a small negative result back into range.
        Dim a_Ac As Double = a_AB - b1
        If (a_Ac < 0) Then a_Ac = a_Ac + 400

        Dim a_BA As Double
        ' Reversing a direction adds or subtracts a half turn so that the result stays inside the
        ' 400-unit circle.
        If (a_AB < 200) Then a_BA = a_AB + 200 Else a_BA = a_AB - 200 'Шаг 4. Дирекционный угол лучя "BA"
        Dim a_Bc As Double = a_BA + b2
        If (a_Bc > 400) Then a_Bc = a_Bc - 400

        Dim c_x_y(2) As Point 'координаты точки "С" 
        c_x_y(0).x = pntA.x + (sAc * Math.Cos(A.toRad(a_Ac))) 'первое решение задачи прямой засечки 
        c_x_y(0).y = pntA.y + (sAc * Math.Sin(A.toRad(a_Ac)))
        c_x_y(1).x = pntB.x + (sBc * Math.Cos(A.toRad(a_Bc))) 'второе решение задачи прямой засечки
        c_x_y(1).y = pntB.y + (sBc * Math.Sin(A.toRad(a_Bc)))

        Dim res As Result
        res.x = (c_x_y(0).x + c_x_y(1).x) * 0.5
        res.y = (c_x_y(0).y + c_x_y(1).y) * 0.5
        res.m_x = 0
        res.m_y = 0
        ' Position error grows with both legs and with 1 / sin(c), so narrow intersection angles
        ' inflate m_p.
        res.m_p = (mB / (ro * Math.Sin(A.toRad(c)))) * Math.Sqrt(sAc ^ 2 + sBc ^ 2)

        Return res
    End Function

    Public Function arcSection(ByVal pntA As Point, ByVal pntB As Point, ByVal sap As Double, ByVal sbp As Double, ByVal a As Double, ByVal b As Double) As Result
        If (pntA.x = pntB.x And pntA.y = pntB.y) Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
        ' Distances must be positive before the triangle-inequality checks below can be applied.
        If (sap <= 0 Or sbp <= 0) Then Throw New Exception(My.Resources.negativeOrZeroLengthSide)
        ' The three checks together require that AB, sap and sbp form a non-degenerate triangle;
        ' otherwise P - side would reach zero or below inside the square roots.
        If (Math.Sqrt((pntA.x - pntB.x) ^ 2 + (pntA.y - pntB.y) ^ 2) >= (sap + sbp)) Then Throw New Exception(My.Resources.notAVerticesOfATriangle)
        If (Math.Sqrt((pntA.x - pntB.x) ^ 2 + (pntA.y - pntB.y) ^ 2) + sap <= sbp) Then Throw New Exception(My.Resources.notAVerticesOfATriangle)
        If (Math.Sqrt((pntA.x - pntB.x) ^ 2 + (pntA.y - pntB.y) ^ 2) + sbp <= sap) Then Throw New Exception(My.Resources.notAVerticesOfATriangle)

        Dim sAB As Double, dY As Double = pntB.y - pntA.y, dX As Double = pntB.x - pntA.x 'отрезок АВ
        Dim ang As Object = New Angle
        Dim a_AB As Double = ang.headingAngle(dY, dX)
        sAB = Math.Sqrt(dY ^ 2 + dX ^ 2)
        ' Half-angle formula: with sides sap = 3, sbp = 4 and sAB = 5, P = 6. Alpha becomes 2 *
        ' atan(sqrt(3 * 1 / (6 * 2))) = 2 * atan(0.5), the angle at A opposite sbp. Gamm becomes 2
        ' * atan(1), a right angle at C.
        Dim P As Double = 0.5 * (sap + sbp + sAB)
        Dim Alpha As Double = 2 * ang.toGrad(Math.Atan(Math.Sqrt((P - sap) * (P - sAB) / (P * (P - sbp)))))
        Dim Bet As Double = 2 * ang.toGrad(Math.Atan(Math.Sqrt((P - sbp) * (P - sAB) / (P * (P - sap)))))
        Dim Gamm As Double = 2 * ang.toGrad(Math.Atan(Math.Sqrt((P - sap) * (P - sbp) / (P * (P - sAB)))))
        ' The rest of the method mirrors intersection, with the angles taken from the triangle
        ' instead of given as input.
        Dim a_Ac As Double = a_AB - Alpha
        If (a_Ac < 0) Then a_Ac = a_Ac + 400

        Dim a_BA As Double
        If (a_AB < 200) Then a_BA = a_AB + 200 Else a_BA = a_AB - 200 'Шаг 4. Дирекционный угол лучя "BA"
        Dim a_Bc As Double = a_BA + Bet
        If (a_Bc > 400) Then a_Bc = a_Bc - 400

        Dim c_x_y(2) As Point
        c_x_y(0).x = pntA.x + (sap * Math.Cos(ang.toRad(a_Ac))) 'первое решение задачи обратной засечки 
        c_x_y(0).y = pntA.y + (sap * Math.Sin(ang.toRad(a_Ac)))
        c_x_y(1).x = pntB.x + (sbp * Math.Cos(ang.toRad(a_Bc))) 'второе решение задачи обратной засечки
        c_x_y(1).y = pntB.y + (sbp * Math.Sin(ang.toRad(a_Bc)))

        'среднеквадратическая ошибка дирекционного угла стороны треугольника в угловых единицах
        Dim a_m As Double = a + b * (((sap + sbp) * 0.001) * 0.5)

        Dim res As Result
        res.x = (c_x_y(0).x + c_x_y(1).x) * 0.5
        res.y = (c_x_y(0).y + c_x_y(1).y) * 0.5
        ' Example of a_m: a = 2, b = 3, sap = 400, sbp = 600 gives 2 + 3 * 0.5 = 3.5. The error is
        ' split by the sines (for x) or cosines (for y) of both directions, and every term grows
        ' as Gamm approaches 0 or 200.
        res.m_x = (a_m / Math.Sin(ang.toRad(Gamm))) * Math.Sqrt(Math.Pow(Math.Sin(ang.toRad(a_Ac)), 2) + Math.Pow(Math.Sin(ang.toRad(a_Bc)), 2))
        res.m_y = (a_m / Math.Sin(ang.toRad(Gamm))) * Math.Sqrt(Math.Pow(Math.Cos(ang.toRad(a_Ac)), 2) + Math.Pow(Math.Cos(ang.toRad(a_Bc)), 2))
        res.m_p = (a_m / Math.Sin(ang.toRad(Gamm))) * Math.Sqrt(2)

        Return res
    End Function

    Private Function resection(ByVal pntA As Point, ByVal pntB As Point, ByVal pntC As Point, ByVal b1 As Double, ByVal b2 As Double, ByVal mB As Integer) As Result
        If (pntA.x = pntB.x And pntA.y = pntB.y) Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "B"))
        If (pntA.x = pntC.x And pntA.y = pntC.y) Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "A", "C"))
        If (pntC.x = pntB.x And pntC.y = pntB.y) Then Throw New Exception(String.Format(My.Resources.equivalentPoints, "C", "B"))
        ' No limit is placed on b1 + b2, and sin(b1 + b2) is the divisor of both sine-law lengths
        ' below.
        If (b1 <= 0 Or b2 <= 0) Then Throw New Exception(My.Resources.invalidAngleValue)
        Dim A As Object = New Angle
        Dim a_AC As Double = A.headingAngle(pntC.y - pntA.y, pntC.x - pntA.x)
        Dim sAc As Double = Math.Sqrt((pntC.y - pntA.y) ^ 2 + (pntC.x - pntA.x) ^ 2)

        ' First pass: triangle A–C–P with b2 at A and b1 at C. The angle at P is 200 - (b1 + b2),
        ' whose sine equals sin(b1 + b2).
        Dim a_Ap As Double = a_AC - b2 'Шаг 2. Дирекционный угол лучя "AP"
        If (a_Ap < 0) Then a_Ap = a_Ap + 400

        Dim a_CA As Double
        If (a_AC < 200) Then a_CA = a_AC + 200 Else a_CA = a_AC - 200 'Шаг 3. Дирекционный угол лучя "Au'" (на рисунке не указан)
        Dim a_CP As Double = a_CA + b1
        If (a_CP > 400) Then a_CP = a_CP - 400

        Dim sAP As Double = sAc * Math.Sin(A.toRad(b1)) / Math.Sin(A.toRad(b1 + b2))

        Dim sCP As Double = sAc * Math.Sin(A.toRad(b2)) / Math.Sin(A.toRad(b1 + b2))


        Dim p_x_y(3) As Point 'координаты точки "Р" 
        p_x_y(0).x = pntA.x + (sAP * Math.Cos(A.toRad(a_Ap)))
        p_x_y(0).y = pntA.y + (sAP * Math.Sin(A.toRad(a_Ap)))
        p_x_y(1).x = pntC.x + (sCP * Math.Cos(A.toRad(a_CP)))
        p_x_y(1).y = pntC.y + (sCP * Math.Sin(A.toRad(a_CP)))

        ' Provisional P is the average of the first two solutions; it is used only to obtain
        ' directions toward B.
        p_x_y(2).x = (p_x_y(0).x + p_x_y(1).x) * 0.5
        p_x_y(2).y = (p_x_y(0).y + p_x_y(1).y) * 0.5

        'дирекционные углы и расстояния 
        Dim a_PB As Double = A.headingAngle((pntB.y - p_x_y(2).y), (pntB.x - p_x_y(2).x))

        Dim a_PC As Double
        If (a_CP < 200) Then a_PC = a_CP + 200 Else a_PC = a_CP - 200

        ' Angle at P between its directions to C and to B, wrapped into the range 0 to 400.
        Dim ang_PCB As Double = a_PB - a_PC
        If (ang_PCB < 0) Then ang_PCB = ang_PCB + 400

        Dim a_PA As Double
        If (a_Ap < 200) Then a_PA = a_Ap + 200 Else a_PA = a_Ap - 200

        Dim ang_PBA As Double = a_PA - a_PB
        If (ang_PBA < 0) Then ang_PBA = ang_PBA + 400

        ' Second pass: the angles measured at the provisional P replace b2 and b1 as the turning
        ' angles at A and C.
        Dim a_AP2 As Double = a_AC + ang_PCB
        If (a_AP2 > 400) Then a_AP2 = a_AP2 - 400

        Dim a_CP2 As Double = a_CA - ang_PBA
        If (a_CP2 < 0) Then a_CP2 = a_CP2 + 400

        Dim sAP2 As Double = sAc * Math.Sin(A.toRad(ang_PBA)) / Math.Sin(A.toRad(b1 + b2))

        Dim sCP2 As Double = sAc * Math.Sin(A.toRad(ang_PCB)) / Math.Sin(A.toRad(b1 + b2))

        Dim c_x_y(2) As Point
        c_x_y(0).x = pntA.x + (sAP2 * Math.Cos(A.toRad(a_AP2))) 'третье решение задачи обратной засечки 
        c_x_y(0).y = pntA.y + (sAP2 * Math.Sin(A.toRad(a_AP2)))
        c_x_y(1).x = pntC.x + (sCP2 * Math.Cos(A.toRad(a_CP2))) 'четвертое решение задачи обратной засечки
        c_x_y(1).y = pntC.y + (sCP2 * Math.Sin(A.toRad(a_CP2)))
        ' The midpoint of the third and fourth solutions is the point whose errors are estimated.
        c_x_y(2).x = (c_x_y(0).x + c_x_y(1).x) * 0.5
        c_x_y(2).y = (c_x_y(0).y + c_x_y(1).y) * 0.5

        ' Final directions from each known point to the refined P; they feed the coefficients
        ' below.
        Dim a_AP_res As Double = A.headingAngle(c_x_y(2).y - pntA.y, c_x_y(2).x - pntA.x)
        Dim a_BP_res As Double = A.headingAngle(c_x_y(2).y - pntB.y, c_x_y(2).x - pntB.x)
        Dim a_CP_res As Double = A.headingAngle(c_x_y(2).y - pntC.y, c_x_y(2).x - pntC.x)

        'коэффициенты эквивалентных уравнений
        Dim coefA1 As Double = ro / Math.Sqrt((c_x_y(2).x - pntB.x) ^ 2 + (c_x_y(2).y - pntB.y) ^ 2) * Math.Sin(A.toRad(a_BP_res)) - ro / Math.Sqrt((c_x_y(2).x - pntA.x) ^ 2 + (c_x_y(2).y - pntA.y) ^ 2) * Math.Sin(A.toRad(a_AP_res))
        ' Each coefficient is ro divided by a distance, times the sine or cosine of a direction,
        ' differenced between two known points: B−A in the first row and C−B in the second.
        Dim coefB1 As Double = ro / Math.Sqrt((c_x_y(2).x - pntC.x) ^ 2 + (c_x_y(2).y - pntC.y) ^ 2) * Math.Sin(A.toRad(a_CP_res)) - ro / Math.Sqrt((c_x_y(2).x - pntB.x) ^ 2 + (c_x_y(2).y - pntB.y) ^ 2) * Math.Sin(A.toRad(a_BP_res))
        Dim coefA2 As Double = (ro / Math.Sqrt((c_x_y(2).x - pntB.x) ^ 2 + (c_x_y(2).y - pntB.y) ^ 2) * Math.Cos(A.toRad(a_BP_res)) - ro / Math.Sqrt((c_x_y(2).x - pntA.x) ^ 2 + (c_x_y(2).y - pntA.y) ^ 2) * Math.Cos(A.toRad(a_AP_res))) * -1
        Dim coefB2 As Double = (ro / Math.Sqrt((c_x_y(2).x - pntC.x) ^ 2 + (c_x_y(2).y - pntC.y) ^ 2) * Math.Cos(A.toRad(a_CP_res)) - ro / Math.Sqrt((c_x_y(2).x - pntB.x) ^ 2 + (c_x_y(2).y - pntB.y) ^ 2) * Math.Cos(A.toRad(a_BP_res))) * -1

        'Знаменатель коэффициентов эквивалентных уравнений 
        Dim det As Double = coefA1 * coefB2 - coefB1 * coefA2

        Dim res As Result
        res.x = (c_x_y(0).x + c_x_y(1).x) * 0.5
        res.y = (c_x_y(0).y + c_x_y(1).y) * 0.5
        ' With mB as the angle error, these formulas invert the 2×2 coefficient matrix through
        ' det. A det of zero makes the Double divisions produce infinity instead of throwing.
        res.m_x = Math.Sqrt(1 / det ^ 2 * (coefA2 ^ 2 + coefB2 ^ 2) * mB ^ 2)
        res.m_y = Math.Sqrt(1 / det ^ 2 * (coefA1 ^ 2 + coefB1 ^ 2) * mB ^ 2)
        res.m_p = Math.Sqrt(1 / det ^ 2 * (coefA1 ^ 2 + coefB1 ^ 2 + coefA2 ^ 2 + coefB2 ^ 2) * mB ^ 2)

        Return res
    End Function
End Class
