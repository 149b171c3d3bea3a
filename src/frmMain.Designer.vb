<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits DevComponents.DotNetBar.Metro.MetroAppForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim GradientFillColor1 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GradientFillColor2 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GaugeText1 As DevComponents.Instrumentation.GaugeText = New DevComponents.Instrumentation.GaugeText()
        Dim GaugeLinearScale1 As DevComponents.Instrumentation.GaugeLinearScale = New DevComponents.Instrumentation.GaugeLinearScale()
        Dim GaugeCustomLabel1 As DevComponents.Instrumentation.GaugeCustomLabel = New DevComponents.Instrumentation.GaugeCustomLabel()
        Dim GaugeCustomLabel2 As DevComponents.Instrumentation.GaugeCustomLabel = New DevComponents.Instrumentation.GaugeCustomLabel()
        Dim GaugeCustomLabel3 As DevComponents.Instrumentation.GaugeCustomLabel = New DevComponents.Instrumentation.GaugeCustomLabel()
        Dim GradientFillColor3 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GradientFillColor4 As DevComponents.Instrumentation.GradientFillColor = New DevComponents.Instrumentation.GradientFillColor()
        Dim GaugePointer1 As DevComponents.Instrumentation.GaugePointer = New DevComponents.Instrumentation.GaugePointer()
        Dim GaugeSection1 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GaugeSection2 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()
        Dim GaugeSection3 As DevComponents.Instrumentation.GaugeSection = New DevComponents.Instrumentation.GaugeSection()

        Me.objMetroShell = New DevComponents.DotNetBar.Metro.MetroShell()
        Me.btnBuy_2 = New DevComponents.DotNetBar.ButtonX()
        Me.objProgress = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.advTree1 = New DevComponents.AdvTree.AdvTree()
        Me.columnHeader1 = New DevComponents.AdvTree.ColumnHeader()
        Me.columnHeader2 = New DevComponents.AdvTree.ColumnHeader()
        Me.columnHeader3 = New DevComponents.AdvTree.ColumnHeader()
        Me.elementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.btnTRIM = New DevComponents.DotNetBar.ButtonX()
        Me.txtOutput = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.switch83Name = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.switchCompatAss = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.switchSystemFilesInMemory = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.switchLargeSystemCache = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.switchHibernate = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.switchNTFTMemoryUsage = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.switchBootDefrag = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.switchDateStamp = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.switchClearPageFile = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.switchPageFile = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.switchTRIM = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.lblAHCI = New DevComponents.DotNetBar.LabelX()
        Me.boxBuyLicense = New DevComponents.DotNetBar.Controls.WarningBox()
        Me.objMetroStatusBar = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.lblURL = New DevComponents.DotNetBar.LabelItem()
        Me.lblReboot = New DevComponents.DotNetBar.LabelItem()
        Me.panelStart = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.statusPointer = New DevComponents.Instrumentation.GaugeControl()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblEdition = New System.Windows.Forms.Label()
        Me.lnkBuy = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.linkDownload = New System.Windows.Forms.LinkLabel()
        Me.lblSerialNumber = New System.Windows.Forms.Label()
        Me.lblRegisteredUser = New System.Windows.Forms.Label()
        Me.lblUpdateAvailable = New System.Windows.Forms.Label()
        Me.lblVersionInfo_1 = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblRegName_1 = New System.Windows.Forms.Label()
        Me.linkCheckUpdate = New System.Windows.Forms.LinkLabel()
        Me.lblSerial_1 = New System.Windows.Forms.Label()
        Me.lblSerial_2 = New System.Windows.Forms.Label()
        Me.objStyleManager = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.chkAllUsers = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.btnSwitch_Status = New DevComponents.DotNetBar.ButtonX()
        Me.btnSwitch_Optimization = New DevComponents.DotNetBar.ButtonX()
        Me.btnSwitch_Trim = New DevComponents.DotNetBar.ButtonX()
        Me.btnSwitch_Other = New DevComponents.DotNetBar.ButtonX()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.objPageSlider = New DevComponents.DotNetBar.Controls.PageSlider()
        Me.PageSliderPage9 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PageSliderPage1 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.picCortana = New System.Windows.Forms.PictureBox()
        Me.lblCortana = New DevComponents.DotNetBar.LabelX()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy_1 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBestSettings_1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.lblIndexing_Head = New DevComponents.DotNetBar.LabelX()
        Me.lblPrefetch_Head = New DevComponents.DotNetBar.LabelX()
        Me.comboPrefetch = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.lblIndexing_Sub = New DevComponents.DotNetBar.LabelX()
        Me.switchIndexService = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.txt_desc_Prefetch = New DevComponents.DotNetBar.LabelX()
        Me.switchPrefetch = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PageSliderPage2 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy_3 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBestSettings_2 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage3 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy_4 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBestSettings_3 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage4 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy_5 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBestSettings_4 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage5 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy_6 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBestSettings_5 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage6 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBuy_7 = New DevComponents.DotNetBar.ButtonX()
        Me.btnBestSettings_6 = New DevComponents.DotNetBar.ButtonX()
        Me.PageSliderPage7 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.objProgressSteps = New DevComponents.DotNetBar.ProgressSteps()
        Me.StepItem1 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem2 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem3 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem4 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem5 = New DevComponents.DotNetBar.StepItem()
        Me.lblAction = New DevComponents.DotNetBar.LabelX()
        Me.PageSliderPage8 = New DevComponents.DotNetBar.Controls.PageSliderPage()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.objStyleManagerAmbient = New DevComponents.DotNetBar.StyleManagerAmbient(Me.components)
        CType(Me.advTree1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelStart.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.statusPointer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.objPageSlider.SuspendLayout()
        Me.PageSliderPage9.SuspendLayout()
        Me.PageSliderPage1.SuspendLayout()
        CType(Me.picCortana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage4.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage5.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage6.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage7.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageSliderPage8.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'objMetroShell
        Me.objMetroShell.BackColor = System.Drawing.Color.White
        Me.objMetroShell.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objMetroShell.BackgroundStyle.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.objMetroShell.CanCustomize = False
        Me.objMetroShell.CaptionFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.objMetroShell.CaptionVisible = True
        Me.objMetroShell.Dock = System.Windows.Forms.DockStyle.Top
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.objMetroShell, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.objMetroShell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.objMetroShell.HelpButtonText = Nothing
        Me.objMetroShell.HelpButtonVisible = False
        Me.objMetroShell.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.objMetroShell.Location = New System.Drawing.Point(1, 1)
        Me.objMetroShell.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.objMetroShell.Name = "objMetroShell"
        Me.objMetroShell.SettingsButtonVisible = False
        Me.objMetroShell.Size = New System.Drawing.Size(725, 30)
        Me.objMetroShell.SystemText.MaximizeRibbonText = "&Maximize the Ribbon"
        Me.objMetroShell.SystemText.MinimizeRibbonText = "Mi&nimize the Ribbon"
        Me.objMetroShell.SystemText.QatAddItemText = "&Add to Quick Access Toolbar"
        Me.objMetroShell.SystemText.QatCustomizeMenuLabel = "<b>Customize Quick Access Toolbar</b>"
        Me.objMetroShell.SystemText.QatCustomizeText = "&Customize Quick Access Toolbar..."
        Me.objMetroShell.SystemText.QatDialogAddButton = "&Add >>"
        Me.objMetroShell.SystemText.QatDialogCancelButton = "Cancel"
        Me.objMetroShell.SystemText.QatDialogCaption = "Customize Quick Access Toolbar"
        Me.objMetroShell.SystemText.QatDialogCategoriesLabel = "&Choose commands from:"
        Me.objMetroShell.SystemText.QatDialogOkButton = "OK"
        Me.objMetroShell.SystemText.QatDialogPlacementCheckbox = "&Place Quick Access Toolbar below the Ribbon"
        Me.objMetroShell.SystemText.QatDialogRemoveButton = "&Remove"
        Me.objMetroShell.SystemText.QatPlaceAboveRibbonText = "&Place Quick Access Toolbar above the Ribbon"
        Me.objMetroShell.SystemText.QatPlaceBelowRibbonText = "&Place Quick Access Toolbar below the Ribbon"
        Me.objMetroShell.SystemText.QatRemoveItemText = "&Remove from Quick Access Toolbar"
        Me.objMetroShell.TabIndex = 0
        Me.objMetroShell.TabStripFont = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.objMetroShell.TitleText = "Tweak-SSD v2"
        'btnBuy_2
        Me.btnBuy_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_2.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.btnBuy_2, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.btnBuy_2.FocusCuesEnabled = False
        Me.btnBuy_2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_2.Image = CType(resources.GetObject("btnBuy_2.Image"), System.Drawing.Image)
        Me.btnBuy_2.Location = New System.Drawing.Point(371, 192)
        Me.btnBuy_2.Name = "btnBuy_2"
        Me.btnBuy_2.Size = New System.Drawing.Size(330, 45)
        Me.btnBuy_2.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_2.TabIndex = 27
        Me.btnBuy_2.Text = "Buy a license to unlock this feature"
        Me.btnBuy_2.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'objProgress
        Me.objProgress.BackColor = System.Drawing.Color.White
        Me.objProgress.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objProgress.FocusCuesEnabled = False
        Me.objProgress.ForeColor = System.Drawing.Color.Black
        Me.objProgress.Location = New System.Drawing.Point(371, 158)
        Me.objProgress.Name = "objProgress"
        Me.objProgress.Size = New System.Drawing.Size(330, 23)
        Me.objProgress.Style = CType(1, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.objProgress.TabIndex = 25
        Me.objProgress.TextVisible = True
        'advTree1
        Me.advTree1.BackColor = System.Drawing.Color.White
        Me.advTree1.BackgroundStyle.BackgroundImageAlpha = CType(32, Byte)
        Me.advTree1.BackgroundStyle.BackgroundImagePosition = CType(1, DevComponents.DotNetBar.eStyleBackgroundImage)
        Me.advTree1.BackgroundStyle.Class = "TreeBorderKey"
        Me.advTree1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.advTree1.Columns.Add(Me.columnHeader1)
        Me.advTree1.Columns.Add(Me.columnHeader2)
        Me.advTree1.Columns.Add(Me.columnHeader3)
        Me.advTree1.ColumnStyleNormal = Me.elementStyle1
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.advTree1, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.advTree1.ExpandButtonType = CType(3, DevComponents.AdvTree.eExpandButtonType)
        Me.advTree1.ExpandWidth = 14
        Me.advTree1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.advTree1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.advTree1.HotTracking = True
        Me.advTree1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.advTree1.Location = New System.Drawing.Point(11, 97)
        Me.advTree1.Name = "advTree1"
        Me.advTree1.NodeStyle = Me.elementStyle1
        Me.advTree1.PathSeparator = ";"
        Me.advTree1.SelectionFocusAware = False
        Me.advTree1.Size = New System.Drawing.Size(354, 140)
        Me.advTree1.Styles.Add(Me.elementStyle1)
        Me.advTree1.TabIndex = 24
        Me.advTree1.Text = "advTree1"
        'columnHeader1
        Me.columnHeader1.Name = "columnHeader1"
        Me.columnHeader1.Text = "Name"
        Me.columnHeader1.Width.Relative = 50
        'columnHeader2
        Me.columnHeader2.Name = "columnHeader2"
        Me.columnHeader2.Text = "Type"
        Me.columnHeader2.Width.Relative = 25
        'columnHeader3
        Me.columnHeader3.Name = "columnHeader3"
        Me.columnHeader3.Text = "Partitions"
        Me.columnHeader3.Width.Relative = 25
        'elementStyle1
        Me.elementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.elementStyle1.Name = "elementStyle1"
        Me.elementStyle1.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnTRIM
        Me.btnTRIM.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnTRIM.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.btnTRIM, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.btnTRIM.Enabled = False
        Me.btnTRIM.FocusCuesEnabled = False
        Me.btnTRIM.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTRIM.Image = CType(resources.GetObject("btnTRIM.Image"), System.Drawing.Image)
        Me.btnTRIM.ImageTextSpacing = 5
        Me.btnTRIM.Location = New System.Drawing.Point(371, 97)
        Me.btnTRIM.Name = "btnTRIM"
        Me.btnTRIM.Size = New System.Drawing.Size(330, 51)
        Me.btnTRIM.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnTRIM.TabIndex = 23
        Me.btnTRIM.Text = "Start TRIM Optimization<br/>on selected device"
        Me.btnTRIM.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'txtOutput
        Me.txtOutput.BackColor = System.Drawing.Color.White
        Me.txtOutput.Border.Class = "TextBoxBorder"
        Me.txtOutput.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOutput.DisabledBackColor = System.Drawing.Color.White
        Me.txtOutput.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.ForeColor = System.Drawing.Color.Black
        Me.txtOutput.Location = New System.Drawing.Point(11, 245)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOutput.Size = New System.Drawing.Size(690, 104)
        Me.txtOutput.TabIndex = 22
        'LabelX23
        Me.LabelX23.BackColor = System.Drawing.Color.White
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX23, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX23.Location = New System.Drawing.Point(11, 43)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(684, 51)
        Me.LabelX23.TabIndex = 21
        Me.LabelX23.Text = resources.GetString("LabelX23.Text")
        Me.LabelX23.WordWrap = True
        'LabelX24
        Me.LabelX24.BackColor = System.Drawing.Color.White
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX24, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX24.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX24.Location = New System.Drawing.Point(49, 13)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(646, 32)
        Me.LabelX24.TabIndex = 20
        Me.LabelX24.Text = "TRIM Performance Optimization"
        'LabelX5
        Me.LabelX5.AutoSize = True
        Me.LabelX5.BackColor = System.Drawing.Color.White
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX5, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX5.Location = New System.Drawing.Point(37, 368)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(493, 19)
        Me.LabelX5.TabIndex = 8
        Me.LabelX5.Text = "Please note that the above features do not count against the system optimization " & _
    "status gauge value!"
        Me.LabelX5.WordWrap = True
        'LabelX25
        Me.LabelX25.BackColor = System.Drawing.Color.White
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX25, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX25.Location = New System.Drawing.Point(15, 200)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(666, 70)
        Me.LabelX25.TabIndex = 7
        Me.LabelX25.Text = resources.GetString("LabelX25.Text")
        Me.LabelX25.WordWrap = True
        'LabelX26
        Me.LabelX26.BackColor = System.Drawing.Color.White
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX26, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX26.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX26.Location = New System.Drawing.Point(61, 149)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(548, 45)
        Me.LabelX26.TabIndex = 6
        Me.LabelX26.Text = "Program compatibility assistant"
        'switch83Name
        Me.switch83Name.BackColor = System.Drawing.Color.White
        Me.switch83Name.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switch83Name.FocusCuesEnabled = False
        Me.switch83Name.ForeColor = System.Drawing.Color.Black
        Me.switch83Name.Location = New System.Drawing.Point(615, 30)
        Me.switch83Name.Name = "switch83Name"
        Me.switch83Name.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switch83Name.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switch83Name.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switch83Name.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switch83Name.Size = New System.Drawing.Size(66, 22)
        Me.switch83Name.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switch83Name.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switch83Name.TabIndex = 5
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.White
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX3, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX3.Location = New System.Drawing.Point(15, 66)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(666, 69)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = resources.GetString("LabelX3.Text")
        Me.LabelX3.WordWrap = True
        'LabelX13
        Me.LabelX13.BackColor = System.Drawing.Color.White
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX13, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX13.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX13.Location = New System.Drawing.Point(61, 15)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(548, 45)
        Me.LabelX13.TabIndex = 3
        Me.LabelX13.Text = "8.3 Name Creation on NTFS partitions"
        'switchCompatAss
        Me.switchCompatAss.BackColor = System.Drawing.Color.White
        Me.switchCompatAss.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchCompatAss.FocusCuesEnabled = False
        Me.switchCompatAss.ForeColor = System.Drawing.Color.Black
        Me.switchCompatAss.Location = New System.Drawing.Point(615, 167)
        Me.switchCompatAss.Name = "switchCompatAss"
        Me.switchCompatAss.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchCompatAss.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchCompatAss.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchCompatAss.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchCompatAss.Size = New System.Drawing.Size(66, 22)
        Me.switchCompatAss.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchCompatAss.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchCompatAss.TabIndex = 0
        'LabelX9
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX9, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX9.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX9.Location = New System.Drawing.Point(61, 116)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(548, 43)
        Me.LabelX9.TabIndex = 25
        Me.LabelX9.Text = "Use a large system cache"
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX7, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX7.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX7.Location = New System.Drawing.Point(61, 15)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(548, 45)
        Me.LabelX7.TabIndex = 22
        Me.LabelX7.Text = "Keep system files in memory"
        'switchSystemFilesInMemory
        Me.switchSystemFilesInMemory.BackColor = System.Drawing.Color.White
        Me.switchSystemFilesInMemory.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchSystemFilesInMemory.FocusCuesEnabled = False
        Me.switchSystemFilesInMemory.ForeColor = System.Drawing.Color.Black
        Me.switchSystemFilesInMemory.Location = New System.Drawing.Point(615, 30)
        Me.switchSystemFilesInMemory.Name = "switchSystemFilesInMemory"
        Me.switchSystemFilesInMemory.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchSystemFilesInMemory.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchSystemFilesInMemory.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchSystemFilesInMemory.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchSystemFilesInMemory.Size = New System.Drawing.Size(66, 22)
        Me.switchSystemFilesInMemory.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchSystemFilesInMemory.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchSystemFilesInMemory.TabIndex = 27
        Me.switchSystemFilesInMemory.Value = True
        Me.switchSystemFilesInMemory.ValueObject = "Y"
        'LabelX8
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX8, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX8.Location = New System.Drawing.Point(15, 163)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(679, 64)
        Me.LabelX8.TabIndex = 26
        Me.LabelX8.Text = "This option forces Windows to mark all free system memory as free for disk cachin" & _
    "g. Read and write access to your SSD is saved that way, making the whole system " & _
    "faster."
        Me.LabelX8.WordWrap = True
        'switchLargeSystemCache
        Me.switchLargeSystemCache.BackColor = System.Drawing.Color.White
        Me.switchLargeSystemCache.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchLargeSystemCache.FocusCuesEnabled = False
        Me.switchLargeSystemCache.ForeColor = System.Drawing.Color.Black
        Me.switchLargeSystemCache.Location = New System.Drawing.Point(615, 127)
        Me.switchLargeSystemCache.Name = "switchLargeSystemCache"
        Me.switchLargeSystemCache.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchLargeSystemCache.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchLargeSystemCache.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchLargeSystemCache.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchLargeSystemCache.Size = New System.Drawing.Size(66, 22)
        Me.switchLargeSystemCache.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchLargeSystemCache.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchLargeSystemCache.TabIndex = 24
        Me.switchLargeSystemCache.Value = True
        Me.switchLargeSystemCache.ValueObject = "Y"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX1, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX1.Location = New System.Drawing.Point(15, 58)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(679, 64)
        Me.LabelX1.TabIndex = 23
        Me.LabelX1.Text = resources.GetString("LabelX1.Text")
        Me.LabelX1.WordWrap = True
        'LabelX30
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX30, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX30.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX30.Location = New System.Drawing.Point(61, 158)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(539, 45)
        Me.LabelX30.TabIndex = 16
        Me.LabelX30.Text = "Windows hibernation"
        'LabelX11
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX11, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX11.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX11.Location = New System.Drawing.Point(61, 15)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(539, 45)
        Me.LabelX11.TabIndex = 12
        Me.LabelX11.Text = "Don't limit NTFS memory usage"
        'switchHibernate
        Me.switchHibernate.BackColor = System.Drawing.Color.White
        Me.switchHibernate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchHibernate.FocusCuesEnabled = False
        Me.switchHibernate.ForeColor = System.Drawing.Color.Black
        Me.switchHibernate.Location = New System.Drawing.Point(615, 178)
        Me.switchHibernate.Name = "switchHibernate"
        Me.switchHibernate.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchHibernate.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchHibernate.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchHibernate.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchHibernate.Size = New System.Drawing.Size(66, 22)
        Me.switchHibernate.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchHibernate.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchHibernate.TabIndex = 15
        'switchNTFTMemoryUsage
        Me.switchNTFTMemoryUsage.BackColor = System.Drawing.Color.White
        Me.switchNTFTMemoryUsage.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchNTFTMemoryUsage.FocusCuesEnabled = False
        Me.switchNTFTMemoryUsage.ForeColor = System.Drawing.Color.Black
        Me.switchNTFTMemoryUsage.Location = New System.Drawing.Point(615, 30)
        Me.switchNTFTMemoryUsage.Name = "switchNTFTMemoryUsage"
        Me.switchNTFTMemoryUsage.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchNTFTMemoryUsage.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchNTFTMemoryUsage.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchNTFTMemoryUsage.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchNTFTMemoryUsage.Size = New System.Drawing.Size(66, 22)
        Me.switchNTFTMemoryUsage.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchNTFTMemoryUsage.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchNTFTMemoryUsage.TabIndex = 11
        Me.switchNTFTMemoryUsage.Value = True
        Me.switchNTFTMemoryUsage.ValueObject = "Y"
        'LabelX31
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        Me.LabelX31.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX31, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX31.Location = New System.Drawing.Point(15, 206)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(677, 64)
        Me.LabelX31.TabIndex = 17
        Me.LabelX31.Text = "To reduce additional write access to a SSD the Windows hibertanion mode should be" & _
    " disabled. Additionally disabling hibernation saves some disk space."
        Me.LabelX31.WordWrap = True
        'LabelX12
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX12, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX12.Location = New System.Drawing.Point(15, 96)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(666, 64)
        Me.LabelX12.TabIndex = 14
        Me.LabelX12.Text = resources.GetString("LabelX12.Text")
        Me.LabelX12.WordWrap = True
        'LabelX10
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX10, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX10.Location = New System.Drawing.Point(15, 54)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(666, 51)
        Me.LabelX10.TabIndex = 13
        Me.LabelX10.Text = "Instead of writing core operating system files to the SSD, those files should kep" & _
    "t in memory while the system runs. This reduces read and write access to the SSD" & _
    " and is even faster."
        Me.LabelX10.WordWrap = True
        'LabelX22
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX22, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX22.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX22.Location = New System.Drawing.Point(61, 115)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(538, 45)
        Me.LabelX22.TabIndex = 24
        Me.LabelX22.Text = "Boot time defragmentation"
        'LabelX15
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX15, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX15.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX15.Location = New System.Drawing.Point(61, 15)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(538, 45)
        Me.LabelX15.TabIndex = 22
        Me.LabelX15.Text = "File date stamping"
        'switchBootDefrag
        Me.switchBootDefrag.BackColor = System.Drawing.Color.White
        Me.switchBootDefrag.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchBootDefrag.FocusCuesEnabled = False
        Me.switchBootDefrag.ForeColor = System.Drawing.Color.Black
        Me.switchBootDefrag.Location = New System.Drawing.Point(615, 124)
        Me.switchBootDefrag.Name = "switchBootDefrag"
        Me.switchBootDefrag.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchBootDefrag.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchBootDefrag.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchBootDefrag.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchBootDefrag.Size = New System.Drawing.Size(66, 22)
        Me.switchBootDefrag.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchBootDefrag.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchBootDefrag.TabIndex = 26
        'LabelX21
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX21, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX21.Location = New System.Drawing.Point(15, 157)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(677, 64)
        Me.LabelX21.TabIndex = 25
        Me.LabelX21.Text = "Since SSDs should not be defragmented at all as it makes no sence, boot time defr" & _
    "agmentation should also be disabled."
        Me.LabelX21.WordWrap = True
        'LabelX14
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX14, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX14.Location = New System.Drawing.Point(15, 54)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(666, 64)
        Me.LabelX14.TabIndex = 23
        Me.LabelX14.Text = "While accessing a file, Windows stamps it with the current date and time. This pr" & _
    "oduces additional write access to the SSD - therefore this option should be disa" & _
    "bled."
        Me.LabelX14.WordWrap = True
        'switchDateStamp
        Me.switchDateStamp.BackColor = System.Drawing.Color.White
        Me.switchDateStamp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchDateStamp.FocusCuesEnabled = False
        Me.switchDateStamp.ForeColor = System.Drawing.Color.Black
        Me.switchDateStamp.Location = New System.Drawing.Point(615, 30)
        Me.switchDateStamp.Name = "switchDateStamp"
        Me.switchDateStamp.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchDateStamp.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchDateStamp.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchDateStamp.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchDateStamp.Size = New System.Drawing.Size(66, 22)
        Me.switchDateStamp.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchDateStamp.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchDateStamp.TabIndex = 21
        'LabelX19
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX19, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX19.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX19.Location = New System.Drawing.Point(61, 115)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(538, 45)
        Me.LabelX19.TabIndex = 22
        Me.LabelX19.Text = "Clear page file on shutdown"
        'LabelX17
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX17, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX17.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX17.Location = New System.Drawing.Point(61, 15)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(538, 45)
        Me.LabelX17.TabIndex = 19
        Me.LabelX17.Text = "Page file"
        'LabelX18
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX18, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX18.Location = New System.Drawing.Point(15, 157)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(666, 64)
        Me.LabelX18.TabIndex = 23
        Me.LabelX18.Text = "This does exactly what it reads: when the system is shut down, the page file is cl" & _
    "eared. This causes additional write access to your SSD and can be disabled."
        Me.LabelX18.WordWrap = True
        'switchClearPageFile
        Me.switchClearPageFile.BackColor = System.Drawing.Color.White
        Me.switchClearPageFile.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchClearPageFile.FocusCuesEnabled = False
        Me.switchClearPageFile.ForeColor = System.Drawing.Color.Black
        Me.switchClearPageFile.Location = New System.Drawing.Point(615, 127)
        Me.switchClearPageFile.Name = "switchClearPageFile"
        Me.switchClearPageFile.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchClearPageFile.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchClearPageFile.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchClearPageFile.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchClearPageFile.Size = New System.Drawing.Size(66, 22)
        Me.switchClearPageFile.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchClearPageFile.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchClearPageFile.TabIndex = 21
        'LabelX16
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX16, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX16.Location = New System.Drawing.Point(15, 53)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(666, 64)
        Me.LabelX16.TabIndex = 20
        Me.LabelX16.Text = resources.GetString("LabelX16.Text")
        Me.LabelX16.WordWrap = True
        'switchPageFile
        Me.switchPageFile.BackColor = System.Drawing.Color.White
        Me.switchPageFile.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchPageFile.FocusCuesEnabled = False
        Me.switchPageFile.ForeColor = System.Drawing.Color.Black
        Me.switchPageFile.Location = New System.Drawing.Point(615, 30)
        Me.switchPageFile.Name = "switchPageFile"
        Me.switchPageFile.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchPageFile.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchPageFile.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchPageFile.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchPageFile.Size = New System.Drawing.Size(66, 22)
        Me.switchPageFile.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchPageFile.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchPageFile.TabIndex = 18
        'LabelX28
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX28, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX28.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX28.Location = New System.Drawing.Point(61, 15)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(537, 45)
        Me.LabelX28.TabIndex = 22
        Me.LabelX28.Text = "Send delete notifications to SDD"
        'LabelX29
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX29, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX29.Location = New System.Drawing.Point(15, 115)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(666, 101)
        Me.LabelX29.TabIndex = 24
        Me.LabelX29.Text = resources.GetString("LabelX29.Text")
        Me.LabelX29.WordWrap = True
        'LabelX27
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX27, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX27.Location = New System.Drawing.Point(15, 54)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(666, 64)
        Me.LabelX27.TabIndex = 23
        Me.LabelX27.Text = "When this option is on, Delete notification is a feature that notifies the underl" & _
    "ying storage device of clusters that have been freed due to a file delete operat" & _
    "ion."
        Me.LabelX27.WordWrap = True
        'switchTRIM
        Me.switchTRIM.BackColor = System.Drawing.Color.White
        Me.switchTRIM.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchTRIM.FocusCuesEnabled = False
        Me.switchTRIM.ForeColor = System.Drawing.Color.Black
        Me.switchTRIM.Location = New System.Drawing.Point(615, 30)
        Me.switchTRIM.Name = "switchTRIM"
        Me.switchTRIM.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchTRIM.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchTRIM.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchTRIM.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchTRIM.Size = New System.Drawing.Size(66, 22)
        Me.switchTRIM.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchTRIM.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchTRIM.TabIndex = 21
        Me.switchTRIM.Value = True
        Me.switchTRIM.ValueObject = "Y"
        'lblAHCI
        Me.lblAHCI.BackColor = System.Drawing.Color.Transparent
        Me.lblAHCI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblAHCI, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblAHCI.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAHCI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblAHCI.Image = CType(resources.GetObject("lblAHCI.Image"), System.Drawing.Image)
        Me.lblAHCI.ImageTextSpacing = 4
        Me.lblAHCI.Location = New System.Drawing.Point(222, 24)
        Me.lblAHCI.Name = "lblAHCI"
        Me.lblAHCI.Size = New System.Drawing.Size(306, 43)
        Me.lblAHCI.TabIndex = 4
        Me.lblAHCI.Text = "AHCI status unknown!"
        Me.lblAHCI.WordWrap = True
        'boxBuyLicense
        Me.boxBuyLicense.BackColor = System.Drawing.Color.White
        Me.boxBuyLicense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.boxBuyLicense.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxBuyLicense.ForeColor = System.Drawing.Color.Black
        Me.boxBuyLicense.Image = CType(resources.GetObject("boxBuyLicense.Image"), System.Drawing.Image)
        Me.boxBuyLicense.Location = New System.Drawing.Point(732, 241)
        Me.boxBuyLicense.Name = "boxBuyLicense"
        Me.boxBuyLicense.OptionsText = "Buy"
        Me.boxBuyLicense.Size = New System.Drawing.Size(547, 142)
        Me.boxBuyLicense.TabIndex = 27
        Me.boxBuyLicense.Text = resources.GetString("boxBuyLicense.Text")
        Me.boxBuyLicense.Visible = False
        Me.boxBuyLicense.WordWrap = True
        'objMetroStatusBar
        Me.objMetroStatusBar.BackColor = System.Drawing.Color.White
        Me.objMetroStatusBar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objMetroStatusBar.ContainerControlProcessDialogKey = True
        Me.objMetroStatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.objMetroStatusBar.DragDropSupport = True
        Me.objMetroStatusBar.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.objMetroStatusBar.ForeColor = System.Drawing.Color.Black
        Me.objMetroStatusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1, Me.lblURL, Me.lblReboot})
        Me.objMetroStatusBar.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.objMetroStatusBar.Location = New System.Drawing.Point(1, 514)
        Me.objMetroStatusBar.Name = "MetroStatusBar1"
        Me.objMetroStatusBar.ResizeHandleVisible = False
        Me.objMetroStatusBar.Size = New System.Drawing.Size(725, 22)
        Me.objMetroStatusBar.TabIndex = 2
        Me.objMetroStatusBar.Text = "MetroStatusBar1"
        'LabelItem1
        Me.LabelItem1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItem1.ForeColor = System.Drawing.Color.White
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.PaddingRight = 10
        Me.LabelItem1.Text = "(C) 2015-2019 Obnorio Software"
        'lblURL
        Me.lblURL.CanCustomize = False
        Me.lblURL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblURL.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblURL.ForeColor = System.Drawing.Color.White
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Text = "http://www.obnorio.example"
        Me.lblURL.TextAlignment = System.Drawing.StringAlignment.Center
        'lblReboot
        Me.lblReboot.CanCustomize = False
        Me.lblReboot.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblReboot.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReboot.ForeColor = System.Drawing.Color.DarkRed
        Me.lblReboot.ItemAlignment = CType(1, DevComponents.DotNetBar.eItemAlignment)
        Me.lblReboot.Name = "lblReboot"
        Me.lblReboot.PaddingRight = 10
        Me.lblReboot.Text = "Reboot required - click here to reboot now"
        Me.lblReboot.TextAlignment = System.Drawing.StringAlignment.Center
        Me.lblReboot.Visible = False
        'panelStart
        Me.panelStart.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.panelStart.Controls.Add(Me.TableLayoutPanel2)
        Me.panelStart.Controls.Add(Me.TableLayoutPanel1)
        Me.panelStart.Controls.Add(Me.statusPointer)
        Me.panelStart.Controls.Add(Me.ButtonX2)
        Me.panelStart.Controls.Add(Me.PanelEx3)
        Me.panelStart.DisabledBackColor = System.Drawing.Color.Empty
        Me.panelStart.Location = New System.Drawing.Point(6, 4)
        Me.panelStart.Name = "panelStart"
        Me.panelStart.Size = New System.Drawing.Size(713, 385)
        Me.panelStart.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.panelStart.Style.BackColor1.Color = System.Drawing.Color.White
        Me.panelStart.Style.BackColor2.Color = System.Drawing.Color.White
        Me.panelStart.Style.BorderColor.ColorSchemePart = CType(53, DevComponents.DotNetBar.eColorSchemePart)
        Me.panelStart.Style.ForeColor.ColorSchemePart = CType(54, DevComponents.DotNetBar.eColorSchemePart)
        Me.panelStart.Style.GradientAngle = 90
        Me.panelStart.TabIndex = 5
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 0, 0)
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(144, 9)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(539, 105)
        Me.TableLayoutPanel2.TabIndex = 342
        'PictureBox1
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.ForeColor = System.Drawing.Color.Black
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(440, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 96)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 339
        Me.PictureBox1.TabStop = False
        'PictureBox2
        Me.PictureBox2.ForeColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(425, 99)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 340
        Me.PictureBox2.TabStop = False
        'TableLayoutPanel1
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX6, 0, 0)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(143, 125)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(535, 20)
        Me.TableLayoutPanel1.TabIndex = 341
        'LabelX6
        Me.LabelX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.LabelX6.AutoSize = True
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX6, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX6.Location = New System.Drawing.Point(60, 3)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(415, 17)
        Me.LabelX6.TabIndex = 334
        Me.LabelX6.Text = "<b>Optimizes</b> your system to improve your SSDs <b>performance, reliability and" & _
    " lifespan</b>"
        Me.LabelX6.TextAlignment = System.Drawing.StringAlignment.Center
        'statusPointer
        Me.statusPointer.BackColor = System.Drawing.Color.White
        Me.statusPointer.ForeColor = System.Drawing.Color.Black
        Me.statusPointer.Frame.AddGlassEffect = True
        GradientFillColor1.BorderColor = System.Drawing.Color.LightGray
        GradientFillColor1.BorderWidth = 1
        GradientFillColor1.Color1 = System.Drawing.Color.WhiteSmoke
        GradientFillColor1.Color2 = System.Drawing.Color.White
        GradientFillColor1.GradientAngle = 45
        Me.statusPointer.Frame.BackColor = GradientFillColor1
        Me.statusPointer.Frame.BackSigmaFocus = 0.058!
        GradientFillColor2.BorderColor = System.Drawing.Color.Gray
        GradientFillColor2.BorderWidth = 1
        GradientFillColor2.Color1 = System.Drawing.Color.WhiteSmoke
        GradientFillColor2.Color2 = System.Drawing.Color.DarkGray
        GradientFillColor2.GradientAngle = 45
        GradientFillColor2.GradientFillType = CType(6, DevComponents.Instrumentation.GradientFillType)
        Me.statusPointer.Frame.FrameColor = GradientFillColor2
        Me.statusPointer.Frame.InnerBevel = 0.001!
        Me.statusPointer.Frame.OuterBevel = 0.001!
        Me.statusPointer.Frame.RoundRectangleArc = 0.0!
        Me.statusPointer.Frame.Style = CType(2, DevComponents.Instrumentation.GaugeFrameStyle)
        GaugeText1.Angle = 270.0!
        GaugeText1.BackColor.BorderColor = System.Drawing.Color.Black
        GaugeText1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GaugeText1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        GaugeText1.Location = CType(resources.GetObject("GaugeText1.Location"), System.Drawing.PointF)
        GaugeText1.Name = "Label"
        GaugeText1.Size = New System.Drawing.SizeF(2.0!, 0.2!)
        GaugeText1.Text = "SSD System Optimization Status"
        Me.statusPointer.GaugeItems.AddRange(New DevComponents.Instrumentation.GaugeItem() {GaugeText1})
        Me.statusPointer.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        GaugeLinearScale1.BorderColor = System.Drawing.Color.DimGray
        GaugeLinearScale1.BorderWidth = 1
        GaugeCustomLabel1.Layout.Angle = 270.0!
        GaugeCustomLabel1.Layout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        GaugeCustomLabel1.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Center
        GaugeCustomLabel1.Name = "Label1"
        GaugeCustomLabel1.Text = "Good"
        GaugeCustomLabel1.TickMark.Visible = False
        GaugeCustomLabel1.Value = 47.5R
        GaugeCustomLabel2.Layout.Angle = 270.0!
        GaugeCustomLabel2.Layout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        GaugeCustomLabel2.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Center
        GaugeCustomLabel2.Name = "Label2"
        GaugeCustomLabel2.Text = "Excellent"
        GaugeCustomLabel2.TickMark.Visible = False
        GaugeCustomLabel2.Value = 82.5R
        GaugeCustomLabel3.Layout.Angle = 270.0!
        GaugeCustomLabel3.Layout.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        GaugeCustomLabel3.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Center
        GaugeCustomLabel3.Name = "Label3"
        GaugeCustomLabel3.Text = "Poor"
        GaugeCustomLabel3.TickMark.Visible = False
        GaugeCustomLabel3.Value = 15.0R
        GaugeLinearScale1.CustomLabels.AddRange(New DevComponents.Instrumentation.GaugeCustomLabel() {GaugeCustomLabel1, GaugeCustomLabel2, GaugeCustomLabel3})
        GaugeLinearScale1.Labels.Layout.ScaleOffset = 0.03!
        GaugeLinearScale1.Location = CType(resources.GetObject("GaugeLinearScale1.Location"), System.Drawing.PointF)
        GradientFillColor3.BorderColor = System.Drawing.Color.DimGray
        GradientFillColor3.Color1 = System.Drawing.Color.Black
        GaugeLinearScale1.MajorTickMarks.Layout.FillColor = GradientFillColor3
        GaugeLinearScale1.MajorTickMarks.Layout.Length = 0.047!
        GaugeLinearScale1.MajorTickMarks.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Near
        GaugeLinearScale1.MajorTickMarks.Layout.Style = CType(4, DevComponents.Instrumentation.GaugeMarkerStyle)
        GaugeLinearScale1.MajorTickMarks.Layout.Width = 0.021!
        GaugeLinearScale1.MaxPin.EndOffset = 0.028!
        GaugeLinearScale1.MaxPin.Name = "MaxPin"
        GaugeLinearScale1.MaxPin.Visible = False
        GradientFillColor4.BorderColor = System.Drawing.Color.DimGray
        GradientFillColor4.Color1 = System.Drawing.Color.Black
        GaugeLinearScale1.MinorTickMarks.Layout.FillColor = GradientFillColor4
        GaugeLinearScale1.MinorTickMarks.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Near
        GaugeLinearScale1.MinorTickMarks.Layout.Width = 0.016!
        GaugeLinearScale1.MinPin.EndOffset = 0.028!
        GaugeLinearScale1.MinPin.Name = "MinPin"
        GaugeLinearScale1.MinPin.Visible = False
        GaugeLinearScale1.Name = "Scale1"
        GaugeLinearScale1.Orientation = System.Windows.Forms.Orientation.Vertical
        GaugePointer1.BulbSize = 0.265!
        GaugePointer1.BulbStyle = CType(1, DevComponents.Instrumentation.BulbStyle)
        GaugePointer1.CapFillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer1.CapFillColor.BorderWidth = 1
        GaugePointer1.CapFillColor.Color1 = System.Drawing.Color.Black
        GaugePointer1.CapFillColor.Color2 = System.Drawing.Color.Black
        GaugePointer1.CapStyle = CType(1, DevComponents.Instrumentation.NeedlePointerCapStyle)
        GaugePointer1.DampeningSweepTime = 2.0R
        GaugePointer1.FillColor.BorderColor = System.Drawing.Color.Black
        GaugePointer1.FillColor.BorderWidth = 1
        GaugePointer1.FillColor.Color1 = System.Drawing.Color.White
        GaugePointer1.FillColor.Color2 = System.Drawing.Color.LightGray
        GaugePointer1.FillColor.GradientFillType = CType(2, DevComponents.Instrumentation.GradientFillType)
        GaugePointer1.Length = 0.3!
        GaugePointer1.MarkerStyle = CType(0, DevComponents.Instrumentation.GaugeMarkerStyle)
        GaugePointer1.Name = "Pointer1"
        GaugePointer1.NeedleStyle = CType(0, DevComponents.Instrumentation.NeedlePointerStyle)
        GaugePointer1.Placement = DevComponents.Instrumentation.DisplayPlacement.Far
        GaugePointer1.ScaleOffset = -0.347!
        GaugePointer1.ThermoBackColor.BorderColor = System.Drawing.Color.Black
        GaugePointer1.ThermoBackColor.BorderWidth = 1
        GaugePointer1.ThermoBackColor.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        GaugePointer1.Value = 0.0R
        GaugePointer1.Width = 0.3!
        GaugeLinearScale1.Pointers.AddRange(New DevComponents.Instrumentation.GaugePointer() {GaugePointer1})
        GaugeSection1.EndValue = 33.0R
        GaugeSection1.FillColor.Color1 = System.Drawing.Color.Firebrick
        GaugeSection1.FillColor.Color2 = System.Drawing.Color.Firebrick
        GaugeSection1.Name = "Section1"
        GaugeSection1.StartValue = 0.0R
        GaugeSection2.EndValue = 66.0R
        GaugeSection2.FillColor.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GaugeSection2.FillColor.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        GaugeSection2.Name = "Section2"
        GaugeSection2.StartValue = 33.0R
        GaugeSection3.EndValue = 100.0R
        GaugeSection3.FillColor.Color1 = System.Drawing.Color.YellowGreen
        GaugeSection3.FillColor.Color2 = System.Drawing.Color.YellowGreen
        GaugeSection3.Name = "Section3"
        GaugeSection3.StartValue = 66.0R
        GaugeLinearScale1.Sections.AddRange(New DevComponents.Instrumentation.GaugeSection() {GaugeSection1, GaugeSection2, GaugeSection3})
        GaugeLinearScale1.Size = New System.Drawing.SizeF(0.6!, 0.8!)
        GaugeLinearScale1.Width = 0.4!
        Me.statusPointer.LinearScales.AddRange(New DevComponents.Instrumentation.GaugeLinearScale() {GaugeLinearScale1})
        Me.statusPointer.Location = New System.Drawing.Point(7, 6)
        Me.statusPointer.Name = "statusPointer"
        Me.statusPointer.Size = New System.Drawing.Size(127, 376)
        Me.statusPointer.TabIndex = 339
        'ButtonX2
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX2.FocusCuesEnabled = False
        Me.ButtonX2.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonX2.Location = New System.Drawing.Point(142, 157)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(538, 68)
        Me.ButtonX2.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX2.TabIndex = 337
        Me.ButtonX2.Text = "Start SSD optimization wizard"
        Me.ButtonX2.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'PanelEx3
        Me.PanelEx3.ColorSchemeStyle = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.PanelEx3.Controls.Add(Me.Label2)
        Me.PanelEx3.Controls.Add(Me.lblEdition)
        Me.PanelEx3.Controls.Add(Me.lblAHCI)
        Me.PanelEx3.Controls.Add(Me.lnkBuy)
        Me.PanelEx3.Controls.Add(Me.Label3)
        Me.PanelEx3.Controls.Add(Me.linkDownload)
        Me.PanelEx3.Controls.Add(Me.lblSerialNumber)
        Me.PanelEx3.Controls.Add(Me.lblRegisteredUser)
        Me.PanelEx3.Controls.Add(Me.lblUpdateAvailable)
        Me.PanelEx3.Controls.Add(Me.lblVersionInfo_1)
        Me.PanelEx3.Controls.Add(Me.lblVersion)
        Me.PanelEx3.Controls.Add(Me.lblRegName_1)
        Me.PanelEx3.Controls.Add(Me.linkCheckUpdate)
        Me.PanelEx3.Controls.Add(Me.lblSerial_1)
        Me.PanelEx3.Controls.Add(Me.lblSerial_2)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Location = New System.Drawing.Point(141, 237)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Size = New System.Drawing.Size(539, 148)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.Border = CType(1, DevComponents.DotNetBar.eBorderType)
        Me.PanelEx3.Style.BorderColor.Alpha = CType(200, Byte)
        Me.PanelEx3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelEx3.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx3.Style.CornerDiameter = 5
        Me.PanelEx3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.PanelEx3.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 333
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.Label2, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(293, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 15)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Edition:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblEdition
        Me.lblEdition.AutoSize = True
        Me.lblEdition.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblEdition, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblEdition.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEdition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblEdition.Location = New System.Drawing.Point(378, 8)
        Me.lblEdition.Name = "lblEdition"
        Me.lblEdition.Size = New System.Drawing.Size(111, 13)
        Me.lblEdition.TabIndex = 59
        Me.lblEdition.Text = "Windows 10 Edition"
        Me.lblEdition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lnkBuy
        Me.lnkBuy.AutoSize = True
        Me.lnkBuy.BackColor = System.Drawing.Color.White
        Me.lnkBuy.DisabledLinkColor = System.Drawing.Color.LightGray
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lnkBuy, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lnkBuy.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBuy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lnkBuy.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.lnkBuy.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lnkBuy.Location = New System.Drawing.Point(378, 95)
        Me.lnkBuy.Name = "lnkBuy"
        Me.lnkBuy.Size = New System.Drawing.Size(151, 13)
        Me.lnkBuy.TabIndex = 58
        Me.lnkBuy.TabStop = True
        Me.lnkBuy.Text = "Upgrade to licensed version"
        Me.lnkBuy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lnkBuy.Visible = False
        'Label3
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.Label3, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 15)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Latest available version:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'linkDownload
        Me.linkDownload.AutoSize = True
        Me.linkDownload.BackColor = System.Drawing.Color.White
        Me.linkDownload.DisabledLinkColor = System.Drawing.Color.LightGray
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.linkDownload, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.linkDownload.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkDownload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.linkDownload.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.linkDownload.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linkDownload.Location = New System.Drawing.Point(378, 70)
        Me.linkDownload.Name = "linkDownload"
        Me.linkDownload.Size = New System.Drawing.Size(132, 13)
        Me.linkDownload.TabIndex = 56
        Me.linkDownload.TabStop = True
        Me.linkDownload.Text = "Download latest version"
        Me.linkDownload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.linkDownload.Visible = False
        'lblSerialNumber
        Me.lblSerialNumber.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblSerialNumber, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblSerialNumber.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialNumber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblSerialNumber.Location = New System.Drawing.Point(219, 118)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(309, 15)
        Me.lblSerialNumber.TabIndex = 55
        Me.lblSerialNumber.Text = "Serial number"
        Me.lblSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblRegisteredUser
        Me.lblRegisteredUser.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblRegisteredUser, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblRegisteredUser.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegisteredUser.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblRegisteredUser.Location = New System.Drawing.Point(219, 94)
        Me.lblRegisteredUser.Name = "lblRegisteredUser"
        Me.lblRegisteredUser.Size = New System.Drawing.Size(309, 15)
        Me.lblRegisteredUser.TabIndex = 54
        Me.lblRegisteredUser.Text = "Registered user"
        Me.lblRegisteredUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblUpdateAvailable
        Me.lblUpdateAvailable.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblUpdateAvailable, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblUpdateAvailable.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateAvailable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblUpdateAvailable.Location = New System.Drawing.Point(219, 70)
        Me.lblUpdateAvailable.Name = "lblUpdateAvailable"
        Me.lblUpdateAvailable.Size = New System.Drawing.Size(140, 15)
        Me.lblUpdateAvailable.TabIndex = 53
        Me.lblUpdateAvailable.Text = "?"
        Me.lblUpdateAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblVersionInfo_1
        Me.lblVersionInfo_1.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblVersionInfo_1, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblVersionInfo_1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersionInfo_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblVersionInfo_1.Location = New System.Drawing.Point(9, 6)
        Me.lblVersionInfo_1.Name = "lblVersionInfo_1"
        Me.lblVersionInfo_1.Size = New System.Drawing.Size(199, 15)
        Me.lblVersionInfo_1.TabIndex = 17
        Me.lblVersionInfo_1.Text = "Tweak-SSD Version:"
        Me.lblVersionInfo_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblVersion
        Me.lblVersion.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblVersion, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblVersion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblVersion.Location = New System.Drawing.Point(219, 6)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(57, 15)
        Me.lblVersion.TabIndex = 23
        Me.lblVersion.Text = "v2.0.0"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblRegName_1
        Me.lblRegName_1.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblRegName_1, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblRegName_1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegName_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblRegName_1.Location = New System.Drawing.Point(15, 94)
        Me.lblRegName_1.Name = "lblRegName_1"
        Me.lblRegName_1.Size = New System.Drawing.Size(193, 15)
        Me.lblRegName_1.TabIndex = 24
        Me.lblRegName_1.Text = "Registered user:"
        Me.lblRegName_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'linkCheckUpdate
        Me.linkCheckUpdate.AutoSize = True
        Me.linkCheckUpdate.BackColor = System.Drawing.Color.White
        Me.linkCheckUpdate.DisabledLinkColor = System.Drawing.Color.LightGray
        Me.linkCheckUpdate.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkCheckUpdate.ForeColor = System.Drawing.Color.Black
        Me.linkCheckUpdate.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.linkCheckUpdate.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linkCheckUpdate.Location = New System.Drawing.Point(378, 70)
        Me.linkCheckUpdate.Name = "linkCheckUpdate"
        Me.linkCheckUpdate.Size = New System.Drawing.Size(96, 13)
        Me.linkCheckUpdate.TabIndex = 42
        Me.linkCheckUpdate.TabStop = True
        Me.linkCheckUpdate.Text = "Check for update"
        Me.linkCheckUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblSerial_1
        Me.lblSerial_1.BackColor = System.Drawing.Color.White
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblSerial_1, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblSerial_1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerial_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblSerial_1.Location = New System.Drawing.Point(15, 118)
        Me.lblSerial_1.Name = "lblSerial_1"
        Me.lblSerial_1.Size = New System.Drawing.Size(193, 15)
        Me.lblSerial_1.TabIndex = 43
        Me.lblSerial_1.Text = "Serial number:"
        Me.lblSerial_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lblSerial_2
        Me.lblSerial_2.BackColor = System.Drawing.Color.White
        Me.lblSerial_2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblSerial_2.ForeColor = System.Drawing.Color.Black
        Me.lblSerial_2.Location = New System.Drawing.Point(243, 151)
        Me.lblSerial_2.Name = "lblSerial_2"
        Me.lblSerial_2.Size = New System.Drawing.Size(285, 15)
        Me.lblSerial_2.TabIndex = 44
        'objStyleManager
        Me.objStyleManager.ManagerStyle = CType(9, DevComponents.DotNetBar.eStyle)
        Me.objStyleManager.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(0, Byte), Integer)))
        'chkAllUsers
        Me.chkAllUsers.AutoSize = True
        Me.chkAllUsers.BackColor = System.Drawing.Color.White
        Me.chkAllUsers.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.chkAllUsers.Location = New System.Drawing.Point(192, 3)
        Me.chkAllUsers.Name = "chkAllUsers"
        Me.chkAllUsers.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAllUsers.Size = New System.Drawing.Size(114, 17)
        Me.chkAllUsers.TabIndex = 6
        Me.chkAllUsers.Text = "Apply to all users"
        Me.chkAllUsers.UseVisualStyleBackColor = False
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.CheckBox1.Location = New System.Drawing.Point(192, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox1.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox1.TabIndex = 6
        Me.CheckBox1.Text = "Apply to all users"
        Me.CheckBox1.UseVisualStyleBackColor = False
        'btnSwitch_Status
        Me.btnSwitch_Status.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSwitch_Status.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSwitch_Status.FocusCuesEnabled = False
        Me.btnSwitch_Status.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitch_Status.Image = CType(resources.GetObject("btnSwitch_Status.Image"), System.Drawing.Image)
        Me.btnSwitch_Status.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSwitch_Status.Location = New System.Drawing.Point(6, 3)
        Me.btnSwitch_Status.Name = "btnSwitch_Status"
        Me.btnSwitch_Status.Size = New System.Drawing.Size(173, 62)
        Me.btnSwitch_Status.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnSwitch_Status.TabIndex = 302
        Me.btnSwitch_Status.Text = "SSD System Status"
        'btnSwitch_Optimization
        Me.btnSwitch_Optimization.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSwitch_Optimization.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSwitch_Optimization.FocusCuesEnabled = False
        Me.btnSwitch_Optimization.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitch_Optimization.Image = CType(resources.GetObject("btnSwitch_Optimization.Image"), System.Drawing.Image)
        Me.btnSwitch_Optimization.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSwitch_Optimization.Location = New System.Drawing.Point(185, 3)
        Me.btnSwitch_Optimization.Name = "btnSwitch_Optimization"
        Me.btnSwitch_Optimization.Size = New System.Drawing.Size(173, 62)
        Me.btnSwitch_Optimization.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnSwitch_Optimization.TabIndex = 303
        Me.btnSwitch_Optimization.Text = "SSD System Optimization"
        'btnSwitch_Trim
        Me.btnSwitch_Trim.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSwitch_Trim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSwitch_Trim.FocusCuesEnabled = False
        Me.btnSwitch_Trim.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitch_Trim.Image = CType(resources.GetObject("btnSwitch_Trim.Image"), System.Drawing.Image)
        Me.btnSwitch_Trim.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSwitch_Trim.Location = New System.Drawing.Point(364, 3)
        Me.btnSwitch_Trim.Name = "btnSwitch_Trim"
        Me.btnSwitch_Trim.Size = New System.Drawing.Size(173, 62)
        Me.btnSwitch_Trim.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnSwitch_Trim.TabIndex = 304
        Me.btnSwitch_Trim.Text = "SSD TRIM Optimization"
        'btnSwitch_Other
        Me.btnSwitch_Other.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSwitch_Other.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSwitch_Other.FocusCuesEnabled = False
        Me.btnSwitch_Other.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitch_Other.Image = CType(resources.GetObject("btnSwitch_Other.Image"), System.Drawing.Image)
        Me.btnSwitch_Other.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSwitch_Other.Location = New System.Drawing.Point(543, 3)
        Me.btnSwitch_Other.Name = "btnSwitch_Other"
        Me.btnSwitch_Other.Size = New System.Drawing.Size(176, 62)
        Me.btnSwitch_Other.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnSwitch_Other.TabIndex = 305
        Me.btnSwitch_Other.Text = "Other tweaks"
        'TableLayoutPanel3
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnSwitch_Status, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSwitch_Other, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSwitch_Optimization, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSwitch_Trim, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1, 31)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 6)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(725, 71)
        Me.TableLayoutPanel3.TabIndex = 306
        'objPageSlider
        Me.objPageSlider.BackColor = System.Drawing.Color.White
        Me.objPageSlider.Controls.Add(Me.PageSliderPage9)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage1)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage2)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage3)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage4)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage5)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage6)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage7)
        Me.objPageSlider.Controls.Add(Me.PageSliderPage8)
        Me.objPageSlider.Dock = System.Windows.Forms.DockStyle.Fill
        Me.objPageSlider.ForeColor = System.Drawing.Color.Black
        Me.objPageSlider.Location = New System.Drawing.Point(1, 102)
        Me.objPageSlider.Name = "objPageSlider"
        Me.objPageSlider.NextPageVisibleMargin = 5
        Me.objPageSlider.PageSpacing = 8
        Me.objPageSlider.SelectedPage = Me.PageSliderPage9
        Me.objPageSlider.Size = New System.Drawing.Size(725, 412)
        Me.objPageSlider.TabIndex = 307
        Me.objPageSlider.Text = "PageSlider1"
        'PageSliderPage9
        Me.PageSliderPage9.BackColor = System.Drawing.Color.White
        Me.PageSliderPage9.Controls.Add(Me.panelStart)
        Me.PageSliderPage9.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage9.Location = New System.Drawing.Point(4, 8)
        Me.PageSliderPage9.Name = "PageSliderPage9"
        Me.PageSliderPage9.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage9.TabIndex = 11
        'PageSliderPage1
        Me.PageSliderPage1.BackColor = System.Drawing.Color.White
        Me.PageSliderPage1.Controls.Add(Me.picCortana)
        Me.PageSliderPage1.Controls.Add(Me.lblCortana)
        Me.PageSliderPage1.Controls.Add(Me.PictureBox5)
        Me.PageSliderPage1.Controls.Add(Me.PictureBox4)
        Me.PageSliderPage1.Controls.Add(Me.ButtonX6)
        Me.PageSliderPage1.Controls.Add(Me.btnBuy_1)
        Me.PageSliderPage1.Controls.Add(Me.btnBestSettings_1)
        Me.PageSliderPage1.Controls.Add(Me.LabelX20)
        Me.PageSliderPage1.Controls.Add(Me.lblIndexing_Head)
        Me.PageSliderPage1.Controls.Add(Me.lblPrefetch_Head)
        Me.PageSliderPage1.Controls.Add(Me.comboPrefetch)
        Me.PageSliderPage1.Controls.Add(Me.lblIndexing_Sub)
        Me.PageSliderPage1.Controls.Add(Me.switchIndexService)
        Me.PageSliderPage1.Controls.Add(Me.txt_desc_Prefetch)
        Me.PageSliderPage1.Controls.Add(Me.switchPrefetch)
        Me.PageSliderPage1.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage1.Location = New System.Drawing.Point(716, 8)
        Me.PageSliderPage1.Name = "PageSliderPage1"
        Me.PageSliderPage1.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage1.TabIndex = 3
        'picCortana
        Me.picCortana.BackColor = System.Drawing.Color.White
        Me.picCortana.ForeColor = System.Drawing.Color.Black
        Me.picCortana.Image = CType(resources.GetObject("picCortana.Image"), System.Drawing.Image)
        Me.picCortana.Location = New System.Drawing.Point(17, 278)
        Me.picCortana.Name = "picCortana"
        Me.picCortana.Size = New System.Drawing.Size(16, 16)
        Me.picCortana.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCortana.TabIndex = 29
        Me.picCortana.TabStop = False
        Me.picCortana.Visible = False
        'lblCortana
        Me.lblCortana.BackColor = System.Drawing.Color.White
        Me.lblCortana.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblCortana, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblCortana.ForeColor = System.Drawing.Color.Maroon
        Me.lblCortana.Location = New System.Drawing.Point(39, 276)
        Me.lblCortana.Name = "lblCortana"
        Me.lblCortana.Size = New System.Drawing.Size(642, 34)
        Me.lblCortana.TabIndex = 28
        Me.lblCortana.Text = "If you use Cortana, you want to consider leaving the Indexing Service 'ON' - othe" & _
    "rwise Cortana might not be able to find files"
        Me.lblCortana.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lblCortana.Visible = False
        Me.lblCortana.WordWrap = True
        'PictureBox5
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.ForeColor = System.Drawing.Color.Black
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(15, 159)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 27
        Me.PictureBox5.TabStop = False
        'PictureBox4
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.ForeColor = System.Drawing.Color.Black
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 26
        Me.PictureBox4.TabStop = False
        'ButtonX6
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.FocusCuesEnabled = False
        Me.ButtonX6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX6.Image = CType(resources.GetObject("ButtonX6.Image"), System.Drawing.Image)
        Me.ButtonX6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX6.Location = New System.Drawing.Point(554, 334)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(127, 46)
        Me.ButtonX6.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX6.TabIndex = 25
        Me.ButtonX6.Text = "Next"
        Me.ButtonX6.TextColor = System.Drawing.Color.White
        'btnBuy_1
        Me.btnBuy_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_1.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBuy_1.FocusCuesEnabled = False
        Me.btnBuy_1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_1.Image = CType(resources.GetObject("btnBuy_1.Image"), System.Drawing.Image)
        Me.btnBuy_1.ImageTextSpacing = 10
        Me.btnBuy_1.Location = New System.Drawing.Point(206, 334)
        Me.btnBuy_1.Name = "btnBuy_1"
        Me.btnBuy_1.Size = New System.Drawing.Size(273, 46)
        Me.btnBuy_1.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_1.TabIndex = 24
        Me.btnBuy_1.Text = "Buy licensed version"
        Me.btnBuy_1.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnBestSettings_1
        Me.btnBestSettings_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBestSettings_1.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBestSettings_1.FocusCuesEnabled = False
        Me.btnBestSettings_1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSettings_1.Image = CType(resources.GetObject("btnBestSettings_1.Image"), System.Drawing.Image)
        Me.btnBestSettings_1.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnBestSettings_1.Location = New System.Drawing.Point(15, 334)
        Me.btnBestSettings_1.Name = "btnBestSettings_1"
        Me.btnBestSettings_1.Size = New System.Drawing.Size(185, 46)
        Me.btnBestSettings_1.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBestSettings_1.TabIndex = 23
        Me.btnBestSettings_1.Text = "Suggest setting(s)"
        Me.btnBestSettings_1.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'LabelX20
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.LabelX20, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.LabelX20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.LabelX20.Location = New System.Drawing.Point(14, 126)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(660, 23)
        Me.LabelX20.TabIndex = 22
        Me.LabelX20.Text = "<b>Note:</b> this does not apply to Windows 8 or better, where Superfetching and " & _
    "Prefetching can remain enabled when using a SSD."
        Me.LabelX20.WordWrap = True
        'lblIndexing_Head
        Me.lblIndexing_Head.BackColor = System.Drawing.Color.Transparent
        Me.lblIndexing_Head.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblIndexing_Head, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblIndexing_Head.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndexing_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblIndexing_Head.Location = New System.Drawing.Point(61, 150)
        Me.lblIndexing_Head.Name = "lblIndexing_Head"
        Me.lblIndexing_Head.Size = New System.Drawing.Size(536, 39)
        Me.lblIndexing_Head.TabIndex = 19
        Me.lblIndexing_Head.Text = "Windows Indexing Service"
        'lblPrefetch_Head
        Me.lblPrefetch_Head.BackColor = System.Drawing.Color.Transparent
        Me.lblPrefetch_Head.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblPrefetch_Head, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblPrefetch_Head.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrefetch_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblPrefetch_Head.Location = New System.Drawing.Point(61, 15)
        Me.lblPrefetch_Head.Name = "lblPrefetch_Head"
        Me.lblPrefetch_Head.Size = New System.Drawing.Size(536, 45)
        Me.lblPrefetch_Head.TabIndex = 16
        Me.lblPrefetch_Head.Text = "Windows Prefetcher + Superfetch"
        'comboPrefetch
        Me.comboPrefetch.DisplayMember = "Text"
        Me.comboPrefetch.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.comboPrefetch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPrefetch.FocusCuesEnabled = False
        Me.comboPrefetch.ForeColor = System.Drawing.Color.Black
        Me.comboPrefetch.FormattingEnabled = True
        Me.comboPrefetch.ItemHeight = 17
        Me.comboPrefetch.Location = New System.Drawing.Point(479, 66)
        Me.comboPrefetch.Name = "comboPrefetch"
        Me.comboPrefetch.Size = New System.Drawing.Size(202, 23)
        Me.comboPrefetch.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.comboPrefetch.TabIndex = 21
        Me.comboPrefetch.Visible = False
        'lblIndexing_Sub
        Me.lblIndexing_Sub.BackColor = System.Drawing.Color.Transparent
        Me.lblIndexing_Sub.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.lblIndexing_Sub, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.lblIndexing_Sub.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lblIndexing_Sub.Location = New System.Drawing.Point(15, 194)
        Me.lblIndexing_Sub.Name = "lblIndexing_Sub"
        Me.lblIndexing_Sub.Size = New System.Drawing.Size(659, 64)
        Me.lblIndexing_Sub.TabIndex = 20
        Me.lblIndexing_Sub.Text = resources.GetString("lblIndexing_Sub.Text")
        Me.lblIndexing_Sub.WordWrap = True
        'switchIndexService
        Me.switchIndexService.BackColor = System.Drawing.Color.White
        Me.switchIndexService.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.switchIndexService.FocusCuesEnabled = False
        Me.switchIndexService.ForeColor = System.Drawing.Color.Black
        Me.switchIndexService.Location = New System.Drawing.Point(615, 159)
        Me.switchIndexService.Name = "switchIndexService"
        Me.switchIndexService.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchIndexService.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchIndexService.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchIndexService.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchIndexService.Size = New System.Drawing.Size(66, 22)
        Me.switchIndexService.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchIndexService.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchIndexService.TabIndex = 18
        'txt_desc_Prefetch
        Me.txt_desc_Prefetch.BackColor = System.Drawing.Color.Transparent
        Me.txt_desc_Prefetch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.txt_desc_Prefetch, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.txt_desc_Prefetch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.txt_desc_Prefetch.Location = New System.Drawing.Point(15, 62)
        Me.txt_desc_Prefetch.Name = "txt_desc_Prefetch"
        Me.txt_desc_Prefetch.Size = New System.Drawing.Size(659, 64)
        Me.txt_desc_Prefetch.TabIndex = 17
        Me.txt_desc_Prefetch.Text = resources.GetString("txt_desc_Prefetch.Text")
        Me.txt_desc_Prefetch.WordWrap = True
        'switchPrefetch
        Me.switchPrefetch.BackColor = System.Drawing.Color.White
        Me.switchPrefetch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me.switchPrefetch, CType(5, DevComponents.DotNetBar.eAmbientSettings))
        Me.switchPrefetch.FocusCuesEnabled = False
        Me.switchPrefetch.ForeColor = System.Drawing.Color.Black
        Me.switchPrefetch.Location = New System.Drawing.Point(615, 30)
        Me.switchPrefetch.Name = "switchPrefetch"
        Me.switchPrefetch.OffBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchPrefetch.OffTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchPrefetch.OnBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.switchPrefetch.OnTextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.switchPrefetch.Size = New System.Drawing.Size(66, 22)
        Me.switchPrefetch.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.switchPrefetch.SwitchBackColor = System.Drawing.SystemColors.ButtonFace
        Me.switchPrefetch.TabIndex = 15
        'PageSliderPage2
        Me.PageSliderPage2.BackColor = System.Drawing.Color.White
        Me.PageSliderPage2.Controls.Add(Me.PictureBox7)
        Me.PageSliderPage2.Controls.Add(Me.PictureBox6)
        Me.PageSliderPage2.Controls.Add(Me.ButtonX7)
        Me.PageSliderPage2.Controls.Add(Me.btnBuy_3)
        Me.PageSliderPage2.Controls.Add(Me.btnBestSettings_2)
        Me.PageSliderPage2.Controls.Add(Me.LabelX9)
        Me.PageSliderPage2.Controls.Add(Me.LabelX7)
        Me.PageSliderPage2.Controls.Add(Me.LabelX1)
        Me.PageSliderPage2.Controls.Add(Me.switchSystemFilesInMemory)
        Me.PageSliderPage2.Controls.Add(Me.switchLargeSystemCache)
        Me.PageSliderPage2.Controls.Add(Me.LabelX8)
        Me.PageSliderPage2.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage2.Location = New System.Drawing.Point(1428, 8)
        Me.PageSliderPage2.Name = "PageSliderPage2"
        Me.PageSliderPage2.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage2.TabIndex = 4
        'PictureBox7
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.ForeColor = System.Drawing.Color.Black
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(15, 128)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 32
        Me.PictureBox7.TabStop = False
        'PictureBox6
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.ForeColor = System.Drawing.Color.Black
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 31
        Me.PictureBox6.TabStop = False
        'ButtonX7
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.FocusCuesEnabled = False
        Me.ButtonX7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX7.Image = CType(resources.GetObject("ButtonX7.Image"), System.Drawing.Image)
        Me.ButtonX7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX7.Location = New System.Drawing.Point(554, 334)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(127, 46)
        Me.ButtonX7.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX7.TabIndex = 30
        Me.ButtonX7.Text = "Next"
        Me.ButtonX7.TextColor = System.Drawing.Color.White
        'btnBuy_3
        Me.btnBuy_3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_3.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBuy_3.FocusCuesEnabled = False
        Me.btnBuy_3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_3.Image = CType(resources.GetObject("btnBuy_3.Image"), System.Drawing.Image)
        Me.btnBuy_3.ImageTextSpacing = 10
        Me.btnBuy_3.Location = New System.Drawing.Point(206, 334)
        Me.btnBuy_3.Name = "btnBuy_3"
        Me.btnBuy_3.Size = New System.Drawing.Size(273, 46)
        Me.btnBuy_3.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_3.TabIndex = 29
        Me.btnBuy_3.Text = "Buy licensed version"
        Me.btnBuy_3.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnBestSettings_2
        Me.btnBestSettings_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBestSettings_2.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBestSettings_2.FocusCuesEnabled = False
        Me.btnBestSettings_2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSettings_2.Image = CType(resources.GetObject("btnBestSettings_2.Image"), System.Drawing.Image)
        Me.btnBestSettings_2.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnBestSettings_2.Location = New System.Drawing.Point(15, 334)
        Me.btnBestSettings_2.Name = "btnBestSettings_2"
        Me.btnBestSettings_2.Size = New System.Drawing.Size(185, 46)
        Me.btnBestSettings_2.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBestSettings_2.TabIndex = 28
        Me.btnBestSettings_2.Text = "Suggest setting(s)"
        Me.btnBestSettings_2.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'PageSliderPage3
        Me.PageSliderPage3.BackColor = System.Drawing.Color.White
        Me.PageSliderPage3.Controls.Add(Me.PictureBox9)
        Me.PageSliderPage3.Controls.Add(Me.PictureBox8)
        Me.PageSliderPage3.Controls.Add(Me.ButtonX10)
        Me.PageSliderPage3.Controls.Add(Me.btnBuy_4)
        Me.PageSliderPage3.Controls.Add(Me.btnBestSettings_3)
        Me.PageSliderPage3.Controls.Add(Me.LabelX30)
        Me.PageSliderPage3.Controls.Add(Me.LabelX11)
        Me.PageSliderPage3.Controls.Add(Me.LabelX10)
        Me.PageSliderPage3.Controls.Add(Me.switchHibernate)
        Me.PageSliderPage3.Controls.Add(Me.LabelX12)
        Me.PageSliderPage3.Controls.Add(Me.switchNTFTMemoryUsage)
        Me.PageSliderPage3.Controls.Add(Me.LabelX31)
        Me.PageSliderPage3.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage3.Location = New System.Drawing.Point(2140, 8)
        Me.PageSliderPage3.Name = "PageSliderPage3"
        Me.PageSliderPage3.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage3.TabIndex = 5
        'PictureBox9
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.ForeColor = System.Drawing.Color.Black
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(15, 171)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 30
        Me.PictureBox9.TabStop = False
        'PictureBox8
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.ForeColor = System.Drawing.Color.Black
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 29
        Me.PictureBox8.TabStop = False
        'ButtonX10
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.FocusCuesEnabled = False
        Me.ButtonX10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX10.Image = CType(resources.GetObject("ButtonX10.Image"), System.Drawing.Image)
        Me.ButtonX10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX10.Location = New System.Drawing.Point(554, 334)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(127, 46)
        Me.ButtonX10.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX10.TabIndex = 28
        Me.ButtonX10.Text = "Next"
        Me.ButtonX10.TextColor = System.Drawing.Color.White
        'btnBuy_4
        Me.btnBuy_4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_4.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBuy_4.FocusCuesEnabled = False
        Me.btnBuy_4.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_4.Image = CType(resources.GetObject("btnBuy_4.Image"), System.Drawing.Image)
        Me.btnBuy_4.ImageTextSpacing = 10
        Me.btnBuy_4.Location = New System.Drawing.Point(206, 334)
        Me.btnBuy_4.Name = "btnBuy_4"
        Me.btnBuy_4.Size = New System.Drawing.Size(273, 46)
        Me.btnBuy_4.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_4.TabIndex = 27
        Me.btnBuy_4.Text = "Buy licensed version"
        Me.btnBuy_4.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnBestSettings_3
        Me.btnBestSettings_3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBestSettings_3.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBestSettings_3.FocusCuesEnabled = False
        Me.btnBestSettings_3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSettings_3.Image = CType(resources.GetObject("btnBestSettings_3.Image"), System.Drawing.Image)
        Me.btnBestSettings_3.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnBestSettings_3.Location = New System.Drawing.Point(15, 334)
        Me.btnBestSettings_3.Name = "btnBestSettings_3"
        Me.btnBestSettings_3.Size = New System.Drawing.Size(185, 46)
        Me.btnBestSettings_3.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBestSettings_3.TabIndex = 26
        Me.btnBestSettings_3.Text = "Suggest setting(s)"
        Me.btnBestSettings_3.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'PageSliderPage4
        Me.PageSliderPage4.BackColor = System.Drawing.Color.White
        Me.PageSliderPage4.Controls.Add(Me.PictureBox11)
        Me.PageSliderPage4.Controls.Add(Me.PictureBox10)
        Me.PageSliderPage4.Controls.Add(Me.ButtonX13)
        Me.PageSliderPage4.Controls.Add(Me.btnBuy_5)
        Me.PageSliderPage4.Controls.Add(Me.btnBestSettings_4)
        Me.PageSliderPage4.Controls.Add(Me.LabelX22)
        Me.PageSliderPage4.Controls.Add(Me.LabelX15)
        Me.PageSliderPage4.Controls.Add(Me.switchDateStamp)
        Me.PageSliderPage4.Controls.Add(Me.switchBootDefrag)
        Me.PageSliderPage4.Controls.Add(Me.LabelX14)
        Me.PageSliderPage4.Controls.Add(Me.LabelX21)
        Me.PageSliderPage4.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage4.Location = New System.Drawing.Point(2852, 8)
        Me.PageSliderPage4.Name = "PageSliderPage4"
        Me.PageSliderPage4.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage4.TabIndex = 6
        'PictureBox11
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.ForeColor = System.Drawing.Color.Black
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(15, 129)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 31
        Me.PictureBox11.TabStop = False
        'PictureBox10
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.ForeColor = System.Drawing.Color.Black
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 30
        Me.PictureBox10.TabStop = False
        'ButtonX13
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.FocusCuesEnabled = False
        Me.ButtonX13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX13.Image = CType(resources.GetObject("ButtonX13.Image"), System.Drawing.Image)
        Me.ButtonX13.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX13.Location = New System.Drawing.Point(554, 334)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(127, 46)
        Me.ButtonX13.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX13.TabIndex = 29
        Me.ButtonX13.Text = "Next"
        Me.ButtonX13.TextColor = System.Drawing.Color.White
        'btnBuy_5
        Me.btnBuy_5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_5.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBuy_5.FocusCuesEnabled = False
        Me.btnBuy_5.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_5.Image = CType(resources.GetObject("btnBuy_5.Image"), System.Drawing.Image)
        Me.btnBuy_5.ImageTextSpacing = 10
        Me.btnBuy_5.Location = New System.Drawing.Point(206, 334)
        Me.btnBuy_5.Name = "btnBuy_5"
        Me.btnBuy_5.Size = New System.Drawing.Size(273, 46)
        Me.btnBuy_5.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_5.TabIndex = 28
        Me.btnBuy_5.Text = "Buy licensed version"
        Me.btnBuy_5.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnBestSettings_4
        Me.btnBestSettings_4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBestSettings_4.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBestSettings_4.FocusCuesEnabled = False
        Me.btnBestSettings_4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSettings_4.Image = CType(resources.GetObject("btnBestSettings_4.Image"), System.Drawing.Image)
        Me.btnBestSettings_4.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnBestSettings_4.Location = New System.Drawing.Point(15, 334)
        Me.btnBestSettings_4.Name = "btnBestSettings_4"
        Me.btnBestSettings_4.Size = New System.Drawing.Size(185, 46)
        Me.btnBestSettings_4.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBestSettings_4.TabIndex = 27
        Me.btnBestSettings_4.Text = "Suggest setting(s)"
        Me.btnBestSettings_4.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'PageSliderPage5
        Me.PageSliderPage5.BackColor = System.Drawing.Color.White
        Me.PageSliderPage5.Controls.Add(Me.PictureBox13)
        Me.PageSliderPage5.Controls.Add(Me.PictureBox12)
        Me.PageSliderPage5.Controls.Add(Me.ButtonX16)
        Me.PageSliderPage5.Controls.Add(Me.btnBuy_6)
        Me.PageSliderPage5.Controls.Add(Me.btnBestSettings_5)
        Me.PageSliderPage5.Controls.Add(Me.LabelX19)
        Me.PageSliderPage5.Controls.Add(Me.LabelX17)
        Me.PageSliderPage5.Controls.Add(Me.switchPageFile)
        Me.PageSliderPage5.Controls.Add(Me.LabelX18)
        Me.PageSliderPage5.Controls.Add(Me.LabelX16)
        Me.PageSliderPage5.Controls.Add(Me.switchClearPageFile)
        Me.PageSliderPage5.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage5.Location = New System.Drawing.Point(3564, 8)
        Me.PageSliderPage5.Name = "PageSliderPage5"
        Me.PageSliderPage5.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage5.TabIndex = 7
        'PictureBox13
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.ForeColor = System.Drawing.Color.Black
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(15, 129)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 30
        Me.PictureBox13.TabStop = False
        'PictureBox12
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.ForeColor = System.Drawing.Color.Black
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 29
        Me.PictureBox12.TabStop = False
        'ButtonX16
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.FocusCuesEnabled = False
        Me.ButtonX16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX16.Image = CType(resources.GetObject("ButtonX16.Image"), System.Drawing.Image)
        Me.ButtonX16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX16.Location = New System.Drawing.Point(554, 334)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(127, 46)
        Me.ButtonX16.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX16.TabIndex = 28
        Me.ButtonX16.Text = "Next"
        Me.ButtonX16.TextColor = System.Drawing.Color.White
        'btnBuy_6
        Me.btnBuy_6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_6.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBuy_6.FocusCuesEnabled = False
        Me.btnBuy_6.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_6.Image = CType(resources.GetObject("btnBuy_6.Image"), System.Drawing.Image)
        Me.btnBuy_6.ImageTextSpacing = 10
        Me.btnBuy_6.Location = New System.Drawing.Point(206, 334)
        Me.btnBuy_6.Name = "btnBuy_6"
        Me.btnBuy_6.Size = New System.Drawing.Size(273, 46)
        Me.btnBuy_6.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_6.TabIndex = 27
        Me.btnBuy_6.Text = "Buy licensed version"
        Me.btnBuy_6.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnBestSettings_5
        Me.btnBestSettings_5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBestSettings_5.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBestSettings_5.FocusCuesEnabled = False
        Me.btnBestSettings_5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSettings_5.Image = CType(resources.GetObject("btnBestSettings_5.Image"), System.Drawing.Image)
        Me.btnBestSettings_5.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnBestSettings_5.Location = New System.Drawing.Point(15, 334)
        Me.btnBestSettings_5.Name = "btnBestSettings_5"
        Me.btnBestSettings_5.Size = New System.Drawing.Size(185, 46)
        Me.btnBestSettings_5.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBestSettings_5.TabIndex = 26
        Me.btnBestSettings_5.Text = "Suggest setting(s)"
        Me.btnBestSettings_5.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'PageSliderPage6
        Me.PageSliderPage6.BackColor = System.Drawing.Color.White
        Me.PageSliderPage6.Controls.Add(Me.PictureBox14)
        Me.PageSliderPage6.Controls.Add(Me.ButtonX19)
        Me.PageSliderPage6.Controls.Add(Me.btnBuy_7)
        Me.PageSliderPage6.Controls.Add(Me.btnBestSettings_6)
        Me.PageSliderPage6.Controls.Add(Me.LabelX28)
        Me.PageSliderPage6.Controls.Add(Me.LabelX29)
        Me.PageSliderPage6.Controls.Add(Me.switchTRIM)
        Me.PageSliderPage6.Controls.Add(Me.LabelX27)
        Me.PageSliderPage6.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage6.Location = New System.Drawing.Point(4276, 8)
        Me.PageSliderPage6.Name = "PageSliderPage6"
        Me.PageSliderPage6.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage6.TabIndex = 8
        'PictureBox14
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.ForeColor = System.Drawing.Color.Black
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 29
        Me.PictureBox14.TabStop = False
        'ButtonX19
        Me.ButtonX19.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX19.FocusCuesEnabled = False
        Me.ButtonX19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX19.Image = CType(resources.GetObject("ButtonX19.Image"), System.Drawing.Image)
        Me.ButtonX19.ImagePosition = DevComponents.DotNetBar.eImagePosition.Right
        Me.ButtonX19.Location = New System.Drawing.Point(554, 334)
        Me.ButtonX19.Name = "ButtonX19"
        Me.ButtonX19.Size = New System.Drawing.Size(127, 46)
        Me.ButtonX19.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX19.TabIndex = 28
        Me.ButtonX19.Text = "Next"
        Me.ButtonX19.TextColor = System.Drawing.Color.White
        'btnBuy_7
        Me.btnBuy_7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuy_7.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBuy_7.FocusCuesEnabled = False
        Me.btnBuy_7.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuy_7.Image = CType(resources.GetObject("btnBuy_7.Image"), System.Drawing.Image)
        Me.btnBuy_7.ImageTextSpacing = 10
        Me.btnBuy_7.Location = New System.Drawing.Point(206, 334)
        Me.btnBuy_7.Name = "btnBuy_7"
        Me.btnBuy_7.Size = New System.Drawing.Size(273, 46)
        Me.btnBuy_7.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBuy_7.TabIndex = 27
        Me.btnBuy_7.Text = "Buy licensed version"
        Me.btnBuy_7.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'btnBestSettings_6
        Me.btnBestSettings_6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBestSettings_6.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.btnBestSettings_6.FocusCuesEnabled = False
        Me.btnBestSettings_6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSettings_6.Image = CType(resources.GetObject("btnBestSettings_6.Image"), System.Drawing.Image)
        Me.btnBestSettings_6.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.btnBestSettings_6.Location = New System.Drawing.Point(15, 334)
        Me.btnBestSettings_6.Name = "btnBestSettings_6"
        Me.btnBestSettings_6.Size = New System.Drawing.Size(185, 46)
        Me.btnBestSettings_6.Style = CType(7, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.btnBestSettings_6.TabIndex = 26
        Me.btnBestSettings_6.Text = "Suggest setting(s)"
        Me.btnBestSettings_6.TextColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        'PageSliderPage7
        Me.PageSliderPage7.BackColor = System.Drawing.Color.White
        Me.PageSliderPage7.Controls.Add(Me.PictureBox15)
        Me.PageSliderPage7.Controls.Add(Me.objProgressSteps)
        Me.PageSliderPage7.Controls.Add(Me.btnBuy_2)
        Me.PageSliderPage7.Controls.Add(Me.LabelX23)
        Me.PageSliderPage7.Controls.Add(Me.LabelX24)
        Me.PageSliderPage7.Controls.Add(Me.objProgress)
        Me.PageSliderPage7.Controls.Add(Me.txtOutput)
        Me.PageSliderPage7.Controls.Add(Me.advTree1)
        Me.PageSliderPage7.Controls.Add(Me.btnTRIM)
        Me.PageSliderPage7.Controls.Add(Me.lblAction)
        Me.PageSliderPage7.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage7.Location = New System.Drawing.Point(4988, 8)
        Me.PageSliderPage7.Name = "PageSliderPage7"
        Me.PageSliderPage7.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage7.TabIndex = 9
        'PictureBox15
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.ForeColor = System.Drawing.Color.Black
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(11, 13)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 30
        Me.PictureBox15.TabStop = False
        'objProgressSteps
        Me.objProgressSteps.AutoSize = True
        Me.objProgressSteps.BackColor = System.Drawing.Color.White
        Me.objProgressSteps.BackgroundStyle.Class = "ProgressSteps"
        Me.objProgressSteps.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.objProgressSteps.ContainerControlProcessDialogKey = True
        Me.objProgressSteps.Enabled = False
        Me.objProgressSteps.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.objProgressSteps.ForeColor = System.Drawing.Color.Black
        Me.objProgressSteps.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StepItem1, Me.StepItem2, Me.StepItem3, Me.StepItem4, Me.StepItem5})
        Me.objProgressSteps.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.objProgressSteps.Location = New System.Drawing.Point(182, 359)
        Me.objProgressSteps.Name = "objProgressSteps"
        Me.objProgressSteps.Size = New System.Drawing.Size(397, 22)
        Me.objProgressSteps.TabIndex = 28
        Me.objProgressSteps.Visible = False
        'StepItem1
        Me.StepItem1.Name = "StepItem1"
        Me.StepItem1.ProgressColors = New System.Drawing.Color() {System.Drawing.Color.Chartreuse}
        Me.StepItem1.Stretch = True
        Me.StepItem1.SymbolColor = System.Drawing.Color.White
        Me.StepItem1.SymbolSize = 16.0!
        Me.StepItem1.Text = "STEP 1"
        Me.StepItem1.TextColor = System.Drawing.Color.Black
        'StepItem2
        Me.StepItem2.Name = "StepItem2"
        Me.StepItem2.ProgressColors = New System.Drawing.Color() {System.Drawing.Color.Chartreuse}
        Me.StepItem2.Stretch = True
        Me.StepItem2.SymbolSize = 13.0!
        Me.StepItem2.Text = "STEP 2"
        'StepItem3
        Me.StepItem3.Name = "StepItem3"
        Me.StepItem3.ProgressColors = New System.Drawing.Color() {System.Drawing.Color.Chartreuse}
        Me.StepItem3.Stretch = True
        Me.StepItem3.SymbolSize = 13.0!
        Me.StepItem3.Text = "STEP 3"
        'StepItem4
        Me.StepItem4.Name = "StepItem4"
        Me.StepItem4.ProgressColors = New System.Drawing.Color() {System.Drawing.Color.Chartreuse}
        Me.StepItem4.Stretch = True
        Me.StepItem4.SymbolSize = 13.0!
        Me.StepItem4.Text = "STEP 4"
        'StepItem5
        Me.StepItem5.Name = "StepItem5"
        Me.StepItem5.ProgressColors = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        Me.StepItem5.SymbolSize = 0.0!
        Me.StepItem5.Text = "Completed!"
        'lblAction
        Me.lblAction.BackColor = System.Drawing.Color.White
        Me.lblAction.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblAction.ForeColor = System.Drawing.Color.Black
        Me.lblAction.Location = New System.Drawing.Point(373, 206)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(331, 18)
        Me.lblAction.TabIndex = 29
        Me.lblAction.TextAlignment = System.Drawing.StringAlignment.Center
        'PageSliderPage8
        Me.PageSliderPage8.BackColor = System.Drawing.Color.White
        Me.PageSliderPage8.Controls.Add(Me.PictureBox17)
        Me.PageSliderPage8.Controls.Add(Me.PictureBox16)
        Me.PageSliderPage8.Controls.Add(Me.PictureBox3)
        Me.PageSliderPage8.Controls.Add(Me.LabelX5)
        Me.PageSliderPage8.Controls.Add(Me.LabelX13)
        Me.PageSliderPage8.Controls.Add(Me.LabelX25)
        Me.PageSliderPage8.Controls.Add(Me.switchCompatAss)
        Me.PageSliderPage8.Controls.Add(Me.LabelX26)
        Me.PageSliderPage8.Controls.Add(Me.LabelX3)
        Me.PageSliderPage8.Controls.Add(Me.switch83Name)
        Me.PageSliderPage8.ForeColor = System.Drawing.Color.Black
        Me.PageSliderPage8.Location = New System.Drawing.Point(5700, 8)
        Me.PageSliderPage8.Name = "PageSliderPage8"
        Me.PageSliderPage8.Size = New System.Drawing.Size(704, 400)
        Me.PageSliderPage8.TabIndex = 10
        'PictureBox17
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.ForeColor = System.Drawing.Color.Black
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(15, 163)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 28
        Me.PictureBox17.TabStop = False
        'PictureBox16
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.ForeColor = System.Drawing.Color.Black
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(15, 30)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 27
        Me.PictureBox16.TabStop = False
        'PictureBox3
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.ForeColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(15, 368)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 9
        Me.PictureBox3.TabStop = False
        'frmMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BorderColor = New DevComponents.DotNetBar.Metro.BorderColors(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.BorderThickness = New DevComponents.DotNetBar.Metro.Thickness(1.0R, 1.0R, 1.0R, 1.0R)
        Me.ClientSize = New System.Drawing.Size(727, 537)
        Me.Controls.Add(Me.objPageSlider)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.boxBuyLicense)
        Me.Controls.Add(Me.objMetroStatusBar)
        Me.Controls.Add(Me.objMetroShell)
        Me.DoubleBuffered = True
        Me.objStyleManagerAmbient.SetEnableAmbientSettings(Me, CType(3, DevComponents.DotNetBar.eAmbientSettings))
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Sizable = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.advTree1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelStart.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.statusPointer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx3.ResumeLayout(False)
        Me.PanelEx3.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.objPageSlider.ResumeLayout(False)
        Me.PageSliderPage9.ResumeLayout(False)
        Me.PageSliderPage1.ResumeLayout(False)
        Me.PageSliderPage1.PerformLayout()
        CType(Me.picCortana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage2.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage3.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage4.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage5.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage6.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage7.ResumeLayout(False)
        Me.PageSliderPage7.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PageSliderPage8.ResumeLayout(False)
        Me.PageSliderPage8.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents objMetroShell As DevComponents.DotNetBar.Metro.MetroShell
    Friend WithEvents btnBuy_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents objProgress As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents advTree1 As DevComponents.AdvTree.AdvTree
    Friend WithEvents columnHeader1 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents columnHeader2 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents columnHeader3 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents elementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents btnTRIM As DevComponents.DotNetBar.ButtonX
    Friend WithEvents txtOutput As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switch83Name As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchCompatAss As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchSystemFilesInMemory As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchLargeSystemCache As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchHibernate As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents switchNTFTMemoryUsage As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchBootDefrag As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchDateStamp As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchClearPageFile As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchPageFile As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchTRIM As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents lblAHCI As DevComponents.DotNetBar.LabelX
    Friend WithEvents boxBuyLicense As DevComponents.DotNetBar.Controls.WarningBox
    Friend WithEvents objMetroStatusBar As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents lblURL As DevComponents.DotNetBar.LabelItem
    Friend WithEvents lblReboot As DevComponents.DotNetBar.LabelItem
    Friend WithEvents panelStart As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents statusPointer As DevComponents.Instrumentation.GaugeControl
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblEdition As System.Windows.Forms.Label
    Friend WithEvents lnkBuy As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents linkDownload As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents lblRegisteredUser As System.Windows.Forms.Label
    Friend WithEvents lblUpdateAvailable As System.Windows.Forms.Label
    Friend WithEvents lblVersionInfo_1 As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblRegName_1 As System.Windows.Forms.Label
    Friend WithEvents linkCheckUpdate As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerial_1 As System.Windows.Forms.Label
    Friend WithEvents lblSerial_2 As System.Windows.Forms.Label
    Friend WithEvents objStyleManager As DevComponents.DotNetBar.StyleManager
    Friend WithEvents chkAllUsers As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnSwitch_Status As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSwitch_Optimization As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSwitch_Trim As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnSwitch_Other As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents objPageSlider As DevComponents.DotNetBar.Controls.PageSlider
    Friend WithEvents PageSliderPage9 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PageSliderPage1 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents picCortana As System.Windows.Forms.PictureBox
    Friend WithEvents lblCortana As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBuy_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBestSettings_1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblIndexing_Head As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPrefetch_Head As DevComponents.DotNetBar.LabelX
    Friend WithEvents comboPrefetch As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents lblIndexing_Sub As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchIndexService As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents txt_desc_Prefetch As DevComponents.DotNetBar.LabelX
    Friend WithEvents switchPrefetch As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents PageSliderPage2 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBuy_3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBestSettings_2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PageSliderPage3 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBuy_4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBestSettings_3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PageSliderPage4 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBuy_5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBestSettings_4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PageSliderPage5 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBuy_6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBestSettings_5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PageSliderPage6 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBuy_7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnBestSettings_6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PageSliderPage7 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents objProgressSteps As DevComponents.DotNetBar.ProgressSteps
    Friend WithEvents StepItem1 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem2 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem3 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem4 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem5 As DevComponents.DotNetBar.StepItem
    Friend WithEvents lblAction As DevComponents.DotNetBar.LabelX
    Friend WithEvents PageSliderPage8 As DevComponents.DotNetBar.Controls.PageSliderPage
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents objStyleManagerAmbient As DevComponents.DotNetBar.StyleManagerAmbient
End Class
