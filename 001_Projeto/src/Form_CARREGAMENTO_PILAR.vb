''' <summary>
''' Collects a column's compressive load and four design moments from text boxes, checks that they
''' are numeric, and hands them to Form_PRINCIPAL. On a valid click, the values are stored on this
''' form, copied into the main form's matching fields and echoed into its calculation log. The main
''' form's loading label is then marked OK and this form closes. Nothing is passed on unless all
''' five entries pass.
''' </summary>
Public Class Form_CARREGAMENTO_PILAR

    'VARIAVEIS
    Public Nsd_Compressao As Double
    Public Msdx_Sup, Msdy_Sup, Msdx_Inf, Msdy_Inf As Double

    Public Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'TEXTBOX NÃO PODEM SE USAR LETRAS      
        If IsNumeric(TextBox_PILAR_CARGA_COMPRESSAO.Text) = False Then MsgBox("Entrar com a Carga de Compressão (KN)")
        ' Each non-numeric box raises its own message, so one click can bring up several prompts
        ' in a row.
        If IsNumeric(TextBox_PILAR_Msdx_Sup.Text) = False Then MsgBox("Entra Com o Msdx Superior (KN.m)")
        If IsNumeric(TextBox_PILAR_Msdy_Sup.Text) = False Then MsgBox("Entra Com o Msdy Superior (KN.m)")
        If IsNumeric(TextBox_PILAR_Msdx_Inf.Text) = False Then MsgBox("Entra Com o Msdx Inferior (KN.m)")
        If IsNumeric(TextBox_PILAR_Msdy_Inf.Text) = False Then MsgBox("Entra Com o Msdy Inferior (KN.m)")

        ' All five boxes are tested again here, so any failure leaves the form open with nothing
        ' stored or sent to the main form.
        If IsNumeric(TextBox_PILAR_CARGA_COMPRESSAO.Text) = True And _
           IsNumeric(TextBox_PILAR_Msdx_Sup.Text) = True And _
           IsNumeric(TextBox_PILAR_Msdy_Sup.Text) = True And _
           IsNumeric(TextBox_PILAR_Msdx_Inf.Text) = True And _
           IsNumeric(TextBox_PILAR_Msdy_Inf.Text) = True Then

            Me.Nsd_Compressao = TextBox_PILAR_CARGA_COMPRESSAO.Text
            ' Moments are kept at 100 times the entered value, relying on implicit
            ' string-to-number conversion. For example, an entry of 12.5 is stored as 1250.
            Me.Msdx_Sup = TextBox_PILAR_Msdx_Sup.Text * 100
            Me.Msdy_Sup = TextBox_PILAR_Msdy_Sup.Text * 100
            Me.Msdx_Inf = TextBox_PILAR_Msdx_Inf.Text * 100
            Me.Msdy_Inf = TextBox_PILAR_Msdy_Inf.Text * 100

            Form_PRINCIPAL.Nsd_Compressao = Me.Nsd_Compressao
            Form_PRINCIPAL.Msdx_Sup = Me.Msdx_Sup
            Form_PRINCIPAL.Msdy_Sup = Me.Msdy_Sup
            Form_PRINCIPAL.Msdx_Inf = Me.Msdx_Inf
            Form_PRINCIPAL.Msdy_Inf = Me.Msdy_Inf

            'MOSTRAR RESULTADOS NO RICHTEXTBOX
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= "======================================================" & _
        System.Environment.NewLine
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= System.Environment.NewLine
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= "Nsd = " & Me.Nsd_Compressao & " KN" & _
                System.Environment.NewLine
            ' Dividing by 100 shows each moment as it was typed, so a stored 1250 is printed as
            ' 12.5.
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= "Msdx Superior = " & Me.Msdx_Sup / 100 & " KN.m" & _
                System.Environment.NewLine
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= "Msdy Superior = " & Me.Msdy_Sup / 100 & " KN.m" & _
                System.Environment.NewLine
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= "Msdx Inferior = " & Me.Msdx_Inf / 100 & " KN.m" & _
                System.Environment.NewLine
            Form_PRINCIPAL.RichTextBox_CALCULOS.Text &= "Msdy Inferior = " & Me.Msdy_Inf / 100 & " KN.m" & _
                System.Environment.NewLine


            Form_PRINCIPAL.Label_PILAR_CARREGAMENTO.Visible = True
            Form_PRINCIPAL.Label_PILAR_CARREGAMENTO.ForeColor = System.Drawing.Color.Blue
            Form_PRINCIPAL.Label_PILAR_CARREGAMENTO.Text = "OK"

            ' The form only closes on the valid path.
            Me.Close()

        End If


    End Sub
End Class
