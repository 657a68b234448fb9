' Part of the main Windows Forms window, declaring the designer-managed labels, button and check
' box that show PILAR and VIGA results, plus public fields other code shares. No methods appear
' here, so data moves only through these fields: code must assign them before any code reads them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_PRINCIPAL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container field for non-control components that designer-generated code may create for this
    ''' form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses, and Friend makes
    ''' them reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Label_PILAR_CARREGAMENTO As System.Windows.Forms.Label
    Friend WithEvents Button_PILAR_CARREGAMENTO As System.Windows.Forms.Button
    Friend WithEvents CheckBox_PILAR_CONTENCAO_LATERAL As System.Windows.Forms.CheckBox
    Friend WithEvents Label_VIGA_MOMENTO_VALIDACAO_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_VIGA_MOMENTO_RESISTENTE_RESULTADO As System.Windows.Forms.Label
    Friend WithEvents Label_VIGA_MOMENTO_VALIDACAO As System.Windows.Forms.Label
    Friend WithEvents Label_VIGA_MOMENTO_RESISTENTE As System.Windows.Forms.Label
    Friend WithEvents Label_PILAR_NRD_RESULTADO As System.Windows.Forms.Label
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

    'Declaração de variaveis modulos (Acesso das outras funções)
    Public Tipo As String
    ''' <summary>
    ''' These are plain public fields with no properties or checks, so any code holding the form can
    ''' overwrite them at any time. Each Double starts at 0 and each String at Nothing until
    ''' assigned.
    ''' </summary>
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
    Public Cts As Double
    Public Kx As Double
    Public Ky As Double
    Public K As Double
    Public Deslocamento_Maximo As Double
    Public Mmax As Double
    Public Ma As Double
    Public Mb As Double
    Public Mc As Double
    Public Deslocamento_Limite As Double
    Public Nsd_Compressao As Double
    ''' <summary>
    ''' The Sup and Inf moments for each axis are kept in four separate fields, so callers must read
    ''' the specific end and axis they need.
    ''' </summary>
    Public Msdx_Sup As Double
    Public Msdy_Sup As Double
    Public Msdx_Inf As Double
    Public Msdy_Inf As Double

End Class
