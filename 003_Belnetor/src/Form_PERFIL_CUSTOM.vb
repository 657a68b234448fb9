' Builds a doubly symmetric I-section from the typed flange and web dimensions in cm, derives its
' area, mass, inertias, section and plastic moduli and radii of gyration, then copies them,
' rounded to two decimals, into the fields of the main Form_BELNETOR instance. It refreshes that
' form's textboxes and closes itself.
Imports Commons.DateAndTimeValues
Imports Commons.Mathematics
Imports Commons.NumAndLetters

Imports Ferramentas_Mathematics_e_Graficos.Calculo
Imports Ferramentas_Mathematics_e_Graficos.Graficos

Public Class Form_PERFIL_CUSTOM

    Dim Nome As String
    Dim Massa As Double
    Dim Ag As Double
    Dim h As Double
    Dim d As Double
    Dim bf As Double
    Dim tw As Double
    Dim tf As Double

    Dim Ix As Double
    Dim Wx As Double
    Dim Zx As Double
    Dim Rx As Double

    Dim Iy As Double
    Dim Wy As Double
    Dim Zy As Double
    Dim Ry As Double

    Dim Rmin As Double
    Dim Rmax As Double

    Dim Xg As Double
    Dim Yg As Double

    Sub Button_PERFIL_CUSTOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PERFIL_CUSTOM.Click

        ' Each missing dimension gets its own message, but nothing is computed unless all four are
        ' numeric.
        If Not IsNumeric(TextBox_D.Text) Then
            MsgBox("Entrar com a d (cm)")
        End If

        If Not IsNumeric(TextBox_BF.Text) Then
            MsgBox("Entrar com a bf  (cm)")
        End If

        If Not IsNumeric(TextBox_TW.Text) Then
            MsgBox("Entrar com a tw (cm)")
        End If

        If Not IsNumeric(TextBox_TF.Text) Then
            MsgBox("Entrar com a tf (cm)")
        End If

        If IsNumeric(TextBox_D.Text) And IsNumeric(TextBox_BF.Text) And IsNumeric(TextBox_TW.Text) And IsNumeric(TextBox_TF.Text) Then

            d = CDbl(TextBox_D.Text)
            bf = CDbl(TextBox_BF.Text)
            tw = CDbl(TextBox_TW.Text)
            tf = CDbl(TextBox_TF.Text)

            ' A blank h means the web runs between the flanges, h = d - 2·tf; a non-numeric h
            ' aborts.
            If TextBox_H.Text = "" Then
                h = d - 2 * tf
            Else
                If Not IsNumeric(TextBox_H.Text) Then
                    MsgBox("Entrar com a h (cm)")
                    Exit Sub
                End If
                h = CDbl(TextBox_H.Text)
            End If

            Ag = 2 * (bf * tf) + h * tw

            ' Example: d=20, bf=10, tw=0.5, tf=1 gives h=18, Ag=2·10·1+18·0.5=29 cm²,
            ' Massa=29·10⁻⁴·7850=22.765, so Nome is "20x22.8".
            Massa = (Ag * (10 ^ -4) * 7850)

            Nome = d & "x" & Math.Round((Massa), 1)

            ' Web term plus two flanges, each with its own inertia and a parallel-axis shift of
            ' h/2+tf/2 from mid-height.
            Ix = (tw * (h ^ 3) / 12) + 2 * ((bf * (tf ^ 3) / 12) + ((h / 2 + tf / 2) ^ 2) * tf * bf)

            Wx = ((bf * d ^ 3) - ((bf - tw) * h ^ 3)) / (6 * d)
            Zx = (bf * tf * (d - tf) + tw * (d - 2 * tf) ^ 2 / 4)

            ' tf·bf³/6 is the two flanges' bf³·tf/12 added together.
            Iy = (tf * (bf ^ 3) / 6 + h * (tw ^ 3) / 12)

            Wy = ((bf ^ 2) * tf / 3 + (tw ^ 3) * h / (6 * bf))
            Zy = ((bf ^ 2) * tf / 2 + (tw ^ 2) * h / 4)

            Rx = Math.Sqrt(Ix / Ag)

            Ry = Math.Sqrt(Iy / Ag)

            Rmin = Math.Min(Rx, Ry)
            Rmax = Math.Max(Rx, Ry)

            ' The centroid sits at the origin because the section is symmetric about both axes.
            Xg = 0
            Yg = 0


            Form_BELNETOR.Nome = Nome
            Form_BELNETOR.d = Math.Round(d, 2)
            Form_BELNETOR.bf = Math.Round(bf, 2)
            Form_BELNETOR.tw = Math.Round(tw, 2)
            Form_BELNETOR.tf = Math.Round(tf, 2)

            Form_BELNETOR.Ag = Math.Round(Ag, 2)
            Form_BELNETOR.Massa = Math.Round(Massa, 2)
            Form_BELNETOR.h = Math.Round(h, 2)

            Form_BELNETOR.Ix = Math.Round(Ix, 2)
            Form_BELNETOR.Wx = Math.Round(Wx, 2)
            Form_BELNETOR.Zx = Math.Round(Zx, 2)

            Form_BELNETOR.Iy = Math.Round(Iy, 2)
            Form_BELNETOR.Wy = Math.Round(Wy, 2)
            Form_BELNETOR.Zy = Math.Round(Zy, 2)

            Form_BELNETOR.Rx = Math.Round(Rx, 2)
            Form_BELNETOR.Ry = Math.Round(Ry, 2)

            Form_BELNETOR.Rmin = Math.Round(Rmin, 2)
            Form_BELNETOR.Rmax = Math.Round(Rmax, 2)

            Form_BELNETOR.Xg = Math.Round(Xg, 2)
            Form_BELNETOR.Yg = Math.Round(Yg, 2)

            ' The main form's textboxes show none of the new values until this refresh runs.
            Form_BELNETOR.SUB_Mostra_Valores_Textbox()

            Me.Close()

        End If
    End Sub

End Class
