' Computes a section's design bending resistance moment. It classifies the web slenderness h/tw
' against two limits derived from E and Fy, evaluates through helper functions the limit states
' that apply to that class, and returns the smallest. Compact and semicompact webs compare FLA,
' FLM and, when Contencao_Lateral is 0, FLT. Slender webs must first pass an area ratio check and
' an h/tw check; only then are tension flange yielding, FLM Esbelta and FLT Esbelta compared. Each
' step and result is appended to the form's RichTextBox_CALCULOS and, more briefly, to the box on
' Form_RESUMO. A failed check shows a message box and returns 0 instead of a moment.
Imports System.Data.OleDb

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The function has no As clause, so the caller receives an Object: a boxed Double moment from
    ''' a comparison branch, or a boxed Integer 0 when a check fails. Every argument is ByRef, but
    ''' this body assigns none of them. tf and d are not parameters or locals, so they are read from
    ''' members of the enclosing form.
    ''' </summary>
    Function FUN_Mrd(ByRef Contencao_Lateral As Integer, _
                     ByRef E As Double, _
                     ByRef Fy As Double, _
                     ByRef W As Double, _
                     ByRef Z As Double, _
                     ByRef ya1 As Double, _
                     ByRef h As Double, _
                     ByRef bf As Double, _
                     ByRef tw As Double, _
                     ByRef Tipo As String, _
                     ByRef Mmax As Double, _
                     ByRef Ma As Double, _
                     ByRef Mb As Double, _
                     ByRef Mc As Double, _
                     ByRef Lb As Double, _
                     ByRef R As Double, _
                     ByRef Ix As Double, _
                     ByRef Iy As Double)

        ' Web slenderness. Only this value, set to h / tw below, is compared with λp and λr to
        ' pick the class.
        Dim λ As Double
        Dim λp As Double
        Dim λr As Double
        ' The three If tests below set the classification. Example with E = 20000 and Fy = 25: E /
        ' Fy = 800, whose root is about 28.28, so λp ≈ 106.35 and λr ≈ 161.22. Then h = 50 and tw
        ' = 0.5 give λ = 100, which is Compacta.
        Dim Classificacao As String = ""
        λ = h / tw
        λp = 3.76 * Math.Sqrt(E / Fy)
        λr = 5.7 * Math.Sqrt(E / Fy)

        Dim Mpl As Double = Z * Fy
        Dim Mr As Double = W * Fy
        ' Holds the chosen minimum. Each comparison branch assigns it just before writing the
        ' verdict and returning it.
        Dim Mrd As Double

        Dim MrdFLA As Double
        ' FLA is evaluated for every class, even a slender one. Its result is only compared in the
        ' compact and semicompact branch.
        MrdFLA = FUN_FLA(E, Fy, W, ya1, h, bf, tw, Tipo, Z)

        ' The three tests do not overlap. λ equal to λp is Compacta and λ equal to λr is
        ' Semicompacta. tw = 0 with h > 0 gives Infinity, which is Esbelta. A NaN λ (h and tw both
        ' 0) satisfies no test, so Classificacao stays empty.
        If λ <= λp Then Classificacao = "Compacta"
        If λp < λ And λ <= λr Then Classificacao = "Semicompacta"
        If λ > λr Then Classificacao = "Esbelta"

        ' Both non-slender classes share one path. Any other value, including the empty string
        ' left by a NaN λ, goes to the Annex H checks in the Else part.
        If Classificacao = "Compacta" Or Classificacao = "Semicompacta" Then

            Dim MrdFLM As Double
            ' Besides the arguments, FLM reads tf and d from the enclosing form.
            MrdFLM = FUN_FLM(E, Fy, W, ya1, tf, bf, tw, d, Tipo, Z, h)

            Dim MrdFLT As Double
            ' With lateral restraint (Contencao_Lateral = 1) MrdFLT is never computed and stays 0.
            ' That is why it is only compared in the unrestrained branch below.
            If Contencao_Lateral = 0 Then
                ' Mmax, Ma, Mb, Mc and Lb reach the result only through the FLT calls, so they
                ' matter only when Contencao_Lateral is 0. R and Iy are passed only to this call.
                MrdFLT = FUN_FLT(Mmax, Ma, Mb, Mc, Lb, R, E, Fy, Iy, W, ya1, tf, bf, tw, d, Tipo, Z, h)
            End If

            ' Text is only appended, never cleared here, so each call adds a new block after any
            ' earlier output in both boxes.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine
            ' Under lateral restraint only FLA and FLM compete, and a tie goes to FLA through the
            ' <= test.
            If Contencao_Lateral = 1 Then
                If MrdFLA <= MrdFLM Then
                    Mrd = MrdFLA
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLA" + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    ' Dividing by 100 turns kN.cm into kN.m for display. The returned Mrd keeps the
                    ' undivided value.
                    RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                    ' The summary box gets the same verdict and Mrd value, but not the separator
                    ' line written to the main box.
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLA" + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                    Return Mrd
                Else
                    Mrd = MrdFLM
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM." + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM" + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                    Return Mrd
                End If
            ElseIf Contencao_Lateral = 0 Then

                ' A tie between FLA and another limit state goes to FLA because this test uses <=.
                ' A tie between FLM and FLT after it goes to FLM.
                If MrdFLA <= MrdFLM And MrdFLA <= MrdFLT Then
                    ' Example: FLA = 200, FLM = 250 and FLT = 300 satisfy both parts of the test,
                    ' so FLA is returned.
                    Mrd = MrdFLA
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLA." + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLA" + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                    Return Mrd
                ElseIf MrdFLM < MrdFLA And MrdFLM <= MrdFLT Then
                    ' Reached when FLM is strictly below FLA and not above FLT. For example, FLA =
                    ' 300, FLM = 250 and FLT = 250 land here, because 250 < 300 and 250 <= 250.
                    Mrd = MrdFLM
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM." + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM" + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                    Return Mrd
                ElseIf MrdFLT < MrdFLA And MrdFLT < MrdFLM Then
                    ' FLT wins only when it is strictly below both other values. With ordinary
                    ' numbers the three tests cover every ordering of the values, so one branch
                    ' returns. A NaN among them makes every comparison false and lets control fall
                    ' through to the final Return 0.
                    Mrd = MrdFLT
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLT." + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLT" + Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                    Return Mrd
                End If
            End If

        Else
            ' Slender path. A section reaches it when λ > λr or when the classification was left
            ' empty.
            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "ANEXO H - H.1.3 - B) Relação da área da alma e da mesa comprimida não pode exceder 10" + Environment.NewLine


            Dim ar As Double
            ' The ratio is rounded to two decimals before the test, so a raw 9.996 becomes 10 and
            ' fails. Example: h = 100, tw = 0.8, bf = 20 and tf = 1 give 80 / 20 = 4, which
            ' passes. A bf or tf of 0 gives Infinity or NaN, and both fail the test. Math.Round
            ' rounds exact midpoints to the even digit.
            ar = Math.Round((h * tw) / (bf * tf), 2)

            RichTextBox_CALCULOS.Text += Environment.NewLine
            RichTextBox_CALCULOS.Text += "ar = (h * tw) / (bf * tf)" + Environment.NewLine
            RichTextBox_CALCULOS.Text += Environment.NewLine
            ' CType formats the Double with the current culture, so the decimal separator in every
            ' printed value follows the system settings.
            RichTextBox_CALCULOS.Text += "ar = " + CType(ar, String) + Environment.NewLine

            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "ANEXO H - H.1.3 - B) Relação da área da alma e da mesa comprimida não pode exceder 10" + Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text += "ar = " + CType(ar, String) + Environment.NewLine

            ' The test is strict, so an ar of exactly 10 takes the Else branch, as any larger
            ' value does.
            If ar < 10 Then
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se ar < 10 Então:" + Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Passou" + Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Passou" + Environment.NewLine

                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine


                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "ANEXO H - H.1.3 - C) Relação h / tw não pode exceder 260 cm" + Environment.NewLine

                Dim Validação_HTw As Double
                ' This is the same quotient as λ, now rounded to two decimals. Example: h = 100
                ' and tw = 0.5 give 200, which is slender under the E = 20000, Fy = 25 limits
                ' above yet passes the 260 check. A raw 260.004 rounds to 260 and also passes.
                Validação_HTw = Math.Round(h / tw, 2)

                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Validação (h/tw) = h / tw" + Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Validação (h/tw) = " + CType(Validação_HTw, String) + " cm" + Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "ANEXO H - H.1.3 - C) Relação h / tw não pode exceder 260 cm" + Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Validação (h/tw) = " + CType(Validação_HTw, String) + " cm" + Environment.NewLine

                ' 260 itself passes. A NaN quotient fails and goes to the Else branch.
                If Validação_HTw <= 260 Then
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Se h / tw <= 260 cm Então:" + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Passou" + Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Passou" + Environment.NewLine


                    Dim MrdFLMTracionada As Double
                    ' Tension flange yielding depends only on W, Fy and ya1. It does not depend on
                    ' slenderness, ar or lateral restraint.
                    MrdFLMTracionada = FUN_Escoamento_Mesa_Tracionada(W, Fy, ya1)

                    Dim MrdFLMEsbelta As Double
                    ' The ar passed here is the rounded value tested above, not the raw ratio.
                    MrdFLMEsbelta = FUN_FLM_Esbelta(W, Fy, ya1, ar, tw, E, d, tf, h)

                    Dim MrdFLTEsbelta As Double

                    ' As in the compact path, MrdFLTEsbelta stays 0 under lateral restraint and is
                    ' only compared in the unrestrained branch.
                    If Contencao_Lateral = 0 Then
                        ' Compared with FLT in the compact path, this call takes bf, tf and ar but
                        ' not R or Iy.
                        MrdFLTEsbelta = FUN_FLT_Esbelta(Mmax, Ma, Mb, Mc, bf, tf, tw, Lb, E, Fy, W, ya1, ar, d, h)
                    End If

                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "======================================================" + Environment.NewLine

                    ' Under lateral restraint only tension flange yielding and FLM Esbelta
                    ' compete. The <= below resolves a tie in favour of tension flange yielding.
                    If Contencao_Lateral = 1 Then

                        If MrdFLMTracionada <= MrdFLMEsbelta Then
                            Mrd = MrdFLMTracionada
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Escoamento da Mesa Tracionada" + Environment.NewLine
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                            ' As in the compact path, the summary box receives the verdict and Mrd
                            ' but no separator line.
                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Escoamento da Mesa Tracionada" + Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                            Return Mrd
                        Else
                            Mrd = MrdFLMEsbelta
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM Esbelta." + Environment.NewLine
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM Esbelta." + Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                            Return Mrd
                        End If

                    ElseIf Contencao_Lateral = 0 Then

                        ' A tie between tension flange yielding and another state goes to tension
                        ' flange yielding. A later tie between FLM Esbelta and FLT Esbelta goes to
                        ' FLM Esbelta.
                        If MrdFLMTracionada <= MrdFLMEsbelta And MrdFLMTracionada <= MrdFLTEsbelta Then
                            Mrd = MrdFLMTracionada
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Escoamento da Mesa Tracionada." + Environment.NewLine
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Escoamento da Mesa Tracionada." + Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                            Return Mrd
                        ElseIf MrdFLMEsbelta < MrdFLMTracionada And MrdFLMEsbelta <= MrdFLTEsbelta Then
                            ' Example: tension flange 400, FLM Esbelta 350 and FLT Esbelta 380
                            ' land here, because 350 < 400 and 350 <= 380.
                            Mrd = MrdFLMEsbelta
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM Esbelta." + Environment.NewLine
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLM Esbelta." + Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                            Return Mrd
                        ElseIf MrdFLTEsbelta < MrdFLMTracionada And MrdFLTEsbelta < MrdFLMEsbelta Then
                            ' Requires FLT Esbelta to be strictly below both others. As in the
                            ' compact path, only a NaN among the three values lets all three tests
                            ' fail and fall through to the final Return 0.
                            Mrd = MrdFLTEsbelta
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLT Esbelta." + Environment.NewLine
                            RichTextBox_CALCULOS.Text += Environment.NewLine
                            RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine

                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "O Menor Momento Fletor Resistente de Cálculo é Para Estado Limite Ultimo FLT Esbelta." + Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                            Form_RESUMO.RichTextBox_CALCULOS.Text += "Mrd: " + CType(Math.Round((Mrd / 100.0), 2), String) + " KN.m" + Environment.NewLine
                            Return Mrd
                        End If
                    End If

                Else
                    ' Reached when the rounded h / tw is above 260 or is NaN.
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Se Validação > 260" + Environment.NewLine
                    RichTextBox_CALCULOS.Text += Environment.NewLine
                    RichTextBox_CALCULOS.Text += "Escolha Outro Perfil : Relação (h / tw) excedeu 260 cm" + Environment.NewLine

                    Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                    Form_RESUMO.RichTextBox_CALCULOS.Text += "Escolha Outro Perfil : Relação (h / tw) excedeu 260 cm" + Environment.NewLine

                    ' Shows the message and returns 0 after the user closes the dialog, since no
                    ' resistance applies.
                    MsgBox("Escolha Outro Perfil : Relação h / tw excedeu 260 cm")
                    ' This return happens before any slender limit state is computed, so none of
                    ' the three slender helper functions is called for this section.
                    Return 0
                End If
            Else
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Se ar > 10" + Environment.NewLine
                RichTextBox_CALCULOS.Text += Environment.NewLine
                RichTextBox_CALCULOS.Text += "Escolha Outro Perfil: ar > 10" + Environment.NewLine

                Form_RESUMO.RichTextBox_CALCULOS.Text += Environment.NewLine
                Form_RESUMO.RichTextBox_CALCULOS.Text += "Escolha Outro Perfil: ar > 10" + Environment.NewLine

                ' As above, the caller receives 0 rather than a moment.
                MsgBox("Escolha Outro Perfil: ar > 10")
                ' An ar of 10 or more stops here, before the h / tw check. That check's text is
                ' never written to either box.
                Return 0
            End If
        End If
        ' Reached only when no branch above returns. That happens when Contencao_Lateral is
        ' neither 0 nor 1.
        Return 0
    End Function
End Class
