' Handles the form's selection events for steel type, load combination, stress coefficient, column
' factors, tabs and the profile grid, and records each choice in RichTextBox_CALCULOS as numbered
' entries. Changing tabs filters the shared profile table by that tab's profile type and resets
' the calculation log, so entries written earlier are lost on every switch. A click on a grid row
' header copies that row's columns into form-level fields through SUB_Pega_Valores_Tabela before
' SUB_Mostra_Valores_Textbox displays them. Fields such as Kx, Ky, ya1, ya2 and Cts keep the last
' value chosen until another selection overwrites them.
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Array
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports System.Data.ConnectionState
Imports System.Windows.Forms
Imports System.Windows.Forms.Form
Imports System.Windows.Forms.Control
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

#Region "Declaração das Variáveis do DATAGRIDVIEW"
#End Region

#Region "PILAR"
    ''' <summary>
    ''' RadioButton4 to RadioButton6 share one Kx group and RadioButton7 to RadioButton12 share one
    ''' Ky group; each handler stores its button's caption text in Kx or Ky before calling PILAR_Kx
    ''' or PILAR_Ky.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' CheckedChanged also fires on the button being unchecked, so the test keeps the
        ' deselected button from overwriting the value and triggering a second call.
        If RadioButton4.Checked = True Then
            Kx = RadioButton4.Text
            Call PILAR_Kx()
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            Kx = RadioButton5.Text
            Call PILAR_Kx()
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            Kx = RadioButton6.Text
            Call PILAR_Kx()
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            Ky = RadioButton7.Text
            Call PILAR_Ky()
        End If
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            Ky = RadioButton8.Text
            Call PILAR_Ky()
        End If
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            Ky = RadioButton9.Text
            Call PILAR_Ky()
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            Ky = RadioButton10.Text
            Call PILAR_Ky()
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            Ky = RadioButton11.Text
            Call PILAR_Ky()
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            Ky = RadioButton12.Text
            Call PILAR_Ky()
        End If
    End Sub

#End Region

#Region "ARBITRA VALOR A FU E FY"
    ''' <summary>
    ''' Maps the chosen steel grade to Fy and Fu and copies them into the matching boxes on each
    ''' member tab, so changing the grade updates every tab at once.
    ''' </summary>
    Sub ComboBox_TIPO_ACO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_TIPO_ACO.SelectedIndexChanged
        Dim Texto As String
        ' Fy and Fu are locals that start at 0, so a text matching no grade below logs and writes
        ' 0 for both.
        Dim Fy As Double
        Dim Fu As Double
        Texto = ComboBox_TIPO_ACO.Text.ToString
        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(4) Tipo de Aço: " & Texto & Environment.NewLine
        ' The tests are independent and their strings never overlap, so at most one pair is
        ' assigned; for example "AR415" gives Fy 41.5 and Fu 52 KN/cm².
        If Texto = "MR250" Then Fy = 25 : Fu = 40
        If Texto = "AR350" Then Fy = 35 : Fu = 45
        If Texto = "AR415" Then Fy = 41.5 : Fu = 52
        If Texto = "AR350-COR" Then Fy = 35 : Fu = 48.5
        If Texto = "CG-26" Then Fy = 25.5 : Fu = 41
        If Texto = "CG-28" Then Fy = 27.5 : Fu = 44
        If Texto = "CF-26" Then Fy = 26 : Fu = 40
        If Texto = "CF-28" Then Fy = 28 : Fu = 44
        If Texto = "CF-30" Then Fy = 30 : Fu = 49
        If Texto = "G-30" Then Fy = 30 : Fu = 41.5
        If Texto = "G-35" Then Fy = 34.5 : Fu = 45
        If Texto = "G-42" Then Fy = 41.5 : Fu = 52
        If Texto = "G-45" Then Fy = 45 : Fu = 55
        If Texto = "F-32/Q-32" Then Fy = 31 : Fu = 41
        If Texto = "F-35/Q-35" Then Fy = 34 : Fu = 45
        If Texto = "Q-40" Then Fy = 38 : Fu = 48
        If Texto = "Q-45" Then Fy = 45 : Fu = 55
        If Texto = "CGR 400" Then Fy = 25 : Fu = 38
        If Texto = "CGR 500" Or Texto = "CGR 500A" Then Fy = 37 : Fu = 49
        If Texto = "CFR 400" Then Fy = 25 : Fu = 38
        If Texto = "CFR 500" Then Fy = 31 : Fu = 45

        RichTextBox_CALCULOS.Text &= "Fy: " & Fy & " KN/cm²" & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Fu: " & Fu & " KN/cm²" & Environment.NewLine

        ' The Double is turned into text implicitly using the current culture, so 41.5 may appear
        ' as "41,5" in the text boxes.
        TextBox_TIRANTE_FY.Text = Fy
        TextBox_ESCORA_FY.Text = Fy
        TextBox_TRELICA_FY.Text = Fy
        TextBox_PILAR_FY.Text = Fy
        TextBox_VIGA_FY.Text = Fy

        TextBox_TIRANTE_FU.Text = Fu
        TextBox_TRELICA_FU.Text = Fu
        TextBox_PILAR_FU.Text = Fu
        TextBox_VIGA_FU.Text = Fu
    End Sub
#End Region

#Region "TabControl"
    ''' <summary>
    ''' Each tab filters the shared grid by its own profile-type combo and shows that type's
    ''' picture. The Cts coefficient list is visible only on the Tirante and Treliça tabs.
    ''' </summary>
    Sub TabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        If TabControl.SelectedTab Is TabPage_INICIO Then
            ' Returning to the start tab only empties the log and leaves the grid filter
            ' unchanged.
            RichTextBox_CALCULOS.Text = ""
        End If

        If TabControl.SelectedTab Is TabPage_TIRANTE Then
            Call FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Text)
            Call FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Text)
            ' Assigning Text instead of appending starts a new log for the tab, which drops the
            ' numbered entries (3), (4) and (5) written by the other handlers.
            RichTextBox_CALCULOS.Text = "Verificação da Resistência do Tirante " & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = True
            ListBox_COEFICIENTE_TENSAO.Visible = True
        End If

        If TabControl.SelectedTab Is TabPage_ESCORA Then
            Call FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Text)
            Call FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Text)
            RichTextBox_CALCULOS.Text = "Verificação da Resistência da Escora" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = False
            ListBox_COEFICIENTE_TENSAO.Visible = False
        End If

        If TabControl.SelectedTab Is TabPage_VIGA Then
            Call FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text)
            Call FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text)
            RichTextBox_CALCULOS.Text = "Verificação da Resistência da Viga" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = False
            ListBox_COEFICIENTE_TENSAO.Visible = False
        End If

        If TabControl.SelectedTab Is TabPage_TRELICA Then
            Call FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Text)
            Call FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Text)
            RichTextBox_CALCULOS.Text = "Verificação da Resistência da Trelica" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = True
            ListBox_COEFICIENTE_TENSAO.Visible = True
        End If

        If TabControl.SelectedTab Is TabPage_PILAR Then
            Call FUN_Filtra_Tipo(ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text)
            Call FUN_Picture(ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text)
            RichTextBox_CALCULOS.Text = "Verificação da Resistência do Pilar" & Environment.NewLine
            Label_COEFICIENTE_TENSAO.Visible = False
            ListBox_COEFICIENTE_TENSAO.Visible = False
        End If
    End Sub
#End Region

#Region "TIPO DE AÇÕES"
    ''' <summary>
    ''' ya1 and ya2 are fields, so an unmatched class text keeps the pair chosen earlier instead of
    ''' resetting it. "Normais" and "Especiais" produce the same pair, 1.1 and 1.35.
    ''' </summary>
    Sub ListBox_TIPO_ACOES_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_TIPO_ACOES.SelectedIndexChanged
        Dim Classe As String
        Classe = ListBox_TIPO_ACOES.Text.ToString
        If Classe = "Normais" Then ya1 = 1.1 : ya2 = 1.35
        If Classe = "Especiais" Then ya1 = 1.1 : ya2 = 1.35
        If Classe = "Excepcionais" Then ya1 = 1 : ya2 = 1.15

        TextBox_Ya1.Text = ya1
        TextBox_Ya2.Text = ya2

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(3) Combinação de Ações: " & Classe & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ya1: " & ya1 & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Ya2: " & ya2 & Environment.NewLine
    End Sub
#End Region

#Region "CARGAS UNIFORME/NÃO UNIFORME"
    Sub ListBox_COEFICIENTE_TENSAO_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox_COEFICIENTE_TENSAO.SelectedIndexChanged
        Dim Tensao As String
        Tensao = ListBox_COEFICIENTE_TENSAO.Text.ToString

        ' Any other text, including an empty selection, yields Cts = 1.
        If Tensao = "Não Uniforme" Then Cts = 0.5 Else Cts = 1

        RichTextBox_CALCULOS.Text &= Environment.NewLine
        RichTextBox_CALCULOS.Text &= "(5) Tensão (Cts): " & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Carga: " & Tensao & Environment.NewLine
        RichTextBox_CALCULOS.Text &= "Cts: " & Cts & Environment.NewLine
    End Sub
#End Region

#Region "DataGridView_PERFIs - MouseClick"
    ''' <summary>
    ''' Reading the row must come first, because the display step shows the field values it sets.
    ''' </summary>
    Sub DataGridView_PERIS_RowHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_PERFIS.RowHeaderMouseClick
        Call SUB_Pega_Valores_Tabela()
        Call SUB_Mostra_Valores_Textbox()
    End Sub

    'Mono's DataGridView never raises RowHeaderMouseClick: there a click on a row header comes only as MouseClick
    Sub DataGridView_PERFIS_MouseClick(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles DataGridView_PERFIS.MouseClick
        ' The Mono.Runtime check keeps this from running on .NET, where RowHeaderMouseClick
        ' already fires and the row would be read twice. HitTest limits it to clicks landing on a
        ' row header.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso DataGridView_PERFIS.HitTest(e.X, e.Y).Type = DataGridViewHitTestType.RowHeader Then
            Call DataGridView_PERIS_RowHeaderMouseClick(sender, e)
        End If
    End Sub
#End Region

#Region "FUN_Filtra_Tipo"
    ''' <summary>
    ''' Any exception from the table adapter's filter query is caught and ignored, so the tab switch
    ''' goes on with whatever the dataset already holds.
    ''' </summary>
    Public Sub FUN_Filtra_Tipo(ByRef Tipo As String)
        Try
            Me.PerfisTableAdapter.Filtra_Tipo(Me.PerfilDataSet.Perfis, Tipo)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "SUB_Pega_Valores_Tabela"
    Public Sub SUB_Pega_Valores_Tabela()
        ' With no selected row, the fields keep the previous profile's values, and the limit
        ' labels below still use that earlier Rmin.
        If Not DataGridView_PERFIS.SelectedRows.Count = 0 Then
            ' Cells are read by position, so the grid's columns must stay in this order from 0 to
            ' 19. A DBNull cell becomes an empty string through ToString.
            Tipo = DataGridView_PERFIS.SelectedRows(0).Cells(0).Value.ToString()
            Nome = DataGridView_PERFIS.SelectedRows(0).Cells(1).Value.ToString()
            Massa = DataGridView_PERFIS.SelectedRows(0).Cells(2).Value.ToString()
            Ag = DataGridView_PERFIS.SelectedRows(0).Cells(3).Value.ToString()
            d = DataGridView_PERFIS.SelectedRows(0).Cells(4).Value.ToString()
            bf = DataGridView_PERFIS.SelectedRows(0).Cells(5).Value.ToString()
            tw = DataGridView_PERFIS.SelectedRows(0).Cells(6).Value.ToString()
            tf = DataGridView_PERFIS.SelectedRows(0).Cells(7).Value.ToString()
            Ix = DataGridView_PERFIS.SelectedRows(0).Cells(8).Value.ToString()
            Wx = DataGridView_PERFIS.SelectedRows(0).Cells(9).Value.ToString()
            Zx = DataGridView_PERFIS.SelectedRows(0).Cells(10).Value.ToString()
            Rx = DataGridView_PERFIS.SelectedRows(0).Cells(11).Value.ToString()
            Iy = DataGridView_PERFIS.SelectedRows(0).Cells(12).Value.ToString()
            Wy = DataGridView_PERFIS.SelectedRows(0).Cells(13).Value.ToString()
            Zy = DataGridView_PERFIS.SelectedRows(0).Cells(14).Value.ToString()
            Ry = DataGridView_PERFIS.SelectedRows(0).Cells(15).Value.ToString()
            Rmin = DataGridView_PERFIS.SelectedRows(0).Cells(16).Value.ToString()
            Rmax = DataGridView_PERFIS.SelectedRows(0).Cells(17).Value.ToString()
            Xg = DataGridView_PERFIS.SelectedRows(0).Cells(18).Value.ToString()
            Yg = DataGridView_PERFIS.SelectedRows(0).Cells(19).Value.ToString()

            ' For these I- and U-shaped types, h is d minus both flange thicknesses, rounded to
            ' two decimals; d = 20 and tf = 1.2 give 17.6. Any other type leaves h as it was
            ' before.
            If Tipo = "Perfil U" Or Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or Tipo = "Perfil VS" Then
                h = Math.Round(d - 2 * tf, 2)
            End If

        End If

#Region "ESCORA"
        If TabControl.SelectedTab Is TabPage_ESCORA Then
            ' The limit is 200 times Rmin, and dividing by 1 changes nothing; Rmin = 2.5 gives
            ' 500. It is written only when the Escora tab is active.
            Label_ESCORA_L_LIM_RESULTADO.Text = Math.Round(200 * Rmin / 1, 2)
        End If
#End Region

#Region "TRELICA"
        ' Same 200 × Rmin limit as on the Escora tab, shown on the Treliça tab's own result label.
        If TabControl.SelectedTab Is TabPage_TRELICA Then
            Label_TRELICA_L_LIM_RESULTADO.Text = Math.Round(200 * Rmin / 1, 2)
        End If
#End Region

    End Sub
#End Region
End Class
