''' <summary>
''' Checks that the form opens on PageSliderPage9 and that every switch button and every start or
''' next button selects its own page of objPageSlider.
''' </summary>
Public Class NavigationTests
    Inherits FormTest

    <Fact>
    Public Sub StartsOnTheStatusPage()
        Start()
        Assert.Same(Form.PageSliderPage9, Form.objPageSlider.SelectedPage)
        Assert.True(Form.PageSliderPage9.Visible)
        Assert.False(Form.PageSliderPage1.Visible)
    End Sub

    <Fact>
    Public Sub TopButtonsStartAndNextOpenTheirPages()
        Start()
        ' Each pair is a button and the page it must select. The clicks run in order, each one
        ' from the page the previous click left.
        Dim clicks = {
            (Form.btnSwitch_Other, Form.PageSliderPage8), (Form.btnSwitch_Status, Form.PageSliderPage9),
            (Form.ButtonX2, Form.PageSliderPage1), (Form.ButtonX6, Form.PageSliderPage2),
            (Form.ButtonX7, Form.PageSliderPage3), (Form.ButtonX10, Form.PageSliderPage4),
            (Form.ButtonX13, Form.PageSliderPage5), (Form.ButtonX16, Form.PageSliderPage6),
            (Form.ButtonX19, Form.PageSliderPage7), (Form.btnSwitch_Optimization, Form.PageSliderPage1),
            (Form.btnSwitch_Trim, Form.PageSliderPage7)}
        For Each click In clicks
            click.Item1.PerformClick()
            Assert.Same(click.Item2, Form.objPageSlider.SelectedPage)
        Next
    End Sub
End Class
