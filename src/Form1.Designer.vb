<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
		Me.TabHome = New DevExpress.XtraTab.XtraTabPage
		Me.KryptonGroup11 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonButton36 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.lblHib = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblWeb = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblHud = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblZpr = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblRes = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSta = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblOdh = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblSpa = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPro = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblVyp = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblStatLastStart = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblStatSumStart = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.panAktiv = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.ProgressBar1 = New DevExpress.XtraEditors.ProgressBarControl
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.btnAktivovat = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.lblStavAktivace = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.panAktual = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.btnStáhnouNovouVerzi = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.lblWebVerze = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblPcVerze = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.TabTask = New DevExpress.XtraTab.XtraTabPage
		Me.KryptonGroup10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.tbUložit = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
		Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.lbUloženéÚlohy = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
		Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup13 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.lblStav = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.btnKonecPlánu = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.btnStartPlánu = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.pbPlán = New DevExpress.XtraEditors.MarqueeProgressBarControl
		Me.grUpřesnění = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.chbObnovitOkno = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
		Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer
		Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.btnOpen = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.tbUpřesnění2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
		Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.tbUpřesnění1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
		Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblUpřesnění = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.grPodmínky = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
		Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.tbCdSec = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.tbCdMin = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.tbCdHour = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.tbDatumČas = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.tbDatumDatum = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.tbČasČas = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.rbCountdown = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
		Me.rbDateAndTime = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
		Me.rbTime = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
		Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.grAkce = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.btnAkceWeb = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceStáhnout = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceZpráva = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceProgram = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceHudba = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceOdhlásit = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceHibernace = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceSpánek = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceRestart = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.btnAkceVypnout = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
		Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.TabActivation = New DevExpress.XtraTab.XtraTabPage
		Me.KryptonGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup6 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lblAktivovanýProgram = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonListBox1 = New ComponentFactory.Krypton.Toolkit.KryptonListBox
		Me.PanActZadávání = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.tbActOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
		Me.tbActOverMail = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
		Me.btnOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.lblActOverKlice = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.TabSettings = New DevExpress.XtraTab.XtraTabPage
		Me.panSetZměny = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.btnSetSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonNumericUpDown1 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
		Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.lblNáhledJumplistu = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.numJumpList = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
		Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.lbJumpList = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
		Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.numOpacity = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar
		Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
		Me.chbHideToSysTray = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
		Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.chbInTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
		Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.TabAbout = New DevExpress.XtraTab.XtraTabPage
		Me.KryptonGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
		Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonGroup9 = New ComponentFactory.Krypton.Toolkit.KryptonGroup
		Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
		Me.timActZapisovaniAktivace = New System.Windows.Forms.Timer(Me.components)
		Me.bgwActDateDown = New System.ComponentModel.BackgroundWorker
		Me.timKontrolaAktualizace = New System.Windows.Forms.Timer(Me.components)
		Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
		Me.timZápisJumplistu = New System.Windows.Forms.Timer(Me.components)
		Me.niNotify = New System.Windows.Forms.NotifyIcon(Me.components)
		Me.ChSAkce = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
		Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
		Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
		Me.timProcess = New System.Windows.Forms.Timer(Me.components)
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel1.SuspendLayout()
		CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.XtraTabControl2.SuspendLayout()
		Me.TabHome.SuspendLayout()
		CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup11.Panel.SuspendLayout()
		Me.KryptonGroup11.SuspendLayout()
		CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup4.Panel.SuspendLayout()
		Me.KryptonGroup4.SuspendLayout()
		CType(Me.panAktiv, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.panAktiv.Panel.SuspendLayout()
		Me.panAktiv.SuspendLayout()
		CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.panAktual, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.panAktual.Panel.SuspendLayout()
		Me.panAktual.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup2.SuspendLayout()
		Me.TabTask.SuspendLayout()
		CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup10.Panel.SuspendLayout()
		Me.KryptonGroup10.SuspendLayout()
		CType(Me.lbUloženéÚlohy, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup13.Panel.SuspendLayout()
		Me.KryptonGroup13.SuspendLayout()
		CType(Me.pbPlán.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grUpřesnění, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grUpřesnění.Panel.SuspendLayout()
		Me.grUpřesnění.SuspendLayout()
		CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.grPodmínky, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grPodmínky.Panel.SuspendLayout()
		Me.grPodmínky.SuspendLayout()
		CType(Me.grAkce, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grAkce.Panel.SuspendLayout()
		Me.grAkce.SuspendLayout()
		Me.TabActivation.SuspendLayout()
		CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup7.Panel.SuspendLayout()
		Me.KryptonGroup7.SuspendLayout()
		CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup5.Panel.SuspendLayout()
		Me.KryptonGroup5.SuspendLayout()
		CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup6.Panel.SuspendLayout()
		Me.KryptonGroup6.SuspendLayout()
		CType(Me.PanActZadávání, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanActZadávání.Panel.SuspendLayout()
		Me.PanActZadávání.SuspendLayout()
		Me.TabSettings.SuspendLayout()
		CType(Me.panSetZměny, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.panSetZměny.Panel.SuspendLayout()
		Me.panSetZměny.SuspendLayout()
		CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup3.Panel.SuspendLayout()
		Me.KryptonGroup3.SuspendLayout()
		CType(Me.lbJumpList, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup1.Panel.SuspendLayout()
		Me.KryptonGroup1.SuspendLayout()
		Me.TabAbout.SuspendLayout()
		CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup8.Panel.SuspendLayout()
		Me.KryptonGroup8.SuspendLayout()
		CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonGroup9.Panel.SuspendLayout()
		Me.KryptonGroup9.SuspendLayout()
		CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ChSAkce, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'KryptonPanel1
		'
		Me.KryptonPanel1.Controls.Add(Me.XtraTabControl2)
		Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
		Me.KryptonPanel1.Name = "KryptonPanel1"
		Me.KryptonPanel1.Size = New System.Drawing.Size(859, 628)
		Me.KryptonPanel1.TabIndex = 1
		'
		'XtraTabControl2
		'
		Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.XtraTabControl2.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.True
		Me.XtraTabControl2.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
		Me.XtraTabControl2.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
		Me.XtraTabControl2.Location = New System.Drawing.Point(0, 0)
		Me.XtraTabControl2.LookAndFeel.SkinName = "The Asphalt World"
		Me.XtraTabControl2.LookAndFeel.UseDefaultLookAndFeel = False
		Me.XtraTabControl2.MultiLine = DevExpress.Utils.DefaultBoolean.True
		Me.XtraTabControl2.Name = "XtraTabControl2"
		Me.XtraTabControl2.PaintStyleName = "Skin"
		Me.XtraTabControl2.SelectedTabPage = Me.TabHome
		Me.XtraTabControl2.Size = New System.Drawing.Size(859, 628)
		Me.XtraTabControl2.TabIndex = 1
		Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabHome, Me.TabTask, Me.TabActivation, Me.TabSettings, Me.TabAbout})
		'
		'TabHome
		'
		Me.TabHome.Controls.Add(Me.KryptonGroup11)
		Me.TabHome.Controls.Add(Me.KryptonGroup4)
		Me.TabHome.Controls.Add(Me.panAktiv)
		Me.TabHome.Controls.Add(Me.panAktual)
		Me.TabHome.Controls.Add(Me.KryptonGroup2)
		Me.TabHome.Controls.Add(Me.KryptonLabel1)
		Me.TabHome.Image = CType(resources.GetObject("TabHome.Image"), System.Drawing.Image)
		Me.TabHome.Name = "TabHome"
		Me.TabHome.Size = New System.Drawing.Size(807, 620)
		Me.TabHome.TooltipIconType = DevExpress.Utils.ToolTipIconType.None
		'
		'KryptonGroup11
		'
		Me.KryptonGroup11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup11.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup11.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup11.Location = New System.Drawing.Point(120, 10)
		Me.KryptonGroup11.Name = "KryptonGroup11"
		'
		'KryptonGroup11.Panel
		'
		Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton36)
		Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel71)
		Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel70)
		Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel68)
		Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel69)
		Me.KryptonGroup11.Size = New System.Drawing.Size(567, 38)
		Me.KryptonGroup11.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup11.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup11.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup11.StateCommon.Border.Rounding = 4
		Me.KryptonGroup11.TabIndex = 14
		Me.KryptonGroup11.Visible = False
		'
		'KryptonButton36
		'
		Me.KryptonButton36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonButton36.Location = New System.Drawing.Point(418, 2)
		Me.KryptonButton36.Name = "KryptonButton36"
		Me.KryptonButton36.Size = New System.Drawing.Size(142, 29)
		Me.KryptonButton36.TabIndex = 12
		Me.KryptonButton36.Values.Text = "Provést"
		'
		'KryptonLabel71
		'
		Me.KryptonLabel71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel71.Location = New System.Drawing.Point(11, -151)
		Me.KryptonLabel71.Name = "KryptonLabel71"
		Me.KryptonLabel71.Size = New System.Drawing.Size(486, 84)
		Me.KryptonLabel71.TabIndex = 14
		Me.KryptonLabel71.Values.Text = resources.GetString("KryptonLabel71.Values.Text")
		'
		'KryptonLabel70
		'
		Me.KryptonLabel70.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel70.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel70.Name = "KryptonLabel70"
		Me.KryptonLabel70.Size = New System.Drawing.Size(184, 29)
		Me.KryptonLabel70.TabIndex = 13
		Me.KryptonLabel70.Values.Text = "Testovací betaverze"
		'
		'KryptonLabel68
		'
		Me.KryptonLabel68.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel68.Location = New System.Drawing.Point(11, -27)
		Me.KryptonLabel68.Name = "KryptonLabel68"
		Me.KryptonLabel68.Size = New System.Drawing.Size(421, 52)
		Me.KryptonLabel68.TabIndex = 9
		Me.KryptonLabel68.Values.Text = "Neaktivovaný program má pár uzamknutých funkcí a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "při spuštění je spuštěna času" & _
			"ová prodleva (""nelze asi 15 sec pracovat"")." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Simulací aktivace se program cho" & _
			"vá, jako aktivovaný než ho příště uzavřete."
		'
		'KryptonLabel69
		'
		Me.KryptonLabel69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel69.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel69.Location = New System.Drawing.Point(3, -61)
		Me.KryptonLabel69.Name = "KryptonLabel69"
		Me.KryptonLabel69.Size = New System.Drawing.Size(172, 29)
		Me.KryptonLabel69.TabIndex = 6
		Me.KryptonLabel69.Values.Text = "Simulovat aktivaci"
		'
		'KryptonGroup4
		'
		Me.KryptonGroup4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup4.Location = New System.Drawing.Point(8, 459)
		Me.KryptonGroup4.Name = "KryptonGroup4"
		'
		'KryptonGroup4.Panel
		'
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblHib)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblWeb)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblHud)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblZpr)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblRes)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblSta)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblOdh)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblSpa)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblPro)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblVyp)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatLastStart)
		Me.KryptonGroup4.Panel.Controls.Add(Me.lblStatSumStart)
		Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel32)
		Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel33)
		Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel34)
		Me.KryptonGroup4.Size = New System.Drawing.Size(793, 155)
		Me.KryptonGroup4.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup4.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup4.StateCommon.Border.Rounding = 4
		Me.KryptonGroup4.TabIndex = 11
		'
		'lblHib
		'
		Me.lblHib.Location = New System.Drawing.Point(197, 117)
		Me.lblHib.Name = "lblHib"
		Me.lblHib.Size = New System.Drawing.Size(68, 20)
		Me.lblHib.TabIndex = 23
		Me.lblHib.Values.Text = "Hibernace: "
		'
		'lblWeb
		'
		Me.lblWeb.Location = New System.Drawing.Point(607, 117)
		Me.lblWeb.Name = "lblWeb"
		Me.lblWeb.Size = New System.Drawing.Size(144, 20)
		Me.lblWeb.TabIndex = 22
		Me.lblWeb.Values.Text = "Otevřít webovou zprávu: "
		'
		'lblHud
		'
		Me.lblHud.Location = New System.Drawing.Point(291, 117)
		Me.lblHud.Name = "lblHud"
		Me.lblHud.Size = New System.Drawing.Size(143, 20)
		Me.lblHud.TabIndex = 21
		Me.lblHud.Values.Text = "Přehrát hudební soubor: "
		'
		'lblZpr
		'
		Me.lblZpr.Location = New System.Drawing.Point(493, 117)
		Me.lblZpr.Name = "lblZpr"
		Me.lblZpr.Size = New System.Drawing.Size(98, 20)
		Me.lblZpr.TabIndex = 19
		Me.lblZpr.Values.Text = "Zobrazit zprávu: "
		'
		'lblRes
		'
		Me.lblRes.Location = New System.Drawing.Point(48, 117)
		Me.lblRes.Name = "lblRes"
		Me.lblRes.Size = New System.Drawing.Size(75, 20)
		Me.lblRes.TabIndex = 18
		Me.lblRes.Values.Text = "Restartovat: "
		'
		'lblSta
		'
		Me.lblSta.Location = New System.Drawing.Point(647, 91)
		Me.lblSta.Name = "lblSta"
		Me.lblSta.Size = New System.Drawing.Size(104, 20)
		Me.lblSta.TabIndex = 17
		Me.lblSta.Values.Text = "Stáhnout soubor: "
		'
		'lblOdh
		'
		Me.lblOdh.Location = New System.Drawing.Point(324, 91)
		Me.lblOdh.Name = "lblOdh"
		Me.lblOdh.Size = New System.Drawing.Size(110, 20)
		Me.lblOdh.TabIndex = 16
		Me.lblOdh.Values.Text = "Odhlásit uživatele: "
		'
		'lblSpa
		'
		Me.lblSpa.Location = New System.Drawing.Point(179, 91)
		Me.lblSpa.Name = "lblSpa"
		Me.lblSpa.Size = New System.Drawing.Size(89, 20)
		Me.lblSpa.TabIndex = 15
		Me.lblSpa.Values.Text = "Režim spánku: "
		'
		'lblPro
		'
		Me.lblPro.Location = New System.Drawing.Point(490, 91)
		Me.lblPro.Name = "lblPro"
		Me.lblPro.Size = New System.Drawing.Size(101, 20)
		Me.lblPro.TabIndex = 14
		Me.lblPro.Values.Text = "Spustit program: "
		'
		'lblVyp
		'
		Me.lblVyp.Location = New System.Drawing.Point(21, 91)
		Me.lblVyp.Name = "lblVyp"
		Me.lblVyp.Size = New System.Drawing.Size(102, 20)
		Me.lblVyp.TabIndex = 13
		Me.lblVyp.Values.Text = "Vypnout počítač: "
		'
		'lblStatLastStart
		'
		Me.lblStatLastStart.Location = New System.Drawing.Point(190, 64)
		Me.lblStatLastStart.Name = "lblStatLastStart"
		Me.lblStatLastStart.Size = New System.Drawing.Size(26, 20)
		Me.lblStatLastStart.TabIndex = 12
		Me.lblStatLastStart.Values.Text = "-?-"
		'
		'lblStatSumStart
		'
		Me.lblStatSumStart.Location = New System.Drawing.Point(190, 38)
		Me.lblStatSumStart.Name = "lblStatSumStart"
		Me.lblStatSumStart.Size = New System.Drawing.Size(26, 20)
		Me.lblStatSumStart.TabIndex = 11
		Me.lblStatSumStart.Values.Text = "-?-"
		'
		'KryptonLabel32
		'
		Me.KryptonLabel32.Location = New System.Drawing.Point(10, 64)
		Me.KryptonLabel32.Name = "KryptonLabel32"
		Me.KryptonLabel32.Size = New System.Drawing.Size(166, 20)
		Me.KryptonLabel32.TabIndex = 10
		Me.KryptonLabel32.Values.Text = "Poslední spuštění programu:"
		'
		'KryptonLabel33
		'
		Me.KryptonLabel33.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel33.Name = "KryptonLabel33"
		Me.KryptonLabel33.Size = New System.Drawing.Size(150, 20)
		Me.KryptonLabel33.TabIndex = 9
		Me.KryptonLabel33.Values.Text = "Počet spuštění programu:"
		'
		'KryptonLabel34
		'
		Me.KryptonLabel34.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel34.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel34.Name = "KryptonLabel34"
		Me.KryptonLabel34.Size = New System.Drawing.Size(276, 29)
		Me.KryptonLabel34.TabIndex = 8
		Me.KryptonLabel34.Values.Text = "Statistika používání programu"
		'
		'panAktiv
		'
		Me.panAktiv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.panAktiv.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.panAktiv.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.panAktiv.Location = New System.Drawing.Point(8, 335)
		Me.panAktiv.Name = "panAktiv"
		'
		'panAktiv.Panel
		'
		Me.panAktiv.Panel.Controls.Add(Me.ProgressBar1)
		Me.panAktiv.Panel.Controls.Add(Me.PictureBox2)
		Me.panAktiv.Panel.Controls.Add(Me.btnAktivovat)
		Me.panAktiv.Panel.Controls.Add(Me.lblStavAktivace)
		Me.panAktiv.Panel.Controls.Add(Me.KryptonLabel2)
		Me.panAktiv.Size = New System.Drawing.Size(793, 118)
		Me.panAktiv.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.panAktiv.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.panAktiv.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.panAktiv.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.panAktiv.StateCommon.Border.Rounding = 4
		Me.panAktiv.TabIndex = 10
		'
		'ProgressBar1
		'
		Me.ProgressBar1.EditValue = "0"
		Me.ProgressBar1.Location = New System.Drawing.Point(110, 85)
		Me.ProgressBar1.Name = "ProgressBar1"
		Me.ProgressBar1.Properties.LookAndFeel.SkinName = "The Asphalt World"
		Me.ProgressBar1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.ProgressBar1.Size = New System.Drawing.Size(509, 18)
		Me.ProgressBar1.TabIndex = 5
		'
		'PictureBox2
		'
		Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(20, 38)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(50, 65)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox2.TabIndex = 14
		Me.PictureBox2.TabStop = False
		'
		'btnAktivovat
		'
		Me.btnAktivovat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnAktivovat.Location = New System.Drawing.Point(646, 86)
		Me.btnAktivovat.Name = "btnAktivovat"
		Me.btnAktivovat.Size = New System.Drawing.Size(140, 25)
		Me.btnAktivovat.TabIndex = 12
		Me.btnAktivovat.TabStop = False
		Me.btnAktivovat.Values.Text = "Aktivovat program"
		'
		'lblStavAktivace
		'
		Me.lblStavAktivace.Location = New System.Drawing.Point(110, 38)
		Me.lblStavAktivace.Name = "lblStavAktivace"
		Me.lblStavAktivace.Size = New System.Drawing.Size(543, 36)
		Me.lblStavAktivace.TabIndex = 9
		Me.lblStavAktivace.Values.Text = "Program ještě nebyl aktivován. Časová prodleva aktivována, některé funkce mohou b" & _
			"ýt uzamčeny." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aktivace je zdarma a proběhne onli" & _
			"ne."
		'
		'KryptonLabel2
		'
		Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel2.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel2.Name = "KryptonLabel2"
		Me.KryptonLabel2.Size = New System.Drawing.Size(257, 29)
		Me.KryptonLabel2.TabIndex = 6
		Me.KryptonLabel2.Values.Text = "Kontrola aktivace programu"
		'
		'panAktual
		'
		Me.panAktual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.panAktual.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.panAktual.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.panAktual.Location = New System.Drawing.Point(8, 211)
		Me.panAktual.Name = "panAktual"
		'
		'panAktual.Panel
		'
		Me.panAktual.Panel.Controls.Add(Me.PictureBox1)
		Me.panAktual.Panel.Controls.Add(Me.btnStáhnouNovouVerzi)
		Me.panAktual.Panel.Controls.Add(Me.lblWebVerze)
		Me.panAktual.Panel.Controls.Add(Me.lblPcVerze)
		Me.panAktual.Panel.Controls.Add(Me.KryptonLabel17)
		Me.panAktual.Panel.Controls.Add(Me.KryptonLabel16)
		Me.panAktual.Panel.Controls.Add(Me.KryptonLabel3)
		Me.panAktual.Size = New System.Drawing.Size(793, 118)
		Me.panAktual.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.panAktual.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.panAktual.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.panAktual.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.panAktual.StateCommon.Border.Rounding = 4
		Me.panAktual.TabIndex = 9
		'
		'PictureBox1
		'
		Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(20, 38)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(60, 65)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox1.TabIndex = 2
		Me.PictureBox1.TabStop = False
		'
		'btnStáhnouNovouVerzi
		'
		Me.btnStáhnouNovouVerzi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnStáhnouNovouVerzi.Location = New System.Drawing.Point(646, 86)
		Me.btnStáhnouNovouVerzi.Name = "btnStáhnouNovouVerzi"
		Me.btnStáhnouNovouVerzi.Size = New System.Drawing.Size(140, 25)
		Me.btnStáhnouNovouVerzi.TabIndex = 11
		Me.btnStáhnouNovouVerzi.TabStop = False
		Me.btnStáhnouNovouVerzi.Values.Text = "Stáhnout novější verzi"
		Me.btnStáhnouNovouVerzi.Visible = False
		'
		'lblWebVerze
		'
		Me.lblWebVerze.Location = New System.Drawing.Point(207, 64)
		Me.lblWebVerze.Name = "lblWebVerze"
		Me.lblWebVerze.Size = New System.Drawing.Size(72, 20)
		Me.lblWebVerze.TabIndex = 10
		Me.lblWebVerze.Values.Text = "zjišťuje se..."
		'
		'lblPcVerze
		'
		Me.lblPcVerze.Location = New System.Drawing.Point(207, 38)
		Me.lblPcVerze.Name = "lblPcVerze"
		Me.lblPcVerze.Size = New System.Drawing.Size(72, 20)
		Me.lblPcVerze.TabIndex = 9
		Me.lblPcVerze.Values.Text = "zjišťuje se..."
		'
		'KryptonLabel17
		'
		Me.KryptonLabel17.Location = New System.Drawing.Point(110, 64)
		Me.KryptonLabel17.Name = "KryptonLabel17"
		Me.KryptonLabel17.Size = New System.Drawing.Size(102, 20)
		Me.KryptonLabel17.TabIndex = 8
		Me.KryptonLabel17.Values.Text = "Nejnovější verze:"
		'
		'KryptonLabel16
		'
		Me.KryptonLabel16.Location = New System.Drawing.Point(110, 38)
		Me.KryptonLabel16.Name = "KryptonLabel16"
		Me.KryptonLabel16.Size = New System.Drawing.Size(101, 20)
		Me.KryptonLabel16.TabIndex = 7
		Me.KryptonLabel16.Values.Text = "Používaná verze: "
		'
		'KryptonLabel3
		'
		Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel3.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel3.Name = "KryptonLabel3"
		Me.KryptonLabel3.Size = New System.Drawing.Size(280, 29)
		Me.KryptonLabel3.TabIndex = 6
		Me.KryptonLabel3.Values.Text = "Kontrola nové verze programu"
		'
		'KryptonGroup2
		'
		Me.KryptonGroup2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup2.Location = New System.Drawing.Point(8, 45)
		Me.KryptonGroup2.Name = "KryptonGroup2"
		Me.KryptonGroup2.Size = New System.Drawing.Size(793, 160)
		Me.KryptonGroup2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup2.StateCommon.Back.Image = CType(resources.GetObject("KryptonGroup2.StateCommon.Back.Image"), System.Drawing.Image)
		Me.KryptonGroup2.StateCommon.Back.ImageAlign = ComponentFactory.Krypton.Toolkit.PaletteRectangleAlign.Control
		Me.KryptonGroup2.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterLeft
		Me.KryptonGroup2.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup2.StateCommon.Border.Rounding = 4
		Me.KryptonGroup2.TabIndex = 8
		'
		'KryptonLabel1
		'
		Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
		Me.KryptonLabel1.Name = "KryptonLabel1"
		Me.KryptonLabel1.Size = New System.Drawing.Size(142, 29)
		Me.KryptonLabel1.TabIndex = 5
		Me.KryptonLabel1.Values.Text = "Stav programu"
		'
		'TabTask
		'
		Me.TabTask.Controls.Add(Me.KryptonGroup10)
		Me.TabTask.Controls.Add(Me.KryptonGroup13)
		Me.TabTask.Controls.Add(Me.grUpřesnění)
		Me.TabTask.Controls.Add(Me.grPodmínky)
		Me.TabTask.Controls.Add(Me.KryptonLabel38)
		Me.TabTask.Controls.Add(Me.grAkce)
		Me.TabTask.Image = CType(resources.GetObject("TabTask.Image"), System.Drawing.Image)
		Me.TabTask.Name = "TabTask"
		Me.TabTask.Size = New System.Drawing.Size(807, 620)
		'
		'KryptonGroup10
		'
		Me.KryptonGroup10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup10.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup10.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup10.Location = New System.Drawing.Point(8, 468)
		Me.KryptonGroup10.Name = "KryptonGroup10"
		'
		'KryptonGroup10.Panel
		'
		Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel44)
		Me.KryptonGroup10.Panel.Controls.Add(Me.tbUložit)
		Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel35)
		Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton4)
		Me.KryptonGroup10.Panel.Controls.Add(Me.lbUloženéÚlohy)
		Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel40)
		Me.KryptonGroup10.Size = New System.Drawing.Size(793, 71)
		Me.KryptonGroup10.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup10.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup10.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup10.StateCommon.Border.Rounding = 4
		Me.KryptonGroup10.TabIndex = 18
		'
		'KryptonLabel44
		'
		Me.KryptonLabel44.Location = New System.Drawing.Point(320, 36)
		Me.KryptonLabel44.Name = "KryptonLabel44"
		Me.KryptonLabel44.Size = New System.Drawing.Size(184, 20)
		Me.KryptonLabel44.TabIndex = 10
		Me.KryptonLabel44.Values.Text = "Přidat do přednastavených úloh"
		'
		'tbUložit
		'
		Me.tbUložit.Location = New System.Drawing.Point(509, 36)
		Me.tbUložit.Name = "tbUložit"
		Me.tbUložit.Size = New System.Drawing.Size(125, 20)
		Me.tbUložit.TabIndex = 0
		Me.tbUložit.TabStop = False
		'
		'KryptonLabel35
		'
		Me.KryptonLabel35.Location = New System.Drawing.Point(10, 36)
		Me.KryptonLabel35.Name = "KryptonLabel35"
		Me.KryptonLabel35.Size = New System.Drawing.Size(44, 20)
		Me.KryptonLabel35.TabIndex = 8
		Me.KryptonLabel35.Values.Text = "Načíst"
		'
		'KryptonButton4
		'
		Me.KryptonButton4.Location = New System.Drawing.Point(640, 33)
		Me.KryptonButton4.Name = "KryptonButton4"
		Me.KryptonButton4.Size = New System.Drawing.Size(146, 25)
		Me.KryptonButton4.TabIndex = 1
		Me.KryptonButton4.TabStop = False
		Me.KryptonButton4.Values.Text = "Přidat"
		'
		'lbUloženéÚlohy
		'
		Me.lbUloženéÚlohy.DropDownWidth = 121
		Me.lbUloženéÚlohy.Location = New System.Drawing.Point(60, 35)
		Me.lbUloženéÚlohy.Name = "lbUloženéÚlohy"
		Me.lbUloženéÚlohy.Size = New System.Drawing.Size(169, 21)
		Me.lbUloženéÚlohy.TabIndex = 5
		Me.lbUloženéÚlohy.TabStop = False
		'
		'KryptonLabel40
		'
		Me.KryptonLabel40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel40.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel40.Name = "KryptonLabel40"
		Me.KryptonLabel40.Size = New System.Drawing.Size(195, 29)
		Me.KryptonLabel40.TabIndex = 4
		Me.KryptonLabel40.Values.Text = "Přednastavené úlohy"
		'
		'KryptonGroup13
		'
		Me.KryptonGroup13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup13.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup13.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup13.Location = New System.Drawing.Point(8, 545)
		Me.KryptonGroup13.Name = "KryptonGroup13"
		'
		'KryptonGroup13.Panel
		'
		Me.KryptonGroup13.Panel.Controls.Add(Me.lblStav)
		Me.KryptonGroup13.Panel.Controls.Add(Me.btnKonecPlánu)
		Me.KryptonGroup13.Panel.Controls.Add(Me.btnStartPlánu)
		Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel45)
		Me.KryptonGroup13.Panel.Controls.Add(Me.pbPlán)
		Me.KryptonGroup13.Size = New System.Drawing.Size(793, 69)
		Me.KryptonGroup13.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup13.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup13.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup13.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup13.StateCommon.Border.Rounding = 4
		Me.KryptonGroup13.TabIndex = 17
		'
		'lblStav
		'
		Me.lblStav.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
		Me.lblStav.Location = New System.Drawing.Point(164, 37)
		Me.lblStav.Name = "lblStav"
		Me.lblStav.Size = New System.Drawing.Size(65, 26)
		Me.lblStav.TabIndex = 7
		Me.lblStav.Values.Text = "______ __ _"
		'
		'btnKonecPlánu
		'
		Me.btnKonecPlánu.Enabled = False
		Me.btnKonecPlánu.Location = New System.Drawing.Point(640, 35)
		Me.btnKonecPlánu.Name = "btnKonecPlánu"
		Me.btnKonecPlánu.Size = New System.Drawing.Size(146, 25)
		Me.btnKonecPlánu.TabIndex = 1
		Me.btnKonecPlánu.Values.Text = "Zastavit plán"
		'
		'btnStartPlánu
		'
		Me.btnStartPlánu.Location = New System.Drawing.Point(10, 35)
		Me.btnStartPlánu.Name = "btnStartPlánu"
		Me.btnStartPlánu.Size = New System.Drawing.Size(146, 25)
		Me.btnStartPlánu.TabIndex = 0
		Me.btnStartPlánu.Values.Text = "Spustit plán"
		'
		'KryptonLabel45
		'
		Me.KryptonLabel45.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel45.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel45.Name = "KryptonLabel45"
		Me.KryptonLabel45.Size = New System.Drawing.Size(142, 29)
		Me.KryptonLabel45.TabIndex = 4
		Me.KryptonLabel45.Values.Text = "Spuštění plánu"
		'
		'pbPlán
		'
		Me.pbPlán.EditValue = "0"
		Me.pbPlán.Enabled = False
		Me.pbPlán.Location = New System.Drawing.Point(150, 9)
		Me.pbPlán.Name = "pbPlán"
		Me.pbPlán.Properties.LookAndFeel.SkinName = "The Asphalt World"
		Me.pbPlán.Properties.LookAndFeel.UseDefaultLookAndFeel = False
		Me.pbPlán.Properties.MarqueeAnimationSpeed = 70
		Me.pbPlán.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
		Me.pbPlán.Size = New System.Drawing.Size(622, 18)
		Me.pbPlán.TabIndex = 8
		'
		'grUpřesnění
		'
		Me.grUpřesnění.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grUpřesnění.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.grUpřesnění.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.grUpřesnění.Location = New System.Drawing.Point(8, 318)
		Me.grUpřesnění.Name = "grUpřesnění"
		'
		'grUpřesnění.Panel
		'
		Me.grUpřesnění.Panel.Controls.Add(Me.chbObnovitOkno)
		Me.grUpřesnění.Panel.Controls.Add(Me.KryptonLabel47)
		Me.grUpřesnění.Panel.Controls.Add(Me.AxWindowsMediaPlayer1)
		Me.grUpřesnění.Panel.Controls.Add(Me.btnSave)
		Me.grUpřesnění.Panel.Controls.Add(Me.btnOpen)
		Me.grUpřesnění.Panel.Controls.Add(Me.tbUpřesnění2)
		Me.grUpřesnění.Panel.Controls.Add(Me.KryptonLabel43)
		Me.grUpřesnění.Panel.Controls.Add(Me.tbUpřesnění1)
		Me.grUpřesnění.Panel.Controls.Add(Me.KryptonLabel42)
		Me.grUpřesnění.Panel.Controls.Add(Me.lblUpřesnění)
		Me.grUpřesnění.Panel.Controls.Add(Me.KryptonLabel39)
		Me.grUpřesnění.Size = New System.Drawing.Size(793, 144)
		Me.grUpřesnění.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.grUpřesnění.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.grUpřesnění.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.grUpřesnění.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.grUpřesnění.StateCommon.Border.Rounding = 4
		Me.grUpřesnění.TabIndex = 16
		'
		'chbObnovitOkno
		'
		Me.chbObnovitOkno.Location = New System.Drawing.Point(278, 114)
		Me.chbObnovitOkno.Name = "chbObnovitOkno"
		Me.chbObnovitOkno.Size = New System.Drawing.Size(70, 20)
		Me.chbObnovitOkno.TabIndex = 27
		Me.chbObnovitOkno.Values.Text = "Zapnuto"
		'
		'KryptonLabel47
		'
		Me.KryptonLabel47.Location = New System.Drawing.Point(10, 114)
		Me.KryptonLabel47.Name = "KryptonLabel47"
		Me.KryptonLabel47.Size = New System.Drawing.Size(262, 20)
		Me.KryptonLabel47.TabIndex = 26
		Me.KryptonLabel47.Values.Text = "Minutu před dokončením plánu obnovit okno:"
		'
		'AxWindowsMediaPlayer1
		'
		Me.AxWindowsMediaPlayer1.Enabled = True
		Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(387, 12)
		Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
		Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(218, 31)
		Me.AxWindowsMediaPlayer1.TabIndex = 12
		Me.AxWindowsMediaPlayer1.Visible = False
		'
		'btnSave
		'
		Me.btnSave.Enabled = False
		Me.btnSave.Location = New System.Drawing.Point(682, 88)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(90, 25)
		Me.btnSave.TabIndex = 3
		Me.btnSave.Values.Text = "Dialog uložit"
		'
		'btnOpen
		'
		Me.btnOpen.Enabled = False
		Me.btnOpen.Location = New System.Drawing.Point(682, 59)
		Me.btnOpen.Name = "btnOpen"
		Me.btnOpen.Size = New System.Drawing.Size(90, 25)
		Me.btnOpen.TabIndex = 1
		Me.btnOpen.Values.Text = "Dialog otevřít"
		'
		'tbUpřesnění2
		'
		Me.tbUpřesnění2.Enabled = False
		Me.tbUpřesnění2.Location = New System.Drawing.Point(94, 90)
		Me.tbUpřesnění2.Name = "tbUpřesnění2"
		Me.tbUpřesnění2.Size = New System.Drawing.Size(582, 20)
		Me.tbUpřesnění2.TabIndex = 2
		'
		'KryptonLabel43
		'
		Me.KryptonLabel43.Location = New System.Drawing.Point(10, 90)
		Me.KryptonLabel43.Name = "KryptonLabel43"
		Me.KryptonLabel43.Size = New System.Drawing.Size(78, 20)
		Me.KryptonLabel43.TabIndex = 8
		Me.KryptonLabel43.Values.Text = "Upřesnění 2:"
		'
		'tbUpřesnění1
		'
		Me.tbUpřesnění1.AllowDrop = True
		Me.tbUpřesnění1.Enabled = False
		Me.tbUpřesnění1.Location = New System.Drawing.Point(94, 64)
		Me.tbUpřesnění1.Name = "tbUpřesnění1"
		Me.tbUpřesnění1.Size = New System.Drawing.Size(582, 20)
		Me.tbUpřesnění1.TabIndex = 0
		'
		'KryptonLabel42
		'
		Me.KryptonLabel42.Location = New System.Drawing.Point(10, 64)
		Me.KryptonLabel42.Name = "KryptonLabel42"
		Me.KryptonLabel42.Size = New System.Drawing.Size(78, 20)
		Me.KryptonLabel42.TabIndex = 2
		Me.KryptonLabel42.Values.Text = "Upřesnění 1:"
		'
		'lblUpřesnění
		'
		Me.lblUpřesnění.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblUpřesnění.Location = New System.Drawing.Point(10, 38)
		Me.lblUpřesnění.Name = "lblUpřesnění"
		Me.lblUpřesnění.Size = New System.Drawing.Size(139, 20)
		Me.lblUpřesnění.TabIndex = 6
		Me.lblUpřesnění.Values.Text = "Doplňte upřesnění akce"
		'
		'KryptonLabel39
		'
		Me.KryptonLabel39.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel39.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel39.Name = "KryptonLabel39"
		Me.KryptonLabel39.Size = New System.Drawing.Size(145, 29)
		Me.KryptonLabel39.TabIndex = 4
		Me.KryptonLabel39.Values.Text = "Upřesnění akce"
		'
		'grPodmínky
		'
		Me.grPodmínky.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grPodmínky.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.grPodmínky.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.grPodmínky.Location = New System.Drawing.Point(8, 188)
		Me.grPodmínky.Name = "grPodmínky"
		'
		'grPodmínky.Panel
		'
		Me.grPodmínky.Panel.Controls.Add(Me.KryptonLinkLabel1)
		Me.grPodmínky.Panel.Controls.Add(Me.KryptonLabel54)
		Me.grPodmínky.Panel.Controls.Add(Me.KryptonLabel53)
		Me.grPodmínky.Panel.Controls.Add(Me.KryptonLabel52)
		Me.grPodmínky.Panel.Controls.Add(Me.tbCdSec)
		Me.grPodmínky.Panel.Controls.Add(Me.tbCdMin)
		Me.grPodmínky.Panel.Controls.Add(Me.tbCdHour)
		Me.grPodmínky.Panel.Controls.Add(Me.tbDatumČas)
		Me.grPodmínky.Panel.Controls.Add(Me.tbDatumDatum)
		Me.grPodmínky.Panel.Controls.Add(Me.tbČasČas)
		Me.grPodmínky.Panel.Controls.Add(Me.rbCountdown)
		Me.grPodmínky.Panel.Controls.Add(Me.rbDateAndTime)
		Me.grPodmínky.Panel.Controls.Add(Me.rbTime)
		Me.grPodmínky.Panel.Controls.Add(Me.KryptonLabel41)
		Me.grPodmínky.Size = New System.Drawing.Size(793, 124)
		Me.grPodmínky.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.grPodmínky.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.grPodmínky.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.grPodmínky.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.grPodmínky.StateCommon.Border.Rounding = 4
		Me.grPodmínky.TabIndex = 15
		'
		'KryptonLinkLabel1
		'
		Me.KryptonLinkLabel1.Location = New System.Drawing.Point(191, 38)
		Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
		Me.KryptonLinkLabel1.Size = New System.Drawing.Size(78, 20)
		Me.KryptonLinkLabel1.TabIndex = 17
		Me.KryptonLinkLabel1.Values.Text = "Upozornění!"
		'
		'KryptonLabel54
		'
		Me.KryptonLabel54.Location = New System.Drawing.Point(279, 90)
		Me.KryptonLabel54.Name = "KryptonLabel54"
		Me.KryptonLabel54.Size = New System.Drawing.Size(28, 20)
		Me.KryptonLabel54.TabIndex = 16
		Me.KryptonLabel54.Values.Text = "sec"
		'
		'KryptonLabel53
		'
		Me.KryptonLabel53.Location = New System.Drawing.Point(218, 90)
		Me.KryptonLabel53.Name = "KryptonLabel53"
		Me.KryptonLabel53.Size = New System.Drawing.Size(31, 20)
		Me.KryptonLabel53.TabIndex = 15
		Me.KryptonLabel53.Values.Text = "min"
		'
		'KryptonLabel52
		'
		Me.KryptonLabel52.Location = New System.Drawing.Point(156, 90)
		Me.KryptonLabel52.Name = "KryptonLabel52"
		Me.KryptonLabel52.Size = New System.Drawing.Size(32, 20)
		Me.KryptonLabel52.TabIndex = 14
		Me.KryptonLabel52.Values.Text = "hod"
		'
		'tbCdSec
		'
		Me.tbCdSec.Enabled = False
		Me.tbCdSec.Location = New System.Drawing.Point(249, 90)
		Me.tbCdSec.Mask = "000"
		Me.tbCdSec.Name = "tbCdSec"
		Me.tbCdSec.Size = New System.Drawing.Size(30, 20)
		Me.tbCdSec.TabIndex = 13
		'
		'tbCdMin
		'
		Me.tbCdMin.Enabled = False
		Me.tbCdMin.Location = New System.Drawing.Point(188, 90)
		Me.tbCdMin.Mask = "000"
		Me.tbCdMin.Name = "tbCdMin"
		Me.tbCdMin.Size = New System.Drawing.Size(30, 20)
		Me.tbCdMin.TabIndex = 12
		'
		'tbCdHour
		'
		Me.tbCdHour.Enabled = False
		Me.tbCdHour.Location = New System.Drawing.Point(126, 90)
		Me.tbCdHour.Mask = "000"
		Me.tbCdHour.Name = "tbCdHour"
		Me.tbCdHour.Size = New System.Drawing.Size(30, 20)
		Me.tbCdHour.TabIndex = 11
		'
		'tbDatumČas
		'
		Me.tbDatumČas.Enabled = False
		Me.tbDatumČas.Location = New System.Drawing.Point(211, 64)
		Me.tbDatumČas.Mask = "00:00:00"
		Me.tbDatumČas.Name = "tbDatumČas"
		Me.tbDatumČas.Size = New System.Drawing.Size(56, 20)
		Me.tbDatumČas.TabIndex = 10
		Me.tbDatumČas.Text = "  :  :"
		'
		'tbDatumDatum
		'
		Me.tbDatumDatum.Enabled = False
		Me.tbDatumDatum.Location = New System.Drawing.Point(126, 64)
		Me.tbDatumDatum.Mask = "00\.00\.0000"
		Me.tbDatumDatum.Name = "tbDatumDatum"
		Me.tbDatumDatum.Size = New System.Drawing.Size(79, 20)
		Me.tbDatumDatum.TabIndex = 9
		Me.tbDatumDatum.Text = "  ,  ,"
		'
		'tbČasČas
		'
		Me.tbČasČas.Enabled = False
		Me.tbČasČas.Location = New System.Drawing.Point(126, 38)
		Me.tbČasČas.Mask = "00:00:00"
		Me.tbČasČas.Name = "tbČasČas"
		Me.tbČasČas.Size = New System.Drawing.Size(59, 20)
		Me.tbČasČas.TabIndex = 2
		Me.tbČasČas.Text = "  :  :"
		'
		'rbCountdown
		'
		Me.rbCountdown.Location = New System.Drawing.Point(10, 90)
		Me.rbCountdown.Name = "rbCountdown"
		Me.rbCountdown.Size = New System.Drawing.Size(70, 20)
		Me.rbCountdown.TabIndex = 2
		Me.rbCountdown.Values.Text = "Odpočet"
		'
		'rbDateAndTime
		'
		Me.rbDateAndTime.Location = New System.Drawing.Point(10, 64)
		Me.rbDateAndTime.Name = "rbDateAndTime"
		Me.rbDateAndTime.Size = New System.Drawing.Size(90, 20)
		Me.rbDateAndTime.TabIndex = 1
		Me.rbDateAndTime.Values.Text = "Datum a čas"
		'
		'rbTime
		'
		Me.rbTime.Location = New System.Drawing.Point(10, 38)
		Me.rbTime.Name = "rbTime"
		Me.rbTime.Size = New System.Drawing.Size(42, 20)
		Me.rbTime.TabIndex = 0
		Me.rbTime.Values.Text = "Čas"
		'
		'KryptonLabel41
		'
		Me.KryptonLabel41.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel41.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel41.Name = "KryptonLabel41"
		Me.KryptonLabel41.Size = New System.Drawing.Size(223, 29)
		Me.KryptonLabel41.TabIndex = 4
		Me.KryptonLabel41.Values.Text = "Podmínky spuštění akce"
		'
		'KryptonLabel38
		'
		Me.KryptonLabel38.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel38.Location = New System.Drawing.Point(10, 10)
		Me.KryptonLabel38.Name = "KryptonLabel38"
		Me.KryptonLabel38.Size = New System.Drawing.Size(152, 29)
		Me.KryptonLabel38.TabIndex = 14
		Me.KryptonLabel38.Values.Text = "Plánování úlohy"
		'
		'grAkce
		'
		Me.grAkce.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grAkce.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.grAkce.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.grAkce.Location = New System.Drawing.Point(8, 45)
		Me.grAkce.Name = "grAkce"
		'
		'grAkce.Panel
		'
		Me.grAkce.Panel.Controls.Add(Me.btnAkceWeb)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceStáhnout)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceZpráva)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceProgram)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceHudba)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceOdhlásit)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceHibernace)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceSpánek)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceRestart)
		Me.grAkce.Panel.Controls.Add(Me.btnAkceVypnout)
		Me.grAkce.Panel.Controls.Add(Me.KryptonLabel36)
		Me.grAkce.Panel.Controls.Add(Me.KryptonLabel37)
		Me.grAkce.Size = New System.Drawing.Size(793, 137)
		Me.grAkce.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.grAkce.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.grAkce.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.grAkce.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.grAkce.StateCommon.Border.Rounding = 4
		Me.grAkce.TabIndex = 13
		'
		'btnAkceWeb
		'
		Me.btnAkceWeb.Location = New System.Drawing.Point(626, 95)
		Me.btnAkceWeb.Name = "btnAkceWeb"
		Me.btnAkceWeb.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceWeb.TabIndex = 9
		Me.btnAkceWeb.Values.Text = "Otevřít webovou stránku"
		'
		'btnAkceStáhnout
		'
		Me.btnAkceStáhnout.Location = New System.Drawing.Point(626, 64)
		Me.btnAkceStáhnout.Name = "btnAkceStáhnout"
		Me.btnAkceStáhnout.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceStáhnout.TabIndex = 8
		Me.btnAkceStáhnout.Values.Text = "Stáhnout soubor"
		'
		'btnAkceZpráva
		'
		Me.btnAkceZpráva.Location = New System.Drawing.Point(472, 95)
		Me.btnAkceZpráva.Name = "btnAkceZpráva"
		Me.btnAkceZpráva.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceZpráva.TabIndex = 7
		Me.btnAkceZpráva.Values.Text = "Zobrazit zprávu"
		'
		'btnAkceProgram
		'
		Me.btnAkceProgram.Location = New System.Drawing.Point(472, 64)
		Me.btnAkceProgram.Name = "btnAkceProgram"
		Me.btnAkceProgram.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceProgram.TabIndex = 6
		Me.btnAkceProgram.Values.Text = "Spustit program"
		'
		'btnAkceHudba
		'
		Me.btnAkceHudba.Location = New System.Drawing.Point(318, 95)
		Me.btnAkceHudba.Name = "btnAkceHudba"
		Me.btnAkceHudba.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceHudba.TabIndex = 5
		Me.btnAkceHudba.Values.Text = "Přehrát hudební soubor"
		'
		'btnAkceOdhlásit
		'
		Me.btnAkceOdhlásit.Location = New System.Drawing.Point(318, 64)
		Me.btnAkceOdhlásit.Name = "btnAkceOdhlásit"
		Me.btnAkceOdhlásit.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceOdhlásit.TabIndex = 4
		Me.btnAkceOdhlásit.Values.Text = "Odhlásit uživatele"
		'
		'btnAkceHibernace
		'
		Me.btnAkceHibernace.Location = New System.Drawing.Point(164, 95)
		Me.btnAkceHibernace.Name = "btnAkceHibernace"
		Me.btnAkceHibernace.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceHibernace.TabIndex = 3
		Me.btnAkceHibernace.Values.Text = "Hibernace"
		'
		'btnAkceSpánek
		'
		Me.btnAkceSpánek.Location = New System.Drawing.Point(164, 64)
		Me.btnAkceSpánek.Name = "btnAkceSpánek"
		Me.btnAkceSpánek.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceSpánek.TabIndex = 2
		Me.btnAkceSpánek.Values.Text = "Režim spánku"
		'
		'btnAkceRestart
		'
		Me.btnAkceRestart.Location = New System.Drawing.Point(10, 95)
		Me.btnAkceRestart.Name = "btnAkceRestart"
		Me.btnAkceRestart.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceRestart.TabIndex = 1
		Me.btnAkceRestart.Values.Text = "Restartovat počítač"
		'
		'btnAkceVypnout
		'
		Me.btnAkceVypnout.Location = New System.Drawing.Point(10, 64)
		Me.btnAkceVypnout.Name = "btnAkceVypnout"
		Me.btnAkceVypnout.Size = New System.Drawing.Size(146, 25)
		Me.btnAkceVypnout.TabIndex = 0
		Me.btnAkceVypnout.Values.Text = "Vypnout počítač"
		'
		'KryptonLabel36
		'
		Me.KryptonLabel36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel36.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel36.Name = "KryptonLabel36"
		Me.KryptonLabel36.Size = New System.Drawing.Size(345, 20)
		Me.KryptonLabel36.TabIndex = 5
		Me.KryptonLabel36.Values.Text = "Zvolte akci, která se provede po odpočtu nebo ve zvolený čas"
		'
		'KryptonLabel37
		'
		Me.KryptonLabel37.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel37.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel37.Name = "KryptonLabel37"
		Me.KryptonLabel37.Size = New System.Drawing.Size(55, 29)
		Me.KryptonLabel37.TabIndex = 4
		Me.KryptonLabel37.Values.Text = "Akce"
		'
		'TabActivation
		'
		Me.TabActivation.Appearance.PageClient.BackColor = System.Drawing.Color.Black
		Me.TabActivation.Appearance.PageClient.Options.UseBackColor = True
		Me.TabActivation.Controls.Add(Me.KryptonGroup7)
		Me.TabActivation.Controls.Add(Me.KryptonGroup5)
		Me.TabActivation.Controls.Add(Me.KryptonGroup6)
		Me.TabActivation.Controls.Add(Me.PanActZadávání)
		Me.TabActivation.Controls.Add(Me.KryptonLabel4)
		Me.TabActivation.Image = CType(resources.GetObject("TabActivation.Image"), System.Drawing.Image)
		Me.TabActivation.Name = "TabActivation"
		Me.TabActivation.Size = New System.Drawing.Size(807, 620)
		'
		'KryptonGroup7
		'
		Me.KryptonGroup7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup7.Location = New System.Drawing.Point(8, 312)
		Me.KryptonGroup7.Name = "KryptonGroup7"
		'
		'KryptonGroup7.Panel
		'
		Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel15)
		Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel14)
		Me.KryptonGroup7.Size = New System.Drawing.Size(793, 103)
		Me.KryptonGroup7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup7.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup7.StateCommon.Border.Rounding = 4
		Me.KryptonGroup7.TabIndex = 15
		'
		'KryptonLabel15
		'
		Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel15.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel15.Name = "KryptonLabel15"
		Me.KryptonLabel15.Size = New System.Drawing.Size(245, 29)
		Me.KryptonLabel15.TabIndex = 13
		Me.KryptonLabel15.Values.Text = "Řešení problémů s aktivací"
		'
		'KryptonLabel14
		'
		Me.KryptonLabel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel14.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel14.Name = "KryptonLabel14"
		Me.KryptonLabel14.Size = New System.Drawing.Size(451, 52)
		Me.KryptonLabel14.TabIndex = 14
		Me.KryptonLabel14.Values.Text = resources.GetString("KryptonLabel14.Values.Text")
		'
		'KryptonGroup5
		'
		Me.KryptonGroup5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup5.Location = New System.Drawing.Point(8, 45)
		Me.KryptonGroup5.Name = "KryptonGroup5"
		'
		'KryptonGroup5.Panel
		'
		Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonButton1)
		Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel11)
		Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel12)
		Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
		Me.KryptonGroup5.Size = New System.Drawing.Size(793, 160)
		Me.KryptonGroup5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup5.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup5.StateCommon.Border.Rounding = 4
		Me.KryptonGroup5.TabIndex = 12
		'
		'KryptonButton1
		'
		Me.KryptonButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonButton1.Location = New System.Drawing.Point(628, 128)
		Me.KryptonButton1.Name = "KryptonButton1"
		Me.KryptonButton1.Size = New System.Drawing.Size(158, 25)
		Me.KryptonButton1.TabIndex = 7
		Me.KryptonButton1.TabStop = False
		Me.KryptonButton1.Values.Text = "Přejít na aktivační web"
		'
		'KryptonLabel11
		'
		Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel11.Location = New System.Drawing.Point(191, 125)
		Me.KryptonLabel11.Name = "KryptonLabel11"
		Me.KryptonLabel11.Size = New System.Drawing.Size(66, 29)
		Me.KryptonLabel11.TabIndex = 6
		Me.KryptonLabel11.Values.Text = "55503"
		'
		'KryptonLabel12
		'
		Me.KryptonLabel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel12.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel12.Name = "KryptonLabel12"
		Me.KryptonLabel12.Size = New System.Drawing.Size(522, 116)
		Me.KryptonLabel12.TabIndex = 5
		Me.KryptonLabel12.Values.Text = resources.GetString("KryptonLabel12.Values.Text")
		'
		'KryptonLabel13
		'
		Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel13.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel13.Name = "KryptonLabel13"
		Me.KryptonLabel13.Size = New System.Drawing.Size(225, 29)
		Me.KryptonLabel13.TabIndex = 4
		Me.KryptonLabel13.Values.Text = "Získání aktivačního klíče"
		'
		'KryptonGroup6
		'
		Me.KryptonGroup6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup6.Location = New System.Drawing.Point(8, 421)
		Me.KryptonGroup6.Name = "KryptonGroup6"
		'
		'KryptonGroup6.Panel
		'
		Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel10)
		Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel9)
		Me.KryptonGroup6.Panel.Controls.Add(Me.lblAktivovanýProgram)
		Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel7)
		Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonListBox1)
		Me.KryptonGroup6.Size = New System.Drawing.Size(793, 193)
		Me.KryptonGroup6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup6.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup6.StateCommon.Border.Rounding = 4
		Me.KryptonGroup6.TabIndex = 11
		'
		'KryptonLabel10
		'
		Me.KryptonLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel10.Location = New System.Drawing.Point(473, 166)
		Me.KryptonLabel10.Name = "KryptonLabel10"
		Me.KryptonLabel10.Size = New System.Drawing.Size(313, 20)
		Me.KryptonLabel10.TabIndex = 12
		Me.KryptonLabel10.Values.Text = "*Jsou rozpoznány raldaTro! programy verzí GUI 4 a vyšší"
		'
		'KryptonLabel9
		'
		Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel9.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel9.Name = "KryptonLabel9"
		Me.KryptonLabel9.Size = New System.Drawing.Size(290, 29)
		Me.KryptonLabel9.TabIndex = 13
		Me.KryptonLabel9.Values.Text = "Aktivované raldaTro! programy*"
		'
		'lblAktivovanýProgram
		'
		Me.lblAktivovanýProgram.Location = New System.Drawing.Point(254, 64)
		Me.lblAktivovanýProgram.Name = "lblAktivovanýProgram"
		Me.lblAktivovanýProgram.Size = New System.Drawing.Size(139, 20)
		Me.lblAktivovanýProgram.TabIndex = 12
		Me.lblAktivovanýProgram.Values.Text = "Nebyl vybrán žádný klíč"
		'
		'KryptonLabel7
		'
		Me.KryptonLabel7.Location = New System.Drawing.Point(230, 38)
		Me.KryptonLabel7.Name = "KryptonLabel7"
		Me.KryptonLabel7.Size = New System.Drawing.Size(151, 20)
		Me.KryptonLabel7.TabIndex = 11
		Me.KryptonLabel7.Values.Text = "Program přiřazený ke klíči"
		'
		'KryptonListBox1
		'
		Me.KryptonListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonListBox1.Location = New System.Drawing.Point(10, 38)
		Me.KryptonListBox1.Name = "KryptonListBox1"
		Me.KryptonListBox1.Size = New System.Drawing.Size(209, 141)
		Me.KryptonListBox1.TabIndex = 0
		Me.KryptonListBox1.TabStop = False
		'
		'PanActZadávání
		'
		Me.PanActZadávání.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.PanActZadávání.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.PanActZadávání.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.PanActZadávání.Location = New System.Drawing.Point(8, 211)
		Me.PanActZadávání.Name = "PanActZadávání"
		'
		'PanActZadávání.Panel
		'
		Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel8)
		Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel6)
		Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel5)
		Me.PanActZadávání.Panel.Controls.Add(Me.tbActOverKlic)
		Me.PanActZadávání.Panel.Controls.Add(Me.tbActOverMail)
		Me.PanActZadávání.Panel.Controls.Add(Me.btnOverKlic)
		Me.PanActZadávání.Panel.Controls.Add(Me.lblActOverKlice)
		Me.PanActZadávání.Size = New System.Drawing.Size(793, 95)
		Me.PanActZadávání.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.PanActZadávání.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.PanActZadávání.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.PanActZadávání.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.PanActZadávání.StateCommon.Border.Rounding = 4
		Me.PanActZadávání.TabIndex = 10
		'
		'KryptonLabel8
		'
		Me.KryptonLabel8.Location = New System.Drawing.Point(10, 64)
		Me.KryptonLabel8.Name = "KryptonLabel8"
		Me.KryptonLabel8.Size = New System.Drawing.Size(84, 20)
		Me.KryptonLabel8.TabIndex = 12
		Me.KryptonLabel8.Values.Text = "Aktivační klíč:"
		'
		'KryptonLabel6
		'
		Me.KryptonLabel6.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel6.Name = "KryptonLabel6"
		Me.KryptonLabel6.Size = New System.Drawing.Size(42, 20)
		Me.KryptonLabel6.TabIndex = 11
		Me.KryptonLabel6.Values.Text = "Email:"
		'
		'KryptonLabel5
		'
		Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel5.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel5.Name = "KryptonLabel5"
		Me.KryptonLabel5.Size = New System.Drawing.Size(122, 29)
		Me.KryptonLabel5.TabIndex = 10
		Me.KryptonLabel5.Values.Text = "Vložení klíče"
		'
		'tbActOverKlic
		'
		Me.tbActOverKlic.Location = New System.Drawing.Point(100, 64)
		Me.tbActOverKlic.Mask = "0000-0000-0000-0000"
		Me.tbActOverKlic.Name = "tbActOverKlic"
		Me.tbActOverKlic.Size = New System.Drawing.Size(130, 20)
		Me.tbActOverKlic.TabIndex = 4
		Me.tbActOverKlic.Text = "    -    -    -"
		'
		'tbActOverMail
		'
		Me.tbActOverMail.Location = New System.Drawing.Point(100, 38)
		Me.tbActOverMail.Name = "tbActOverMail"
		Me.tbActOverMail.Size = New System.Drawing.Size(130, 20)
		Me.tbActOverMail.TabIndex = 2
		'
		'btnOverKlic
		'
		Me.btnOverKlic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnOverKlic.Location = New System.Drawing.Point(696, 63)
		Me.btnOverKlic.Name = "btnOverKlic"
		Me.btnOverKlic.Size = New System.Drawing.Size(90, 25)
		Me.btnOverKlic.TabIndex = 4
		Me.btnOverKlic.Values.Text = "Ověření klíče"
		'
		'lblActOverKlice
		'
		Me.lblActOverKlice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lblActOverKlice.Location = New System.Drawing.Point(556, 68)
		Me.lblActOverKlice.Name = "lblActOverKlice"
		Me.lblActOverKlice.Size = New System.Drawing.Size(134, 20)
		Me.lblActOverKlice.TabIndex = 5
		Me.lblActOverKlice.Values.Text = "Čeká se za zadání klíče"
		'
		'KryptonLabel4
		'
		Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel4.Location = New System.Drawing.Point(10, 10)
		Me.KryptonLabel4.Name = "KryptonLabel4"
		Me.KryptonLabel4.Size = New System.Drawing.Size(180, 29)
		Me.KryptonLabel4.TabIndex = 9
		Me.KryptonLabel4.Values.Text = "Aktivace programu"
		'
		'TabSettings
		'
		Me.TabSettings.Controls.Add(Me.panSetZměny)
		Me.TabSettings.Controls.Add(Me.KryptonGroup3)
		Me.TabSettings.Controls.Add(Me.KryptonGroup1)
		Me.TabSettings.Controls.Add(Me.KryptonLabel18)
		Me.TabSettings.Image = CType(resources.GetObject("TabSettings.Image"), System.Drawing.Image)
		Me.TabSettings.Name = "TabSettings"
		Me.TabSettings.Size = New System.Drawing.Size(807, 620)
		'
		'panSetZměny
		'
		Me.panSetZměny.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.panSetZměny.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.panSetZměny.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.panSetZměny.Location = New System.Drawing.Point(8, 405)
		Me.panSetZměny.Name = "panSetZměny"
		'
		'panSetZměny.Panel
		'
		Me.panSetZměny.Panel.Controls.Add(Me.btnSetSave)
		Me.panSetZměny.Panel.Controls.Add(Me.KryptonLabel24)
		Me.panSetZměny.Size = New System.Drawing.Size(793, 39)
		Me.panSetZměny.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.panSetZměny.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.panSetZměny.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.panSetZměny.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.panSetZměny.StateCommon.Border.Rounding = 4
		Me.panSetZměny.TabIndex = 14
		'
		'btnSetSave
		'
		Me.btnSetSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSetSave.Location = New System.Drawing.Point(674, 5)
		Me.btnSetSave.Name = "btnSetSave"
		Me.btnSetSave.Size = New System.Drawing.Size(112, 25)
		Me.btnSetSave.TabIndex = 15
		Me.btnSetSave.TabStop = False
		Me.btnSetSave.Values.Text = "Uložit změny"
		Me.btnSetSave.Visible = False
		'
		'KryptonLabel24
		'
		Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel24.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel24.Name = "KryptonLabel24"
		Me.KryptonLabel24.Size = New System.Drawing.Size(265, 29)
		Me.KryptonLabel24.TabIndex = 14
		Me.KryptonLabel24.Values.Text = "Stav nastavení: Žádné změny"
		'
		'KryptonGroup3
		'
		Me.KryptonGroup3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup3.Location = New System.Drawing.Point(8, 201)
		Me.KryptonGroup3.Name = "KryptonGroup3"
		'
		'KryptonGroup3.Panel
		'
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel55)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonNumericUpDown1)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonButton6)
		Me.KryptonGroup3.Panel.Controls.Add(Me.lblNáhledJumplistu)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel48)
		Me.KryptonGroup3.Panel.Controls.Add(Me.numJumpList)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonButton5)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel51)
		Me.KryptonGroup3.Panel.Controls.Add(Me.lbJumpList)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel50)
		Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel46)
		Me.KryptonGroup3.Size = New System.Drawing.Size(793, 198)
		Me.KryptonGroup3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup3.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup3.StateCommon.Border.Rounding = 4
		Me.KryptonGroup3.TabIndex = 13
		'
		'KryptonLabel55
		'
		Me.KryptonLabel55.Location = New System.Drawing.Point(12, 171)
		Me.KryptonLabel55.Name = "KryptonLabel55"
		Me.KryptonLabel55.Size = New System.Drawing.Size(146, 20)
		Me.KryptonLabel55.TabIndex = 30
		Me.KryptonLabel55.Values.Text = "Odstranit úlohu z pozice:"
		'
		'KryptonNumericUpDown1
		'
		Me.KryptonNumericUpDown1.Location = New System.Drawing.Point(161, 169)
		Me.KryptonNumericUpDown1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.KryptonNumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.KryptonNumericUpDown1.Name = "KryptonNumericUpDown1"
		Me.KryptonNumericUpDown1.Size = New System.Drawing.Size(46, 22)
		Me.KryptonNumericUpDown1.TabIndex = 29
		Me.KryptonNumericUpDown1.TabStop = False
		Me.KryptonNumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'KryptonButton6
		'
		Me.KryptonButton6.Location = New System.Drawing.Point(213, 166)
		Me.KryptonButton6.Name = "KryptonButton6"
		Me.KryptonButton6.Size = New System.Drawing.Size(142, 25)
		Me.KryptonButton6.TabIndex = 15
		Me.KryptonButton6.TabStop = False
		Me.KryptonButton6.Values.Text = "Uvolnit pozici"
		'
		'lblNáhledJumplistu
		'
		Me.lblNáhledJumplistu.Location = New System.Drawing.Point(384, 37)
		Me.lblNáhledJumplistu.Name = "lblNáhledJumplistu"
		Me.lblNáhledJumplistu.Size = New System.Drawing.Size(147, 132)
		Me.lblNáhledJumplistu.TabIndex = 28
		Me.lblNáhledJumplistu.Values.Text = "Náhled položek Jumlistu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7"
		'
		'KryptonLabel48
		'
		Me.KryptonLabel48.Location = New System.Drawing.Point(109, 64)
		Me.KryptonLabel48.Name = "KryptonLabel48"
		Me.KryptonLabel48.Size = New System.Drawing.Size(62, 20)
		Me.KryptonLabel48.TabIndex = 27
		Me.KryptonLabel48.Values.Text = "na pozici:"
		'
		'numJumpList
		'
		Me.numJumpList.Location = New System.Drawing.Point(177, 62)
		Me.numJumpList.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.numJumpList.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.numJumpList.Name = "numJumpList"
		Me.numJumpList.Size = New System.Drawing.Size(46, 22)
		Me.numJumpList.TabIndex = 26
		Me.numJumpList.TabStop = False
		Me.numJumpList.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'KryptonButton5
		'
		Me.KryptonButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonButton5.Location = New System.Drawing.Point(640, 166)
		Me.KryptonButton5.Name = "KryptonButton5"
		Me.KryptonButton5.Size = New System.Drawing.Size(146, 25)
		Me.KryptonButton5.TabIndex = 11
		Me.KryptonButton5.TabStop = False
		Me.KryptonButton5.Values.Text = "Připojit do Jumplistu"
		'
		'KryptonLabel51
		'
		Me.KryptonLabel51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonLabel51.Location = New System.Drawing.Point(384, 171)
		Me.KryptonLabel51.Name = "KryptonLabel51"
		Me.KryptonLabel51.Size = New System.Drawing.Size(255, 20)
		Me.KryptonLabel51.TabIndex = 25
		Me.KryptonLabel51.Values.Text = "Úloha spuštěná přes Jumplist je ihned aktivní"
		'
		'lbJumpList
		'
		Me.lbJumpList.DropDownWidth = 121
		Me.lbJumpList.Location = New System.Drawing.Point(170, 37)
		Me.lbJumpList.Name = "lbJumpList"
		Me.lbJumpList.Size = New System.Drawing.Size(185, 21)
		Me.lbJumpList.TabIndex = 24
		Me.lbJumpList.TabStop = False
		'
		'KryptonLabel50
		'
		Me.KryptonLabel50.Location = New System.Drawing.Point(12, 38)
		Me.KryptonLabel50.Name = "KryptonLabel50"
		Me.KryptonLabel50.Size = New System.Drawing.Size(159, 20)
		Me.KryptonLabel50.TabIndex = 23
		Me.KryptonLabel50.Values.Text = "Připojit přednastavený plán"
		'
		'KryptonLabel46
		'
		Me.KryptonLabel46.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel46.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel46.Name = "KryptonLabel46"
		Me.KryptonLabel46.Size = New System.Drawing.Size(354, 29)
		Me.KryptonLabel46.TabIndex = 14
		Me.KryptonLabel46.Values.ExtraText = "Podorováno pouze v systému Windows 7"
		Me.KryptonLabel46.Values.Text = "Jumplist"
		'
		'KryptonGroup1
		'
		Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup1.Location = New System.Drawing.Point(8, 45)
		Me.KryptonGroup1.Name = "KryptonGroup1"
		'
		'KryptonGroup1.Panel
		'
		Me.KryptonGroup1.Panel.Controls.Add(Me.numOpacity)
		Me.KryptonGroup1.Panel.Controls.Add(Me.chbOnTop)
		Me.KryptonGroup1.Panel.Controls.Add(Me.chbHideToSysTray)
		Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel19)
		Me.KryptonGroup1.Panel.Controls.Add(Me.chbInTask)
		Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel21)
		Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel22)
		Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel23)
		Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel20)
		Me.KryptonGroup1.Size = New System.Drawing.Size(793, 150)
		Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup1.StateCommon.Border.Rounding = 4
		Me.KryptonGroup1.TabIndex = 12
		'
		'numOpacity
		'
		Me.numOpacity.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.InputControlDisabled
		Me.numOpacity.DrawBackground = True
		Me.numOpacity.Location = New System.Drawing.Point(141, 38)
		Me.numOpacity.Maximum = 100
		Me.numOpacity.Minimum = 25
		Me.numOpacity.Name = "numOpacity"
		Me.numOpacity.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
		Me.numOpacity.Size = New System.Drawing.Size(214, 20)
		Me.numOpacity.TabIndex = 24
		Me.numOpacity.TabStop = False
		Me.numOpacity.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
		Me.numOpacity.Value = 100
		'
		'chbOnTop
		'
		Me.chbOnTop.Location = New System.Drawing.Point(185, 64)
		Me.chbOnTop.Name = "chbOnTop"
		Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
		Me.chbOnTop.TabIndex = 23
		Me.chbOnTop.TabStop = False
		Me.chbOnTop.Values.Text = "Zapnuto"
		'
		'chbHideToSysTray
		'
		Me.chbHideToSysTray.Location = New System.Drawing.Point(233, 116)
		Me.chbHideToSysTray.Name = "chbHideToSysTray"
		Me.chbHideToSysTray.Size = New System.Drawing.Size(70, 20)
		Me.chbHideToSysTray.TabIndex = 22
		Me.chbHideToSysTray.TabStop = False
		Me.chbHideToSysTray.Values.Text = "Zapnuto"
		'
		'KryptonLabel19
		'
		Me.KryptonLabel19.Location = New System.Drawing.Point(12, 116)
		Me.KryptonLabel19.Name = "KryptonLabel19"
		Me.KryptonLabel19.Size = New System.Drawing.Size(215, 20)
		Me.KryptonLabel19.TabIndex = 21
		Me.KryptonLabel19.Values.Text = "Minimalizovat do oznamovací oblasti:"
		'
		'chbInTask
		'
		Me.chbInTask.Checked = True
		Me.chbInTask.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chbInTask.Location = New System.Drawing.Point(189, 90)
		Me.chbInTask.Name = "chbInTask"
		Me.chbInTask.Size = New System.Drawing.Size(70, 20)
		Me.chbInTask.TabIndex = 20
		Me.chbInTask.TabStop = False
		Me.chbInTask.Values.Text = "Zapnuto"
		'
		'KryptonLabel21
		'
		Me.KryptonLabel21.Location = New System.Drawing.Point(12, 90)
		Me.KryptonLabel21.Name = "KryptonLabel21"
		Me.KryptonLabel21.Size = New System.Drawing.Size(171, 20)
		Me.KryptonLabel21.TabIndex = 19
		Me.KryptonLabel21.Values.Text = "Zobrazení na hlavním panelu:"
		'
		'KryptonLabel22
		'
		Me.KryptonLabel22.Location = New System.Drawing.Point(12, 64)
		Me.KryptonLabel22.Name = "KryptonLabel22"
		Me.KryptonLabel22.Size = New System.Drawing.Size(167, 20)
		Me.KryptonLabel22.TabIndex = 17
		Me.KryptonLabel22.Values.Text = "Zobrazení okna vždy nahoře:"
		'
		'KryptonLabel23
		'
		Me.KryptonLabel23.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel23.Name = "KryptonLabel23"
		Me.KryptonLabel23.Size = New System.Drawing.Size(125, 20)
		Me.KryptonLabel23.TabIndex = 15
		Me.KryptonLabel23.Values.Text = "Neprůhlednost okna:"
		'
		'KryptonLabel20
		'
		Me.KryptonLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel20.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel20.Name = "KryptonLabel20"
		Me.KryptonLabel20.Size = New System.Drawing.Size(142, 29)
		Me.KryptonLabel20.TabIndex = 13
		Me.KryptonLabel20.Values.Text = "Možnosti okna"
		'
		'KryptonLabel18
		'
		Me.KryptonLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel18.Location = New System.Drawing.Point(10, 10)
		Me.KryptonLabel18.Name = "KryptonLabel18"
		Me.KryptonLabel18.Size = New System.Drawing.Size(191, 29)
		Me.KryptonLabel18.TabIndex = 10
		Me.KryptonLabel18.Values.Text = "Nastavení programu"
		'
		'TabAbout
		'
		Me.TabAbout.Controls.Add(Me.KryptonGroup8)
		Me.TabAbout.Controls.Add(Me.KryptonGroup9)
		Me.TabAbout.Controls.Add(Me.KryptonLabel30)
		Me.TabAbout.Image = CType(resources.GetObject("TabAbout.Image"), System.Drawing.Image)
		Me.TabAbout.Name = "TabAbout"
		Me.TabAbout.Size = New System.Drawing.Size(807, 620)
		'
		'KryptonGroup8
		'
		Me.KryptonGroup8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup8.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup8.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup8.Location = New System.Drawing.Point(8, 178)
		Me.KryptonGroup8.Name = "KryptonGroup8"
		'
		'KryptonGroup8.Panel
		'
		Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton2)
		Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel28)
		Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel29)
		Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton3)
		Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel31)
		Me.KryptonGroup8.Size = New System.Drawing.Size(793, 137)
		Me.KryptonGroup8.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup8.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup8.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup8.StateCommon.Border.Rounding = 4
		Me.KryptonGroup8.TabIndex = 16
		'
		'KryptonButton2
		'
		Me.KryptonButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonButton2.Location = New System.Drawing.Point(622, 105)
		Me.KryptonButton2.Name = "KryptonButton2"
		Me.KryptonButton2.Size = New System.Drawing.Size(164, 25)
		Me.KryptonButton2.TabIndex = 10
		Me.KryptonButton2.TabStop = False
		Me.KryptonButton2.Values.Text = "Zaslat email autorovi"
		'
		'KryptonLabel28
		'
		Me.KryptonLabel28.Location = New System.Drawing.Point(10, 91)
		Me.KryptonLabel28.Name = "KryptonLabel28"
		Me.KryptonLabel28.Size = New System.Drawing.Size(558, 36)
		Me.KryptonLabel28.TabIndex = 9
		Me.KryptonLabel28.Values.Text = "Pokud máte jakékoli připomínky, nápady či problémy s programem, prosím kontaktujt" & _
			"e mě na mailu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "autor@mail.example. Kliknutím na tlačítko ""Zaslat email autorovi"" se " & _
			"otevře výchozí mailový klient"
		'
		'KryptonLabel29
		'
		Me.KryptonLabel29.Location = New System.Drawing.Point(10, 38)
		Me.KryptonLabel29.Name = "KryptonLabel29"
		Me.KryptonLabel29.Size = New System.Drawing.Size(476, 20)
		Me.KryptonLabel29.TabIndex = 8
		Me.KryptonLabel29.Values.Text = "Navštivte domovskou stránku raldaTro! programů a objevte další zajímavé programy..."
		'
		'KryptonButton3
		'
		Me.KryptonButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonButton3.Location = New System.Drawing.Point(622, 38)
		Me.KryptonButton3.Name = "KryptonButton3"
		Me.KryptonButton3.Size = New System.Drawing.Size(164, 25)
		Me.KryptonButton3.TabIndex = 6
		Me.KryptonButton3.TabStop = False
		Me.KryptonButton3.Values.Text = "Přejít na web programu"
		'
		'KryptonLabel31
		'
		Me.KryptonLabel31.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel31.Location = New System.Drawing.Point(3, 3)
		Me.KryptonLabel31.Name = "KryptonLabel31"
		Me.KryptonLabel31.Size = New System.Drawing.Size(148, 29)
		Me.KryptonLabel31.TabIndex = 5
		Me.KryptonLabel31.Values.Text = "Program online"
		'
		'KryptonGroup9
		'
		Me.KryptonGroup9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.KryptonGroup9.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
		Me.KryptonGroup9.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupCustom2
		Me.KryptonGroup9.Location = New System.Drawing.Point(8, 45)
		Me.KryptonGroup9.Name = "KryptonGroup9"
		'
		'KryptonGroup9.Panel
		'
		Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel25)
		Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel26)
		Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonPanel2)
		Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel27)
		Me.KryptonGroup9.Size = New System.Drawing.Size(793, 127)
		Me.KryptonGroup9.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup9.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
		Me.KryptonGroup9.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedFill
		Me.KryptonGroup9.StateCommon.Border.DrawBorders = CType((((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.KryptonGroup9.StateCommon.Border.Rounding = 4
		Me.KryptonGroup9.TabIndex = 15
		'
		'KryptonLabel25
		'
		Me.KryptonLabel25.Location = New System.Drawing.Point(220, 34)
		Me.KryptonLabel25.Name = "KryptonLabel25"
		Me.KryptonLabel25.Size = New System.Drawing.Size(87, 84)
		Me.KryptonLabel25.TabIndex = 13
		Me.KryptonLabel25.Values.Text = "Gold! TimeOff" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "026-RTW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "15.2.2" & _
			"011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5.3"
		'
		'KryptonLabel26
		'
		Me.KryptonLabel26.Location = New System.Drawing.Point(110, 34)
		Me.KryptonLabel26.Name = "KryptonLabel26"
		Me.KryptonLabel26.Size = New System.Drawing.Size(104, 84)
		Me.KryptonLabel26.TabIndex = 12
		Me.KryptonLabel26.Values.Text = "Název programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sestavení:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datum " & _
			"uvolnění:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze GUI:"
		'
		'KryptonPanel2
		'
		Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
		Me.KryptonPanel2.Name = "KryptonPanel2"
		Me.KryptonPanel2.Size = New System.Drawing.Size(101, 115)
		Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
		Me.KryptonPanel2.StateCommon.Image = CType(resources.GetObject("KryptonPanel2.StateCommon.Image"), System.Drawing.Image)
		Me.KryptonPanel2.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.CenterMiddle
		Me.KryptonPanel2.TabIndex = 11
		'
		'KryptonLabel27
		'
		Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel27.Location = New System.Drawing.Point(110, 3)
		Me.KryptonLabel27.Name = "KryptonLabel27"
		Me.KryptonLabel27.Size = New System.Drawing.Size(164, 29)
		Me.KryptonLabel27.TabIndex = 10
		Me.KryptonLabel27.Values.Text = "Informace o verzi"
		'
		'KryptonLabel30
		'
		Me.KryptonLabel30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
		Me.KryptonLabel30.Location = New System.Drawing.Point(10, 10)
		Me.KryptonLabel30.Name = "KryptonLabel30"
		Me.KryptonLabel30.Size = New System.Drawing.Size(119, 29)
		Me.KryptonLabel30.TabIndex = 14
		Me.KryptonLabel30.Values.Text = "O programu"
		'
		'timActZapisovaniAktivace
		'
		Me.timActZapisovaniAktivace.Interval = 1500
		'
		'timKontrolaAktualizace
		'
		Me.timKontrolaAktualizace.Enabled = True
		Me.timKontrolaAktualizace.Interval = 1500
		'
		'timZápisJumplistu
		'
		Me.timZápisJumplistu.Enabled = True
		Me.timZápisJumplistu.Interval = 30000
		'
		'niNotify
		'
		Me.niNotify.Icon = CType(resources.GetObject("niNotify.Icon"), System.Drawing.Icon)
		Me.niNotify.Text = "Gold! TimeOff"
		'
		'ChSAkce
		'
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceWeb)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceStáhnout)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceZpráva)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceProgram)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceHudba)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceOdhlásit)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceHibernace)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceSpánek)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceRestart)
		Me.ChSAkce.CheckButtons.Add(Me.btnAkceVypnout)
		'
		'timProcess
		'
		Me.timProcess.Enabled = True
		Me.timProcess.Interval = 1000
		'
		'ToolTip1
		'
		Me.ToolTip1.AutoPopDelay = 10000
		Me.ToolTip1.InitialDelay = 500
		Me.ToolTip1.ReshowDelay = 100
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(859, 628)
		Me.Controls.Add(Me.KryptonPanel1)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(875, 666)
		Me.MinimumSize = New System.Drawing.Size(875, 666)
		Me.Name = "Form1"
		Me.StateInactive.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Header.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
		Me.StateInactive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
						Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
		Me.Text = "Gold! TimeOff 5.0"
		CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonPanel1.ResumeLayout(False)
		CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.XtraTabControl2.ResumeLayout(False)
		Me.TabHome.ResumeLayout(False)
		Me.TabHome.PerformLayout()
		Me.KryptonGroup11.Panel.ResumeLayout(False)
		Me.KryptonGroup11.Panel.PerformLayout()
		CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup11.ResumeLayout(False)
		Me.KryptonGroup4.Panel.ResumeLayout(False)
		Me.KryptonGroup4.Panel.PerformLayout()
		CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup4.ResumeLayout(False)
		Me.panAktiv.Panel.ResumeLayout(False)
		Me.panAktiv.Panel.PerformLayout()
		CType(Me.panAktiv, System.ComponentModel.ISupportInitialize).EndInit()
		Me.panAktiv.ResumeLayout(False)
		CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.panAktual.Panel.ResumeLayout(False)
		Me.panAktual.Panel.PerformLayout()
		CType(Me.panAktual, System.ComponentModel.ISupportInitialize).EndInit()
		Me.panAktual.ResumeLayout(False)
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup2.ResumeLayout(False)
		Me.TabTask.ResumeLayout(False)
		Me.TabTask.PerformLayout()
		Me.KryptonGroup10.Panel.ResumeLayout(False)
		Me.KryptonGroup10.Panel.PerformLayout()
		CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup10.ResumeLayout(False)
		CType(Me.lbUloženéÚlohy, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup13.Panel.ResumeLayout(False)
		Me.KryptonGroup13.Panel.PerformLayout()
		CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup13.ResumeLayout(False)
		CType(Me.pbPlán.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grUpřesnění.Panel.ResumeLayout(False)
		Me.grUpřesnění.Panel.PerformLayout()
		CType(Me.grUpřesnění, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grUpřesnění.ResumeLayout(False)
		CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grPodmínky.Panel.ResumeLayout(False)
		Me.grPodmínky.Panel.PerformLayout()
		CType(Me.grPodmínky, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grPodmínky.ResumeLayout(False)
		Me.grAkce.Panel.ResumeLayout(False)
		Me.grAkce.Panel.PerformLayout()
		CType(Me.grAkce, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grAkce.ResumeLayout(False)
		Me.TabActivation.ResumeLayout(False)
		Me.TabActivation.PerformLayout()
		Me.KryptonGroup7.Panel.ResumeLayout(False)
		Me.KryptonGroup7.Panel.PerformLayout()
		CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup7.ResumeLayout(False)
		Me.KryptonGroup5.Panel.ResumeLayout(False)
		Me.KryptonGroup5.Panel.PerformLayout()
		CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup5.ResumeLayout(False)
		Me.KryptonGroup6.Panel.ResumeLayout(False)
		Me.KryptonGroup6.Panel.PerformLayout()
		CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup6.ResumeLayout(False)
		Me.PanActZadávání.Panel.ResumeLayout(False)
		Me.PanActZadávání.Panel.PerformLayout()
		CType(Me.PanActZadávání, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanActZadávání.ResumeLayout(False)
		Me.TabSettings.ResumeLayout(False)
		Me.TabSettings.PerformLayout()
		Me.panSetZměny.Panel.ResumeLayout(False)
		Me.panSetZměny.Panel.PerformLayout()
		CType(Me.panSetZměny, System.ComponentModel.ISupportInitialize).EndInit()
		Me.panSetZměny.ResumeLayout(False)
		Me.KryptonGroup3.Panel.ResumeLayout(False)
		Me.KryptonGroup3.Panel.PerformLayout()
		CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup3.ResumeLayout(False)
		CType(Me.lbJumpList, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup1.Panel.ResumeLayout(False)
		Me.KryptonGroup1.Panel.PerformLayout()
		CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup1.ResumeLayout(False)
		Me.TabAbout.ResumeLayout(False)
		Me.TabAbout.PerformLayout()
		Me.KryptonGroup8.Panel.ResumeLayout(False)
		Me.KryptonGroup8.Panel.PerformLayout()
		CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup8.ResumeLayout(False)
		Me.KryptonGroup9.Panel.ResumeLayout(False)
		Me.KryptonGroup9.Panel.PerformLayout()
		CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonGroup9.ResumeLayout(False)
		CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ChSAkce, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonGroup11 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton36 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel71 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel70 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel68 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel69 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHib As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblWeb As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHud As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblZpr As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblRes As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSta As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblOdh As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSpa As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPro As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblVyp As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ProgressBar1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents KryptonGroup10 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel44 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnStartPlánu As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel45 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel47 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel54 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel53 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel52 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel55 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonNumericUpDown1 As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblNáhledJumplistu As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel48 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents numJumpList As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents timProcess As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabActivation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabAbout As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabHome As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabTask As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents panAktiv As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panAktual As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup4 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents tbActOverKlic As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents tbActOverMail As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnOverKlic As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblActOverKlice As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents timActZapisovaniAktivace As System.Windows.Forms.Timer
    Friend WithEvents KryptonListBox1 As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonGroup6 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents PanActZadávání As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblAktivovanýProgram As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup7 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents bgwActDateDown As System.ComponentModel.BackgroundWorker
    Friend WithEvents timKontrolaAktualizace As System.Windows.Forms.Timer
    Friend WithEvents lblWebVerze As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPcVerze As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnStáhnouNovouVerzi As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAktivovat As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblStavAktivace As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents timNeaktivováno As System.Windows.Forms.Timer
    Friend WithEvents timZápisJumplistu As System.Windows.Forms.Timer
    Friend WithEvents TabSettings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents panSetZměny As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents btnSetSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup3 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents chbHideToSysTray As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chbInTask As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chbOnTop As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents niNotify As System.Windows.Forms.NotifyIcon
    Friend WithEvents numOpacity As ComponentFactory.Krypton.Toolkit.KryptonTrackBar
    Friend WithEvents KryptonGroup8 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel31 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup9 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel30 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblStatLastStart As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblStatSumStart As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel32 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel34 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents grAkce As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents grPodmínky As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAkceWeb As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceStáhnout As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceZpráva As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceProgram As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceHudba As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceOdhlásit As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceHibernace As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceSpánek As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceRestart As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents btnAkceVypnout As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents grUpřesnění As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents lblUpřesnění As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbCdSec As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents tbCdMin As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents tbCdHour As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents tbDatumČas As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents tbDatumDatum As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents tbČasČas As ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox
    Friend WithEvents rbCountdown As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbDateAndTime As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbTime As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents tbUpřesnění2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel43 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbUpřesnění1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel42 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ChSAkce As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Friend WithEvents KryptonGroup13 As ComponentFactory.Krypton.Toolkit.KryptonGroup
End Class
