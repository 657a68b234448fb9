' Runs the two strength checks on this form: a truss member under tension and compression, and a
' beam under bending and shear. Each click handler first runs the input-check routines, which
' supply the material and geometry values. It then proceeds only when every required text box
' parses as a number. It writes a step log to the calculation box on this form and a shorter
' summary to Form_RESUMO, and it colours each result label blue when the capacity covers the
' design load and red otherwise.
Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'Dados gerais dos perfis

    Public Sub Button_TRELICA_CALCULAR_Click(sender As Object, e As EventArgs) Handles Button_TRELICA_CALCULAR.Click
        ' Material, hole and bolt-pattern values; they are handed to the input-check routines
        ' below and then reused in the tension and compression calls.
        Dim Modulo_E, D_Furo, D_Parafuso, Dpb, Dpx, Dpy As Double
        ' Passed unchanged, as zero, to FUN_Compressao.
        Dim Indice As Integer = 0
        FUN_Verificacao_Dados_Entrada()
        Dim Fu, Fy, Coef_K, Comprimento_L As Double
        Dim Npx, Npy As Integer
        Dim Resistencia_Compressao, Resistencia_Tracao, Carga_Compressao, Carga_Tracao As Double

        ' Both checks receive the same locals that the resistance calls and the load comparisons
        ' use afterwards, so they must run before those steps.
        FUN_Verificacao_Dados_Entrada_TRELICA_TRACAO(Carga_Tracao, Npy, Npx, Dpx, Dpy, Dpb, Fu, Fy, D_Parafuso, D_Furo)
        FUN_Verificacao_Dados_Entrada_TRELICA_COMPRESSAO(Carga_Compressao, Modulo_E, Comprimento_L, Coef_K)

        ' Uses And, so every IsNumeric test runs. A blank or non-numeric box, an empty Nome or an
        ' unselected list item ends the click with no message. Passing here is what lets the later
        ' CDbl of the NPX box succeed.
        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And ListBox_COEFICIENTE_TENSAO.Text <> "" And IsNumeric(TextBox_TRELICA_CARGA_TRACAO.Text) And IsNumeric(TextBox_TRELICA_NPY.Text) And IsNumeric(TextBox_TRELICA_NPX.Text) And IsNumeric(TextBox_TRELICA_DPX.Text) And IsNumeric(TextBox_TRELICA_DPY.Text) And IsNumeric(TextBox_TRELICA_DPB.Text) And IsNumeric(TextBox_TRELICA_FU.Text) And IsNumeric(TextBox_TRELICA_FY.Text) And IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) And IsNumeric(TextBox_TRELICA_CARGA_COMPRESSAO.Text) And IsNumeric(TextBox_TRELICA_E.Text) And IsNumeric(TextBox_TRELICA_L.Text) Then
            ' Only more than one bolt line along x is accepted; with NPX equal to 1 or less,
            ' nothing is calculated or shown.
            If CDbl(TextBox_TRELICA_NPX.Text) > 1 Then
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Inicio do Cálculo da Resistência à Tração:" & Environment.NewLine
                ' Assignment, not append, so the summary window holds only this run, while the log
                ' on this form keeps growing with every click.
                My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text = "Resistência à Tração:" & Environment.NewLine
                ' Section properties such as Ag, tw, bf and Xg, and the factors ya1, ya2 and Cts,
                ' are not declared here; they are shared with the rest of the form rather than
                ' read from the truss boxes.
                Resistencia_Tracao = CDbl(FUN_Nrd_Tracao(Ag, tw, bf, D_Furo, Npx, Npy, Xg, Dpx, Dpy, Dpb, Fy, Fu, ya1, ya2, Cts))

                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
                RichTextBox_CALCULOS.Text &= Environment.NewLine
                RichTextBox_CALCULOS.Text &= "Inicio do Cálculo da Resistencia à Compressão:" & Environment.NewLine
                My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
                My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
                My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= "Resistencia à Compressão:" & Environment.NewLine
                ' Compression reuses the Fy read by the tension input check.
                Resistencia_Compressao = CDbl(FUN_Compressao(Coef_K, Comprimento_L, Rmin, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw, Indice))

                Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Visible = True
                Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Visible = True
                ' The value is shown unrounded, unlike the beam results.
                Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Text = Resistencia_Tracao & " KN"
                ' Strict less-than, so a resistance equal to the load counts as resisting. For
                ' example, 150 KN against a 150 KN load shows blue.
                If Resistencia_Tracao < Carga_Tracao Then
                    Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Red
                    Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                    Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
                Else
                    Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Blue
                    Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                    Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
                End If

                Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = True
                Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = True
                Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = Resistencia_Compressao & " KN"
                If Resistencia_Compressao < Carga_Compressao Then
                    Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Red
                    Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                    Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
                Else
                    Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Blue
                    Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                    Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
                End If

                ' Shown only after both results are computed, so the summary is complete when it
                ' appears.
                My.Forms.Form_RESUMO.Show()
                My.Forms.Form_RESUMO.BringToFront()
            End If
        End If
    End Sub

    Public Sub Button_VIGA_CALCULAR_Click(sender As Object, e As EventArgs) Handles Button_VIGA_CALCULAR.Click
        Dim Modulo_E, a, Contencao_Lateral, Fu, Fy, Lb, Momento_Resistente As Double
        ' The design moment and shear are copied from the shared fields at click time, before the
        ' input checks run.
        Dim Msd As Double = Msd_VIGA
        Dim Cortante_Resistente As Double
        Dim Vsd As Double = Vsd_VIGA
        FUN_Verificacao_Dados_Entrada()
        FUN_Verificacao_Dados_Entrada_VIGA(Modulo_E, Fy, Fu, Lb, a)

        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And IsNumeric(TextBox_VIGA_LB.Text) And IsNumeric(TextBox_VIGA_FU.Text) And IsNumeric(TextBox_VIGA_E.Text) And IsNumeric(TextBox_VIGA_FY.Text) Then
            ' The checkbox becomes a 1/0 flag for FUN_Mrd. Only the unchecked case runs the second
            ' input check, which fills Ma, Mb, Mc, Mmax and Deslocamento_Maximo.
            If CheckBox_VIGA_CONTENCAO_LATERAL.Checked Then
                Contencao_Lateral = 1
            Else
                Contencao_Lateral = 0
                FUN_Verificacao_Dados_Entrada_2(Ma, Mb, Mc, Mmax, Deslocamento_Maximo)
            End If

            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Inicio do Cálculo do Momento Fletor Resistente:" & Environment.NewLine
            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text = "Inicio do Cálculo do Momento Fletor Resistente:" & Environment.NewLine
            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            ' Deslocamento_Maximo is printed whether or not the second check ran, so with lateral
            ' restraint checked it shows whatever the field already holds.
            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= "Deslocamento Maximo = " & Math.Round(Deslocamento_Maximo, 3) & " cm" & Environment.NewLine
            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= "Vsd = " & Math.Round(Vsd_VIGA, 2) & " KN" & Environment.NewLine
            ' Moments are divided by 100 for display in KN.m, so Msd_VIGA is held in KN.cm; for
            ' example, 25000 prints as 250 KN.m.
            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= "Msd = " & Math.Round(Msd_VIGA / 100, 2) & " KN.m" & Environment.NewLine

            Momento_Resistente = CDbl(FUN_Mrd(Contencao_Lateral, Modulo_E, Fy, Wx, Zx, ya1, h, bf, tw, Tipo, Mmax, Ma, Mb, Mc, Lb, Ry, Ix, Iy))

            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= Environment.NewLine
            My.Forms.Form_RESUMO.RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
            Cortante_Resistente = CDbl(FUN_Cisalhamento(h, tw, Modulo_E, Fy, a, d, ya1))

            Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Visible = True
            Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Visible = True
            ' Only the label is converted; the comparison below uses the raw KN.cm values. For
            ' example, 31250 shows as 312.5 KN.m.
            Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text = Math.Round(Momento_Resistente / 100, 2) & " KN.m"
            ' Strict greater-than: unlike the truss checks, a capacity exactly equal to the demand
            ' is reported as not resisting.
            If Momento_Resistente > Msd Then
                Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.ForeColor = Color.Blue
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            Else
                Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.ForeColor = Color.Red
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            End If

            Label_VIGA_CISALHAMENTO_RESULTADO.Visible = True
            Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Visible = True
            Label_VIGA_CISALHAMENTO_RESULTADO.Text = Math.Round(Cortante_Resistente, 2) & " KN"
            ' Shear has no unit conversion, so both sides are compared in KN, again with equality
            ' reported as not resisting.
            If Cortante_Resistente > Vsd Then
                Label_VIGA_CISALHAMENTO_RESULTADO.ForeColor = Color.Blue
                Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            Else
                Label_VIGA_CISALHAMENTO_RESULTADO.ForeColor = Color.Red
                Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            End If

            ' The summary form is shown even when one or both checks fail.
            My.Forms.Form_RESUMO.Show()
            My.Forms.Form_RESUMO.BringToFront()
        End If
    End Sub

End Class
