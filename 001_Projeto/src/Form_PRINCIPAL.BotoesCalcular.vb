' Runs the four calculate buttons of the main form: a tension check, a compression (strut) check,
' a truss member checked for both, and a beam checked in bending and then in shear. Each handler
' first calls FUN_Verificacao_Dados_Entrada and then a validation routine for its own tab, which
' receives the handler's locals. The main calculation runs only if the name, the required list
' boxes and that tab's text boxes pass a non-empty or IsNumeric guard. Inside the guard, each
' handler appends a header to RichTextBox_CALCULOS and computes the design resistance from its
' locals plus section values that are not declared in these methods. It then writes the result and
' a red or blue verdict into that tab's labels.
Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

#Region "VÁRIAVEIS"



#Region "VARIÁVEIS PERFIL LAMINADO I E H"

    'Geométricas:

    'Valores tabelados

    'Localização dos parafusos

    'Constante tensão solicitante


#End Region

#Region "VARIÁVEIS FLECHA"

    'Deslocamento máximos

#End Region

#Region "VARIÁVEIS MOMENTOS"

#End Region



#End Region

#Region "BOTÕES CALCULOS"


    ''' <summary>
    ''' Tension check. The validation calls fill the locals, the guard tests the same text boxes
    ''' again, and the result of FUN_Nrd_Tracao is compared with the applied load Nsd_Tração. Both
    ''' validation calls come before the guard, so they run on every click, even when the guard then
    ''' skips the calculation.
    ''' </summary>
    Public Sub Button_TIRANTE_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TIRANTE_CALCULAR.Click

        Dim Nrd_Tração As Double

        Dim Nsd_Tração As Double
        Dim D_Furo As Double
        Dim NPx, NPy As Integer
        Dim Fy, Fu, D_Parafuso As Double
        Dim DPX, DPY, DPB As Double

        FUN_Verificacao_Dados_Entrada()
        ' Every local declared above starts at zero and can get a value only through this call's
        ' arguments before FUN_Nrd_Tracao reads it. A new input therefore needs both a parameter
        ' here and a matching IsNumeric test in the guard below.
        FUN_Verificacao_Dados_Entrada_TIRANTE(Nsd_Tração, NPy, NPx, DPX, DPY, DPB, Fu, Fy, D_Parafuso, D_Furo)


        ' VB's And does not short-circuit, so every operand is evaluated, and the block runs only
        ' when all of them are true. One empty or non-numeric field, such as "abc" in
        ' TextBox_TIRANTE_FY, leaves the result labels as the previous click left them, because
        ' there is no Else branch.
        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And ListBox_COEFICIENTE_TENSAO.Text <> "" And IsNumeric(TextBox_TIRANTE_CARGA_TRACAO.Text) = True And IsNumeric(TextBox_TIRANTE_NPY.Text) = True And IsNumeric(TextBox_TIRANTE_NPX.Text) = True And IsNumeric(TextBox_TIRANTE_DPX.Text) = True And IsNumeric(TextBox_TIRANTE_DPY.Text) = True And IsNumeric(TextBox_TIRANTE_DPB.Text) = True And IsNumeric(TextBox_TIRANTE_FU.Text) = True And IsNumeric(TextBox_TIRANTE_FY.Text) = True And IsNumeric(TextBox_TIRANTE_D_PARAFUSO.Text) = True Then


            ' Text is appended, never replaced, so RichTextBox_CALCULOS grows by one block for
            ' each click that passes the guard.
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "======================================================" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Inicio do Cálculo da Resistência à Tração:" & System.Environment.NewLine

            'CálCULO DA CAPACIDADE RESISTENTE DA BARRA TRACIONADA À TRAÇÃO
            Nrd_Tração = FUN_Nrd_Tracao(Ag, tw, bf, D_Furo, NPx, NPy, Xg, DPX, DPY, DPB, Fy, Fu, ya1, ya2, Cts)

            Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Visible = True
            Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Visible = True

            ' The full Double is concatenated without rounding, so 312.5 shows as "312.5 KN",
            ' while a value with a long fraction prints with all of its digits.
            Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.Text = Nrd_Tração & " " & "KN"

            ' Only a resistance strictly below the applied load fails, and equality passes. For
            ' Nrd_Tração = 250 and Nsd_Tração = 250 the test is False, and both labels turn blue
            ' with the resisting message.
            If Nrd_Tração < Nsd_Tração Then
                Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Red
                Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            Else
                Label_TIRANTE_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Blue
                Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_TIRANTE_TRACAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            End If

        End If

    End Sub


    ''' <summary>
    ''' Strut check. It follows the same steps as the tension check, with K, L, E and Fy
    ''' passed into FUN_Nrd_Compressao.
    ''' </summary>
    Public Sub Button_ESCORA_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ESCORA_CALCULAR.Click

        Dim Nrd_Compressao As Double

        'VARIÁVEIS PARA CÁLCULO DO Nrd/Compressão
        'Características do perfil
        Dim K As Double
        Dim L As Double
        Dim Modulo_E As Double
        Dim Fy As Double

        'Constantes dados entrada
        Dim Nsd_Compressao As Double

        FUN_Verificacao_Dados_Entrada()
        ' This call is the only step that can set Nsd_Compressao, Modulo_E, L, Fy and K before
        ' FUN_Nrd_Compressao reads them.
        FUN_Verificacao_Dados_Entrada_ESCORA(Nsd_Compressao, Modulo_E, L, Fy, K)

        ' Unlike the tension guard, this one does not test ListBox_COEFICIENTE_TENSAO. It also has
        ' no IsNumeric test for K, so K enters the calculation as the validation routine left it.
        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And IsNumeric(TextBox_ESCORA_CARGA_COMPRESSAO.Text) = True And IsNumeric(TextBox_ESCORA_E.Text) = True And IsNumeric(TextBox_ESCORA_L.Text) = True And IsNumeric(TextBox_ESCORA_FY.Text) = True Then

            'CÁLCULO DA CAPACIDADE RESISTENTE DA BARRA COMPRIMIDA A COMPRESSÃO

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "======================================================" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Inicio do Cálculo da Resistencia à Compressão:" & System.Environment.NewLine


            ' Besides the four locals, the call reads Rmin, h, Tipo, Ag, bf, tf, d and tw. These
            ' are not declared in this method, so they must already hold the chosen section's
            ' values.
            Nrd_Compressao = FUN_Nrd_Compressao(K, L, Rmin, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw)

            Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = True
            Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = True

            Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = Nrd_Compressao & " " & "KN"

            ' The rule matches the tension check: equal resistance and load counts as resisting.
            If Nrd_Compressao < Nsd_Compressao Then
                Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Red
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            Else
                Label_ESCORA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Blue
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_ESCORA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            End If


        End If

    End Sub


    ''' <summary>
    ''' Truss member check. One click computes both the tension and the compression resistance of
    ''' the same member, and reports each against its own load.
    ''' </summary>
    Public Sub Button_TRELICA_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TRELICA_CALCULAR.Click

        'VARIÁVEIS RESULTADOS
        Dim Nrd_Tração, Nrd_Compressao As Double

        'VARIÁVEIS PARA CÁLCULO DO Nrd/TRAÇÃO

        Dim Nsd_Tração As Double
        Dim D_Furo As Double
        Dim NPx, NPy As Integer
        Dim Fy, Fu, D_Parafuso As Double
        Dim DPX, DPY, DPB As Double


        'VARIÁVEIS PARA CÁLCULO DO Nrd/Compressao
        'Características do perfil
        Dim K As Double
        Dim L As Double

        'Constantes dados entrada
        Dim Nsd_Compressao As Double
        Dim Modulo_E As Double

        FUN_Verificacao_Dados_Entrada()
        FUN_Verificacao_Dados_Entrada_TRELICA_TRACAO(Nsd_Tração, NPy, NPx, DPX, DPY, DPB, Fu, Fy, D_Parafuso, D_Furo)
        ' This compression validation does not receive Fy, yet FUN_Nrd_Compressao below uses the
        ' Fy filled by the tension validation. Both resistances therefore share one yield stress,
        ' taken from TextBox_TRELICA_FY.
        FUN_Verificacao_Dados_Entrada_TRELICA_COMPRESSAO(Nsd_Compressao, Modulo_E, L, K)

        ' Both calculations run only if every tension and compression field is numeric, so one bad
        ' field in either half skips both results. As in the strut guard, K has no IsNumeric test.
        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And ListBox_COEFICIENTE_TENSAO.Text <> "" And IsNumeric(TextBox_TRELICA_CARGA_TRACAO.Text) = True And IsNumeric(TextBox_TRELICA_NPY.Text) = True And IsNumeric(TextBox_TRELICA_NPX.Text) = True And IsNumeric(TextBox_TRELICA_DPX.Text) = True And IsNumeric(TextBox_TRELICA_DPY.Text) = True And IsNumeric(TextBox_TRELICA_DPB.Text) = True And IsNumeric(TextBox_TRELICA_FU.Text) = True And IsNumeric(TextBox_TRELICA_FY.Text) = True And IsNumeric(TextBox_TRELICA_D_PARAFUSO.Text) = True And IsNumeric(TextBox_TRELICA_CARGA_COMPRESSAO.Text) = True And IsNumeric(TextBox_TRELICA_E.Text) = True And IsNumeric(TextBox_TRELICA_L.Text) = True Then

            'CÁLCULO DA CAPACIDADE RESISTENTE DA BARRA TRACIONADA À TRAÇÃO
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "======================================================" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Inicio do Cálculo da Resistência à Tração:" & System.Environment.NewLine

            ' Both resistances are computed and both headers are logged before any label changes.
            ' The log therefore shows the tension block first and then the compression block.
            Nrd_Tração = FUN_Nrd_Tracao(Ag, tw, bf, D_Furo, NPx, NPy, Xg, DPX, DPY, DPB, Fy, Fu, ya1, ya2, Cts)

            'CÁLCULO DA CAPACIDADE RESISTENTE DA BARRA COMPRIMIDA A COMPRESSÃO

            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "======================================================" & System.Environment.NewLine
            RichTextBox_CALCULOS.Text += System.Environment.NewLine
            RichTextBox_CALCULOS.Text += "Inicio do Cálculo da Resistencia à Compressão:" & System.Environment.NewLine

            Nrd_Compressao = FUN_Nrd_Compressao(K, L, Rmin, h, Tipo, Modulo_E, Fy, Ag, bf, tf, d, tw)

            'VISIBILODADE PARA O VALOR CÁLCULADO DA TRAÇÃO
            Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Visible = True
            Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Visible = True

            Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.Text = Nrd_Tração & " " & "KN"

            ' Each half gets its own verdict. A failing tension result leaves the compression
            ' labels to their own comparison.
            If Nrd_Tração < Nsd_Tração Then
                Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Red
                Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            Else
                Label_TRELICA_RESISTENCIA_TRACAO_RESULTADO.ForeColor = Color.Blue
                Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_TRELICA_TRACAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            End If

            'VISIBILIDADE PARA O VALOR CÁLCULADO À COMPRESSAO E MENSAGEM
            Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Visible = True
            Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Visible = True

            Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.Text = Nrd_Compressao & " " & "KN"

            If Nrd_Compressao < Nsd_Compressao Then
                Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Red
                Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            Else
                Label_TRELICA_RESISTENCIA_COMPRESSAO_RESULTADO.ForeColor = Color.Blue
                Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_TRELICA_COMPRESSAO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            End If

        End If

    End Sub


    ''' <summary>
    ''' Beam check. The bending resistance from FUN_Mrd is compared with the design moment Mmax, and
    ''' then a shear step runs whether or not the bending guard passed.
    ''' </summary>
    Public Sub Button_VIGA_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VIGA_CALCULAR.Click

        Dim Mrd As Double


        'VARIÁVEIS PARA CÁLCULO DO MOMENTO RESISTENTE

        'Atribuir o coeficiente de dificuldade de instabilidade
        Dim Modulo_E As Double
        Dim Fy As Double
        Dim Fu As Double
        Dim Lb As Double
        ' This starts at 0 and is set to 1 or 0 inside the guard, so FUN_Mrd, which is called only
        ' there, always receives one of those two values.
        Dim Contencao_Lateral As Double
        Dim a As Double

        FUN_Verificacao_Dados_Entrada()
        FUN_Verificacao_Dados_Entrada_VIGA(Modulo_E, Fy, Fu, Lb, a)

        If Nome <> "" And ListBox_TIPO_ACOES.Text <> "" And IsNumeric(TextBox_VIGA_LB.Text) = True And IsNumeric(TextBox_VIGA_FU.Text) = True And IsNumeric(TextBox_VIGA_E.Text) = True And IsNumeric(TextBox_VIGA_FY.Text) = True Then

            'Contencao_Lateral = 1 significa que não utilizaremos travamentos laterais.
            'Para o coeficiente de impossibilidade de instabilidade
            If CheckBox_VIGA_CONTENCAO_LATERAL.Checked = True Then
                ' Only the checkbox sets Contencao_Lateral here. The a value read from the form goes
                ' to FUN_Cisalhamento, not to FUN_Mrd.
                Contencao_Lateral = 1
            Else
                Contencao_Lateral = 0
                ' Ma, Mb, Mc and Mmax are read only on this unchecked path. With the box checked
                ' they are not refreshed, so FUN_Mrd and the comparison below use whatever values
                ' those variables already hold.
                FUN_Verificacao_Dados_Entrada_2(Ma, Mb, Mc, Mmax, Deslocamento_Maximo)
            End If

            ' Besides the handler's locals, FUN_Mrd reads Wx, Zx, ya1, h, bf, tw, Tipo, Ry and Iy
            ' from outside this method.
            Mrd = FUN_Mrd(Contencao_Lateral, Modulo_E, Fy, Wx, Zx, ya1, h, bf, tw, Tipo, Mmax, Ma, Mb, Mc, Lb, Ry, Iy)

            Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Visible = True
            Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Visible = True

            ' Dividing by 100 turns the value into kN.m before rounding to two places: 12345.678
            ' becomes 123.45678 and shows as "123.46 KN.m". Math.Round's default midpoint rule
            ' rounds to even. The comparison below still uses the unrounded Mrd.
            Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.Text = Math.Round(Mrd / 100, 2) & " " & "KN.m"

            ' Mrd and Mmax are both in kN.cm; strictly greater than resists.
            If Mrd > Mmax Then
                ' A tie fails here: Mrd equal to Mmax gives red, the opposite of the tension and
                ' compression checks, where equality passes.
                Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.ForeColor = Color.Blue
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.ForeColor = Color.Blue
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text = "RESISTE AO ESFORÇO"
            Else
                Label_VIGA_MOMENTO_RESISTENTE_RESULTADO.ForeColor = Color.Red
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.ForeColor = Color.Red
                Label_VIGA_MOMENTO_VALIDACAO_RESULTADO.Text = "NÃO RESISTE AO ESFORÇO"
            End If


        End If

        ' This call sits outside the If, so FUN_Cisalhamento runs on every click after the bending
        ' step, even when the guard failed. It then uses a, Modulo_E and Fy as the validation call
        ' left them.
        FUN_Cisalhamento(h, tw, Modulo_E, Fy, a, d, ya1)

    End Sub

#End Region

#Region "Components"
#End Region

End Class
