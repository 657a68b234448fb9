' Computes the design bending resistance of a steel beam against lateral-torsional buckling and
' writes the derivation as text into two rich text boxes. FUN_FLT first derives the moment
' gradient factor Cb and the section quantities: plastic moment, reduced moment, slenderness and
' its two limits, torsion constant, warping constant and elastic buckling moment. It then picks
' one of three slenderness branches to set Mrd. Each branch appends formulas and values to this
' form's RichTextBox_CALCULOS and numbers only to Form_RESUMO.RichTextBox_CALCULOS, and the
' function returns Mrd.
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every argument is ByRef but none is assigned here, so the caller's variables come back
    ''' unchanged. With no As clause the Double result is returned as Object. Mrd is returned
    ''' undivided, while every value printed below is divided by 100 before the KN.m label is added,
    ''' so callers must use the returned number in the units of Z * Fy. Both text boxes are only
    ''' appended to, so the caller has to clear them first if one run's output should replace the
    ''' previous one.
    ''' </summary>
    Public Function FUN_FLT(ByRef Mmax As Double, ByRef Ma As Double, ByRef Mb As Double, ByRef Mc As Double, ByRef Lb As Double, ByRef Ry As Double, ByRef E As Double, ByRef Fy As Double, ByRef I As Double, ByRef W As Double, ByRef ya1 As Double, ByRef tf As Double, ByRef bf As Double, ByRef tw As Double, ByRef d As Double, ByRef Tipo As String, ByRef Z As Double, ByRef h As Double) ' 2ª PARTE

        ' Cb is rounded to three places here and then shown at two. With equal moments everywhere,
        ' 12.5 / (2.5 + 3 + 4 + 3) gives exactly 1. With Mmax=100, Ma=75, Mb=100, Mc=75 it is 1250
        ' / 1100 = 1.136. If all four moments are zero this is 0/0, so Cb becomes NaN and no
        ' exception is thrown.
        Dim Cb As Double = Math.Round(((12.5 * Mmax) / ((2.5 * Mmax) + (3 * Ma) + (4 * Mb) + (3 * Mc))), 3)
        ' Mrd keeps the Double default of 0 unless a branch below assigns it. That is what gets
        ' returned when NaN inputs make all three slenderness tests false.
        Dim Mrd, Mrk, Mpl, Mr, lambda, lambdar, lambdap, J, Cw As Double

        Dim Beta As Double

        ' Each append reassigns the whole Text property, so the box's content is rebuilt on every
        ' line rather than added to in place.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine

        ' The full trace gets the formula line and the value, while the summary box below gets
        ' only the value.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Calculo do Cb:" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cb = (12.5 * Mmax) / (2.5 * Mmax + 3 * Ma + 4 * Mb + 3 * Mc)" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cb = " & Math.Round(Cb, 2) & Environment.NewLine

        ' The summary box is written through the Form_RESUMO reference, so the calculation writes
        ' into that form as well as this one.
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Calculo do Cb:" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Cb = " & Math.Round(Cb, 2) & Environment.NewLine


        ' Plastic moment. For example, Z=100 and Fy=25 give 2500, which is shown later as 25 KN.m
        ' after the division by 100.
        Mpl = Z * Fy
        ' Fy - 0.3*Fy is 0.7*Fy, so Mr is 70% of the yield moment Fy*W. With Fy=25 and W=100 it is
        ' 1750.
        Mr = (Fy - (0.3 * Fy)) * W
        ' A zero Lb gives lambda 0, which always takes the short-beam branch. The infinite Mrk
        ' that Lb=0 produces is then never used.
        lambda = Lb / Ry
        ' With E=20000 and Fy=25 this is 1.76 * sqrt(800), about 49.78, so a beam with Lb=300 and
        ' Ry=3 (lambda 100) is past this limit.
        lambdap = 1.76 * Math.Sqrt(E / Fy)

        ' Torsion constant from two flanges plus the web height h. With bf=10, tf=1, h=20 and
        ' tw=0.5 it is (20 + 2.5) / 3 = 7.5.
        J = (1 / 3) * ((2 * bf * (tf ^ 3)) + (h * (tw ^ 3)))
        ' Beta uses the same 0.7*Fy*W product as Mr, divided by E*J. J must be non-zero or Beta
        ' and lambdar become infinite or NaN.
        Beta = ((0.7 * Fy) * W) / (E * J)
        Cw = (I * ((d - tf) ^ 2)) / 4
        ' lambdar depends on J, Beta and Cw, so those three must be computed before it. The order
        ' of the lines above matters. This limit only matters when it exceeds lambdap. Otherwise
        ' the middle branch can never match, and any lambda above lambdap falls straight through
        ' to the long-beam branch.
        lambdar = (1.38 * Math.Sqrt(I * J)) / (Ry * J * Beta) * Math.Sqrt(1 + Math.Sqrt(1 + 27 * Cw * (Beta ^ 2) / I))

        ' The elastic buckling moment is computed on every call, even though only the long-beam
        ' branch uses it. Cb enters it as a linear multiplier, so Cb=1.136 raises Mrk by 13.6%.
        Mrk = ((Cb * (Math.PI ^ 2) * E * I) / (Lb ^ 2)) * Math.Sqrt((Cw / I) * (1 + (0.039 * (J * (Lb ^ 2)) / Cw)))


        ' The separator is written only to the full trace. The summary box gets just a blank line
        ' before the heading.
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "======================================================" & Environment.NewLine
        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine


        ''Calculo do momento resistente

        RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLT:" & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
        Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Momento Fletor Resistente de Cálculo Para Estado Limite Ultimo FLT:" & Environment.NewLine

        ' The three tests split the slenderness axis at lambdap and lambdar. A finite lambda
        ' always matches exactly one of them, and only a NaN lambda or a NaN limit matches none.
        If lambda <= lambdap Then
            ' A short beam reaches the full plastic moment, so Cb and the buckling quantities are
            ' ignored here. That is also why this branch prints no J, Beta, Cw or lambdar.
            Mrd = Mpl / ya1
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda = Lb / Ry" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda = " & Math.Round(lambda, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda P = 1.76 * (E / Fy)^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda P = " & Math.Round(lambdap, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda <= Lambda P então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Viga Curta" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mpl = Z * Fy" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            ' Mpl is shown divided by 100 next to the KN.m label, but the stored Mpl is left
            ' unchanged.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mpl = " & Math.Round((Mpl / 100), 2) & " KN.m" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mrd = Mpl / ya1" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mrd = " & Math.Round((Mrd / 100), 2) & " KN.m" & Environment.NewLine

            ' The summary repeats the same values as the full trace without the formula lines.
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda = " & Math.Round(lambda, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda P = " & Math.Round(lambdap, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Viga Curta" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mpl = " & Math.Round((Mpl / 100), 2) & " KN.m" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mrd = " & Math.Round((Mrd / 100), 2) & " KN.m" & Environment.NewLine

        ElseIf lambdap < lambda And lambda <= lambdar Then
            ' This is a linear interpolation between Mpl at lambdap and Mr at lambdar, scaled by
            ' Cb / ya1 and capped at Mpl / ya1. Halfway between the two limits it gives
            ' (Cb / ya1) * (Mpl + Mr) / 2, or the cap if that is smaller. This
            ' branch is entered only when lambdar > lambdap, so the denominator is never zero
            ' here.
            Mrd = Math.Min((Cb / ya1) * (Mpl - ((Mpl - Mr) * ((lambda - lambdap) / (lambdar - lambdap)))), Mpl / ya1)
            ' Because the Math.Min cap uses Mpl / ya1, a large Cb can never push Mrd above the
            ' short-beam result.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda = Lb / Ry" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda = " & Math.Round(lambda, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda P = 1.76 * (E / Fy)^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda P = " & Math.Round(lambdap, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "J = 1 / 3 * (2 * bf * tf^3 + h * tw^3)" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "J = " & Math.Round(J, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Beta = ((0.7 * Fy) * W) / (E * J)" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            ' Beta is printed to eight places because it is usually far below 0.01 and would
            ' otherwise appear as 0.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Beta = " & Math.Round(Beta, 8) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cw = (I * (d - tf^2)) / 4" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cw = " & Math.Round(Cw, 2) & " cm6" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda R = ((1.38 * (I * J)^1/2) / (R * J * Beta)) * (1 + (1 + (27 * Cw * Beta^2)^1/2) / Iy)^1/2))" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda R = " & Math.Round(lambdar, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda P < Lambda e Lambda <= Lambda R então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Viga Intermediaria" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mpl = Z * Fy" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mpl = " & Math.Round((Mpl / 100), 2) & " KN.m" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mr = (Fy - 0.3 * Fy) * W" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mr = " & Math.Round((Mr / 100), 2) & " KN.m" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mrd = (Cb / ya1) * (Mpl - (Mpl - Mr) * ((Lambda - Lambda P) / (Lambda R - Lambda P)))" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            ' The printed Mrd is the value after the Mpl / ya1 cap has been applied, although the
            ' formula line above shows only the interpolation.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mrd = " & Math.Round((Mrd / 100), 2) & " KN.m" & Environment.NewLine


            ' The summary lists the torsion and warping quantities too, so it matches the order of
            ' the full trace.
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda = " & Math.Round(lambda, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda P = " & Math.Round(lambdap, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "J = " & Math.Round(J, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Beta = " & Math.Round(Beta, 8) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Cw = " & Math.Round(Cw, 2) & " cm6" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda R = " & Math.Round(lambdar, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Viga Intermediaria" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mpl = " & Math.Round((Mpl / 100), 2) & " KN.m" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mr = " & Math.Round((Mr / 100), 2) & " KN.m" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mrd = " & Math.Round((Mrd / 100), 2) & " KN.m" & Environment.NewLine

        ElseIf lambda > lambdar Then
            ' Unlike the middle branch, a long beam has no Mpl cap, so Mrd here rises or falls
            ' directly with Cb through Mrk.
            Mrd = Mrk / ya1
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda = Lb / Ry" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda = " & Math.Round(lambda, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda P = 1.76 * (E / Fy)^1/2" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda P = " & Math.Round(lambdap, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "J = 1 / 3 * (2 * bf * tf^3 + h * tw^3)" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "J = " & Math.Round(J, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Beta = ((0.7 * Fy) * W) / (E * J)" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Beta = " & Math.Round(Beta, 8) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cw = (I * (d - tf^2)) / 4" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Cw = " & Math.Round(Cw, 2) & " cm6" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda R = ((1.38 * (I * J)^1/2) / (Ry * J * Beta)) * (1 + (1 + (27 * Cw * Beta^2)^1/2) / Iy)^1/2))" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Lambda R = " & Math.Round(lambdar, 2) & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Se Lambda > Lambda R então:" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Viga Longa" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mcr = ((Cb * PI^2 * E * I) / Lb^2 * Math.Sqrt((Cw / I) * (1 + 0.039 * (J * Lb^2) / Cw))" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            ' Mrk is shown under the label Mcr, and both names refer to the same value.
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mcr = " & Math.Round((Mrk / 100), 2) & " KN.m" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mrd = Mcr / ya1" & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & Environment.NewLine
            RichTextBox_CALCULOS.Text = RichTextBox_CALCULOS.Text & "Mrd = " & Math.Round((Mrd / 100), 2) & " KN.m" & Environment.NewLine


            ' The summary for the long-beam case includes Mcr, so the reader can compare it with
            ' Mrd, which equals Mcr divided by ya1.
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda = " & Math.Round(lambda, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda P = " & Math.Round(lambdap, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "J = " & Math.Round(J, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Beta = " & Math.Round(Beta, 8) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Cw = " & Math.Round(Cw, 2) & " cm6" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Lambda R = " & Math.Round(lambdar, 2) & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Viga Longa" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mcr = " & Math.Round((Mrk / 100), 2) & " KN.m" & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & Environment.NewLine
            Form_RESUMO.RichTextBox_CALCULOS.Text = Form_RESUMO.RichTextBox_CALCULOS.Text & "Mrd = " & Math.Round((Mrd / 100), 2) & " KN.m" & Environment.NewLine
        End If

        ' The result is the design moment for whichever branch ran, or 0 when none ran. The text
        ' boxes already hold the matching trace by the time the caller receives it.
        Return (Mrd)

    End Function


End Class
