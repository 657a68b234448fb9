' Handles the main form's load event and its two calculate buttons. On load it shows an
' information box. Each button validates input, computes a design resistance, colors the result
' labels and opens Form_RESUMO. Both paths run in the same order: general validation,
' section-specific validation, a text-box guard, a log header, the resistance function, the
' labels, then the summary. Section values such as Ag, tw, bf, Xg, Rmin and Tipo, and factors ya1,
' ya2 and Cts, are class-level state passed straight to the resistance functions.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    Sub Inicio(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs on every form load and blocks until OK is pressed, since MsgBox is modal.
        MsgBox("Verificação de Resistência de Elementos de Estrutura Metálica" & vbCrLf & "Programa: Belnetor" & vbCrLf & "Versão: 1.0.0" & vbCrLf & "Data Ultima Atualização: Outubro/2013" & vbCrLf & vbCrLf & "Professor Orientador:" & vbCrLf & "Eng. Paulo R. Andrade" & vbCrLf & vbCrLf & "Autores:" & vbCrLf & "Ana Souza Lima" & vbCrLf & "Bruno Costa Prado" & vbCrLf & "Diego Fontes Alves" & vbCrLf & vbCrLf & "Banca:" & vbCrLf & "Eduardo Ramos Pinto" & vbCrLf & "Fábio Mendes Rocha", vbOKOnly, "Belnetor")
    End Sub

    Sub Button_TIRANTE_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TIRANTE_CALCULAR.Click

        FUN_Verificacao_Dados_Entrada()

        Dim DPY As Double
        Dim DPX As Double
        Dim NPX As Integer
        Dim NPY As Integer
        Dim D_Parafuso As Double
        Dim Carga_Tracao As Double
        Dim D_Furo As Double
        Dim Fy As Double
        Dim DPB As Double
        Dim Fu As Double

        ' The locals start at their default of 0 and nothing else here assigns them, so
        ' FUN_Nrd_Tracao receives whatever this call leaves in them; it runs before the numeric
        ' guard below, so it also runs on non-numeric input.
        FUN_Verificacao_Dados_Entrada_TIRANTE(Carga_Tracao, NPY, NPX, DPX, DPY, DPB, Fu, Fy, D_Parafuso, D_Furo)

        '==================================================
        ' Tração
        '==================================================

        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And ListBox_COEFICIENTE_TENSAO.Text <> "" Then
            ' Only the nine tension text boxes are tested; D_Furo has no text box check, so its
            ' value comes solely from the call above.
            If IsNumeric(TextBox_TIRANTE_CARGA_TRACAO.Text) = True And IsNumeric(TextBox_TIRANTE_NPY.Text) = True And IsNumeric(TextBox_TIRANTE_NPX.Text) = True And IsNumeric(TextBox_TIRANTE_DPX.Text) = True And IsNumeric(TextBox_TIRANTE_DPY.Text) = True And IsNumeric(TextBox_TIRANTE_DPB.Text) = True And IsNumeric(TextBox_TIRANTE_FU.Text) = True And IsNumeric(TextBox_TIRANTE_FY.Text) = True And IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) = True Then
                ' The text is converted to a number for the comparison: "2" passes, while "1"
                ' skips the whole calculation silently and leaves the result labels as they were.
                If TextBox_TIRANTE_NPX.Text > 1 Then
                    ' Appends a separator and header so the running log keeps every earlier
                    ' calculation.
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
                    RichTextBox_CALCULOS.Text &= Environment.NewLine
                    RichTextBox_CALCULOS.Text &= "Inicio do Cálculo da Resistência à Tração:" & Environment.NewLine

                    ' Assignment, not append, so the summary form holds only the latest
                    ' calculation.
                    Form_RESUMO.RichTextBox_CALCULOS.Text = "Inicio do Cálculo da Resistência à Tração:" & Environment.NewLine

                    Dim RESISTENCIA_TRACAO As Double = FUN_Nrd_Tracao(Ag, tw, bf, D_Furo, NPX, NPY, Xg, DPX, DPY, DPB, Fy, Fu, ya1, ya2, Cts)
                    Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Visible = True
                    Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Visible = True
                    ' The Double is concatenated with default formatting, so no rounding is
                    ' applied before display.
                    Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Text = RESISTENCIA_TRACAO & " KN"

                    ' A result equal to Carga_Tracao counts as a pass. Only a value strictly below it
                    ' is marked red.
                    If RESISTENCIA_TRACAO < Carga_Tracao Then

                        Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Red
                        Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                        Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"

                    Else
                        Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Blue
                        Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                        Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
                    End If

                    ' Shows the summary non-modally and raises it above the main form, even if it
                    ' was already open.
                    Form_RESUMO.Show()
                    Form_RESUMO.BringToFront()

                End If

            End If

        End If

    End Sub

    Sub Button_ESCORA_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ESCORA_CALCULAR.Click

        FUN_Verificacao_Dados_Entrada()
        ' Always 0 here, so FUN_Compressao receives the same value on every click.
        Dim Eixo As Integer = 0

        Dim Modulo_E As Double
        Dim l As Double
        Dim Fsd As Double
        Dim Fy As Double
        Dim K As Double

        ' Fsd, Modulo_E, l, Fy and K keep their default of 0 unless this call sets them; the guard
        ' below checks no stress coefficient selection, unlike the tension path.
        FUN_Verificacao_Dados_Entrada_ESCORA(Fsd, Modulo_E, l, Fy, K)

        '==================================================
        ' Compressão
        '==================================================

        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And IsNumeric(TextBox_ESCORA_CARGA_COMPRESSAO.Text) = True And IsNumeric(TextBox_ESCORA_E.Text) = True And IsNumeric(TextBox_ESCORA_L.Text) = True And IsNumeric(TextBox_ESCORA_FY.Text) = True Then
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "======================================================" & Environment.NewLine
            RichTextBox_CALCULOS.Text &= Environment.NewLine
            RichTextBox_CALCULOS.Text &= "Inicio do Cálculo da Resistencia à Compressão:" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = "Inicio do Cálculo da Resistencia à Compressão:" & Environment.NewLine

            Dim RESISTENCIA_COMPRESSAO As Double = FUN_Compressao(K, l, Rmin, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw, Eixo)
            Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = True
            Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = True
            Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = RESISTENCIA_COMPRESSAO & " KN"

            ' Strictly below fails: with a resistance of 150 and Fsd of 150 the labels turn blue
            ' as resisting.
            If RESISTENCIA_COMPRESSAO < Fsd Then
                Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Red
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"

            Else
                Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Blue
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"

            End If

            Form_RESUMO.Show()
            Form_RESUMO.BringToFront()

        End If

    End Sub


End Class
