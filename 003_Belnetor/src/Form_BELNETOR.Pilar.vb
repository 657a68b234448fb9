' Runs a column check for combined axial compression and bending about the X and Y axes when
' Button_PILAR_CALCULAR is clicked. It reads the length, E and Fy from text boxes and combines
' them with form-level section properties, factors and design forces that the click reads but does
' not set. FUN_Compressao gives the compression resistance for each axis, and the smaller value
' governs. Sub_Momento_Pilar, FUN_Mrd and FUN_Msd_Final give the bending resistance and final
' design moment for each axis. FUN_EQUACAO_INTERACAO merges the six values into one ratio that
' sets the verdict label, while section banners go to both this form's log and the one on
' Form_RESUMO.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form


    Public Sub Button_PILAR_CALCULAR_Click(sender As System.Object, e As System.EventArgs) Handles Button_PILAR_CALCULAR.Click

        ' ny is set to 1 before every X-axis step and to 2 before every Y-axis step, and it is
        ' passed along to FUN_Compressao and Sub_Momento_Pilar.
        Dim ny As Integer
        ' Holds 1 when CheckBox_PILAR_CONTENCAO_LATERAL is checked and 0 otherwise, for the X-axis
        ' bending check only; the Y-axis step overwrites it with 1.
        Dim contencao As Double
        Dim Lb As Double
        Dim Modulo_E, Fy As Double
        Dim FCC_Compressao_X As Double
        Dim FCC_Compressao_Y As Double
        Dim Nrd_Compressao As Double
        Dim FCC_Mrd_X As Double
        Dim FCC_Mrd_Y As Double
        Dim Msdx_Final As Double
        Dim Msdy_Final As Double


        ' The inputs are parsed using the current culture. Empty or non-numeric text shows a
        ' message and stops the click before any result is shown.
        If Not IsNumeric(TextBox_PILAR_LB.Text) Or Not IsNumeric(TextBox_PILAR_E.Text) Or Not IsNumeric(TextBox_PILAR_FY.Text) Then
            MsgBox("Preencha comprimento, módulo E e Fy com valores numéricos válidos.")
            Exit Sub
        End If
        ' Lb is one length shared by both axes; multiplying it by the form-level factors gives
        ' each effective length, e.g. Lb 300 with Kx 1.0 and Ky 0.7 gives Lx 300 and Ly 210.
        Lb = CDbl(TextBox_PILAR_LB.Text)

        ' Lx and Ly are form-level fields written here and passed later to Sub_Momento_Pilar, so
        ' they must be assigned before the moment steps run.
        Lx = Lb * Kx

        Ly = Lb * Ky

        Modulo_E = CDbl(TextBox_PILAR_E.Text)
        Fy = CDbl(TextBox_PILAR_FY.Text)

        ' The check box state is read once per click, so changing it afterwards has no effect
        ' until the button is clicked again.
        If CheckBox_PILAR_CONTENCAO_LATERAL.Checked = True Then
            contencao = 1
        Else
            contencao = 0
        End If

        ' Rachar para Eixo X 


        Form_RESUMO.RichTextBox_CALCULOS.Text = "Inicio do Cálculo do Pilar:" & Environment.NewLine

        ' The summary form's log was overwritten with a fresh title just above, so each run starts
        ' it over, while this form's own RichTextBox_CALCULOS is only appended to and keeps the
        ' text of earlier runs.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Para Eixo X" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                         Para Eixo X" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ' FUN_Compressao receives Lb and the axis factor rather than Lx, together with that axis's
        ' radius of gyration (Rx here, Ry below) and the same section values h, Tipo, Ag, bf, tf,
        ' d and tw.
        ny = 1
        FCC_Compressao_X = FUN_Compressao(Kx, Lb, Rx, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw, ny)

        ' Rachar para Eixo Y

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Para Eixo Y" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                         Para Eixo Y" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ny = 2
        FCC_Compressao_Y = FUN_Compressao(Ky, Lb, Ry, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw, ny)

        ' Parcela para a Equação de Interação - Resistencia do Pilar à Compressão

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Nrd" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ' The design axial resistance is the smaller of the two axis values, so the weaker axis
        ' governs: X 850.2 and Y 612.7 give Nrd 612.7. This line is logged only in this form's
        ' box, not in Form_RESUMO.
        Nrd_Compressao = Math.Min(FCC_Compressao_X, FCC_Compressao_Y)

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Nrd = " & Nrd_Compressao & "KN" & Environment.NewLine

        ' Parcela para a Equação de Interação - Resistencia do Pilar à Flexão


        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Para Eixo X" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                         Para Eixo X" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ' For each axis the order is Sub_Momento_Pilar with that axis's top and bottom moments and
        ' effective length, then FUN_Mrd, then FUN_Msd_Final with the same moments,
        ' Nsd_Compressao, E, that axis's inertia and factor, and Lb.
        ny = 1
        ' Mrd para Eixo X
        Sub_Momento_Pilar(Msdx_Sup, Msdx_Inf, Lx, ny)
        ' The X check passes Wx, Zx and the inertias in the order Ix, Iy, with contencao taken
        ' from the check box; Mmax, Ma, Mb and Mc are form-level values passed in the same way to
        ' both axis calls.
        FCC_Mrd_X = FUN_Mrd(contencao, Modulo_E, Fy, Wx, Zx, ya1, h, bf, tw, Tipo, Mmax, Ma, Mb, Mc, Lb, Ry, Ix, Iy)
        ' Msdx Final
        Msdx_Final = FUN_Msd_Final(Msdx_Inf, Msdx_Sup, Nsd_Compressao, Modulo_E, Ix, Kx, Lb)

        ' Mrd para Eixo Y
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Para Eixo Y" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                         Para Eixo Y" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ny = 2
        Sub_Momento_Pilar(Msdy_Sup, Msdy_Inf, Ly, ny)
        ' Because the Y step always sets this to 1, the check box changes only the X result, and
        ' contencao stays at 1 for the rest of the click.
        contencao = 1
        ' Compared with the X call, the moduli become Wy and Zy and the two inertias swap places,
        ' so the inertia of the axis being checked sits in the same argument position; Ry and the
        ' remaining arguments are unchanged.
        FCC_Mrd_Y = FUN_Mrd(contencao, Modulo_E, Fy, Wy, Zy, ya1, h, bf, tw, Tipo, Mmax, Ma, Mb, Mc, Lb, Ry, Iy, Ix)
        ' Msdy Final
        Msdy_Final = FUN_Msd_Final(Msdy_Inf, Msdy_Sup, Nsd_Compressao, Modulo_E, Iy, Ky, Lb)

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Para Eixo X" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                         Para Eixo X" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ny = 1

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                         Para Eixo Y" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                         Para Eixo Y" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        ny = 2

        ' Equação de Interação - Resistencia do Pilar

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "                  Equação de Interação" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "                  Equação de Interação" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=X=" & Environment.NewLine

        Dim Interacao As Double

        ' Each design value is passed next to its resistance: axial force with Nrd, then the X
        ' moment pair, then the Y moment pair; the returned ratio alone decides the verdict below.
        Interacao = FUN_EQUACAO_INTERACAO(Nsd_Compressao, Nrd_Compressao, Msdx_Final, FCC_Mrd_X, Msdy_Final, FCC_Mrd_Y)

        ' The labels are revealed only after every calculation has finished, so a click stopped by
        ' invalid input leaves them showing whatever an earlier click wrote.
        Label_PILAR_NRDX_RESULTADO.Visible = True
        Label_PILAR_NRDY_RESULTADO.Visible = True
        Label_PILAR_NRD_RESULTADO.Visible = True

        Label_PILAR_MRDX_RESULTADO.Visible = True
        Label_PILAR_MRDY_RESULTADO.Visible = True

        Label_PILAR_MSDX_RESULTADO.Visible = True
        Label_PILAR_MSDY_RESULTADO.Visible = True

        Label_PILAR_RESULTADO.Visible = True

        ' Axial values are concatenated without rounding, so they show every digit the Double
        ' formats to under the current culture.
        Label_PILAR_NRDX_RESULTADO.Text = FCC_Compressao_X & " KN"
        Label_PILAR_NRDY_RESULTADO.Text = FCC_Compressao_Y & " KN"
        Label_PILAR_NRD_RESULTADO.Text = Nrd_Compressao & " KN"

        ' Moments are divided by 100 and rounded to two decimals only for display, e.g. 12345.678
        ' becomes 123.46; the values passed to FUN_EQUACAO_INTERACAO above were the unscaled ones.
        Label_PILAR_MRDX_RESULTADO.Text = Math.Round(FCC_Mrd_X / 100, 2) & " KN.m"
        Label_PILAR_MRDY_RESULTADO.Text = Math.Round(FCC_Mrd_Y / 100, 2) & " KN.m"

        Label_PILAR_MSDX_RESULTADO.Text = Math.Round(Msdx_Final / 100, 2) & " KN.m"
        Label_PILAR_MSDY_RESULTADO.Text = Math.Round(Msdy_Final / 100, 2) & " KN.m"

        ' A ratio of exactly 1 still counts as resisting; anything above 1 selects the failing
        ' text and turns both the result label and Label11 red.
        If Interacao <= 1 Then
            Label_PILAR_RESULTADO.Text = "RESISTE AO ESFORÇO"
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Equação de Interação <= 1 então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "RESISTE AO ESFORÇO" & Environment.NewLine
            Label_PILAR_RESULTADO.ForeColor = Color.Blue
            Label11.ForeColor = Color.Blue
        Else
            Label_PILAR_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Equação de Interação > 1 então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "NÃO RESISTE AO ESFORÇO" & Environment.NewLine
            Label_PILAR_RESULTADO.ForeColor = Color.Red
            Label11.ForeColor = Color.Red
        End If

        ' Form_RESUMO is shown and brought forward last, after its log is complete; since its text
        ' was reset at the start of this click, it holds only this run's log.
        Form_RESUMO.Show()
        Form_RESUMO.BringToFront()


    End Sub

End Class
