Imports Janus.Windows.GridEX
Imports Janus.Windows.UI.CommandBars
Imports System.Data.SqlClient
Imports System.Windows.Forms.ToolStripPanelRow
Imports System.Diagnostics
Imports Janus.Windows.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Private counter that starts at zero each time a form is built; in Visual Basic, field
    ''' initialisers like this one run before the constructor body, so the value is already set when
    ''' InitializeComponent runs.
    ''' </summary>
    Private visibilita As Integer = 0
    ''' <summary>
    ''' Public so code outside the form can read it, or replace it before use; it holds a full HTTP
    ''' address, not just a folder name.
    ''' </summary>
    Public RemotePath As String = "http://updates.example/UpdatesFolder/Rubrica"
    ''' <summary>
    ''' Despite the name, this holds an HTTP address rather than a bare IP, so any code reading it
    ''' has to treat it as a URL.
    ''' </summary>
    Public RemoteIPPing As String = "http://ping.example"

    ''' <summary>
    ''' InitializeComponent creates every control and component declared below and wires their
    ''' events, so these fields stay Nothing until it returns and must not be touched earlier.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form sovrascrive il metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form still releases its window and child controls
        ' even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then; components is Nothing when the designer registered no
            ' components in it.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes every non-visual component registered in
                ' it.
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its child controls and handle, so this call has to run last,
            ' on both the normal and the exception path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the fields WithEvents lets methods handle their events through Handles clauses;
    ''' assigning a new object to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents VisualStyleManager1 As Janus.Windows.Common.VisualStyleManager
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these controls directly, not just
    ''' this form.
    ''' </summary>
    Friend WithEvents grdRubrica As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents btnSend As Janus.Windows.EditControls.UIButton
    Friend WithEvents grdA As Janus.Windows.GridEX.GridEX
    ''' <summary>
    ''' The typed dataset holds the in-memory tables that the table adapters fill and the binding
    ''' sources expose to the grids and text boxes.
    ''' </summary>
    Friend WithEvents RubricaLannobexDataSet As Rubrica.RubricaLannobexDataSet
    ''' <summary>
    ''' In typed datasets the TableAdapterManager can save changes across several adapters in one
    ''' call, ordering the updates by the relations between tables.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Rubrica.RubricaLannobexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CategoriaTableAdapter As Rubrica.RubricaLannobexDataSetTableAdapters.CategoriaTableAdapter
    ''' <summary>
    ''' Each BindingSource sits between a data table and the controls bound to it, tracking the
    ''' current row and passing list changes on to those controls.
    ''' </summary>
    Friend WithEvents CategoriaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SottocategoriaTableAdapter As Rubrica.RubricaLannobexDataSetTableAdapters.SottocategoriaTableAdapter
    Friend WithEvents SottoCategoriaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TipoPreferenzialeTableAdapter As Rubrica.RubricaLannobexDataSetTableAdapters.TipoPreferenzialeTableAdapter
    Friend WithEvents TipoPreferenzialeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The panel manager owns the dockable panels and groups declared next and handles their layout
    ''' and docking.
    ''' </summary>
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiMainPanel As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents uiRubrica As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiRubricaContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiEmailPanel As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiEmailPanelContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents UiOptions As Janus.Windows.UI.Dock.UIPanelGroup
    Friend WithEvents btnLayout As Janus.Windows.EditControls.UIButton
    Friend WithEvents uiEmailPanelCaptionContainer As Janus.Windows.UI.Dock.UIPanelCaptionContainer
    Friend WithEvents uiComand As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiComandContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents btnEsporta As Janus.Windows.EditControls.UIButton
    ''' <summary>
    ''' The Janus exporter writes the rows of a GridEX to a file; SaveFileDialog1 is the standard
    ''' dialog for picking a path to save to.
    ''' </summary>
    Friend WithEvents GridEXExporter1 As Janus.Windows.GridEX.Export.GridEXExporter
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnCampi As Janus.Windows.EditControls.UIButton
    Friend WithEvents grdCCN As Janus.Windows.GridEX.GridEX
    Friend WithEvents grdCC As Janus.Windows.GridEX.GridEX
    ''' <summary>
    ''' The tab control switches between its pages, each hosting its own set of controls.
    ''' </summary>
    Friend WithEvents TabRubrica As Janus.Windows.UI.Tab.UITab
    Friend WithEvents uiTabPageRubrica As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents uiTabAzienda As Janus.Windows.UI.Tab.UITabPage
    ''' <summary>
    ''' Plain WinForms text boxes, one for each field shown on the detail page, such as phone, fax,
    ''' e-mail, address and bank details.
    ''' </summary>
    Friend WithEvents Email_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefono_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefono_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Indirizzo_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NominativoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_GestionaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WEBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AttivitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Conto_CorrenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgenziaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BancaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_FiscaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Partita_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents uiTabPageGenerale As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdAziendaContatto As Janus.Windows.GridEX.GridEX
    Friend WithEvents AziendeContattiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AziendeContattiTableAdapter As Rubrica.RubricaLannobexDataSetTableAdapters.AziendeContattiTableAdapter
    ''' <summary>
    ''' One of the two binding sources declared for contact data; which table or relation each one
    ''' uses is set where the designer configures it.
    ''' </summary>
    Friend WithEvents ContattoDellAziendaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContattoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnagraficaTableAdapter As Rubrica.RubricaLannobexDataSetTableAdapters.AnagraficaTableAdapter
    Friend WithEvents ContattoTableAdapter As Rubrica.RubricaLannobexDataSetTableAdapters.ContattoTableAdapter
    Friend WithEvents WEB_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cellulare_6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cellulare_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cellulare_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cellulare_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefono_3TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A second exporter, so that two grids can each have their own export settings.
    ''' </summary>
    Friend WithEvents GridEXExporter2 As Janus.Windows.GridEX.Export.GridEXExporter
    Friend WithEvents btnResetLayout As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiCommandBar2 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents Rubrica_OriginaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnAggiorna As Janus.Windows.EditControls.UIButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Janus filter editors build filter conditions that a GridEX can apply to its rows.
    ''' </summary>
    Friend WithEvents FilterEditor1 As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents FilterEditor2 As Janus.Windows.FilterEditor.FilterEditor
    Friend WithEvents btnStampaSelez As Janus.Windows.EditControls.UIButton
    ''' <summary>
    ''' Buttons are Janus UIButton controls; their Click events are handled elsewhere in this
    ''' partial class through Handles clauses.
    ''' </summary>
    Friend WithEvents btnCancellaMultipla As Janus.Windows.EditControls.UIButton

End Class
