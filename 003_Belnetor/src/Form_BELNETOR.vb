' Declares the controls and the shared numeric and text state of a Windows Forms window derived
' from System.Windows.Forms.Form. It is one part of a Partial class, and the compiler merges all
' parts into a single type, so every field here is visible to code in the other parts. The control
' fields are Friend WithEvents, so any Handles clause in the class follows whichever instance a
' field currently holds. The Public fields have no initializers, so each one starts at its type's
' default value until some code assigns it. No method is declared in this part, so it imposes no
' order of calls by itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_BELNETOR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because every control field is WithEvents, assigning a new control to one of these fields
    ''' moves handlers bound with Handles from the old object to the new one. Setting a field to
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_NRDY_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_MRDY_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_MRDX_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_MSDY_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_MSDX_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_NRDX_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_VIGA_CISALHAMENTO_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_VIGA_CISALHAMENTO_VALIDACAO_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_PILAR_KXKY6 As System.Windows.Forms.Button
    Friend WithEvents Button_PILAR_KXKY5 As System.Windows.Forms.Button
    Friend WithEvents Button_PILAR_KXKY4 As System.Windows.Forms.Button
    Friend WithEvents Button_PILAR_KXKY3 As System.Windows.Forms.Button
    Friend WithEvents Button_PILAR_KXKY2 As System.Windows.Forms.Button
    Friend WithEvents Button_PILAR_KXKY1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_LY As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_LX As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_PILAR_K_RECOMENDADO As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PILAR_K_TEORICO As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' PrintDocument1 raises BeginPrint, PrintPage and EndPrint when printing runs. The print,
    ''' preview and page setup dialogs on the next lines act on whichever PrintDocument their
    ''' Document property refers to, so each one needs that property set before it is shown.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' PrintPreviewDialog renders pages by running its document's print events, so any state those
    ''' events change is changed by a preview as well as by real printing.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' A FileSystemWatcher raises Changed, Created, Deleted or Renamed only while
    ''' EnableRaisingEvents is True and Path names an existing folder. Those events arrive on a
    ''' worker thread unless SynchronizingObject is set to a control such as this form.
    ''' </summary>
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents RichTextBox_CALCULOS As Belnetor.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigurarPáginaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualizaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpressãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CálculadoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolgaDiametroFuroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportarDadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportarDadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiranteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tirante1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tirante2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Escora1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Escora2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrelicaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Trelica1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Trelica2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VigaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Viga1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Viga2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PilarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pilar1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pilar2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip

    'DECLARACAO DE VARIAVEIS COMUNS
    Public folga As Double
    ''' <summary>
    ''' With no initializers, Tipo and Nome start as Nothing and every Double in this block starts
    ''' at 0.0. Reading a member of an unassigned string throws NullReferenceException. Dividing by
    ''' an unassigned Double gives Infinity or NaN instead of an error, because Double arithmetic
    ''' does not throw: for example, 5.0 / 0.0 is Infinity and 0.0 / 0.0 is NaN, and either value
    ''' then spreads silently through later sums.
    ''' </summary>
    Public Tipo As String
    Public Nome As String
    Public Massa As Double
    Public Ag As Double
    Public h As Double
    Public d As Double
    Public bf As Double
    Public tw As Double
    Public tf As Double
    Public Ix As Double
    Public Wx As Double
    Public Zx As Double
    Public Rx As Double
    Public Iy As Double
    Public Wy As Double
    Public Zy As Double
    Public Ry As Double
    Public Rmin As Double
    Public Rmax As Double
    Public Xg As Double
    Public Yg As Double
    Public ya1 As Double
    Public ya2 As Double

    ''' <summary>
    ''' Cts is Public like its neighbours, so any form or module holding a reference to this form
    ''' can overwrite it between calculation steps.
    ''' </summary>
    Public Cts As Double

    Public Kx As Double 'Coeficiente de flambagem elastica em torno do eixo principal de inercia x (simples ou combinado (viga)
    Public Ky As Double 'Coeficiente de flambagem elastica em torno do eixo principal de inercia y (simples ou combinado (viga)
    Public K As Double 'Coeficiente de flambagem elastica simples

    ''' <summary>
    ''' Lx and Lx_Lim, and likewise Ly and Ly_Lim, are independent fields. Nothing here keeps a
    ''' value within its limit, so any such rule has to be checked explicitly wherever the values
    ''' are set or compared.
    ''' </summary>
    Public Lx As Double 'Comprimento de flambagem em torno do eixo principal de inercia x
    Public Lx_Lim As Double
    Public Ly As Double 'Comprimento de flambagem em torno do eixo principal de inercia y
    Public Ly_Lim As Double

    ''' <summary>
    ''' Deslocamento_Maximo and Deslocamento_Limite further down are likewise unrelated storage, and
    ''' both stay at 0.0 until assigned. A comparison made before both are set therefore sees two
    ''' equal values.
    ''' </summary>
    Public Deslocamento_Maximo As Double
    Public Mmax As Double
    Public Ma As Double
    Public Mb As Double
    Public Mc As Double
    ''' <summary>
    ''' Msd_VIGA and Vsd_VIGA are held separately from the column values Msdx and Msdy below, so
    ''' changing one set does not touch the other.
    ''' </summary>
    Public Msd_VIGA As Double
    Public Vsd_VIGA As Double

    Public Deslocamento_Limite As Double

    ''' <summary>
    ''' Each axis keeps two separate moment fields, one ending in _Sup and one ending in _Inf. Code
    ''' that needs the larger magnitude must compare the pair itself, for example taking
    ''' Math.Max(Math.Abs(Msdx_Sup), Math.Abs(Msdx_Inf)).
    ''' </summary>
    Public Nsd_Compressao As Double
    Public Msdx_Sup As Double
    Public Msdy_Sup As Double
    Public Msdx_Inf As Double
    Public Msdy_Inf As Double

    ''' <summary>
    ''' checkPrint is Private, so only Form_BELNETOR's own members, in any of its partial parts, can
    ''' read or change it. It starts at 0 for each new form instance and keeps its value between
    ''' calls until that code resets it.
    ''' </summary>
    Private checkPrint As Integer

End Class
