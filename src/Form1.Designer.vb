Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.KryptonButton26 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton25 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton20 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnSouPra = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonButton18 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton28 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton32 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton31 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton30 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton29 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton36 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton33 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonNumericUpDown2 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
        Me.KryptonButton23 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton22 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton24 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton21 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonColorButton1 = New ComponentFactory.Krypton.Toolkit.KryptonColorButton
        Me.CheckSetPoznámky = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.CheckSetMenu = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.btnPoz7 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz8 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz10 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPozV2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPoz9 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnPozV1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.PrůhlednostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.VždyNahořeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AktivaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StavAktivaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReaktivaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.tslZpráva = New System.Windows.Forms.ToolStripLabel
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.rtBox = New rtbPrint.RichTextBoxPrintCtrl
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VložitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KopírovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VyjmoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.panel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel9 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel19 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge27 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge32 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge33 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonRadioButton1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.chbAutoHide = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.motivSilver = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.motivBlue = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbAutoUpdate = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbOpenLast = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbSaveLoc = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbSaveSize = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbAutoSave = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel22 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel14 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge19 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge21 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge22 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel8 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge16 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge17 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge20 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel7 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge10 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge9 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge8 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge15 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge18 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge14 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge11 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge12 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge13 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.panel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge35 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge30 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge29 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge26 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge25 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge5 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge4 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel17 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge23 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel18 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge24 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge28 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge31 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel16 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge34 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel13 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge7 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge6 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KontrolaNoveVerze = New System.ComponentModel.BackgroundWorker
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.KontrolaAktivace = New ComponentFactory.Krypton.Toolkit.KryptonCommand
        CType(Me.CheckSetPoznámky, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckSetMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.panel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel5.SuspendLayout()
        CType(Me.KryptonPanel9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel9.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.KryptonPanel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel19.SuspendLayout()
        CType(Me.panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel2.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        CType(Me.KryptonPanel22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel22.SuspendLayout()
        CType(Me.KryptonPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel14.SuspendLayout()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel8.SuspendLayout()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel7.SuspendLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        CType(Me.panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel17.SuspendLayout()
        CType(Me.KryptonPanel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel18.SuspendLayout()
        CType(Me.KryptonPanel16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel16.SuspendLayout()
        CType(Me.KryptonPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel13.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(139, Byte), Integer))
        '
        'KryptonButton26
        '
        Me.KryptonButton26.Location = New System.Drawing.Point(45, 21)
        Me.KryptonButton26.Name = "KryptonButton26"
        Me.KryptonButton26.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton26.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton26.StateCommon.Border.Rounding = 4
        Me.KryptonButton26.TabIndex = 4
        Me.KryptonButton26.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton26, "Web programu")
        Me.KryptonButton26.Values.Image = CType(resources.GetObject("KryptonButton26.Values.Image"), System.Drawing.Image)
        Me.KryptonButton26.Values.Text = ""
        '
        'KryptonButton25
        '
        Me.KryptonButton25.Location = New System.Drawing.Point(83, 21)
        Me.KryptonButton25.Name = "KryptonButton25"
        Me.KryptonButton25.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton25.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton25.StateCommon.Border.Rounding = 4
        Me.KryptonButton25.TabIndex = 3
        Me.KryptonButton25.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton25, "Zaslat mail")
        Me.KryptonButton25.Values.Image = CType(resources.GetObject("KryptonButton25.Values.Image"), System.Drawing.Image)
        Me.KryptonButton25.Values.Text = ""
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton20.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton20.StateCommon.Border.Rounding = 4
        Me.KryptonButton20.TabIndex = 12
        Me.KryptonButton20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton20, "Aktualizace")
        Me.KryptonButton20.Values.Image = CType(resources.GetObject("KryptonButton20.Values.Image"), System.Drawing.Image)
        Me.KryptonButton20.Values.Text = ""
        '
        'KryptonButton15
        '
        Me.KryptonButton15.Location = New System.Drawing.Point(235, 3)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(25, 25)
        Me.KryptonButton15.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.KryptonButton15, "Uložit a zavřít")
        Me.KryptonButton15.Values.Text = "X"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(45, 21)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.StateCommon.Border.Rounding = 4
        Me.KryptonButton3.TabIndex = 4
        Me.KryptonButton3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton3, "Kopírovat")
        Me.KryptonButton3.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonButton3.Values.Text = ""
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(83, 21)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateCommon.Border.Rounding = 4
        Me.KryptonButton2.TabIndex = 3
        Me.KryptonButton2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton2, "Vyjmout")
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.Text = ""
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(121, 21)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.StateCommon.Border.Rounding = 4
        Me.KryptonButton1.TabIndex = 3
        Me.KryptonButton1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton1, "Uvolnit")
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = ""
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.StateCommon.Border.Rounding = 4
        Me.KryptonButton4.TabIndex = 12
        Me.KryptonButton4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton4, "Vložit")
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.Text = ""
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Location = New System.Drawing.Point(45, 21)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton6.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton6.StateCommon.Border.Rounding = 4
        Me.KryptonButton6.TabIndex = 3
        Me.KryptonButton6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton6, "Vpřed")
        Me.KryptonButton6.Values.Image = CType(resources.GetObject("KryptonButton6.Values.Image"), System.Drawing.Image)
        Me.KryptonButton6.Values.Text = ""
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton5.StateCommon.Border.Rounding = 4
        Me.KryptonButton5.TabIndex = 12
        Me.KryptonButton5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton5, "Zpět")
        Me.KryptonButton5.Values.Image = CType(resources.GetObject("KryptonButton5.Values.Image"), System.Drawing.Image)
        Me.KryptonButton5.Values.Text = ""
        '
        'btnSouPra
        '
        Me.btnSouPra.Location = New System.Drawing.Point(7, 21)
        Me.btnSouPra.Name = "btnSouPra"
        Me.btnSouPra.Size = New System.Drawing.Size(38, 38)
        Me.btnSouPra.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSouPra.StateCommon.Border.Rounding = 4
        Me.btnSouPra.TabIndex = 16
        Me.btnSouPra.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnSouPra, "Prázdná poznámka")
        Me.btnSouPra.Values.Image = CType(resources.GetObject("btnSouPra.Values.Image"), System.Drawing.Image)
        Me.btnSouPra.Values.Text = ""
        '
        'KryptonButton18
        '
        Me.KryptonButton18.Enabled = False
        Me.KryptonButton18.Location = New System.Drawing.Point(45, 21)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton18.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton18.StateCommon.Border.Rounding = 4
        Me.KryptonButton18.TabIndex = 4
        Me.KryptonButton18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton18, "Otevřít")
        Me.KryptonButton18.Values.Image = CType(resources.GetObject("KryptonButton18.Values.Image"), System.Drawing.Image)
        Me.KryptonButton18.Values.Text = ""
        '
        'KryptonButton17
        '
        Me.KryptonButton17.Enabled = False
        Me.KryptonButton17.Location = New System.Drawing.Point(83, 21)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton17.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton17.StateCommon.Border.Rounding = 4
        Me.KryptonButton17.TabIndex = 3
        Me.KryptonButton17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton17, "Uložit")
        Me.KryptonButton17.Values.Image = CType(resources.GetObject("KryptonButton17.Values.Image"), System.Drawing.Image)
        Me.KryptonButton17.Values.Text = ""
        '
        'KryptonButton16
        '
        Me.KryptonButton16.Location = New System.Drawing.Point(121, 21)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton16.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton16.StateCommon.Border.Rounding = 4
        Me.KryptonButton16.TabIndex = 3
        Me.KryptonButton16.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton16, "Uložit jako")
        Me.KryptonButton16.Values.Image = CType(resources.GetObject("KryptonButton16.Values.Image"), System.Drawing.Image)
        Me.KryptonButton16.Values.Text = ""
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Location = New System.Drawing.Point(45, 21)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton10.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton10.StateCommon.Border.Rounding = 4
        Me.KryptonButton10.TabIndex = 4
        Me.KryptonButton10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton10, "Datum")
        Me.KryptonButton10.Values.Image = CType(resources.GetObject("KryptonButton10.Values.Image"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = ""
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Location = New System.Drawing.Point(83, 21)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton8.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton8.StateCommon.Border.Rounding = 4
        Me.KryptonButton8.TabIndex = 3
        Me.KryptonButton8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton8, "Datum a čas")
        Me.KryptonButton8.Values.Image = CType(resources.GetObject("KryptonButton8.Values.Image"), System.Drawing.Image)
        Me.KryptonButton8.Values.Text = ""
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton7.StateCommon.Border.Rounding = 4
        Me.KryptonButton7.TabIndex = 12
        Me.KryptonButton7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton7, "Čas")
        Me.KryptonButton7.Values.Image = CType(resources.GetObject("KryptonButton7.Values.Image"), System.Drawing.Image)
        Me.KryptonButton7.Values.Text = ""
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(45, 21)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton12.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton12.StateCommon.Border.Rounding = 4
        Me.KryptonButton12.TabIndex = 4
        Me.KryptonButton12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton12, "Náhled")
        Me.KryptonButton12.Values.Image = CType(resources.GetObject("KryptonButton12.Values.Image"), System.Drawing.Image)
        Me.KryptonButton12.Values.Text = ""
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(83, 21)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton11.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton11.StateCommon.Border.Rounding = 4
        Me.KryptonButton11.TabIndex = 3
        Me.KryptonButton11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton11, "Tisk")
        Me.KryptonButton11.Values.Image = CType(resources.GetObject("KryptonButton11.Values.Image"), System.Drawing.Image)
        Me.KryptonButton11.Values.Text = ""
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton9.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton9.StateCommon.Border.Rounding = 4
        Me.KryptonButton9.TabIndex = 12
        Me.KryptonButton9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton9, "Nastavení")
        Me.KryptonButton9.Values.Image = CType(resources.GetObject("KryptonButton9.Values.Image"), System.Drawing.Image)
        Me.KryptonButton9.Values.Text = ""
        '
        'KryptonButton28
        '
        Me.KryptonButton28.Location = New System.Drawing.Point(9, 21)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton28.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton28.StateCommon.Border.Rounding = 4
        Me.KryptonButton28.TabIndex = 12
        Me.KryptonButton28.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton28, "Poznámku")
        Me.KryptonButton28.Values.Image = CType(resources.GetObject("KryptonButton28.Values.Image"), System.Drawing.Image)
        Me.KryptonButton28.Values.Text = ""
        '
        'KryptonButton13
        '
        Me.KryptonButton13.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton13.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton13.StateCommon.Border.Rounding = 4
        Me.KryptonButton13.TabIndex = 12
        Me.KryptonButton13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton13, "Zobrazit další možnosti")
        Me.KryptonButton13.Values.Image = CType(resources.GetObject("KryptonButton13.Values.Image"), System.Drawing.Image)
        Me.KryptonButton13.Values.Text = ""
        '
        'KryptonButton32
        '
        Me.KryptonButton32.Location = New System.Drawing.Point(45, 18)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton32.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton32.StateCommon.Border.Rounding = 4
        Me.KryptonButton32.TabIndex = 24
        Me.KryptonButton32.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton32, "Kurzíva")
        Me.KryptonButton32.Values.Image = CType(resources.GetObject("KryptonButton32.Values.Image"), System.Drawing.Image)
        Me.KryptonButton32.Values.Text = ""
        '
        'KryptonButton31
        '
        Me.KryptonButton31.Location = New System.Drawing.Point(7, 55)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton31.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton31.StateCommon.Border.Rounding = 4
        Me.KryptonButton31.TabIndex = 22
        Me.KryptonButton31.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton31, "Podtržené")
        Me.KryptonButton31.Values.Image = CType(resources.GetObject("KryptonButton31.Values.Image"), System.Drawing.Image)
        Me.KryptonButton31.Values.Text = ""
        '
        'KryptonButton30
        '
        Me.KryptonButton30.Location = New System.Drawing.Point(45, 55)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton30.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton30.StateCommon.Border.Rounding = 4
        Me.KryptonButton30.TabIndex = 23
        Me.KryptonButton30.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton30, "Výchozí")
        Me.KryptonButton30.Values.Image = CType(resources.GetObject("KryptonButton30.Values.Image"), System.Drawing.Image)
        Me.KryptonButton30.Values.Text = ""
        '
        'KryptonButton29
        '
        Me.KryptonButton29.Location = New System.Drawing.Point(7, 18)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton29.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton29.StateCommon.Border.Rounding = 4
        Me.KryptonButton29.TabIndex = 25
        Me.KryptonButton29.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton29, "Tučné")
        Me.KryptonButton29.Values.Image = CType(resources.GetObject("KryptonButton29.Values.Image"), System.Drawing.Image)
        Me.KryptonButton29.Values.Text = ""
        '
        'KryptonButton36
        '
        Me.KryptonButton36.Location = New System.Drawing.Point(45, 18)
        Me.KryptonButton36.Name = "KryptonButton36"
        Me.KryptonButton36.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton36.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton36.StateCommon.Border.Rounding = 4
        Me.KryptonButton36.TabIndex = 24
        Me.KryptonButton36.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton36, "Zvětšit")
        Me.KryptonButton36.Values.Image = CType(resources.GetObject("KryptonButton36.Values.Image"), System.Drawing.Image)
        Me.KryptonButton36.Values.Text = ""
        '
        'KryptonButton33
        '
        Me.KryptonButton33.Location = New System.Drawing.Point(7, 18)
        Me.KryptonButton33.Name = "KryptonButton33"
        Me.KryptonButton33.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton33.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton33.StateCommon.Border.Rounding = 4
        Me.KryptonButton33.TabIndex = 25
        Me.KryptonButton33.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton33, "Zmenšit")
        Me.KryptonButton33.Values.Image = CType(resources.GetObject("KryptonButton33.Values.Image"), System.Drawing.Image)
        Me.KryptonButton33.Values.Text = ""
        '
        'KryptonNumericUpDown2
        '
        Me.KryptonNumericUpDown2.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.KryptonNumericUpDown2.Location = New System.Drawing.Point(22, 60)
        Me.KryptonNumericUpDown2.Maximum = New Decimal(New Integer() {52, 0, 0, 0})
        Me.KryptonNumericUpDown2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.KryptonNumericUpDown2.Name = "KryptonNumericUpDown2"
        Me.KryptonNumericUpDown2.Size = New System.Drawing.Size(46, 22)
        Me.KryptonNumericUpDown2.TabIndex = 19
        Me.KryptonNumericUpDown2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonNumericUpDown2, "Velikost písma")
        Me.KryptonNumericUpDown2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'KryptonButton23
        '
        Me.KryptonButton23.Location = New System.Drawing.Point(46, 21)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton23.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton23.StateCommon.Border.Rounding = 4
        Me.KryptonButton23.TabIndex = 3
        Me.KryptonButton23.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton23, "Vpravo")
        Me.KryptonButton23.Values.Image = CType(resources.GetObject("KryptonButton23.Values.Image"), System.Drawing.Image)
        Me.KryptonButton23.Values.Text = ""
        '
        'KryptonButton22
        '
        Me.KryptonButton22.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton22.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton22.StateCommon.Border.Rounding = 4
        Me.KryptonButton22.TabIndex = 12
        Me.KryptonButton22.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton22, "Vlevo")
        Me.KryptonButton22.Values.Image = CType(resources.GetObject("KryptonButton22.Values.Image"), System.Drawing.Image)
        Me.KryptonButton22.Values.Text = ""
        '
        'KryptonButton24
        '
        Me.KryptonButton24.Location = New System.Drawing.Point(27, 58)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton24.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton24.StateCommon.Border.Rounding = 4
        Me.KryptonButton24.TabIndex = 4
        Me.KryptonButton24.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton24, "Na střed")
        Me.KryptonButton24.Values.Image = CType(resources.GetObject("KryptonButton24.Values.Image"), System.Drawing.Image)
        Me.KryptonButton24.Values.Text = ""
        '
        'KryptonButton21
        '
        Me.KryptonButton21.Location = New System.Drawing.Point(7, 21)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton21.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton21.StateCommon.Border.Rounding = 4
        Me.KryptonButton21.TabIndex = 12
        Me.KryptonButton21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton21, "Font")
        Me.KryptonButton21.Values.Image = CType(resources.GetObject("KryptonButton21.Values.Image"), System.Drawing.Image)
        Me.KryptonButton21.Values.Text = ""
        '
        'KryptonColorButton1
        '
        Me.KryptonColorButton1.Location = New System.Drawing.Point(46, 21)
        Me.KryptonColorButton1.Name = "KryptonColorButton1"
        Me.KryptonColorButton1.Size = New System.Drawing.Size(38, 38)
        Me.KryptonColorButton1.Splitter = False
        Me.KryptonColorButton1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonColorButton1.StateCommon.Border.Rounding = 4
        Me.KryptonColorButton1.TabIndex = 4
        Me.KryptonColorButton1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonColorButton1, "Barva")
        Me.KryptonColorButton1.Values.Image = CType(resources.GetObject("KryptonColorButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonColorButton1.Values.Text = ""
        Me.KryptonColorButton1.VisibleNoColor = False
        '
        'CheckSetMenu
        '
        Me.CheckSetMenu.CheckButtons.Add(Me.btnSouPra)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz7)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz2)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz5)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz8)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz3)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz6)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz4)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz1)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz10)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPozV2)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPoz9)
        Me.CheckSetMenu.CheckButtons.Add(Me.btnPozV1)
        '
        'btnPoz7
        '
        Me.btnPoz7.Location = New System.Drawing.Point(7, 224)
        Me.btnPoz7.Name = "btnPoz7"
        Me.btnPoz7.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz7.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz7.StateCommon.Border.Rounding = 4
        Me.btnPoz7.TabIndex = 15
        Me.btnPoz7.TabStop = False
        Me.btnPoz7.Values.Image = CType(resources.GetObject("btnPoz7.Values.Image"), System.Drawing.Image)
        Me.btnPoz7.Values.Text = "Bez názvu"
        '
        'btnPoz2
        '
        Me.btnPoz2.Location = New System.Drawing.Point(7, 99)
        Me.btnPoz2.Name = "btnPoz2"
        Me.btnPoz2.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz2.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz2.StateCommon.Border.Rounding = 4
        Me.btnPoz2.TabIndex = 10
        Me.btnPoz2.TabStop = False
        Me.btnPoz2.Values.Image = CType(resources.GetObject("btnPoz2.Values.Image"), System.Drawing.Image)
        Me.btnPoz2.Values.Text = "Bez názvu"
        '
        'btnPoz5
        '
        Me.btnPoz5.Location = New System.Drawing.Point(7, 174)
        Me.btnPoz5.Name = "btnPoz5"
        Me.btnPoz5.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz5.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz5.StateCommon.Border.Rounding = 4
        Me.btnPoz5.TabIndex = 13
        Me.btnPoz5.TabStop = False
        Me.btnPoz5.Values.Image = CType(resources.GetObject("btnPoz5.Values.Image"), System.Drawing.Image)
        Me.btnPoz5.Values.Text = "Bez názvu"
        '
        'btnPoz8
        '
        Me.btnPoz8.Location = New System.Drawing.Point(7, 249)
        Me.btnPoz8.Name = "btnPoz8"
        Me.btnPoz8.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz8.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz8.StateCommon.Border.Rounding = 4
        Me.btnPoz8.TabIndex = 16
        Me.btnPoz8.TabStop = False
        Me.btnPoz8.Values.Image = CType(resources.GetObject("btnPoz8.Values.Image"), System.Drawing.Image)
        Me.btnPoz8.Values.Text = "Bez názvu"
        '
        'btnPoz3
        '
        Me.btnPoz3.Location = New System.Drawing.Point(7, 124)
        Me.btnPoz3.Name = "btnPoz3"
        Me.btnPoz3.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz3.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz3.StateCommon.Border.Rounding = 4
        Me.btnPoz3.TabIndex = 11
        Me.btnPoz3.TabStop = False
        Me.btnPoz3.Values.Image = CType(resources.GetObject("btnPoz3.Values.Image"), System.Drawing.Image)
        Me.btnPoz3.Values.Text = "Bez názvu"
        '
        'btnPoz6
        '
        Me.btnPoz6.Location = New System.Drawing.Point(7, 199)
        Me.btnPoz6.Name = "btnPoz6"
        Me.btnPoz6.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz6.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz6.StateCommon.Border.Rounding = 4
        Me.btnPoz6.TabIndex = 14
        Me.btnPoz6.TabStop = False
        Me.btnPoz6.Values.Image = CType(resources.GetObject("btnPoz6.Values.Image"), System.Drawing.Image)
        Me.btnPoz6.Values.Text = "Bez názvu"
        '
        'btnPoz4
        '
        Me.btnPoz4.Location = New System.Drawing.Point(7, 149)
        Me.btnPoz4.Name = "btnPoz4"
        Me.btnPoz4.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz4.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz4.StateCommon.Border.Rounding = 4
        Me.btnPoz4.TabIndex = 12
        Me.btnPoz4.TabStop = False
        Me.btnPoz4.Values.Image = CType(resources.GetObject("btnPoz4.Values.Image"), System.Drawing.Image)
        Me.btnPoz4.Values.Text = "Bez názvu"
        '
        'btnPoz1
        '
        Me.btnPoz1.Location = New System.Drawing.Point(7, 74)
        Me.btnPoz1.Name = "btnPoz1"
        Me.btnPoz1.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz1.StateCommon.Border.Rounding = 4
        Me.btnPoz1.TabIndex = 9
        Me.btnPoz1.TabStop = False
        Me.btnPoz1.Values.Image = CType(resources.GetObject("btnPoz1.Values.Image"), System.Drawing.Image)
        Me.btnPoz1.Values.Text = "Bez názvu"
        '
        'btnPoz10
        '
        Me.btnPoz10.Location = New System.Drawing.Point(7, 299)
        Me.btnPoz10.Name = "btnPoz10"
        Me.btnPoz10.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz10.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz10.StateCommon.Border.Rounding = 4
        Me.btnPoz10.TabIndex = 18
        Me.btnPoz10.TabStop = False
        Me.btnPoz10.Values.Image = CType(resources.GetObject("btnPoz10.Values.Image"), System.Drawing.Image)
        Me.btnPoz10.Values.Text = "Bez názvu"
        '
        'btnPozV2
        '
        Me.btnPozV2.Location = New System.Drawing.Point(7, 47)
        Me.btnPozV2.Name = "btnPozV2"
        Me.btnPozV2.Size = New System.Drawing.Size(77, 25)
        Me.btnPozV2.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPozV2.StateCommon.Border.Rounding = 4
        Me.btnPozV2.TabIndex = 12
        Me.btnPozV2.TabStop = False
        Me.btnPozV2.Values.Image = CType(resources.GetObject("btnPozV2.Values.Image"), System.Drawing.Image)
        Me.btnPozV2.Values.Text = "Bez názvu"
        '
        'btnPoz9
        '
        Me.btnPoz9.Location = New System.Drawing.Point(7, 274)
        Me.btnPoz9.Name = "btnPoz9"
        Me.btnPoz9.Size = New System.Drawing.Size(77, 25)
        Me.btnPoz9.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPoz9.StateCommon.Border.Rounding = 4
        Me.btnPoz9.TabIndex = 17
        Me.btnPoz9.TabStop = False
        Me.btnPoz9.Values.Image = CType(resources.GetObject("btnPoz9.Values.Image"), System.Drawing.Image)
        Me.btnPoz9.Values.Text = "Bez názvu"
        '
        'btnPozV1
        '
        Me.btnPozV1.Location = New System.Drawing.Point(7, 22)
        Me.btnPozV1.Name = "btnPozV1"
        Me.btnPozV1.Size = New System.Drawing.Size(77, 25)
        Me.btnPozV1.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
                            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnPozV1.StateCommon.Border.Rounding = 4
        Me.btnPozV1.TabIndex = 11
        Me.btnPozV1.TabStop = False
        Me.btnPozV1.Values.Image = CType(resources.GetObject("btnPozV1.Values.Image"), System.Drawing.Image)
        Me.btnPozV1.Values.Text = "Bez názvu"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripProgressBar1, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripTextBox1, Me.ToolStripDropDownButton1, Me.ToolStripSeparator1, Me.ToolStripLabel3, Me.tslZpráva})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 713)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(913, 25)
        Me.ToolStrip1.TabIndex = 21
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripLabel1.Text = "Automatické ukládání"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Maximum = 50
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 22)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripLabel2.Text = "Název poznámky:"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(75, 25)
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrůhlednostToolStripMenuItem, Me.VždyNahořeToolStripMenuItem, Me.AktivaceToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(85, 22)
        Me.ToolStripDropDownButton1.Text = "Možnosti"
        '
        'PrůhlednostToolStripMenuItem
        '
        Me.PrůhlednostToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem1, Me.ToolStripMenuItem6, Me.ToolStripMenuItem10, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.PrůhlednostToolStripMenuItem.Name = "PrůhlednostToolStripMenuItem"
        Me.PrůhlednostToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.PrůhlednostToolStripMenuItem.Text = "Průhlednost"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem2.Text = "0%"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem3.Text = "10%"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem4.Text = "20%"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem5.Text = "30%"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem1.Text = "40%"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem6.Text = "50%"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem10.Text = "60%"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem7.Text = "70%"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem8.Text = "80%"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(96, 22)
        Me.ToolStripMenuItem9.Text = "90%"
        '
        'VždyNahořeToolStripMenuItem
        '
        Me.VždyNahořeToolStripMenuItem.Name = "VždyNahořeToolStripMenuItem"
        Me.VždyNahořeToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.VždyNahořeToolStripMenuItem.Text = "Vždy nahoře"
        '
        'AktivaceToolStripMenuItem
        '
        Me.AktivaceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StavAktivaceToolStripMenuItem, Me.ReaktivaceToolStripMenuItem})
        Me.AktivaceToolStripMenuItem.Name = "AktivaceToolStripMenuItem"
        Me.AktivaceToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AktivaceToolStripMenuItem.Text = "Aktivace"
        '
        'StavAktivaceToolStripMenuItem
        '
        Me.StavAktivaceToolStripMenuItem.Name = "StavAktivaceToolStripMenuItem"
        Me.StavAktivaceToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.StavAktivaceToolStripMenuItem.Text = "Stav aktivace"
        '
        'ReaktivaceToolStripMenuItem
        '
        Me.ReaktivaceToolStripMenuItem.Name = "ReaktivaceToolStripMenuItem"
        Me.ReaktivaceToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ReaktivaceToolStripMenuItem.Text = "Reaktivace"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel3.Text = "Zpráva:"
        '
        'tslZpráva
        '
        Me.tslZpráva.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tslZpráva.Name = "tslZpráva"
        Me.tslZpráva.Size = New System.Drawing.Size(86, 22)
        Me.tslZpráva.Text = "Program spuštěn"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.AutoSize = False
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(96, 75)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(817, 33)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.TabStop = False
        Me.KryptonHeader1.Values.Description = "Počet znaků: 0; Velikost souboru: 0 bajtů"
        Me.KryptonHeader1.Values.Heading = "Bez názvu"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Rich text format (*.rtf)|*.rtf"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich text format (*.rtf)|*.rtf"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'rtBox
        '
        Me.rtBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rtBox.AutoWordSelection = True
        Me.rtBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtBox.ContextMenuStrip = Me.ContextMenuStrip1
        Me.rtBox.EnableAutoDragDrop = True
        Me.rtBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rtBox.HideSelection = False
        Me.rtBox.Location = New System.Drawing.Point(96, 108)
        Me.rtBox.Name = "rtBox"
        Me.rtBox.ReadOnly = True
        Me.rtBox.ShowSelectionMargin = True
        Me.rtBox.Size = New System.Drawing.Size(817, 603)
        Me.rtBox.TabIndex = 0
        Me.rtBox.TabStop = False
        Me.rtBox.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VložitToolStripMenuItem, Me.KopírovatToolStripMenuItem, Me.VyjmoutToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(126, 70)
        '
        'VložitToolStripMenuItem
        '
        Me.VložitToolStripMenuItem.Name = "VložitToolStripMenuItem"
        Me.VložitToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.VložitToolStripMenuItem.Text = "Vložit"
        '
        'KopírovatToolStripMenuItem
        '
        Me.KopírovatToolStripMenuItem.Name = "KopírovatToolStripMenuItem"
        Me.KopírovatToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.KopírovatToolStripMenuItem.Text = "Kopírovat"
        '
        'VyjmoutToolStripMenuItem
        '
        Me.VyjmoutToolStripMenuItem.Name = "VyjmoutToolStripMenuItem"
        Me.VyjmoutToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.VyjmoutToolStripMenuItem.Text = "Vyjmout"
        '
        'panel5
        '
        Me.panel5.Controls.Add(Me.KryptonPanel9)
        Me.panel5.Controls.Add(Me.KryptonButton15)
        Me.panel5.Controls.Add(Me.KryptonHeader2)
        Me.panel5.Controls.Add(Me.KryptonPanel3)
        Me.panel5.Location = New System.Drawing.Point(224, 176)
        Me.panel5.Name = "panel5"
        Me.panel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.panel5.Size = New System.Drawing.Size(266, 378)
        Me.panel5.TabIndex = 19
        Me.panel5.Visible = False
        '
        'KryptonPanel9
        '
        Me.KryptonPanel9.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.KryptonPanel9.Controls.Add(Me.KryptonLabel15)
        Me.KryptonPanel9.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPanel9.Controls.Add(Me.KryptonLabel8)
        Me.KryptonPanel9.Location = New System.Drawing.Point(7, 299)
        Me.KryptonPanel9.Name = "KryptonPanel9"
        Me.KryptonPanel9.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel9.Size = New System.Drawing.Size(253, 73)
        Me.KryptonPanel9.TabIndex = 29
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(75, 49)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(102, 20)
        Me.KryptonLabel15.TabIndex = 2
        Me.KryptonLabel15.Values.Text = "Autor: Petr Svoboda"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(37, 30)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(179, 20)
        Me.KryptonLabel9.TabIndex = 1
        Me.KryptonLabel9.Values.Text = "Program: Gold! MyMemory 2.3"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(87, 4)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel8.TabIndex = 0
        Me.KryptonLabel8.Values.Text = "O programu"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(266, 31)
        Me.KryptonHeader2.TabIndex = 26
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Další možnosti"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel3.Controls.Add(Me.KryptonPanel19)
        Me.KryptonPanel3.Controls.Add(Me.KryptonRadioButton1)
        Me.KryptonPanel3.Controls.Add(Me.chbAutoHide)
        Me.KryptonPanel3.Controls.Add(Me.motivSilver)
        Me.KryptonPanel3.Controls.Add(Me.motivBlue)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel3.Controls.Add(Me.chbAutoUpdate)
        Me.KryptonPanel3.Controls.Add(Me.chbOpenLast)
        Me.KryptonPanel3.Controls.Add(Me.chbSaveLoc)
        Me.KryptonPanel3.Controls.Add(Me.chbSaveSize)
        Me.KryptonPanel3.Controls.Add(Me.chbAutoSave)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel19)
        Me.KryptonPanel3.Location = New System.Drawing.Point(7, 37)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel3.Size = New System.Drawing.Size(253, 259)
        Me.KryptonPanel3.TabIndex = 19
        '
        'KryptonPanel19
        '
        Me.KryptonPanel19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel19.Controls.Add(Me.KryptonBorderEdge27)
        Me.KryptonPanel19.Controls.Add(Me.KryptonButton20)
        Me.KryptonPanel19.Controls.Add(Me.KryptonBorderEdge32)
        Me.KryptonPanel19.Controls.Add(Me.KryptonBorderEdge33)
        Me.KryptonPanel19.Controls.Add(Me.KryptonButton25)
        Me.KryptonPanel19.Controls.Add(Me.KryptonButton26)
        Me.KryptonPanel19.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPanel19.Location = New System.Drawing.Point(119, 186)
        Me.KryptonPanel19.Name = "KryptonPanel19"
        Me.KryptonPanel19.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel19.Size = New System.Drawing.Size(127, 67)
        Me.KryptonPanel19.TabIndex = 18
        '
        'KryptonBorderEdge27
        '
        Me.KryptonBorderEdge27.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge27.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge27.Name = "KryptonBorderEdge27"
        Me.KryptonBorderEdge27.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge27.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge27.Text = "KryptonBorderEdge27"
        '
        'KryptonBorderEdge32
        '
        Me.KryptonBorderEdge32.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge32.Location = New System.Drawing.Point(83, 22)
        Me.KryptonBorderEdge32.Name = "KryptonBorderEdge32"
        Me.KryptonBorderEdge32.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge32.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge32.Text = "KryptonBorderEdge32"
        '
        'KryptonBorderEdge33
        '
        Me.KryptonBorderEdge33.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge33.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge33.Name = "KryptonBorderEdge33"
        Me.KryptonBorderEdge33.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge33.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge33.Text = "KryptonBorderEdge33"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel12.Location = New System.Drawing.Point(14, 2)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel12.TabIndex = 3
        Me.KryptonLabel12.Values.Text = "Program on-line"
        '
        'KryptonRadioButton1
        '
        Me.KryptonRadioButton1.Location = New System.Drawing.Point(37, 228)
        Me.KryptonRadioButton1.Name = "KryptonRadioButton1"
        Me.KryptonRadioButton1.Size = New System.Drawing.Size(51, 20)
        Me.KryptonRadioButton1.TabIndex = 30
        Me.KryptonRadioButton1.Values.Text = "Black"
        '
        'chbAutoHide
        '
        Me.chbAutoHide.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbAutoHide.Location = New System.Drawing.Point(15, 128)
        Me.chbAutoHide.Name = "chbAutoHide"
        Me.chbAutoHide.Size = New System.Drawing.Size(146, 36)
        Me.chbAutoHide.TabIndex = 26
        Me.chbAutoHide.Text = "Při minimalizaci skrýt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "do oznamovací oblasti"
        Me.chbAutoHide.Values.Text = "Při minimalizaci skrýt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "do oznamovací oblasti"
        '
        'motivSilver
        '
        Me.motivSilver.Location = New System.Drawing.Point(37, 208)
        Me.motivSilver.Name = "motivSilver"
        Me.motivSilver.Size = New System.Drawing.Size(52, 20)
        Me.motivSilver.TabIndex = 25
        Me.motivSilver.Values.Text = "Silver"
        '
        'motivBlue
        '
        Me.motivBlue.Location = New System.Drawing.Point(37, 188)
        Me.motivBlue.Name = "motivBlue"
        Me.motivBlue.Size = New System.Drawing.Size(46, 20)
        Me.motivBlue.TabIndex = 24
        Me.motivBlue.Values.Text = "Blue"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(18, 167)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel2.TabIndex = 23
        Me.KryptonLabel2.Values.Text = "Motiv vzhledu"
        '
        'chbAutoUpdate
        '
        Me.chbAutoUpdate.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbAutoUpdate.Location = New System.Drawing.Point(15, 108)
        Me.chbAutoUpdate.Name = "chbAutoUpdate"
        Me.chbAutoUpdate.Size = New System.Drawing.Size(179, 20)
        Me.chbAutoUpdate.TabIndex = 9
        Me.chbAutoUpdate.Text = "Hledat nové verze programu"
        Me.chbAutoUpdate.Values.Text = "Hledat nové verze programu"
        '
        'chbOpenLast
        '
        Me.chbOpenLast.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbOpenLast.Location = New System.Drawing.Point(15, 88)
        Me.chbOpenLast.Name = "chbOpenLast"
        Me.chbOpenLast.Size = New System.Drawing.Size(231, 20)
        Me.chbOpenLast.TabIndex = 8
        Me.chbOpenLast.Text = "Začít na posledně otevřené poznámce"
        Me.chbOpenLast.Values.Text = "Začít na posledně otevřené poznámce"
        '
        'chbSaveLoc
        '
        Me.chbSaveLoc.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbSaveLoc.Location = New System.Drawing.Point(15, 68)
        Me.chbSaveLoc.Name = "chbSaveLoc"
        Me.chbSaveLoc.Size = New System.Drawing.Size(173, 20)
        Me.chbSaveLoc.TabIndex = 7
        Me.chbSaveLoc.Text = "Pamatovat si umístění okna"
        Me.chbSaveLoc.Values.Text = "Pamatovat si umístění okna"
        '
        'chbSaveSize
        '
        Me.chbSaveSize.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbSaveSize.Location = New System.Drawing.Point(15, 48)
        Me.chbSaveSize.Name = "chbSaveSize"
        Me.chbSaveSize.Size = New System.Drawing.Size(168, 20)
        Me.chbSaveSize.TabIndex = 6
        Me.chbSaveSize.Text = "Pamatovat si velikost okna"
        Me.chbSaveSize.Values.Text = "Pamatovat si velikost okna"
        '
        'chbAutoSave
        '
        Me.chbAutoSave.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chbAutoSave.Location = New System.Drawing.Point(15, 28)
        Me.chbAutoSave.Name = "chbAutoSave"
        Me.chbAutoSave.Size = New System.Drawing.Size(142, 20)
        Me.chbAutoSave.TabIndex = 5
        Me.chbAutoSave.Text = "Automatické ukládání"
        Me.chbAutoSave.Values.Text = "Automatické ukládání"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel19.Location = New System.Drawing.Point(94, 2)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel19.TabIndex = 3
        Me.KryptonLabel19.Values.Text = "Nastavení"
        '
        'panel2
        '
        Me.panel2.Controls.Add(Me.KryptonPanel4)
        Me.panel2.Controls.Add(Me.KryptonPanel22)
        Me.panel2.Controls.Add(Me.KryptonPanel14)
        Me.panel2.Controls.Add(Me.KryptonPanel8)
        Me.panel2.Controls.Add(Me.KryptonPanel7)
        Me.panel2.Controls.Add(Me.KryptonPanel6)
        Me.panel2.Controls.Add(Me.KryptonPanel5)
        Me.panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.panel2.Location = New System.Drawing.Point(96, 0)
        Me.panel2.Name = "panel2"
        Me.panel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.panel2.Size = New System.Drawing.Size(817, 75)
        Me.panel2.TabIndex = 8
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel4.Controls.Add(Me.KryptonButton13)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPanel4.Location = New System.Drawing.Point(762, 5)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel4.Size = New System.Drawing.Size(52, 65)
        Me.KryptonPanel4.TabIndex = 20
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel7.Location = New System.Drawing.Point(8, 2)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel7.TabIndex = 3
        Me.KryptonLabel7.Values.Text = "Další"
        '
        'KryptonPanel22
        '
        Me.KryptonPanel22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel22.Controls.Add(Me.KryptonButton28)
        Me.KryptonPanel22.Controls.Add(Me.KryptonLabel18)
        Me.KryptonPanel22.Location = New System.Drawing.Point(399, 5)
        Me.KryptonPanel22.Name = "KryptonPanel22"
        Me.KryptonPanel22.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel22.Size = New System.Drawing.Size(56, 65)
        Me.KryptonPanel22.TabIndex = 18
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel18.Location = New System.Drawing.Point(4, 2)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel18.TabIndex = 3
        Me.KryptonLabel18.Values.Text = "Vyčistit"
        '
        'KryptonPanel14
        '
        Me.KryptonPanel14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel14.Controls.Add(Me.KryptonBorderEdge19)
        Me.KryptonPanel14.Controls.Add(Me.KryptonButton9)
        Me.KryptonPanel14.Controls.Add(Me.KryptonBorderEdge21)
        Me.KryptonPanel14.Controls.Add(Me.KryptonBorderEdge22)
        Me.KryptonPanel14.Controls.Add(Me.KryptonButton11)
        Me.KryptonPanel14.Controls.Add(Me.KryptonButton12)
        Me.KryptonPanel14.Controls.Add(Me.KryptonLabel10)
        Me.KryptonPanel14.Location = New System.Drawing.Point(631, 5)
        Me.KryptonPanel14.Name = "KryptonPanel14"
        Me.KryptonPanel14.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel14.Size = New System.Drawing.Size(127, 65)
        Me.KryptonPanel14.TabIndex = 19
        '
        'KryptonBorderEdge19
        '
        Me.KryptonBorderEdge19.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge19.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge19.Name = "KryptonBorderEdge19"
        Me.KryptonBorderEdge19.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge19.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge19.Text = "KryptonBorderEdge19"
        '
        'KryptonBorderEdge21
        '
        Me.KryptonBorderEdge21.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge21.Location = New System.Drawing.Point(83, 22)
        Me.KryptonBorderEdge21.Name = "KryptonBorderEdge21"
        Me.KryptonBorderEdge21.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge21.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge21.Text = "KryptonBorderEdge21"
        '
        'KryptonBorderEdge22
        '
        Me.KryptonBorderEdge22.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge22.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge22.Name = "KryptonBorderEdge22"
        Me.KryptonBorderEdge22.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge22.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge22.Text = "KryptonBorderEdge22"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel10.Location = New System.Drawing.Point(48, 2)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(31, 20)
        Me.KryptonLabel10.TabIndex = 3
        Me.KryptonLabel10.Values.Text = "Tisk"
        '
        'KryptonPanel8
        '
        Me.KryptonPanel8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel8.Controls.Add(Me.KryptonBorderEdge16)
        Me.KryptonPanel8.Controls.Add(Me.KryptonButton7)
        Me.KryptonPanel8.Controls.Add(Me.KryptonBorderEdge17)
        Me.KryptonPanel8.Controls.Add(Me.KryptonBorderEdge20)
        Me.KryptonPanel8.Controls.Add(Me.KryptonButton8)
        Me.KryptonPanel8.Controls.Add(Me.KryptonButton10)
        Me.KryptonPanel8.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel8.Location = New System.Drawing.Point(267, 5)
        Me.KryptonPanel8.Name = "KryptonPanel8"
        Me.KryptonPanel8.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel8.Size = New System.Drawing.Size(127, 65)
        Me.KryptonPanel8.TabIndex = 14
        '
        'KryptonBorderEdge16
        '
        Me.KryptonBorderEdge16.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge16.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge16.Name = "KryptonBorderEdge16"
        Me.KryptonBorderEdge16.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge16.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge16.Text = "KryptonBorderEdge16"
        '
        'KryptonBorderEdge17
        '
        Me.KryptonBorderEdge17.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge17.Location = New System.Drawing.Point(83, 22)
        Me.KryptonBorderEdge17.Name = "KryptonBorderEdge17"
        Me.KryptonBorderEdge17.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge17.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge17.Text = "KryptonBorderEdge17"
        '
        'KryptonBorderEdge20
        '
        Me.KryptonBorderEdge20.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge20.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge20.Name = "KryptonBorderEdge20"
        Me.KryptonBorderEdge20.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge20.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge20.Text = "KryptonBorderEdge20"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel6.Location = New System.Drawing.Point(43, 2)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel6.TabIndex = 3
        Me.KryptonLabel6.Values.Text = "Vložit"
        '
        'KryptonPanel7
        '
        Me.KryptonPanel7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel7.Controls.Add(Me.KryptonBorderEdge10)
        Me.KryptonPanel7.Controls.Add(Me.KryptonBorderEdge9)
        Me.KryptonPanel7.Controls.Add(Me.KryptonBorderEdge8)
        Me.KryptonPanel7.Controls.Add(Me.KryptonButton16)
        Me.KryptonPanel7.Controls.Add(Me.KryptonButton17)
        Me.KryptonPanel7.Controls.Add(Me.KryptonButton18)
        Me.KryptonPanel7.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel7.Controls.Add(Me.btnSouPra)
        Me.KryptonPanel7.Location = New System.Drawing.Point(460, 5)
        Me.KryptonPanel7.Name = "KryptonPanel7"
        Me.KryptonPanel7.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel7.Size = New System.Drawing.Size(166, 65)
        Me.KryptonPanel7.TabIndex = 5
        '
        'KryptonBorderEdge10
        '
        Me.KryptonBorderEdge10.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge10.Location = New System.Drawing.Point(121, 22)
        Me.KryptonBorderEdge10.Name = "KryptonBorderEdge10"
        Me.KryptonBorderEdge10.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge10.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge10.Text = "KryptonBorderEdge10"
        '
        'KryptonBorderEdge9
        '
        Me.KryptonBorderEdge9.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(83, 22)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
        Me.KryptonBorderEdge9.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge8.Text = "KryptonBorderEdge8"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel5.Location = New System.Drawing.Point(46, 2)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel5.TabIndex = 3
        Me.KryptonLabel5.Values.Text = "Externí data"
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel6.Controls.Add(Me.KryptonBorderEdge15)
        Me.KryptonPanel6.Controls.Add(Me.KryptonButton5)
        Me.KryptonPanel6.Controls.Add(Me.KryptonBorderEdge18)
        Me.KryptonPanel6.Controls.Add(Me.KryptonButton6)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel6.Location = New System.Drawing.Point(172, 5)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel6.Size = New System.Drawing.Size(90, 65)
        Me.KryptonPanel6.TabIndex = 14
        '
        'KryptonBorderEdge15
        '
        Me.KryptonBorderEdge15.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge15.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge15.Name = "KryptonBorderEdge15"
        Me.KryptonBorderEdge15.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge15.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge15.Text = "KryptonBorderEdge15"
        '
        'KryptonBorderEdge18
        '
        Me.KryptonBorderEdge18.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge18.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge18.Name = "KryptonBorderEdge18"
        Me.KryptonBorderEdge18.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge18.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge18.Text = "KryptonBorderEdge18"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel4.Location = New System.Drawing.Point(28, 2)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Krok"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel5.Controls.Add(Me.KryptonBorderEdge14)
        Me.KryptonPanel5.Controls.Add(Me.KryptonButton4)
        Me.KryptonPanel5.Controls.Add(Me.KryptonBorderEdge11)
        Me.KryptonPanel5.Controls.Add(Me.KryptonBorderEdge12)
        Me.KryptonPanel5.Controls.Add(Me.KryptonBorderEdge13)
        Me.KryptonPanel5.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel5.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel5.Controls.Add(Me.KryptonButton3)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel5.Location = New System.Drawing.Point(1, 5)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
        Me.KryptonPanel5.Size = New System.Drawing.Size(166, 65)
        Me.KryptonPanel5.TabIndex = 5
        '
        'KryptonBorderEdge14
        '
        Me.KryptonBorderEdge14.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge14.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge14.Name = "KryptonBorderEdge14"
        Me.KryptonBorderEdge14.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge14.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge14.Text = "KryptonBorderEdge14"
        '
        'KryptonBorderEdge11
        '
        Me.KryptonBorderEdge11.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge11.Location = New System.Drawing.Point(121, 22)
        Me.KryptonBorderEdge11.Name = "KryptonBorderEdge11"
        Me.KryptonBorderEdge11.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge11.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge11.Text = "KryptonBorderEdge11"
        '
        'KryptonBorderEdge12
        '
        Me.KryptonBorderEdge12.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge12.Location = New System.Drawing.Point(83, 22)
        Me.KryptonBorderEdge12.Name = "KryptonBorderEdge12"
        Me.KryptonBorderEdge12.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge12.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge12.Text = "KryptonBorderEdge12"
        '
        'KryptonBorderEdge13
        '
        Me.KryptonBorderEdge13.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge13.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge13.Name = "KryptonBorderEdge13"
        Me.KryptonBorderEdge13.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge13.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge13.Text = "KryptonBorderEdge13"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel3.Location = New System.Drawing.Point(53, 2)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "Schránka"
        '
        'panel1
        '
        Me.panel1.Controls.Add(Me.KryptonPanel1)
        Me.panel1.Controls.Add(Me.KryptonPanel17)
        Me.panel1.Controls.Add(Me.KryptonPanel18)
        Me.panel1.Controls.Add(Me.KryptonPanel16)
        Me.panel1.Controls.Add(Me.KryptonPanel13)
        Me.panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.panel1.Location = New System.Drawing.Point(0, 0)
        Me.panel1.Name = "panel1"
        Me.panel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.panel1.Size = New System.Drawing.Size(96, 713)
        Me.panel1.TabIndex = 7
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge35)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge30)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge29)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge26)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge25)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.btnPozV1)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz9)
        Me.KryptonPanel1.Controls.Add(Me.btnPozV2)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz10)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz1)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz4)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz6)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz3)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz8)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz5)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz2)
        Me.KryptonPanel1.Controls.Add(Me.btnPoz7)
        Me.KryptonPanel1.Location = New System.Drawing.Point(1, 5)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel1.Size = New System.Drawing.Size(90, 331)
        Me.KryptonPanel1.TabIndex = 24
        '
        'KryptonBorderEdge35
        '
        Me.KryptonBorderEdge35.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge35.Location = New System.Drawing.Point(8, 249)
        Me.KryptonBorderEdge35.Name = "KryptonBorderEdge35"
        Me.KryptonBorderEdge35.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge35.Text = "KryptonBorderEdge35"
        '
        'KryptonBorderEdge30
        '
        Me.KryptonBorderEdge30.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge30.Location = New System.Drawing.Point(8, 274)
        Me.KryptonBorderEdge30.Name = "KryptonBorderEdge30"
        Me.KryptonBorderEdge30.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge30.Text = "KryptonBorderEdge30"
        '
        'KryptonBorderEdge29
        '
        Me.KryptonBorderEdge29.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge29.Location = New System.Drawing.Point(8, 299)
        Me.KryptonBorderEdge29.Name = "KryptonBorderEdge29"
        Me.KryptonBorderEdge29.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge29.Text = "KryptonBorderEdge29"
        '
        'KryptonBorderEdge26
        '
        Me.KryptonBorderEdge26.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge26.Location = New System.Drawing.Point(8, 224)
        Me.KryptonBorderEdge26.Name = "KryptonBorderEdge26"
        Me.KryptonBorderEdge26.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge26.Text = "KryptonBorderEdge26"
        '
        'KryptonBorderEdge25
        '
        Me.KryptonBorderEdge25.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge25.Location = New System.Drawing.Point(8, 199)
        Me.KryptonBorderEdge25.Name = "KryptonBorderEdge25"
        Me.KryptonBorderEdge25.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge25.Text = "KryptonBorderEdge25"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(8, 149)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(8, 124)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(8, 99)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(8, 47)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(8, 174)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 2)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel1.TabIndex = 26
        Me.KryptonLabel1.Values.Text = "Poznámky"
        '
        'KryptonPanel17
        '
        Me.KryptonPanel17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel17.Controls.Add(Me.KryptonBorderEdge23)
        Me.KryptonPanel17.Controls.Add(Me.KryptonColorButton1)
        Me.KryptonPanel17.Controls.Add(Me.KryptonButton21)
        Me.KryptonPanel17.Controls.Add(Me.KryptonLabel13)
        Me.KryptonPanel17.Location = New System.Drawing.Point(1, 541)
        Me.KryptonPanel17.Name = "KryptonPanel17"
        Me.KryptonPanel17.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel17.Size = New System.Drawing.Size(90, 65)
        Me.KryptonPanel17.TabIndex = 17
        '
        'KryptonBorderEdge23
        '
        Me.KryptonBorderEdge23.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge23.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge23.Name = "KryptonBorderEdge23"
        Me.KryptonBorderEdge23.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge23.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge23.Text = "KryptonBorderEdge23"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel13.Location = New System.Drawing.Point(23, 2)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel13.TabIndex = 3
        Me.KryptonLabel13.Values.Text = "Písmo"
        '
        'KryptonPanel18
        '
        Me.KryptonPanel18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel18.Controls.Add(Me.KryptonBorderEdge24)
        Me.KryptonPanel18.Controls.Add(Me.KryptonButton24)
        Me.KryptonPanel18.Controls.Add(Me.KryptonBorderEdge28)
        Me.KryptonPanel18.Controls.Add(Me.KryptonButton22)
        Me.KryptonPanel18.Controls.Add(Me.KryptonBorderEdge31)
        Me.KryptonPanel18.Controls.Add(Me.KryptonButton23)
        Me.KryptonPanel18.Controls.Add(Me.KryptonLabel14)
        Me.KryptonPanel18.Location = New System.Drawing.Point(1, 610)
        Me.KryptonPanel18.Name = "KryptonPanel18"
        Me.KryptonPanel18.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel18.Size = New System.Drawing.Size(90, 101)
        Me.KryptonPanel18.TabIndex = 18
        '
        'KryptonBorderEdge24
        '
        Me.KryptonBorderEdge24.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge24.Location = New System.Drawing.Point(10, 58)
        Me.KryptonBorderEdge24.Name = "KryptonBorderEdge24"
        Me.KryptonBorderEdge24.Size = New System.Drawing.Size(72, 1)
        Me.KryptonBorderEdge24.Text = "KryptonBorderEdge24"
        '
        'KryptonBorderEdge28
        '
        Me.KryptonBorderEdge28.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge28.Location = New System.Drawing.Point(45, 21)
        Me.KryptonBorderEdge28.Name = "KryptonBorderEdge28"
        Me.KryptonBorderEdge28.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge28.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge28.Text = "KryptonBorderEdge28"
        '
        'KryptonBorderEdge31
        '
        Me.KryptonBorderEdge31.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge31.Location = New System.Drawing.Point(45, 22)
        Me.KryptonBorderEdge31.Name = "KryptonBorderEdge31"
        Me.KryptonBorderEdge31.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge31.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge31.Text = "KryptonBorderEdge31"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel14.Location = New System.Drawing.Point(13, 2)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel14.TabIndex = 3
        Me.KryptonLabel14.Values.Text = "Zarovnání"
        '
        'KryptonPanel16
        '
        Me.KryptonPanel16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel16.Controls.Add(Me.KryptonNumericUpDown2)
        Me.KryptonPanel16.Controls.Add(Me.KryptonBorderEdge34)
        Me.KryptonPanel16.Controls.Add(Me.KryptonButton33)
        Me.KryptonPanel16.Controls.Add(Me.KryptonButton36)
        Me.KryptonPanel16.Controls.Add(Me.KryptonLabel22)
        Me.KryptonPanel16.Location = New System.Drawing.Point(1, 448)
        Me.KryptonPanel16.Name = "KryptonPanel16"
        Me.KryptonPanel16.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel16.Size = New System.Drawing.Size(90, 88)
        Me.KryptonPanel16.TabIndex = 23
        '
        'KryptonBorderEdge34
        '
        Me.KryptonBorderEdge34.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge34.Location = New System.Drawing.Point(45, 19)
        Me.KryptonBorderEdge34.Name = "KryptonBorderEdge34"
        Me.KryptonBorderEdge34.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge34.Size = New System.Drawing.Size(1, 37)
        Me.KryptonBorderEdge34.Text = "KryptonBorderEdge34"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel22.Location = New System.Drawing.Point(1, -1)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel22.TabIndex = 3
        Me.KryptonLabel22.Values.Text = "Velikost písma"
        '
        'KryptonPanel13
        '
        Me.KryptonPanel13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel13.Controls.Add(Me.KryptonBorderEdge7)
        Me.KryptonPanel13.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonPanel13.Controls.Add(Me.KryptonLabel21)
        Me.KryptonPanel13.Controls.Add(Me.KryptonButton29)
        Me.KryptonPanel13.Controls.Add(Me.KryptonButton30)
        Me.KryptonPanel13.Controls.Add(Me.KryptonButton31)
        Me.KryptonPanel13.Controls.Add(Me.KryptonButton32)
        Me.KryptonPanel13.Location = New System.Drawing.Point(1, 342)
        Me.KryptonPanel13.Name = "KryptonPanel13"
        Me.KryptonPanel13.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelStandalone
        Me.KryptonPanel13.Size = New System.Drawing.Size(90, 101)
        Me.KryptonPanel13.TabIndex = 22
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(45, 19)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(1, 74)
        Me.KryptonBorderEdge7.Text = "KryptonBorderEdge7"
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderForm
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(7, 56)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(75, 1)
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel21.Location = New System.Drawing.Point(12, -2)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel21.TabIndex = 3
        Me.KryptonLabel21.Values.Text = "Styl písma"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.panel5)
        Me.KryptonPanel2.Controls.Add(Me.rtBox)
        Me.KryptonPanel2.Controls.Add(Me.KryptonHeader1)
        Me.KryptonPanel2.Controls.Add(Me.panel2)
        Me.KryptonPanel2.Controls.Add(Me.panel1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(913, 713)
        Me.KryptonPanel2.TabIndex = 22
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        '
        'KontrolaAktivace
        '
        Me.KontrolaAktivace.Text = "kontrola aktivace"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 738)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarLowProfile
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(929, 774)
        Me.Name = "Form1"
        Me.Text = "Gold! MyMemory 2.3"
        Me.TextExtra = "mynotes.example"
        CType(Me.CheckSetPoznámky, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckSetMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.panel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel5.ResumeLayout(False)
        Me.panel5.PerformLayout()
        CType(Me.KryptonPanel9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel9.ResumeLayout(False)
        Me.KryptonPanel9.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.KryptonPanel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel19.ResumeLayout(False)
        Me.KryptonPanel19.PerformLayout()
        CType(Me.panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel2.ResumeLayout(False)
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.KryptonPanel22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel22.ResumeLayout(False)
        Me.KryptonPanel22.PerformLayout()
        CType(Me.KryptonPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel14.ResumeLayout(False)
        Me.KryptonPanel14.PerformLayout()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel8.ResumeLayout(False)
        Me.KryptonPanel8.PerformLayout()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel7.ResumeLayout(False)
        Me.KryptonPanel7.PerformLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.KryptonPanel6.PerformLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        CType(Me.panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel17.ResumeLayout(False)
        Me.KryptonPanel17.PerformLayout()
        CType(Me.KryptonPanel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel18.ResumeLayout(False)
        Me.KryptonPanel18.PerformLayout()
        CType(Me.KryptonPanel16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel16.ResumeLayout(False)
        Me.KryptonPanel16.PerformLayout()
        CType(Me.KryptonPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel13.ResumeLayout(False)
        Me.KryptonPanel13.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
