''' <summary>
''' Collects a column's compressive load and four design moments (x and y, top and bottom) from text
''' boxes and checks that each is numeric. It passes them to Form_BELNETOR's fields and calculation
''' log, then closes. Moments are stored multiplied by 100 while the log shows them as typed, so
''' Form_BELNETOR receives scaled moments but an unscaled Nsd.
''' </summary>
Public Class Form_CARREGAMENTO_PILAR
    'Carga
    Public Nsd_Compressao As Double
    ''' <summary>
    ''' Each moment field holds 100 times the value typed in KN.m; for example, 12.5 entered becomes
    ''' 1250.
    ''' </summary>
    Public Msdx_Sup As Double
    Public Msdy_Sup As Double
    Public Msdx_Inf As Double
    Public Msdy_Inf As Double

    ''' <summary>
    ''' Each invalid box shows its own message, so one click can show several. Nothing is stored or
    ''' closed unless all five values pass the combined check below.
    ''' </summary>
    Public Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Verifica se os valores de Compressao, Mdsx Superior,Msdx Inferion, Msdy Superior e Msdy Inferior foram preenchidos corretamente
        If Not IsNumeric(TextBox_PILAR_CARGA_COMPRESSAO.Text) Then
            MsgBox("Entrar com a Carga de Compressão (KN)")
        End If
        If Not IsNumeric(TextBox_PILAR_Msdx_Sup.Text) Then
            MsgBox("Entra Com o Msdx Superior (KN.m)")
        End If
        If Not IsNumeric(TextBox_PILAR_Msdy_Sup.Text) Then
            MsgBox("Entra Com o Msdy Superior (KN.m)")
        End If
        If Not IsNumeric(TextBox_PILAR_Msdx_Inf.Text) Then
            MsgBox("Entra Com o Msdx Inferior (KN.m)")
        End If
        If Not IsNumeric(TextBox_PILAR_Msdy_Inf.Text) Then
            MsgBox("Entra Com o Msdy Inferior (KN.m)")
        End If

        If IsNumeric(TextBox_PILAR_CARGA_COMPRESSAO.Text) And _
            IsNumeric(TextBox_PILAR_Msdx_Sup.Text) And _
            IsNumeric(TextBox_PILAR_Msdy_Sup.Text) And _
            IsNumeric(TextBox_PILAR_Msdx_Inf.Text) And _
            IsNumeric(TextBox_PILAR_Msdy_Inf.Text) Then

            ' Nsd is copied without scaling, through implicit conversion of the text to Double.
            Nsd_Compressao = TextBox_PILAR_CARGA_COMPRESSAO.Text
            Msdx_Sup = CDbl(TextBox_PILAR_Msdx_Sup.Text) * 100
            Msdy_Sup = CDbl(TextBox_PILAR_Msdy_Sup.Text) * 100
            Msdx_Inf = CDbl(TextBox_PILAR_Msdx_Inf.Text) * 100
            Msdy_Inf = CDbl(TextBox_PILAR_Msdy_Inf.Text) * 100

            ' These assignments go to Form_BELNETOR's default instance.
            Form_BELNETOR.Nsd_Compressao = Nsd_Compressao
            Form_BELNETOR.Msdx_Sup = Msdx_Sup
            Form_BELNETOR.Msdy_Sup = Msdy_Sup
            Form_BELNETOR.Msdx_Inf = Msdx_Inf
            Form_BELNETOR.Msdy_Inf = Msdy_Inf

            'REASENADOR
            Form_BELNETOR.RichTextBox_CALCULOS.Text += Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text += "Nsd = " & Nsd_Compressao & " KN" & Environment.NewLine
            ' Dividing by 100 undoes the scaling, so the log shows the value as entered; for
            ' example, 1250 is printed as 12.5.
            Form_BELNETOR.RichTextBox_CALCULOS.Text += "Msdx Superior = " & Msdx_Sup / 100 & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text += "Msdy Superior = " & Msdy_Sup / 100 & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text += "Msdx Inferior = " & Msdx_Inf / 100 & " KN.m" & Environment.NewLine
            Form_BELNETOR.RichTextBox_CALCULOS.Text += "Msdy Inferior = " & Msdy_Inf / 100 & " KN.m" & Environment.NewLine

            ' The form closes only after a fully valid entry, so the user can correct any rejected
            ' value.
            Me.Close()
        End If


    End Sub
End Class
