''' <summary>
''' Exercises the Punzonamiento tab of the shared CPmain: tests set boxes, the combo and check
''' boxes, then read result labels, pass/fail texts and the P_Dib drawing. Pixels turns a picture
''' into a string so two drawings can be compared.
''' </summary>
Public Class PunzonamientoTests
    Inherits OpenForm

    <Fact>
    Public Sub LoadAndDepthChangeTheResults()
        Dim tauSd = CDbl(F.Label80.Text)
        Assert.Equal("Cumple", F.Label146.Text)
        Assert.Equal("Cumple", F.Label167.Text)
        Assert.Equal("Cumple", F.Label174.Text)

        F.P_tb10.Text = "2000"
        ' Label80 is proportional to P_tb10, whose load value is 700, so 2000 scales it by
        ' 2000/700 ≈ 2.857.
        Assert.Equal(tauSd * 2000 / 700, CDbl(F.Label80.Text), 5)
        Assert.Equal("NO cumple", F.Label146.Text)
        Assert.Equal("NO cumple", F.Label167.Text)
        Assert.Equal("NO cumple", F.Label174.Text)

        F.P_tb03.Text = "0.40"
        Assert.Equal(0.343, CDbl(F.Label48.Text), 9)
        ' A deeper section (0.343 instead of 0.243) lowers Label80 again.
        Assert.True(CDbl(F.Label80.Text) < tauSd * 2000 / 700)
    End Sub

    <Fact>
    Public Sub ColumnPositionSetsBetaAndCriticalPerimeter()
        ' Column position sets beta in Label35: 1.0, 1.15, 1.4 and 1.5 for indexes 0 to 3.
        F.p_cb4.SelectedIndex = 0
        Assert.Equal(1.0, CDbl(F.Label35.Text))
        Assert.Equal(1.2, CDbl(F.Label177.Text), 9)

        F.p_cb4.SelectedIndex = 1
        Assert.Equal(1.15, CDbl(F.Label35.Text))

        F.p_cb4.SelectedIndex = 2
        Assert.Equal(1.4, CDbl(F.Label35.Text))
        Assert.Equal(0.9, CDbl(F.Label177.Text), 9)
        Assert.Contains("h + 2b", F.Label176.Text)
        ' At index 2, P_tb06 switches Label177 from the h + 2b rule (0.9) to h + 3d: 0.3 + 3·0.243
        ' = 1.029; index 3 gives 0.3 + 1.5·0.243 = 0.6645.
        F.P_tb06.Text = "0.50"
        Assert.Equal(0.3 + 3 * 0.243, CDbl(F.Label177.Text), 9)
        Assert.Contains("h + 3d", F.Label176.Text)

        F.p_cb4.SelectedIndex = 3
        Assert.Equal(1.5, CDbl(F.Label35.Text))
        Assert.Equal(0.3 + 1.5 * 0.243, CDbl(F.Label177.Text), 9)
    End Sub

    <Fact>
    Public Sub CheckBox2CapsFydAt400()
        Assert.Equal(400.0, CDbl(F.Label42.Text))
        F.CheckBox2.Checked = False
        ' Unchecked, the value is 500/1.15 ≈ 434.78 instead of the cap of 400.
        Assert.Equal(500 / 1.15, CDbl(F.Label42.Text), 9)
    End Sub

    <Fact>
    Public Sub ShearWithoutReinforcementDecidesIfItIsNeeded()
        Assert.Equal("NECESITA armadura", F.Label86.Text)
        F.P_tb10.Text = "200"
        ' Lowering the load to 200 removes the need for reinforcement.
        Assert.Equal("No necesita armadura", F.Label86.Text)
    End Sub

    <Fact>
    Public Sub SpacingChecksAgainstTheUsefulDepth()
        Assert.Equal("Correcta", F.Label149.Text)
        Assert.Equal("Correcta", F.Label153.Text)
        ' A spacing of 19 in TextBox3 and 13 in TextBox10 makes the two spacing checks fail.
        F.TextBox3.Text = "19"
        Assert.Equal("Incorrecta", F.Label149.Text)
        F.TextBox10.Text = "13"
        Assert.Equal("Incorrecta", F.Label153.Text)
    End Sub

    <Fact>
    Public Sub PerimeterReductionsAreClampedTo0To100()
        Dim u1 = CDbl(F.Label53.Text)
        Dim unef = CDbl(F.Label160.Text)
        F.P_tb05.Text = "150"
        F.TextBox6.Text = "150"
        ' 150 gives the same perimeters as at load, and −20 leaves both perimeters at zero.
        Assert.Equal(u1, CDbl(F.Label53.Text))
        Assert.Equal(unef, CDbl(F.Label160.Text))
        F.P_tb05.Text = "-20"
        F.TextBox6.Text = "-20"
        Assert.Equal(0.0, CDbl(F.Label53.Text))
        Assert.Equal(0.0, CDbl(F.Label160.Text))
    End Sub

    <Fact>
    Public Sub AllowedLoadIsTheLeastOfTheThreeCapacities()
        Assert.Equal(CDbl(F.Label164.Text), CDbl(F.Label190.Text), 5)
        F.TextBox7.Text = "60"
        ' Label190 follows whichever capacity is least: Label164 at load, Label99/1.15 once
        ' TextBox7 is 60, and Label171/1.15 once P_tb01 is 5.
        Assert.Equal(CDbl(F.Label99.Text) / 1.15, CDbl(F.Label190.Text), 5)
        F.P_tb01.Text = "5"
        Assert.Equal(CDbl(F.Label171.Text) / 1.15, CDbl(F.Label190.Text), 5)
    End Sub

    <Fact>
    Public Sub EmptiedDepthGivesResultsAgain()
        F.P_tb03.Text = ""
        ' nval reads empty text as 0, so Label48 shows 0, and later "0,25" is read as 0.25.
        Assert.Equal(0.0, CDbl(F.Label48.Text))
        F.P_tb03.Text = "0,25"
        Assert.Equal(0.193, CDbl(F.Label48.Text), 9)
    End Sub

    <Fact>
    Public Sub DiagramFollowsItsInputsAndTheDrag()
        Dim interior = Picture(F.P_Dib)
        F.p_cb4.SelectedIndex = 3
        Dim corner = Picture(F.P_Dib)
        ' Corner position and CheckBox1 each change the drawing.
        Assert.NotEqual(Pixels(interior), Pixels(corner))
        F.CheckBox1.Checked = True
        Assert.NotEqual(Pixels(corner), Pixels(Picture(F.P_Dib)))

        Assert.Equal(Color.Black.ToArgb(), Picture(F.P_Dib).GetPixel(0, 0).ToArgb())
        ' OnMouseDown and OnMouseUp are protected, so reflection raises them; dragging from
        ' (10,10) to (60,40) moves the black pixel at (0,0) to (50,30).
        Dim press = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim release = GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        press.Invoke(F.P_Dib, {New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0)})
        release.Invoke(F.P_Dib, {New MouseEventArgs(MouseButtons.Left, 1, 60, 40, 0)})
        Dim moved = Picture(F.P_Dib)
        Assert.Equal(Color.Black.ToArgb(), moved.GetPixel(50, 30).ToArgb())
        Assert.NotEqual(Color.Black.ToArgb(), moved.GetPixel(0, 0).ToArgb())
    End Sub

    Private Shared Function Pixels(ByVal bmp As Bitmap) As String
        Dim sb As New Text.StringBuilder()
        ' Every second column and row, a quarter of the pixels, is enough to tell two drawings
        ' apart.
        For x = 0 To bmp.Width - 1 Step 2
            For y = 0 To bmp.Height - 1 Step 2
                sb.Append(bmp.GetPixel(x, y).ToArgb())
            Next
        Next
        Return sb.ToString()
    End Function

End Class
