Imports Commons.DateAndTimeValues
Imports Commons.Mathematics
Imports Commons.NumAndLetters

Imports Ferramentas_Mathematics_e_Graficos.Calculo
Imports Ferramentas_Mathematics_e_Graficos.Graficos

Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    Private Sub ImportarDadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportarDadosToolStripMenuItem.Click
        Dim IMPORTAR_DADOS As New OpenFileDialog()
        IMPORTAR_DADOS.DefaultExt = "*.xlsx"
        ' Only .xlsx files are listed in the dialog.
        IMPORTAR_DADOS.Filter = "Excel Arquivos|*.xlsx"

        If IMPORTAR_DADOS.ShowDialog() = Windows.Forms.DialogResult.OK And IMPORTAR_DADOS.FileName.Length > 0 Then
            ' Reads back what Exportar Dados wrote, through the same late-bound automation.
            Dim oExcel, oWorkSheet As Object
            oExcel = CreateObject("Excel.Application")
            oWorkSheet = oExcel.Workbooks.Open(IMPORTAR_DADOS.FileName).Worksheets(1)

            ' Rows 2 to 18 hold the section: the first word of each label in column A is the name
            ' of the field that takes the value in column B, such as Ag for "Ag (cm2)". Xg and Yg
            ' stand beside Ry and Rmin, in columns C and D of rows 17 and 18.
            For Linha As Integer = 2 To 18
                CallByName(Me, Split(oWorkSheet.Range("A" & Linha).Value, " ")(0), CallType.Let, oWorkSheet.Range("B" & Linha).Value)
            Next
            For Linha As Integer = 17 To 18
                CallByName(Me, Split(oWorkSheet.Range("C" & Linha).Value, " ")(0), CallType.Let, oWorkSheet.Range("D" & Linha).Value)
            Next
            SUB_Mostra_Valores_Textbox()
            ' Row 20 holds the load combination.
            ListBox_TIPO_ACOES.SelectedItem = oWorkSheet.Range("B20").Value

            oExcel.Quit()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked, so a programmatic check shows this warning
    ''' too.
    ''' </summary>
    Private Sub CheckBox_VIGA_CONTENCAO_LATERAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_VIGA_CONTENCAO_LATERAL.CheckedChanged
        ' Only checking warns; unchecking is silent.
        If Me.CheckBox_VIGA_CONTENCAO_LATERAL.Checked = True Then
            MsgBox("Não será verificado a flambagem lateral com torção - FLT")
        End If
    End Sub

    ''' <summary>
    ''' Same warning as the beam checkbox; both bracing options skip the lateral-torsional buckling
    ''' check.
    ''' </summary>
    Private Sub CheckBox_PILAR_CONTENCAO_LATERAL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_PILAR_CONTENCAO_LATERAL.CheckedChanged
        If Me.CheckBox_PILAR_CONTENCAO_LATERAL.Checked = True Then
            MsgBox("Não será verificado a flambagem lateral com torção - FLT")
        End If
    End Sub

End Class
