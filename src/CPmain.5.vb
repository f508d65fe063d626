' Computes reinforcement areas and ratios from the form's inputs in one routine. The routine reads
' many text boxes and combo boxes through nval. It turns each spaced group and each counted bar
' group into an area, then adds these into four sums for the Sup and Inf faces in X and Y. Those
' sums are divided by width times effective depth to give the ratios. Each intermediate value is
' written to its own label as soon as it is produced. The only branch is the clamp on the
' effective depth, and the ratios need the sums and cantoUtil computed first.
Imports System.Math
Imports System.Convert



Partial Public Class CPmain
    Inherits Form


    ''' <summary>
    ''' Reads every input box, computes the section areas, their per-group sums, the effective
    ''' depth and the reinforcement ratios, and writes each result to its label. All values are
    ''' late-bound Object, so the arithmetic resolves at run time.
    ''' </summary>
    Private Sub C_Calcula()


        ' Each array holds two groups as triples. Indices 0 and 3 are the multiplier, 1 and 4 are
        ' the diameter fed to (d/20)^2, and 2 and 5 are the spacing divisor.
        Dim separadasSupX(0 To 6), separadasSupY(0 To 6), separadasInfX(0 To 6), separadasInfY(0 To 6) As Object

        ' The diameter slots, indices 1 and 4, are read from combo boxes, and the other slots are
        ' read from text boxes, in the same pattern for all four arrays.
        separadasSupX(0) = nval(TextBox25.Text)
        separadasSupX(1) = nval(ComboBox11.Text)
        separadasSupX(2) = nval(TextBox13.Text)
        separadasSupX(3) = nval(TextBox24.Text)
        separadasSupX(4) = nval(ComboBox12.Text)
        separadasSupX(5) = nval(TextBox14.Text)

        separadasSupY(0) = nval(TextBox30.Text)
        separadasSupY(1) = nval(ComboBox7.Text)
        separadasSupY(2) = nval(TextBox18.Text)
        separadasSupY(3) = nval(TextBox31.Text)
        separadasSupY(4) = nval(ComboBox8.Text)
        separadasSupY(5) = nval(TextBox19.Text)

        separadasInfX(0) = nval(TextBox46.Text)
        separadasInfX(1) = nval(ComboBox21.Text)
        separadasInfX(2) = nval(TextBox40.Text)
        separadasInfX(3) = nval(TextBox47.Text)
        separadasInfX(4) = nval(ComboBox22.Text)
        separadasInfX(5) = nval(TextBox41.Text)

        separadasInfY(0) = nval(TextBox38.Text)
        separadasInfY(1) = nval(ComboBox15.Text)
        separadasInfY(2) = nval(TextBox32.Text)
        separadasInfY(3) = nval(TextBox39.Text)
        separadasInfY(4) = nval(ComboBox16.Text)
        separadasInfY(5) = nval(TextBox33.Text)


        ' Each array holds four groups as pairs, so group k reads its count from index 2k and its
        ' diameter from index 2k+1. The diameters come from combo boxes.
        Dim barrasSupX(0 To 8), barrasSupY(0 To 8), barrasInfX(0 To 8), barrasInfY(0 To 8) As Object

        barrasSupX(0) = nval(TextBox20.Text)
        barrasSupX(1) = nval(ComboBox4.Text)
        barrasSupX(2) = nval(TextBox15.Text)
        barrasSupX(3) = nval(ComboBox3.Text)
        barrasSupX(4) = nval(TextBox16.Text)
        barrasSupX(5) = nval(ComboBox5.Text)
        barrasSupX(6) = nval(TextBox23.Text)
        barrasSupX(7) = nval(ComboBox6.Text)

        barrasSupY(0) = nval(TextBox26.Text)
        barrasSupY(1) = nval(ComboBox9.Text)
        barrasSupY(2) = nval(TextBox27.Text)
        barrasSupY(3) = nval(ComboBox10.Text)
        barrasSupY(4) = nval(TextBox28.Text)
        barrasSupY(5) = nval(ComboBox13.Text)
        barrasSupY(6) = nval(TextBox29.Text)
        barrasSupY(7) = nval(ComboBox14.Text)

        barrasInfX(0) = nval(TextBox42.Text)
        barrasInfX(1) = nval(ComboBox23.Text)
        barrasInfX(2) = nval(TextBox43.Text)
        barrasInfX(3) = nval(ComboBox24.Text)
        barrasInfX(4) = nval(TextBox44.Text)
        barrasInfX(5) = nval(ComboBox25.Text)
        barrasInfX(6) = nval(TextBox45.Text)
        barrasInfX(7) = nval(ComboBox26.Text)

        barrasInfY(0) = nval(TextBox34.Text)
        barrasInfY(1) = nval(ComboBox17.Text)
        barrasInfY(2) = nval(TextBox35.Text)
        barrasInfY(3) = nval(ComboBox18.Text)
        barrasInfY(4) = nval(TextBox36.Text)
        barrasInfY(5) = nval(ComboBox19.Text)
        barrasInfY(6) = nval(TextBox37.Text)
        barrasInfY(7) = nval(ComboBox20.Text)


        ' canto, recub and diamLong feed only the effective depth, while ambitoX and ambitoY scale
        ' both the spaced areas and the ratio divisors.
        Dim canto, cantoUtil, ambitoX, ambitoY, diamLong, recub As Object
        canto = nval(TextBox49.Text)
        recub = nval(TextBox17.Text)
        diamLong = nval(ComboBox27.Text)
        ambitoX = nval(TextBox22.Text)
        ambitoY = nval(TextBox21.Text)

        Dim areaSeparadasSupX(0 To 2), areaSeparadasSupY(0 To 2), areaSeparadasInfX(0 To 2), areaSeparadasInfY(0 To 2) As Object
        Dim areaBarrasSupX(0 To 4), areaBarrasSupY(0 To 4), areaBarrasInfX(0 To 4), areaBarrasInfY(0 To 4) As Object

        ' Area times width times 100, divided by spacing. (d/20)^2 equals (d/10/2)^2, so d=20,
        ' quantity 3, width 2 and spacing 50 give pi*1*3*2*100/50 ≈ 37.70. A zero spacing is not
        ' checked before dividing.
        areaSeparadasSupX(0) = pi * (separadasSupX(1) / 20) ^ 2 * separadasSupX(0) * ambitoY * 100 / separadasSupX(2)

        ' Assigning an Object to Text converts it to a string at run time, which needs Option
        ' Strict Off.
        Label197.Text = areaSeparadasSupX(0)

        areaSeparadasSupX(1) = pi * (separadasSupX(4) / 20) ^ 2 * separadasSupX(3) * ambitoY * 100 / separadasSupX(5)

        Label202.Text = areaSeparadasSupX(1)

        ' Groups 2 and 4 use ambitoX, while groups 1 and 3 use ambitoY. The ratio divisors
        ' below follow the same split, so keep them matched.
        areaSeparadasSupY(0) = pi * (separadasSupY(1) / 20) ^ 2 * separadasSupY(0) * ambitoX * 100 / separadasSupY(2)

        Label251.Text = areaSeparadasSupY(0)

        areaSeparadasSupY(1) = pi * (separadasSupY(4) / 20) ^ 2 * separadasSupY(3) * ambitoX * 100 / separadasSupY(5)

        Label249.Text = areaSeparadasSupY(1)

        ' The Inf face repeats the Sup formulas exactly, including which width each direction
        ' uses, so a change to one face should be copied to the other.
        areaSeparadasInfX(0) = pi * (separadasInfX(1) / 20) ^ 2 * separadasInfX(0) * ambitoY * 100 / separadasInfX(2)

        Label317.Text = areaSeparadasInfX(0)

        areaSeparadasInfX(1) = pi * (separadasInfX(4) / 20) ^ 2 * separadasInfX(3) * ambitoY * 100 / separadasInfX(5)

        Label315.Text = areaSeparadasInfX(1)

        areaSeparadasInfY(0) = pi * (separadasInfY(1) / 20) ^ 2 * separadasInfY(0) * ambitoX * 100 / separadasInfY(2)

        Label284.Text = areaSeparadasInfY(0)

        areaSeparadasInfY(1) = pi * (separadasInfY(4) / 20) ^ 2 * separadasInfY(3) * ambitoX * 100 / separadasInfY(5)

        Label282.Text = areaSeparadasInfY(1)

        ' Counted groups take no width or spacing factor, so a count of 4 with diameter 16 gives
        ' pi*0.8^2*4 ≈ 8.04.
        areaBarrasSupX(0) = pi * (barrasSupX(1) / 20) ^ 2 * barrasSupX(0)
        Label216.Text = areaBarrasSupX(0)
        areaBarrasSupX(1) = pi * (barrasSupX(3) / 20) ^ 2 * barrasSupX(2)
        Label204.Text = areaBarrasSupX(1)
        areaBarrasSupX(2) = pi * (barrasSupX(5) / 20) ^ 2 * barrasSupX(4)
        Label220.Text = areaBarrasSupX(2)
        areaBarrasSupX(3) = pi * (barrasSupX(7) / 20) ^ 2 * barrasSupX(6)
        Label218.Text = areaBarrasSupX(3)

        areaBarrasSupY(0) = pi * (barrasSupY(1) / 20) ^ 2 * barrasSupY(0)
        Label247.Text = areaBarrasSupY(0)
        areaBarrasSupY(1) = pi * (barrasSupY(3) / 20) ^ 2 * barrasSupY(2)
        Label245.Text = areaBarrasSupY(1)
        areaBarrasSupY(2) = pi * (barrasSupY(5) / 20) ^ 2 * barrasSupY(4)
        Label243.Text = areaBarrasSupY(2)
        areaBarrasSupY(3) = pi * (barrasSupY(7) / 20) ^ 2 * barrasSupY(6)
        Label241.Text = areaBarrasSupY(3)


        areaBarrasInfX(0) = pi * (barrasInfX(1) / 20) ^ 2 * barrasInfX(0)
        Label313.Text = areaBarrasInfX(0)
        areaBarrasInfX(1) = pi * (barrasInfX(3) / 20) ^ 2 * barrasInfX(2)
        Label311.Text = areaBarrasInfX(1)
        areaBarrasInfX(2) = pi * (barrasInfX(5) / 20) ^ 2 * barrasInfX(4)
        Label309.Text = areaBarrasInfX(2)
        areaBarrasInfX(3) = pi * (barrasInfX(7) / 20) ^ 2 * barrasInfX(6)
        Label307.Text = areaBarrasInfX(3)

        areaBarrasInfY(0) = pi * (barrasInfY(1) / 20) ^ 2 * barrasInfY(0)
        Label280.Text = areaBarrasInfY(0)
        areaBarrasInfY(1) = pi * (barrasInfY(3) / 20) ^ 2 * barrasInfY(2)
        Label278.Text = areaBarrasInfY(1)
        areaBarrasInfY(2) = pi * (barrasInfY(5) / 20) ^ 2 * barrasInfY(4)
        Label276.Text = areaBarrasInfY(2)
        areaBarrasInfY(3) = pi * (barrasInfY(7) / 20) ^ 2 * barrasInfY(6)
        Label274.Text = areaBarrasInfY(3)


        Dim areaSupX, areaSupY, areaInfX, areaInfY As Object

        ' Each sum adds both spaced groups and all four counted groups of one face and direction.
        ' These sums are the only values passed from the area step to the ratio step.
        areaSupX = areaSeparadasSupX(0) + areaSeparadasSupX(1) + areaBarrasSupX(0) + areaBarrasSupX(1) + areaBarrasSupX(2) + areaBarrasSupX(3)

        Label229.Text = areaSupX

        areaSupY = areaSeparadasSupY(0) + areaSeparadasSupY(1) + areaBarrasSupY(0) + areaBarrasSupY(1) + areaBarrasSupY(2) + areaBarrasSupY(3)

        Label232.Text = areaSupY

        areaInfX = areaSeparadasInfX(0) + areaSeparadasInfX(1) + areaBarrasInfX(0) + areaBarrasInfX(1) + areaBarrasInfX(2) + areaBarrasInfX(3)

        Label298.Text = areaInfX

        areaInfY = areaSeparadasInfY(0) + areaSeparadasInfY(1) + areaBarrasInfY(0) + areaBarrasInfY(1) + areaBarrasInfY(2) + areaBarrasInfY(3)

        Label265.Text = areaInfY



        'CALCULO DE CUANTIAS

        Dim cuantiaTotal, cuantiaX, cuantiaY, cuantiaSupX, cuantiaSupY, cuantiaSup, cuantiaInfX, cuantiaInfY, cuantiaInf As Object

        ' For example, canto 0.30, recub 45 and diamLong 12 give 0.30 - 0.045 - 0.012 = 0.243.
        cantoUtil = canto - recub / 1000 - diamLong / 1000
        ' The clamp stops only negative values. A zero result still reaches the divisors below, as
        ' does a zero width.
        If cantoUtil < 0 Then
            cantoUtil = 0
        End If
        ' Label354 shows the clamped value, so a zero here means that cover plus diameter reached
        ' or exceeded canto.
        Label354.Text = cantoUtil

        ' X ratios divide by ambitoY and Y ratios divide by ambitoX, matching the widths used in
        ' the spaced areas. For example, areaSupX 37.70, ambitoY 2 and cantoUtil 0.243 give
        ' 37.70/(2*0.243*10) = 37.70/4.86 ≈ 7.76.
        cuantiaSupX = areaSupX / (ambitoY * cantoUtil * 10)
        Label267.Text = cuantiaSupX
        cuantiaSupY = areaSupY / (ambitoX * cantoUtil * 10)
        Label235.Text = cuantiaSupY
        ' This is the geometric mean of the two ratios, so cuantiaSupX=4 and cuantiaSupY=9 give 6.
        ' A negative product gives NaN because ^ returns Double.
        cuantiaSup = (cuantiaSupX * cuantiaSupY) ^ 0.5
        Label234.Text = cuantiaSup
        ' Label71 repeats Label234, and Label72 below repeats Label346, so the face and total
        ' ratios each appear in two places.
        Label71.Text = cuantiaSup

        ' The Inf ratios use the same divisors as the Sup ratios, so both faces are measured
        ' against one effective depth.
        cuantiaInfX = areaInfX / (ambitoY * cantoUtil * 10)
        Label336.Text = cuantiaInfX
        cuantiaInfY = areaInfY / (ambitoX * cantoUtil * 10)
        Label335.Text = cuantiaInfY
        cuantiaInf = (cuantiaInfX * cuantiaInfY) ^ 0.5
        Label334.Text = cuantiaInf

        ' The total ratio pools the group sums before dividing, so cuantiaTotal is generally not
        ' the mean of cuantiaSup and cuantiaInf.
        cuantiaX = (areaSupX + areaInfX) / (ambitoY * cantoUtil * 10)
        Label360.Text = cuantiaX
        cuantiaY = (areaSupY + areaInfY) / (ambitoX * cantoUtil * 10)
        Label350.Text = cuantiaY
        ' This uses the same geometric mean as the face ratios, so cuantiaX 8 and cuantiaY 2 give
        ' a total of 4.
        cuantiaTotal = (cuantiaX * cuantiaY) ^ 0.5
        Label346.Text = cuantiaTotal
        Label72.Text = cuantiaTotal

    End Sub

End Class
