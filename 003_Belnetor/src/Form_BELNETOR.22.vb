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
