''' <summary>
''' Checks the point load, distributed load and moment typed by the user, converts them to kN and
''' cm, and computes the maximum deflection and bending moments for the selected support case. The
''' results are written into fields of Form_PRINCIPAL, its Carregamentos method is called with the
''' case number, and then this form closes. Cases 3 and 4 pass only the case number, with no
''' computed values.
''' </summary>
Public Class Form_CARREGAMENTOS

    Public p As Double
    Public q As Double
    Public Aux_E As Double
    Public L As Double
    Public I As Double

    Public Momento As Double
    Public Caso As Double

    Sub Button_CARREGAMENTOS_Click(sender As System.Object, e As System.EventArgs) Handles Button_OK.Click

        If Not IsNumeric(TextBox_P.Text) Then
            MsgBox("Entrar com a p (KN)")
        End If

        If Not IsNumeric(TextBox_Q.Text) Then
            MsgBox("Entrar com a Q (KN/m)")
        End If

        If Not IsNumeric(TextBox_M.Text) Then
            MsgBox("Entrar com a Momento (KN.m)")
        End If

        If IsNumeric(TextBox_P.Text) And IsNumeric(TextBox_Q.Text) And IsNumeric(TextBox_M.Text) Then

            p = TextBox_P.Text  '         p=p
            ' Dividing by 100 turns kN/m into kN/cm, so 10 kN/m becomes 0.1.
            q = TextBox_Q.Text / 100 '         q=kN/cm
            Momento = TextBox_M.Text * 100 '         Momento=KN.cm
            I = TextBox_I.Text
            Aux_E = TextBox_E.Text 'utilizei apenas para ficar semmelhante ao Cálculo de Flecha Máxima do caso 2, neste Vb
            L = TextBox_L.Text

            'Caso 1 - p e q vigas bi apoiada
            If RadioButtonA.Checked Then
                Caso = 1
                ' The coefficients are 5/384 for the uniform load and 1/48 for the midspan point
                ' load on a simply supported beam.
                Form_PRINCIPAL.Deslocamento_Maximo = 0.013020833333333334 * (q * L ^ 4 / (Aux_E * I)) + 0.020833333333333332 * (p * L ^ 3 / (Aux_E * I))
                Form_PRINCIPAL.Mmax = (q * L ^ 2 / 8) + (p * L / 4)
                ' Quarter-span moment: 3qL²/32 from the uniform load plus PL/8 from the midspan
                ' point load, with half of Momento subtracted here and added for Mc.
                Form_PRINCIPAL.Ma = (-Momento / 2) + (p * L / 8) + (3 * q * L ^ 2 / 32)
                Form_PRINCIPAL.Mb = (q * L ^ 2 / 8) + (p * L / 4)
                Form_PRINCIPAL.Mc = (Momento / 2) + (p * L / 8) + (3 * q * L ^ 2 / 32)
                Form_PRINCIPAL.Carregamentos(Caso)
                Me.Close()
            End If

            'Caso 2 - Engastada
            If RadioButtonB.Checked Then
                Caso = 2
                Form_PRINCIPAL.Deslocamento_Maximo = (q * L ^ 4 / (8 * Aux_E * I)) + (p * L ^ 3 / (3 * Aux_E * I)) + (Momento * L ^ 2 / (2 * Aux_E * I))
                Form_PRINCIPAL.Mmax = Momento + p * L + q * L ^ 2 / 2
                ' For the cantilever, Ma, Mb and Mc are taken at 3L/4, L/2 and L/4 from the free
                ' end, since 0.28125 is (3/4)²/2.
                Form_PRINCIPAL.Ma = Momento + 0.75 * p * L + 0.28125 * q * L ^ 2
                Form_PRINCIPAL.Mb = Momento + 0.5 * p * L + 0.125 * q * L ^ 2
                Form_PRINCIPAL.Mc = Momento + 0.25 * p * L + 0.03125 * q * L ^ 2
                Form_PRINCIPAL.Carregamentos(Caso)
                Me.Close()
            End If

            If RadioButtonC.Checked Then 'Caso 3
                Caso = 3
                Form_PRINCIPAL.Carregamentos(Caso)
                Me.Close()
            End If

            If RadioButtonD.Checked Then 'Caso 4
                Caso = 4
                Form_PRINCIPAL.Carregamentos(Caso)
                Me.Close()
            End If

        End If

    End Sub

End Class
