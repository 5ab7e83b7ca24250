' Keeps a partial form class's state: a numeric constant, an error flag, and four unit labels with
' matching-length factor arrays.
Partial Public Class Main
    Private ro As Double = 636.6197
    Dim angle = New Angle
    Private errors As Boolean = False
    ''' <summary>
    ''' Each factor is a tenth of the one before, from 1.0 down to 0.001; same length as dimensions.
    ''' </summary>
    Private multiplier As Double() = New Double() {1.0, 0.1, 0.01, 0.001}
    Public dimensions As String() = New String() {"мм", "см", "дм", "м"}

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
