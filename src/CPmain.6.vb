Partial Public Class CPmain
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    Dim b, h, d, tox, toy, l, pos, esq, p, s, t As Object
    Dim ox, oy, esc As Object

    ''' <summary>
    ''' Repaints the whole figure on every call. All fields are Object, so the arithmetic is
    ''' late-bound, and the text of ComboBox2 is converted to a number at the first multiplication.
    ''' Empty or non-numeric text throws there.
    ''' </summary>
    Private Sub P_Dib_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics

        'cálculo da escala para o tamanho da figura na tela
        esc = ComboBox2.Text

        'ituindo limites mínimo e máximo do ponto de origem
        If ox > 330 Then
            ' These limits keep the origin within 0..330 horizontally and 0..164 vertically,
            ' whatever value was stored before.
            ox = 330
        End If
        If ox < 0 Then
            ox = 0
        End If
        If oy > 164 Then
            oy = 164
        End If
        If oy < 0 Then
            oy = 0
        End If

        'fundo branco na área de trabalho
        g.Clear(Color.White)        'apaga a tela de desenho

        Dim i As Object
        Dim gx, gy As Single        'Coordenadas dos pontos para traçar as linhas
        Dim gxt, gyt As Single      'Coordenadas do tamanho da linha
        Dim cor As Pen

        'Inplementação do desenho da divisão das quadrículas
        '-----------------------------------------------------------------------
        'Contorno das 4 quadrículas - Primeiro traça um retângulo 
        gx = ox : gy = oy : gxt = (b * esc) : gyt = (h * esc)
        g.DrawRectangle(Pens.Black, gx, gy, gxt, gyt)

        'Traçado das 4 quadrículas: 2 quadrículas com fundo diferenciado != de pontos de fixação.
        gx = ox - (1000 * esc) : gy = oy - (1000 * esc) : gxt = 1000 * esc : gyt = 2000 * esc
        ' The dark block starts 1000*esc left of and above the origin, and is 1000*esc wide and
        ' 2000*esc high.
        If pos > 1 Then             'Rotaciona para 90º as figuras representam pontos de fixação
            g.FillRectangle(Brushes.DarkGray, gx, gy, gxt, gyt)
        End If

        gx = ox : gy = oy - (1000 * esc) : gxt = 1000 * esc : gyt = 1000 * esc
        If pos = 3 Then             'Rotaciona para 90º as figuras representam pontos de fixação
            g.FillRectangle(Brushes.DarkGray, gx, gy, gxt, gyt)
        End If


        'Caso de sólido tracionado ( N = 0 )
        'Figura 1: sólido tracionado 
        '---------------------------------------------------------------
        '01 - Reta Azul - lateral 13 
        gx = ox : gy = oy - (2 * d * esc) : gxt = gx + (b * esc) : gyt = gy

        If pos = 2 Then             'Rotaciona para 90º as figuras representam pontos de fixação
            gx = ox + (b * 0.5 * esc)
            ' The line starts 1.5*d from the right edge only while that point is left of the
            ' middle. For b=100, d=10: 15 < 50, so it starts at ox+85*esc.
            If ((1.5 * d) < 0.5 * b) Then 'Calculando a posição relativa do ponto à borda da peça

                gx = ox + ((b - (1.5 * d)) * esc)
            End If
        End If
        If pos < 3 Then
            g.DrawLine(Pens.Blue, gx, gy, gxt, gyt)
        End If

        '02 - Arco 1 Azul - arco da lateral 13 (4*d)
        gx = ox + ((b - (2 * d)) * esc) : gy = oy - ((2 * d) * esc)
        ' The 0.001 keeps the arc's square from being zero when d is 0. For d=10, esc=0.5 the side
        ' is 20.001.
        gxt = (4 * d) * esc + 0.001

        If pos < 3 Then             'ituindo pontos de cálculo de acordo tamanho da figura
            g.DrawArc(Pens.Blue, gx, gy, gxt, gxt, 270, 90)
        End If

        '03 - Reta vertical Azul - lateral t
        gx = gx + gxt : gy = oy : gxt = gx : gyt = gy + (h * esc)

        If pos = 3 Then 'Paramos para Cortar figuras 2 e 3 para as posição 2 e 3 
            gy = oy + (h * 0.5 * esc)
            If ((1.5 * d) < 0.5 * h) Then 'Calculando a posição relativa do ponto à borda da peça

                gy = oy + ((h - (1.5 * d)) * esc)
            End If
        End If
        g.DrawLine(Pens.Blue, gx, gy, gxt, gyt)

        '04 - Arco 2 azul - lateral t  
        gx = ox + ((b - (2 * d)) * esc) : gy = oy + ((h - (2 * d)) * esc)
        gxt = (4 * d) * esc + 0.001
        g.DrawArc(Pens.Blue, gx, gy, gxt, gxt, 0, 90)

        '05 - Reta azul inferior
        gx = ox + (b * esc) : gy = oy + ((h + (2 * d)) * esc)
        gxt = ox : gyt = gy
        If pos > 1 Then         'Centralizando a linha de saída
            gxt = ox + (b * 0.5 * esc)
            If ((1.5 * d) < 0.5 * b) Then 'Calculando a posição relativa do ponto à borda da peça
                gxt = ox + ((b - (1.5 * d)) * esc)
            End If
        End If
        g.DrawLine(Pens.Blue, gx, gy, gxt, gyt)

        '07 - Arco 3 azul - esquerda baixo graus 90º
        If pos < 2 Then 'Para evitar as linhas à partir das figuras 2 posição 1 e 2 
            gx = ox - ((2 * d) * esc) : gy = oy + ((h - (2 * d)) * esc)
            gxt = (4 * d) * esc + 0.001
            g.DrawArc(Pens.Blue, gx, gy, gxt, gxt, 90, 90)

            '08 - Reta lateral esquerda azul
            gx = ox - ((2 * d) * esc) : gy = oy + (h * esc)
            gxt = gx : gyt = oy
            g.DrawLine(Pens.Blue, gx, gy, gxt, gyt)

            '09 - Arco 4 azul - esquerda cima graus 180º
            gx = ox - ((2 * d) * esc) : gy = oy - ((2 * d) * esc)
            gxt = (4 * d) * esc + 0.001
            g.DrawArc(Pens.Blue, gx, gy, gxt, gxt, 180, 90)
        End If

        '10 - Reta ciano superior
        If pos < 3 Then
            gx = ox : gy = oy - (l * esc)
            gxt = ox + (b * esc) : gyt = gy
            ' With esq = 1 the top line runs on to b+l, so the outline gets square corners instead
            ' of open ones.
            If esq = 1 Then gxt = ox + ((b + l) * esc)
            g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)

            '11 - Reta ciano direita
            gx = gxt : gy = gyt
            gxt = ox + ((b + l) * esc) : gyt = oy

            g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)
        End If

        '12 - reta direita ciano 
        gx = ox + ((b + l) * esc) : gy = oy
        gxt = gx : gyt = oy + (h * esc)
        If esq = 1 Then
            gyt = oy + ((h + l) * esc)
        End If

        g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)

        '13 - reta inferior ciano direita para esquerda
        gx = gxt : gy = gyt
        gxt = ox + (b * esc) : gyt = oy + ((h + l) * esc)

        g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)

        '14 - reta inferior ciano esquerda 
        gx = gxt : gy = gyt
        gxt = ox : gyt = gy

        g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)

        '15 - reta ciano inferior esquerda
        'A partir da posição 2 não existea essa linha
        If pos < 2 Then
            gx = gxt : gy = gyt
            gxt = ox - (l * esc) : gyt = oy + (h * esc)
            If esq = 1 Then
                gyt = oy + ((h + l) * esc)
            End If
            g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)

            '16 - reta ciano esquerda 
            gx = gxt : gy = gyt
            gxt = gx : gyt = oy
            If esq = 1 Then gyt = oy - (l * esc)

            g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)

            '17 - reta ciano superior esquerda 
            gx = gxt : gy = gyt
            gxt = ox : gyt = oy - (l * esc)

            g.DrawLine(Pens.Cyan, gx, gy, gxt, gyt)
        End If


        'Desenhando na tela à partir das coordenadas
        '-----------------------------------------------------------------------
        cor = New Pen(Color.DarkGray, 1)
        cor.DashStyle = Drawing2D.DashStyle.Dash

        ' This draws t dashed contours at offsets of (p+s*i)/100 in units of b and h. For p=500,
        ' s=250, i=2 the offset is 10. If t is 0, no contour is drawn.
        For i = 0 To (t - 1) Step 1
            'lados 1,2,3  
            gx = ox : gy = oy - (((p + (s * i)) * esc) / 100) 'linhas paralelas ao lado 1
            gxt = ox + (b * esc) : gyt = gy
            If esq = 1 Then
                ' With esq = 1 each contour is stretched by its own offset on both ends, so the
                ' four sides meet at the corners.
                gx = ox - (((p + (s * i)) * esc) / 100)
                gxt = ox + ((b + ((p + (s * i)) / 100)) * esc)
            End If

            g.DrawLine(cor, gx, gy, gxt, gyt)


            'lados 3,1,5
            gx = ox + ((b + ((p + (s * i)) / 100)) * esc) : gy = oy
            gxt = gx : gyt = oy + (h * esc)
            If esq = 1 Then
                gy = oy - (((p + (s * i)) * esc) / 100)
                gyt = oy + ((h + ((p + (s * i)) / 100)) * esc)
            End If
            g.DrawLine(cor, gx, gy, gxt, gyt)


            'lados 7,5,9
            gx = ox + (b * esc) : gy = oy + ((h + ((p + (s * i)) / 100)) * esc)
            gxt = ox : gyt = gy
            If esq = 1 Then
                gx = ox + ((b + ((p + (s * i)) / 100)) * esc)
                gxt = ox - (((p + (s * i)) / 100) * esc)
            End If

            g.DrawLine(cor, gx, gy, gxt, gyt)

            'lados 9,7,11
            gx = ox - (((p + (s * i)) * esc) / 100) : gy = oy + (h * esc)
            gxt = gx : gyt = oy
            If esq = 1 Then
                gy = oy + ((h + ((p + (s * i)) / 100)) * esc)
                gyt = oy - (((p + (s * i)) * esc) / 100)
            End If
            g.DrawLine(cor, gx, gy, gxt, gyt)
        Next i
        cor.Dispose()

    End Sub

    ''' <summary>
    ''' This only stores the click point in P_Dib client coordinates. Nothing here repaints or
    ''' changes ox and oy.
    ''' </summary>
    Private Sub P_Dib_MouseDown(ByVal sender As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles P_Dib.MouseDown
        'Qdo o mouse é ativado com o clique
        'Clique na área do desenho capturando as coordenadas de ativação do mouse
        tox = m.X
        toy = m.Y
    End Sub

    ''' <summary>
    ''' On release, the figure's origin moves by the drag since P_Dib_MouseDown.
    ''' </summary>
    Private Sub P_Dib_MouseUp(ByVal sender As Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles P_Dib.MouseUp
        ox = ox + m.X - tox
        oy = oy + m.Y - toy
        P_Dib.Refresh()
    End Sub

End Class
