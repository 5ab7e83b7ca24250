Imports System.Globalization
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Drives the main window as the program makes it (My.Forms.Main): a tab is selected, its boxes
''' filled, its button clicked and the result boxes read. Each test gets a new window.
''' </summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' The window comes from the My.Forms default instance. Dispose closes it, and closing a shown
    ''' form disposes it, so My.Forms builds a fresh window for the next test's constructor and no
    ''' entered text or ticked box carries over.
    ''' </summary>
    Private ReadOnly m As PntDet.Main

    Public Sub New()
        ' This is set before the window is built, so CDbl reads "42.6415" with a dot and
        ' FormatNumber writes "50.000". Under a culture with a comma separator, the filled values
        ' and the expected strings would not match.
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        m = PntDet.My.MyProject.Forms.Main
        ' Showing the window runs its load handling, which sets the captions and states the tests
        ' read.
        m.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m.Close()
    End Sub

    ''' <summary>
    ''' Clicks the button; a timer hands the modal box that the click opens to answer, or reads a
    ''' message box's text and closes it. Returns that text, Nothing when no message box showed.
    ''' </summary>
    Private Shared Function Click(button As Button, Optional answer As Action(Of Form) = Nothing) As String
        ' The text stays Nothing unless a modal message box is read, so callers use Assert.Null to
        ' mean "no error was shown".
        Dim text As String = Nothing
        ' This is a Windows Forms timer, so its Tick runs on the UI thread. It fires while
        ' PerformClick is still blocked inside the modal loop of MsgBox or ShowDialog. It polls
        ' every 50 ms until a modal form exists.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' The main window is not modal, so only the box opened by the click matches.
                    For Each box As Form In Application.OpenForms
                        If box.Modal Then
                            ' The timer is stopped first, so a later tick cannot act on the same
                            ' box again while it is answered or closing.
                            timer.Stop()
                            If answer IsNot Nothing Then
                                ' The box is handed over while still open. The answer must close
                                ' it itself, or PerformClick never returns.
                                answer(box)
                            Else
                                ' The message box is read as a Form with a private msgbox_text
                                ' field. A different message box implementation would make
                                ' GetField return Nothing.
                                text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                ' Closing the box ends its modal loop, so PerformClick returns and
                                ' the timer is disposed.
                                box.Close()
                            End If
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            ' PerformClick runs the handler synchronously. If the handler opens no modal box, it
            ' returns before any tick can run, and text stays Nothing.
            button.PerformClick()
        End Using
        Return text
    End Function

    ''' <summary>
    ''' Values are split on single spaces, so a leading space makes an empty first box. For example,
    ''' " x 6 8" writes "", "x", "6" and "8". More boxes than parts throws.
    ''' </summary>
    Private Shared Sub Fill(values As String, ParamArray boxes As TextBox())
        Dim parts = values.Split(" "c)
        For i = 0 To boxes.Length - 1
            boxes(i).Text = parts(i)
        Next
    End Sub

    ''' <summary>
    ''' The tab is selected first because the input check walks only the selected tab, as
    ''' PntDet.isTextBoxEmpty does. Boxes on other tabs would not be checked or marked.
    ''' </summary>
    Private Function Intersection(values As String) As String
        m.MainTab.SelectedTab = m.InterSecTab
        Fill(values, m.txtIntersectionXA, m.txtIntersectionYA, m.txtIntersectionXB, m.txtIntersectionYB, m.txtIntersectionB1, m.txtIntersectionB2)
        Return Click(m.btnIntersectionSolve)
    End Function

    Private Function Resection(values As String) As String
        m.MainTab.SelectedTab = m.ReSecTab
        ' Values go in the order XA YA XB YB XC YC B1 B2, with angles last.
        Fill(values, m.txtResectionXA, m.txtResectionYA, m.txtResectionXB, m.txtResectionYB, m.txtResectionXC, m.txtResectionYC, m.txtResectionB1, m.txtResectionB2)
        Return Click(m.btnResectionSolve)
    End Function

    Private Function ArcSection(values As String) As String
        m.MainTab.SelectedTab = m.ArcSecTab
        Fill(values, m.txtArcSectionXA, m.txtArcSectionYA, m.txtArcSectionXB, m.txtArcSectionYB, m.txtArcSectionSAP, m.txtArcSectionSBP)
        Return Click(m.btnArcSectionSolve)
    End Function

    Private Function Direct(values As String) As String
        m.MainTab.SelectedTab = m.DirTab
        Fill(values, m.txtDirectXA, m.txtDirectYA, m.txtDirectSAB, m.txtDirectAAB)
        Return Click(m.btnDirectSolve)
    End Function

    Private Function Reverse(values As String) As String
        m.MainTab.SelectedTab = m.RevTab
        Fill(values, m.txtReverseXA, m.txtReverseYA, m.txtReverseXB, m.txtReverseYB)
        Return Click(m.btnReverseSolve)
    End Function

    <Fact>
    Public Sub IntersectionGivesPointAndAccuracy()
        m.chkIntersectionAccuracyAnalysis.Checked = True
        m.txtIntersectionMB.Text = "10"
        ' With A(0,0), B(0,100) and both angles 50 grads, the triangle is isosceles with right
        ' angles of 45 degrees at its base. P lies 50 out from the midpoint of AB, at (50,50).
        Assert.Null(Intersection("0 0 0 100 50 50"))
        Assert.Equal("50.000", m.txtIntersectionXP.Text)
        Assert.Equal("50.000", m.txtIntersectionYP.Text)
        Assert.Equal("1.57", m.txtIntersectionMp.Text)
    End Sub

    <Fact>
    Public Sub ResectionGivesPointAndAccuracy()
        m.chkResectionAccuracyAnalysis.Checked = True
        m.txtResectionMB.Text = "10"
        ' The accuracy values asserted below match PointDeterminationTests to two places for the
        ' same data.
        Assert.Null(Resection("500 200 700 900 100 800 42.6415 38.898"))
        Assert.Equal("49.999", m.txtResectionXP.Text)
        Assert.Equal("100.000", m.txtResectionYP.Text)
        Assert.Equal("28.96", m.txtResectionMx.Text)
        Assert.Equal("13.22", m.txtResectionMy.Text)
        Assert.Equal("31.83", m.txtResectionMp.Text)
    End Sub

    <Fact>
    Public Sub ArcSectionGivesPointAndAccuracy()
        m.chkArcSectionAccuracyAnalysis.Checked = True
        m.txtArcSectionA.Text = "5"
        m.txtArcSectionB.Text = "3"
        ' The sides 3, 4 and AB = 5 form a right triangle at P. So X = 3·4/5 = 2.4 and Y = 3·3/5 =
        ' 1.8, and the distances check as sqrt(5.76+3.24) = 3 and sqrt(5.76+10.24) = 4.
        Assert.Null(ArcSection("0 0 0 5 3 4"))
        Assert.Equal("2.400", m.txtArcSectionXP.Text)
        Assert.Equal("1.800", m.txtArcSectionYP.Text)
        Assert.Equal("5.01", m.txtArcSectionMx.Text)
        Assert.Equal("5.01", m.txtArcSectionMy.Text)
        Assert.Equal("7.09", m.txtArcSectionMp.Text)
    End Sub

    <Fact>
    Public Sub DirectProblemGivesPointB()
        ' A bearing of 100 grads is a quarter circle, so cos = 0 and sin = 1. That gives XB = 10 +
        ' 0 = 10 and YB = 20 + 100 = 120.
        Assert.Null(Direct("10 20 100 100"))
        Assert.Equal("10.000", m.txtDirectXB.Text)
        Assert.Equal("120.000", m.txtDirectYB.Text)
    End Sub

    <Fact>
    Public Sub InverseProblemGivesSideAndHeading()
        ' From A(0,0) to B(3,4), the side is sqrt(9+16) = 5. The heading is atan2(4,3) = 53.13
        ' degrees, and 53.13 × 400/360 gives 59.0334 grads.
        Assert.Null(Reverse("0 0 3 4"))
        Assert.Equal("5.000", m.txtReverseSAB.Text)
        Assert.Equal("59.0334", m.txtReverseAAB.Text)
    End Sub

    <Fact>
    Public Sub SettingsChangeDigitsAndUnitAndCloseBackToAUsableWindow()
        ' The second entry of each combo box is chosen, then applied, then closed. The test then
        ' checks the main window accepts input again.
        Click(m.btnOptions,
              Sub(box)
                  Dim options = DirectCast(box, PntDet.Options)
                  options.cboCDecimalPlaces.SelectedIndex = 1
                  options.cboAADimension.SelectedIndex = 1
                  options.btnApply.PerformClick()
                  options.btnClose.PerformClick()
              End Sub)
        Assert.True(m.Enabled)
        Assert.Equal("Оценка на точността [см]", m.frmIntersectionAccuracyAnalysis.Text)
        Assert.Equal("Оценка на точността [см]", m.frmResectionAccuracyAnalysis.Text)
        Assert.Equal("Оценка на точността [см]", m.frmArcSectionAccuracyAnalysis.Text)
        m.chkIntersectionAccuracyAnalysis.Checked = True
        m.txtIntersectionMB.Text = "10"
        Assert.Null(Intersection("0 0 0 100 50 50"))
        Assert.Equal("50.0", m.txtIntersectionXP.Text)
        ' The same intersection as above gives Mp 1.5708. After the unit change it shows 0.16,
        ' which is 1.5708/10 rounded. The coordinates keep one decimal.
        Assert.Equal("0.16", m.txtIntersectionMp.Text)
    End Sub

    <Fact>
    Public Sub InvalidInputIsMarkedAndWarnedWhileResultsStay()
        Assert.Null(Reverse("0 0 3 4"))
        ' XA is blank and YA is "x", so both are marked. The check throws before any result is
        ' written, so the earlier 5.000 stays.
        Assert.Equal("Невалидни данни", Reverse(" x 6 8"))
        Assert.Equal(Drawing.Color.Aqua, m.txtReverseXA.BackColor)
        Assert.Equal(Drawing.Color.Aqua, m.txtReverseYA.BackColor)
        Assert.Equal("5.000", m.txtReverseSAB.Text)
        Assert.Null(Reverse("0 0 6 8"))
        ' Valid input clears the marks left by the failed run.
        Assert.NotEqual(Drawing.Color.Aqua, m.txtReverseXA.BackColor)
        Assert.Equal("10.000", m.txtReverseSAB.Text)
    End Sub

    <Fact>
    Public Sub AccuracyBoxesMakeTheirInputsEditableOnlyWhileTicked()
        ' The arc-section checkbox appears twice because it controls two inputs. Read-only inputs
        ' are skipped by the check.
        Dim pairs = {(m.chkIntersectionAccuracyAnalysis, m.txtIntersectionMB),
                     (m.chkResectionAccuracyAnalysis, m.txtResectionMB),
                     (m.chkArcSectionAccuracyAnalysis, m.txtArcSectionA),
                     (m.chkArcSectionAccuracyAnalysis, m.txtArcSectionB)}
        For Each pair In pairs
            ' Each pair starts read-only only because each test gets a new window; other tests
            ' leave these boxes ticked.
            Assert.True(pair.Item2.ReadOnly)
            pair.Item1.Checked = True
            Assert.False(pair.Item2.ReadOnly)
            pair.Item1.Checked = False
            Assert.True(pair.Item2.ReadOnly)
        Next
    End Sub

    <Fact>
    Public Sub CoincidentPointsAreRejected()
        Assert.Equal("Координатите на точки A и B съвпадат", Intersection("1 2 1 2 50 50"))
        ' C repeats A, so the A/C check fires, while the angles 40 and 40 are valid.
        Assert.Equal("Координатите на точки A и C съвпадат", Resection("500 200 700 900 500 200 40 40"))
        Assert.Equal("Координатите на точки A и B съвпадат", ArcSection("1 2 1 2 3 4"))
        Assert.Equal("Координатите на точки A и B съвпадат", Reverse("1 2 1 2"))
    End Sub

    <Fact>
    Public Sub AnglesSummingTo200OrMoreAreRejected()
        ' Angles of 100 + 100 = 200 sit at the limit and are rejected.
        Assert.Equal("Невалидни стойности за ъглите B1 и B2", Intersection("0 0 0 100 100 100"))
    End Sub

    <Fact>
    Public Sub SidesThatCannotCloseATriangleAreRejected()
        ' In the first case 3 + 4 < 10. In the second, AB = 1 and 1 + 3 < 5. Neither set of sides
        ' reaches across.
        Assert.Equal("Точките A, B и P не са върхове на триъгълник", ArcSection("0 0 0 10 3 4"))
        Assert.Equal("Точките A, B и P не са върхове на триъгълник", ArcSection("0 0 0 1 3 5"))
    End Sub

    <Fact>
    Public Sub SidesOfZeroOrLessAreRejected()
        Assert.Equal("Невалидна стойност за страната AB", Direct("10 20 0 100"))
        Assert.Equal("Отрицателни или нулеви дължини на страните SAP и SBP", ArcSection("0 0 0 5 -3 4"))
    End Sub

    <Fact>
    Public Sub HeadingsOutside0To400AreRejected()
        Assert.Equal("Невалидна стойност за посочния ъгъл A на страната AB", Direct("10 20 100 -1"))
        ' Values of -1 and 400.5 fall just outside 0..400, whose ends are accepted.
        Assert.Equal("Невалидна стойност за посочния ъгъл A на страната AB", Direct("10 20 100 400.5"))
    End Sub

End Class
