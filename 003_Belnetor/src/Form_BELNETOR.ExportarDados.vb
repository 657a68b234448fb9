' Exports the form's profile members and the inputs of whichever design tab is showing into a
' spreadsheet, all from one menu click handler. The handler writes every cell first, then asks for
' a file name, and saves only after that, so the sheet is filled whether or not the user goes on
' to save. Every call goes through Object references, so names such as Range, Value and SaveAs are
' resolved at run time, and a misspelled member fails only when the click runs. The application
' object is quit once the save step ends, whatever its outcome.
Option Explicit On

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one new workbook through late-bound COM automation: profile data in rows 1-18, the
    ''' load combination in row 20, then the inputs of the selected design tab from row 21 down.
    ''' CreateObject finds the Excel.Application class by its ProgId: here the stand-in in
    ''' stubs/Excel.vb, which saves the cells as plain text.
    ''' </summary>
    Private Sub ExportarDadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportarDadosToolStripMenuItem.Click

        ' All three names are declared As Object, so each member call below is late-bound and
        ' looked up at run time; the compiler checks none of the Range, Value or SaveAs uses.
        Dim oExcel, oWorkBook, oWorkSheet As Object
        oExcel = CreateObject("Excel.Application")
        oWorkBook = oExcel.Workbooks.Add
        ' Worksheets is indexed from 1 in the Excel object model, so this takes the first sheet of
        ' the new workbook.
        oWorkSheet = oWorkBook.Worksheets(1)

        oWorkSheet.Range("A1").Value = "Dados Perfil"

        oWorkSheet.Range("A2").Value = "Tipo"
        oWorkSheet.Range("A3").Value = "Nome"
        oWorkSheet.Range("A4").Value = "Massa"
        oWorkSheet.Range("A5").Value = "Ag (cm2)"
        oWorkSheet.Range("A6").Value = "d (cm)"
        oWorkSheet.Range("A7").Value = "bf (cm)"
        oWorkSheet.Range("A8").Value = "tw (cm)"
        oWorkSheet.Range("A9").Value = "h (cm)"
        oWorkSheet.Range("A10").Value = "Ix (cm4)"
        oWorkSheet.Range("A11").Value = "Wx (cm3)"
        oWorkSheet.Range("A12").Value = "Zx (cm3)"
        oWorkSheet.Range("A13").Value = "Rx (cm)"
        oWorkSheet.Range("A14").Value = "Iy (cm4)"
        oWorkSheet.Range("A15").Value = "Wy (cm3)"
        oWorkSheet.Range("A16").Value = "Zy (cm3)"
        oWorkSheet.Range("A17").Value = "Ry (cm)"
        oWorkSheet.Range("A18").Value = "Rmin (cm)"

        ' Column C starts at row 17, beside the last two A labels, so Xg and Yg share rows with Ry
        ' and Rmin. This leaves row 19 empty and row 20 free for the load combination.
        oWorkSheet.Range("C17").Value = "Xg (cm)"
        oWorkSheet.Range("C18").Value = "Yg (cm)"

        ' Column B holds the values for the labels in column A on the same row, and column D
        ' those for column C, so a row added or moved here must also be added or moved there.
        oWorkSheet.Range("B2").Value = Me.Tipo
        oWorkSheet.Range("B3").Value = Me.Nome
        oWorkSheet.Range("B4").Value = Me.Massa
        oWorkSheet.Range("B5").Value = Me.Ag
        oWorkSheet.Range("B6").Value = Me.d
        oWorkSheet.Range("B7").Value = Me.bf
        oWorkSheet.Range("B8").Value = Me.tw
        oWorkSheet.Range("B9").Value = Me.h
        oWorkSheet.Range("B10").Value = Me.Ix
        oWorkSheet.Range("B11").Value = Me.Wx
        oWorkSheet.Range("B12").Value = Me.Zx
        oWorkSheet.Range("B13").Value = Me.Rx
        oWorkSheet.Range("B14").Value = Me.Iy
        oWorkSheet.Range("B15").Value = Me.Wy
        oWorkSheet.Range("B16").Value = Me.Zy
        oWorkSheet.Range("B17").Value = Me.Ry
        oWorkSheet.Range("B18").Value = Me.Rmin

        oWorkSheet.Range("D17").Value = Me.Xg
        oWorkSheet.Range("D18").Value = Me.Yg

        ' Row 20 is written for every tab, and each tab block below starts at row 21, so the tab
        ' inputs always sit directly under the combination.
        oWorkSheet.Range("A20").Value = "Combinação de Ações"
        ' SelectedItem puts the list's item object itself into the cell rather than its index, so
        ' the cell shows whatever value that item carries.
        oWorkSheet.Range("B20").Value = Me.ListBox_TIPO_ACOES.SelectedItem

        ' The five blocks are separate If statements rather than ElseIf, but a TabControl has one
        ' SelectedTab, so at most one runs. They all reuse rows from 21 down, ending at rows 30,
        ' 24, 33, 34 and 34 for TIRANTE, ESCORA, TRELICA, VIGA and PILAR. With any other tab
        ' selected, the sheet ends at row 20.
        If Me.TabControl.SelectedTab Is Me.TabPage_TIRANTE Then

            oWorkSheet.Range("A21").Value = "Tensão (Cts)"
            ' ListBox_COEFICIENTE_TENSAO is read here and again in the TabPage_TRELICA block, so
            ' both tabs export the selection of the same control.
            oWorkSheet.Range("B21").Value = Me.ListBox_COEFICIENTE_TENSAO.SelectedItem
            oWorkSheet.Range("A22").Value = "Nsd (KN)"
            ' Text-box inputs go out as their raw Text strings, without parsing, so blank or
            ' non-numeric entries land in the cell exactly as typed. The profile rows above come
            ' from form members instead.
            oWorkSheet.Range("B22").Value = Me.TextBox_TIRANTE_CARGA_TRACAO.Text
            oWorkSheet.Range("A23").Value = "Npx"
            oWorkSheet.Range("B23").Value = Me.TextBox_TIRANTE_NPX.Text
            oWorkSheet.Range("A24").Value = "Npy"
            oWorkSheet.Range("B24").Value = Me.TextBox_TIRANTE_NPY.Text

            oWorkSheet.Range("A25").Value = "Dpx (cm)"
            oWorkSheet.Range("B25").Value = Me.TextBox_TIRANTE_DPX.Text
            oWorkSheet.Range("A26").Value = "Dpy (cm)"
            oWorkSheet.Range("B26").Value = Me.TextBox_TIRANTE_DPY.Text

            oWorkSheet.Range("A27").Value = "Dpb (cm)"
            oWorkSheet.Range("B27").Value = Me.TextBox_TIRANTE_DPB.Text
            oWorkSheet.Range("A28").Value = "Dparafuso (mm)"
            oWorkSheet.Range("B28").Value = Me.TextBox_TIRANTE_D_PARAFUSO.Text
            oWorkSheet.Range("A29").Value = "Fy (KN/cm2)"
            oWorkSheet.Range("B29").Value = Me.TextBox_TIRANTE_FY.Text
            oWorkSheet.Range("A30").Value = "Fu (kN/cm2)"
            oWorkSheet.Range("B30").Value = Me.TextBox_TIRANTE_FU.Text

        End If


        If Me.TabControl.SelectedTab Is Me.TabPage_ESCORA Then

            ' This block has no coefficient row, so Nsd takes row 21, where the other tabs put
            ' their first input. It is the shortest block and ends at row 24.
            oWorkSheet.Range("A21").Value = "Nsd (KN)"
            oWorkSheet.Range("B21").Value = Me.TextBox_ESCORA_CARGA_COMPRESSAO.Text
            oWorkSheet.Range("A22").Value = "L"
            oWorkSheet.Range("B22").Value = Me.TextBox_ESCORA_L.Text
            oWorkSheet.Range("A23").Value = "E (KN/cm2)"
            oWorkSheet.Range("B23").Value = Me.TextBox_ESCORA_E.Text
            oWorkSheet.Range("A24").Value = "Fy (KN/cm2)"
            oWorkSheet.Range("B24").Value = Me.TextBox_ESCORA_FY.Text


        End If

        If Me.TabControl.SelectedTab Is Me.TabPage_TRELICA Then

            ' This block writes thirteen rows, 21 to 33, the most of any text-driven block, with
            ' separate Nsd Tração and Nsd Compressão rows.
            oWorkSheet.Range("A21").Value = "Tensão (Cts)"
            oWorkSheet.Range("B21").Value = Me.ListBox_COEFICIENTE_TENSAO.SelectedItem
            oWorkSheet.Range("A22").Value = "Nsd Tração (KN)"
            oWorkSheet.Range("B22").Value = Me.TextBox_TRELICA_CARGA_TRACAO.Text
            oWorkSheet.Range("A23").Value = "Nsd Compressão (KN)"
            oWorkSheet.Range("B23").Value = Me.TextBox_TRELICA_CARGA_COMPRESSAO.Text
            oWorkSheet.Range("A24").Value = "Npx"
            oWorkSheet.Range("B24").Value = Me.TextBox_TRELICA_NPX.Text
            oWorkSheet.Range("A25").Value = "Npy"
            oWorkSheet.Range("B25").Value = Me.TextBox_TRELICA_NPY.Text

            oWorkSheet.Range("A26").Value = "Dpx (cm)"
            oWorkSheet.Range("B26").Value = Me.TextBox_TRELICA_DPX.Text
            oWorkSheet.Range("A27").Value = "Dpy (cm)"
            oWorkSheet.Range("B27").Value = Me.TextBox_TRELICA_DPY.Text

            oWorkSheet.Range("A28").Value = "Dpb (cm)"
            oWorkSheet.Range("B28").Value = Me.TextBox_TRELICA_DPB.Text

            oWorkSheet.Range("A29").Value = "Dparafuso (mm)"
            oWorkSheet.Range("B29").Value = Me.TextBox_TRELICA_D_PARAFUSO.Text
            oWorkSheet.Range("A30").Value = "L"
            oWorkSheet.Range("B30").Value = Me.TextBox_TRELICA_L.Text
            oWorkSheet.Range("A31").Value = "E (KN/cm2)"
            oWorkSheet.Range("B31").Value = Me.TextBox_TRELICA_E.Text
            oWorkSheet.Range("A32").Value = "Fy (KN/cm2)"
            oWorkSheet.Range("B32").Value = Me.TextBox_TRELICA_FY.Text
            oWorkSheet.Range("A33").Value = "Fu (kN/cm2)"
            oWorkSheet.Range("B33").Value = Me.TextBox_TRELICA_FU.Text

        End If

        If Me.TabControl.SelectedTab Is Me.TabPage_VIGA Then

            oWorkSheet.Range("A21").Value = "Lb"
            oWorkSheet.Range("B21").Value = Me.TextBox_VIGA_LB.Text
            oWorkSheet.Range("A22").Value = "Fy (KN/cm2)"
            oWorkSheet.Range("B22").Value = Me.TextBox_VIGA_FY.Text
            oWorkSheet.Range("A23").Value = "Fu (kN/cm2)"
            oWorkSheet.Range("B23").Value = Me.TextBox_VIGA_FU.Text
            oWorkSheet.Range("A24").Value = "E (KN/cm2)"
            oWorkSheet.Range("B24").Value = Me.TextBox_VIGA_E.Text

            oWorkSheet.Range("A25").Value = "Com Conteção Lateral"
            ' Checked is a Boolean, so this cell receives True or False rather than user-typed
            ' text.
            oWorkSheet.Range("B25").Value = Me.CheckBox_VIGA_CONTENCAO_LATERAL.Checked

            oWorkSheet.Range("A26").Value = "Ma (kN.m)"
            ' Each moment member is divided by 100 before writing, so a stored 2500 appears as 25
            ' under the kN.m label. Vsd_VIGA and Deslocamento_Limite below are written without
            ' scaling.
            oWorkSheet.Range("B26").Value = Me.Ma / 100
            oWorkSheet.Range("A27").Value = "Mb (kN.m)"
            oWorkSheet.Range("B27").Value = Me.Mb / 100
            oWorkSheet.Range("A28").Value = "Mc (kN.m)"
            oWorkSheet.Range("B28").Value = Me.Mc / 100
            oWorkSheet.Range("A29").Value = "Mmax (kN.m)"
            oWorkSheet.Range("B29").Value = Me.Mmax / 100

            oWorkSheet.Range("A30").Value = "Msd (kN.m)"
            oWorkSheet.Range("B30").Value = Me.Msd_VIGA / 100

            oWorkSheet.Range("A31").Value = "Vsd (kN)"
            oWorkSheet.Range("B31").Value = Me.Vsd_VIGA

            oWorkSheet.Range("A32").Value = "Deslocamento Limite (cm)"
            oWorkSheet.Range("B32").Value = Me.Deslocamento_Limite
            oWorkSheet.Range("A33").Value = "Tipo de Viga"
            ' Both selections are exported as the selected item objects, the same way as the
            ' combination in row 20.
            oWorkSheet.Range("B33").Value = Me.ComboBox_VIGA_DESLOCAMENTO_LIMITE.SelectedItem
            oWorkSheet.Range("A34").Value = "Enrijecedores"
            oWorkSheet.Range("B34").Value = Me.ListBox_VIGA_ENRIJECEDORES.SelectedItem

        End If

        If Me.TabControl.SelectedTab Is Me.TabPage_PILAR Then

            oWorkSheet.Range("A21").Value = "Lb"
            oWorkSheet.Range("B21").Value = Me.TextBox_PILAR_LB.Text
            oWorkSheet.Range("A22").Value = "Fy (KN/cm2)"
            oWorkSheet.Range("B22").Value = Me.TextBox_PILAR_FY.Text
            oWorkSheet.Range("A23").Value = "Fu (kN/cm2)"
            oWorkSheet.Range("B23").Value = Me.TextBox_PILAR_FU.Text
            oWorkSheet.Range("A24").Value = "E (KN/cm2)"
            oWorkSheet.Range("B24").Value = Me.TextBox_PILAR_E.Text

            oWorkSheet.Range("A25").Value = "Com Conteção Lateral"
            oWorkSheet.Range("B25").Value = Me.CheckBox_PILAR_CONTENCAO_LATERAL.Checked


            oWorkSheet.Range("A26").Value = "Nsd Compressão (KN)"
            ' Nsd_Compressao is written as stored, while the four moments below are divided by 100
            ' as in the TabPage_VIGA block; for example, a stored 1500 becomes 15.
            oWorkSheet.Range("B26").Value = Me.Nsd_Compressao

            oWorkSheet.Range("A27").Value = "Msdx Sup (kN.m)"
            oWorkSheet.Range("B27").Value = Me.Msdx_Sup / 100
            oWorkSheet.Range("A28").Value = "Msdy Sup (kN.m)"
            oWorkSheet.Range("B28").Value = Me.Msdy_Sup / 100


            oWorkSheet.Range("A29").Value = "Msdx Inf (kN.m)"
            oWorkSheet.Range("B29").Value = Me.Msdx_Inf / 100
            oWorkSheet.Range("A30").Value = "Msdy Inf (kN.m)"
            oWorkSheet.Range("B30").Value = Me.Msdy_Inf / 100

            oWorkSheet.Range("A31").Value = "Kx"
            ' Kx, Lx, Ky and Ly come from form members rather than text boxes and are written
            ' without scaling.
            oWorkSheet.Range("B31").Value = Me.Kx
            oWorkSheet.Range("A32").Value = "Lx"
            oWorkSheet.Range("B32").Value = Me.Lx
            oWorkSheet.Range("A33").Value = "Ky"
            oWorkSheet.Range("B33").Value = Me.Ky
            oWorkSheet.Range("A34").Value = "Ly"
            oWorkSheet.Range("B34").Value = Me.Ly

        End If

        ' The dialog appears only after the sheet is fully written, so cancelling discards the
        ' finished cells but still reaches the Finally block.
        Dim oSaveFileDialog1 As New System.Windows.Forms.SaveFileDialog
        oSaveFileDialog1.DefaultExt = "*.xlsx"
        oSaveFileDialog1.Filter = "Excel Arquivos|*.xlsx"

        Try
            ' The plain And evaluates both sides. Saving needs an OK result and a FileName of at
            ' least one character, so Cancel skips SaveAs.
            If oSaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK _
                        And oSaveFileDialog1.FileName.Length > 0 Then
                ' SaveAs receives the full path chosen in the dialog; the Filter only limits which
                ' files the dialog lists.
                oWorkBook.SaveAs(oSaveFileDialog1.FileName)
            End If
        Finally
            ' Finally runs Quit whether SaveAs succeeds, throws or is skipped. An exception from
            ' SaveAs still propagates out of the handler after Quit has run.
            oExcel.Quit()
        End Try

    End Sub

End Class
