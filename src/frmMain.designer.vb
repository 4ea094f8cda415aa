Imports System.ComponentModel
Imports System.Windows.Forms
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.statusText = New System.Windows.Forms.ToolStripStatusLabel()
        Me.prgBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AboutItToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblMinimize = New System.Windows.Forms.Label()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.panelExit = New System.Windows.Forms.Panel()
        Me.Panel85 = New System.Windows.Forms.Panel()
        Me.Panel84 = New System.Windows.Forms.Panel()
        Me.Panel83 = New System.Windows.Forms.Panel()
        Me.Panel74 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnExitCancel = New System.Windows.Forms.Button()
        Me.btnExitYes = New System.Windows.Forms.Button()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.My_BgWorker = New System.ComponentModel.BackgroundWorker()
        Me.tblMain = New System.Windows.Forms.TableLayoutPanel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblFiles = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTotalNumbers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDuplicateNumbers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblUniqueNumbers = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblFilterCounter = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.tlsAddFiles = New System.Windows.Forms.ToolStripButton()
        Me.tlsAddFolders = New System.Windows.Forms.ToolStripButton()
        Me.tlsSaveNumbers = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlsClearFiles = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlsFilterNumbers = New System.Windows.Forms.ToolStripButton()
        Me.tlsActivate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlsExtract = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.lstFiles = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtTemp = New System.Windows.Forms.RichTextBox()
        Me.panelFiles = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClearFiles = New System.Windows.Forms.Button()
        Me.btnAddFolder = New System.Windows.Forms.Button()
        Me.btnAddFiles = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.panelProcessing = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.Panel68 = New System.Windows.Forms.Panel()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.Panel71 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblStatusPro = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.chkAuto = New System.Windows.Forms.CheckBox()
        Me.chkShowSer = New System.Windows.Forms.CheckBox()
        Me.chkRemDups = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.chkOtherSlides = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.chkComment = New System.Windows.Forms.CheckBox()
        Me.chkFootNote = New System.Windows.Forms.CheckBox()
        Me.chkEndNote = New System.Windows.Forms.CheckBox()
        Me.chkTextFrame = New System.Windows.Forms.CheckBox()
        Me.chkHeader = New System.Windows.Forms.CheckBox()
        Me.chkFooter = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button_unregister = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.lstNumbersList = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.txtNumbers = New System.Windows.Forms.RichTextBox()
        Me.panelNumbers = New System.Windows.Forms.Panel()
        Me.tblNumberNavigation = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClearNumbers = New System.Windows.Forms.Button()
        Me.Save_button = New System.Windows.Forms.Button()
        Me.filter_button = New System.Windows.Forms.Button()
        Me.setting_button = New System.Windows.Forms.Button()
        Me.panelSave = New System.Windows.Forms.Panel()
        Me.btnHideSave = New System.Windows.Forms.Button()
        Me.btnCancelSave = New System.Windows.Forms.Button()
        Me.btnSaveNumbers = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tdv_radio = New System.Windows.Forms.RadioButton()
        Me.nlv_radio = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.csv_radio = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddFolders = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSaveReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStartExtracting = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFilterNumbers = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFilterMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearNumbers = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveDuplicates = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSaveNumbers = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOnlineHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panelSearchDir = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbLoadOnly = New System.Windows.Forms.ComboBox()
        Me.chkLoadOnly = New System.Windows.Forms.CheckBox()
        Me.btnChangeFolder = New System.Windows.Forms.Button()
        Me.optNativeDirectory = New System.Windows.Forms.RadioButton()
        Me.optAllDirectories = New System.Windows.Forms.RadioButton()
        Me.Panel82 = New System.Windows.Forms.Panel()
        Me.lblSelectedDir = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.chkTextFiles = New System.Windows.Forms.CheckBox()
        Me.chkPowerpointFiles = New System.Windows.Forms.CheckBox()
        Me.chkExcelFiles = New System.Windows.Forms.CheckBox()
        Me.chkPublisherFiles = New System.Windows.Forms.CheckBox()
        Me.chkPDFFiles = New System.Windows.Forms.CheckBox()
        Me.chkAllFilesSerOn = New System.Windows.Forms.CheckBox()
        Me.chkWordFiles = New System.Windows.Forms.CheckBox()
        Me.Panel75 = New System.Windows.Forms.Panel()
        Me.Panel76 = New System.Windows.Forms.Panel()
        Me.Panel77 = New System.Windows.Forms.Panel()
        Me.Panel78 = New System.Windows.Forms.Panel()
        Me.Panel79 = New System.Windows.Forms.Panel()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.btnCancelSer = New System.Windows.Forms.Button()
        Me.btnLoadFiles = New System.Windows.Forms.Button()
        Me.Panel81 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.clmFileName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmPath = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmWords = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmLine = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmStatus = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmPages = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmChars = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmAmount = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmCharsSp = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dlgColour = New System.Windows.Forms.ColorDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.panelOtp = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.panelExit.SuspendLayout()
        Me.tblMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.panelFiles.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.panelProcessing.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.panelNumbers.SuspendLayout()
        Me.tblNumberNavigation.SuspendLayout()
        Me.panelSave.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.panelSearchDir.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.panelOtp.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1295848087_page_white_word.png")
        Me.ImageList1.Images.SetKeyName(1, "1295848121_page_excel.png")
        Me.ImageList1.Images.SetKeyName(2, "1295848139_page_white_powerpoint.png")
        Me.ImageList1.Images.SetKeyName(3, "1295848151_page_white_text.png")
        Me.ImageList1.Images.SetKeyName(4, "1295849139_file-pdf.png")
        Me.ImageList1.Images.SetKeyName(5, "gtk-edit.png")
        Me.ImageList1.Images.SetKeyName(6, "icon_tutorial_publisher.gif")
        '
        'statusText
        '
        Me.statusText.AutoSize = False
        Me.statusText.Name = "statusText"
        Me.statusText.Size = New System.Drawing.Size(467, 17)
        Me.statusText.Text = " Status : Idle"
        Me.statusText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prgBar
        '
        Me.prgBar.AutoSize = False
        Me.prgBar.Name = "prgBar"
        Me.prgBar.Size = New System.Drawing.Size(150, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(81, 17)
        Me.ToolStripStatusLabel1.Text = "LanmeMex"
        '
        'AboutItToolStripMenuItem
        '
        Me.AboutItToolStripMenuItem.Name = "AboutItToolStripMenuItem"
        Me.AboutItToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutItToolStripMenuItem.Text = "About It"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RegisterToolStripMenuItem.Text = "Register"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'lblMinimize
        '
        Me.lblMinimize.BackColor = System.Drawing.Color.Transparent
        Me.lblMinimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMinimize.Location = New System.Drawing.Point(1327, 13)
        Me.lblMinimize.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinimize.Name = "lblMinimize"
        Me.lblMinimize.Size = New System.Drawing.Size(37, 24)
        Me.lblMinimize.TabIndex = 19
        '
        'lblClose
        '
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClose.Location = New System.Drawing.Point(1368, 13)
        Me.lblClose.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(37, 24)
        Me.lblClose.TabIndex = 18
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Multiselect = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'panelExit
        '
        Me.panelExit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panelExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelExit.Controls.Add(Me.Panel85)
        Me.panelExit.Controls.Add(Me.Panel84)
        Me.panelExit.Controls.Add(Me.Panel83)
        Me.panelExit.Controls.Add(Me.Panel74)
        Me.panelExit.Controls.Add(Me.Label46)
        Me.panelExit.Controls.Add(Me.Panel1)
        Me.panelExit.Controls.Add(Me.btnExitCancel)
        Me.panelExit.Controls.Add(Me.btnExitYes)
        Me.panelExit.Controls.Add(Me.Panel55)
        Me.panelExit.Controls.Add(Me.Label47)
        Me.panelExit.Location = New System.Drawing.Point(289, 220)
        Me.panelExit.Name = "panelExit"
        Me.panelExit.Size = New System.Drawing.Size(281, 135)
        Me.panelExit.TabIndex = 108
        Me.panelExit.Visible = False
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel85.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel85.Location = New System.Drawing.Point(3, 0)
        Me.Panel85.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(273, 2)
        Me.Panel85.TabIndex = 72
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel84.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel84.Location = New System.Drawing.Point(3, 131)
        Me.Panel84.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(273, 2)
        Me.Panel84.TabIndex = 71
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel83.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel83.Location = New System.Drawing.Point(0, 0)
        Me.Panel83.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(3, 133)
        Me.Panel83.TabIndex = 68
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel74.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel74.Location = New System.Drawing.Point(276, 0)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(3, 133)
        Me.Panel74.TabIndex = 67
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Indigo
        Me.Label46.Location = New System.Drawing.Point(49, 52)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(192, 24)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Do you want to Exit ?"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(14, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(252, 1)
        Me.Panel1.TabIndex = 31
        '
        'btnExitCancel
        '
        Me.btnExitCancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitCancel.ForeColor = System.Drawing.Color.Maroon
        Me.btnExitCancel.Location = New System.Drawing.Point(145, 95)
        Me.btnExitCancel.Name = "btnExitCancel"
        Me.btnExitCancel.Size = New System.Drawing.Size(50, 22)
        Me.btnExitCancel.TabIndex = 30
        Me.btnExitCancel.Text = "No"
        Me.btnExitCancel.UseVisualStyleBackColor = True
        '
        'btnExitYes
        '
        Me.btnExitYes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitYes.ForeColor = System.Drawing.Color.Maroon
        Me.btnExitYes.Location = New System.Drawing.Point(82, 95)
        Me.btnExitYes.Name = "btnExitYes"
        Me.btnExitYes.Size = New System.Drawing.Size(61, 22)
        Me.btnExitYes.TabIndex = 29
        Me.btnExitYes.Text = "Yes"
        Me.btnExitYes.UseVisualStyleBackColor = True
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Lavender
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Location = New System.Drawing.Point(14, 36)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(254, 1)
        Me.Panel55.TabIndex = 5
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Maroon
        Me.Label47.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.application_exit
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(14, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(255, 35)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "     Exit Application"
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Maroon
        Me.Panel56.Location = New System.Drawing.Point(13, 79)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(270, 1)
        Me.Panel56.TabIndex = 18
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(12, 25)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(147, 14)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Files :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Maroon
        Me.Panel57.Location = New System.Drawing.Point(13, 41)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(270, 1)
        Me.Panel57.TabIndex = 11
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(160, 101)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(125, 14)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "0"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.UseMnemonic = False
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(160, 82)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(117, 14)
        Me.Label50.TabIndex = 17
        Me.Label50.Text = "0"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(160, 63)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(117, 14)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(160, 120)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(117, 15)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "0"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(7, 82)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 14)
        Me.Label53.TabIndex = 16
        Me.Label53.Text = "Chars & Spaces :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label53.UseMnemonic = False
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(160, 44)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(117, 14)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "0"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(12, 44)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(147, 14)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Words :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(160, 140)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(117, 14)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "0"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Maroon
        Me.Panel58.Location = New System.Drawing.Point(13, 137)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(270, 1)
        Me.Panel58.TabIndex = 15
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(160, 25)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(117, 14)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "0"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(12, 63)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(147, 14)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "Characters :"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(12, 140)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(147, 14)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Amount :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Maroon
        Me.Panel59.Location = New System.Drawing.Point(13, 117)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(270, 1)
        Me.Panel59.TabIndex = 14
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Maroon
        Me.Panel60.Location = New System.Drawing.Point(13, 60)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(270, 1)
        Me.Panel60.TabIndex = 12
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(4, 101)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(155, 14)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Lines :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label60.UseMnemonic = False
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(12, 120)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(147, 15)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Pages :"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Maroon
        Me.Panel61.Location = New System.Drawing.Point(13, 98)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(270, 1)
        Me.Panel61.TabIndex = 13
        '
        'BackgroundWorker1
        '
        '
        'My_BgWorker
        '
        '
        'tblMain
        '
        Me.tblMain.ColumnCount = 1
        Me.tblMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblMain.Controls.Add(Me.StatusStrip1, 0, 3)
        Me.tblMain.Controls.Add(Me.ToolStrip2, 0, 1)
        Me.tblMain.Controls.Add(Me.SplitContainer1, 0, 2)
        Me.tblMain.Controls.Add(Me.mnuMain, 0, 0)
        Me.tblMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblMain.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tblMain.Location = New System.Drawing.Point(0, 0)
        Me.tblMain.Name = "tblMain"
        Me.tblMain.RowCount = 4
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblMain.Size = New System.Drawing.Size(1192, 729)
        Me.tblMain.TabIndex = 109
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.lblFiles, Me.ToolStripStatusLabel3, Me.lblTotalNumbers, Me.ToolStripStatusLabel4, Me.lblDuplicateNumbers, Me.ToolStripStatusLabel5, Me.lblUniqueNumbers, Me.ToolStripStatusLabel6, Me.lblFilterCounter})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 709)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(1192, 20)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 114
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(60, 15)
        Me.ToolStripStatusLabel2.Text = "Total Files : "
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFiles
        '
        Me.lblFiles.AutoSize = False
        Me.lblFiles.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lblFiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiles.Name = "lblFiles"
        Me.lblFiles.Size = New System.Drawing.Size(30, 15)
        Me.lblFiles.Text = "0"
        Me.lblFiles.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(153, 15)
        Me.ToolStripStatusLabel3.Text = "Total Phone Numbers : "
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalNumbers
        '
        Me.lblTotalNumbers.AutoSize = False
        Me.lblTotalNumbers.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lblTotalNumbers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalNumbers.Name = "lblTotalNumbers"
        Me.lblTotalNumbers.Size = New System.Drawing.Size(30, 15)
        Me.lblTotalNumbers.Text = "0"
        Me.lblTotalNumbers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(179, 15)
        Me.ToolStripStatusLabel4.Text = "Duplicate Phone Numbers : "
        Me.ToolStripStatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDuplicateNumbers
        '
        Me.lblDuplicateNumbers.AutoSize = False
        Me.lblDuplicateNumbers.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.lblDuplicateNumbers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuplicateNumbers.Name = "lblDuplicateNumbers"
        Me.lblDuplicateNumbers.Size = New System.Drawing.Size(30, 15)
        Me.lblDuplicateNumbers.Text = "0"
        Me.lblDuplicateNumbers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(165, 15)
        Me.ToolStripStatusLabel5.Text = "Unique Phone Numbers : "
        Me.ToolStripStatusLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUniqueNumbers
        '
        Me.lblUniqueNumbers.AutoSize = False
        Me.lblUniqueNumbers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUniqueNumbers.Name = "lblUniqueNumbers"
        Me.lblUniqueNumbers.Size = New System.Drawing.Size(30, 15)
        Me.lblUniqueNumbers.Text = " 0"
        Me.lblUniqueNumbers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(162, 15)
        Me.ToolStripStatusLabel6.Text = "Filtered Phone Number"
        '
        'lblFilterCounter
        '
        Me.lblFilterCounter.Name = "lblFilterCounter"
        Me.lblFilterCounter.Size = New System.Drawing.Size(21, 15)
        Me.lblFilterCounter.Text = "0 "
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlsAddFiles, Me.tlsAddFolders, Me.tlsSaveNumbers, Me.ToolStripSeparator3, Me.tlsClearFiles, Me.ToolStripSeparator4, Me.tlsFilterNumbers, Me.tlsActivate, Me.ToolStripSeparator5, Me.tlsExtract})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(1192, 31)
        Me.ToolStrip2.TabIndex = 113
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'tlsAddFiles
        '
        Me.tlsAddFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsAddFiles.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.pn_add_source_copy
        Me.tlsAddFiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsAddFiles.Name = "tlsAddFiles"
        Me.tlsAddFiles.Size = New System.Drawing.Size(24, 28)
        Me.tlsAddFiles.Text = "&New"
        Me.tlsAddFiles.ToolTipText = "Add Files"
        '
        'tlsAddFolders
        '
        Me.tlsAddFolders.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsAddFolders.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.folder_open_document_text
        Me.tlsAddFolders.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsAddFolders.Name = "tlsAddFolders"
        Me.tlsAddFolders.Size = New System.Drawing.Size(24, 28)
        Me.tlsAddFolders.Text = "&Open"
        Me.tlsAddFolders.ToolTipText = "Add Folder"
        '
        'tlsSaveNumbers
        '
        Me.tlsSaveNumbers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsSaveNumbers.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.page_save_16
        Me.tlsSaveNumbers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsSaveNumbers.Name = "tlsSaveNumbers"
        Me.tlsSaveNumbers.Size = New System.Drawing.Size(24, 28)
        Me.tlsSaveNumbers.Text = "&Save"
        Me.tlsSaveNumbers.ToolTipText = "Save Extracted Phone Numbers"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 31)
        '
        'tlsClearFiles
        '
        Me.tlsClearFiles.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsClearFiles.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.ed_delete
        Me.tlsClearFiles.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsClearFiles.Name = "tlsClearFiles"
        Me.tlsClearFiles.Size = New System.Drawing.Size(24, 28)
        Me.tlsClearFiles.Text = "C&ut"
        Me.tlsClearFiles.ToolTipText = "Clear File List"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 31)
        '
        'tlsFilterNumbers
        '
        Me.tlsFilterNumbers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsFilterNumbers.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.filter_16x16
        Me.tlsFilterNumbers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsFilterNumbers.Name = "tlsFilterNumbers"
        Me.tlsFilterNumbers.Size = New System.Drawing.Size(24, 28)
        Me.tlsFilterNumbers.Text = "He&lp"
        Me.tlsFilterNumbers.ToolTipText = "Filter Phone Numbers"
        '
        'tlsActivate
        '
        Me.tlsActivate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsActivate.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._1299752022_key
        Me.tlsActivate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsActivate.Name = "tlsActivate"
        Me.tlsActivate.Size = New System.Drawing.Size(24, 28)
        Me.tlsActivate.Text = "He&lp"
        Me.tlsActivate.ToolTipText = "Activate It"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 31)
        '
        'tlsExtract
        '
        Me.tlsExtract.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsExtract.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._014_view
        Me.tlsExtract.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsExtract.Name = "tlsExtract"
        Me.tlsExtract.Size = New System.Drawing.Size(24, 28)
        Me.tlsExtract.Text = "&Paste"
        Me.tlsExtract.ToolTipText = "Start Extracting Phone Numbers"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 59)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainer1.Size = New System.Drawing.Size(1186, 647)
        Me.SplitContainer1.SplitterDistance = 311
        Me.SplitContainer1.TabIndex = 109
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1186, 311)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Firebrick
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(5, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1176, 40)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "File List - Add Files to Find Phone Numbers"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 77.21212!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.78788!))
        Me.TableLayoutPanel2.Controls.Add(Me.SplitContainer2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 45)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1178, 262)
        Me.TableLayoutPanel2.TabIndex = 111
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.lstFiles)
        Me.SplitContainer2.Panel1.Controls.Add(Me.txtTemp)
        Me.SplitContainer2.Panel1MinSize = 200
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.panelFiles)
        Me.SplitContainer2.Size = New System.Drawing.Size(903, 256)
        Me.SplitContainer2.SplitterDistance = 200
        Me.SplitContainer2.TabIndex = 112
        '
        'lstFiles
        '
        Me.lstFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lstFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFiles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFiles.FullRowSelect = True
        Me.lstFiles.GridLines = True
        Me.lstFiles.Location = New System.Drawing.Point(0, 0)
        Me.lstFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstFiles.Name = "lstFiles"
        Me.lstFiles.Size = New System.Drawing.Size(903, 200)
        Me.lstFiles.SmallImageList = Me.ImageList1
        Me.lstFiles.TabIndex = 114
        Me.lstFiles.UseCompatibleStateImageBehavior = False
        Me.lstFiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File Name"
        Me.ColumnHeader1.Width = 245
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "File Path"
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Phone Number(s) Found"
        Me.ColumnHeader3.Width = 205
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Status"
        Me.ColumnHeader5.Width = 167
        '
        'txtTemp
        '
        Me.txtTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTemp.Location = New System.Drawing.Point(0, 0)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(903, 200)
        Me.txtTemp.TabIndex = 75
        Me.txtTemp.Text = ""
        '
        'panelFiles
        '
        Me.panelFiles.Controls.Add(Me.TableLayoutPanel1)
        Me.panelFiles.Controls.Add(Me.panelProcessing)
        Me.panelFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelFiles.Location = New System.Drawing.Point(0, 0)
        Me.panelFiles.Name = "panelFiles"
        Me.panelFiles.Size = New System.Drawing.Size(903, 52)
        Me.panelFiles.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnClearFiles, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAddFolder, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAddFiles, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStart, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(903, 52)
        Me.TableLayoutPanel1.TabIndex = 111
        '
        'btnClearFiles
        '
        Me.btnClearFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearFiles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearFiles.ForeColor = System.Drawing.Color.Indigo
        Me.btnClearFiles.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._1299751234_media_playlist_clear
        Me.btnClearFiles.Location = New System.Drawing.Point(403, 3)
        Me.btnClearFiles.Name = "btnClearFiles"
        Me.btnClearFiles.Size = New System.Drawing.Size(194, 46)
        Me.btnClearFiles.TabIndex = 14
        Me.btnClearFiles.Text = " Clear File List"
        Me.btnClearFiles.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClearFiles.UseVisualStyleBackColor = True
        '
        'btnAddFolder
        '
        Me.btnAddFolder.BackColor = System.Drawing.SystemColors.Control
        Me.btnAddFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAddFolder.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAddFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddFolder.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFolder.ForeColor = System.Drawing.Color.Indigo
        Me.btnAddFolder.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.folder_open_document_text
        Me.btnAddFolder.Location = New System.Drawing.Point(203, 3)
        Me.btnAddFolder.Name = "btnAddFolder"
        Me.btnAddFolder.Size = New System.Drawing.Size(194, 46)
        Me.btnAddFolder.TabIndex = 11
        Me.btnAddFolder.Text = " Add Folder"
        Me.btnAddFolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddFolder.UseVisualStyleBackColor = True
        '
        'btnAddFiles
        '
        Me.btnAddFiles.AutoEllipsis = True
        Me.btnAddFiles.BackColor = System.Drawing.SystemColors.Control
        Me.btnAddFiles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAddFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAddFiles.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAddFiles.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnAddFiles.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFiles.ForeColor = System.Drawing.Color.Indigo
        Me.btnAddFiles.Image = CType(resources.GetObject("btnAddFiles.Image"), System.Drawing.Image)
        Me.btnAddFiles.Location = New System.Drawing.Point(3, 3)
        Me.btnAddFiles.Name = "btnAddFiles"
        Me.btnAddFiles.Size = New System.Drawing.Size(194, 46)
        Me.btnAddFiles.TabIndex = 10
        Me.btnAddFiles.Tag = ""
        Me.btnAddFiles.Text = "Add Files"
        Me.btnAddFiles.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddFiles.UseMnemonic = False
        Me.btnAddFiles.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStart.Font = New System.Drawing.Font("Trebuchet MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.ForeColor = System.Drawing.Color.Firebrick
        Me.btnStart.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._014_view
        Me.btnStart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStart.Location = New System.Drawing.Point(603, 3)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(294, 46)
        Me.btnStart.TabIndex = 13
        Me.btnStart.Text = " Start Search"
        Me.btnStart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'panelProcessing
        '
        Me.panelProcessing.BackColor = System.Drawing.Color.White
        Me.panelProcessing.Controls.Add(Me.Panel10)
        Me.panelProcessing.Controls.Add(Me.cmdStop)
        Me.panelProcessing.Controls.Add(Me.Panel68)
        Me.panelProcessing.Controls.Add(Me.Panel69)
        Me.panelProcessing.Controls.Add(Me.Panel70)
        Me.panelProcessing.Controls.Add(Me.Panel71)
        Me.panelProcessing.Controls.Add(Me.Label7)
        Me.panelProcessing.Controls.Add(Me.Label8)
        Me.panelProcessing.Controls.Add(Me.lblStatusPro)
        Me.panelProcessing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelProcessing.Location = New System.Drawing.Point(0, 0)
        Me.panelProcessing.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.panelProcessing.Name = "panelProcessing"
        Me.panelProcessing.Size = New System.Drawing.Size(903, 52)
        Me.panelProcessing.TabIndex = 112
        Me.panelProcessing.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkGray
        Me.Panel10.Location = New System.Drawing.Point(219, 6)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 32)
        Me.Panel10.TabIndex = 72
        '
        'cmdStop
        '
        Me.cmdStop.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStop.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdStop.Location = New System.Drawing.Point(120, 5)
        Me.cmdStop.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(87, 33)
        Me.cmdStop.TabIndex = 13
        Me.cmdStop.Text = "Stop"
        Me.cmdStop.UseVisualStyleBackColor = True
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel68.Location = New System.Drawing.Point(1, 0)
        Me.Panel68.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(901, 1)
        Me.Panel68.TabIndex = 71
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel69.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel69.Location = New System.Drawing.Point(1, 51)
        Me.Panel69.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(901, 1)
        Me.Panel69.TabIndex = 70
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel70.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel70.Location = New System.Drawing.Point(902, 0)
        Me.Panel70.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(1, 52)
        Me.Panel70.TabIndex = 66
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel71.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel71.Location = New System.Drawing.Point(0, 0)
        Me.Panel71.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(1, 52)
        Me.Panel71.TabIndex = 65
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.IndianRed
        Me.Label7.Location = New System.Drawing.Point(1, 22)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 16)
        Me.Label7.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.IndianRed
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(4, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 16)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Please Wait..."
        '
        'lblStatusPro
        '
        Me.lblStatusPro.AutoSize = True
        Me.lblStatusPro.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusPro.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusPro.ForeColor = System.Drawing.Color.IndianRed
        Me.lblStatusPro.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatusPro.Location = New System.Drawing.Point(237, 10)
        Me.lblStatusPro.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStatusPro.Name = "lblStatusPro"
        Me.lblStatusPro.Size = New System.Drawing.Size(105, 18)
        Me.lblStatusPro.TabIndex = 23
        Me.lblStatusPro.Text = "Processing..."
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(912, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(263, 256)
        Me.TableLayoutPanel6.TabIndex = 110
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._1266059672_package_settings1
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(5, 1)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(253, 25)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "        Options"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 30)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 20)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(255, 205)
        Me.TabControl1.TabIndex = 76
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel7)
        Me.TabPage1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(247, 175)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.chkAuto, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.chkShowSer, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.chkRemDups, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(241, 169)
        Me.TableLayoutPanel7.TabIndex = 18
        '
        'chkAuto
        '
        Me.chkAuto.AutoSize = True
        Me.chkAuto.Checked = True
        Me.chkAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAuto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAuto.ForeColor = System.Drawing.Color.Maroon
        Me.chkAuto.Location = New System.Drawing.Point(10, 59)
        Me.chkAuto.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Size = New System.Drawing.Size(228, 50)
        Me.chkAuto.TabIndex = 16
        Me.chkAuto.Text = "Auto Extract"
        Me.chkAuto.UseVisualStyleBackColor = True
        '
        'chkShowSer
        '
        Me.chkShowSer.Checked = True
        Me.chkShowSer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowSer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkShowSer.ForeColor = System.Drawing.Color.Maroon
        Me.chkShowSer.Location = New System.Drawing.Point(10, 115)
        Me.chkShowSer.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.chkShowSer.Name = "chkShowSer"
        Me.chkShowSer.Size = New System.Drawing.Size(228, 51)
        Me.chkShowSer.TabIndex = 15
        Me.chkShowSer.Text = "Show Files Options"
        Me.chkShowSer.UseMnemonic = False
        Me.chkShowSer.UseVisualStyleBackColor = True
        '
        'chkRemDups
        '
        Me.chkRemDups.Checked = True
        Me.chkRemDups.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRemDups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkRemDups.ForeColor = System.Drawing.Color.Maroon
        Me.chkRemDups.Location = New System.Drawing.Point(10, 3)
        Me.chkRemDups.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.chkRemDups.Name = "chkRemDups"
        Me.chkRemDups.Size = New System.Drawing.Size(228, 50)
        Me.chkRemDups.TabIndex = 15
        Me.chkRemDups.Text = "Remove Duplicates"
        Me.chkRemDups.UseMnemonic = False
        Me.chkRemDups.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(247, 175)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Text"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.chkOtherSlides, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.CheckBox6, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.chkComment, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.chkFootNote, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.chkEndNote, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.chkTextFrame, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.chkHeader, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.chkFooter, 0, 3)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(178, 162)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'chkOtherSlides
        '
        Me.chkOtherSlides.AutoSize = True
        Me.chkOtherSlides.Checked = True
        Me.chkOtherSlides.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOtherSlides.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkOtherSlides.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOtherSlides.ForeColor = System.Drawing.Color.Maroon
        Me.chkOtherSlides.Location = New System.Drawing.Point(93, 123)
        Me.chkOtherSlides.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkOtherSlides.Name = "chkOtherSlides"
        Me.chkOtherSlides.Size = New System.Drawing.Size(81, 36)
        Me.chkOtherSlides.TabIndex = 9
        Me.chkOtherSlides.Text = "Master Slides"
        Me.chkOtherSlides.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.Color.Maroon
        Me.CheckBox6.Location = New System.Drawing.Point(4, 3)
        Me.CheckBox6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(81, 34)
        Me.CheckBox6.TabIndex = 8
        Me.CheckBox6.Text = "Plain Text"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'chkComment
        '
        Me.chkComment.AutoSize = True
        Me.chkComment.Checked = True
        Me.chkComment.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkComment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkComment.ForeColor = System.Drawing.Color.Maroon
        Me.chkComment.Location = New System.Drawing.Point(93, 83)
        Me.chkComment.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkComment.Name = "chkComment"
        Me.chkComment.Size = New System.Drawing.Size(81, 34)
        Me.chkComment.TabIndex = 8
        Me.chkComment.Text = "Comments"
        Me.chkComment.UseVisualStyleBackColor = True
        '
        'chkFootNote
        '
        Me.chkFootNote.AutoSize = True
        Me.chkFootNote.Checked = True
        Me.chkFootNote.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFootNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkFootNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFootNote.ForeColor = System.Drawing.Color.Maroon
        Me.chkFootNote.Location = New System.Drawing.Point(93, 43)
        Me.chkFootNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkFootNote.Name = "chkFootNote"
        Me.chkFootNote.Size = New System.Drawing.Size(81, 34)
        Me.chkFootNote.TabIndex = 8
        Me.chkFootNote.Text = "FootNotes"
        Me.chkFootNote.UseVisualStyleBackColor = True
        '
        'chkEndNote
        '
        Me.chkEndNote.AutoSize = True
        Me.chkEndNote.Checked = True
        Me.chkEndNote.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEndNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkEndNote.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEndNote.ForeColor = System.Drawing.Color.Maroon
        Me.chkEndNote.Location = New System.Drawing.Point(93, 3)
        Me.chkEndNote.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkEndNote.Name = "chkEndNote"
        Me.chkEndNote.Size = New System.Drawing.Size(81, 34)
        Me.chkEndNote.TabIndex = 8
        Me.chkEndNote.Text = "EndNotes"
        Me.chkEndNote.UseVisualStyleBackColor = True
        '
        'chkTextFrame
        '
        Me.chkTextFrame.AutoSize = True
        Me.chkTextFrame.Checked = True
        Me.chkTextFrame.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTextFrame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkTextFrame.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTextFrame.ForeColor = System.Drawing.Color.Maroon
        Me.chkTextFrame.Location = New System.Drawing.Point(4, 43)
        Me.chkTextFrame.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkTextFrame.Name = "chkTextFrame"
        Me.chkTextFrame.Size = New System.Drawing.Size(81, 34)
        Me.chkTextFrame.TabIndex = 8
        Me.chkTextFrame.Text = "Text Frame"
        Me.chkTextFrame.UseVisualStyleBackColor = True
        '
        'chkHeader
        '
        Me.chkHeader.AutoSize = True
        Me.chkHeader.Checked = True
        Me.chkHeader.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHeader.ForeColor = System.Drawing.Color.Maroon
        Me.chkHeader.Location = New System.Drawing.Point(4, 83)
        Me.chkHeader.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.Size = New System.Drawing.Size(81, 34)
        Me.chkHeader.TabIndex = 8
        Me.chkHeader.Text = "Header"
        Me.chkHeader.UseVisualStyleBackColor = True
        '
        'chkFooter
        '
        Me.chkFooter.AutoSize = True
        Me.chkFooter.Checked = True
        Me.chkFooter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFooter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkFooter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFooter.ForeColor = System.Drawing.Color.Maroon
        Me.chkFooter.Location = New System.Drawing.Point(4, 123)
        Me.chkFooter.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkFooter.Name = "chkFooter"
        Me.chkFooter.Size = New System.Drawing.Size(81, 36)
        Me.chkFooter.TabIndex = 8
        Me.chkFooter.Text = "Footer"
        Me.chkFooter.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button_unregister)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(247, 175)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Other"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button_unregister
        '
        Me.Button_unregister.Enabled = False
        Me.Button_unregister.Location = New System.Drawing.Point(6, 6)
        Me.Button_unregister.Name = "Button_unregister"
        Me.Button_unregister.Size = New System.Drawing.Size(157, 48)
        Me.Button_unregister.TabIndex = 0
        Me.Button_unregister.Text = "Un-Register This Software on this Computer"
        Me.Button_unregister.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.SplitContainer3, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.58993!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 87.41007!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1186, 332)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(5, 48)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.lstNumbersList)
        Me.SplitContainer3.Panel1.Controls.Add(Me.txtNumbers)
        Me.SplitContainer3.Panel1MinSize = 75
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.panelNumbers)
        Me.SplitContainer3.Size = New System.Drawing.Size(1176, 279)
        Me.SplitContainer3.SplitterDistance = 219
        Me.SplitContainer3.TabIndex = 113
        '
        'lstNumbersList
        '
        Me.lstNumbersList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader6})
        Me.lstNumbersList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstNumbersList.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNumbersList.FullRowSelect = True
        Me.lstNumbersList.GridLines = True
        Me.lstNumbersList.Location = New System.Drawing.Point(0, 0)
        Me.lstNumbersList.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lstNumbersList.Name = "lstNumbersList"
        Me.lstNumbersList.Size = New System.Drawing.Size(1176, 219)
        Me.lstNumbersList.SmallImageList = Me.ImageList1
        Me.lstNumbersList.TabIndex = 109
        Me.lstNumbersList.UseCompatibleStateImageBehavior = False
        Me.lstNumbersList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "S.No."
        Me.ColumnHeader4.Width = 56
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Phone Numbers"
        Me.ColumnHeader6.Width = 503
        '
        'txtNumbers
        '
        Me.txtNumbers.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumbers.Location = New System.Drawing.Point(0, 0)
        Me.txtNumbers.Name = "txtNumbers"
        Me.txtNumbers.Size = New System.Drawing.Size(1176, 219)
        Me.txtNumbers.TabIndex = 111
        Me.txtNumbers.Text = ""
        '
        'panelNumbers
        '
        Me.panelNumbers.Controls.Add(Me.tblNumberNavigation)
        Me.panelNumbers.Controls.Add(Me.panelSave)
        Me.panelNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelNumbers.Location = New System.Drawing.Point(0, 0)
        Me.panelNumbers.Name = "panelNumbers"
        Me.panelNumbers.Size = New System.Drawing.Size(1176, 56)
        Me.panelNumbers.TabIndex = 0
        '
        'tblNumberNavigation
        '
        Me.tblNumberNavigation.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tblNumberNavigation.ColumnCount = 4
        Me.tblNumberNavigation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tblNumberNavigation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tblNumberNavigation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.tblNumberNavigation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.tblNumberNavigation.Controls.Add(Me.btnClearNumbers, 0, 0)
        Me.tblNumberNavigation.Controls.Add(Me.Save_button, 0, 0)
        Me.tblNumberNavigation.Controls.Add(Me.filter_button, 0, 0)
        Me.tblNumberNavigation.Controls.Add(Me.setting_button, 0, 0)
        Me.tblNumberNavigation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblNumberNavigation.Location = New System.Drawing.Point(0, 0)
        Me.tblNumberNavigation.Name = "tblNumberNavigation"
        Me.tblNumberNavigation.RowCount = 1
        Me.tblNumberNavigation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblNumberNavigation.Size = New System.Drawing.Size(1176, 56)
        Me.tblNumberNavigation.TabIndex = 112
        '
        'btnClearNumbers
        '
        Me.btnClearNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearNumbers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearNumbers.ForeColor = System.Drawing.Color.Indigo
        Me.btnClearNumbers.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.ed_delete
        Me.btnClearNumbers.Location = New System.Drawing.Point(532, 4)
        Me.btnClearNumbers.Name = "btnClearNumbers"
        Me.btnClearNumbers.Size = New System.Drawing.Size(321, 48)
        Me.btnClearNumbers.TabIndex = 16
        Me.btnClearNumbers.Text = "Clear Phone Numbers"
        Me.btnClearNumbers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClearNumbers.UseVisualStyleBackColor = True
        '
        'Save_button
        '
        Me.Save_button.AutoEllipsis = True
        Me.Save_button.BackColor = System.Drawing.SystemColors.Control
        Me.Save_button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Save_button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Save_button.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Save_button.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Save_button.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_button.ForeColor = System.Drawing.Color.Indigo
        Me.Save_button.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.page_save_16
        Me.Save_button.Location = New System.Drawing.Point(860, 4)
        Me.Save_button.Name = "Save_button"
        Me.Save_button.Size = New System.Drawing.Size(312, 48)
        Me.Save_button.TabIndex = 13
        Me.Save_button.Tag = ""
        Me.Save_button.Text = " Save Phone Numbers"
        Me.Save_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Save_button.UseMnemonic = False
        Me.Save_button.UseVisualStyleBackColor = True
        '
        'filter_button
        '
        Me.filter_button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filter_button.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.filter_button.ForeColor = System.Drawing.Color.Indigo
        Me.filter_button.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.filter_16x16
        Me.filter_button.Location = New System.Drawing.Point(4, 4)
        Me.filter_button.Name = "filter_button"
        Me.filter_button.Size = New System.Drawing.Size(169, 48)
        Me.filter_button.TabIndex = 10
        Me.filter_button.Text = " Filter Phone Numbers"
        Me.filter_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.filter_button.UseVisualStyleBackColor = True
        '
        'setting_button
        '
        Me.setting_button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.setting_button.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setting_button.ForeColor = System.Drawing.Color.Indigo
        Me.setting_button.Image = CType(resources.GetObject("setting_button.Image"), System.Drawing.Image)
        Me.setting_button.Location = New System.Drawing.Point(180, 4)
        Me.setting_button.Name = "setting_button"
        Me.setting_button.Size = New System.Drawing.Size(345, 48)
        Me.setting_button.TabIndex = 12
        Me.setting_button.Text = "  Help"
        Me.setting_button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.setting_button.UseVisualStyleBackColor = True
        '
        'panelSave
        '
        Me.panelSave.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panelSave.Controls.Add(Me.btnHideSave)
        Me.panelSave.Controls.Add(Me.btnCancelSave)
        Me.panelSave.Controls.Add(Me.btnSaveNumbers)
        Me.panelSave.Controls.Add(Me.Label9)
        Me.panelSave.Controls.Add(Me.tdv_radio)
        Me.panelSave.Controls.Add(Me.nlv_radio)
        Me.panelSave.Controls.Add(Me.Panel14)
        Me.panelSave.Controls.Add(Me.csv_radio)
        Me.panelSave.Controls.Add(Me.Panel15)
        Me.panelSave.Controls.Add(Me.Panel16)
        Me.panelSave.Controls.Add(Me.Panel17)
        Me.panelSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelSave.Location = New System.Drawing.Point(0, 0)
        Me.panelSave.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.panelSave.Name = "panelSave"
        Me.panelSave.Size = New System.Drawing.Size(1176, 56)
        Me.panelSave.TabIndex = 112
        Me.panelSave.Visible = False
        '
        'btnHideSave
        '
        Me.btnHideSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnHideSave.Image = CType(resources.GetObject("btnHideSave.Image"), System.Drawing.Image)
        Me.btnHideSave.Location = New System.Drawing.Point(620, 2)
        Me.btnHideSave.Name = "btnHideSave"
        Me.btnHideSave.Size = New System.Drawing.Size(42, 43)
        Me.btnHideSave.TabIndex = 79
        Me.btnHideSave.UseVisualStyleBackColor = True
        '
        'btnCancelSave
        '
        Me.btnCancelSave.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelSave.ForeColor = System.Drawing.Color.DarkRed
        Me.btnCancelSave.Location = New System.Drawing.Point(497, 25)
        Me.btnCancelSave.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnCancelSave.Name = "btnCancelSave"
        Me.btnCancelSave.Size = New System.Drawing.Size(119, 21)
        Me.btnCancelSave.TabIndex = 73
        Me.btnCancelSave.Text = "Cancel"
        Me.btnCancelSave.UseVisualStyleBackColor = True
        '
        'btnSaveNumbers
        '
        Me.btnSaveNumbers.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveNumbers.ForeColor = System.Drawing.Color.DarkRed
        Me.btnSaveNumbers.Location = New System.Drawing.Point(497, 3)
        Me.btnSaveNumbers.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnSaveNumbers.Name = "btnSaveNumbers"
        Me.btnSaveNumbers.Size = New System.Drawing.Size(119, 21)
        Me.btnSaveNumbers.TabIndex = 73
        Me.btnSaveNumbers.Text = "Save Numbers"
        Me.btnSaveNumbers.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.IndianRed
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(1, 5)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(201, 16)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Save Extracted Phone Numbers As :"
        '
        'tdv_radio
        '
        Me.tdv_radio.AutoSize = True
        Me.tdv_radio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdv_radio.Location = New System.Drawing.Point(342, 28)
        Me.tdv_radio.Name = "tdv_radio"
        Me.tdv_radio.Size = New System.Drawing.Size(174, 21)
        Me.tdv_radio.TabIndex = 7
        Me.tdv_radio.Text = "Tab Delimited (*.txt)"
        Me.tdv_radio.UseVisualStyleBackColor = True
        '
        'nlv_radio
        '
        Me.nlv_radio.AutoSize = True
        Me.nlv_radio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nlv_radio.Location = New System.Drawing.Point(188, 28)
        Me.nlv_radio.Name = "nlv_radio"
        Me.nlv_radio.Size = New System.Drawing.Size(178, 21)
        Me.nlv_radio.TabIndex = 6
        Me.nlv_radio.Text = "Line Delimited (*.txt)"
        Me.nlv_radio.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(1, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1174, 1)
        Me.Panel14.TabIndex = 71
        '
        'csv_radio
        '
        Me.csv_radio.AutoSize = True
        Me.csv_radio.Checked = True
        Me.csv_radio.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.csv_radio.Location = New System.Drawing.Point(4, 28)
        Me.csv_radio.Name = "csv_radio"
        Me.csv_radio.Size = New System.Drawing.Size(216, 21)
        Me.csv_radio.TabIndex = 5
        Me.csv_radio.TabStop = True
        Me.csv_radio.Text = "CSV File (Opens in EXCEL)"
        Me.csv_radio.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(1, 55)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1174, 1)
        Me.Panel15.TabIndex = 70
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel16.Location = New System.Drawing.Point(1175, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 56)
        Me.Panel16.TabIndex = 66
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1, 56)
        Me.Panel17.TabIndex = 65
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(6, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1174, 41)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Phone Numbers List - Extracted Phone Numbers from Files"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuMain
        '
        Me.mnuMain.AutoSize = False
        Me.mnuMain.BackColor = System.Drawing.Color.Transparent
        Me.mnuMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mnuMain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMain.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTool, Me.HelpToolStripMenuItem1})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnuMain.Size = New System.Drawing.Size(1192, 25)
        Me.mnuMain.TabIndex = 108
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddFiles, Me.mnuAddFolders, Me.ToolStripSeparator8, Me.mnuRemove, Me.mnuEmpty, Me.ToolStripSeparator9, Me.mnuSaveReport, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(42, 21)
        Me.mnuFile.Text = "&File"
        '
        'mnuAddFiles
        '
        Me.mnuAddFiles.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.pn_add_source_copy
        Me.mnuAddFiles.Name = "mnuAddFiles"
        Me.mnuAddFiles.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuAddFiles.Size = New System.Drawing.Size(305, 26)
        Me.mnuAddFiles.Text = "Add F&iles"
        '
        'mnuAddFolders
        '
        Me.mnuAddFolders.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.folder_open_document_text
        Me.mnuAddFolders.Name = "mnuAddFolders"
        Me.mnuAddFolders.ShortcutKeyDisplayString = ""
        Me.mnuAddFolders.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuAddFolders.Size = New System.Drawing.Size(305, 26)
        Me.mnuAddFolders.Text = "Add F&older"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(302, 6)
        '
        'mnuRemove
        '
        Me.mnuRemove.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._1290358183_media_playlist_clear
        Me.mnuRemove.Name = "mnuRemove"
        Me.mnuRemove.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.mnuRemove.Size = New System.Drawing.Size(305, 26)
        Me.mnuRemove.Text = "Remove Selected Files"
        '
        'mnuEmpty
        '
        Me.mnuEmpty.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._1290359143_trashcan_empty
        Me.mnuEmpty.Name = "mnuEmpty"
        Me.mnuEmpty.Size = New System.Drawing.Size(305, 26)
        Me.mnuEmpty.Text = "Remove All Files"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(302, 6)
        '
        'mnuSaveReport
        '
        Me.mnuSaveReport.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.page_save_16
        Me.mnuSaveReport.Name = "mnuSaveReport"
        Me.mnuSaveReport.Size = New System.Drawing.Size(305, 26)
        Me.mnuSaveReport.Text = "Save Extracted Phone Numbers"
        '
        'mnuExit
        '
        Me.mnuExit.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.fileclose
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(305, 26)
        Me.mnuExit.Text = "E&xit"
        '
        'mnuTool
        '
        Me.mnuTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStartExtracting, Me.ToolStripSeparator12, Me.mnuFilterNumbers, Me.RemoveFilterMenu, Me.mnuClearNumbers, Me.mnuRemoveDuplicates, Me.ToolStripSeparator11, Me.mnuSaveNumbers})
        Me.mnuTool.Name = "mnuTool"
        Me.mnuTool.Size = New System.Drawing.Size(56, 21)
        Me.mnuTool.Text = "&Tools"
        '
        'mnuStartExtracting
        '
        Me.mnuStartExtracting.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._014_view
        Me.mnuStartExtracting.Name = "mnuStartExtracting"
        Me.mnuStartExtracting.Size = New System.Drawing.Size(323, 26)
        Me.mnuStartExtracting.Text = "Start Extracting Phone Numbers"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(320, 6)
        '
        'mnuFilterNumbers
        '
        Me.mnuFilterNumbers.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.filter_16x16
        Me.mnuFilterNumbers.Name = "mnuFilterNumbers"
        Me.mnuFilterNumbers.Size = New System.Drawing.Size(323, 26)
        Me.mnuFilterNumbers.Text = "Filter Phone Numbers"
        '
        'RemoveFilterMenu
        '
        Me.RemoveFilterMenu.Enabled = False
        Me.RemoveFilterMenu.Name = "RemoveFilterMenu"
        Me.RemoveFilterMenu.Size = New System.Drawing.Size(323, 26)
        Me.RemoveFilterMenu.Text = "Remove All Filters"
        '
        'mnuClearNumbers
        '
        Me.mnuClearNumbers.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.ed_delete
        Me.mnuClearNumbers.Name = "mnuClearNumbers"
        Me.mnuClearNumbers.Size = New System.Drawing.Size(323, 26)
        Me.mnuClearNumbers.Text = "Clear Phone Number List"
        '
        'mnuRemoveDuplicates
        '
        Me.mnuRemoveDuplicates.Name = "mnuRemoveDuplicates"
        Me.mnuRemoveDuplicates.Size = New System.Drawing.Size(323, 26)
        Me.mnuRemoveDuplicates.Text = "Remove Duplicate Phone Numbers"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(320, 6)
        '
        'mnuSaveNumbers
        '
        Me.mnuSaveNumbers.Image = Global.PhoneNumberFilesExt.My.Resources.Resources.page_save_16
        Me.mnuSaveNumbers.Name = "mnuSaveNumbers"
        Me.mnuSaveNumbers.Size = New System.Drawing.Size(323, 26)
        Me.mnuSaveNumbers.Text = "Save Extracted Phone Numbers"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOnlineHelp, Me.ToolStripMenuItem2, Me.mnuRegister, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(50, 21)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'mnuOnlineHelp
        '
        Me.mnuOnlineHelp.Image = CType(resources.GetObject("mnuOnlineHelp.Image"), System.Drawing.Image)
        Me.mnuOnlineHelp.Name = "mnuOnlineHelp"
        Me.mnuOnlineHelp.Size = New System.Drawing.Size(196, 26)
        Me.mnuOnlineHelp.Text = "Online Help"
        '
        'mnuRegister
        '
        Me.mnuRegister.Image = Global.PhoneNumberFilesExt.My.Resources.Resources._1299752022_key
        Me.mnuRegister.Name = "mnuRegister"
        Me.mnuRegister.Size = New System.Drawing.Size(196, 26)
        Me.mnuRegister.Text = "Activate"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(193, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(196, 26)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'panelSearchDir
        '
        Me.panelSearchDir.BackColor = System.Drawing.Color.WhiteSmoke
        Me.panelSearchDir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelSearchDir.Controls.Add(Me.GroupBox1)
        Me.panelSearchDir.Controls.Add(Me.btnChangeFolder)
        Me.panelSearchDir.Controls.Add(Me.optNativeDirectory)
        Me.panelSearchDir.Controls.Add(Me.optAllDirectories)
        Me.panelSearchDir.Controls.Add(Me.Panel82)
        Me.panelSearchDir.Controls.Add(Me.lblSelectedDir)
        Me.panelSearchDir.Controls.Add(Me.Label64)
        Me.panelSearchDir.Controls.Add(Me.chkTextFiles)
        Me.panelSearchDir.Controls.Add(Me.chkPowerpointFiles)
        Me.panelSearchDir.Controls.Add(Me.chkExcelFiles)
        Me.panelSearchDir.Controls.Add(Me.chkPublisherFiles)
        Me.panelSearchDir.Controls.Add(Me.chkPDFFiles)
        Me.panelSearchDir.Controls.Add(Me.chkAllFilesSerOn)
        Me.panelSearchDir.Controls.Add(Me.chkWordFiles)
        Me.panelSearchDir.Controls.Add(Me.Panel75)
        Me.panelSearchDir.Controls.Add(Me.Panel76)
        Me.panelSearchDir.Controls.Add(Me.Panel77)
        Me.panelSearchDir.Controls.Add(Me.Panel78)
        Me.panelSearchDir.Controls.Add(Me.Panel79)
        Me.panelSearchDir.Controls.Add(Me.Panel80)
        Me.panelSearchDir.Controls.Add(Me.btnCancelSer)
        Me.panelSearchDir.Controls.Add(Me.btnLoadFiles)
        Me.panelSearchDir.Controls.Add(Me.Panel81)
        Me.panelSearchDir.Controls.Add(Me.Label63)
        Me.panelSearchDir.Location = New System.Drawing.Point(261, 147)
        Me.panelSearchDir.Name = "panelSearchDir"
        Me.panelSearchDir.Size = New System.Drawing.Size(361, 289)
        Me.panelSearchDir.TabIndex = 111
        Me.panelSearchDir.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbLoadOnly)
        Me.GroupBox1.Controls.Add(Me.chkLoadOnly)
        Me.GroupBox1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(237, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(110, 59)
        Me.GroupBox1.TabIndex = 84
        Me.GroupBox1.TabStop = False
        '
        'cmbLoadOnly
        '
        Me.cmbLoadOnly.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLoadOnly.Enabled = False
        Me.cmbLoadOnly.FormattingEnabled = True
        Me.cmbLoadOnly.Items.AddRange(New Object() {"*.doc", "*.docx", "*.xls", "*.xlsx", "*.ppt", "*.pub", "*.txt", "*.rtf", "*.pdf", "*.html", "*.htm", "*.xml", "*.ini", "*.csv", "*.*", "*.xlt", "*.dot", "*.log", "*.asp", "*.php"})
        Me.cmbLoadOnly.Location = New System.Drawing.Point(5, 26)
        Me.cmbLoadOnly.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmbLoadOnly.Name = "cmbLoadOnly"
        Me.cmbLoadOnly.Size = New System.Drawing.Size(97, 26)
        Me.cmbLoadOnly.TabIndex = 2
        '
        'chkLoadOnly
        '
        Me.chkLoadOnly.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoadOnly.ForeColor = System.Drawing.Color.Indigo
        Me.chkLoadOnly.Location = New System.Drawing.Point(6, -10)
        Me.chkLoadOnly.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkLoadOnly.Name = "chkLoadOnly"
        Me.chkLoadOnly.Size = New System.Drawing.Size(100, 36)
        Me.chkLoadOnly.TabIndex = 80
        Me.chkLoadOnly.Text = "Or Load Only"
        Me.chkLoadOnly.UseVisualStyleBackColor = True
        '
        'btnChangeFolder
        '
        Me.btnChangeFolder.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeFolder.ForeColor = System.Drawing.Color.Maroon
        Me.btnChangeFolder.Location = New System.Drawing.Point(183, 39)
        Me.btnChangeFolder.Name = "btnChangeFolder"
        Me.btnChangeFolder.Size = New System.Drawing.Size(167, 22)
        Me.btnChangeFolder.TabIndex = 83
        Me.btnChangeFolder.Text = "Change Folder"
        Me.btnChangeFolder.UseVisualStyleBackColor = True
        '
        'optNativeDirectory
        '
        Me.optNativeDirectory.AutoSize = True
        Me.optNativeDirectory.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNativeDirectory.ForeColor = System.Drawing.Color.Indigo
        Me.optNativeDirectory.Location = New System.Drawing.Point(159, 230)
        Me.optNativeDirectory.Name = "optNativeDirectory"
        Me.optNativeDirectory.Size = New System.Drawing.Size(194, 27)
        Me.optNativeDirectory.TabIndex = 82
        Me.optNativeDirectory.Text = "Only Native Directory"
        Me.optNativeDirectory.UseVisualStyleBackColor = True
        '
        'optAllDirectories
        '
        Me.optAllDirectories.AutoSize = True
        Me.optAllDirectories.Checked = True
        Me.optAllDirectories.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAllDirectories.ForeColor = System.Drawing.Color.Indigo
        Me.optAllDirectories.Location = New System.Drawing.Point(18, 230)
        Me.optAllDirectories.Name = "optAllDirectories"
        Me.optAllDirectories.Size = New System.Drawing.Size(172, 27)
        Me.optAllDirectories.TabIndex = 82
        Me.optAllDirectories.TabStop = True
        Me.optAllDirectories.Text = "All Sub Directories"
        Me.optAllDirectories.UseVisualStyleBackColor = True
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.Lavender
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Location = New System.Drawing.Point(15, 227)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(335, 1)
        Me.Panel82.TabIndex = 81
        '
        'lblSelectedDir
        '
        Me.lblSelectedDir.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedDir.ForeColor = System.Drawing.Color.Maroon
        Me.lblSelectedDir.Location = New System.Drawing.Point(15, 64)
        Me.lblSelectedDir.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSelectedDir.Name = "lblSelectedDir"
        Me.lblSelectedDir.Size = New System.Drawing.Size(335, 31)
        Me.lblSelectedDir.TabIndex = 80
        Me.lblSelectedDir.Text = "#"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Maroon
        Me.Label64.Location = New System.Drawing.Point(15, 42)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(179, 17)
        Me.Label64.TabIndex = 80
        Me.Label64.Text = "Your Selected Folder is :"
        '
        'chkTextFiles
        '
        Me.chkTextFiles.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTextFiles.ForeColor = System.Drawing.Color.Indigo
        Me.chkTextFiles.Location = New System.Drawing.Point(16, 199)
        Me.chkTextFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkTextFiles.Name = "chkTextFiles"
        Me.chkTextFiles.Size = New System.Drawing.Size(169, 22)
        Me.chkTextFiles.TabIndex = 79
        Me.chkTextFiles.Text = "Text Files (TXT/INI/LOG)"
        Me.chkTextFiles.UseVisualStyleBackColor = True
        '
        'chkPowerpointFiles
        '
        Me.chkPowerpointFiles.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPowerpointFiles.ForeColor = System.Drawing.Color.Indigo
        Me.chkPowerpointFiles.Location = New System.Drawing.Point(16, 175)
        Me.chkPowerpointFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkPowerpointFiles.Name = "chkPowerpointFiles"
        Me.chkPowerpointFiles.Size = New System.Drawing.Size(225, 22)
        Me.chkPowerpointFiles.TabIndex = 79
        Me.chkPowerpointFiles.Text = "Powerpoint Files (PPT/PPTX/PPTM)"
        Me.chkPowerpointFiles.UseVisualStyleBackColor = True
        '
        'chkExcelFiles
        '
        Me.chkExcelFiles.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExcelFiles.ForeColor = System.Drawing.Color.Indigo
        Me.chkExcelFiles.Location = New System.Drawing.Point(16, 151)
        Me.chkExcelFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkExcelFiles.Name = "chkExcelFiles"
        Me.chkExcelFiles.Size = New System.Drawing.Size(186, 22)
        Me.chkExcelFiles.TabIndex = 79
        Me.chkExcelFiles.Text = "Excel Files (XLS/XLSX/XLSM)"
        Me.chkExcelFiles.UseVisualStyleBackColor = True
        '
        'chkPublisherFiles
        '
        Me.chkPublisherFiles.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPublisherFiles.ForeColor = System.Drawing.Color.Indigo
        Me.chkPublisherFiles.Location = New System.Drawing.Point(243, 127)
        Me.chkPublisherFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkPublisherFiles.Name = "chkPublisherFiles"
        Me.chkPublisherFiles.Size = New System.Drawing.Size(113, 22)
        Me.chkPublisherFiles.TabIndex = 79
        Me.chkPublisherFiles.Text = "Publisher (PUB)"
        Me.chkPublisherFiles.UseVisualStyleBackColor = True
        '
        'chkPDFFiles
        '
        Me.chkPDFFiles.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPDFFiles.ForeColor = System.Drawing.Color.Indigo
        Me.chkPDFFiles.Location = New System.Drawing.Point(243, 101)
        Me.chkPDFFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkPDFFiles.Name = "chkPDFFiles"
        Me.chkPDFFiles.Size = New System.Drawing.Size(111, 22)
        Me.chkPDFFiles.TabIndex = 79
        Me.chkPDFFiles.Text = "PDF Files (PDF)"
        Me.chkPDFFiles.UseVisualStyleBackColor = True
        '
        'chkAllFilesSerOn
        '
        Me.chkAllFilesSerOn.Checked = True
        Me.chkAllFilesSerOn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAllFilesSerOn.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllFilesSerOn.ForeColor = System.Drawing.Color.Indigo
        Me.chkAllFilesSerOn.Location = New System.Drawing.Point(16, 102)
        Me.chkAllFilesSerOn.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkAllFilesSerOn.Name = "chkAllFilesSerOn"
        Me.chkAllFilesSerOn.Size = New System.Drawing.Size(135, 22)
        Me.chkAllFilesSerOn.TabIndex = 79
        Me.chkAllFilesSerOn.Text = "All Supported Files"
        Me.chkAllFilesSerOn.UseVisualStyleBackColor = True
        '
        'chkWordFiles
        '
        Me.chkWordFiles.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWordFiles.ForeColor = System.Drawing.Color.Indigo
        Me.chkWordFiles.Location = New System.Drawing.Point(16, 127)
        Me.chkWordFiles.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkWordFiles.Name = "chkWordFiles"
        Me.chkWordFiles.Size = New System.Drawing.Size(220, 22)
        Me.chkWordFiles.TabIndex = 79
        Me.chkWordFiles.Text = "Word Files (DOC/DOCX/DOCM/RTF)"
        Me.chkWordFiles.UseVisualStyleBackColor = True
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.Lavender
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Location = New System.Drawing.Point(15, 98)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(335, 1)
        Me.Panel75.TabIndex = 78
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel76.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel76.Location = New System.Drawing.Point(3, 285)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(353, 2)
        Me.Panel76.TabIndex = 75
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel77.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel77.Location = New System.Drawing.Point(0, 2)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(3, 285)
        Me.Panel77.TabIndex = 74
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel78.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel78.Location = New System.Drawing.Point(356, 2)
        Me.Panel78.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(3, 285)
        Me.Panel78.TabIndex = 73
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel79.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel79.Location = New System.Drawing.Point(0, 0)
        Me.Panel79.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(359, 2)
        Me.Panel79.TabIndex = 72
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.Lavender
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Location = New System.Drawing.Point(15, 254)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(335, 1)
        Me.Panel80.TabIndex = 31
        '
        'btnCancelSer
        '
        Me.btnCancelSer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelSer.ForeColor = System.Drawing.Color.Maroon
        Me.btnCancelSer.Location = New System.Drawing.Point(176, 259)
        Me.btnCancelSer.Name = "btnCancelSer"
        Me.btnCancelSer.Size = New System.Drawing.Size(107, 22)
        Me.btnCancelSer.TabIndex = 30
        Me.btnCancelSer.Text = "Cancel"
        Me.btnCancelSer.UseVisualStyleBackColor = True
        '
        'btnLoadFiles
        '
        Me.btnLoadFiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadFiles.ForeColor = System.Drawing.Color.Maroon
        Me.btnLoadFiles.Location = New System.Drawing.Point(70, 259)
        Me.btnLoadFiles.Name = "btnLoadFiles"
        Me.btnLoadFiles.Size = New System.Drawing.Size(100, 22)
        Me.btnLoadFiles.TabIndex = 29
        Me.btnLoadFiles.Text = "Load"
        Me.btnLoadFiles.UseVisualStyleBackColor = True
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Lavender
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Location = New System.Drawing.Point(15, 36)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(335, 1)
        Me.Panel81.TabIndex = 5
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(11, 7)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(264, 35)
        Me.Label63.TabIndex = 4
        Me.Label63.Text = "Search & Load Files"
        Me.Label63.UseMnemonic = False
        '
        'clmFileName
        '
        Me.clmFileName.DisplayIndex = 0
        Me.clmFileName.Text = "File Name"
        Me.clmFileName.Width = 245
        '
        'clmPath
        '
        Me.clmPath.DisplayIndex = 1
        Me.clmPath.Text = "File Path"
        Me.clmPath.Width = 0
        '
        'clmWords
        '
        Me.clmWords.DisplayIndex = 2
        Me.clmWords.Text = "Words"
        Me.clmWords.Width = 89
        '
        'clmLine
        '
        Me.clmLine.DisplayIndex = 3
        Me.clmLine.Text = "Lines"
        Me.clmLine.Width = 78
        '
        'clmStatus
        '
        Me.clmStatus.DisplayIndex = 8
        Me.clmStatus.Text = "Status"
        Me.clmStatus.Width = 68
        '
        'clmPages
        '
        Me.clmPages.DisplayIndex = 4
        Me.clmPages.Text = "Pages"
        Me.clmPages.Width = 70
        '
        'clmChars
        '
        Me.clmChars.DisplayIndex = 5
        Me.clmChars.Text = "Chars"
        Me.clmChars.Width = 93
        '
        'clmAmount
        '
        Me.clmAmount.DisplayIndex = 7
        Me.clmAmount.Text = "Amount"
        Me.clmAmount.Width = 74
        '
        'clmCharsSp
        '
        Me.clmCharsSp.DisplayIndex = 6
        Me.clmCharsSp.Text = "Chars & Spaces"
        Me.clmCharsSp.Width = 110
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.DisplayIndex = 0
        Me.ColumnHeader10.Text = "File Name"
        Me.ColumnHeader10.Width = 245
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.DisplayIndex = 1
        Me.ColumnHeader11.Text = "File Path"
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.DisplayIndex = 2
        Me.ColumnHeader12.Text = "Words"
        Me.ColumnHeader12.Width = 89
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.DisplayIndex = 3
        Me.ColumnHeader13.Text = "Lines"
        Me.ColumnHeader13.Width = 78
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.DisplayIndex = 8
        Me.ColumnHeader14.Text = "Status"
        Me.ColumnHeader14.Width = 68
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.DisplayIndex = 4
        Me.ColumnHeader15.Text = "Pages"
        Me.ColumnHeader15.Width = 70
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.DisplayIndex = 5
        Me.ColumnHeader16.Text = "Chars"
        Me.ColumnHeader16.Width = 93
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.DisplayIndex = 7
        Me.ColumnHeader17.Text = "Amount"
        Me.ColumnHeader17.Width = 74
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.DisplayIndex = 6
        Me.ColumnHeader18.Text = "Chars & Spaces"
        Me.ColumnHeader18.Width = 110
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.DisplayIndex = 0
        Me.ColumnHeader19.Text = "File Name"
        Me.ColumnHeader19.Width = 245
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.DisplayIndex = 1
        Me.ColumnHeader20.Text = "File Path"
        Me.ColumnHeader20.Width = 0
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.DisplayIndex = 2
        Me.ColumnHeader21.Text = "Words"
        Me.ColumnHeader21.Width = 89
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.DisplayIndex = 3
        Me.ColumnHeader22.Text = "Lines"
        Me.ColumnHeader22.Width = 78
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.DisplayIndex = 8
        Me.ColumnHeader23.Text = "Status"
        Me.ColumnHeader23.Width = 68
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.DisplayIndex = 4
        Me.ColumnHeader24.Text = "Pages"
        Me.ColumnHeader24.Width = 70
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.DisplayIndex = 5
        Me.ColumnHeader25.Text = "Chars"
        Me.ColumnHeader25.Width = 93
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.DisplayIndex = 7
        Me.ColumnHeader26.Text = "Amount"
        Me.ColumnHeader26.Width = 74
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.DisplayIndex = 6
        Me.ColumnHeader27.Text = "Chars & Spaces"
        Me.ColumnHeader27.Width = 110
        '
        'dlgColour
        '
        Me.dlgColour.FullOpen = True
        '
        'SaveFileDialog1
        '
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.AutoSize = False
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(48, 24)
        Me.ToolStripSplitButton1.Text = "ToolStripSplitButton1"
        '
        'panelOtp
        '
        Me.panelOtp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelOtp.Controls.Add(Me.Label3)
        Me.panelOtp.Controls.Add(Me.Label4)
        Me.panelOtp.Location = New System.Drawing.Point(480, 335)
        Me.panelOtp.Margin = New System.Windows.Forms.Padding(4)
        Me.panelOtp.Name = "panelOtp"
        Me.panelOtp.Size = New System.Drawing.Size(309, 59)
        Me.panelOtp.TabIndex = 112
        Me.panelOtp.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(67, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 17)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Please wait.."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 4)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 48)
        Me.Label4.TabIndex = 59
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(196, 26)
        Me.ToolStripMenuItem2.Text = "User Dashboard"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1192, 729)
        Me.Controls.Add(Me.panelOtp)
        Me.Controls.Add(Me.lblMinimize)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.tblMain)
        Me.Controls.Add(Me.panelSearchDir)
        Me.Controls.Add(Me.panelExit)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Phone Number Extractor Files - Find Phone Numbers from Files"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.panelExit.ResumeLayout(False)
        Me.panelExit.PerformLayout()
        Me.tblMain.ResumeLayout(False)
        Me.tblMain.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.panelFiles.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.panelProcessing.ResumeLayout(False)
        Me.panelProcessing.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.panelNumbers.ResumeLayout(False)
        Me.tblNumberNavigation.ResumeLayout(False)
        Me.panelSave.ResumeLayout(False)
        Me.panelSave.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.panelSearchDir.ResumeLayout(False)
        Me.panelSearchDir.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.panelOtp.ResumeLayout(False)
        Me.panelOtp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents statusText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents prgBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AboutItToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMinimize As System.Windows.Forms.Label
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents panelExit As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnExitCancel As System.Windows.Forms.Button
    Friend WithEvents btnExitYes As System.Windows.Forms.Button
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tblMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblFiles As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTotalNumbers As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDuplicateNumbers As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblUniqueNumbers As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblFilterCounter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlsAddFiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsAddFolders As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsSaveNumbers As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlsClearFiles As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlsFilterNumbers As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsActivate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlsExtract As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents lstFiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtTemp As System.Windows.Forms.RichTextBox
    Friend WithEvents panelFiles As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panelProcessing As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents Panel68 As System.Windows.Forms.Panel
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblStatusPro As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkAuto As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowSer As System.Windows.Forms.CheckBox
    Friend WithEvents chkRemDups As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents lstNumbersList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtNumbers As System.Windows.Forms.RichTextBox
    Friend WithEvents panelNumbers As System.Windows.Forms.Panel
    Friend WithEvents tblNumberNavigation As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panelSave As System.Windows.Forms.Panel
    Friend WithEvents btnCancelSave As System.Windows.Forms.Button
    Friend WithEvents btnSaveNumbers As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddFiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddFolders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEmpty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSaveReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStartExtracting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFilterNumbers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveFilterMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearNumbers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemoveDuplicates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSaveNumbers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOnlineHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents panelSearchDir As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLoadOnly As System.Windows.Forms.ComboBox
    Friend WithEvents chkLoadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents btnChangeFolder As System.Windows.Forms.Button
    Friend WithEvents optNativeDirectory As System.Windows.Forms.RadioButton
    Friend WithEvents optAllDirectories As System.Windows.Forms.RadioButton
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents lblSelectedDir As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents chkTextFiles As System.Windows.Forms.CheckBox
    Friend WithEvents chkPowerpointFiles As System.Windows.Forms.CheckBox
    Friend WithEvents chkExcelFiles As System.Windows.Forms.CheckBox
    Friend WithEvents chkPublisherFiles As System.Windows.Forms.CheckBox
    Friend WithEvents chkPDFFiles As System.Windows.Forms.CheckBox
    Friend WithEvents chkAllFilesSerOn As System.Windows.Forms.CheckBox
    Friend WithEvents chkWordFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents btnCancelSer As System.Windows.Forms.Button
    Friend WithEvents btnLoadFiles As System.Windows.Forms.Button
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents clmFileName As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmWords As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmLine As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmStatus As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmPages As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmChars As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmAmount As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmCharsSp As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents dlgColour As System.Windows.Forms.ColorDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
End Class
