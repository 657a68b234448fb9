' Event handlers of the main form turn user selections into design values and keep a running text
' log of them in RichTextBox_CALCULOS. Choosing a profile type in any tab's combo filters the
' profile table through the table adapter and swaps the profile picture. Clicking a grid row
' header copies that row's twenty cells into form fields and then prints them. The steel grade,
' load combination and stress coefficient selections set Fy/Fu, ya1/ya2 and Cts, which are written
' to text boxes and the log. Switching tabs re-applies the filter and picture for that tab's combo
' and restarts the log, so the sections numbered (1) to (5) build up, in whatever order the user
' picks them, only until the next tab change.
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbParameterCollection
Imports System.Data.ConnectionState

Partial Public Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

#Region "Combobox - Tipo de Aço"
    Public Sub ComboBox_TIPO_ACO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_TIPO_ACO.SelectedIndexChanged
        ' Fy and Fu are locals that start at 0, so a grade text that matches none of the branches
        ' below leaves every target box showing 0.
        Dim Fy, Fu As Double
        Dim Tipo_Aco As String
        Tipo_Aco = ComboBox_TIPO_ACO.Text.ToString

        ' Appends rather than replaces, so each new grade choice adds another section (4) to the
        ' log instead of overwriting the earlier one.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(4) Tipo de Aço: " & Tipo_Aco & Environment.NewLine

        ' Grades are matched by exact, case-sensitive text; for example "MR250" yields Fy 25 and
        ' Fu 40, while "mr250" or a trailing space falls through to the zero values.
        If Tipo_Aco = "MR250" Then
            Fy = 25
            Fu = 40
        ElseIf Tipo_Aco = "AR350" Then
            Fy = 35
            Fu = 45
        ElseIf Tipo_Aco = "AR415" Then
            Fy = 41.5
            Fu = 52
        ElseIf Tipo_Aco = "AR350-COR" Then
            Fy = 35
            Fu = 48.5
        ElseIf Tipo_Aco = "CG-26" Then
            Fy = 25.5
            Fu = 41
        ElseIf Tipo_Aco = "CG-28" Then
            Fy = 27.5
            Fu = 44
        ElseIf Tipo_Aco = "CF-26" Then
            Fy = 26
            Fu = 40
        ElseIf Tipo_Aco = "CF-28" Then
            Fy = 28
            Fu = 44
        ElseIf Tipo_Aco = "CF-30" Then
            Fy = 30
            Fu = 49
        ElseIf Tipo_Aco = "G-30" Then
            Fy = 30
            Fu = 41.5
        ElseIf Tipo_Aco = "G-35" Then
            Fy = 34.5
            Fu = 45
        ElseIf Tipo_Aco = "G-42" Then
            Fy = 41.5
            Fu = 52
        ElseIf Tipo_Aco = "G-45" Then
            Fy = 45
            Fu = 55
        ElseIf Tipo_Aco = "F-32/Q-32" Then
            Fy = 31
            Fu = 41
        ElseIf Tipo_Aco = "F-35/Q-35" Then
            Fy = 34
            Fu = 45
        ElseIf Tipo_Aco = "Q-40" Then
            Fy = 38
            Fu = 48
        ElseIf Tipo_Aco = "Q-45" Then
            Fy = 45
            Fu = 55
        ElseIf Tipo_Aco = "CGR 400" Then
            Fy = 25
            Fu = 38
        ElseIf Tipo_Aco = "CGR 500" Or Tipo_Aco = "CGR 500A" Then
            Fy = 37
            Fu = 49
        ElseIf Tipo_Aco = "CFR 400" Then
            Fy = 25
            Fu = 38
        ElseIf Tipo_Aco = "CFR 500" Then
            Fy = 31
            Fu = 45
        End If

        ' Assigning a Double to Text relies on implicit conversion, so the shown decimal separator
        ' follows the current culture, for example 41.5 may appear as "41,5".
        TextBox_TIRANTE_FY.Text = Fy
        TextBox_ESCORA_FY.Text = Fy
        TextBox_TRELICA_FY.Text = Fy
        TextBox_PILAR_FY.Text = Fy
        TextBox_VIGA_FY.Text = Fy

        ' Fu is copied to the tirante, trelica, pilar and viga boxes; Fy above also reaches the
        ' escora box.
        TextBox_TIRANTE_FU.Text = Fu
        TextBox_TRELICA_FU.Text = Fu
        TextBox_PILAR_FU.Text = Fu
        TextBox_VIGA_FU.Text = Fu

    End Sub

#End Region

#Region "TabControl"

    ''' <summary>
    ''' Each tab branch below is independent, but only the tab that is selected matches, so exactly
    ''' one runs per change, or none for a tab not listed.
    ''' </summary>
    Public Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged

        If TabControl.SelectedTab Is TabPage_TIRANTE Then
            ' Uses the combo that belongs to the newly shown tab, so the grid filter and picture
            ' follow that tab's last chosen type rather than the shared Tipo field.
            FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Text)
            FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Text)
            ' Assignment, not append: the log is cleared and restarted with this tab's heading,
            ' discarding entries from the previous tab.
            RichTextBox_CALCULOS.Text = "Verificação de Resistência do Tirante" & Environment.NewLine
            ' The stress coefficient list is shown only on the tirante and trelica tabs and hidden
            ' on the others.
            Label_COEFICIENTE_TENSAO.Visible = True
            ListBox_COEFICIENTE_TENSAO.Visible = True
        End If

        If TabControl.SelectedTab Is TabPage_ESCORA Then
            FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Text)
            FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Text)
            RichTextBox_CALCULOS.Text = "Verificação de Resistência do Escora" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = False
            ListBox_COEFICIENTE_TENSAO.Visible = False
        End If

        If TabControl.SelectedTab Is TabPage_VIGA Then
            FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text)
            FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text)
            RichTextBox_CALCULOS.Text = "Verificação de Resistência do Viga" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = False
            ListBox_COEFICIENTE_TENSAO.Visible = False
        End If

        If TabControl.SelectedTab Is TabPage_TRELICA Then
            FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Text)
            FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Text)
            RichTextBox_CALCULOS.Text = "Verificação de Resistência do Trelica" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = True
            ListBox_COEFICIENTE_TENSAO.Visible = True
        End If

        If TabControl.SelectedTab Is TabPage_PILAR Then
            FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text)
            FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text)
            RichTextBox_CALCULOS.Text = "Verificação de Resistência do Pilar" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = False
            ListBox_COEFICIENTE_TENSAO.Visible = False
        End If

    End Sub


#End Region

#Region "Listbox - Tipo de Ações"

    Public Sub ListBox_TIPO_ACOES_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_TIPO_ACOES.SelectedIndexChanged


        Dim Tipo_Acoes As String
        Tipo_Acoes = ListBox_TIPO_ACOES.Text.ToString

        ' "Normais" and "Especiais" give the same pair, 1.1 and 1.35; "Excepcionais" gives 1 and
        ' 1.15.
        If Tipo_Acoes = "Normais" Then
            ya1 = 1.1
            ya2 = 1.35
        ElseIf Tipo_Acoes = "Especiais" Then
            ya1 = 1.1
            ya2 = 1.35
        ElseIf Tipo_Acoes = "Excepcionais" Then
            ya1 = 1
            ya2 = 1.15
        End If

        ' Any other text, including empty when nothing is selected, skips every branch, so ya1 and
        ' ya2 keep whatever values they held before and those are what get shown.
        TextBox_Ya1.Text = ya1
        TextBox_Ya2.Text = ya2

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(3) Combinação de Ações: " & Tipo_Acoes & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ya1: " & ya1 & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ya2: " & ya2 & Environment.NewLine

    End Sub


#End Region


#Region "Listbox - Coeficiente de Tensão"

    Public Sub ListBox_COEFICIENTE_TENSAO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_COEFICIENTE_TENSAO.SelectedIndexChanged

        Dim Carga As String
        Carga = ListBox_COEFICIENTE_TENSAO.Text.ToString

        ' Only the exact text "Não Uniforme" gives 0.5; every other value, including an empty
        ' selection, gives Cts = 1.
        If Carga = "Não Uniforme" Then
            Cts = 0.5
        Else
            Cts = 1
        End If

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(5) Tensão (Cts): " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Carga: " & Carga & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cts: " & Cts & Environment.NewLine

    End Sub

#End Region

#Region "DataGridView - Perfis"

    Public Sub DataGridView_PERIS_RowHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_PERFIS.RowHeaderMouseClick

        ' Order matters: the first call copies the selected row into the shared fields and the
        ' second only prints those fields, so swapping them would log the previous profile.
        SUB_Pega_Valores_Tabela()

        SUB_Mostra_Valores_Textbox()


    End Sub

#End Region

#Region "Função Filtro Tabela Perfis"
    Public Sub FUN_Filtra_Tipo(ByRef Tipo As String)

        Try
            ' Any exception from the adapter call is caught and ignored, so callers carry on to
            ' FUN_Picture and the user gets no message.
            Me.PerfisTableAdapter.Filtra_Tipo(Me.PerfilDataSet.Perfis, Tipo)
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Sub-rotina - Pega Valores da Tabela"
    Public Sub SUB_Pega_Valores_Tabela()

        ' Fields are filled only when a row is selected; with no selection they keep the previous
        ' profile's values, which the L_lim blocks below still use.
        If DataGridView_PERFIS.SelectedRows.Count <> 0 Then

            ' Cells are read by position 0 to 19, so the grid's column order must match these
            ' assignments; a cell whose Value is Nothing would throw on ToString.
            Tipo = DataGridView_PERFIS.SelectedRows(0).Cells(0).Value.ToString
            Nome = DataGridView_PERFIS.SelectedRows(0).Cells(1).Value.ToString
            Massa = DataGridView_PERFIS.SelectedRows(0).Cells(2).Value.ToString
            Ag = DataGridView_PERFIS.SelectedRows(0).Cells(3).Value.ToString
            d = DataGridView_PERFIS.SelectedRows(0).Cells(4).Value.ToString
            bf = DataGridView_PERFIS.SelectedRows(0).Cells(5).Value.ToString
            tw = DataGridView_PERFIS.SelectedRows(0).Cells(6).Value.ToString
            tf = DataGridView_PERFIS.SelectedRows(0).Cells(7).Value.ToString
            Ix = DataGridView_PERFIS.SelectedRows(0).Cells(8).Value.ToString
            Wx = DataGridView_PERFIS.SelectedRows(0).Cells(9).Value.ToString
            Zx = DataGridView_PERFIS.SelectedRows(0).Cells(10).Value.ToString
            Rx = DataGridView_PERFIS.SelectedRows(0).Cells(11).Value.ToString
            Iy = DataGridView_PERFIS.SelectedRows(0).Cells(12).Value.ToString
            Wy = DataGridView_PERFIS.SelectedRows(0).Cells(13).Value.ToString
            Zy = DataGridView_PERFIS.SelectedRows(0).Cells(14).Value.ToString
            Ry = DataGridView_PERFIS.SelectedRows(0).Cells(15).Value.ToString
            Rmin = DataGridView_PERFIS.SelectedRows(0).Cells(16).Value.ToString
            Rmax = DataGridView_PERFIS.SelectedRows(0).Cells(17).Value.ToString
            Xg = DataGridView_PERFIS.SelectedRows(0).Cells(18).Value.ToString
            Yg = DataGridView_PERFIS.SelectedRows(0).Cells(19).Value.ToString


            ' h is the clear web height between flanges, derived only for these I, U, W and welded
            ' types; for example d = 20 and tf = 1 give h = 20 - 2 × 1 = 18. Other types keep the
            ' previous h.
            If Tipo = "Perfil U" Or Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
                h = Math.Round(d - (2 * tf), 2)
            End If

        End If

        If TabControl.SelectedTab Is TabPage_ESCORA Then
            Dim L_lim As Double
            ' L_lim is 200 times Rmin, the division by 1 leaving it unchanged; for example Rmin
            ' 2.5 gives 500, shown rounded to two decimals.
            L_lim = 200 * Rmin / 1
            Label_ESCORA_L_LIM_RESULTADO.Text = Math.Round(L_lim, 2)
        End If

        ' Same limit as the escora tab, written to the trelica tab's label; on other tabs no limit
        ' is shown.
        If TabControl.SelectedTab Is TabPage_TRELICA Then
            Dim L_lim As Double
            L_lim = 200 * Rmin / 1
            Label_TRELICA_L_LIM_RESULTADO.Text = Math.Round(L_lim, 2)
        End If

    End Sub

#End Region

#Region "Sub-rotina - Mostra Valores no Textbox e no RichTexbox_CALCULOS"
    Public Sub SUB_Mostra_Valores_Textbox()

        ' Appends section (2) with the values stored by SUB_Pega_Valores_Tabela, so every row
        ' click adds a new block to the log.
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(2) Escolha o Nome do Perfil: " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Tipo: " & Tipo & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Nome: " & Nome & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Massa: " & Massa & " Kg/m" & Environment.NewLine
        ' ChrW(&HB2) is the superscript two character, giving the unit cm².
        RichTextBox_CALCULOS.Text &= "Área: " & Ag & " cm" & ChrW(&HB2) & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "d: " & d & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "bf: " & bf & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "tw: " & tw & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "tf: " & tf & " cm" & Environment.NewLine

        ' Same type list as in SUB_Pega_Valores_Tabela, so h is printed only for the types where
        ' it was computed.
        If Tipo = "Perfil U" Or Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
            RichTextBox_CALCULOS.Text &= "h: " & h & " cm" & Environment.NewLine
        End If

        RichTextBox_CALCULOS.Text &= "Ix: " & Ix & " cm4" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Wx: " & Wx & " cm3" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Zx: " & Zx & " cm3" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "rx: " & Rx & " cm" & Environment.NewLine

        RichTextBox_CALCULOS.Text &= "Iy: " & Iy & " cm4" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Wy: " & Wy & " cm3" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Zy: " & Zy & " cm3" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "ry: " & Ry & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "rmin: " & Rmin & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "rmax: " & Rmax & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Xg: " & Xg & " cm" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Yg: " & Yg & " cm" & Environment.NewLine


    End Sub
#End Region

#Region "Função Picture"
    Public Sub FUN_Picture(ByRef Tipo As String)

        ' The checks are separate Ifs over exact names; at most one matches, and an unknown type
        ' leaves the current image in place.
        If Tipo = "Cantoneira Abas Iguais" Then
            PictureBox_PERFIL.Image = My.Resources.Cantoneira_Abas_Iguais
        End If

        If Tipo = "Perfil CS" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_CS
        End If

        If Tipo = "Perfil CVS" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_CVS
        End If

        If Tipo = "Perfil I" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_I
        End If

        If Tipo = "Perfil U" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_U
        End If

        If Tipo = "Perfil VS" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_VS
        End If

        If Tipo = "Perfil W Tipo I" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_W_I
        End If

        If Tipo = "Perfil W Tipo HP" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_W_HP
        End If

        If Tipo = "Perfil W Tipo H" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_W_H
        End If

        If Tipo = "Custom Perfil I Soldado" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_I
        End If

    End Sub

#End Region

#Region "Combobox - Tipo_Perfil_Tirante"

    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedIndexChanged

        ' Stores the chosen text in the shared Tipo field, which later also receives the row type
        ' in SUB_Pega_Valores_Tabela.
        Tipo = ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Text
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        'Codigo para Mostrar dados no richtextbox
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        ' Appends section (1), so repeated type changes add repeated entries until the next tab
        ' change clears the log.
        RichTextBox_CALCULOS.Text &= "(1) Escolha o Tipo de Perfil: " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Tipo: " & Tipo & Environment.NewLine

    End Sub

#End Region

#Region "Combobox - Tipo_Perfil_Escora"

    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedIndexChanged, ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.SelectedIndexChanged, ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedIndexChanged, ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedIndexChanged


        ' One handler serves the escora, trelica, viga and pilar combos, so the text is read from
        ' the sender instead of a named control.
        Tipo = CType(sender, ComboBox).Text
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        'Codigo para Mostrar dados no richtextbox
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(1) Escolha o Tipo de Perfil: " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Tipo: " & Tipo & Environment.NewLine

        ' This handler serves the truss, beam and column combos too; only the strut, beam and column
        ' combos list this type.
        If Tipo = "Custom Perfil I Soldado" Then
            ' Show opens Form_CUSTOM without blocking, so this handler returns at once and the
            ' main form stays usable.
            Form_CUSTOM.Show()
        End If

    End Sub

#End Region

End Class
