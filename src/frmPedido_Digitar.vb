' Declares the window controls and state of a Windows Forms form: toolbar buttons, filter and
' supplier combo boxes, a barcode box, price fields, a product grid and a background worker.
' Because every control field is declared WithEvents, event handlers can bind to it through
' Handles clauses in any part of this partial class. The form also keeps two private numeric
' fields and imports one native window call from user32.
Imports System.Net.Mime
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing.Bitmap
Imports Ionic.Zip
Imports PdfSharp


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPedido_Digitar
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls, not only the form
    ''' itself.
    ''' </summary>
    Friend WithEvents btnItens As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTrocarCabeçalho As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboFiltros As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cboFornecedores As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnExibirCasadinhas As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtValorUnitario As System.Windows.Forms.TextBox
    Friend WithEvents txtValorUnitarioST As System.Windows.Forms.TextBox
    Friend WithEvents lblBarCode As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopiarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblCodigodeBarras As System.Windows.Forms.TextBox
    Friend WithEvents btnPesquisar As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents btnPesquisarContendo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPesquisarComeçando As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnVerImagem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The grid's columns are listed in the order they are declared here.
    ''' </summary>
    Friend WithEvents cod_produto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_familia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents espec_detalhada_prod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descricao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dt_inclusao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_fornec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents categoria As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cod_barras As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These checkbox columns show Boolean flags per row. Each cell is checked when its bound value
    ''' is True.
    ''' </summary>
    Friend WithEvents qtde_est As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents promocionado As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colCasadinha As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colDescontoProgressivo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents qtd_embvenda As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tp_embalagem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlBruto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlDesconto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vlLiquido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qtde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents valorfaturar As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so it must not touch these controls directly. Results
    ''' and progress reach the form through RunWorkerCompleted and ProgressChanged, which run on the
    ''' UI thread.
    ''' </summary>
    Friend WithEvents bgwCarregarProdutos As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' As a Decimal field, it holds zero until some code assigns it.
    ''' </summary>
    Private PedidoMinimo As Decimal
    ''' <summary>
    ''' As an Integer field, it holds zero until some code assigns it.
    ''' </summary>
    Private maxPGB As Integer


    ''' <summary>
    ''' Calls the native SetForegroundWindow with a window handle. The call returns nonzero on
    ''' success. Windows may refuse the request when the calling process is not in the foreground.
    ''' </summary>
    Declare Function SetForegroundWindow Lib "user32" (ByVal hwnd As IntPtr) As Integer

End Class
