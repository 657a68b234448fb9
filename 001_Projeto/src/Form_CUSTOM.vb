Public Class Form_CUSTOM
    Dim Tipo As String
    Dim Nome As String
    Dim Massa, Ag As Double 'Geometria
    Dim h, d, bf, tw, tf As Double 'Geometria
    Dim Ix, Wx, Zx, Rx, Iy, Wy, Zy, Ry, Rmin, Rmax, Xg, Yg As Double
    Sub Button_PERFIL_CUSTOM_Click(sender As Object, e As EventArgs) Handles Button_PERFIL_CUSTOM.Click
        ' Each empty box only shows a warning and does not stop the handler; the numeric test
        ' below is what blocks calculation, since IsNumeric("") is False.
        If TextBox_D.Text = "" Then
            MsgBox("Entrar com a d")
        End If
        If TextBox_BF.Text = "" Then
            MsgBox("Entrar com a bf")
        End If
        If TextBox_TW.Text = "" Then
            MsgBox("Entrar com a tw")
        End If
        If TextBox_TF.Text = "" Then
            MsgBox("Entrar com a tf")
        End If
        ' All four boxes must parse. If any fails, nothing is computed and the form stays open for
        ' correction.
        If (IsNumeric(TextBox_D.Text) And IsNumeric(TextBox_BF.Text) And IsNumeric(TextBox_TW.Text) And IsNumeric(TextBox_TF.Text)) = True Then
            d = CDbl(TextBox_D.Text)
            bf = CDbl(TextBox_BF.Text)
            tw = CDbl(TextBox_TW.Text)
            tf = CDbl(TextBox_TF.Text)

            ' Clear web height between the flanges.
            h = d - (2 * tf)
            Ag = 2 * bf * tf + h * tw
            ' With Ag in cm², 0.0001 converts it to m², and steel density 7850 kg/m³ gives kg per
            ' metre. For example, d=20, bf=10, tw=0.5, tf=1 gives h=18, Ag=29, Massa≈22.77 and
            ' Nome "20x22.8".
            Massa = Ag * (0.0001) * 7850.0#
            Nome = d & "x" & Math.Round(Massa, 1)


            Ix = ((tw * h ^ 3) / 12) + 2 * ((bf * tf ^ 3) / 12 + (((h / 2) + (tf / 2)) ^ 2 * (tf * bf)))
            ' Ix/(d/2), written as the full bf×d rectangle minus the two voids beside the web.
            Wx = (bf * d ^ 3 - ((bf - tw) * h ^ 3)) / (6 * d)
            ' Flange area bf·tf times lever arm d−tf, plus the web's plastic contribution tw·h²/4.
            Zx = (bf * tf * (d - tf) + (tw * (d - 2 * tf) ^ 2 / 4))
            Iy = (tf * bf ^ 3) / 6 + (h * tw ^ 3) / 12
            Wy = (bf ^ 2 * tf) / 3 + (tw ^ 3 * h) / (6 * bf)
            Zy = (bf ^ 2 * tf) / 2 + ((d - 2 * tf) * tw ^ 2) / 4

            Rx = Math.Sqrt(Ix / Ag)
            Ry = Math.Sqrt(Iy / Ag)

            Rmin = Math.Min(Rx, Ry)
            Rmax = Math.Max(Rx, Ry)

            ' The section is symmetric, so the centroid sits at the origin.
            Xg = 0
            Yg = 0


            ' Rounded values are copied into the main form before its display refresh, which reads
            ' them.
            Form_PRINCIPAL.Nome = Nome

            Form_PRINCIPAL.d = Math.Round(d, 2)
            Form_PRINCIPAL.bf = Math.Round(bf, 2)
            Form_PRINCIPAL.tw = Math.Round(tw, 2)
            Form_PRINCIPAL.tf = Math.Round(tf, 2)

            Form_PRINCIPAL.Ag = Math.Round(Ag, 2)
            Form_PRINCIPAL.Massa = Math.Round(Massa, 2)

            Form_PRINCIPAL.h = Math.Round(h, 2)
            Form_PRINCIPAL.Ix = Math.Round(Ix, 2)
            Form_PRINCIPAL.Wx = Math.Round(Wx, 2)
            Form_PRINCIPAL.Zx = Math.Round(Zx, 2)
            Form_PRINCIPAL.Iy = Math.Round(Iy, 2)
            Form_PRINCIPAL.Wy = Math.Round(Wy, 2)
            Form_PRINCIPAL.Zy = Math.Round(Zy, 2)
            Form_PRINCIPAL.Rx = Math.Round(Rx, 2)
            Form_PRINCIPAL.Ry = Math.Round(Ry, 2)

            Form_PRINCIPAL.Rmin = Math.Round(Rmin, 2)
            Form_PRINCIPAL.Rmax = Math.Round(Rmax, 2)

            Form_PRINCIPAL.Xg = Math.Round(Xg, 2)
            Form_PRINCIPAL.Yg = Math.Round(Yg, 2)

            Form_PRINCIPAL.SUB_Mostra_Valores_Textbox()

            Me.Close()
        End If

    End Sub
End Class
