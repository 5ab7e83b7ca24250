Imports System.Reflection
Imports PntDet.PointDetermination
Imports Xunit

Public Class PointDeterminationTests

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so each test gets its own solver.
    ''' </summary>
    Private ReadOnly solver As New PntDet.PointDetermination()

    ''' <summary>
    ''' Point and Result resolve through the import of PntDet.PointDetermination, not
    ''' System.Drawing.
    ''' </summary>
    Private Shared Function Pnt(x As Double, y As Double) As Point
        Return New Point With {.x = x, .y = y}
    End Function

    <Fact>
    Public Sub IntersectionFindsPointAndItsError()
        ' The arguments are A, B, the two angles and then mB, which matches the window test and
        ' its value 1.57.
        Dim res = solver.intersection(Pnt(0, 0), Pnt(0, 100), 50, 50, 10)
        ' The third argument is the number of decimal places compared.
        Assert.Equal(50, res.x, 6)
        Assert.Equal(50, res.y, 6)
        Assert.Equal(1.5708, res.m_p, 4)
    End Sub

    <Fact>
    Public Sub IntersectionRejectsCoincidentPoints()
        Dim ex = Assert.Throws(Of Exception)(Sub() solver.intersection(Pnt(1, 2), Pnt(1, 2), 50, 50, 10))
        Assert.Equal("Координатите на точки A и B съвпадат", ex.Message)
    End Sub

    <Fact>
    Public Sub ArcSectionFindsPointAndItsErrors()
        ' The last two arguments are the accuracy inputs 5 and 3 that the window test enters.
        Dim res = solver.arcSection(Pnt(0, 0), Pnt(0, 5), 3, 4, 5, 3)
        Assert.Equal(2.4, res.x, 6)
        Assert.Equal(1.8, res.y, 6)
        Assert.Equal(5.0105, res.m_x, 4)
        Assert.Equal(5.0105, res.m_y, 4)
    End Sub

    <Fact>
    Public Sub ArcSectionRejectsSidesThatCannotCloseATriangle()
        Dim ex = Assert.Throws(Of Exception)(Sub() solver.arcSection(Pnt(0, 0), Pnt(0, 10), 3, 4, 5, 3))
        Assert.Equal("Точките A, B и P не са върхове на триъгълник", ex.Message)
    End Sub

    ''' <summary>
    ''' resection is Private: it is called as the class holds it, and gives the main window's
    ''' point and errors (MainTests) for the same data.
    ''' </summary>
    <Fact>
    Public Sub ResectionFindsPointAndItsErrorsAtThatPoint()
        ' An exception thrown inside Invoke arrives wrapped in TargetInvocationException, so this
        ' call cannot use Assert.Throws(Of Exception) the way the tests above do.
        Dim resection = GetType(PntDet.PointDetermination).GetMethod("resection", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim res = DirectCast(resection.Invoke(solver, New Object() {Pnt(500, 200), Pnt(700, 900), Pnt(100, 800), 42.6415, 38.898, 10}), Result)
        Assert.Equal(50, res.x, 2)
        Assert.Equal(100, res.y, 2)
        Assert.Equal(28.96, res.m_x, 2)
        Assert.Equal(13.22, res.m_y, 2)
        Assert.Equal(31.83, res.m_p, 2)
    End Sub

End Class
