''' <summary>
''' Drives the Cuantías tab of the shared CPmain: each test types into boxes and combos, whose
''' handlers recalculate at once, and reads result labels back as numbers, including through the
''' buttons that copy a ratio back into Punzonamiento.
''' </summary>
Public Class CuantiasTests
    Inherits OpenForm

    <Fact>
    Public Sub BarsOfAGroupChangeItsAreasAndTheRatios()
        Dim before = {F.Label267.Text, F.Label234.Text, F.Label346.Text, F.Label71.Text, F.Label72.Text}
        F.TextBox25.Text = "2"
        F.ComboBox11.Text = "16"
        F.TextBox13.Text = "20"
        ' Two bars of 16 every 20: π·(16/20)²·2·100/20 = π·0.64·10 ≈ 20.106.
        Assert.Equal(Math.PI * 0.64 * 2 * 100 / 20, CDbl(F.Label197.Text), 9)
        Assert.Equal(CDbl(F.Label197.Text) + CDbl(F.Label202.Text), CDbl(F.Label229.Text), 9)
        ' The group ratio is the summed area divided by the load-time depth 0.243 times 10.
        Assert.Equal(CDbl(F.Label229.Text) / (0.243 * 10), CDbl(F.Label267.Text), 9)
        Dim after = {F.Label267.Text, F.Label234.Text, F.Label346.Text, F.Label71.Text, F.Label72.Text}
        For i = 0 To after.Length - 1
            Assert.NotEqual(before(i), after(i))
        Next
        Assert.Equal(F.Label234.Text, F.Label71.Text)
        Assert.Equal(F.Label346.Text, F.Label72.Text)

        F.TextBox49.Text = "0.40"
        ' Depth 0.40 gives 0.343; UsefulDepthStopsAtZero checks the low end.
        Assert.Equal(0.343, CDbl(F.Label354.Text), 9)
    End Sub

    <Fact>
    Public Sub InputsOutsideTheFirstHandlesRecalculate()
        F.TextBox17.Text = "25"
        Assert.Equal(0.263, CDbl(F.Label354.Text), 9)
        F.TextBox30.Text = "1"
        ' One bar, with this group's other inputs at their load values, gives π·0.25·100/15 ≈
        ' 5.236.
        Assert.Equal(Math.PI * 0.25 * 100 / 15, CDbl(F.Label251.Text), 9)
        F.TextBox26.Text = "3"
        Assert.Equal(Math.PI * 0.16 * 3, CDbl(F.Label247.Text), 9)
        F.ComboBox14.Text = "20"
        F.TextBox29.Text = "1"
        ' Diameter 20 makes (20/20)² = 1, so one bar gives exactly π.
        Assert.Equal(Math.PI, CDbl(F.Label241.Text), 9)
    End Sub

    <Fact>
    Public Sub EachWidthServesItsOwnGroups()
        Dim area = Function() {CDbl(F.Label202.Text), CDbl(F.Label249.Text), CDbl(F.Label315.Text), CDbl(F.Label282.Text)}
        Dim start = area()
        F.TextBox21.Text = "2"
        Dim widened = area()
        ' Each width box scales only its own two areas: TextBox21 doubles areas 0 and 2, and
        ' TextBox22 later triples areas 1 and 3.
        Assert.Equal(2 * start(0), widened(0), 9)
        Assert.Equal(start(1), widened(1))
        Assert.Equal(2 * start(2), widened(2), 9)
        Assert.Equal(start(3), widened(3))
        F.TextBox22.Text = "3"
        Assert.Equal(3 * start(1), area()(1), 9)
        Assert.Equal(3 * start(3), area()(3), 9)
    End Sub

    <Fact>
    Public Sub UsefulDepthStopsAtZero()
        F.TextBox49.Text = "0.05"
        Assert.Equal(0.0, CDbl(F.Label354.Text))
    End Sub

    <Fact>
    Public Sub TotalRatioPoolsTheGroupsBeforeDividing()
        F.TextBox25.Text = "4"
        Dim d = CDbl(F.Label354.Text)
        ' Both pairs of areas are summed, multiplied and square-rooted, and only then divided by
        ' depth times 10.
        Dim pooled = Math.Sqrt((CDbl(F.Label229.Text) + CDbl(F.Label298.Text)) * (CDbl(F.Label232.Text) + CDbl(F.Label265.Text))) / (d * 10)
        Assert.Equal(pooled, CDbl(F.Label346.Text), 9)
    End Sub

    <Fact>
    Public Sub UpperRatioComesBackIntoRho1()
        Dim tauRd = F.Label84.Text
        ' Button2 opens TabPage2, shows the copy controls and brings Label74 to the front.
        F.Button2.PerformClick()
        Assert.Same(F.TabPage2, F.TabControl1.SelectedTab)
        Assert.True(F.Button1.Visible And F.Button6.Visible And F.Label71.Visible)
        Assert.Equal(0, F.Controls.GetChildIndex(F.Label74))

        ' Button1 copies Label71 into P_tb08, which recalculates Label84, then returns to TabPage1
        ' and sends Label74 to the back.
        F.Button1.PerformClick()
        Assert.Equal(F.Label71.Text, F.P_tb08.Text)
        Assert.NotEqual(tauRd, F.Label84.Text)
        Assert.Same(F.TabPage1, F.TabControl1.SelectedTab)
        Assert.Equal(F.Controls.Count - 1, F.Controls.GetChildIndex(F.Label74))
        F.TabControl1.SelectedTab = F.TabPage2
        Assert.False(F.Button1.Visible Or F.Button6.Visible Or F.Label71.Visible)
    End Sub

    <Fact>
    Public Sub TotalRatioComesBackIntoRho1e()
        F.Button4.PerformClick()
        Assert.True(F.Button5.Visible And F.Button7.Visible And F.Label72.Visible)
        ' Button5 does the same for the total ratio, copying Label72 into TextBox7.
        F.Button5.PerformClick()
        Assert.Equal(F.Label72.Text, F.TextBox7.Text)
        Assert.Same(F.TabPage1, F.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheBoxAsItWas()
        F.Button2.PerformClick()
        F.Button6.PerformClick()
        ' Cancelling with Button6 or Button7 keeps each box's load-time text and restores the tab
        ' and Label74 as a copy does.
        Assert.Equal("3.1280", F.P_tb08.Text)
        F.Button4.PerformClick()
        F.Button7.PerformClick()
        Assert.Equal("6.20561", F.TextBox7.Text)
        Assert.Same(F.TabPage1, F.TabControl1.SelectedTab)
        Assert.Equal(F.Controls.Count - 1, F.Controls.GetChildIndex(F.Label74))
        F.TabControl1.SelectedTab = F.TabPage2
        Assert.False(F.Button5.Visible Or F.Button7.Visible Or F.Label72.Visible)
    End Sub

End Class
