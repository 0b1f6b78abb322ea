''' <summary>
''' Windows form that reads seven numeric fields, derives two ratios and three inverse hyperbolic
''' cosine terms from the spacing and diameter entries, and computes a capacitance and a length from
''' them. It writes these, plus three values scaled from f1 alone, into five output boxes. The
''' working values are class-level fields that every click refills from the text boxes, and a second
''' button clears all twelve boxes.
''' </summary>
Public Class Gama1
    Dim f1, r, rx, ro, de, dr, s, R1, de1, dr1, s1, Cantidad1, Cantidad2, cantidad3, Funcion1, Funcion2, Funcion3 As Double
    Dim Hz, Zo, T, A, B, Q, Xs, Ldra, Ldr, E1, G1, CR, Ft, Cuarto, Media, Lamda As Double

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        f1 = Val(TextBox1.Text)
        r = Val(TextBox2.Text)
        rx = Val(TextBox3.Text)
        ro = Val(TextBox4.Text)
        de1 = Val(TextBox5.Text)
        dr1 = Val(TextBox6.Text)
        s1 = Val(TextBox7.Text)
        ' Dividing by 2.54 converts centimetres to inches. Only ratios of de, dr and s enter
        ' Cantidad1 to cantidad3, so this scaling leaves those terms unchanged.
        de = de1 / 2.54
        dr = dr1 / 2.54
        s = s1 / 2.54

        ' r and rx are halved for the formulas below and doubled back after CR is computed,
        ' because they are shared fields.
        r = r / 2
        rx = rx / 2

        Cantidad1 = (4 * s * s - de * de + dr * dr) / (4 * s * dr)
        Cantidad2 = (4 * s * s + de * de - dr * dr) / (4 * s * de)
        cantidad3 = (4 * s * s - de * de - dr * dr) / (2 * de * dr)
        ' Each Funcion is ln(x + sqrt(x² − 1)), the inverse hyperbolic cosine. A Cantidad below 1
        ' makes the square root NaN, and that NaN reaches every later result.
        Funcion1 = Math.Log(Cantidad1 + Math.Sqrt((Cantidad1 * Cantidad1) - 1))
        Funcion2 = Math.Log(Cantidad2 + Math.Sqrt((Cantidad2 * Cantidad2) - 1))
        Funcion3 = Math.Log(cantidad3 + Math.Sqrt((cantidad3 * cantidad3) - 1))


        Hz = (1 + Funcion1 / Funcion2) ^ 2                                   'e factor
        Zo = 60 * Funcion3                                                   'impedancia caracteristica
        T = Hz / Zo                                                            'factor auxiliar
        ' If Hz*r equals ro, this denominator and the one in Xs are zero, and Double division
        ' gives Infinity or NaN instead of an error.
        A = ro * rx / (Hz * r - ro)
        B = ro * (r ^ 2 + rx ^ 2) / (Hz * r - ro)
        Q = A + Math.Sqrt((A * A) + B)                                       'admitancia en el punto de alimentacion Nota (as)
        Xs = Hz * (((ro * rx) + Math.Sqrt((ro * rx) ^ 2 + (ro * (Hz * r - ro) * (r ^ 2 + rx ^ 2)))) / (Hz * r - ro)) 'oh
        Ldra = Math.Atan(Q * T)                                              'longitud capacitiva en radianes
        Ldr = Ldra * 180 / Math.PI                                           'longitud capacitiva en grados
        E1 = ro / r * ((r ^ 2 + rx ^ 2) / Q)

        G1 = ro / r * (rx)
        ' Val returns 0 for an empty or non-numeric field, so f1 = 0 makes CR, Ft and the three
        ' f1-based outputs infinite.
        CR = 1000000 / (2 * Math.PI * (E1 + G1) * f1)                            'condesador en la R.O.E baja pF
        r = r * 2
        rx = rx * 2
        ' For example, f1 = 28 and Ldr = 45 give 948/28 × 45/360 × 12 × 2.54 ≈ 129.0.
        Ft = (948 / f1) * (Ldr / 360) * 12 * 2.54                              'longitud del gamma cm

        ' The Double results go into the boxes through implicit string conversion, so they are not
        ' rounded.
        Textbox8.Text = CR
        Textbox9.Text = Ft
        TextBox10.Text = (75 / f1) * 0.98
        TextBox11.Text = (150 / f1) * 0.98
        TextBox12.Text = (306 / f1) * 0.99



    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Borrar todo
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        Textbox8.Text = ""
        Textbox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""

    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub salir1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salir1.Click

        End

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("http://ham-station.example/")

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click

    End Sub
End Class
