''' <summary>
''' Computes the tension capacity, in kN, of a bolted equal-leg angle from a profile row picked in a
''' grid and from bolt and steel data typed into text boxes. The form's fields hold the shared
''' state. The two list boxes set the load coefficients and the tension coefficient, and a
''' row-header click loads thickness, leg width, gross area and eccentricity. The calculate button
''' then reads the input boxes and combines everything. It refuses to run until both lists have a
''' choice and every input box is numeric, but the profile fields stay zero until a row is clicked.
''' Results are net-section rupture, gross-section yielding and the lesser of two block-shear paths,
''' shown on labels.
''' </summary>
Public Class Janela

    Dim Var_ya1 As Double '(Coeficiente de ações permanente)
    Dim Var_ya2 As Double '(Coeficiente de ações cosiderdas como variáveis)

    ''' <summary>
    ''' Set to 0.5 or 1 by the tension-coefficient list. It stays 0 until a choice is made, which
    ''' the calculate button treats as "not chosen".
    ''' </summary>
    Dim Var_Coeficiente_Tensao As Double
    'Tensões Normais
    Dim Var_Diamentro_Parafuso As Double
    Dim Var_Diamentro_Furo As Double
    'Tensões Cisalhantes
    Dim Var_Numero_Parafuso_X As Integer
    Dim Var_Numero_Parafuso_Y As Integer
    Dim Var_Distancia_Parafuso_X As Double
    Dim Var_Distancia_Parafuso_Y As Double
    Dim Var_Distancia_Parafuso_Borda As Double

    'Declarações de Variáveis Básicas
    Dim Var_Tipo As String
    Dim Var_Altura As Double
    Dim Var_Espessura As Double
    ''' <summary>
    ''' Held in mm² after import; the grid value is multiplied by 100 on the way in.
    ''' </summary>
    Dim Var_Area_Bruta As Double
    Dim Var_Peso As Double
    Dim Var_Largura As Double
    Dim Var_Momento_Inercia_X As Double
    Dim Var_Momento_Inercia_Y As Double
    Dim Var_Modulo_Elasticidade_X As Double
    Dim Var_Modulo_Elasticidade_Y As Double
    Dim Var_Raio_Giracao_X As Double
    Dim Var_Raio_Giracao_Y As Double
    Dim Var_Raio_Giracao_Min As Double
    Dim Var_Raio_Giracao_Max As Double
    ''' <summary>
    ''' Held in mm after import and used only to derive the area reduction factor.
    ''' </summary>
    Dim Var_Excentricidade As Double
    Dim Var_Distancia_Gravidade_X As Double
    Dim Var_Distancia_Gravidade_Y As Double
    Dim Var_Area_Liquida As Double
    Dim Var_Area_Liquida_Efetiva As Double
    Dim Var_Fator_Redutor_Area As Double
    Dim Var_Tensao_Ruptura_Aco As Double
    Dim Var_Tensao_Escoamento_Aco As Double
    Dim Var_Ruptura_Secao_Liquida As Double
    Dim Var_Escoamento_Secao_Bruta As Double
    Dim Var_Cisalhamento_Bloco As Double


    '===================================================================================================================================================================

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Loads the equal-leg angle rows into the dataset table through its table adapter before
        ' the user can pick a row.
        Me.Cantoneira_Abas_IguaisTableAdapter.Fill(Me.PerfilDataSet.Cantoneira_Abas_Iguais)
        Me.Cantoneira_Abas_IguaisTableAdapter.Fill(Me.PerfilDataSet.Cantoneira_Abas_Iguais)

    End Sub


    '===================================================================================================================================================================

    'Coeficientes de ações permanente e variaveis (Funcinoando)

    Sub ListBox_TIPO_ACOES_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_TIPO_ACOES.SelectedIndexChanged

        Dim ListBox_Escolhida As String

        ' Text is the selected item's caption. A caption matching no case leaves ya1 and ya2 as
        ' they were, which is 0 before any choice.
        ListBox_Escolhida = ListBox_TIPO_ACOES.Text.ToString
        Select Case ListBox_Escolhida

            Case "Normais"
                Var_ya1 = 1.1
                Var_ya2 = 1.35

            Case "Especiais"
                Var_ya1 = 1.1
                Var_ya2 = 1.35

            Case "Excepcionais"
                Var_ya1 = 1
                Var_ya2 = 1.15

        End Select

        ' The Doubles are converted implicitly to text for display.
        Label_Ya1_RESULTADO.Text = Var_ya1
        Label_Ya2_RESULTADO.Text = Var_ya2

    End Sub

    '===================================================================================================================================================================

    'Teste para traduzir

    Sub Resultado_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_RESULTADOS.MouseHover
        ' Shows a fixed message box whenever the pointer rests on the results label.
        MsgBox("Teste")

    End Sub

    '===================================================================================================================================================================

    'Importa Dados para o Programa (Funcionando)

    Sub DataGridView1_RowHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.RowHeaderMouseClick
        Dim SelectedRow As String

        'DataGridView1 < Coluna Selecionada> < Linha Selecionada>
        If DataGridView1.SelectedRows.Count <> 0 Then
            ' Cell 0 holds the profile type name, which decides whether the row is imported.
            SelectedRow = DataGridView1.SelectedRows(0).Cells(0).Value.ToString

            '-----------------------------------------------------------------------
            'Cantoneira de Abas Iguais
            '-----------------------------------------------------------------------

            If SelectedRow = "Cantoneira Abas Iguais" Then
                Var_Tipo = DataGridView1.SelectedRows(0).Cells(0).Value.ToString
                ' Height and width both come from cell 2, so the two legs are taken as equal. The
                ' string cell values convert implicitly to Double under the current culture.
                Var_Altura = DataGridView1.SelectedRows(0).Cells(2).Value.ToString
                Var_Largura = DataGridView1.SelectedRows(0).Cells(2).Value.ToString
                Var_Espessura = DataGridView1.SelectedRows(0).Cells(3).Value.ToString
                ' The ×100 and ×10 factors turn the area and eccentricity into the mm² and mm
                ' printed below, which fits columns held in cm² and cm.
                Var_Area_Bruta = DataGridView1.SelectedRows(0).Cells(4).Value.ToString * 100
                Var_Excentricidade = DataGridView1.SelectedRows(0).Cells(11).Value.ToString * 10

                ' Lines are appended, so each click adds another block to the results box without
                ' clearing earlier ones.
                TextBox_RESULTADOS.Text += "Tipo: " & Var_Tipo & Environment.NewLine
                TextBox_RESULTADOS.Text += "Altura (mm): " & Var_Altura & Environment.NewLine
                TextBox_RESULTADOS.Text += "Espessura (mm): " & Var_Espessura & Environment.NewLine
                TextBox_RESULTADOS.Text += "Área Bruta (mm²): " & Var_Area_Bruta & Environment.NewLine
                TextBox_RESULTADOS.Text += "Excentricidade (mm): " & Var_Excentricidade & Environment.NewLine

            End If

        End If
    End Sub

    '===================================================================================================================================================================

    'O WinForms do Mono não dispara RowHeaderMouseClick: o clique no cabeçalho da linha chega por aqui
    Sub DataGridView1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        ' The Mono.Runtime type resolves only under Mono, so on .NET this forwards nothing. That
        ' avoids importing the same row twice when RowHeaderMouseClick also fires.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso DataGridView1.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.RowHeader Then
            DataGridView1_RowHeaderMouseClick(sender, e)
        End If
    End Sub

    '===================================================================================================================================================================

    'Calculos iniciais

    Sub Button_CALCULAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CALCULAR.Click

        ' Both coefficients are 0 until the load-type list sets them; dividing by them below would
        ' otherwise give infinities.
        If Var_ya1 = 0 OrElse Var_ya2 = 0 Then
            MsgBox("Selecione o tipo de ações.")
            Exit Sub
        End If
        If Var_Coeficiente_Tensao = 0 Then
            MsgBox("Selecione o coeficiente de tensão.")
            Exit Sub
        End If

        For Each Caixa As TextBox In {TextBox_DIAMETRO_PARAFUSO, TextBox_NPX, TextBox_NPY, TextBox_DISTANCIA_PARAFUSO_X, TextBox_DISTANCIA_PARAFUSO_Y, TextBox_DISTANCIA_PARAFUSO_BORDA, TextBox_TENSAO_RUPTURA_ACO, TextBox_TENSAO_ESCOAMENTO_ACO}
            ' IsNumeric guards the implicit string-to-number conversions below. The profile fields
            ' are not checked here.
            If Not IsNumeric(Caixa.Text) Then
                MsgBox("Preencha os dados de entrada com valores numéricos.")
                Exit Sub
            End If
        Next

        'Diâmetro do parafuso e furo
        Var_Diamentro_Parafuso = TextBox_DIAMETRO_PARAFUSO.Text
        ' For example, a 16 mm bolt gives a 19.5 mm hole.
        Var_Diamentro_Furo = Var_Diamentro_Parafuso + 3.5 'Dp + 3.5 (mm)

        'Número de parafusos
        Var_Numero_Parafuso_X = TextBox_NPX.Text
        ' For the Integer fields a decimal entry is rounded.
        Var_Numero_Parafuso_Y = TextBox_NPY.Text

        'Distâncias entre parafusos
        Var_Distancia_Parafuso_X = TextBox_DISTANCIA_PARAFUSO_X.Text
        Var_Distancia_Parafuso_Y = TextBox_DISTANCIA_PARAFUSO_Y.Text
        Var_Distancia_Parafuso_Borda = TextBox_DISTANCIA_PARAFUSO_BORDA.Text

        'Tensões ultimas e de escoamento do Aço
        Var_Tensao_Ruptura_Aco = TextBox_TENSAO_RUPTURA_ACO.Text
        Var_Tensao_Escoamento_Aco = TextBox_TENSAO_ESCOAMENTO_ACO.Text


        'Análise de Tensões Normais
        'Fechado

        Var_Area_Liquida = Var_Area_Bruta - Var_Espessura * Var_Diamentro_Furo * Var_Numero_Parafuso_Y
        ' For example, e 20 mm, NPX 3 and sx 50 give 1 − 20/100 = 0.8. With NPX 1 the divisor is
        ' zero, so a positive e gives −Infinity, which the clamp below lifts to 0.6.
        Var_Fator_Redutor_Area = 1 - Var_Excentricidade / ((Var_Numero_Parafuso_X - 1) * Var_Distancia_Parafuso_X)
        ' Ct is kept between 0.6 and 0.9.
        If Var_Fator_Redutor_Area < 0.6 Then
            Var_Fator_Redutor_Area = 0.6
        ElseIf Var_Fator_Redutor_Area > 0.9 Then
            Var_Fator_Redutor_Area = 0.9
        End If
        ' Continuing the example, 0.8 × 876.2 = 701.0 mm².
        Var_Area_Liquida_Efetiva = Var_Fator_Redutor_Area * Var_Area_Liquida
        ' mm² times MPa gives N, so dividing by 1000 yields kN. Rupture divides by ya2 and
        ' yielding by ya1. Both are checked above to be set by a load combination.
        Var_Ruptura_Secao_Liquida = Var_Area_Liquida_Efetiva * (Var_Tensao_Ruptura_Aco / (Var_ya2)) / 1000
        ' For example, Ag 1000 with fy 250 and ya1 1.1 gives 1000 × 227.3 / 1000 ≈ 227.3 kN.
        Var_Escoamento_Secao_Bruta = Var_Area_Bruta * (Var_Tensao_Escoamento_Aco / Var_ya1) / 1000


        'Análise de Tensões Cisalhantes
        '================================================================================================================================================================
        Dim Var_Area_Bruta_Cisalhada_1 As Double
        Dim Var_Area_Bruta_Cisalhada_2 As Double
        Dim Var_Area_Liquida_Cisalhada_1 As Double
        Dim Var_Area_Liquida_Cisalhada_2 As Double
        Dim Var_Area_Liquida_Tracionada_1 As Double
        Dim Var_Area_Liquida_Tracionada_2 As Double
        Dim Var_Bloco_1 As Double
        Dim Var_Bloco_2 As Double
        Dim Var_Ruptura_Bloco_1 As Double
        Dim Var_Ruptura_Bloco_2 As Double

        ' Reused for both block paths; each path overwrites it before comparing.
        Dim Var_Escoamento_Bloco As Double
        Dim Var_Numero_Planos As Integer
        '================================================================================================================================================================

        'Musgo (Para basicamente qualquer coisa)

        If (Var_Numero_Parafuso_Y <= 1) Then
            ' Var_Numero_Planos is 1 for a single line in Y and 2 for any greater count. It multiplies
            ' only the shear areas of path 1.
            Var_Numero_Planos = 1
        Else
            Var_Numero_Planos = 2
        End If

        '================================================================================================================================================================
        '{==
        '  1	 2	 3
        '==}

        Var_Area_Bruta_Cisalhada_1 = Var_Numero_Planos * ((Var_Numero_Parafuso_X - 1) * Var_Distancia_Parafuso_X + Var_Distancia_Parafuso_Borda) * Var_Espessura

        ' Each plane loses NPX − 0.5 holes. For example, 3 bolts deduct 2.5 hole diameters per
        ' plane.
        Var_Area_Liquida_Cisalhada_1 = Var_Area_Bruta_Cisalhada_1 - Var_Numero_Planos * (Var_Numero_Parafuso_X - 0.5) * Var_Diamentro_Furo * Var_Espessura

        ' Net tension between the outer bolt lines. It is zero when NPY is 1, leaving only the
        ' shear term.
        Var_Area_Liquida_Tracionada_1 = (Var_Numero_Parafuso_Y - 1) * (Var_Distancia_Parafuso_Y - Var_Diamentro_Furo) * Var_Espessura

        ' Var_Coeficiente_Tensao is checked above, so a tension item has been chosen here.
        Var_Ruptura_Bloco_1 = (((Var_Tensao_Ruptura_Aco) / Var_ya2) * ((0.6 * Var_Area_Liquida_Cisalhada_1) + (Var_Coeficiente_Tensao * (Var_Area_Liquida_Tracionada_1))) / 1000)

        ' The alternative combines 0.6·fy on gross shear with Ct·fu on net tension, also divided
        ' by ya2.
        Var_Escoamento_Bloco = (1 / Var_ya2) * ((0.6 * (Var_Tensao_Escoamento_Aco) * Var_Area_Bruta_Cisalhada_1) + (Var_Coeficiente_Tensao * (Var_Tensao_Ruptura_Aco) * Var_Area_Liquida_Tracionada_1)) / 1000

        ' The smaller of Var_Ruptura_Bloco_1 and Var_Escoamento_Bloco governs path 1.
        If (Var_Ruptura_Bloco_1 <= Var_Escoamento_Bloco) Then
            Var_Bloco_1 = Var_Ruptura_Bloco_1
        Else

            Var_Bloco_1 = Var_Escoamento_Bloco
        End If

        '================================================================================================================================================================
        '==
        '  1	 2
        '==

        Var_Area_Bruta_Cisalhada_2 = ((Var_Numero_Parafuso_X - 1) * Var_Distancia_Parafuso_X + Var_Distancia_Parafuso_Borda) * Var_Espessura

        Var_Area_Liquida_Cisalhada_2 = Var_Area_Bruta_Cisalhada_2 - ((Var_Numero_Parafuso_X - 0.5) * Var_Diamentro_Furo * Var_Espessura)

        ' Tension length is (NPY − 1)·sy plus (width − sy)/2, minus NPY − 0.5 holes. For example,
        ' width 76.2, sy 40, NPY 1 and hole 19.5 give 18.1 − 9.75 = 8.35 mm, times t 6.35 = 53.0
        ' mm².
        Var_Area_Liquida_Tracionada_2 = ((Var_Numero_Parafuso_Y - 1) * Var_Distancia_Parafuso_Y + ((Var_Largura - Var_Distancia_Parafuso_Y) / 2) - (((Var_Numero_Parafuso_Y) - 0.5) * Var_Diamentro_Furo)) * Var_Espessura

        Var_Ruptura_Bloco_2 = (((Var_Tensao_Ruptura_Aco) / Var_ya2) * ((0.6 * Var_Area_Liquida_Cisalhada_2) + (Var_Coeficiente_Tensao * (Var_Area_Liquida_Tracionada_2))) / 1000)

        Var_Escoamento_Bloco = (1 / Var_ya2) * ((0.6 * (Var_Tensao_Escoamento_Aco) * Var_Area_Bruta_Cisalhada_2) + (Var_Coeficiente_Tensao * (Var_Tensao_Ruptura_Aco) * Var_Area_Liquida_Tracionada_2)) / 1000

        ' As in path 1, the smaller of the two values governs path 2.
        If (Var_Ruptura_Bloco_2 <= Var_Escoamento_Bloco) Then
            Var_Bloco_2 = Var_Ruptura_Bloco_2
        Else

            Var_Bloco_2 = Var_Escoamento_Bloco
        End If

        '================================================================================================================================================================

        If (Var_Numero_Parafuso_Y > 1) Then

            If (Var_Bloco_1 <= Var_Bloco_2) Then
                Var_Cisalhamento_Bloco = Var_Bloco_1

            Else
                Var_Cisalhamento_Bloco = Var_Bloco_2

            End If

        Else
            Var_Cisalhamento_Bloco = Var_Bloco_2


        End If

        '================================================================================================================================================================

        Label_DIAMETRO_FURO_RESULTADO.Text = Var_Diamentro_Furo
        Label_AREA_LIQUIDA_RESULTADO.Text = Var_Area_Liquida
        Label_AREA_LIQUIDA_EFETIVA_RESULTADO.Text = Var_Area_Liquida_Efetiva
        Label_RUPTURA_SECAO_LIQUIDA_RESULTADO.Text = Var_Ruptura_Secao_Liquida
        Label_ESCOAMENTO_SECAO_BRUTA_RESULTADO.Text = Var_Escoamento_Secao_Bruta
        Label_CISALHAMENTO_BLOCO_RESULTADO.Text = Var_Cisalhamento_Bloco
    End Sub

    '===================================================================================================================================================================

    'Coeficiente de Tensão (Funcionando)

    Sub ListBox_COEFICIENTE_TENSAO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_COEFICIENTE_TENSAO.SelectedIndexChanged

        Dim ListBox_Escolhida As String

        ListBox_Escolhida = ListBox_COEFICIENTE_TENSAO.Text.ToString
        ' Any item other than "Não Uniforme" gives 1. Any selection therefore sets a non-zero
        ' value, which lets the calculate button proceed.
        Select Case ListBox_Escolhida

            Case "Não Uniforme"
                Var_Coeficiente_Tensao = 0.5

            Case Else
                Var_Coeficiente_Tensao = 1

        End Select

    End Sub

    '===================================================================================================================================================================


End Class
