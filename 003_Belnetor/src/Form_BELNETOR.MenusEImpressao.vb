' Handles the main form's results log, profile picture, printing and menu actions. Choosing a
' profile type in any of the five tab combos stores it in the shared Tipo field, runs filtering
' and the picture update, and appends a step (1) entry to RichTextBox_CALCULOS.
' SUB_Mostra_Valores_Textbox then appends step (2) from the shared section fields. The print
' routines page through that same log, the save commands write it to disk and the clear commands
' empty it. The preset menu items fill the shared fields and input boxes with fixed sample
' profiles, so a calculation can be run without typing.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Belnetor.RichTextBoxPrintCtrl

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

#Region "VAR"

#End Region

#Region "RichTextBoxPrintCtrl"
#End Region

#Region "Salvar Valores na TextBox"
    ''' <summary>
    ''' Appends the step (2) block from the shared section fields, so it must run only after those
    ''' fields hold the chosen profile. Each += reads the whole Text and writes it back. Numbers are
    ''' joined with &amp;, which formats them with the current culture, so Massa 50.4 shows as
    ''' "50,4" under a comma-decimal culture.
    ''' </summary>
    Public Sub SUB_Mostra_Valores_Textbox()
        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "(2) Escolha o Nome do Perfil: " + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Tipo: " + Tipo + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Nome: " + Nome + Environment.NewLine
        ' + binds tighter than &, so the unit and the newline are joined first and then added
        ' after the label and number; the resulting line is the same either way.
        RichTextBox_CALCULOS.Text += "Massa: " & Massa & " Kg/m" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Área: " & Ag & " cm²" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "d: " & d & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "bf: " & bf & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "tw: " & tw & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "tf: " & tf & " cm" + Environment.NewLine
        ' h is shown only for the U and I-family types named here. For "Cantoneira Abas Iguais"
        ' the field keeps its value but is not printed, so Tirante2's computed h of 8.3 never
        ' appears.
        If Tipo = "Perfil U" Or Tipo = "Perfil I" Or Tipo = "Perfil W Tipo I" Or Tipo = "Perfil W Tipo HP" Or _
            Tipo = "Perfil W Tipo H" Or Tipo = "Custom Perfil I Soldado" Or Tipo = "Perfil CS" Or Tipo = "Perfil CVS" Or _
            Tipo = "Perfil VS" Or Tipo = "Custom Perfil I Laminado" Then
            RichTextBox_CALCULOS.Text += "h: " & h & " cm" + Environment.NewLine
        End If
        RichTextBox_CALCULOS.Text += "Ix: " & Ix & " cm4" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Wx: " & Wx & " cm3" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Zx: " & Zx & " cm3" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "rx: " & Rx & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Iy: " & Iy & " cm4" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Wy: " & Wy & " cm3" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Zy: " & Zy & " cm3" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "ry: " & Ry & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "rmin: " & Rmin & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "rmax: " & Rmax & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Xg: " & Xg & " cm" + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Yg: " & Yg & " cm" + Environment.NewLine
    End Sub
#End Region

#Region "Funções e Subs"
    Public Sub FUN_Picture(ByRef Tipo As String)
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
        If Tipo = "Custom Perfil I Laminado" Then
            PictureBox_PERFIL.Image = My.Resources.Perfil_I
        End If
    End Sub
#End Region

#Region "ComboBox"

    ''' <summary>
    ''' All five combo handlers share one shape: store the text in Tipo, which later steps read,
    ''' then run FUN_Filtra_Tipo and FUN_Picture with it, then log step (1). WinForms raises this
    ''' event only when the index actually changes, so reselecting the current item does nothing.
    ''' </summary>
    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedIndexChanged
        Tipo = (ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.Text)
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "(1) Escolha o Tipo de Perfil: " + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Tipo: " + Tipo + Environment.NewLine
    End Sub

    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedIndexChanged
        Tipo = (ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Text)
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "(1) Escolha o Tipo de Perfil: " + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Tipo: " + Tipo + Environment.NewLine

        ' Only the welded custom type opens the custom-profile form here; the rolled custom type
        ' is treated as an ordinary type in this tab.
        If (ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.Text = "Custom Perfil I Soldado") Then
            Form_PERFIL_CUSTOM.Show()
        End If
    End Sub

    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_VIGA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.SelectedIndexChanged
        Tipo = (ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text)
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "(1) Escolha o Tipo de Perfil: " + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Tipo: " + Tipo + Environment.NewLine

        ' Both custom types open the custom-profile form for beams. The tie-rod and truss handlers
        ' never open it.
        If ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text = "Custom Perfil I Soldado" Or ComboBox_ESCOLHA_TIPO_PERFIL_VIGA.Text = "Custom Perfil I Laminado" Then
            Form_PERFIL_CUSTOM.Show()
        End If
    End Sub

    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.SelectedIndexChanged
        Tipo = (ComboBox_ESCOLHA_TIPO_PERFIL_TRELICA.Text)
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "(1) Escolha o Tipo de Perfil: " + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Tipo: " + Tipo + Environment.NewLine
    End Sub

    Public Sub ComboBox_ESCOLHA_TIPO_PERFIL_PILAR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.SelectedIndexChanged
        Tipo = (ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text)
        FUN_Filtra_Tipo(Tipo)
        FUN_Picture(Tipo)

        RichTextBox_CALCULOS.Text += Environment.NewLine
        RichTextBox_CALCULOS.Text += "(1) Escolha o Tipo de Perfil: " + Environment.NewLine
        RichTextBox_CALCULOS.Text += "Tipo: " + Tipo + Environment.NewLine

        If ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text = "Custom Perfil I Soldado" Or ComboBox_ESCOLHA_TIPO_PERFIL_PILAR.Text = "Custom Perfil I Laminado" Then
            Form_PERFIL_CUSTOM.Show()
        End If
    End Sub

#End Region

#Region "PrintDocument1"

    ''' <summary>
    ''' Preview and print each raise BeginPrint. Resetting the position here lets a print that
    ''' follows a preview start from the first character instead of from the end.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The imported Print extension receives the start character, the end character and the
        ' page event. Its return value is kept as the start of the next page. With a
        ' 5000-character log whose first page ends at 2100, HasMorePages is True and the next page
        ' begins at 2100. An empty log gives 0 < 0, which is false, so one page ends the job.
        checkPrint = RichTextBox_CALCULOS.Print(checkPrint, RichTextBox_CALCULOS.TextLength, e)
        If checkPrint < RichTextBox_CALCULOS.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
#End Region

#Region "MenuStrip"

#Region "ARQUIVO"

    Public Sub ConfigurarPáginaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarPáginaToolStripMenuItem.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Public Sub VisualizaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisualizaçãoToolStripMenuItem.Click
        ' Mono's preview and print dialogs replace the document's PrintController and leave it replaced: give it back.
        Dim Controlador = PrintDocument1.PrintController
        ' ShowDialog blocks until the preview closes, so the saved controller is put back only
        ' after the preview has finished with it.
        PrintPreviewDialog1.ShowDialog()
        PrintDocument1.PrintController = Controlador
    End Sub

    Public Sub ImpressãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpressãoToolStripMenuItem.Click
        ' Uses the same controller save and restore as the preview, and the restore runs whether
        ' the dialog was accepted or cancelled.
        Dim Controlador = PrintDocument1.PrintController
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            PrintDocument1.Print()
        End If
        PrintDocument1.PrintController = Controlador
    End Sub

#End Region

#Region "CÁLCULOS"

    Public Sub CálculadoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CálculadoraToolStripMenuItem.Click
        ' Shell starts the program at this fixed path and returns without waiting for it to close.
        Shell("C:\Windows\system32\calc.exe")

    End Sub

#End Region

#Region "Sair e Salvar"
    Public Sub FecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FecharToolStripMenuItem.Click
        Me.Close()
    End Sub

    Public Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click
        Dim SV As New SaveFileDialog()
        ' The log is written as plain UTF-8 text, accents kept, whatever the extension. Rich formatting is not kept.
        SV.DefaultExt = "*.doc"
        SV.Filter = "Doc Arquivos|*.doc"
        ' And evaluates both sides, so FileName is read even after Cancel. The length test keeps
        ' an empty name from reaching the write.
        If SV.ShowDialog = DialogResult.OK _
        And SV.FileName.Length > 0 Then
            ' False means overwrite: an existing file at that path is replaced, not appended to.
            My.Computer.FileSystem.WriteAllText(SV.FileName, RichTextBox_CALCULOS.Text, False)
        End If
    End Sub
#End Region

#Region "Limpar"
    Public Sub LimparToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimparToolStripMenuItem.Click
        ' Clearing the log also empties what the next print, preview or save will use.
        RichTextBox_CALCULOS.Text = ""
    End Sub
#End Region

#Region "Help"
    Public Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' Shows a fixed credits text in an exclamation-style box; nothing in it depends on the
        ' form's state.
        MsgBox("Verificação de Resistência de Elementos de Estrutura Metálica" + vbCrLf + _
               "Programa: Belnetor" + vbCrLf + _
               "Versão: 1.0.0" + vbCrLf + _
               "Data Ultima Atualização: Outubro/2013" + vbCrLf + vbCrLf + _
               "Professor Orientador:" + vbCrLf + _
               "Eng. Pedro A. Souza" + vbCrLf + vbCrLf + _
               "Autores:" + vbCrLf + _
               "Ana Costa Lima" + vbCrLf + _
               "Bruno Alves Teixeira" + vbCrLf + _
               "Carla Mendes Rocha" + vbCrLf + vbCrLf + _
               "Banca:" + vbCrLf + _
               "Daniel Ferreira Castro" + vbCrLf + _
               "Eduarda Nunes Prado", MsgBoxStyle.Exclamation, "About")
    End Sub
#End Region

#Region "FUROS"

    Public Sub FolgaDiametroFuroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolgaDiametroFuroToolStripMenuItem.Click
        ' Show opens the clearance form without blocking, so the main form stays usable while it
        ' is open.
        Form_FOLGA.Show()
    End Sub

#End Region

#End Region

#Region "BOTÕES PRINCIPAIS"

#Region "Button_CALCULOS_SALVAR Click"
    ''' <summary>
    ''' Writes the log through the control's own plain-text export instead of WriteAllText, which
    ''' drops formatting. It uses the same file-name check as the menu save.
    ''' </summary>
    Public Sub Button_CALCULOS_SALVAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim SV As New SaveFileDialog()
        SV.DefaultExt = "*.doc"
        SV.Filter = "Doc Arquivos|*.doc"
        If SV.ShowDialog = DialogResult.OK _
        And SV.FileName.Length > 0 Then
            RichTextBox_CALCULOS.SaveFile(SV.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub
#End Region

#Region "Button_CALCULOS_LIMPAR Click"
    ''' <summary>
    ''' Performs the same reset as the Limpar menu item.
    ''' </summary>
    Public Sub Button_CALCULOS_LIMPAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox_CALCULOS.Text = ""
    End Sub
#End Region

#End Region

#Region "ToolStripMenu Testando Tamanhos"

    ''' <summary>
    ''' Each preset follows one order. It switches the tab and selects the combo type, which logs
    ''' step (1) and sets the picture if the index changes. It then assigns the section fields, logs
    ''' them with SUB_Mostra_Valores_Textbox, and finally picks the actions and steel and fills the
    ''' inputs. The log call must follow the field assignments because it reads them.
    ''' </summary>
    Public Sub Tirante1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tirante1ToolStripMenuItem.Click
        ' TIRANTE Tirante 1 
        TabControl.SelectedTab = TabPage_TIRANTE

        ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedItem = "Perfil U"

        ' Tipo is also assigned directly, so it holds the preset type even when the combo already
        ' showed it and no change event fired.
        Tipo = "Perfil U"
        Nome = "381x50,4"
        Massa = 50.4
        Ag = 64.2
        d = 38.1
        bf = 64.2
        tw = 1.02
        tf = 1.65
        ' Depth minus both flanges: 38.1 − 2 × 1.65 = 34.8 cm.
        h = (d - 2 * tf)
        Ix = 13100
        Wx = 688
        Zx = 0
        Rx = 14.3
        Iy = 338
        Wy = 51
        Zy = 0
        Ry = 2.3
        Rmin = 2.29
        Rmax = 14.28
        Xg = 2
        Yg = 0

        SUB_Mostra_Valores_Textbox()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"
        ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"

        ' Numbers are converted to text with the current culture, so 7.5 below appears as "7,5"
        ' under a comma-decimal culture.
        TextBox_TIRANTE_CARGA_TRACAO.Text = 1000
        TextBox_TIRANTE_NPX.Text = 2
        TextBox_TIRANTE_NPY.Text = 4

        TextBox_TIRANTE_DPX.Text = 7.5
        TextBox_TIRANTE_DPY.Text = 8.5
        TextBox_TIRANTE_DPB.Text = 7.5
        TextBox_TIRANTE_D_PARAFUSO.Text = 22
    End Sub

    Public Sub Tirante2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tirante2ToolStripMenuItem.Click
        ' TIRANTE Tirante 2 
        TabControl.SelectedTab = TabPage_TIRANTE

        ' Selecting the angle type runs FUN_Picture with it, which loads the
        ' Cantoneira_Abas_Iguais drawing.
        ComboBox_ESCOLHA_TIPO_PERFIL_TIRANTE.SelectedItem = "Cantoneira Abas Iguais"

        Tipo = "Cantoneira Abas Iguais"
        Nome = "102x102x14,6"
        Massa = 14.6
        Ag = 18.45
        d = 10.2
        bf = 10.2
        tw = 0.95
        tf = 0.95
        ' 10.2 − 2 × 0.95 = 8.3 cm. The value is computed but never printed, because angle types
        ' are left out of the h line.
        h = (d - 2 * tf)
        Ix = 183.1
        Wx = 25.1
        Zx = 0
        Rx = 3.15
        Iy = 183.1
        Wy = 25.1
        Zy = 0
        Ry = 3.15
        Rmin = 2
        Rmax = 3.96
        Xg = 2.9
        Yg = 2.9

        SUB_Mostra_Valores_Textbox()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"
        ListBox_COEFICIENTE_TENSAO.SelectedItem = "Uniforme"

        TextBox_TIRANTE_CARGA_TRACAO.Text = 200
        TextBox_TIRANTE_NPX.Text = 3
        TextBox_TIRANTE_NPY.Text = 1

        TextBox_TIRANTE_DPX.Text = 3.5
        TextBox_TIRANTE_DPY.Text = 0
        TextBox_TIRANTE_DPB.Text = 3.5
        TextBox_TIRANTE_D_PARAFUSO.Text = 16
    End Sub

    ''' <summary>
    ''' "Perfil W Tipo HP" does not open the custom-profile form. The change handler logs step (1)
    ''' before this preset logs step (2).
    ''' </summary>
    Public Sub Escora1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Escora1ToolStripMenuItem.Click

        ' ESCORA
        TabControl.SelectedTab = TabPage_ESCORA
        ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Perfil W Tipo HP"

        Tipo = "Perfil W Tipo HP"
        Nome = "310x93"
        Massa = 93
        Ag = 119.2
        d = 30.3
        bf = 30.8
        tw = 1.31
        tf = 1.31
        ' 30.3 − 2 × 1.31 = 27.68 cm.
        h = d - 2 * tf
        Ix = 19682
        Wx = 1299.1
        Zx = 1450.3
        Rx = 12.85
        Iy = 6387
        Wy = 414.7
        Zy = 635.5
        Ry = 7.32
        Rmin = 7.32
        Rmax = 12.85
        Xg = 0
        Yg = 0

        SUB_Mostra_Valores_Textbox()

        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ' This preset leaves ListBox_COEFICIENTE_TENSAO untouched, so whatever was selected before
        ' stays in effect.
        ComboBox_TIPO_ACO.SelectedItem = "G-35"

        TextBox_ESCORA_CARGA_COMPRESSAO.Text = 1918
        TextBox_ESCORA_E.Text = 20000
        TextBox_ESCORA_L.Text = 500
    End Sub

    ''' <summary>
    ''' "Perfil CVS" is not a custom type, so selecting it in this preset does not open the
    ''' custom-profile form.
    ''' </summary>
    Public Sub Escora2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Escora2ToolStripMenuItem.Click

        ' ESCORA
        TabControl.SelectedTab = TabPage_ESCORA
        ' The handler raised here sets Tipo and the picture from the combo text, the same type
        ' that is assigned again on the next line.
        ComboBox_ESCOLHA_TIPO_PERFIL_ESCORA.SelectedItem = "Perfil CVS"

        Tipo = "Perfil CVS"
        Nome = "300x47,5"
        Massa = 47.5
        Ag = 60
        d = 30
        bf = 20
        tw = 0.8
        tf = 0.95
        ' 30 − 2 × 0.95 = 28.1 cm.
        h = d - 2 * tf
        Ix = 9499
        Wx = 633
        Zx = 710
        Rx = 12.5
        Iy = 1268
        Wy = 127
        Zy = 194.5
        Ry = 4.58
        Rmin = 4.59
        Rmax = 12.5
        Xg = 0
        Yg = 0

        SUB_Mostra_Valores_Textbox()


        ListBox_TIPO_ACOES.SelectedItem = "Normais"
        ComboBox_TIPO_ACO.SelectedItem = "MR250"

        TextBox_ESCORA_CARGA_COMPRESSAO.Text = 400
        TextBox_ESCORA_E.Text = 20000
        TextBox_ESCORA_L.Text = 600
    End Sub

#End Region

End Class
