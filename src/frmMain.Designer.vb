Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
    Friend WithEvents cboMuxProd As System.Windows.Forms.ComboBox
    Friend WithEvents txtCmrPwr As System.Windows.Forms.TextBox
    Friend WithEvents txtCmrVlt As System.Windows.Forms.TextBox
    Friend WithEvents rdoCmrTlrRng As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCmrTlrPer As System.Windows.Forms.RadioButton
    Friend WithEvents txtCmrTlrMax As System.Windows.Forms.TextBox
    Friend WithEvents txtCmrTlrMin As System.Windows.Forms.TextBox
    Friend WithEvents txtCmrTlrPer As System.Windows.Forms.TextBox
    Friend WithEvents txtCblGauge As System.Windows.Forms.TextBox
    Friend WithEvents cboCblType As System.Windows.Forms.ComboBox
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents grbDistRes As System.Windows.Forms.GroupBox
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents rdoCblType As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCblGauge As System.Windows.Forms.RadioButton
    Friend WithEvents txtCrossCon As System.Windows.Forms.TextBox
    Friend WithEvents picMuxMain As System.Windows.Forms.PictureBox
    Friend WithEvents grbMuxMain As System.Windows.Forms.GroupBox
    Friend WithEvents lblMuxProd As System.Windows.Forms.Label
    Friend WithEvents lblCoord4 As System.Windows.Forms.Label
    Friend WithEvents lblCoord3 As System.Windows.Forms.Label
    Friend WithEvents lblCoord7 As System.Windows.Forms.Label
    Friend WithEvents lblCoord6 As System.Windows.Forms.Label
    Friend WithEvents lblCoord5 As System.Windows.Forms.Label
    Friend WithEvents lblCoord2 As System.Windows.Forms.Label
    Friend WithEvents lblCoord1 As System.Windows.Forms.Label
    Friend WithEvents lblCoord8 As System.Windows.Forms.Label
    Friend WithEvents lblCoord9 As System.Windows.Forms.Label
    Friend WithEvents lblVolt2 As System.Windows.Forms.Label
    Friend WithEvents lblCrossCon As System.Windows.Forms.Label
    Friend WithEvents lblMeter2 As System.Windows.Forms.Label
    Friend WithEvents lblMax2 As System.Windows.Forms.Label
    Friend WithEvents lblMin2 As System.Windows.Forms.Label
    Friend WithEvents lblMeter1 As System.Windows.Forms.Label
    Friend WithEvents lblFeet2 As System.Windows.Forms.Label
    Friend WithEvents lblMax1 As System.Windows.Forms.Label
    Friend WithEvents lblMin1 As System.Windows.Forms.Label
    Friend WithEvents lblFeet1 As System.Windows.Forms.Label
    Friend WithEvents lblDistRes As System.Windows.Forms.Label
    Friend WithEvents lblCelsius As System.Windows.Forms.Label
    Friend WithEvents lblTemp As System.Windows.Forms.Label
    Friend WithEvents lblAwg As System.Windows.Forms.Label
    Friend WithEvents lblCable As System.Windows.Forms.Label
    Friend WithEvents lblPer As System.Windows.Forms.Label
    Friend WithEvents lblMax3 As System.Windows.Forms.Label
    Friend WithEvents lblMin3 As System.Windows.Forms.Label
    Friend WithEvents lblVolt1 As System.Windows.Forms.Label
    Friend WithEvents lblVolt4 As System.Windows.Forms.Label
    Friend WithEvents lblCamTol As System.Windows.Forms.Label
    Friend WithEvents lblCamVolt As System.Windows.Forms.Label
    Friend WithEvents lblWatt As System.Windows.Forms.Label
    Friend WithEvents lblCamPwr As System.Windows.Forms.Label
    Friend WithEvents lblVolt3 As System.Windows.Forms.Label
    Friend WithEvents lblVoltPwrSrc As System.Windows.Forms.Label
    Friend WithEvents lblMinResFt As System.Windows.Forms.Label
    Friend WithEvents lblMinResMt As System.Windows.Forms.Label
    Friend WithEvents lblMaxResFt As System.Windows.Forms.Label
    Friend WithEvents lblMaxResMt As System.Windows.Forms.Label
    Friend WithEvents txtVltPwrSrc As System.Windows.Forms.TextBox
    Friend WithEvents tbpPower As System.Windows.Forms.TabPage
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tbpPower = New System.Windows.Forms.TabPage()
        Me.grbMuxMain = New System.Windows.Forms.GroupBox()
        Me.picMuxMain = New System.Windows.Forms.PictureBox()
        Me.lblCoord4 = New System.Windows.Forms.Label()
        Me.lblCoord3 = New System.Windows.Forms.Label()
        Me.lblCoord7 = New System.Windows.Forms.Label()
        Me.lblCoord6 = New System.Windows.Forms.Label()
        Me.lblCoord5 = New System.Windows.Forms.Label()
        Me.lblCoord2 = New System.Windows.Forms.Label()
        Me.lblCoord1 = New System.Windows.Forms.Label()
        Me.lblCoord8 = New System.Windows.Forms.Label()
        Me.lblCoord9 = New System.Windows.Forms.Label()
        Me.lblVolt2 = New System.Windows.Forms.Label()
        Me.txtCrossCon = New System.Windows.Forms.TextBox()
        Me.lblCrossCon = New System.Windows.Forms.Label()
        Me.rdoCblGauge = New System.Windows.Forms.RadioButton()
        Me.rdoCblType = New System.Windows.Forms.RadioButton()
        Me.cmdGo = New System.Windows.Forms.Button()
        Me.grbDistRes = New System.Windows.Forms.GroupBox()
        Me.lblMinResMt = New System.Windows.Forms.Label()
        Me.lblMinResFt = New System.Windows.Forms.Label()
        Me.lblMaxResMt = New System.Windows.Forms.Label()
        Me.lblMeter2 = New System.Windows.Forms.Label()
        Me.lblMax2 = New System.Windows.Forms.Label()
        Me.lblMin2 = New System.Windows.Forms.Label()
        Me.lblMeter1 = New System.Windows.Forms.Label()
        Me.lblFeet2 = New System.Windows.Forms.Label()
        Me.lblMax1 = New System.Windows.Forms.Label()
        Me.lblMin1 = New System.Windows.Forms.Label()
        Me.lblFeet1 = New System.Windows.Forms.Label()
        Me.lblMaxResFt = New System.Windows.Forms.Label()
        Me.lblDistRes = New System.Windows.Forms.Label()
        Me.lblCelsius = New System.Windows.Forms.Label()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.lblAwg = New System.Windows.Forms.Label()
        Me.txtCblGauge = New System.Windows.Forms.TextBox()
        Me.lblCable = New System.Windows.Forms.Label()
        Me.cboCblType = New System.Windows.Forms.ComboBox()
        Me.lblPer = New System.Windows.Forms.Label()
        Me.txtCmrTlrPer = New System.Windows.Forms.TextBox()
        Me.lblMax3 = New System.Windows.Forms.Label()
        Me.lblMin3 = New System.Windows.Forms.Label()
        Me.lblVolt1 = New System.Windows.Forms.Label()
        Me.txtCmrTlrMin = New System.Windows.Forms.TextBox()
        Me.lblVolt4 = New System.Windows.Forms.Label()
        Me.txtCmrTlrMax = New System.Windows.Forms.TextBox()
        Me.rdoCmrTlrPer = New System.Windows.Forms.RadioButton()
        Me.lblCamTol = New System.Windows.Forms.Label()
        Me.rdoCmrTlrRng = New System.Windows.Forms.RadioButton()
        Me.txtCmrVlt = New System.Windows.Forms.TextBox()
        Me.lblCamVolt = New System.Windows.Forms.Label()
        Me.lblWatt = New System.Windows.Forms.Label()
        Me.txtCmrPwr = New System.Windows.Forms.TextBox()
        Me.lblCamPwr = New System.Windows.Forms.Label()
        Me.lblVolt3 = New System.Windows.Forms.Label()
        Me.txtVltPwrSrc = New System.Windows.Forms.TextBox()
        Me.lblVoltPwrSrc = New System.Windows.Forms.Label()
        Me.cboMuxProd = New System.Windows.Forms.ComboBox()
        Me.lblMuxProd = New System.Windows.Forms.Label()
        Me.mnuMain = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuFileExit = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem()
        Me.tabMain.SuspendLayout()
        Me.tbpPower.SuspendLayout()
        Me.grbMuxMain.SuspendLayout()
        CType(Me.picMuxMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbDistRes.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.tabMain.Controls.Add(Me.tbpPower)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(694, 463)
        Me.tabMain.TabIndex = 0
        '
        'tbpPower
        '
        Me.tbpPower.Controls.Add(Me.grbMuxMain)
        Me.tbpPower.Controls.Add(Me.lblVolt2)
        Me.tbpPower.Controls.Add(Me.txtCrossCon)
        Me.tbpPower.Controls.Add(Me.lblCrossCon)
        Me.tbpPower.Controls.Add(Me.rdoCblGauge)
        Me.tbpPower.Controls.Add(Me.rdoCblType)
        Me.tbpPower.Controls.Add(Me.cmdGo)
        Me.tbpPower.Controls.Add(Me.grbDistRes)
        Me.tbpPower.Controls.Add(Me.lblCelsius)
        Me.tbpPower.Controls.Add(Me.txtTemp)
        Me.tbpPower.Controls.Add(Me.lblTemp)
        Me.tbpPower.Controls.Add(Me.lblAwg)
        Me.tbpPower.Controls.Add(Me.txtCblGauge)
        Me.tbpPower.Controls.Add(Me.lblCable)
        Me.tbpPower.Controls.Add(Me.cboCblType)
        Me.tbpPower.Controls.Add(Me.lblPer)
        Me.tbpPower.Controls.Add(Me.txtCmrTlrPer)
        Me.tbpPower.Controls.Add(Me.lblMax3)
        Me.tbpPower.Controls.Add(Me.lblMin3)
        Me.tbpPower.Controls.Add(Me.lblVolt1)
        Me.tbpPower.Controls.Add(Me.txtCmrTlrMin)
        Me.tbpPower.Controls.Add(Me.lblVolt4)
        Me.tbpPower.Controls.Add(Me.txtCmrTlrMax)
        Me.tbpPower.Controls.Add(Me.rdoCmrTlrPer)
        Me.tbpPower.Controls.Add(Me.lblCamTol)
        Me.tbpPower.Controls.Add(Me.rdoCmrTlrRng)
        Me.tbpPower.Controls.Add(Me.txtCmrVlt)
        Me.tbpPower.Controls.Add(Me.lblCamVolt)
        Me.tbpPower.Controls.Add(Me.lblWatt)
        Me.tbpPower.Controls.Add(Me.txtCmrPwr)
        Me.tbpPower.Controls.Add(Me.lblCamPwr)
        Me.tbpPower.Controls.Add(Me.lblVolt3)
        Me.tbpPower.Controls.Add(Me.txtVltPwrSrc)
        Me.tbpPower.Controls.Add(Me.lblVoltPwrSrc)
        Me.tbpPower.Controls.Add(Me.cboMuxProd)
        Me.tbpPower.Controls.Add(Me.lblMuxProd)
        Me.tbpPower.Location = New System.Drawing.Point(4, 4)
        Me.tbpPower.Name = "tbpPower"
        Me.tbpPower.Size = New System.Drawing.Size(686, 437)
        Me.tbpPower.TabIndex = 0
        Me.tbpPower.Text = "Power"
        Me.tbpPower.ToolTipText = "Use this tab for power signal distance calculation"
        '
        'grbMuxMain
        '
        Me.grbMuxMain.Controls.Add(Me.picMuxMain)
        Me.grbMuxMain.Controls.Add(Me.lblCoord4)
        Me.grbMuxMain.Controls.Add(Me.lblCoord3)
        Me.grbMuxMain.Controls.Add(Me.lblCoord7)
        Me.grbMuxMain.Controls.Add(Me.lblCoord6)
        Me.grbMuxMain.Controls.Add(Me.lblCoord5)
        Me.grbMuxMain.Controls.Add(Me.lblCoord2)
        Me.grbMuxMain.Controls.Add(Me.lblCoord1)
        Me.grbMuxMain.Controls.Add(Me.lblCoord8)
        Me.grbMuxMain.Controls.Add(Me.lblCoord9)
        Me.grbMuxMain.Location = New System.Drawing.Point(496, 8)
        Me.grbMuxMain.Name = "grbMuxMain"
        Me.grbMuxMain.Size = New System.Drawing.Size(190, 328)
        Me.grbMuxMain.TabIndex = 39
        Me.grbMuxMain.TabStop = False
        Me.grbMuxMain.Text = "SollaVo Inc."
        '
        'picMuxMain
        '
        Me.picMuxMain.Image = CType(resources.GetObject("picMuxMain.Image"), System.Drawing.Image)
        Me.picMuxMain.Location = New System.Drawing.Point(8, 16)
        Me.picMuxMain.Name = "picMuxMain"
        Me.picMuxMain.Size = New System.Drawing.Size(176, 40)
        Me.picMuxMain.TabIndex = 0
        Me.picMuxMain.TabStop = False
        '
        'lblCoord4
        '
        Me.lblCoord4.Location = New System.Drawing.Point(8, 128)
        Me.lblCoord4.Name = "lblCoord4"
        Me.lblCoord4.Size = New System.Drawing.Size(152, 16)
        Me.lblCoord4.TabIndex = 8
        Me.lblCoord4.Text = "Canada"
        Me.lblCoord4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord3
        '
        Me.lblCoord3.Location = New System.Drawing.Point(8, 112)
        Me.lblCoord3.Name = "lblCoord3"
        Me.lblCoord3.Size = New System.Drawing.Size(160, 16)
        Me.lblCoord3.TabIndex = 7
        Me.lblCoord3.Text = "Anytown, Quebec, A1A 1A1"
        Me.lblCoord3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord7
        '
        Me.lblCoord7.Location = New System.Drawing.Point(8, 200)
        Me.lblCoord7.Name = "lblCoord7"
        Me.lblCoord7.Size = New System.Drawing.Size(160, 16)
        Me.lblCoord7.TabIndex = 4
        Me.lblCoord7.Text = "Fax: +1 (555) 010-0002"
        Me.lblCoord7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord6
        '
        Me.lblCoord6.Location = New System.Drawing.Point(8, 184)
        Me.lblCoord6.Name = "lblCoord6"
        Me.lblCoord6.Size = New System.Drawing.Size(168, 16)
        Me.lblCoord6.TabIndex = 3
        Me.lblCoord6.Text = "International: +1 (555) 010-0001"
        Me.lblCoord6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord5
        '
        Me.lblCoord5.Location = New System.Drawing.Point(8, 152)
        Me.lblCoord5.Name = "lblCoord5"
        Me.lblCoord5.Size = New System.Drawing.Size(136, 32)
        Me.lblCoord5.TabIndex = 2
        Me.lblCoord5.Text = "Toll Free (North America): 1-800-555-0100"
        Me.lblCoord5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord2
        '
        Me.lblCoord2.Location = New System.Drawing.Point(8, 96)
        Me.lblCoord2.Name = "lblCoord2"
        Me.lblCoord2.Size = New System.Drawing.Size(144, 18)
        Me.lblCoord2.TabIndex = 6
        Me.lblCoord2.Text = "100 Example Road"
        Me.lblCoord2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord1
        '
        Me.lblCoord1.Location = New System.Drawing.Point(8, 80)
        Me.lblCoord1.Name = "lblCoord1"
        Me.lblCoord1.Size = New System.Drawing.Size(152, 16)
        Me.lblCoord1.TabIndex = 5
        Me.lblCoord1.Text = "SollaVo Inc."
        Me.lblCoord1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord8
        '
        Me.lblCoord8.Location = New System.Drawing.Point(8, 216)
        Me.lblCoord8.Name = "lblCoord8"
        Me.lblCoord8.Size = New System.Drawing.Size(168, 16)
        Me.lblCoord8.TabIndex = 1
        Me.lblCoord8.Text = "Email: support@vendor.example"
        Me.lblCoord8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoord9
        '
        Me.lblCoord9.Location = New System.Drawing.Point(8, 240)
        Me.lblCoord9.Name = "lblCoord9"
        Me.lblCoord9.Size = New System.Drawing.Size(144, 16)
        Me.lblCoord9.TabIndex = 0
        Me.lblCoord9.Text = "Website: www.vendor.example"
        Me.lblCoord9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVolt2
        '
        Me.lblVolt2.Location = New System.Drawing.Point(256, 88)
        Me.lblVolt2.Name = "lblVolt2"
        Me.lblVolt2.Size = New System.Drawing.Size(128, 24)
        Me.lblVolt2.TabIndex = 38
        Me.lblVolt2.Text = "Volts (rms)"
        Me.lblVolt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCrossCon
        '
        Me.txtCrossCon.Location = New System.Drawing.Point(176, 288)
        Me.txtCrossCon.Name = "txtCrossCon"
        Me.txtCrossCon.Size = New System.Drawing.Size(72, 20)
        Me.txtCrossCon.TabIndex = 15
        Me.txtCrossCon.Text = "0"
        Me.txtCrossCon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCrossCon
        '
        Me.lblCrossCon.Location = New System.Drawing.Point(8, 288)
        Me.lblCrossCon.Name = "lblCrossCon"
        Me.lblCrossCon.Size = New System.Drawing.Size(128, 23)
        Me.lblCrossCon.TabIndex = 36
        Me.lblCrossCon.Text = "Cross-connects"
        Me.lblCrossCon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoCblGauge
        '
        Me.rdoCblGauge.AutoCheck = False
        Me.rdoCblGauge.Location = New System.Drawing.Point(64, 248)
        Me.rdoCblGauge.Name = "rdoCblGauge"
        Me.rdoCblGauge.Size = New System.Drawing.Size(104, 24)
        Me.rdoCblGauge.TabIndex = 13
        Me.rdoCblGauge.Text = "Gauge"
        '
        'rdoCblType
        '
        Me.rdoCblType.AutoCheck = False
        Me.rdoCblType.Checked = True
        Me.rdoCblType.Location = New System.Drawing.Point(64, 224)
        Me.rdoCblType.Name = "rdoCblType"
        Me.rdoCblType.Size = New System.Drawing.Size(104, 24)
        Me.rdoCblType.TabIndex = 11
        Me.rdoCblType.Text = "Type"
        '
        'cmdGo
        '
        Me.cmdGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdGo.Location = New System.Drawing.Point(416, 296)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(75, 40)
        Me.cmdGo.TabIndex = 17
        Me.cmdGo.Text = "GO!"
        '
        'grbDistRes
        '
        Me.grbDistRes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grbDistRes.Controls.Add(Me.lblMinResMt)
        Me.grbDistRes.Controls.Add(Me.lblMinResFt)
        Me.grbDistRes.Controls.Add(Me.lblMaxResMt)
        Me.grbDistRes.Controls.Add(Me.lblMeter2)
        Me.grbDistRes.Controls.Add(Me.lblMax2)
        Me.grbDistRes.Controls.Add(Me.lblMin2)
        Me.grbDistRes.Controls.Add(Me.lblMeter1)
        Me.grbDistRes.Controls.Add(Me.lblFeet2)
        Me.grbDistRes.Controls.Add(Me.lblMax1)
        Me.grbDistRes.Controls.Add(Me.lblMin1)
        Me.grbDistRes.Controls.Add(Me.lblFeet1)
        Me.grbDistRes.Controls.Add(Me.lblMaxResFt)
        Me.grbDistRes.Controls.Add(Me.lblDistRes)
        Me.grbDistRes.Location = New System.Drawing.Point(0, 336)
        Me.grbDistRes.Name = "grbDistRes"
        Me.grbDistRes.Size = New System.Drawing.Size(686, 96)
        Me.grbDistRes.TabIndex = 32
        Me.grbDistRes.TabStop = False
        Me.grbDistRes.Text = "Distance Result"
        '
        'lblMinResMt
        '
        Me.lblMinResMt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMinResMt.Location = New System.Drawing.Point(48, 64)
        Me.lblMinResMt.Name = "lblMinResMt"
        Me.lblMinResMt.Size = New System.Drawing.Size(72, 23)
        Me.lblMinResMt.TabIndex = 47
        Me.lblMinResMt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMinResFt
        '
        Me.lblMinResFt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMinResFt.Location = New System.Drawing.Point(48, 32)
        Me.lblMinResFt.Name = "lblMinResFt"
        Me.lblMinResFt.Size = New System.Drawing.Size(72, 23)
        Me.lblMinResFt.TabIndex = 46
        Me.lblMinResFt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMaxResMt
        '
        Me.lblMaxResMt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMaxResMt.Location = New System.Drawing.Point(232, 64)
        Me.lblMaxResMt.Name = "lblMaxResMt"
        Me.lblMaxResMt.Size = New System.Drawing.Size(72, 23)
        Me.lblMaxResMt.TabIndex = 45
        Me.lblMaxResMt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMeter2
        '
        Me.lblMeter2.Location = New System.Drawing.Point(312, 64)
        Me.lblMeter2.Name = "lblMeter2"
        Me.lblMeter2.Size = New System.Drawing.Size(56, 24)
        Me.lblMeter2.TabIndex = 40
        Me.lblMeter2.Text = "M."
        Me.lblMeter2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMax2
        '
        Me.lblMax2.Location = New System.Drawing.Point(192, 64)
        Me.lblMax2.Name = "lblMax2"
        Me.lblMax2.Size = New System.Drawing.Size(32, 24)
        Me.lblMax2.TabIndex = 44
        Me.lblMax2.Text = "Max"
        Me.lblMax2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMin2
        '
        Me.lblMin2.Location = New System.Drawing.Point(8, 64)
        Me.lblMin2.Name = "lblMin2"
        Me.lblMin2.Size = New System.Drawing.Size(32, 24)
        Me.lblMin2.TabIndex = 43
        Me.lblMin2.Text = "Min"
        Me.lblMin2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMeter1
        '
        Me.lblMeter1.Location = New System.Drawing.Point(128, 64)
        Me.lblMeter1.Name = "lblMeter1"
        Me.lblMeter1.Size = New System.Drawing.Size(64, 24)
        Me.lblMeter1.TabIndex = 42
        Me.lblMeter1.Text = "M."
        Me.lblMeter1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFeet2
        '
        Me.lblFeet2.Location = New System.Drawing.Point(312, 32)
        Me.lblFeet2.Name = "lblFeet2"
        Me.lblFeet2.Size = New System.Drawing.Size(56, 24)
        Me.lblFeet2.TabIndex = 34
        Me.lblFeet2.Text = "Ft."
        Me.lblFeet2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMax1
        '
        Me.lblMax1.Location = New System.Drawing.Point(192, 32)
        Me.lblMax1.Name = "lblMax1"
        Me.lblMax1.Size = New System.Drawing.Size(32, 24)
        Me.lblMax1.TabIndex = 38
        Me.lblMax1.Text = "Max"
        Me.lblMax1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMin1
        '
        Me.lblMin1.Location = New System.Drawing.Point(8, 32)
        Me.lblMin1.Name = "lblMin1"
        Me.lblMin1.Size = New System.Drawing.Size(32, 24)
        Me.lblMin1.TabIndex = 37
        Me.lblMin1.Text = "Min"
        Me.lblMin1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFeet1
        '
        Me.lblFeet1.Location = New System.Drawing.Point(128, 32)
        Me.lblFeet1.Name = "lblFeet1"
        Me.lblFeet1.Size = New System.Drawing.Size(64, 24)
        Me.lblFeet1.TabIndex = 36
        Me.lblFeet1.Text = "Ft."
        Me.lblFeet1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMaxResFt
        '
        Me.lblMaxResFt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMaxResFt.Location = New System.Drawing.Point(232, 32)
        Me.lblMaxResFt.Name = "lblMaxResFt"
        Me.lblMaxResFt.Size = New System.Drawing.Size(72, 23)
        Me.lblMaxResFt.TabIndex = 33
        Me.lblMaxResFt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDistRes
        '
        Me.lblDistRes.Location = New System.Drawing.Point(368, 24)
        Me.lblDistRes.Name = "lblDistRes"
        Me.lblDistRes.Size = New System.Drawing.Size(144, 64)
        Me.lblDistRes.TabIndex = 33
        Me.lblDistRes.Text = "Note that the distance value are specified at 90% of the calculated value."
        Me.lblDistRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCelsius
        '
        Me.lblCelsius.Location = New System.Drawing.Point(256, 312)
        Me.lblCelsius.Name = "lblCelsius"
        Me.lblCelsius.Size = New System.Drawing.Size(88, 24)
        Me.lblCelsius.TabIndex = 31
        Me.lblCelsius.Text = "Degrees Celsius"
        Me.lblCelsius.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTemp
        '
        Me.txtTemp.Location = New System.Drawing.Point(176, 312)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(72, 20)
        Me.txtTemp.TabIndex = 16
        Me.txtTemp.Text = "22.0"
        Me.txtTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTemp
        '
        Me.lblTemp.Location = New System.Drawing.Point(8, 312)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(128, 23)
        Me.lblTemp.TabIndex = 29
        Me.lblTemp.Text = "Ambient Temperature"
        Me.lblTemp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAwg
        '
        Me.lblAwg.Location = New System.Drawing.Point(248, 248)
        Me.lblAwg.Name = "lblAwg"
        Me.lblAwg.Size = New System.Drawing.Size(56, 24)
        Me.lblAwg.TabIndex = 28
        Me.lblAwg.Text = "AWG"
        Me.lblAwg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCblGauge
        '
        Me.txtCblGauge.Location = New System.Drawing.Point(176, 248)
        Me.txtCblGauge.Name = "txtCblGauge"
        Me.txtCblGauge.Size = New System.Drawing.Size(72, 20)
        Me.txtCblGauge.TabIndex = 14
        Me.txtCblGauge.Text = "22"
        Me.txtCblGauge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCable
        '
        Me.lblCable.Location = New System.Drawing.Point(8, 200)
        Me.lblCable.Name = "lblCable"
        Me.lblCable.Size = New System.Drawing.Size(128, 23)
        Me.lblCable.TabIndex = 25
        Me.lblCable.Text = "Cable"
        Me.lblCable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboCblType
        '
        Me.cboCblType.Items.AddRange(New Object() {"Category 3", "Category 5", "Category 6"})
        Me.cboCblType.Location = New System.Drawing.Point(176, 224)
        Me.cboCblType.Name = "cboCblType"
        Me.cboCblType.Size = New System.Drawing.Size(128, 21)
        Me.cboCblType.TabIndex = 12
        Me.cboCblType.Text = "Category 5"
        '
        'lblPer
        '
        Me.lblPer.Location = New System.Drawing.Point(256, 160)
        Me.lblPer.Name = "lblPer"
        Me.lblPer.Size = New System.Drawing.Size(32, 24)
        Me.lblPer.TabIndex = 22
        Me.lblPer.Text = "%"
        Me.lblPer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCmrTlrPer
        '
        Me.txtCmrTlrPer.Location = New System.Drawing.Point(176, 160)
        Me.txtCmrTlrPer.Name = "txtCmrTlrPer"
        Me.txtCmrTlrPer.Size = New System.Drawing.Size(72, 20)
        Me.txtCmrTlrPer.TabIndex = 10
        Me.txtCmrTlrPer.Text = "10"
        Me.txtCmrTlrPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMax3
        '
        Me.lblMax3.Location = New System.Drawing.Point(312, 136)
        Me.lblMax3.Name = "lblMax3"
        Me.lblMax3.Size = New System.Drawing.Size(32, 24)
        Me.lblMax3.TabIndex = 20
        Me.lblMax3.Text = "/ Max"
        Me.lblMax3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMin3
        '
        Me.lblMin3.Location = New System.Drawing.Point(144, 136)
        Me.lblMin3.Name = "lblMin3"
        Me.lblMin3.Size = New System.Drawing.Size(32, 24)
        Me.lblMin3.TabIndex = 19
        Me.lblMin3.Text = "Min"
        Me.lblMin3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVolt1
        '
        Me.lblVolt1.Location = New System.Drawing.Point(256, 136)
        Me.lblVolt1.Name = "lblVolt1"
        Me.lblVolt1.Size = New System.Drawing.Size(64, 24)
        Me.lblVolt1.TabIndex = 18
        Me.lblVolt1.Text = "Volts (rms)"
        Me.lblVolt1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCmrTlrMin
        '
        Me.txtCmrTlrMin.Location = New System.Drawing.Point(176, 136)
        Me.txtCmrTlrMin.Name = "txtCmrTlrMin"
        Me.txtCmrTlrMin.Size = New System.Drawing.Size(72, 20)
        Me.txtCmrTlrMin.TabIndex = 7
        Me.txtCmrTlrMin.Text = "21.6"
        Me.txtCmrTlrMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVolt4
        '
        Me.lblVolt4.Location = New System.Drawing.Point(432, 136)
        Me.lblVolt4.Name = "lblVolt4"
        Me.lblVolt4.Size = New System.Drawing.Size(64, 24)
        Me.lblVolt4.TabIndex = 16
        Me.lblVolt4.Text = "Volts (rms)"
        Me.lblVolt4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCmrTlrMax
        '
        Me.txtCmrTlrMax.Location = New System.Drawing.Point(352, 136)
        Me.txtCmrTlrMax.Name = "txtCmrTlrMax"
        Me.txtCmrTlrMax.Size = New System.Drawing.Size(72, 20)
        Me.txtCmrTlrMax.TabIndex = 8
        Me.txtCmrTlrMax.Text = "26.4"
        Me.txtCmrTlrMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rdoCmrTlrPer
        '
        Me.rdoCmrTlrPer.AutoCheck = False
        Me.rdoCmrTlrPer.Checked = True
        Me.rdoCmrTlrPer.Location = New System.Drawing.Point(64, 160)
        Me.rdoCmrTlrPer.Name = "rdoCmrTlrPer"
        Me.rdoCmrTlrPer.Size = New System.Drawing.Size(104, 24)
        Me.rdoCmrTlrPer.TabIndex = 9
        Me.rdoCmrTlrPer.Text = "Percentage"
        '
        'lblCamTol
        '
        Me.lblCamTol.Location = New System.Drawing.Point(8, 112)
        Me.lblCamTol.Name = "lblCamTol"
        Me.lblCamTol.Size = New System.Drawing.Size(128, 23)
        Me.lblCamTol.TabIndex = 13
        Me.lblCamTol.Text = "Camera Tolerance"
        Me.lblCamTol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoCmrTlrRng
        '
        Me.rdoCmrTlrRng.AutoCheck = False
        Me.rdoCmrTlrRng.Location = New System.Drawing.Point(64, 136)
        Me.rdoCmrTlrRng.Name = "rdoCmrTlrRng"
        Me.rdoCmrTlrRng.Size = New System.Drawing.Size(104, 24)
        Me.rdoCmrTlrRng.TabIndex = 6
        Me.rdoCmrTlrRng.Text = "Range"
        '
        'txtCmrVlt
        '
        Me.txtCmrVlt.Location = New System.Drawing.Point(176, 88)
        Me.txtCmrVlt.Name = "txtCmrVlt"
        Me.txtCmrVlt.Size = New System.Drawing.Size(72, 20)
        Me.txtCmrVlt.TabIndex = 5
        Me.txtCmrVlt.Text = "24.0"
        Me.txtCmrVlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCamVolt
        '
        Me.lblCamVolt.Location = New System.Drawing.Point(8, 88)
        Me.lblCamVolt.Name = "lblCamVolt"
        Me.lblCamVolt.Size = New System.Drawing.Size(128, 23)
        Me.lblCamVolt.TabIndex = 9
        Me.lblCamVolt.Text = "Camera Voltage"
        Me.lblCamVolt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWatt
        '
        Me.lblWatt.Location = New System.Drawing.Point(256, 64)
        Me.lblWatt.Name = "lblWatt"
        Me.lblWatt.Size = New System.Drawing.Size(128, 24)
        Me.lblWatt.TabIndex = 8
        Me.lblWatt.Text = "Watts (rms)"
        Me.lblWatt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCmrPwr
        '
        Me.txtCmrPwr.Location = New System.Drawing.Point(176, 64)
        Me.txtCmrPwr.Name = "txtCmrPwr"
        Me.txtCmrPwr.Size = New System.Drawing.Size(72, 20)
        Me.txtCmrPwr.TabIndex = 4
        Me.txtCmrPwr.Text = "5.0"
        Me.txtCmrPwr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCamPwr
        '
        Me.lblCamPwr.Location = New System.Drawing.Point(8, 64)
        Me.lblCamPwr.Name = "lblCamPwr"
        Me.lblCamPwr.Size = New System.Drawing.Size(128, 23)
        Me.lblCamPwr.TabIndex = 6
        Me.lblCamPwr.Text = "Camera Power"
        Me.lblCamPwr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVolt3
        '
        Me.lblVolt3.Location = New System.Drawing.Point(256, 40)
        Me.lblVolt3.Name = "lblVolt3"
        Me.lblVolt3.Size = New System.Drawing.Size(128, 24)
        Me.lblVolt3.TabIndex = 5
        Me.lblVolt3.Text = "Volts (rms)"
        Me.lblVolt3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVltPwrSrc
        '
        Me.txtVltPwrSrc.Location = New System.Drawing.Point(176, 40)
        Me.txtVltPwrSrc.Name = "txtVltPwrSrc"
        Me.txtVltPwrSrc.Size = New System.Drawing.Size(72, 20)
        Me.txtVltPwrSrc.TabIndex = 3
        Me.txtVltPwrSrc.Text = "24.0"
        Me.txtVltPwrSrc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVoltPwrSrc
        '
        Me.lblVoltPwrSrc.Location = New System.Drawing.Point(8, 40)
        Me.lblVoltPwrSrc.Name = "lblVoltPwrSrc"
        Me.lblVoltPwrSrc.Size = New System.Drawing.Size(128, 23)
        Me.lblVoltPwrSrc.TabIndex = 3
        Me.lblVoltPwrSrc.Text = "Voltage Power Source"
        Me.lblVoltPwrSrc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboMuxProd
        '
        Me.cboMuxProd.Items.AddRange(New Object() {"500022 - CCTV Pass-Thru balun (2 Twisted Pairs)", "500024 - CCTV Power-Thru balun (3 Twisted Pairs)", "500029 - CCTV Power-Thru balun (3 Twisted Pairs)"})
        Me.cboMuxProd.Location = New System.Drawing.Point(176, 8)
        Me.cboMuxProd.Name = "cboMuxProd"
        Me.cboMuxProd.Size = New System.Drawing.Size(272, 21)
        Me.cboMuxProd.TabIndex = 2
        Me.cboMuxProd.Text = "500022 - CCTV Pass-Thru balun  (2 Twisted Pairs)"
        '
        'lblMuxProd
        '
        Me.lblMuxProd.Location = New System.Drawing.Point(8, 8)
        Me.lblMuxProd.Name = "lblMuxProd"
        Me.lblMuxProd.Size = New System.Drawing.Size(96, 23)
        Me.lblMuxProd.TabIndex = 1
        Me.lblMuxProd.Text = "SollaVo Product"
        Me.lblMuxProd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 0
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Index = 0
        Me.mnuHelpAbout.Text = "&About"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(694, 463)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.mnuMain
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Distance Calculator for Remote Low Voltage Power via Copper Twisted Pair"
        Me.tabMain.ResumeLayout(False)
        Me.tbpPower.ResumeLayout(False)
        Me.tbpPower.PerformLayout()
        Me.grbMuxMain.ResumeLayout(False)
        CType(Me.picMuxMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDistRes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
