Imports System.IO
Imports Microsoft.Win32
Imports System.Threading
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Microsoft.VisualBasic
Imports System.Management

Partial Public Class TaEm
    Inherits System.Windows.Forms.Form


#Region "Initialisieren-------------------------------------------------------------------------------------"
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TaEm))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.FSWatcherMNU = New System.IO.FileSystemWatcher()
        Me.FSWatcherWMF = New System.IO.FileSystemWatcher()
        Me.TimerWerbung = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.FSWatcherLSP = New System.IO.FileSystemWatcher()
        Me.ToolTipInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuTS = New System.Windows.Forms.ToolStrip()
        Me.mnuTsErw = New System.Windows.Forms.ToolStripButton()
        Me.mnuTsFix = New System.Windows.Forms.ToolStripButton()
        Me.mnuTsAus = New System.Windows.Forms.ToolStripButton()
        Me.mnuTsHilf = New System.Windows.Forms.ToolStripButton()
        Me.mnuReg = New System.Windows.Forms.ToolStripButton()
        Me.mnuText = New System.Windows.Forms.ToolStripLabel()
        Me.mnuTsMin = New System.Windows.Forms.ToolStripButton()
        Me.mnuTSVorlageListe = New System.Windows.Forms.ToolStripComboBox()
        Me.SC1 = New System.Windows.Forms.SplitContainer()
        Me.B = New System.Windows.Forms.PictureBox()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.TabReg = New System.Windows.Forms.TabPage()
        Me.TabRegPanel = New System.Windows.Forms.Panel()
        Me.HilfeReg = New System.Windows.Forms.Button()
        Me.regRegCodeW = New System.Windows.Forms.TextBox()
        Me.regRegCodeT = New System.Windows.Forms.Label()
        Me.regRegB = New System.Windows.Forms.Button()
        Me.regAngB = New System.Windows.Forms.Button()
        Me.regAkaB = New System.Windows.Forms.Button()
        Me.regAkCodeW = New System.Windows.Forms.TextBox()
        Me.regAnCodeW = New System.Windows.Forms.TextBox()
        Me.regBemW = New System.Windows.Forms.TextBox()
        Me.regHaendlerW = New System.Windows.Forms.ComboBox()
        Me.regAnredeW = New System.Windows.Forms.TextBox()
        Me.regStrasseW = New System.Windows.Forms.TextBox()
        Me.regNamenW = New System.Windows.Forms.TextBox()
        Me.regVornamenW = New System.Windows.Forms.TextBox()
        Me.regFirmaW = New System.Windows.Forms.TextBox()
        Me.regPlzW = New System.Windows.Forms.TextBox()
        Me.regEmailW = New System.Windows.Forms.TextBox()
        Me.regOrtW = New System.Windows.Forms.TextBox()
        Me.regLandW = New System.Windows.Forms.TextBox()
        Me.regFirmaT = New System.Windows.Forms.Label()
        Me.regBemT = New System.Windows.Forms.Label()
        Me.regAnredeT = New System.Windows.Forms.Label()
        Me.regHaendlerT = New System.Windows.Forms.Label()
        Me.regNamenT = New System.Windows.Forms.Label()
        Me.regStrasseT = New System.Windows.Forms.Label()
        Me.regVornamenT = New System.Windows.Forms.Label()
        Me.regAkCodeT = New System.Windows.Forms.Label()
        Me.regPlzT = New System.Windows.Forms.Label()
        Me.regAnCodeT = New System.Windows.Forms.Label()
        Me.regOrtT = New System.Windows.Forms.Label()
        Me.regEmailT = New System.Windows.Forms.Label()
        Me.regLandT = New System.Windows.Forms.Label()
        Me.tabVorlagen = New System.Windows.Forms.TabPage()
        Me.mnuÖffnenEditor = New System.Windows.Forms.Button()
        Me.HilfeVor = New System.Windows.Forms.Button()
        Me.mnuStartPrüfen = New System.Windows.Forms.CheckBox()
        Me.mnuLöschen = New System.Windows.Forms.Button()
        Me.wmfÖffnen = New System.Windows.Forms.Button()
        Me.mnuListe = New System.Windows.Forms.ListBox()
        Me.mnuPfad = New System.Windows.Forms.Button()
        Me.mnuÖffnen = New System.Windows.Forms.Button()
        Me.tabProgramm = New System.Windows.Forms.TabPage()
        Me.HilfeProgn = New System.Windows.Forms.Button()
        Me.TooltipWahl2 = New System.Windows.Forms.RadioButton()
        Me.BildmarkierungEin = New System.Windows.Forms.CheckBox()
        Me.TooltipWahl1 = New System.Windows.Forms.RadioButton()
        Me.BefehlsAnzeigeEin = New System.Windows.Forms.CheckBox()
        Me.HFarbeWählen = New System.Windows.Forms.Button()
        Me.BereichsAnzeigeEin = New System.Windows.Forms.CheckBox()
        Me.TooltipWahl0 = New System.Windows.Forms.RadioButton()
        Me.tabSprache = New System.Windows.Forms.TabPage()
        Me.HilfeSp = New System.Windows.Forms.Button()
        Me.Sprache_E = New System.Windows.Forms.RadioButton()
        Me.Sprache_D = New System.Windows.Forms.RadioButton()
        Me.tabCAD = New System.Windows.Forms.TabPage()
        Me.HilfeCad = New System.Windows.Forms.Button()
        Me.CADstarten = New System.Windows.Forms.Button()
        Me.CAD_VL2 = New System.Windows.Forms.ComboBox()
        Me.CAD_VL1 = New System.Windows.Forms.ComboBox()
        Me.CadAktive = New System.Windows.Forms.Label()
        Me.CADmenuErstellen = New System.Windows.Forms.Button()
        Me.CAD_TextA = New System.Windows.Forms.Label()
        Me.CAD_TextB = New System.Windows.Forms.Label()
        Me.TabLISP = New System.Windows.Forms.TabPage()
        Me.HilfeLsp = New System.Windows.Forms.Button()
        Me.LispLöschen = New System.Windows.Forms.Button()
        Me.LispPfad = New System.Windows.Forms.Button()
        Me.LispÖffnen = New System.Windows.Forms.Button()
        Me.LispListe = New System.Windows.Forms.ListBox()
        Me.TabInfo = New System.Windows.Forms.TabPage()
        Me.HilfeInfo = New System.Windows.Forms.Button()
        Me.TabInfoListe = New System.Windows.Forms.TextBox()
        Me.TabInfoCopy = New System.Windows.Forms.Label()
        Me.mnuPmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        CType(Me.FSWatcherMNU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FSWatcherWMF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FSWatcherLSP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuTS.SuspendLayout()
        CType(Me.SC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SC1.Panel1.SuspendLayout()
        Me.SC1.Panel2.SuspendLayout()
        Me.SC1.SuspendLayout()
        CType(Me.B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab.SuspendLayout()
        Me.TabReg.SuspendLayout()
        Me.TabRegPanel.SuspendLayout()
        Me.tabVorlagen.SuspendLayout()
        Me.tabProgramm.SuspendLayout()
        Me.tabSprache.SuspendLayout()
        Me.tabCAD.SuspendLayout()
        Me.TabLISP.SuspendLayout()
        Me.TabInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip
        '
        Me.ToolTip.ShowAlways = True
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip.UseAnimation = False
        Me.ToolTip.UseFading = False
        '
        'FSWatcherMNU
        '
        Me.FSWatcherMNU.EnableRaisingEvents = True
        Me.FSWatcherMNU.SynchronizingObject = Me
        '
        'FSWatcherWMF
        '
        Me.FSWatcherWMF.EnableRaisingEvents = True
        Me.FSWatcherWMF.SynchronizingObject = Me
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'FSWatcherLSP
        '
        Me.FSWatcherLSP.EnableRaisingEvents = True
        Me.FSWatcherLSP.SynchronizingObject = Me
        '
        'ToolTipInfo
        '
        Me.ToolTipInfo.IsBalloon = True
        Me.ToolTipInfo.ShowAlways = True
        Me.ToolTipInfo.UseAnimation = False
        Me.ToolTipInfo.UseFading = False
        '
        'mnuTS
        '
        resources.ApplyResources(Me.mnuTS, "mnuTS")
        Me.mnuTS.GripMargin = New System.Windows.Forms.Padding(0)
        Me.mnuTS.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.mnuTS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTsErw, Me.mnuTsFix, Me.mnuTsAus, Me.mnuTsHilf, Me.mnuReg, Me.mnuText, Me.mnuTsMin, Me.mnuTSVorlageListe})
        Me.mnuTS.Name = "mnuTS"
        '
        'mnuTsErw
        '
        Me.mnuTsErw.CheckOnClick = True
        Me.mnuTsErw.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsErw.Image = My.Resources.Resources.mnuTsErw0
        resources.ApplyResources(Me.mnuTsErw, "mnuTsErw")
        Me.mnuTsErw.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuTsErw.Name = "mnuTsErw"
        Me.mnuTsErw.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuTsFix
        '
        Me.mnuTsFix.CheckOnClick = True
        Me.mnuTsFix.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsFix.Image = My.Resources.Resources.mnuTsFix0
        resources.ApplyResources(Me.mnuTsFix, "mnuTsFix")
        Me.mnuTsFix.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuTsFix.Name = "mnuTsFix"
        Me.mnuTsFix.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuTsAus
        '
        Me.mnuTsAus.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsAus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsAus.Image = My.Resources.Resources.mnuTsAus
        resources.ApplyResources(Me.mnuTsAus, "mnuTsAus")
        Me.mnuTsAus.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuTsAus.Name = "mnuTsAus"
        Me.mnuTsAus.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuTsHilf
        '
        Me.mnuTsHilf.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsHilf.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsHilf.Image = My.Resources.Resources.mnuTsHil
        resources.ApplyResources(Me.mnuTsHilf, "mnuTsHilf")
        Me.mnuTsHilf.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuTsHilf.Name = "mnuTsHilf"
        Me.mnuTsHilf.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuReg
        '
        Me.mnuReg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuReg.Image = My.Resources.Resources.mnuRegistrierung
        resources.ApplyResources(Me.mnuReg, "mnuReg")
        Me.mnuReg.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuReg.Name = "mnuReg"
        Me.mnuReg.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuText
        '
        resources.ApplyResources(Me.mnuText, "mnuText")
        Me.mnuText.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuText.Name = "mnuText"
        Me.mnuText.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuTsMin
        '
        Me.mnuTsMin.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuTsMin.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuTsMin.Image = My.Resources.Resources.mnuTsMin
        resources.ApplyResources(Me.mnuTsMin, "mnuTsMin")
        Me.mnuTsMin.Margin = New System.Windows.Forms.Padding(1)
        Me.mnuTsMin.Name = "mnuTsMin"
        Me.mnuTsMin.Padding = New System.Windows.Forms.Padding(1)
        '
        'mnuTSVorlageListe
        '
        Me.mnuTSVorlageListe.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.mnuTSVorlageListe, "mnuTSVorlageListe")
        Me.mnuTSVorlageListe.AutoToolTip = True
        Me.mnuTSVorlageListe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mnuTSVorlageListe.ForeColor = System.Drawing.SystemColors.Highlight
        Me.mnuTSVorlageListe.Name = "mnuTSVorlageListe"
        '
        'SC1
        '
        Me.SC1.BackColor = System.Drawing.SystemColors.AppWorkspace
        resources.ApplyResources(Me.SC1, "SC1")
        Me.SC1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SC1.Name = "SC1"
        '
        'SC1.Panel1
        '
        Me.SC1.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SC1.Panel1.Controls.Add(Me.B)
        '
        'SC1.Panel2
        '
        Me.SC1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SC1.Panel2.Controls.Add(Me.Tab)
        '
        'B
        '
        Me.B.BackColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.B, "B")
        Me.B.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B.Name = "B"
        Me.B.TabStop = False
        '
        'Tab
        '
        resources.ApplyResources(Me.Tab, "Tab")
        Me.Tab.Controls.Add(Me.TabReg)
        Me.Tab.Controls.Add(Me.tabVorlagen)
        Me.Tab.Controls.Add(Me.tabProgramm)
        Me.Tab.Controls.Add(Me.tabSprache)
        Me.Tab.Controls.Add(Me.tabCAD)
        Me.Tab.Controls.Add(Me.TabLISP)
        Me.Tab.Controls.Add(Me.TabInfo)
        Me.Tab.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        '
        'TabReg
        '
        Me.TabReg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabReg.Controls.Add(Me.TabRegPanel)
        resources.ApplyResources(Me.TabReg, "TabReg")
        Me.TabReg.Name = "TabReg"
        '
        'TabRegPanel
        '
        Me.TabRegPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TabRegPanel.Controls.Add(Me.HilfeReg)
        Me.TabRegPanel.Controls.Add(Me.regRegCodeW)
        Me.TabRegPanel.Controls.Add(Me.regRegCodeT)
        Me.TabRegPanel.Controls.Add(Me.regRegB)
        Me.TabRegPanel.Controls.Add(Me.regAngB)
        Me.TabRegPanel.Controls.Add(Me.regAkaB)
        Me.TabRegPanel.Controls.Add(Me.regAkCodeW)
        Me.TabRegPanel.Controls.Add(Me.regAnCodeW)
        Me.TabRegPanel.Controls.Add(Me.regBemW)
        Me.TabRegPanel.Controls.Add(Me.regHaendlerW)
        Me.TabRegPanel.Controls.Add(Me.regAnredeW)
        Me.TabRegPanel.Controls.Add(Me.regStrasseW)
        Me.TabRegPanel.Controls.Add(Me.regNamenW)
        Me.TabRegPanel.Controls.Add(Me.regVornamenW)
        Me.TabRegPanel.Controls.Add(Me.regFirmaW)
        Me.TabRegPanel.Controls.Add(Me.regPlzW)
        Me.TabRegPanel.Controls.Add(Me.regEmailW)
        Me.TabRegPanel.Controls.Add(Me.regOrtW)
        Me.TabRegPanel.Controls.Add(Me.regLandW)
        Me.TabRegPanel.Controls.Add(Me.regFirmaT)
        Me.TabRegPanel.Controls.Add(Me.regBemT)
        Me.TabRegPanel.Controls.Add(Me.regAnredeT)
        Me.TabRegPanel.Controls.Add(Me.regHaendlerT)
        Me.TabRegPanel.Controls.Add(Me.regNamenT)
        Me.TabRegPanel.Controls.Add(Me.regStrasseT)
        Me.TabRegPanel.Controls.Add(Me.regVornamenT)
        Me.TabRegPanel.Controls.Add(Me.regAkCodeT)
        Me.TabRegPanel.Controls.Add(Me.regPlzT)
        Me.TabRegPanel.Controls.Add(Me.regAnCodeT)
        Me.TabRegPanel.Controls.Add(Me.regOrtT)
        Me.TabRegPanel.Controls.Add(Me.regEmailT)
        Me.TabRegPanel.Controls.Add(Me.regLandT)
        Me.TabRegPanel.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TabRegPanel, "TabRegPanel")
        Me.TabRegPanel.Name = "TabRegPanel"
        '
        'HilfeReg
        '
        resources.ApplyResources(Me.HilfeReg, "HilfeReg")
        Me.HilfeReg.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeReg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeReg.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeReg.Name = "HilfeReg"
        Me.HilfeReg.UseVisualStyleBackColor = False
        '
        'regRegCodeW
        '
        resources.ApplyResources(Me.regRegCodeW, "regRegCodeW")
        Me.regRegCodeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regRegCodeW.ForeColor = System.Drawing.Color.Red
        Me.regRegCodeW.Name = "regRegCodeW"
        '
        'regRegCodeT
        '
        resources.ApplyResources(Me.regRegCodeT, "regRegCodeT")
        Me.regRegCodeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regRegCodeT.Name = "regRegCodeT"
        '
        'regRegB
        '
        resources.ApplyResources(Me.regRegB, "regRegB")
        Me.regRegB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regRegB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.regRegB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regRegB.Name = "regRegB"
        Me.regRegB.UseVisualStyleBackColor = False
        '
        'regAngB
        '
        resources.ApplyResources(Me.regAngB, "regAngB")
        Me.regAngB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAngB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.regAngB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regAngB.Name = "regAngB"
        Me.regAngB.UseVisualStyleBackColor = False
        '
        'regAkaB
        '
        resources.ApplyResources(Me.regAkaB, "regAkaB")
        Me.regAkaB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAkaB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.regAkaB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.regAkaB.Name = "regAkaB"
        Me.regAkaB.UseVisualStyleBackColor = False
        '
        'regAkCodeW
        '
        resources.ApplyResources(Me.regAkCodeW, "regAkCodeW")
        Me.regAkCodeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regAkCodeW.ForeColor = System.Drawing.Color.Red
        Me.regAkCodeW.Name = "regAkCodeW"
        '
        'regAnCodeW
        '
        resources.ApplyResources(Me.regAnCodeW, "regAnCodeW")
        Me.regAnCodeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regAnCodeW.Name = "regAnCodeW"
        Me.regAnCodeW.ReadOnly = True
        '
        'regBemW
        '
        resources.ApplyResources(Me.regBemW, "regBemW")
        Me.regBemW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regBemW.Name = "regBemW"
        '
        'regHaendlerW
        '
        resources.ApplyResources(Me.regHaendlerW, "regHaendlerW")
        Me.regHaendlerW.FormattingEnabled = True
        Me.regHaendlerW.Name = "regHaendlerW"
        '
        'regAnredeW
        '
        resources.ApplyResources(Me.regAnredeW, "regAnredeW")
        Me.regAnredeW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regAnredeW.Name = "regAnredeW"
        '
        'regStrasseW
        '
        resources.ApplyResources(Me.regStrasseW, "regStrasseW")
        Me.regStrasseW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regStrasseW.Name = "regStrasseW"
        '
        'regNamenW
        '
        resources.ApplyResources(Me.regNamenW, "regNamenW")
        Me.regNamenW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regNamenW.Name = "regNamenW"
        '
        'regVornamenW
        '
        resources.ApplyResources(Me.regVornamenW, "regVornamenW")
        Me.regVornamenW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regVornamenW.Name = "regVornamenW"
        '
        'regFirmaW
        '
        resources.ApplyResources(Me.regFirmaW, "regFirmaW")
        Me.regFirmaW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regFirmaW.Name = "regFirmaW"
        '
        'regPlzW
        '
        resources.ApplyResources(Me.regPlzW, "regPlzW")
        Me.regPlzW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regPlzW.Name = "regPlzW"
        '
        'regEmailW
        '
        resources.ApplyResources(Me.regEmailW, "regEmailW")
        Me.regEmailW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regEmailW.Name = "regEmailW"
        '
        'regOrtW
        '
        resources.ApplyResources(Me.regOrtW, "regOrtW")
        Me.regOrtW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regOrtW.Name = "regOrtW"
        '
        'regLandW
        '
        resources.ApplyResources(Me.regLandW, "regLandW")
        Me.regLandW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.regLandW.Name = "regLandW"
        '
        'regFirmaT
        '
        resources.ApplyResources(Me.regFirmaT, "regFirmaT")
        Me.regFirmaT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regFirmaT.Name = "regFirmaT"
        '
        'regBemT
        '
        resources.ApplyResources(Me.regBemT, "regBemT")
        Me.regBemT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regBemT.Name = "regBemT"
        '
        'regAnredeT
        '
        resources.ApplyResources(Me.regAnredeT, "regAnredeT")
        Me.regAnredeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAnredeT.Name = "regAnredeT"
        '
        'regHaendlerT
        '
        resources.ApplyResources(Me.regHaendlerT, "regHaendlerT")
        Me.regHaendlerT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regHaendlerT.Name = "regHaendlerT"
        '
        'regNamenT
        '
        resources.ApplyResources(Me.regNamenT, "regNamenT")
        Me.regNamenT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regNamenT.Name = "regNamenT"
        '
        'regStrasseT
        '
        resources.ApplyResources(Me.regStrasseT, "regStrasseT")
        Me.regStrasseT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regStrasseT.Name = "regStrasseT"
        '
        'regVornamenT
        '
        resources.ApplyResources(Me.regVornamenT, "regVornamenT")
        Me.regVornamenT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regVornamenT.Name = "regVornamenT"
        '
        'regAkCodeT
        '
        resources.ApplyResources(Me.regAkCodeT, "regAkCodeT")
        Me.regAkCodeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAkCodeT.Name = "regAkCodeT"
        '
        'regPlzT
        '
        resources.ApplyResources(Me.regPlzT, "regPlzT")
        Me.regPlzT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regPlzT.Name = "regPlzT"
        '
        'regAnCodeT
        '
        resources.ApplyResources(Me.regAnCodeT, "regAnCodeT")
        Me.regAnCodeT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regAnCodeT.Name = "regAnCodeT"
        '
        'regOrtT
        '
        resources.ApplyResources(Me.regOrtT, "regOrtT")
        Me.regOrtT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regOrtT.Name = "regOrtT"
        '
        'regEmailT
        '
        resources.ApplyResources(Me.regEmailT, "regEmailT")
        Me.regEmailT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regEmailT.Name = "regEmailT"
        '
        'regLandT
        '
        resources.ApplyResources(Me.regLandT, "regLandT")
        Me.regLandT.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.regLandT.Name = "regLandT"
        '
        'tabVorlagen
        '
        Me.tabVorlagen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tabVorlagen.Controls.Add(Me.mnuÖffnenEditor)
        Me.tabVorlagen.Controls.Add(Me.HilfeVor)
        Me.tabVorlagen.Controls.Add(Me.mnuStartPrüfen)
        Me.tabVorlagen.Controls.Add(Me.mnuLöschen)
        Me.tabVorlagen.Controls.Add(Me.wmfÖffnen)
        Me.tabVorlagen.Controls.Add(Me.mnuListe)
        Me.tabVorlagen.Controls.Add(Me.mnuPfad)
        Me.tabVorlagen.Controls.Add(Me.mnuÖffnen)
        Me.tabVorlagen.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.tabVorlagen, "tabVorlagen")
        Me.tabVorlagen.Name = "tabVorlagen"
        '
        'mnuÖffnenEditor
        '
        resources.ApplyResources(Me.mnuÖffnenEditor, "mnuÖffnenEditor")
        Me.mnuÖffnenEditor.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuÖffnenEditor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mnuÖffnenEditor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mnuÖffnenEditor.Name = "mnuÖffnenEditor"
        Me.mnuÖffnenEditor.UseVisualStyleBackColor = False
        '
        'HilfeVor
        '
        resources.ApplyResources(Me.HilfeVor, "HilfeVor")
        Me.HilfeVor.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeVor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeVor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeVor.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeVor.Name = "HilfeVor"
        Me.HilfeVor.UseVisualStyleBackColor = False
        '
        'mnuStartPrüfen
        '
        resources.ApplyResources(Me.mnuStartPrüfen, "mnuStartPrüfen")
        Me.mnuStartPrüfen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuStartPrüfen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mnuStartPrüfen.Name = "mnuStartPrüfen"
        Me.mnuStartPrüfen.TabStop = False
        Me.mnuStartPrüfen.UseVisualStyleBackColor = False
        '
        'mnuLöschen
        '
        resources.ApplyResources(Me.mnuLöschen, "mnuLöschen")
        Me.mnuLöschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuLöschen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mnuLöschen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mnuLöschen.Name = "mnuLöschen"
        Me.mnuLöschen.UseVisualStyleBackColor = False
        '
        'wmfÖffnen
        '
        resources.ApplyResources(Me.wmfÖffnen, "wmfÖffnen")
        Me.wmfÖffnen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.wmfÖffnen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.wmfÖffnen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.wmfÖffnen.Name = "wmfÖffnen"
        Me.wmfÖffnen.UseVisualStyleBackColor = False
        '
        'mnuListe
        '
        resources.ApplyResources(Me.mnuListe, "mnuListe")
        Me.mnuListe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.mnuListe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mnuListe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mnuListe.FormattingEnabled = True
        Me.mnuListe.Name = "mnuListe"
        '
        'mnuPfad
        '
        resources.ApplyResources(Me.mnuPfad, "mnuPfad")
        Me.mnuPfad.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuPfad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mnuPfad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mnuPfad.Name = "mnuPfad"
        Me.mnuPfad.UseVisualStyleBackColor = False
        '
        'mnuÖffnen
        '
        resources.ApplyResources(Me.mnuÖffnen, "mnuÖffnen")
        Me.mnuÖffnen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.mnuÖffnen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mnuÖffnen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mnuÖffnen.Name = "mnuÖffnen"
        Me.mnuÖffnen.UseVisualStyleBackColor = False
        '
        'tabProgramm
        '
        Me.tabProgramm.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tabProgramm.Controls.Add(Me.HilfeProgn)
        Me.tabProgramm.Controls.Add(Me.TooltipWahl2)
        Me.tabProgramm.Controls.Add(Me.BildmarkierungEin)
        Me.tabProgramm.Controls.Add(Me.TooltipWahl1)
        Me.tabProgramm.Controls.Add(Me.BefehlsAnzeigeEin)
        Me.tabProgramm.Controls.Add(Me.HFarbeWählen)
        Me.tabProgramm.Controls.Add(Me.BereichsAnzeigeEin)
        Me.tabProgramm.Controls.Add(Me.TooltipWahl0)
        Me.tabProgramm.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.tabProgramm, "tabProgramm")
        Me.tabProgramm.Name = "tabProgramm"
        '
        'HilfeProgn
        '
        resources.ApplyResources(Me.HilfeProgn, "HilfeProgn")
        Me.HilfeProgn.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeProgn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeProgn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeProgn.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeProgn.Name = "HilfeProgn"
        Me.HilfeProgn.UseVisualStyleBackColor = False
        '
        'TooltipWahl2
        '
        resources.ApplyResources(Me.TooltipWahl2, "TooltipWahl2")
        Me.TooltipWahl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TooltipWahl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TooltipWahl2.FlatAppearance.BorderSize = 0
        Me.TooltipWahl2.Name = "TooltipWahl2"
        Me.TooltipWahl2.UseMnemonic = False
        Me.TooltipWahl2.UseVisualStyleBackColor = False
        '
        'BildmarkierungEin
        '
        resources.ApplyResources(Me.BildmarkierungEin, "BildmarkierungEin")
        Me.BildmarkierungEin.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BildmarkierungEin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BildmarkierungEin.Name = "BildmarkierungEin"
        Me.BildmarkierungEin.TabStop = False
        Me.BildmarkierungEin.UseVisualStyleBackColor = False
        '
        'TooltipWahl1
        '
        resources.ApplyResources(Me.TooltipWahl1, "TooltipWahl1")
        Me.TooltipWahl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TooltipWahl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TooltipWahl1.FlatAppearance.BorderSize = 0
        Me.TooltipWahl1.Name = "TooltipWahl1"
        Me.TooltipWahl1.UseMnemonic = False
        Me.TooltipWahl1.UseVisualStyleBackColor = False
        '
        'BefehlsAnzeigeEin
        '
        resources.ApplyResources(Me.BefehlsAnzeigeEin, "BefehlsAnzeigeEin")
        Me.BefehlsAnzeigeEin.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BefehlsAnzeigeEin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BefehlsAnzeigeEin.Name = "BefehlsAnzeigeEin"
        Me.BefehlsAnzeigeEin.TabStop = False
        Me.BefehlsAnzeigeEin.UseVisualStyleBackColor = False
        '
        'HFarbeWählen
        '
        resources.ApplyResources(Me.HFarbeWählen, "HFarbeWählen")
        Me.HFarbeWählen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HFarbeWählen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HFarbeWählen.FlatAppearance.BorderSize = 0
        Me.HFarbeWählen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HFarbeWählen.Name = "HFarbeWählen"
        Me.HFarbeWählen.UseVisualStyleBackColor = False
        '
        'BereichsAnzeigeEin
        '
        resources.ApplyResources(Me.BereichsAnzeigeEin, "BereichsAnzeigeEin")
        Me.BereichsAnzeigeEin.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BereichsAnzeigeEin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BereichsAnzeigeEin.Name = "BereichsAnzeigeEin"
        Me.BereichsAnzeigeEin.TabStop = False
        Me.BereichsAnzeigeEin.UseVisualStyleBackColor = False
        '
        'TooltipWahl0
        '
        resources.ApplyResources(Me.TooltipWahl0, "TooltipWahl0")
        Me.TooltipWahl0.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TooltipWahl0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TooltipWahl0.FlatAppearance.BorderSize = 0
        Me.TooltipWahl0.Name = "TooltipWahl0"
        Me.TooltipWahl0.UseMnemonic = False
        Me.TooltipWahl0.UseVisualStyleBackColor = False
        '
        'tabSprache
        '
        Me.tabSprache.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tabSprache.Controls.Add(Me.HilfeSp)
        Me.tabSprache.Controls.Add(Me.Sprache_E)
        Me.tabSprache.Controls.Add(Me.Sprache_D)
        Me.tabSprache.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.tabSprache, "tabSprache")
        Me.tabSprache.Name = "tabSprache"
        '
        'HilfeSp
        '
        resources.ApplyResources(Me.HilfeSp, "HilfeSp")
        Me.HilfeSp.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeSp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeSp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeSp.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeSp.Name = "HilfeSp"
        Me.HilfeSp.UseVisualStyleBackColor = False
        '
        'Sprache_E
        '
        resources.ApplyResources(Me.Sprache_E, "Sprache_E")
        Me.Sprache_E.BackColor = System.Drawing.Color.Transparent
        Me.Sprache_E.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sprache_E.FlatAppearance.BorderSize = 0
        Me.Sprache_E.Image = My.Resources.Resources.EINST_SP_EngUsa
        Me.Sprache_E.Name = "Sprache_E"
        Me.Sprache_E.UseMnemonic = False
        Me.Sprache_E.UseVisualStyleBackColor = False
        '
        'Sprache_D
        '
        resources.ApplyResources(Me.Sprache_D, "Sprache_D")
        Me.Sprache_D.BackColor = System.Drawing.Color.Transparent
        Me.Sprache_D.Checked = True
        Me.Sprache_D.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sprache_D.FlatAppearance.BorderSize = 0
        Me.Sprache_D.Image = My.Resources.Resources.EINST_SP_deu
        Me.Sprache_D.Name = "Sprache_D"
        Me.Sprache_D.TabStop = True
        Me.Sprache_D.UseMnemonic = False
        Me.Sprache_D.UseVisualStyleBackColor = False
        '
        'tabCAD
        '
        Me.tabCAD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tabCAD.Controls.Add(Me.HilfeCad)
        Me.tabCAD.Controls.Add(Me.CADstarten)
        Me.tabCAD.Controls.Add(Me.CAD_VL2)
        Me.tabCAD.Controls.Add(Me.CAD_VL1)
        Me.tabCAD.Controls.Add(Me.CadAktive)
        Me.tabCAD.Controls.Add(Me.CADmenuErstellen)
        Me.tabCAD.Controls.Add(Me.CAD_TextA)
        Me.tabCAD.Controls.Add(Me.CAD_TextB)
        Me.tabCAD.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.tabCAD, "tabCAD")
        Me.tabCAD.Name = "tabCAD"
        '
        'HilfeCad
        '
        resources.ApplyResources(Me.HilfeCad, "HilfeCad")
        Me.HilfeCad.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeCad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeCad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeCad.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeCad.Name = "HilfeCad"
        Me.HilfeCad.UseVisualStyleBackColor = False
        '
        'CADstarten
        '
        resources.ApplyResources(Me.CADstarten, "CADstarten")
        Me.CADstarten.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CADstarten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CADstarten.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CADstarten.Name = "CADstarten"
        Me.CADstarten.UseVisualStyleBackColor = False
        '
        'CAD_VL2
        '
        resources.ApplyResources(Me.CAD_VL2, "CAD_VL2")
        Me.CAD_VL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_VL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CAD_VL2.FormattingEnabled = True
        Me.CAD_VL2.Name = "CAD_VL2"
        '
        'CAD_VL1
        '
        resources.ApplyResources(Me.CAD_VL1, "CAD_VL1")
        Me.CAD_VL1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAD_VL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CAD_VL1.FormattingEnabled = True
        Me.CAD_VL1.Name = "CAD_VL1"
        '
        'CadAktive
        '
        resources.ApplyResources(Me.CadAktive, "CadAktive")
        Me.CadAktive.Name = "CadAktive"
        '
        'CADmenuErstellen
        '
        resources.ApplyResources(Me.CADmenuErstellen, "CADmenuErstellen")
        Me.CADmenuErstellen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CADmenuErstellen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CADmenuErstellen.FlatAppearance.BorderSize = 0
        Me.CADmenuErstellen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CADmenuErstellen.Name = "CADmenuErstellen"
        Me.CADmenuErstellen.UseVisualStyleBackColor = False
        '
        'CAD_TextA
        '
        resources.ApplyResources(Me.CAD_TextA, "CAD_TextA")
        Me.CAD_TextA.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_TextA.Name = "CAD_TextA"
        '
        'CAD_TextB
        '
        resources.ApplyResources(Me.CAD_TextB, "CAD_TextB")
        Me.CAD_TextB.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.CAD_TextB.Name = "CAD_TextB"
        '
        'TabLISP
        '
        Me.TabLISP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TabLISP.Controls.Add(Me.HilfeLsp)
        Me.TabLISP.Controls.Add(Me.LispLöschen)
        Me.TabLISP.Controls.Add(Me.LispPfad)
        Me.TabLISP.Controls.Add(Me.LispÖffnen)
        Me.TabLISP.Controls.Add(Me.LispListe)
        Me.TabLISP.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TabLISP, "TabLISP")
        Me.TabLISP.Name = "TabLISP"
        '
        'HilfeLsp
        '
        resources.ApplyResources(Me.HilfeLsp, "HilfeLsp")
        Me.HilfeLsp.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeLsp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeLsp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeLsp.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeLsp.Name = "HilfeLsp"
        Me.HilfeLsp.UseVisualStyleBackColor = False
        '
        'LispLöschen
        '
        resources.ApplyResources(Me.LispLöschen, "LispLöschen")
        Me.LispLöschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LispLöschen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LispLöschen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LispLöschen.Name = "LispLöschen"
        Me.LispLöschen.UseVisualStyleBackColor = False
        '
        'LispPfad
        '
        resources.ApplyResources(Me.LispPfad, "LispPfad")
        Me.LispPfad.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LispPfad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LispPfad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LispPfad.Name = "LispPfad"
        Me.LispPfad.UseVisualStyleBackColor = False
        '
        'LispÖffnen
        '
        resources.ApplyResources(Me.LispÖffnen, "LispÖffnen")
        Me.LispÖffnen.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.LispÖffnen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LispÖffnen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LispÖffnen.Name = "LispÖffnen"
        Me.LispÖffnen.UseVisualStyleBackColor = False
        '
        'LispListe
        '
        resources.ApplyResources(Me.LispListe, "LispListe")
        Me.LispListe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.LispListe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LispListe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LispListe.FormattingEnabled = True
        Me.LispListe.Name = "LispListe"
        Me.LispListe.Sorted = True
        '
        'TabInfo
        '
        Me.TabInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TabInfo.Controls.Add(Me.HilfeInfo)
        Me.TabInfo.Controls.Add(Me.TabInfoListe)
        Me.TabInfo.Controls.Add(Me.TabInfoCopy)
        Me.TabInfo.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TabInfo, "TabInfo")
        Me.TabInfo.Name = "TabInfo"
        '
        'HilfeInfo
        '
        resources.ApplyResources(Me.HilfeInfo, "HilfeInfo")
        Me.HilfeInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.HilfeInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HilfeInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HilfeInfo.Image = My.Resources.Resources.mnuTsHil
        Me.HilfeInfo.Name = "HilfeInfo"
        Me.HilfeInfo.UseVisualStyleBackColor = False
        '
        'TabInfoListe
        '
        resources.ApplyResources(Me.TabInfoListe, "TabInfoListe")
        Me.TabInfoListe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TabInfoListe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TabInfoListe.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabInfoListe.Name = "TabInfoListe"
        Me.TabInfoListe.ReadOnly = True
        Me.TabInfoListe.ShortcutsEnabled = False
        '
        'TabInfoCopy
        '
        resources.ApplyResources(Me.TabInfoCopy, "TabInfoCopy")
        Me.TabInfoCopy.BackColor = System.Drawing.Color.Transparent
        Me.TabInfoCopy.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabInfoCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TabInfoCopy.ForeColor = System.Drawing.Color.Black
        Me.TabInfoCopy.Name = "TabInfoCopy"
        '
        'mnuPmenu
        '
        Me.mnuPmenu.AllowMerge = False
        Me.mnuPmenu.DropShadowEnabled = False
        Me.mnuPmenu.Name = "mnu"
        Me.mnuPmenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuPmenu.ShowImageMargin = False
        Me.mnuPmenu.ShowItemToolTips = False
        resources.ApplyResources(Me.mnuPmenu, "mnuPmenu")
        '
        'TaEm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SC1)
        Me.Controls.Add(Me.mnuTS)
        Me.DoubleBuffered = True
        Me.Name = Key
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.FSWatcherMNU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSWatcherWMF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FSWatcherLSP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuTS.ResumeLayout(False)
        Me.mnuTS.PerformLayout()
        Me.SC1.Panel1.ResumeLayout(False)
        Me.SC1.Panel2.ResumeLayout(False)
        CType(Me.SC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SC1.ResumeLayout(False)
        CType(Me.B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab.ResumeLayout(False)
        Me.TabReg.ResumeLayout(False)
        Me.TabRegPanel.ResumeLayout(False)
        Me.TabRegPanel.PerformLayout()
        Me.tabVorlagen.ResumeLayout(False)
        Me.tabProgramm.ResumeLayout(False)
        Me.tabSprache.ResumeLayout(False)
        Me.tabCAD.ResumeLayout(False)
        Me.TabLISP.ResumeLayout(False)
        Me.TabInfo.ResumeLayout(False)
        Me.TabInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
