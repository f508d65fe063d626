' Reads the punching-shear inputs from the form, derives the effective depth, critical perimeters
' and stresses, and writes each intermediate value and every pass/fail verdict to labels. The
' other handlers link to a Cuantías tab: any edit there reruns C_Calcula, and two buttons open
' that tab so its result can be copied back into a ratio box. The copy only happens through the
' Devolver buttons, and Cuant_Vuelve always hides both sets of buttons and returns to TabPage1.
Imports System.Math
Partial Public Class CPmain
    Inherits Form

    Private Sub Punz_calcula()
        Dim alfa, areaTrans, beta, factTheta, bLim, ladoB1, ladoB2, ladoH1, ladoH2, canto, cotTheta, cotThetaE, cuantiaExt, lim3d, fcd
        Dim fck
        Dim fct, fsd, diamLong, fsdMax, fyd, fyk, hLim, xi, limitaFyd, recub, nRamas, porcU1, porcUnef, vuMax, cuantia, aux, coef, pref, theta, thetaE, tauRd, tauSd, sigmaX, sigmaY, u0, u1, unef, vcu, vuExt, vsu, vu
        Dim gammaC
        Dim ratioMax
        Dim gammaS
        Dim ratioTau, ratioVu, ratioExt

        ' Each input is parsed with nval. Depth, column sides and the two percentages are clamped
        ' so that later perimeters cannot come out negative.
        fck = nval(p_cb1.Text)
        gammaC = nval(P_tb01.Text)
        fyk = nval(p_cb2.Text)
        gammaS = nval(P_tb02.Text)
        limitaFyd = If(CheckBox2.Checked, 1, 0)
        canto = nval(P_tb03.Text)
        If canto < 0 Then canto = 0
        recub = nval(P_tb04.Text)
        diamLong = nval(p_cb3.Text)
        porcU1 = nval(P_tb05.Text)
        If porcU1 > 100 Then
            porcU1 = 100
        End If
        If porcU1 < 0 Then porcU1 = 0
        pos = p_cb4.SelectedIndex         'posición (0 y 1 interior, 2 borde, 3 esquina)
        b = nval(P_tb06.Text)
        If b < 0 Then b = 0
        h = nval(P_tb07.Text)
        If h < 0 Then h = 0
        cuantia = nval(P_tb08.Text)
        fsd = nval(P_tb10.Text)
        fsdMax = nval(Label190.Text)
        Dim diamTrans = nval(ComboBox1.Text)
        nRamas = nval(TextBox2.Text)
        s = nval(TextBox3.Text)
        p = nval(TextBox10.Text)
        alfa = nval(TextBox4.Text)
        theta = nval(TextBox8.Text)
        sigmaX = nval(TextBox5.Text)
        sigmaY = nval(TextBox9.Text)
        esq = If(CheckBox1.Checked, 1, 0)
        t = nval(TextBox1.Text)
        porcUnef = nval(TextBox6.Text)
        If porcUnef > 100 Then
            porcUnef = 100
        End If
        If porcUnef < 0 Then porcUnef = 0
        cuantiaExt = nval(TextBox7.Text)
        ' With fck = 30, fct = 0.3 * 30^(2/3) ≈ 2.90. fcd also feeds vuMax, and fct feeds the
        ' cotThetaE calculation.
        fcd = fck / gammaC
        Label39.Text = fcd
        fct = 0.3 * fck ^ (2 / 3)
        Label128.Text = fct
        fyd = (fyk / gammaS)

        Label42.Text = fyd
        ' When CheckBox2 is ticked, fyd is capped at 400 and the label shows the capped value.
        If fyd > 400 And limitaFyd = 1 Then
            fyd = 400
            Label42.Text = fyd
        End If

        'canto útil (m)
        d = canto - recub / 1000 - diamLong / 1000
        If d < 0 Then d = 0

        Label48.Text = d

        'limitacion de vuelos
        lim3d = 3 * d
        Label64.Text = lim3d

        ' bLim and hLim are min(b, 3d) and min(h, 3d). Only the edge and corner forms of u1 use
        ' them.
        bLim = b
        hLim = h
        If bLim > lim3d Then bLim = lim3d
        If hLim > lim3d Then hLim = lim3d

        Label59.Text = bLim
        Label60.Text = hLim

        ' In VB, True is -1, so -p * (t <> 0) adds p only when t is nonzero. Example: t = 3, s =
        ' 10, p = 5, d = 0.25 gives l = (5 + 2*10 + 50)/100 = 0.75. With t = 0, aux becomes 1 and
        ' l = 2d.
        aux = t
        If aux < 1 Then aux = 1
        l = (-p * (t <> 0) + (aux - 1) * s + 200 * d) / 100
        Label159.Text = l
        aux = "2"
        Label161.Text = ""
        pref = "  "
        coef = 2
        ' unef multiplies l by 2 when CheckBox1 is ticked, otherwise by √2. pref and Label161 only
        ' adjust the displayed formula.
        If esq = 0 Then
            aux = "√2"
            coef = 1.4142135623730951
            Label161.Text = "_"
            pref = ""
        End If

        ' Each branch sets beta, u1, unef, u0 and the four side lengths for its position. The
        ' interior case uses beta 1.0, or 1.15 for index 1. The edge uses 1.4 and the corner 1.5.
        If pos < 2 Then
            Label36.Text = "     u1 = 2 * [(π * 2 * d) + b + h] ="
            u1 = 2 * (pi * 2 * d + b + h)
            beta = 1.0
            Label152.Text = pref + "unef = 2b + 2h + 4l *" + aux + " ="
            unef = 2 * b + 2 * h + 4 * l * coef
            If p_cb4.SelectedIndex = 1 Then
                beta = 1.15
            End If
            ladoH1 = 6 * d + h
            ladoB1 = 6 * d + b
            ladoH2 = 2 * l + h
            ladoB2 = 2 * l + b
            u0 = 2 * (b + h)
            Label176.Text = "        u0 = 2h + 2b ="
        ElseIf pos = 2 Then
            Label36.Text = "          u1 = [(π * 2 * d) + b' + h] ="
            u1 = pi * 2 * d + bLim + h
            beta = 1.4
            ladoH1 = 6 * d + h
            ladoB1 = 3 * d + b
            ladoH2 = 2 * l + h
            ladoB2 = l + b
            Label152.Text = pref + "   unef = 2b + h + 2l *" + aux + " ="
            unef = 2 * b + h + 2 * l * coef
            u0 = h + 2 * b
            Label176.Text = "          u0 = h + 2b ="
            ' At an edge, u0 drops to h + 3d once b exceeds 1.5d.
            If 1.5 * d < b Then
                u0 = h + 3 * d
                Label176.Text = "          u0 = h + 3d ="
            End If
        Else
            Label36.Text = "u1 = 0.5 * [(π * 2 * d) + b' + h'] ="
            u1 = 0.5 * (pi * 2 * d + bLim + hLim)
            beta = 1.5
            ladoH1 = 3 * d + h
            ladoB1 = 3 * d + b
            ladoH2 = l + h
            ladoB2 = l + b
            Label152.Text = pref + "        unef = b + h + l *" + aux + " ="
            unef = b + h + l * coef
            ' aux and coef are declared without a type, so here they are reused as strings. aux
            ' holds the displayed u0 formula and coef holds padding for the label.
            aux = "u0 = "
            coef = ""
            ' u0 at a corner is min(1.5d, h) + min(1.5d, b). Example: d = 0.2, h = 0.4, b = 0.25
            ' gives 0.3 + 0.25 = 0.55.
            If 1.5 * d < h Then
                u0 = 1.5 * d
                aux = aux + "1.5d + "
            Else
                u0 = h
                aux = aux + "h + "
                coef = "      "
            End If
            If 1.5 * d < b Then
                u0 = u0 + 1.5 * d
                aux = aux + "1.5d ="
            Else
                u0 = u0 + b
                aux = aux + "b ="
                coef = coef + "      "
            End If
            Label176.Text = coef + aux
        End If

        ' The 0–100 percentages reduce the perimeters before any stress or resistance uses them.
        u1 = u1 * porcU1 / 100
        unef = unef * porcUnef / 100
        Label35.Text = beta
        Label53.Text = u1
        Label160.Text = unef
        Label45.Text = ladoH1
        Label46.Text = ladoB1
        Label55.Text = ladoH2
        Label38.Text = ladoB2
        Label177.Text = u0

        ' Example: d = 0.2 gives xi = 2, and d = 0.8 gives xi = 1.5.
        xi = 1 + (0.2 / d) ^ 0.5
        Label52.Text = xi
        tauSd = beta * fsd / (1000 * u1 * d)
        Label80.Text = tauSd
        tauRd = 0.12 * xi * (cuantia * fck / 10) ^ (1 / 3)
        Label84.Text = tauRd
        ' A ratio below 1 means the design stress tauSd exceeds tauRd, so Label86 reports that
        ' reinforcement is needed.
        ratioTau = tauRd / tauSd
        Label87.Text = ratioTau
        If ratioTau < 1 Then
            Label86.Text = "NECESITA armadura"
        Else
            Label86.Text = "No necesita armadura"
        End If

        ' Bar area is (diamTrans/20)^2 * π per leg. Example: diamTrans = 10 with 2 legs gives 2 *
        ' 0.25π ≈ 1.571.
        areaTrans = (diamTrans / 20) ^ 2 * pi * nRamas
        Label119.Text = areaTrans

        ' The expression equals (fct − sigmaX)(fct − sigmaY). Negatives are floored to 0 before
        ' the square root. With both sigmas 0, cotThetaE = fct/fct = 1, so thetaE = 45°.
        aux = fct ^ 2 - fct * (sigmaX + sigmaY) + sigmaX * sigmaY
        If aux < 0 Then aux = 0
        cotThetaE = aux ^ 0.5 / (fct - sigmaY)
        If cotThetaE < 0.5 Then cotThetaE = 0.5
        If cotThetaE > 2 Then cotThetaE = 2
        Label130.Text = cotThetaE
        thetaE = Atan(1 / cotThetaE) * 180 / pi
        Label132.Text = thetaE

        ' Both cotangents are clamped to [0.5, 2].
        cotTheta = 1 / Tan(theta * pi / 180)
        If cotTheta < 0.5 Then cotTheta = 0.5
        If cotTheta > 2 Then cotTheta = 2
        Label140.Text = cotTheta

        ' The else branch runs only when cotTheta > cotThetaE. Since cotTheta ≤ 2, cotThetaE is
        ' then below 2 and cotThetaE − 2 is never zero. Example: cotTheta = 1.5 and cotThetaE = 1
        ' give (1.5 − 2)/(1 − 2) = 0.5.
        If cotTheta <= cotThetaE Then
            Label134.Text = "2 * cotg θ -1"
            Label125.Text = "2 * cotg θe - 1"
            factTheta = (2 * cotTheta - 1) / (2 * cotThetaE - 1)
        Else
            Label134.Text = "cotg θ -2"
            Label125.Text = "cotg θe - 2"
            factTheta = (cotTheta - 2) / (cotThetaE - 2)
        End If
        Label137.Text = factTheta

        ' The reinforcement share depends on alfa, cotTheta, the bar area per spacing s and fyd.
        ' The concrete share is reduced by sigmaX and scaled by factTheta. Their sum vu is checked
        ' against beta * fsd.
        vsu = 0.9 * d * Sin(alfa * pi / 180) * (cotTheta + 1 / Tan(alfa * pi / 180)) * areaTrans / s * fyd * 10
        Label97.Text = vsu
        vcu = 0.1 * xi * ((0.1 * cuantia * fck) ^ (1 / 3) - 0.15 * sigmaX) * u1 * d * factTheta * 1000
        Label94.Text = vcu
        vu = vcu + vsu
        Label99.Text = vu
        ratioVu = vu / (beta * fsd)
        Label145.Text = ratioVu
        If ratioVu < 1 Then
            Label146.Text = "NO cumple"
        Else
            Label146.Text = "Cumple"
        End If

        ' The outer-perimeter check uses unef and cuantiaExt. It compares against fsd without
        ' beta, and unlike the other checks it passes only when the ratio exceeds 1.
        vuExt = 0.12 * xi * (0.1 * cuantiaExt * fck) ^ (1 / 3) * unef * d * 1000
        Label164.Text = vuExt
        ratioExt = vuExt / fsd
        Label166.Text = ratioExt
        If ratioExt > 1 Then
            Label167.Text = "Cumple"
        Else
            Label167.Text = "NO cumple"
        End If

        ' The maximum resistance uses the column perimeter u0 and is compared against beta * fsd.
        vuMax = 0.3 * fcd * u0 * d * 1000
        Label171.Text = vuMax
        ratioMax = vuMax / (beta * fsd)
        Label175.Text = ratioMax
        If ratioMax > 1 Then
            Label174.Text = "Cumple"
        Else
            Label174.Text = "NO cumple"
        End If

        ' The spacing s is checked against 75d and the distance p against 50d. A value exactly at
        ' the limit counts as Correcta.
        Label154.Text = 75 * d
        Label155.Text = 50 * d
        If s > 75 * d Then
            Label149.Text = "Incorrecta"
        Else
            Label149.Text = "Correcta"
        End If
        If p > 50 * d Then
            Label153.Text = "Incorrecta"
        Else
            Label153.Text = "Correcta"
        End If

        ' fsdMax = min(vu/beta, vuExt, vuMax/beta), the largest fsd for which none of the three
        ' ratios would fall below 1. Example: vu = 600, beta = 1.5, vuExt = 350, vuMax = 900 give
        ' min(400, 350, 600) = 350.
        fsdMax = vu / beta
        If fsdMax > vuExt Then fsdMax = vuExt
        If fsdMax > vuMax / beta Then fsdMax = vuMax / beta
        Label190.Text = fsdMax

    End Sub

    ''' <summary>
    ''' Any text change among these Cuantías inputs reruns C_Calcula immediately, so its result
    ''' labels stay current while the user types.
    ''' </summary>
    Private Sub Cuant_TextChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    TextBox22.TextChanged, TextBox21.TextChanged, TextBox20.TextChanged, TextBox14.TextChanged, _
    TextBox13.TextChanged, TextBox23.TextChanged, ComboBox6.TextChanged, ComboBox5.TextChanged, _
    TextBox16.TextChanged, TextBox15.TextChanged, ComboBox3.TextChanged, ComboBox4.TextChanged, _
    ComboBox12.TextChanged, ComboBox11.TextChanged, TextBox24.TextChanged, TextBox25.TextChanged, _
    ComboBox15.TextChanged, ComboBox16.TextChanged, ComboBox17.TextChanged, ComboBox18.TextChanged, _
    TextBox35.TextChanged, TextBox36.TextChanged, ComboBox19.TextChanged, ComboBox20.TextChanged, _
    TextBox37.TextChanged, TextBox38.TextChanged, TextBox39.TextChanged, TextBox40.TextChanged, _
    TextBox41.TextChanged, TextBox42.TextChanged, ComboBox21.TextChanged, ComboBox22.TextChanged, _
    ComboBox23.TextChanged, ComboBox24.TextChanged, TextBox43.TextChanged, TextBox44.TextChanged, _
    ComboBox25.TextChanged, ComboBox26.TextChanged, TextBox45.TextChanged, TextBox46.TextChanged, _
    TextBox47.TextChanged, ComboBox27.TextChanged, TextBox49.TextChanged, _
    TextBox17.TextChanged, TextBox18.TextChanged, TextBox19.TextChanged, TextBox26.TextChanged, _
    TextBox27.TextChanged, TextBox28.TextChanged, TextBox29.TextChanged, TextBox30.TextChanged, _
    TextBox31.TextChanged, TextBox32.TextChanged, TextBox33.TextChanged, TextBox34.TextChanged, _
    ComboBox7.TextChanged, ComboBox8.TextChanged, ComboBox9.TextChanged, ComboBox10.TextChanged, _
    ComboBox13.TextChanged, ComboBox14.TextChanged


        C_Calcula()

    End Sub

    ''' <summary>
    ''' Each "Calcular" button opens the Cuantías tab with its "Devolver valor" and "Cancelar"
    ''' buttons and the ratio they return. Label74 covers the Punzonamiento tab until the return.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 opens the Cuantías tab with Button1, Button6 and Label71. Button1 returns the
        ' value to P_tb08, which Punz_calcula reads as cuantia.
        Cuant_Abre(Button1, Button6, Label71)
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button4 opens the tab with Button5, Button7 and Label72. Button5 returns the value to
        ' TextBox7, which Punz_calcula reads as cuantiaExt.
        Cuant_Abre(Button5, Button7, Label72)
    End Sub

    Private Sub Cuant_Abre(ByVal devolver As Button, ByVal cancelar As Button, ByVal valor As Label)
        TabControl1.SelectedTab = TabPage2
        devolver.Visible = True
        cancelar.Visible = True
        valor.Visible = True
        Label74.BringToFront()
    End Sub

    ''' <summary>
    ''' The value is copied before Cuant_Vuelve hides Label71 and switches back to TabPage1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        P_tb08.Text = Label71.Text
        Cuant_Vuelve(sender, e)
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        TextBox7.Text = Label72.Text
        Cuant_Vuelve(sender, e)
    End Sub

    ''' <summary>
    ''' Both button sets and both labels are hidden whichever pair was opened. Cancelling therefore
    ''' leaves the ratio boxes unchanged.
    ''' </summary>
    Private Sub Cuant_Vuelve(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click, Button7.Click
        Button1.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Label71.Visible = False
        Label72.Visible = False
        Label74.SendToBack()
        TabControl1.SelectedTab = TabPage1
    End Sub

End Class
