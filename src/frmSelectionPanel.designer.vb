<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectionPanel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
       Me.components = New System.ComponentModel.Container()
       Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectionPanel))
       Me.txthidecnn = New System.Windows.Forms.TextBox()
       Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
       Me.FontDialog1 = New System.Windows.Forms.FontDialog()
       Me.ImgList = New System.Windows.Forms.ImageList(Me.components)
       Me.txthidesv = New System.Windows.Forms.TextBox()
       Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
       Me.CreateDataBaseRoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateSchemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateSynonymToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateUserAsDBOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.PictureBox2 = New System.Windows.Forms.PictureBox()
       Me.tmrLoadingTable = New System.Windows.Forms.Timer(Me.components)
       Me.cmsDataCell = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.cmsCopy = New System.Windows.Forms.ToolStripMenuItem()
       Me.cmsDelete = New System.Windows.Forms.ToolStripMenuItem()
       Me.cmsPaste = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
       Me.LoadAnImageOnTheCellToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.InsertDataFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
       Me.FindReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.VerticalRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.InConfrontedTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
       Me.OpenInFloatingTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
       Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ZoomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.ZoomToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
       Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.Sp2 = New System.Windows.Forms.ToolStripSeparator()
       Me.PrintCurrentRowsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.CopyToClipboardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.cmsExcel = New System.Windows.Forms.ToolStripMenuItem()
       Me.cmsTabTables = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.tsmAdd = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsmRemove = New System.Windows.Forms.ToolStripMenuItem()
       Me.MaximizeTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsmSeparator = New System.Windows.Forms.ToolStripSeparator()
       Me.RenameTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.txtTabRename = New System.Windows.Forms.ToolStripTextBox()
       Me.tsmExportExcel = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
       Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.SaveChangesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.pnlPaging = New System.Windows.Forms.Panel()
       Me.Label21 = New System.Windows.Forms.Label()
       Me.nud1 = New System.Windows.Forms.NumericUpDown()
       Me.bn1 = New System.Windows.Forms.BindingNavigator(Me.components)
       Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
       Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
       Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
       Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
       Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
       Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
       Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
       Me.tstxtPosition = New System.Windows.Forms.ToolStripTextBox()
       Me.cboRowPage = New System.Windows.Forms.ComboBox()
       Me.lblAllCount = New System.Windows.Forms.Label()
       Me.btnAddDb = New System.Windows.Forms.Button()
       Me.btnDeleteDb = New System.Windows.Forms.Button()
       Me.btnNewTable = New System.Windows.Forms.Button()
       Me.btnDeleteTable = New System.Windows.Forms.Button()
       Me.btnUpdateTable = New System.Windows.Forms.Button()
       Me.txthidecustom = New System.Windows.Forms.TextBox()
       Me.txttableshow = New System.Windows.Forms.TextBox()
       Me.pnlAreaInput = New System.Windows.Forms.Panel()
       Me.btnStop = New System.Windows.Forms.Button()
       Me.btnForward = New System.Windows.Forms.Button()
       Me.txtBuscar = New System.Windows.Forms.TextBox()
       Me.btnSearch = New System.Windows.Forms.Button()
       Me.pnlAreaInputSmall = New System.Windows.Forms.Panel()
       Me.btnExpandArea = New System.Windows.Forms.Button()
       Me.btnCollapseArea = New System.Windows.Forms.Button()
       Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
       Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
       Me.FindReplaceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.txtColRow = New System.Windows.Forms.TextBox()
       Me.btnHome = New System.Windows.Forms.Button()
       Me.txtCellContent = New System.Windows.Forms.TextBox()
       Me.btnBack = New System.Windows.Forms.Button()
       Me.btnRefresh = New System.Windows.Forms.Button()
       Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
       Me.btnRefreshtable = New System.Windows.Forms.Button()
       Me.StatusStrip6 = New System.Windows.Forms.StatusStrip()
       Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
       Me.ToolStripDropDownButton9 = New System.Windows.Forms.ToolStripDropDownButton()
       Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
       Me.BackcolorCellToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.BackcolorRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
       Me.BackcolorRowToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
       Me.WordColorRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
       Me.BackcolorGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.txthidetable1 = New System.Windows.Forms.TextBox()
       Me.txthidesearch = New System.Windows.Forms.TextBox()
       Me.lblDatabase = New System.Windows.Forms.Label()
       Me.btnAddUser = New System.Windows.Forms.Button()
       Me.btnDeleteUser = New System.Windows.Forms.Button()
       Me.btnReload = New System.Windows.Forms.Button()
       Me.lblCurrentDB = New System.Windows.Forms.Label()
       Me.txthidetable = New System.Windows.Forms.TextBox()
       Me.tbcMenu = New System.Windows.Forms.TabControl()
       Me.TabFile = New System.Windows.Forms.TabPage()
       Me.Panel18 = New System.Windows.Forms.Panel()
       Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
       Me.ToolStripSplitButton7 = New System.Windows.Forms.ToolStripSplitButton()
       Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
       Me.Panel17 = New System.Windows.Forms.Panel()
       Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
       Me.ToolStripSplitButton6 = New System.Windows.Forms.ToolStripSplitButton()
       Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
       Me.PowershellToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.TSQLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.Panel16 = New System.Windows.Forms.Panel()
       Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
       Me.ToolStripSplitButton4 = New System.Windows.Forms.ToolStripSplitButton()
       Me.SaveCurrentTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
       Me.ExcelFormatToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.TabEdition = New System.Windows.Forms.TabPage()
       Me.Panel1 = New System.Windows.Forms.Panel()
       Me.Label3 = New System.Windows.Forms.Label()
       Me.btnOpenAdSearch = New System.Windows.Forms.Button()
       Me.Panel30 = New System.Windows.Forms.Panel()
       Me.btnColHeaderVisible = New System.Windows.Forms.Button()
       Me.btnFormatNull = New System.Windows.Forms.Button()
       Me.btnAutoSizeColumns = New System.Windows.Forms.Button()
       Me.btnNameColumn = New System.Windows.Forms.Button()
       Me.btnNumericColumn = New System.Windows.Forms.Button()
       Me.Label1 = New System.Windows.Forms.Label()
       Me.btnFilterMain = New System.Windows.Forms.Button()
       Me.Panel14 = New System.Windows.Forms.Panel()
       Me.btnOpenChart = New System.Windows.Forms.Button()
       Me.Label2 = New System.Windows.Forms.Label()
       Me.Panel12 = New System.Windows.Forms.Panel()
       Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
       Me.tsddbAdd = New System.Windows.Forms.ToolStripDropDownButton()
       Me.AddRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
       Me.HowMuchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.tstxtHowMuch = New System.Windows.Forms.ToolStripTextBox()
       Me.AdvancedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsddbRemoveRow = New System.Windows.Forms.ToolStripDropDownButton()
       Me.RemoveRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.RemoveAllSelectedRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.AdvancedToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.btnRowVisible = New System.Windows.Forms.Button()
       Me.Label17 = New System.Windows.Forms.Label()
       Me.Panel2 = New System.Windows.Forms.Panel()
       Me.tsDiscard = New System.Windows.Forms.ToolStrip()
       Me.tsddbDiscard = New System.Windows.Forms.ToolStripDropDownButton()
       Me.tsmiDiscardAll = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsmiRevertDeleted = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsmiRevertModified = New System.Windows.Forms.ToolStripMenuItem()
       Me.RevertOnlyAddedRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.btnTableOfChanges = New System.Windows.Forms.Button()
       Me.btnSave1 = New System.Windows.Forms.Button()
       Me.Label5 = New System.Windows.Forms.Label()
       Me.TabManagement = New System.Windows.Forms.TabPage()
       Me.Panel6 = New System.Windows.Forms.Panel()
       Me.Label30 = New System.Windows.Forms.Label()
       Me.btnOpenTSQL = New System.Windows.Forms.Button()
       Me.Panel9 = New System.Windows.Forms.Panel()
       Me.Label10 = New System.Windows.Forms.Label()
       Me.Panel8 = New System.Windows.Forms.Panel()
       Me.btnRefreshDatabase = New System.Windows.Forms.Button()
       Me.Label8 = New System.Windows.Forms.Label()
       Me.Panel7 = New System.Windows.Forms.Panel()
       Me.Label13 = New System.Windows.Forms.Label()
       Me.TabData = New System.Windows.Forms.TabPage()
       Me.Panel34 = New System.Windows.Forms.Panel()
       Me.tsVertical = New System.Windows.Forms.ToolStrip()
       Me.tsddbVertical = New System.Windows.Forms.ToolStripDropDownButton()
       Me.OpenInConfrontedTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.InFloatingTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.btnRowInWindow = New System.Windows.Forms.Button()
       Me.btnFloatingTable = New System.Windows.Forms.Button()
       Me.Label44 = New System.Windows.Forms.Label()
       Me.Panel29 = New System.Windows.Forms.Panel()
       Me.Label29 = New System.Windows.Forms.Label()
       Me.btnFilter = New System.Windows.Forms.Button()
       Me.Panel11 = New System.Windows.Forms.Panel()
       Me.btnBackup = New System.Windows.Forms.Button()
       Me.Label16 = New System.Windows.Forms.Label()
       Me.Panel19 = New System.Windows.Forms.Panel()
       Me.btnExportExcel = New System.Windows.Forms.Button()
       Me.Label4 = New System.Windows.Forms.Label()
       Me.Panel3 = New System.Windows.Forms.Panel()
       Me.btnChartData = New System.Windows.Forms.Button()
       Me.Label14 = New System.Windows.Forms.Label()
       Me.Panel15 = New System.Windows.Forms.Panel()
       Me.btnImportCSV = New System.Windows.Forms.Button()
       Me.Label11 = New System.Windows.Forms.Label()
       Me.TabOperation = New System.Windows.Forms.TabPage()
       Me.Panel4 = New System.Windows.Forms.Panel()
       Me.Label22 = New System.Windows.Forms.Label()
       Me.btnFindReplace = New System.Windows.Forms.Button()
       Me.pnlColumnSort = New System.Windows.Forms.Panel()
       Me.btnSortForm = New System.Windows.Forms.Button()
       Me.btnClearSort = New System.Windows.Forms.Button()
       Me.pnlDuplicates = New System.Windows.Forms.Panel()
       Me.btnTopDuplicate = New System.Windows.Forms.Button()
       Me.btnRemoveDuplicates = New System.Windows.Forms.Button()
       Me.Label9 = New System.Windows.Forms.Label()
       Me.pnlCalculation = New System.Windows.Forms.Panel()
       Me.btnCalculation = New System.Windows.Forms.Button()
       Me.Label20 = New System.Windows.Forms.Label()
       Me.TabTableLayout = New System.Windows.Forms.TabPage()
       Me.Panel33 = New System.Windows.Forms.Panel()
       Me.Label15 = New System.Windows.Forms.Label()
       Me.btnProxySet = New System.Windows.Forms.Button()
       Me.Panel31 = New System.Windows.Forms.Panel()
       Me.Label6 = New System.Windows.Forms.Label()
       Me.btnAutoSaving = New System.Windows.Forms.Button()
       Me.Panel5 = New System.Windows.Forms.Panel()
       Me.btnShowColumn = New System.Windows.Forms.Button()
       Me.Label28 = New System.Windows.Forms.Label()
       Me.Panel10 = New System.Windows.Forms.Panel()
       Me.Label12 = New System.Windows.Forms.Label()
       Me.tbZoom = New System.Windows.Forms.TrackBar()
       Me.lblPercentZoom = New System.Windows.Forms.Label()
       Me.Panel13 = New System.Windows.Forms.Panel()
       Me.Label26 = New System.Windows.Forms.Label()
       Me.btnCustomSearch = New System.Windows.Forms.Button()
       Me.Panel22 = New System.Windows.Forms.Panel()
       Me.btnCustomParameter = New System.Windows.Forms.Button()
       Me.Label25 = New System.Windows.Forms.Label()
       Me.Panel21 = New System.Windows.Forms.Panel()
       Me.Label24 = New System.Windows.Forms.Label()
       Me.TabHelp = New System.Windows.Forms.TabPage()
       Me.Panel20 = New System.Windows.Forms.Panel()
       Me.btnAbout = New System.Windows.Forms.Button()
       Me.Panel28 = New System.Windows.Forms.Panel()
       Me.Label27 = New System.Windows.Forms.Label()
       Me.Panel27 = New System.Windows.Forms.Panel()
       Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
       Me.PictureBox1 = New System.Windows.Forms.PictureBox()
       Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
       Me.Panel25 = New System.Windows.Forms.Panel()
       Me.btnFeedback = New System.Windows.Forms.Button()
       Me.Panel26 = New System.Windows.Forms.Panel()
       Me.Panel23 = New System.Windows.Forms.Panel()
       Me.btnELearning = New System.Windows.Forms.Button()
       Me.Panel24 = New System.Windows.Forms.Panel()
       Me.Label7 = New System.Windows.Forms.Label()
       Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
       Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
       Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
       Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
       Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
       Me.btnUpdatemenu = New System.Windows.Forms.ToolStripButton()
       Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
       Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
       Me.NewTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.OpenSavedQueryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.SaveTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.txthideplatform = New System.Windows.Forms.TextBox()
       Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
       Me.pnlCount = New System.Windows.Forms.Panel()
       Me.lblAllcount2 = New System.Windows.Forms.Label()
       Me.PictureBox4 = New System.Windows.Forms.PictureBox()
       Me.tt1 = New System.Windows.Forms.ToolTip(Me.components)
       Me.btnShowMenu = New System.Windows.Forms.Button()
       Me.btnhideMenu = New System.Windows.Forms.Button()
       Me.pbClose = New System.Windows.Forms.PictureBox()
       Me.pbClose1 = New System.Windows.Forms.PictureBox()
       Me.lblshowuser = New System.Windows.Forms.Label()
       Me.Timersave = New System.Windows.Forms.Timer(Me.components)
       Me.cmsTreeview = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.InANewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.InCurrentTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.InFloatingTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
       Me.TableInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
       Me.AlphabeticalOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ComparatibleOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
       Me.RefreshTreeviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ReloadTreeviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
       Me.DisconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStrip8 = New System.Windows.Forms.ToolStrip()
       Me.tsTablesOpen = New System.Windows.Forms.ToolStripLabel()
       Me.tsTablesClose = New System.Windows.Forms.ToolStripLabel()
       Me.cboSelectdb = New System.Windows.Forms.ComboBox()
       Me.cmsColumnHeader = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.FilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ClearAllSortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
       Me.GetColumnNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ColumnNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ColumnTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.SwapFirstColumnWithLastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ShowHideColumnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.spc1 = New System.Windows.Forms.SplitContainer()
       Me.TCTreev = New System.Windows.Forms.TabControl()
       Me.tab1 = New System.Windows.Forms.TabPage()
       Me.Tree1 = New System.Windows.Forms.TreeView()
       Me.tab2 = New System.Windows.Forms.TabPage()
       Me.tree2 = New System.Windows.Forms.TreeView()
       Me.tab3 = New System.Windows.Forms.TabPage()
       Me.tree3 = New System.Windows.Forms.TreeView()
       Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
       Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton()
       Me.ServerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsbCnnStatus = New System.Windows.Forms.ToolStripButton()
       Me.tsbRefreshTree = New System.Windows.Forms.ToolStripButton()
       Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
       Me.pnlSearchTree = New System.Windows.Forms.Panel()
       Me.btnSearchInTree = New System.Windows.Forms.Button()
       Me.btnEsc = New System.Windows.Forms.Button()
       Me.txtTest = New System.Windows.Forms.TextBox()
       Me.Label19 = New System.Windows.Forms.Label()
       Me.scMainTabControl = New System.Windows.Forms.SplitContainer()
       Me.scMainChart = New System.Windows.Forms.SplitContainer()
       Me.scWelcomeTop = New System.Windows.Forms.SplitContainer()
       Me.dgv1 = New System.Windows.Forms.DataGridView()
       Me.scWelcomeBottom = New System.Windows.Forms.SplitContainer()
       Me.pnl1 = New System.Windows.Forms.Panel()
       Me.PictureBox5 = New System.Windows.Forms.PictureBox()
       Me.Label31 = New System.Windows.Forms.Label()
       Me.llFeedback = New System.Windows.Forms.LinkLabel()
       Me.Label32 = New System.Windows.Forms.Label()
       Me.btnShowHow = New System.Windows.Forms.Button()
       Me.Panel32 = New System.Windows.Forms.Panel()
       Me.cbShowAgain = New System.Windows.Forms.CheckBox()
       Me.Label33 = New System.Windows.Forms.Label()
       Me.pnlback = New System.Windows.Forms.Panel()
       Me.pbNORVEDEX = New System.Windows.Forms.PictureBox()
       Me.Label36 = New System.Windows.Forms.Label()
       Me.llEmail = New System.Windows.Forms.LinkLabel()
       Me.llKnow = New System.Windows.Forms.LinkLabel()
       Me.lblNewFeatures = New System.Windows.Forms.Label()
       Me.Label38 = New System.Windows.Forms.Label()
       Me.Label39 = New System.Windows.Forms.Label()
       Me.llActivate = New System.Windows.Forms.LinkLabel()
       Me.llRead = New System.Windows.Forms.LinkLabel()
       Me.Label40 = New System.Windows.Forms.Label()
       Me.Label41 = New System.Windows.Forms.Label()
       Me.tcTables = New System.Windows.Forms.TabControl()
       Me.tbHome = New System.Windows.Forms.TabPage()
       Me.scSideRigth = New System.Windows.Forms.SplitContainer()
       Me.btnApply = New System.Windows.Forms.Button()
       Me.btnShowAll = New System.Windows.Forms.Button()
       Me.btnHideAll = New System.Windows.Forms.Button()
       Me.clb1 = New System.Windows.Forms.CheckedListBox()
       Me.btnClearFilters = New System.Windows.Forms.Button()
       Me.btnApplySort = New System.Windows.Forms.Button()
       Me.rb2 = New System.Windows.Forms.RadioButton()
       Me.rb1 = New System.Windows.Forms.RadioButton()
       Me.clb2 = New System.Windows.Forms.CheckedListBox()
       Me.lblToolTips = New System.Windows.Forms.Label()
       Me.pnlSumAvg = New System.Windows.Forms.Panel()
       Me.lblSumAvg = New System.Windows.Forms.Label()
       Me.tmr3 = New System.Windows.Forms.Timer(Me.components)
       Me.nti1 = New System.Windows.Forms.NotifyIcon(Me.components)
       Me.MenuIcon = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.tsmiDeleteDatabse = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CreateChangeDeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
       Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.VisualizationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.RunAtStartupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.hp1 = New System.Windows.Forms.HelpProvider()
       Me.tmrMainSave = New System.Windows.Forms.Timer(Me.components)
       Me.cmsRowHeader = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
       Me.AddOneRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
       Me.tstxtHowManyFromMenu = New System.Windows.Forms.ToolStripTextBox()
       Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
       Me.DeleteOnlySelectedRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.DeleteAllSelectedRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.cmsFirstRow = New System.Windows.Forms.ToolStripMenuItem()
       Me.cmsLastRow = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
       Me.BrowserRowInWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.RowHeightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
       Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
       Me.txthidedb = New System.Windows.Forms.TextBox()
       Me.pnlTop = New System.Windows.Forms.Panel()
       Me.pbSaving = New System.Windows.Forms.ProgressBar()
       Me.tsAlertMessage = New System.Windows.Forms.ToolStrip()
       Me.tsddbMessage = New System.Windows.Forms.ToolStripDropDownButton()
       Me.tsmiNewVersion = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsmiTrial = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsmiGetDiscount = New System.Windows.Forms.ToolStripMenuItem()
       Me.tsbFeedback = New System.Windows.Forms.ToolStripSplitButton()
       Me.OpenFeedbackFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.ReportABugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.btnReconnection = New System.Windows.Forms.Button()
       Me.cmsOtherTabs = New System.Windows.Forms.ContextMenuStrip(Me.components)
       Me.ExportGridToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.PrintCurrentRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.CopyToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       Me.TmrAfterFirst = New System.Windows.Forms.Timer(Me.components)
       Me.SortColumnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
       CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.cmsDataCell.SuspendLayout()
       Me.cmsTabTables.SuspendLayout()
       Me.pnlPaging.SuspendLayout()
       CType(Me.nud1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.bn1, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.bn1.SuspendLayout()
       Me.pnlAreaInput.SuspendLayout()
       Me.pnlAreaInputSmall.SuspendLayout()
       Me.StatusStrip2.SuspendLayout()
       Me.StatusStrip6.SuspendLayout()
       Me.tbcMenu.SuspendLayout()
       Me.TabFile.SuspendLayout()
       Me.Panel18.SuspendLayout()
       Me.ToolStrip6.SuspendLayout()
       Me.Panel17.SuspendLayout()
       Me.ToolStrip5.SuspendLayout()
       Me.Panel16.SuspendLayout()
       Me.ToolStrip4.SuspendLayout()
       Me.TabEdition.SuspendLayout()
       Me.Panel1.SuspendLayout()
       Me.Panel30.SuspendLayout()
       Me.Panel14.SuspendLayout()
       Me.Panel12.SuspendLayout()
       Me.ToolStrip2.SuspendLayout()
       Me.Panel2.SuspendLayout()
       Me.tsDiscard.SuspendLayout()
       Me.TabManagement.SuspendLayout()
       Me.Panel6.SuspendLayout()
       Me.Panel9.SuspendLayout()
       Me.Panel8.SuspendLayout()
       Me.Panel7.SuspendLayout()
       Me.TabData.SuspendLayout()
       Me.Panel34.SuspendLayout()
       Me.tsVertical.SuspendLayout()
       Me.Panel29.SuspendLayout()
       Me.Panel11.SuspendLayout()
       Me.Panel19.SuspendLayout()
       Me.Panel3.SuspendLayout()
       Me.Panel15.SuspendLayout()
       Me.TabOperation.SuspendLayout()
       Me.Panel4.SuspendLayout()
       Me.pnlColumnSort.SuspendLayout()
       Me.pnlDuplicates.SuspendLayout()
       Me.pnlCalculation.SuspendLayout()
       Me.TabTableLayout.SuspendLayout()
       Me.Panel33.SuspendLayout()
       Me.Panel31.SuspendLayout()
       Me.Panel5.SuspendLayout()
       Me.Panel10.SuspendLayout()
       CType(Me.tbZoom, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.Panel13.SuspendLayout()
       Me.Panel22.SuspendLayout()
       Me.Panel21.SuspendLayout()
       Me.TabHelp.SuspendLayout()
       Me.Panel20.SuspendLayout()
       Me.Panel27.SuspendLayout()
       CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.Panel25.SuspendLayout()
       Me.Panel23.SuspendLayout()
       Me.ToolStrip3.SuspendLayout()
       Me.pnlCount.SuspendLayout()
       CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.pbClose, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.pbClose1, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.cmsTreeview.SuspendLayout()
       Me.ToolStrip8.SuspendLayout()
       Me.cmsColumnHeader.SuspendLayout()
       CType(Me.spc1, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.spc1.Panel1.SuspendLayout()
       Me.spc1.Panel2.SuspendLayout()
       Me.spc1.SuspendLayout()
       Me.TCTreev.SuspendLayout()
       Me.tab1.SuspendLayout()
       Me.tab2.SuspendLayout()
       Me.tab3.SuspendLayout()
       Me.ToolStrip1.SuspendLayout()
       Me.pnlSearchTree.SuspendLayout()
       CType(Me.scMainTabControl, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.scMainTabControl.Panel1.SuspendLayout()
       Me.scMainTabControl.Panel2.SuspendLayout()
       Me.scMainTabControl.SuspendLayout()
       CType(Me.scMainChart, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.scMainChart.Panel1.SuspendLayout()
       Me.scMainChart.Panel2.SuspendLayout()
       Me.scMainChart.SuspendLayout()
       CType(Me.scWelcomeTop, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.scWelcomeTop.Panel2.SuspendLayout()
       Me.scWelcomeTop.SuspendLayout()
       CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
       CType(Me.scWelcomeBottom, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.scWelcomeBottom.Panel1.SuspendLayout()
       Me.scWelcomeBottom.Panel2.SuspendLayout()
       Me.scWelcomeBottom.SuspendLayout()
       Me.pnl1.SuspendLayout()
       CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.Panel32.SuspendLayout()
       Me.pnlback.SuspendLayout()
       CType(Me.pbNORVEDEX, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.tcTables.SuspendLayout()
       CType(Me.scSideRigth, System.ComponentModel.ISupportInitialize).BeginInit()
       Me.scSideRigth.Panel1.SuspendLayout()
       Me.scSideRigth.Panel2.SuspendLayout()
       Me.scSideRigth.SuspendLayout()
       Me.pnlSumAvg.SuspendLayout()
       Me.MenuIcon.SuspendLayout()
       Me.cmsRowHeader.SuspendLayout()
       Me.pnlTop.SuspendLayout()
       Me.tsAlertMessage.SuspendLayout()
       Me.cmsOtherTabs.SuspendLayout()
       Me.SuspendLayout()
       '
       'txthidecnn
       '
       Me.txthidecnn.Location = New System.Drawing.Point(537, 577)
       Me.txthidecnn.Multiline = True
       Me.txthidecnn.Name = "txthidecnn"
       Me.txthidecnn.Size = New System.Drawing.Size(32, 20)
       Me.txthidecnn.TabIndex = 26
       '
       'ImgList
       '
       Me.ImgList.ImageStream = CType(resources.GetObject("ImgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
       Me.ImgList.TransparentColor = System.Drawing.Color.Transparent
       Me.ImgList.Images.SetKeyName(0, "1388294463_85.png")
       Me.ImgList.Images.SetKeyName(1, "1390935645_meanicons_24.png")
       Me.ImgList.Images.SetKeyName(2, "1390956982_layout.png")
       Me.ImgList.Images.SetKeyName(3, "1388906351_write.png")
       Me.ImgList.Images.SetKeyName(4, "1388360110_config.png")
       Me.ImgList.Images.SetKeyName(5, "1391908904_80980.ico")
       Me.ImgList.Images.SetKeyName(6, "1391135139_database.png")
       Me.ImgList.Images.SetKeyName(7, "1399364534_accept_database.png")
       Me.ImgList.Images.SetKeyName(8, "1399364643_database.png")
       Me.ImgList.Images.SetKeyName(9, "1399368153__structure.png")
       Me.ImgList.Images.SetKeyName(10, "1399372708_view.png")
       Me.ImgList.Images.SetKeyName(11, "1391908904_80980.bmp")
       Me.ImgList.Images.SetKeyName(12, "1400410433_174681.ico")
       Me.ImgList.Images.SetKeyName(13, "1399936788_View_Details.png")
       Me.ImgList.Images.SetKeyName(14, "1399797704_Message_attention.png")
       Me.ImgList.Images.SetKeyName(15, "1399936788_View_Details.png")
       Me.ImgList.Images.SetKeyName(16, "1403571711_key.png")
       Me.ImgList.Images.SetKeyName(17, "1416986523_chart_alt-20.png")
       Me.ImgList.Images.SetKeyName(18, "tabla_negra.png")
       Me.ImgList.Images.SetKeyName(19, "1387601811_Table_32x32.png")
       '
       'txthidesv
       '
       Me.txthidesv.Location = New System.Drawing.Point(699, 573)
       Me.txthidesv.Name = "txthidesv"
       Me.txthidesv.Size = New System.Drawing.Size(45, 20)
       Me.txthidesv.TabIndex = 68
       '
       'CreateDataBaseRoleToolStripMenuItem
       '
       Me.CreateDataBaseRoleToolStripMenuItem.Image = CType(resources.GetObject("CreateDataBaseRoleToolStripMenuItem.Image"), System.Drawing.Image)
       Me.CreateDataBaseRoleToolStripMenuItem.Name = "CreateDataBaseRoleToolStripMenuItem"
       Me.CreateDataBaseRoleToolStripMenuItem.Size = New System.Drawing.Size(45, 139)
       Me.CreateDataBaseRoleToolStripMenuItem.Text = "Create Database Role"
       '
       'CreateSchemaToolStripMenuItem
       '
       Me.CreateSchemaToolStripMenuItem.Image = CType(resources.GetObject("CreateSchemaToolStripMenuItem.Image"), System.Drawing.Image)
       Me.CreateSchemaToolStripMenuItem.Name = "CreateSchemaToolStripMenuItem"
       Me.CreateSchemaToolStripMenuItem.Size = New System.Drawing.Size(45, 99)
       Me.CreateSchemaToolStripMenuItem.Text = "Create Schema"
       '
       'CreateSynonymToolStripMenuItem
       '
       Me.CreateSynonymToolStripMenuItem.Image = CType(resources.GetObject("CreateSynonymToolStripMenuItem.Image"), System.Drawing.Image)
       Me.CreateSynonymToolStripMenuItem.Name = "CreateSynonymToolStripMenuItem"
       Me.CreateSynonymToolStripMenuItem.Size = New System.Drawing.Size(45, 106)
       Me.CreateSynonymToolStripMenuItem.Text = "Create Synonym"
       '
       'CreateTableToolStripMenuItem
       '
       Me.CreateTableToolStripMenuItem.Image = CType(resources.GetObject("CreateTableToolStripMenuItem.Image"), System.Drawing.Image)
       Me.CreateTableToolStripMenuItem.Name = "CreateTableToolStripMenuItem"
       Me.CreateTableToolStripMenuItem.Size = New System.Drawing.Size(45, 86)
       Me.CreateTableToolStripMenuItem.Text = "Create Table"
       '
       'CreateUserAsDBOToolStripMenuItem
       '
       Me.CreateUserAsDBOToolStripMenuItem.Image = CType(resources.GetObject("CreateUserAsDBOToolStripMenuItem.Image"), System.Drawing.Image)
       Me.CreateUserAsDBOToolStripMenuItem.Name = "CreateUserAsDBOToolStripMenuItem"
       Me.CreateUserAsDBOToolStripMenuItem.Size = New System.Drawing.Size(45, 128)
       Me.CreateUserAsDBOToolStripMenuItem.Text = "Create User as DBO"
       '
       'CreateViewToolStripMenuItem
       '
       Me.CreateViewToolStripMenuItem.Image = CType(resources.GetObject("CreateViewToolStripMenuItem.Image"), System.Drawing.Image)
       Me.CreateViewToolStripMenuItem.Name = "CreateViewToolStripMenuItem"
       Me.CreateViewToolStripMenuItem.Size = New System.Drawing.Size(45, 81)
       Me.CreateViewToolStripMenuItem.Text = "Create View"
       '
       'PictureBox2
       '
       Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
       Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
       Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
       Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
       Me.PictureBox2.Location = New System.Drawing.Point(1010, 4)
       Me.PictureBox2.Name = "PictureBox2"
       Me.PictureBox2.Size = New System.Drawing.Size(22, 20)
       Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
       Me.PictureBox2.TabIndex = 98
       Me.PictureBox2.TabStop = False
       '
       'cmsDataCell
       '
       Me.cmsDataCell.BackColor = System.Drawing.Color.White
       Me.cmsDataCell.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsCopy, Me.cmsDelete, Me.cmsPaste, Me.ToolStripSeparator2, Me.LoadAnImageOnTheCellToolStripMenuItem, Me.InsertDataFromFileToolStripMenuItem, Me.ToolStripSeparator5, Me.FindReplaceToolStripMenuItem, Me.VerticalRowsToolStripMenuItem, Me.OpenInFloatingTabToolStripMenuItem, Me.ToolStripSeparator19, Me.ZoomToolStripMenuItem, Me.FullScreenToolStripMenuItem, Me.Sp2, Me.PrintCurrentRowsToolStripMenuItem1, Me.CopyToClipboardToolStripMenuItem1, Me.cmsExcel})
       Me.cmsDataCell.Name = "ContextMenuStrip1"
       Me.cmsDataCell.Size = New System.Drawing.Size(258, 314)
       '
       'cmsCopy
       '
       Me.cmsCopy.Image = CType(resources.GetObject("cmsCopy.Image"), System.Drawing.Image)
       Me.cmsCopy.Name = "cmsCopy"
       Me.cmsCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
       Me.cmsCopy.Size = New System.Drawing.Size(257, 22)
       Me.cmsCopy.Text = "Copy"
       '
       'cmsDelete
       '
       Me.cmsDelete.Name = "cmsDelete"
       Me.cmsDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
       Me.cmsDelete.Size = New System.Drawing.Size(257, 22)
       Me.cmsDelete.Text = "Delete"
       '
       'cmsPaste
       '
       Me.cmsPaste.Image = CType(resources.GetObject("cmsPaste.Image"), System.Drawing.Image)
       Me.cmsPaste.Name = "cmsPaste"
       Me.cmsPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
       Me.cmsPaste.Size = New System.Drawing.Size(257, 22)
       Me.cmsPaste.Text = "Paste"
       '
       'ToolStripSeparator2
       '
       Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
       Me.ToolStripSeparator2.Size = New System.Drawing.Size(254, 6)
       '
       'LoadAnImageOnTheCellToolStripMenuItem
       '
       Me.LoadAnImageOnTheCellToolStripMenuItem.Image = CType(resources.GetObject("LoadAnImageOnTheCellToolStripMenuItem.Image"), System.Drawing.Image)
       Me.LoadAnImageOnTheCellToolStripMenuItem.Name = "LoadAnImageOnTheCellToolStripMenuItem"
       Me.LoadAnImageOnTheCellToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
       Me.LoadAnImageOnTheCellToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.LoadAnImageOnTheCellToolStripMenuItem.Text = "Load image on selected cell"
       '
       'InsertDataFromFileToolStripMenuItem
       '
       Me.InsertDataFromFileToolStripMenuItem.Name = "InsertDataFromFileToolStripMenuItem"
       Me.InsertDataFromFileToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.InsertDataFromFileToolStripMenuItem.Text = "Insert data from file"
       '
       'ToolStripSeparator5
       '
       Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
       Me.ToolStripSeparator5.Size = New System.Drawing.Size(254, 6)
       '
       'FindReplaceToolStripMenuItem
       '
       Me.FindReplaceToolStripMenuItem.Name = "FindReplaceToolStripMenuItem"
       Me.FindReplaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
       Me.FindReplaceToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.FindReplaceToolStripMenuItem.Text = "Find/Replace"
       '
       'VerticalRowsToolStripMenuItem
       '
       Me.VerticalRowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InConfrontedTabToolStripMenuItem, Me.ToolStripMenuItem7})
       Me.VerticalRowsToolStripMenuItem.Image = CType(resources.GetObject("VerticalRowsToolStripMenuItem.Image"), System.Drawing.Image)
       Me.VerticalRowsToolStripMenuItem.Name = "VerticalRowsToolStripMenuItem"
       Me.VerticalRowsToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.VerticalRowsToolStripMenuItem.Text = "Open Vertical Rows"
       '
       'InConfrontedTabToolStripMenuItem
       '
       Me.InConfrontedTabToolStripMenuItem.Name = "InConfrontedTabToolStripMenuItem"
       Me.InConfrontedTabToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
       Me.InConfrontedTabToolStripMenuItem.Text = "In confronted tab"
       '
       'ToolStripMenuItem7
       '
       Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
       Me.ToolStripMenuItem7.Size = New System.Drawing.Size(166, 22)
       Me.ToolStripMenuItem7.Text = "In floating tab"
       '
       'OpenInFloatingTabToolStripMenuItem
       '
       Me.OpenInFloatingTabToolStripMenuItem.Image = CType(resources.GetObject("OpenInFloatingTabToolStripMenuItem.Image"), System.Drawing.Image)
       Me.OpenInFloatingTabToolStripMenuItem.Name = "OpenInFloatingTabToolStripMenuItem"
       Me.OpenInFloatingTabToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.OpenInFloatingTabToolStripMenuItem.Text = "Open in floating tab"
       '
       'ToolStripSeparator19
       '
       Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
       Me.ToolStripSeparator19.Size = New System.Drawing.Size(254, 6)
       '
       'ZoomToolStripMenuItem
       '
       Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZoomToolStripMenuItem1, Me.ZoomToolStripMenuItem2})
       Me.ZoomToolStripMenuItem.Image = CType(resources.GetObject("ZoomToolStripMenuItem.Image"), System.Drawing.Image)
       Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
       Me.ZoomToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.ZoomToolStripMenuItem.Text = "Zoom"
       '
       'ZoomToolStripMenuItem1
       '
       Me.ZoomToolStripMenuItem1.Image = CType(resources.GetObject("ZoomToolStripMenuItem1.Image"), System.Drawing.Image)
       Me.ZoomToolStripMenuItem1.Name = "ZoomToolStripMenuItem1"
       Me.ZoomToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Up), System.Windows.Forms.Keys)
       Me.ZoomToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
       Me.ZoomToolStripMenuItem1.Text = "Zoom +"
       '
       'ZoomToolStripMenuItem2
       '
       Me.ZoomToolStripMenuItem2.Image = CType(resources.GetObject("ZoomToolStripMenuItem2.Image"), System.Drawing.Image)
       Me.ZoomToolStripMenuItem2.Name = "ZoomToolStripMenuItem2"
       Me.ZoomToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Down), System.Windows.Forms.Keys)
       Me.ZoomToolStripMenuItem2.Size = New System.Drawing.Size(179, 22)
       Me.ZoomToolStripMenuItem2.Text = "Zoom -"
       '
       'FullScreenToolStripMenuItem
       '
       Me.FullScreenToolStripMenuItem.Image = CType(resources.GetObject("FullScreenToolStripMenuItem.Image"), System.Drawing.Image)
       Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
       Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
       Me.FullScreenToolStripMenuItem.Text = "Full Screen"
       '
       'Sp2
       '
       Me.Sp2.Name = "Sp2"
       Me.Sp2.Size = New System.Drawing.Size(254, 6)
       '
       'PrintCurrentRowsToolStripMenuItem1
       '
       Me.PrintCurrentRowsToolStripMenuItem1.Name = "PrintCurrentRowsToolStripMenuItem1"
       Me.PrintCurrentRowsToolStripMenuItem1.Size = New System.Drawing.Size(257, 22)
       Me.PrintCurrentRowsToolStripMenuItem1.Text = "Print Current Rows"
       '
       'CopyToClipboardToolStripMenuItem1
       '
       Me.CopyToClipboardToolStripMenuItem1.Name = "CopyToClipboardToolStripMenuItem1"
       Me.CopyToClipboardToolStripMenuItem1.Size = New System.Drawing.Size(257, 22)
       Me.CopyToClipboardToolStripMenuItem1.Text = "Copy to Clipboard"
       '
       'cmsExcel
       '
       Me.cmsExcel.Image = CType(resources.GetObject("cmsExcel.Image"), System.Drawing.Image)
       Me.cmsExcel.Name = "cmsExcel"
       Me.cmsExcel.Size = New System.Drawing.Size(257, 22)
       Me.cmsExcel.Text = "Export to"
       '
       'cmsTabTables
       '
       Me.cmsTabTables.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAdd, Me.tsmRemove, Me.MaximizeTabToolStripMenuItem, Me.tsmSeparator, Me.RenameTabToolStripMenuItem, Me.tsmExportExcel, Me.ToolStripSeparator14, Me.ReloadToolStripMenuItem, Me.SaveChangesToolStripMenuItem})
       Me.cmsTabTables.Name = "contexTab"
       Me.cmsTabTables.Size = New System.Drawing.Size(191, 170)
       '
       'tsmAdd
       '
       Me.tsmAdd.Image = CType(resources.GetObject("tsmAdd.Image"), System.Drawing.Image)
       Me.tsmAdd.Name = "tsmAdd"
       Me.tsmAdd.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
       Me.tsmAdd.Size = New System.Drawing.Size(190, 22)
       Me.tsmAdd.Text = "New tab"
       '
       'tsmRemove
       '
       Me.tsmRemove.Image = CType(resources.GetObject("tsmRemove.Image"), System.Drawing.Image)
       Me.tsmRemove.Name = "tsmRemove"
       Me.tsmRemove.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
       Me.tsmRemove.Size = New System.Drawing.Size(190, 22)
       Me.tsmRemove.Text = "Close tab"
       '
       'MaximizeTabToolStripMenuItem
       '
       Me.MaximizeTabToolStripMenuItem.Name = "MaximizeTabToolStripMenuItem"
       Me.MaximizeTabToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
       Me.MaximizeTabToolStripMenuItem.Text = "Maximize tab"
       '
       'tsmSeparator
       '
       Me.tsmSeparator.Name = "tsmSeparator"
       Me.tsmSeparator.Size = New System.Drawing.Size(187, 6)
       '
       'RenameTabToolStripMenuItem
       '
       Me.RenameTabToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txtTabRename})
       Me.RenameTabToolStripMenuItem.Name = "RenameTabToolStripMenuItem"
       Me.RenameTabToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
       Me.RenameTabToolStripMenuItem.Text = "Rename Tab"
       '
       'txtTabRename
       '
       Me.txtTabRename.Name = "txtTabRename"
       Me.txtTabRename.Size = New System.Drawing.Size(100, 23)
       '
       'tsmExportExcel
       '
       Me.tsmExportExcel.Image = CType(resources.GetObject("tsmExportExcel.Image"), System.Drawing.Image)
       Me.tsmExportExcel.Name = "tsmExportExcel"
       Me.tsmExportExcel.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
       Me.tsmExportExcel.Size = New System.Drawing.Size(190, 22)
       Me.tsmExportExcel.Text = "Export to "
       '
       'ToolStripSeparator14
       '
       Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
       Me.ToolStripSeparator14.Size = New System.Drawing.Size(187, 6)
       '
       'ReloadToolStripMenuItem
       '
       Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
       Me.ReloadToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
       Me.ReloadToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
       Me.ReloadToolStripMenuItem.Text = "Reload Current"
       '
       'SaveChangesToolStripMenuItem
       '
       Me.SaveChangesToolStripMenuItem.Image = CType(resources.GetObject("SaveChangesToolStripMenuItem.Image"), System.Drawing.Image)
       Me.SaveChangesToolStripMenuItem.Name = "SaveChangesToolStripMenuItem"
       Me.SaveChangesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
       Me.SaveChangesToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
       Me.SaveChangesToolStripMenuItem.Text = "Save Changes "
       '
       'pnlPaging
       '
       Me.pnlPaging.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
       Me.pnlPaging.BackColor = System.Drawing.Color.White
       Me.pnlPaging.Controls.Add(Me.Label21)
       Me.pnlPaging.Controls.Add(Me.nud1)
       Me.pnlPaging.Controls.Add(Me.bn1)
       Me.pnlPaging.Controls.Add(Me.cboRowPage)
       Me.pnlPaging.Location = New System.Drawing.Point(810, 570)
       Me.pnlPaging.Name = "pnlPaging"
       Me.pnlPaging.Size = New System.Drawing.Size(320, 28)
       Me.pnlPaging.TabIndex = 176
       '
       'Label21
       '
       Me.Label21.AutoSize = True
       Me.Label21.Font = New System.Drawing.Font("Lucida Fax", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
       Me.Label21.Location = New System.Drawing.Point(10, 8)
       Me.Label21.Name = "Label21"
       Me.Label21.Size = New System.Drawing.Size(39, 14)
       Me.Label21.TabIndex = 185
       Me.Label21.Text = "Rows:"
       '
       'nud1
       '
       Me.nud1.Location = New System.Drawing.Point(102, 5)
       Me.nud1.Name = "nud1"
       Me.nud1.ReadOnly = True
       Me.nud1.Size = New System.Drawing.Size(47, 20)
       Me.nud1.TabIndex = 178
       Me.tt1.SetToolTip(Me.nud1, "Pages of rows")
       Me.nud1.Value = New Decimal(New Integer() {1, 0, 0, 0})
       '
       'bn1
       '
       Me.bn1.AddNewItem = Me.BindingNavigatorAddNewItem
       Me.bn1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                   Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
       Me.bn1.BackColor = System.Drawing.Color.WhiteSmoke
       Me.bn1.CountItem = Nothing
       Me.bn1.DeleteItem = Me.BindingNavigatorDeleteItem
       Me.bn1.Dock = System.Windows.Forms.DockStyle.None
       Me.bn1.Font = New System.Drawing.Font("Verdana", 8.25!)
       Me.bn1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
       Me.bn1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorAddNewItem})
       Me.bn1.Location = New System.Drawing.Point(162, 1)
       Me.bn1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
       Me.bn1.MoveLastItem = Me.BindingNavigatorMoveLastItem
       Me.bn1.MoveNextItem = Me.BindingNavigatorMoveNextItem
       Me.bn1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
       Me.bn1.Name = "bn1"
       Me.bn1.PositionItem = Me.tstxtPosition
       Me.bn1.RightToLeft = System.Windows.Forms.RightToLeft.No
       Me.bn1.Size = New System.Drawing.Size(147, 25)
       Me.bn1.TabIndex = 178
       '
       'BindingNavigatorAddNewItem
       '
       Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
       Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
       Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
       Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
       Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
       Me.BindingNavigatorAddNewItem.Text = "Add new"
       '
       'BindingNavigatorDeleteItem
       '
       Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
       Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
       Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
       Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
       Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
       Me.BindingNavigatorDeleteItem.Text = "Delete"
       '
       'BindingNavigatorSeparator
       '
       Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
       Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
       '
       'BindingNavigatorMoveFirstItem
       '
       Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
       Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
       Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
       Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
       Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
       Me.BindingNavigatorMoveFirstItem.Text = "Move first"
       '
       'BindingNavigatorMovePreviousItem
       '
       Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
       Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
       Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
       Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
       Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
       Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
       '
       'BindingNavigatorMoveNextItem
       '
       Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
       Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
       Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
       Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
       Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
       Me.BindingNavigatorMoveNextItem.Text = "Move next"
       '
       'BindingNavigatorMoveLastItem
       '
       Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
       Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
       Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
       Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
       Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
       Me.BindingNavigatorMoveLastItem.Text = "Move last"
       '
       'tstxtPosition
       '
       Me.tstxtPosition.Name = "tstxtPosition"
       Me.tstxtPosition.Size = New System.Drawing.Size(100, 23)
       Me.tstxtPosition.Text = "0"
       '
       'cboRowPage
       '
       Me.cboRowPage.FormattingEnabled = True
       InitializeComponentPart2()
       InitializeComponentPart3()
       InitializeComponentPart4()
       InitializeComponentPart5()
       InitializeComponentPart6()
    End Sub

    Friend WithEvents txthidecnn As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ImgList As System.Windows.Forms.ImageList
    Friend WithEvents txthidesv As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CreateDataBaseRoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateSchemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateSynonymToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateUserAsDBOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrLoadingTable As System.Windows.Forms.Timer
    Friend WithEvents cmsDataCell As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoadAnImageOnTheCellToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertDataFromFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticalRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InConfrontedTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenInFloatingTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sp2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintCurrentRowsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToClipboardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsTabTables As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaximizeTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RenameTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtTabRename As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsmExportExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveChangesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlPaging As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents nud1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents bn1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstxtPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents cboRowPage As System.Windows.Forms.ComboBox
    Friend WithEvents lblAllCount As System.Windows.Forms.Label
    Friend WithEvents btnAddDb As System.Windows.Forms.Button
    Friend WithEvents btnDeleteDb As System.Windows.Forms.Button
    Friend WithEvents btnNewTable As System.Windows.Forms.Button
    Friend WithEvents btnDeleteTable As System.Windows.Forms.Button
    Friend WithEvents btnUpdateTable As System.Windows.Forms.Button
    Friend WithEvents txthidecustom As System.Windows.Forms.TextBox
    Friend WithEvents txttableshow As System.Windows.Forms.TextBox
    Friend WithEvents pnlAreaInput As System.Windows.Forms.Panel
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnForward As System.Windows.Forms.Button
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents pnlAreaInputSmall As System.Windows.Forms.Panel
    Friend WithEvents btnExpandArea As System.Windows.Forms.Button
    Friend WithEvents btnCollapseArea As System.Windows.Forms.Button
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents FindReplaceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtColRow As System.Windows.Forms.TextBox
    Friend WithEvents btnHome As System.Windows.Forms.Button
    Friend WithEvents txtCellContent As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnRefreshtable As System.Windows.Forms.Button
    Friend WithEvents StatusStrip6 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton9 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents BackcolorCellToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackcolorRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackcolorRowToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordColorRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackcolorGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txthidetable1 As System.Windows.Forms.TextBox
    Friend WithEvents txthidesearch As System.Windows.Forms.TextBox
    Friend WithEvents lblDatabase As System.Windows.Forms.Label
    Friend WithEvents btnAddUser As System.Windows.Forms.Button
    Friend WithEvents btnDeleteUser As System.Windows.Forms.Button
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents lblCurrentDB As System.Windows.Forms.Label
    Friend WithEvents txthidetable As System.Windows.Forms.TextBox
    Friend WithEvents tbcMenu As System.Windows.Forms.TabControl
    Friend WithEvents TabFile As System.Windows.Forms.TabPage
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton7 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip5 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton6 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowershellToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSQLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton4 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents SaveCurrentTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExcelFormatToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabEdition As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnOpenAdSearch As System.Windows.Forms.Button
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents btnColHeaderVisible As System.Windows.Forms.Button
    Friend WithEvents btnFormatNull As System.Windows.Forms.Button
    Friend WithEvents btnAutoSizeColumns As System.Windows.Forms.Button
    Friend WithEvents btnNameColumn As System.Windows.Forms.Button
    Friend WithEvents btnNumericColumn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFilterMain As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents btnOpenChart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsddbAdd As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AddRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowMuchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tstxtHowMuch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AdvancedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsddbRemoveRow As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RemoveRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAllSelectedRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRowVisible As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tsDiscard As System.Windows.Forms.ToolStrip
    Friend WithEvents tsddbDiscard As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiDiscardAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiRevertDeleted As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiRevertModified As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RevertOnlyAddedRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnTableOfChanges As System.Windows.Forms.Button
    Friend WithEvents btnSave1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabManagement As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnOpenTSQL As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnRefreshDatabase As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabData As System.Windows.Forms.TabPage
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents tsVertical As System.Windows.Forms.ToolStrip
    Friend WithEvents tsddbVertical As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents OpenInConfrontedTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InFloatingTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRowInWindow As System.Windows.Forms.Button
    Friend WithEvents btnFloatingTable As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents btnExportExcel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnChartData As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents btnImportCSV As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabOperation As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnFindReplace As System.Windows.Forms.Button
    Friend WithEvents pnlColumnSort As System.Windows.Forms.Panel
    Friend WithEvents btnSortForm As System.Windows.Forms.Button
    Friend WithEvents btnClearSort As System.Windows.Forms.Button
    Friend WithEvents pnlDuplicates As System.Windows.Forms.Panel
    Friend WithEvents btnTopDuplicate As System.Windows.Forms.Button
    Friend WithEvents btnRemoveDuplicates As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnlCalculation As System.Windows.Forms.Panel
    Friend WithEvents btnCalculation As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabTableLayout As System.Windows.Forms.TabPage
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnProxySet As System.Windows.Forms.Button
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnAutoSaving As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnShowColumn As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbZoom As System.Windows.Forms.TrackBar
    Friend WithEvents lblPercentZoom As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnCustomSearch As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents btnCustomParameter As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabHelp As System.Windows.Forms.TabPage
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents btnFeedback As System.Windows.Forms.Button
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents btnELearning As System.Windows.Forms.Button
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnUpdatemenu As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents NewTaskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSavedQueryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txthideplatform As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlCount As System.Windows.Forms.Panel
    Friend WithEvents lblAllcount2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents tt1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnShowMenu As System.Windows.Forms.Button
    Friend WithEvents btnhideMenu As System.Windows.Forms.Button
    Friend WithEvents pbClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbClose1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblshowuser As System.Windows.Forms.Label
    Friend WithEvents Timersave As System.Windows.Forms.Timer
    Friend WithEvents cmsTreeview As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InANewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InCurrentTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InFloatingTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TableInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlphabeticalOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComparatibleOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshTreeviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadTreeviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DisconnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip8 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsTablesOpen As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsTablesClose As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboSelectdb As System.Windows.Forms.ComboBox
    Friend WithEvents cmsColumnHeader As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearAllSortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GetColumnNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwapFirstColumnWithLastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHideColumnToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spc1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TCTreev As System.Windows.Forms.TabControl
    Friend WithEvents tab1 As System.Windows.Forms.TabPage
    Friend WithEvents Tree1 As System.Windows.Forms.TreeView
    Friend WithEvents tab2 As System.Windows.Forms.TabPage
    Friend WithEvents tree2 As System.Windows.Forms.TreeView
    Friend WithEvents tab3 As System.Windows.Forms.TabPage
    Friend WithEvents tree3 As System.Windows.Forms.TreeView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ServerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbCnnStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRefreshTree As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents pnlSearchTree As System.Windows.Forms.Panel
    Friend WithEvents btnSearchInTree As System.Windows.Forms.Button
    Friend WithEvents btnEsc As System.Windows.Forms.Button
    Friend WithEvents txtTest As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents scMainTabControl As System.Windows.Forms.SplitContainer
    Friend WithEvents scMainChart As System.Windows.Forms.SplitContainer
    Friend WithEvents scWelcomeTop As System.Windows.Forms.SplitContainer
    Friend WithEvents dgv1 As System.Windows.Forms.DataGridView
    Friend WithEvents scWelcomeBottom As System.Windows.Forms.SplitContainer
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents llFeedback As System.Windows.Forms.LinkLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnShowHow As System.Windows.Forms.Button
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents cbShowAgain As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents pnlback As System.Windows.Forms.Panel
    Friend WithEvents pbNORVEDEX As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents llEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents llKnow As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNewFeatures As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents llActivate As System.Windows.Forms.LinkLabel
    Friend WithEvents llRead As System.Windows.Forms.LinkLabel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents tcTables As System.Windows.Forms.TabControl
    Friend WithEvents tbHome As System.Windows.Forms.TabPage
    Friend WithEvents scSideRigth As System.Windows.Forms.SplitContainer
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnShowAll As System.Windows.Forms.Button
    Friend WithEvents btnHideAll As System.Windows.Forms.Button
    Friend WithEvents clb1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnClearFilters As System.Windows.Forms.Button
    Friend WithEvents btnApplySort As System.Windows.Forms.Button
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents clb2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblToolTips As System.Windows.Forms.Label
    Friend WithEvents pnlSumAvg As System.Windows.Forms.Panel
    Friend WithEvents lblSumAvg As System.Windows.Forms.Label
    Friend WithEvents tmr3 As System.Windows.Forms.Timer
    Friend WithEvents nti1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuIcon As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmiDeleteDatabse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateChangeDeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualizationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunAtStartupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hp1 As System.Windows.Forms.HelpProvider
    Friend WithEvents tmrMainSave As System.Windows.Forms.Timer
    Friend WithEvents cmsRowHeader As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddOneRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tstxtHowManyFromMenu As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteOnlySelectedRowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllSelectedRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsFirstRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsLastRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BrowserRowInWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RowHeightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txthidedb As System.Windows.Forms.TextBox
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pbSaving As System.Windows.Forms.ProgressBar
    Friend WithEvents tsAlertMessage As System.Windows.Forms.ToolStrip
    Friend WithEvents tsddbMessage As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmiNewVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiTrial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiGetDiscount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbFeedback As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents OpenFeedbackFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportABugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnReconnection As System.Windows.Forms.Button
    Friend WithEvents cmsOtherTabs As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportGridToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintCurrentRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TmrAfterFirst As System.Windows.Forms.Timer
    Friend WithEvents SortColumnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
