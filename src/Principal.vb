' Declares the designer-managed half of a Windows Forms form: the control fields, a constructor
' and the disposal logic. Every control field is declared WithEvents, so handlers bound with
' Handles clauses follow whatever instance is assigned to the field. The constructor must build
' the controls through InitializeComponent before any of these fields is used. Dispose releases
' the components container first and then lets the base Form release its own resources.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly. WithEvents means that
    ''' assigning a new control to the field detaches the Handles-bound handlers from the old
    ''' instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ValorPago As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnLimparFoto As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RadioButton is exclusive only with the buttons that share its parent container. That
    ''' parent is set where the controls are built, not by these declarations.
    ''' </summary>
    Friend WithEvents Original As System.Windows.Forms.RadioButton
    Friend WithEvents GroupValor As System.Windows.Forms.GroupBox
    Friend WithEvents Similar As System.Windows.Forms.RadioButton
    Friend WithEvents Reprogramado As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Lacrado As System.Windows.Forms.CheckBox
    Friend WithEvents Protetores As System.Windows.Forms.CheckBox
    Friend WithEvents CD As System.Windows.Forms.CheckBox
    Friend WithEvents Duster As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panfletos As System.Windows.Forms.CheckBox
    Friend WithEvents Berco As System.Windows.Forms.CheckBox
    Friend WithEvents Cartucho As System.Windows.Forms.CheckBox
    Friend WithEvents PAL As System.Windows.Forms.RadioButton
    Friend WithEvents JAP As System.Windows.Forms.RadioButton
    Friend WithEvents USA As System.Windows.Forms.RadioButton
    Friend WithEvents BRA As System.Windows.Forms.RadioButton
    Friend WithEvents NF As System.Windows.Forms.CheckBox
    Friend WithEvents Poster As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Aval0 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' An ImageList serves its images by index or key, and each image is scaled to the list's
    ''' single ImageSize.
    ''' </summary>
    Friend WithEvents StarImages As System.Windows.Forms.ImageList
    Friend WithEvents Aval1 As System.Windows.Forms.RadioButton
    Friend WithEvents Aval5 As System.Windows.Forms.RadioButton
    Friend WithEvents Aval4 As System.Windows.Forms.RadioButton
    Friend WithEvents Aval3 As System.Windows.Forms.RadioButton
    Friend WithEvents Aval2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ValorTotalPago As System.Windows.Forms.Label
    Friend WithEvents lblValorTotalPago As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents AdTexto3 As System.Windows.Forms.Label
    Friend WithEvents AdLink3 As System.Windows.Forms.LinkLabel
    Friend WithEvents AdImage3 As System.Windows.Forms.PictureBox
    Friend WithEvents AdTexto2 As System.Windows.Forms.Label
    Friend WithEvents AdLink2 As System.Windows.Forms.LinkLabel
    Friend WithEvents AdImage2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A LineShape is drawn only when it sits inside a ShapeContainer, so the three LineShape
    ''' fields depend on this container being on the form.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    ''' <summary>
    ''' The ToolStrip items declared below are shown only once they are added to this StatusStrip's
    ''' Items collection. The value of stBar must stay between its Minimum and Maximum, or setting
    ''' it throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsVersao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensagem1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensagem2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkZenbeNix As System.Windows.Forms.LinkLabel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents adLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents AdImage1 As System.Windows.Forms.PictureBox
    Friend WithEvents AdTexto1 As System.Windows.Forms.Label
    Friend WithEvents btnAnunciar As System.Windows.Forms.Button
    Friend WithEvents sbAcao As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents IdLogIn As System.Windows.Forms.Label
    Friend WithEvents TaradometroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Raridade As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Redireciona3 As System.Windows.Forms.Label
    Friend WithEvents Redireciona2 As System.Windows.Forms.Label
    Friend WithEvents redireciona1 As System.Windows.Forms.Label
    Friend WithEvents Redireciona4 As System.Windows.Forms.Label
    Friend WithEvents lblMoeda As System.Windows.Forms.Label
    Friend WithEvents ExportaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents idCodUser As System.Windows.Forms.Label
    Friend WithEvents chkAtualiza As System.Windows.Forms.CheckBox
    Friend WithEvents cboResolucao As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is a public field, so any code holding a Principal reference can read it or overwrite
    ''' it. It stays Nothing until something assigns it.
    ''' </summary>
    Public sConn As String
    ''' <summary>
    ''' It starts as an empty string rather than Nothing, so instance members such as Length can be
    ''' used on it before any other assignment.
    ''' </summary>
    Private acaoEnter As String = ""

    ''' <summary>
    ''' InitializeComponent has to run before anything else in the constructor, because until it
    ''' runs every control field above is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is True only on an explicit Dispose call, and that is the only time it is
            ' valid to touch other managed objects. components can be Nothing when no designer
            ' component needed a container, which is why it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes the base Form dispose its window handle and child controls
            ' even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
