Imports System.Math
Imports System.Convert



Partial Public Class CPmain
    Inherits Form


    ''' <summary>
    ''' Reads every input box, computes the section areas, their per-group sums, the adjusted
    ''' temperature and the support factors, and writes each result to its label. All values are
    ''' late-bound Object, so the arithmetic resolves at run time.
    ''' </summary>
    Private Sub C_Calcula()


        ' In each group, indexes 0-2 hold the quantity, diameter and spacing of the first row, and
        ' indexes 3-5 hold the same for the second row.
        Dim datosnupost1(0 To 6), datosnupost2(0 To 6), datosnupost3(0 To 6), datosnupost4(0 To 6) As Object

        datosnupost1(0) = nval(TextBox25.Text)
        datosnupost1(1) = nval(ComboBox11.Text)
        datosnupost1(2) = nval(TextBox13.Text)
        datosnupost1(3) = nval(TextBox24.Text)
        datosnupost1(4) = nval(ComboBox12.Text)
        datosnupost1(5) = nval(TextBox14.Text)

        datosnupost2(0) = nval(TextBox30.Text)
        datosnupost2(1) = nval(ComboBox7.Text)
        datosnupost2(2) = nval(TextBox18.Text)
        datosnupost2(3) = nval(TextBox31.Text)
        datosnupost2(4) = nval(ComboBox8.Text)
        datosnupost2(5) = nval(TextBox19.Text)

        datosnupost3(0) = nval(TextBox46.Text)
        datosnupost3(1) = nval(ComboBox21.Text)
        datosnupost3(2) = nval(TextBox40.Text)
        datosnupost3(3) = nval(TextBox47.Text)
        datosnupost3(4) = nval(ComboBox22.Text)
        datosnupost3(5) = nval(TextBox41.Text)

        datosnupost4(0) = nval(TextBox38.Text)
        datosnupost4(1) = nval(ComboBox15.Text)
        datosnupost4(2) = nval(TextBox32.Text)
        datosnupost4(3) = nval(TextBox39.Text)
        datosnupost4(4) = nval(ComboBox16.Text)
        datosnupost4(5) = nval(TextBox33.Text)


        ' In each group, indexes 0/1, 2/3, 4/5 and 6/7 are (quantity, diameter) pairs.
        Dim P1(0 To 8), P2(0 To 8), P3(0 To 8), P4(0 To 8) As Object

        P1(0) = nval(TextBox20.Text)
        P1(1) = nval(ComboBox4.Text)
        P1(2) = nval(TextBox15.Text)
        P1(3) = nval(ComboBox3.Text)
        P1(4) = nval(TextBox16.Text)
        P1(5) = nval(ComboBox5.Text)
        P1(6) = nval(TextBox23.Text)
        P1(7) = nval(ComboBox6.Text)

        P2(0) = nval(TextBox26.Text)
        P2(1) = nval(ComboBox9.Text)
        P2(2) = nval(TextBox27.Text)
        P2(3) = nval(ComboBox10.Text)
        P2(4) = nval(TextBox28.Text)
        P2(5) = nval(ComboBox13.Text)
        P2(6) = nval(TextBox29.Text)
        P2(7) = nval(ComboBox14.Text)

        P3(0) = nval(TextBox42.Text)
        P3(1) = nval(ComboBox23.Text)
        P3(2) = nval(TextBox43.Text)
        P3(3) = nval(ComboBox24.Text)
        P3(4) = nval(TextBox44.Text)
        P3(5) = nval(ComboBox25.Text)
        P3(6) = nval(TextBox45.Text)
        P3(7) = nval(ComboBox26.Text)

        P4(0) = nval(TextBox34.Text)
        P4(1) = nval(ComboBox17.Text)
        P4(2) = nval(TextBox35.Text)
        P4(3) = nval(ComboBox18.Text)
        P4(4) = nval(TextBox36.Text)
        P4(5) = nval(ComboBox19.Text)
        P4(6) = nval(TextBox37.Text)
        P4(7) = nval(ComboBox20.Text)


        Dim tempmax, tempmin, alturapies, alturapm, velviento, macropeso As Object
        tempmax = nval(TextBox49.Text)
        macropeso = nval(TextBox17.Text)
        velviento = nval(ComboBox27.Text)
        alturapies = nval(TextBox22.Text)
        alturapm = nval(TextBox21.Text)

        Dim OPanello(0 To 2), OPchapa(0 To 2), OPliso(0 To 2), OPrugoso(0 To 2) As Object
        Dim OPbanda(0 To 4), OPhule(0 To 4), OPbroqui(0 To 4), OPustin(0 To 4) As Object

        ' Area times height times 100, divided by spacing. (d/20)^2 equals (d/10/2)^2, so d=20,
        ' quantity 3, height 2 and spacing 50 give pi*1*3*2*100/50 ≈ 37.70. A zero spacing is not
        ' checked before dividing.
        OPanello(0) = pi * (datosnupost1(1) / 20) ^ 2 * datosnupost1(0) * alturapm * 100 / datosnupost1(2)

        Label197.Text = OPanello(0)

        OPanello(1) = pi * (datosnupost1(4) / 20) ^ 2 * datosnupost1(3) * alturapm * 100 / datosnupost1(5)

        Label202.Text = OPanello(1)

        ' Groups 2 and 4 use alturapies, while groups 1 and 3 use alturapm. The factor divisors
        ' below follow the same split, so keep them matched.
        OPchapa(0) = pi * (datosnupost2(1) / 20) ^ 2 * datosnupost2(0) * alturapies * 100 / datosnupost2(2)

        Label251.Text = OPchapa(0)

        OPchapa(1) = pi * (datosnupost2(4) / 20) ^ 2 * datosnupost2(3) * alturapies * 100 / datosnupost2(5)

        Label249.Text = OPchapa(1)

        OPliso(0) = pi * (datosnupost3(1) / 20) ^ 2 * datosnupost3(0) * alturapm * 100 / datosnupost3(2)

        Label317.Text = OPliso(0)

        OPliso(1) = pi * (datosnupost3(4) / 20) ^ 2 * datosnupost3(3) * alturapm * 100 / datosnupost3(5)

        Label315.Text = OPliso(1)

        OPrugoso(0) = pi * (datosnupost4(1) / 20) ^ 2 * datosnupost4(0) * alturapies * 100 / datosnupost4(2)

        Label284.Text = OPrugoso(0)

        OPrugoso(1) = pi * (datosnupost4(4) / 20) ^ 2 * datosnupost4(3) * alturapies * 100 / datosnupost4(5)

        Label282.Text = OPrugoso(1)

        ' This is plain area times quantity, with no height or spacing. For example, d=16 and
        ' quantity 4 give pi*0.64*4 ≈ 8.04.
        OPbanda(0) = pi * (P1(1) / 20) ^ 2 * P1(0)
        Label216.Text = OPbanda(0)
        OPbanda(1) = pi * (P1(3) / 20) ^ 2 * P1(2)
        Label204.Text = OPbanda(1)
        OPbanda(2) = pi * (P1(5) / 20) ^ 2 * P1(4)
        Label220.Text = OPbanda(2)
        OPbanda(3) = pi * (P1(7) / 20) ^ 2 * P1(6)
        Label218.Text = OPbanda(3)

        OPhule(0) = pi * (P2(1) / 20) ^ 2 * P2(0)
        Label247.Text = OPhule(0)
        OPhule(1) = pi * (P2(3) / 20) ^ 2 * P2(2)
        Label245.Text = OPhule(1)
        OPhule(2) = pi * (P2(5) / 20) ^ 2 * P2(4)
        Label243.Text = OPhule(2)
        OPhule(3) = pi * (P2(7) / 20) ^ 2 * P2(6)
        Label241.Text = OPhule(3)


        OPbroqui(0) = pi * (P3(1) / 20) ^ 2 * P3(0)
        Label313.Text = OPbroqui(0)
        OPbroqui(1) = pi * (P3(3) / 20) ^ 2 * P3(2)
        Label311.Text = OPbroqui(1)
        OPbroqui(2) = pi * (P3(5) / 20) ^ 2 * P3(4)
        Label309.Text = OPbroqui(2)
        OPbroqui(3) = pi * (P3(7) / 20) ^ 2 * P3(6)
        Label307.Text = OPbroqui(3)

        OPustin(0) = pi * (P4(1) / 20) ^ 2 * P4(0)
        Label280.Text = OPustin(0)
        OPustin(1) = pi * (P4(3) / 20) ^ 2 * P4(2)
        Label278.Text = OPustin(1)
        OPustin(2) = pi * (P4(5) / 20) ^ 2 * P4(4)
        Label276.Text = OPustin(2)
        OPustin(3) = pi * (P4(7) / 20) ^ 2 * P4(6)
        Label274.Text = OPustin(3)


        Dim SOpanelloF1, SOchapaF1, SOlisoF1, SOrugosoF1 As Object

        ' This must run after all the element areas above are set.
        SOpanelloF1 = OPanello(0) + OPanello(1) + OPbanda(0) + OPbanda(1) + OPbanda(2) + OPbanda(3)

        Label229.Text = SOpanelloF1

        SOchapaF1 = OPchapa(0) + OPchapa(1) + OPhule(0) + OPhule(1) + OPhule(2) + OPhule(3)

        Label232.Text = SOchapaF1

        SOlisoF1 = OPliso(0) + OPliso(1) + OPbroqui(0) + OPbroqui(1) + OPbroqui(2) + OPbroqui(3)

        Label298.Text = SOlisoF1

        SOrugosoF1 = OPrugoso(0) + OPrugoso(1) + OPustin(0) + OPustin(1) + OPustin(2) + OPustin(3)

        Label265.Text = SOrugosoF1



        'CALCULO DE FATOR DE SUSTENTACION

        Dim fatorS, afF1, bfF1, A1, B1, C1, A2, B2, C2 As Object

        ' For example, tempmax 30, macropeso 5000 and velviento 10000 give 30 - 5 - 10 = 15.
        tempmin = tempmax - macropeso / 1000 - velviento / 1000
        ' The clamp stops only negative values. A zero result still reaches the divisors below, as
        ' does a zero height.
        If tempmin < 0 Then
            tempmin = 0
        End If
        Label354.Text = tempmin

        A1 = SOpanelloF1 / (alturapm * tempmin * 10)
        Label267.Text = A1
        B1 = SOchapaF1 / (alturapies * tempmin * 10)
        Label235.Text = B1
        ' This is the geometric mean of the two ratios, so A1=4 and B1=9 give 6. A negative
        ' product gives NaN because ^ returns Double.
        C1 = (A1 * B1) ^ 0.5
        Label234.Text = C1
        Label71.Text = C1

        A2 = SOlisoF1 / (alturapm * tempmin * 10)
        Label336.Text = A2
        B2 = SOrugosoF1 / (alturapies * tempmin * 10)
        Label335.Text = B2
        C2 = (A2 * B2) ^ 0.5
        Label334.Text = C2

        ' The overall factor pools the group sums before dividing, so fatorS is generally not the
        ' mean of C1 and C2.
        afF1 = (SOpanelloF1 + SOlisoF1) / (alturapm * tempmin * 10)
        Label360.Text = afF1
        bfF1 = (SOchapaF1 + SOrugosoF1) / (alturapies * tempmin * 10)
        Label350.Text = bfF1
        fatorS = (afF1 * bfF1) ^ 0.5
        Label346.Text = fatorS
        Label72.Text = fatorS

    End Sub

End Class
