Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainIsMadeWithItsResourcesAndCaptionsTheUnitOnLoad()
        ' A new Main is built directly, not through My.Forms, so disposing it does not touch the
        ' default window MainTests uses.
        Using form As New PntDet.Main()
            form.Show()
            Assert.Equal("Геодезически засечки v1.3", form.Text)
            Assert.NotNull(form.Icon)
            Assert.Equal(5, form.MainTab.TabPages.Count)
            ' These captions are read before any settings change. They differ from those the
            ' settings test expects after it changes the unit.
            Assert.Equal("Оценка на точността [мм]", form.frmIntersectionAccuracyAnalysis.Text)
            Assert.Equal("Оценка на точността [мм]", form.frmResectionAccuracyAnalysis.Text)
            Assert.Equal("Оценка на точността [мм]", form.frmArcSectionAccuracyAnalysis.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EarlierWindowIsMadeAndShown()
        ' This is PntDet, the partial form whose solve handlers and input check appear above.
        Using form As New PntDet.PntDet()
            form.Show()
            Assert.True(form.Visible)
            Assert.NotNull(form.IntersectionShema.Image)
        End Using
    End Sub

End Class
