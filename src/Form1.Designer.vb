Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BtnDisconnetti = New System.Windows.Forms.Button()
        Me.BtnConnetti = New System.Windows.Forms.Button()
        Me.PanelConnectionStatus = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelReadErrors = New System.Windows.Forms.Label()
        Me.PingBox = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OverheadBox = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelPing = New System.Windows.Forms.Label()
        Me.LabelConnected = New System.Windows.Forms.Label()
        Me.LabelConnStatus = New System.Windows.Forms.Label()
        Me.PanelConf = New System.Windows.Forms.Panel()
        Me.PanelRadar = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.CbDentro = New System.Windows.Forms.CheckBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GroupBoxInitRadar = New System.Windows.Forms.GroupBox()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.GroupBoxAttivaRadar = New System.Windows.Forms.GroupBox()
        Me.LabelAttivaRadar = New System.Windows.Forms.Label()
        Me.ComboBoxAttivaLaser = New System.Windows.Forms.ComboBox()
        Me.GroupboxRadarError = New System.Windows.Forms.GroupBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.LabelRadarAdvanced = New System.Windows.Forms.Label()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxRT = New System.Windows.Forms.TextBox()
        Me.TextBoxAltezzaSoffitto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.PanelAdvancedRele = New System.Windows.Forms.Panel()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadarGreenRT = New System.Windows.Forms.CheckBox()
        Me.RadarGreenY = New System.Windows.Forms.CheckBox()
        Me.RadarGreenYT = New System.Windows.Forms.CheckBox()
        Me.RadarYellowYT = New System.Windows.Forms.CheckBox()
        Me.RadarYellowRT = New System.Windows.Forms.CheckBox()
        Me.RadarRL2Y = New System.Windows.Forms.CheckBox()
        Me.RadarRL1YT = New System.Windows.Forms.CheckBox()
        Me.RadarRL1R = New System.Windows.Forms.CheckBox()
        Me.RadarRL1RT = New System.Windows.Forms.CheckBox()
        Me.RadarRL1Y = New System.Windows.Forms.CheckBox()
        Me.RadarRL2R = New System.Windows.Forms.CheckBox()
        Me.RadarRL2RT = New System.Windows.Forms.CheckBox()
        Me.RadarRL2YT = New System.Windows.Forms.CheckBox()
        Me.RadarRL3R = New System.Windows.Forms.CheckBox()
        Me.RadarRL3RT = New System.Windows.Forms.CheckBox()
        Me.RadarRL3Y = New System.Windows.Forms.CheckBox()
        Me.RadarRL3YT = New System.Windows.Forms.CheckBox()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.RadarRedR = New System.Windows.Forms.CheckBox()
        Me.RadarRedRT = New System.Windows.Forms.CheckBox()
        Me.RadarRedY = New System.Windows.Forms.CheckBox()
        Me.RadarRedYT = New System.Windows.Forms.CheckBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.RadarYellowR = New System.Windows.Forms.CheckBox()
        Me.RadarYellowY = New System.Windows.Forms.CheckBox()
        Me.RadarBuzR = New System.Windows.Forms.CheckBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.RadarBuzY = New System.Windows.Forms.CheckBox()
        Me.RadarBuzRT = New System.Windows.Forms.CheckBox()
        Me.RadarGreenR = New System.Windows.Forms.CheckBox()
        Me.RadarBuzYT = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL3DF = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBuzDF = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRLightDF = New System.Windows.Forms.CheckBox()
        Me.CheckBoxYLightDF = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGlightDF = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBoxRL2DF = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRL1DF = New System.Windows.Forms.CheckBox()
        Me.CkbRadarSemaforo = New System.Windows.Forms.CheckBox()
        Me.CkbRadarBuzzer = New System.Windows.Forms.CheckBox()
        Me.CkbRadarRL3 = New System.Windows.Forms.CheckBox()
        Me.CkbRadarRL2 = New System.Windows.Forms.CheckBox()
        Me.CkbRadarRL1 = New System.Windows.Forms.CheckBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.GroupBoxRangeLettura = New System.Windows.Forms.GroupBox()
        Me.TextBoxMaxDistanza = New System.Windows.Forms.TextBox()
        Me.TextBoxMinDistanza = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBoxRangeVoltaggio = New System.Windows.Forms.GroupBox()
        Me.TextBoxMaxVoltaggio = New System.Windows.Forms.TextBox()
        Me.TextBoxMinVoltaggio = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBoxRitardoAtt = New System.Windows.Forms.GroupBox()
        Me.TextBoxRitardoDisattivazione = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxRitardoAttivazione = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBoxHyst = New System.Windows.Forms.GroupBox()
        Me.TextBoxHysteresis = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelRadarFixedTop = New System.Windows.Forms.Panel()
        Me.CbStandAloneMode = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAvanzateRadar = New System.Windows.Forms.CheckBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.ButtonWriteRadar = New System.Windows.Forms.Button()
        Me.ButtonReadRadar = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.RL3 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.RL1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.RL2 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP3 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.IP1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PanelSwitchRele = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.RL3NC = New System.Windows.Forms.RadioButton()
        Me.RL3NO = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RL2NC = New System.Windows.Forms.RadioButton()
        Me.RL2NO = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RL1NC = New System.Windows.Forms.RadioButton()
        Me.RL1NO = New System.Windows.Forms.RadioButton()
        Me.PanelButtonRele = New System.Windows.Forms.Panel()
        Me.BtnWriteRele = New System.Windows.Forms.Button()
        Me.BtnReadRele = New System.Windows.Forms.Button()
        Me.TabControlIO = New System.Windows.Forms.TabControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxAt = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxUnlock = New System.Windows.Forms.PictureBox()
        Me.ComboBoxComPort = New System.Windows.Forms.ComboBox()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelConnectionStatus.SuspendLayout()
        Me.PanelConf.SuspendLayout()
        Me.PanelRadar.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBoxInitRadar.SuspendLayout()
        Me.GroupBoxAttivaRadar.SuspendLayout()
        Me.GroupboxRadarError.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox38.SuspendLayout()
        Me.PanelAdvancedRele.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.GroupBoxRangeLettura.SuspendLayout()
        Me.GroupBoxRangeVoltaggio.SuspendLayout()
        Me.GroupBoxRitardoAtt.SuspendLayout()
        Me.GroupBoxHyst.SuspendLayout()
        Me.PanelRadarFixedTop.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelSwitchRele.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelButtonRele.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxAt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxUnlock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnDisconnetti
        '
        Me.BtnDisconnetti.Enabled = False
        Me.BtnDisconnetti.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDisconnetti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnDisconnetti.Location = New System.Drawing.Point(98, 3)
        Me.BtnDisconnetti.Name = "BtnDisconnetti"
        Me.BtnDisconnetti.Size = New System.Drawing.Size(94, 26)
        Me.BtnDisconnetti.TabIndex = 119
        Me.BtnDisconnetti.Text = "Disconnect"
        Me.BtnDisconnetti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDisconnetti.UseVisualStyleBackColor = True
        '
        'BtnConnetti
        '
        Me.BtnConnetti.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnConnetti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnConnetti.Location = New System.Drawing.Point(3, 3)
        Me.BtnConnetti.Name = "BtnConnetti"
        Me.BtnConnetti.Size = New System.Drawing.Size(82, 26)
        Me.BtnConnetti.TabIndex = 118
        Me.BtnConnetti.Text = "Connect"
        Me.BtnConnetti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnConnetti.UseVisualStyleBackColor = True
        '
        'PanelConnectionStatus
        '
        Me.PanelConnectionStatus.Controls.Add(Me.Label5)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelReadErrors)
        Me.PanelConnectionStatus.Controls.Add(Me.PingBox)
        Me.PanelConnectionStatus.Controls.Add(Me.Label6)
        Me.PanelConnectionStatus.Controls.Add(Me.Label4)
        Me.PanelConnectionStatus.Controls.Add(Me.OverheadBox)
        Me.PanelConnectionStatus.Controls.Add(Me.Label3)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelPing)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelConnected)
        Me.PanelConnectionStatus.Controls.Add(Me.LabelConnStatus)
        Me.PanelConnectionStatus.Location = New System.Drawing.Point(3, 35)
        Me.PanelConnectionStatus.Name = "PanelConnectionStatus"
        Me.PanelConnectionStatus.Size = New System.Drawing.Size(200, 87)
        Me.PanelConnectionStatus.TabIndex = 125
        Me.PanelConnectionStatus.Tag = "DONTLOAD"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(125, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "ms"
        '
        'LabelReadErrors
        '
        Me.LabelReadErrors.AutoSize = True
        Me.LabelReadErrors.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelReadErrors.Location = New System.Drawing.Point(103, 68)
        Me.LabelReadErrors.Name = "LabelReadErrors"
        Me.LabelReadErrors.Size = New System.Drawing.Size(13, 13)
        Me.LabelReadErrors.TabIndex = 124
        Me.LabelReadErrors.Text = "0"
        '
        'PingBox
        '
        Me.PingBox.AutoSize = True
        Me.PingBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PingBox.Location = New System.Drawing.Point(103, 48)
        Me.PingBox.Name = "PingBox"
        Me.PingBox.Size = New System.Drawing.Size(13, 13)
        Me.PingBox.TabIndex = 124
        Me.PingBox.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(3, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "Errori di lettura:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(3, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Errore max:"
        '
        'OverheadBox
        '
        Me.OverheadBox.AutoSize = True
        Me.OverheadBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OverheadBox.Location = New System.Drawing.Point(103, 28)
        Me.OverheadBox.Name = "OverheadBox"
        Me.OverheadBox.Size = New System.Drawing.Size(13, 13)
        Me.OverheadBox.TabIndex = 122
        Me.OverheadBox.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(125, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 121
        Me.Label3.Text = "ms"
        '
        'LabelPing
        '
        Me.LabelPing.AutoSize = True
        Me.LabelPing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelPing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelPing.Location = New System.Drawing.Point(3, 28)
        Me.LabelPing.Name = "LabelPing"
        Me.LabelPing.Size = New System.Drawing.Size(89, 13)
        Me.LabelPing.TabIndex = 120
        Me.LabelPing.Text = "Tempo lettura:"
        '
        'LabelConnected
        '
        Me.LabelConnected.AutoSize = True
        Me.LabelConnected.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelConnected.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelConnected.Location = New System.Drawing.Point(103, 9)
        Me.LabelConnected.Name = "LabelConnected"
        Me.LabelConnected.Size = New System.Drawing.Size(73, 13)
        Me.LabelConnected.TabIndex = 1
        Me.LabelConnected.Text = "Disconnected"
        '
        'LabelConnStatus
        '
        Me.LabelConnStatus.AutoSize = True
        Me.LabelConnStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelConnStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelConnStatus.Location = New System.Drawing.Point(3, 9)
        Me.LabelConnStatus.Name = "LabelConnStatus"
        Me.LabelConnStatus.Size = New System.Drawing.Size(47, 13)
        Me.LabelConnStatus.TabIndex = 0
        Me.LabelConnStatus.Text = "Status:"
        '
        'PanelConf
        '
        Me.PanelConf.Controls.Add(Me.PanelRadar)
        Me.PanelConf.Controls.Add(Me.TabControlIO)
        Me.PanelConf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelConf.Enabled = False
        Me.PanelConf.Location = New System.Drawing.Point(0, 64)
        Me.PanelConf.Name = "PanelConf"
        Me.PanelConf.Size = New System.Drawing.Size(800, 583)
        Me.PanelConf.TabIndex = 127
        '
        'PanelRadar
        '
        Me.PanelRadar.Controls.Add(Me.TabControl2)
        Me.PanelRadar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRadar.Location = New System.Drawing.Point(0, 0)
        Me.PanelRadar.Name = "PanelRadar"
        Me.PanelRadar.Size = New System.Drawing.Size(800, 583)
        Me.PanelRadar.TabIndex = 45
        Me.PanelRadar.Tag = "DONTLOAD"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(800, 583)
        Me.TabControl2.TabIndex = 24
        Me.TabControl2.Tag = "DONTLOAD"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Panel36)
        Me.TabPage10.Controls.Add(Me.Panel40)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(792, 557)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Tag = "TAG727"
        Me.TabPage10.Text = "Radar setup"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Panel36
        '
        Me.Panel36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel36.AutoScroll = True
        Me.Panel36.Controls.Add(Me.CbDentro)
        Me.Panel36.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel36.Controls.Add(Me.PanelRadarFixedTop)
        Me.Panel36.Location = New System.Drawing.Point(-7, 3)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(800, 505)
        Me.Panel36.TabIndex = 17
        Me.Panel36.Tag = "DONTLOAD"
        '
        'CbDentro
        '
        Me.CbDentro.AutoSize = True
        Me.CbDentro.Location = New System.Drawing.Point(577, 9)
        Me.CbDentro.Name = "CbDentro"
        Me.CbDentro.Size = New System.Drawing.Size(61, 17)
        Me.CbDentro.TabIndex = 222
        Me.CbDentro.Text = "Dentro "
        Me.CbDentro.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxInitRadar)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox40)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox38)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxRangeLettura)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxRangeVoltaggio)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxRitardoAtt)
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBoxHyst)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(13, 39)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(751, 1413)
        Me.FlowLayoutPanel1.TabIndex = 221
        '
        'GroupBoxInitRadar
        '
        Me.GroupBoxInitRadar.Controls.Add(Me.Label224)
        Me.GroupBoxInitRadar.Controls.Add(Me.GroupBoxAttivaRadar)
        Me.GroupBoxInitRadar.Controls.Add(Me.GroupboxRadarError)
        Me.GroupBoxInitRadar.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxInitRadar.Location = New System.Drawing.Point(3, 3)
        Me.GroupBoxInitRadar.Name = "GroupBoxInitRadar"
        Me.GroupBoxInitRadar.Size = New System.Drawing.Size(468, 129)
        Me.GroupBoxInitRadar.TabIndex = 31
        Me.GroupBoxInitRadar.TabStop = False
        Me.GroupBoxInitRadar.Tag = "TAG696"
        Me.GroupBoxInitRadar.Text = "1. Laser activation"
        '
        'Label224
        '
        Me.Label224.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label224.Location = New System.Drawing.Point(156, 16)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(309, 110)
        Me.Label224.TabIndex = 0
        Me.Label224.Tag = "TAG723"
        Me.Label224.Text = "Select an activation condition"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxAttivaRadar
        '
        Me.GroupBoxAttivaRadar.Controls.Add(Me.LabelAttivaRadar)
        Me.GroupBoxAttivaRadar.Controls.Add(Me.ComboBoxAttivaLaser)
        Me.GroupBoxAttivaRadar.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBoxAttivaRadar.Location = New System.Drawing.Point(3, 16)
        Me.GroupBoxAttivaRadar.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBoxAttivaRadar.Name = "GroupBoxAttivaRadar"
        Me.GroupBoxAttivaRadar.Size = New System.Drawing.Size(153, 110)
        Me.GroupBoxAttivaRadar.TabIndex = 1
        Me.GroupBoxAttivaRadar.TabStop = False
        Me.GroupBoxAttivaRadar.Tag = "DONTLOAD"
        '
        'LabelAttivaRadar
        '
        Me.LabelAttivaRadar.AutoSize = True
        Me.LabelAttivaRadar.Location = New System.Drawing.Point(14, 33)
        Me.LabelAttivaRadar.Name = "LabelAttivaRadar"
        Me.LabelAttivaRadar.Size = New System.Drawing.Size(91, 13)
        Me.LabelAttivaRadar.TabIndex = 17
        Me.LabelAttivaRadar.Tag = "TAG697"
        Me.LabelAttivaRadar.Text = "Active laser when"
        '
        'ComboBoxAttivaLaser
        '
        Me.ComboBoxAttivaLaser.FormattingEnabled = True
        Me.ComboBoxAttivaLaser.Items.AddRange(New Object() {"ON", "IP1", "IP2", "IN1", "IN2", "OFF"})
        Me.ComboBoxAttivaLaser.Location = New System.Drawing.Point(15, 53)
        Me.ComboBoxAttivaLaser.Name = "ComboBoxAttivaLaser"
        Me.ComboBoxAttivaLaser.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxAttivaLaser.TabIndex = 16
        Me.ComboBoxAttivaLaser.Tag = "TAG721"
        '
        'GroupboxRadarError
        '
        Me.GroupboxRadarError.Controls.Add(Me.PictureBox11)
        Me.GroupboxRadarError.Controls.Add(Me.LabelRadarAdvanced)
        Me.GroupboxRadarError.Location = New System.Drawing.Point(56, 16)
        Me.GroupboxRadarError.Name = "GroupboxRadarError"
        Me.GroupboxRadarError.Size = New System.Drawing.Size(375, 108)
        Me.GroupboxRadarError.TabIndex = 3
        Me.GroupboxRadarError.TabStop = False
        Me.GroupboxRadarError.Tag = "TAG698"
        Me.GroupboxRadarError.Text = "Attenzione !"
        Me.GroupboxRadarError.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(240, 10)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(66, 66)
        Me.PictureBox11.TabIndex = 3
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Tag = "DONTLOAD"
        '
        'LabelRadarAdvanced
        '
        Me.LabelRadarAdvanced.Location = New System.Drawing.Point(19, 17)
        Me.LabelRadarAdvanced.Name = "LabelRadarAdvanced"
        Me.LabelRadarAdvanced.Size = New System.Drawing.Size(230, 80)
        Me.LabelRadarAdvanced.TabIndex = 2
        Me.LabelRadarAdvanced.Tag = "TAG694"
        Me.LabelRadarAdvanced.Text = "ERRORE: alcuni parametri avanzati sovrascrivono la configurazione del radar scelto" & _
    ". Risolvere prima i problemi di configurazione "
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.Label17)
        Me.GroupBox40.Controls.Add(Me.Button2)
        Me.GroupBox40.Controls.Add(Me.Button1)
        Me.GroupBox40.Controls.Add(Me.Label8)
        Me.GroupBox40.Controls.Add(Me.Label7)
        Me.GroupBox40.Controls.Add(Me.TextBoxRT)
        Me.GroupBox40.Controls.Add(Me.TextBoxAltezzaSoffitto)
        Me.GroupBox40.Controls.Add(Me.Label2)
        Me.GroupBox40.Controls.Add(Me.Label1)
        Me.GroupBox40.Controls.Add(Me.PictureBox6)
        Me.GroupBox40.Controls.Add(Me.PictureBox5)
        Me.GroupBox40.ForeColor = System.Drawing.Color.Red
        Me.GroupBox40.Location = New System.Drawing.Point(3, 138)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(468, 338)
        Me.GroupBox40.TabIndex = 25
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Tag = "TAG699"
        Me.GroupBox40.Text = "2.  Roof height"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(421, 154)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 223
        Me.Label17.Text = "( m ) "
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(347, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Read RT"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Button1.Location = New System.Drawing.Point(313, 149)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "<<"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(309, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 26)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "" & Global.Microsoft.VisualBasic.ChrW(10) & "COPY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(344, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Real time value"
        '
        'TextBoxRT
        '
        Me.TextBoxRT.Location = New System.Drawing.Point(353, 150)
        Me.TextBoxRT.Name = "TextBoxRT"
        Me.TextBoxRT.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxRT.TabIndex = 5
        '
        'TextBoxAltezzaSoffitto
        '
        Me.TextBoxAltezzaSoffitto.Location = New System.Drawing.Point(244, 150)
        Me.TextBoxAltezzaSoffitto.Name = "TextBoxAltezzaSoffitto"
        Me.TextBoxAltezzaSoffitto.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxAltezzaSoffitto.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(194, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Height:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(117, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ROOF"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.dash3d
        Me.PictureBox6.Location = New System.Drawing.Point(139, 7)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(26, 268)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.b245960a
        Me.PictureBox5.Location = New System.Drawing.Point(124, 263)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(69, 75)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.PanelAdvancedRele)
        Me.GroupBox38.Controls.Add(Me.CkbRadarSemaforo)
        Me.GroupBox38.Controls.Add(Me.CkbRadarBuzzer)
        Me.GroupBox38.Controls.Add(Me.CkbRadarRL3)
        Me.GroupBox38.Controls.Add(Me.CkbRadarRL2)
        Me.GroupBox38.Controls.Add(Me.CkbRadarRL1)
        Me.GroupBox38.Controls.Add(Me.Label203)
        Me.GroupBox38.ForeColor = System.Drawing.Color.Red
        Me.GroupBox38.Location = New System.Drawing.Point(3, 482)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(467, 253)
        Me.GroupBox38.TabIndex = 216
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Tag = "TAG703"
        Me.GroupBox38.Text = "3. Configuration"
        '
        'PanelAdvancedRele
        '
        Me.PanelAdvancedRele.Controls.Add(Me.GroupBox34)
        Me.PanelAdvancedRele.Location = New System.Drawing.Point(14, 18)
        Me.PanelAdvancedRele.Name = "PanelAdvancedRele"
        Me.PanelAdvancedRele.Size = New System.Drawing.Size(431, 232)
        Me.PanelAdvancedRele.TabIndex = 221
        Me.PanelAdvancedRele.Visible = False
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.TableLayoutPanel17)
        Me.GroupBox34.Location = New System.Drawing.Point(13, 3)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(240, 209)
        Me.GroupBox34.TabIndex = 24
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Tag = "DONTLOAD"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 6
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel17.Controls.Add(Me.RadarGreenRT, 2, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarGreenY, 3, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarGreenYT, 4, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarYellowYT, 4, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarYellowRT, 2, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL2Y, 3, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL1YT, 4, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL1R, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL1RT, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL1Y, 3, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL2R, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL2RT, 2, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL2YT, 4, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL3R, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL3RT, 2, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL3Y, 3, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRL3YT, 4, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.Label209, 4, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label210, 3, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label211, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label212, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label213, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.Label214, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.Label215, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRedR, 1, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRedRT, 2, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRedY, 3, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarRedYT, 4, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.Label216, 0, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.Label217, 0, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.Label218, 0, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarYellowR, 1, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarYellowY, 3, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarBuzR, 1, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.Label219, 0, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarBuzY, 3, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarBuzRT, 2, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarGreenR, 1, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadarBuzYT, 4, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxRL3DF, 5, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxBuzDF, 5, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxRLightDF, 5, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxYLightDF, 5, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxGlightDF, 5, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.Label15, 5, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxRL2DF, 5, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.CheckBoxRL1DF, 5, 1)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(5)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 8
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(234, 180)
        Me.TableLayoutPanel17.TabIndex = 0
        Me.TableLayoutPanel17.Tag = "DONTLOAD"
        '
        'RadarGreenRT
        '
        Me.RadarGreenRT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarGreenRT.AutoSize = True
        Me.RadarGreenRT.Location = New System.Drawing.Point(106, 136)
        Me.RadarGreenRT.Name = "RadarGreenRT"
        Me.RadarGreenRT.Size = New System.Drawing.Size(15, 41)
        Me.RadarGreenRT.TabIndex = 57
        Me.RadarGreenRT.Tag = "DONTLOAD"
        Me.RadarGreenRT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarGreenRT.UseVisualStyleBackColor = True
        '
        'RadarGreenY
        '
        Me.RadarGreenY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarGreenY.AutoSize = True
        Me.RadarGreenY.Location = New System.Drawing.Point(135, 136)
        Me.RadarGreenY.Name = "RadarGreenY"
        Me.RadarGreenY.Size = New System.Drawing.Size(15, 41)
        Me.RadarGreenY.TabIndex = 58
        Me.RadarGreenY.Tag = "DONTLOAD"
        Me.RadarGreenY.UseVisualStyleBackColor = True
        '
        'RadarGreenYT
        '
        Me.RadarGreenYT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarGreenYT.AutoSize = True
        Me.RadarGreenYT.Location = New System.Drawing.Point(165, 136)
        Me.RadarGreenYT.Name = "RadarGreenYT"
        Me.RadarGreenYT.Size = New System.Drawing.Size(15, 41)
        Me.RadarGreenYT.TabIndex = 50
        Me.RadarGreenYT.Tag = "DONTLOAD"
        Me.RadarGreenYT.UseVisualStyleBackColor = True
        '
        'RadarYellowYT
        '
        Me.RadarYellowYT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarYellowYT.AutoSize = True
        Me.RadarYellowYT.Location = New System.Drawing.Point(165, 116)
        Me.RadarYellowYT.Name = "RadarYellowYT"
        Me.RadarYellowYT.Size = New System.Drawing.Size(15, 14)
        Me.RadarYellowYT.TabIndex = 50
        Me.RadarYellowYT.Tag = "DONTLOAD"
        Me.RadarYellowYT.UseVisualStyleBackColor = True
        '
        'RadarYellowRT
        '
        Me.RadarYellowRT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarYellowRT.AutoSize = True
        Me.RadarYellowRT.Location = New System.Drawing.Point(106, 116)
        Me.RadarYellowRT.Name = "RadarYellowRT"
        Me.RadarYellowRT.Size = New System.Drawing.Size(15, 14)
        Me.RadarYellowRT.TabIndex = 56
        Me.RadarYellowRT.Tag = "DONTLOAD"
        Me.RadarYellowRT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarYellowRT.UseVisualStyleBackColor = True
        '
        'RadarRL2Y
        '
        Me.RadarRL2Y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL2Y.AutoSize = True
        Me.RadarRL2Y.Location = New System.Drawing.Point(135, 36)
        Me.RadarRL2Y.Name = "RadarRL2Y"
        Me.RadarRL2Y.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL2Y.TabIndex = 24
        Me.RadarRL2Y.Tag = "DONTLOAD"
        Me.RadarRL2Y.UseVisualStyleBackColor = True
        '
        'RadarRL1YT
        '
        Me.RadarRL1YT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL1YT.AutoSize = True
        Me.RadarRL1YT.Location = New System.Drawing.Point(165, 16)
        Me.RadarRL1YT.Name = "RadarRL1YT"
        Me.RadarRL1YT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL1YT.TabIndex = 3
        Me.RadarRL1YT.Tag = "DONTLOAD"
        Me.RadarRL1YT.UseVisualStyleBackColor = True
        '
        'RadarRL1R
        '
        Me.RadarRL1R.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL1R.AutoSize = True
        Me.RadarRL1R.Location = New System.Drawing.Point(77, 16)
        Me.RadarRL1R.Name = "RadarRL1R"
        Me.RadarRL1R.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL1R.TabIndex = 0
        Me.RadarRL1R.Tag = "DONTLOAD"
        Me.RadarRL1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarRL1R.UseVisualStyleBackColor = True
        '
        'RadarRL1RT
        '
        Me.RadarRL1RT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL1RT.AutoSize = True
        Me.RadarRL1RT.Location = New System.Drawing.Point(106, 16)
        Me.RadarRL1RT.Name = "RadarRL1RT"
        Me.RadarRL1RT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL1RT.TabIndex = 1
        Me.RadarRL1RT.Tag = "DONTLOAD"
        Me.RadarRL1RT.UseVisualStyleBackColor = True
        '
        'RadarRL1Y
        '
        Me.RadarRL1Y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL1Y.AutoSize = True
        Me.RadarRL1Y.Location = New System.Drawing.Point(135, 16)
        Me.RadarRL1Y.Name = "RadarRL1Y"
        Me.RadarRL1Y.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL1Y.TabIndex = 2
        Me.RadarRL1Y.Tag = "DONTLOAD"
        Me.RadarRL1Y.UseVisualStyleBackColor = True
        '
        'RadarRL2R
        '
        Me.RadarRL2R.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL2R.AutoSize = True
        Me.RadarRL2R.Location = New System.Drawing.Point(77, 36)
        Me.RadarRL2R.Name = "RadarRL2R"
        Me.RadarRL2R.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL2R.TabIndex = 5
        Me.RadarRL2R.Tag = "DONTLOAD"
        Me.RadarRL2R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarRL2R.UseVisualStyleBackColor = True
        '
        'RadarRL2RT
        '
        Me.RadarRL2RT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL2RT.AutoSize = True
        Me.RadarRL2RT.Location = New System.Drawing.Point(106, 36)
        Me.RadarRL2RT.Name = "RadarRL2RT"
        Me.RadarRL2RT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL2RT.TabIndex = 6
        Me.RadarRL2RT.Tag = "DONTLOAD"
        Me.RadarRL2RT.UseVisualStyleBackColor = True
        '
        'RadarRL2YT
        '
        Me.RadarRL2YT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL2YT.AutoSize = True
        Me.RadarRL2YT.Location = New System.Drawing.Point(165, 36)
        Me.RadarRL2YT.Name = "RadarRL2YT"
        Me.RadarRL2YT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL2YT.TabIndex = 25
        Me.RadarRL2YT.Tag = "DONTLOAD"
        Me.RadarRL2YT.UseVisualStyleBackColor = True
        '
        'RadarRL3R
        '
        Me.RadarRL3R.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL3R.AutoSize = True
        Me.RadarRL3R.Location = New System.Drawing.Point(77, 56)
        Me.RadarRL3R.Name = "RadarRL3R"
        Me.RadarRL3R.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL3R.TabIndex = 27
        Me.RadarRL3R.Tag = "DONTLOAD"
        Me.RadarRL3R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarRL3R.UseVisualStyleBackColor = True
        '
        'RadarRL3RT
        '
        Me.RadarRL3RT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL3RT.AutoSize = True
        Me.RadarRL3RT.Location = New System.Drawing.Point(106, 56)
        Me.RadarRL3RT.Name = "RadarRL3RT"
        Me.RadarRL3RT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL3RT.TabIndex = 28
        Me.RadarRL3RT.Tag = "DONTLOAD"
        Me.RadarRL3RT.UseVisualStyleBackColor = True
        '
        'RadarRL3Y
        '
        Me.RadarRL3Y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL3Y.AutoSize = True
        Me.RadarRL3Y.Location = New System.Drawing.Point(135, 56)
        Me.RadarRL3Y.Name = "RadarRL3Y"
        Me.RadarRL3Y.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL3Y.TabIndex = 29
        Me.RadarRL3Y.Tag = "DONTLOAD"
        Me.RadarRL3Y.UseVisualStyleBackColor = True
        '
        'RadarRL3YT
        '
        Me.RadarRL3YT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRL3YT.AutoSize = True
        Me.RadarRL3YT.Location = New System.Drawing.Point(165, 56)
        Me.RadarRL3YT.Name = "RadarRL3YT"
        Me.RadarRL3YT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRL3YT.TabIndex = 30
        Me.RadarRL3YT.Tag = "DONTLOAD"
        Me.RadarRL3YT.UseVisualStyleBackColor = True
        '
        'Label209
        '
        Me.Label209.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(161, 0)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(24, 13)
        Me.Label209.TabIndex = 33
        Me.Label209.Tag = "TAG662"
        Me.Label209.Text = "NI2"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(131, 0)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(24, 13)
        Me.Label210.TabIndex = 34
        Me.Label210.Tag = "TAG663"
        Me.Label210.Text = "NI1"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(102, 0)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(23, 13)
        Me.Label211.TabIndex = 35
        Me.Label211.Tag = "TAG661"
        Me.Label211.Text = "PI2"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(73, 0)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(23, 13)
        Me.Label212.TabIndex = 36
        Me.Label212.Tag = "TAG660"
        Me.Label212.Text = "PI1"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(3, 13)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(64, 20)
        Me.Label213.TabIndex = 37
        Me.Label213.Tag = "TAG640"
        Me.Label213.Text = "Relè 1"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(3, 33)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(64, 20)
        Me.Label214.TabIndex = 38
        Me.Label214.Tag = "TAG641"
        Me.Label214.Text = "Relè 2"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(3, 53)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(64, 20)
        Me.Label215.TabIndex = 39
        Me.Label215.Tag = "TAG642"
        Me.Label215.Text = "Relè 3"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadarRedR
        '
        Me.RadarRedR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRedR.AutoSize = True
        Me.RadarRedR.Location = New System.Drawing.Point(77, 96)
        Me.RadarRedR.Name = "RadarRedR"
        Me.RadarRedR.Size = New System.Drawing.Size(15, 14)
        Me.RadarRedR.TabIndex = 46
        Me.RadarRedR.Tag = "DONTLOAD"
        Me.RadarRedR.UseVisualStyleBackColor = True
        '
        'RadarRedRT
        '
        Me.RadarRedRT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRedRT.AutoSize = True
        Me.RadarRedRT.Location = New System.Drawing.Point(106, 96)
        Me.RadarRedRT.Name = "RadarRedRT"
        Me.RadarRedRT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRedRT.TabIndex = 47
        Me.RadarRedRT.Tag = "DONTLOAD"
        Me.RadarRedRT.UseVisualStyleBackColor = True
        '
        'RadarRedY
        '
        Me.RadarRedY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRedY.AutoSize = True
        Me.RadarRedY.Location = New System.Drawing.Point(135, 96)
        Me.RadarRedY.Name = "RadarRedY"
        Me.RadarRedY.Size = New System.Drawing.Size(15, 14)
        Me.RadarRedY.TabIndex = 48
        Me.RadarRedY.Tag = "DONTLOAD"
        Me.RadarRedY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarRedY.UseVisualStyleBackColor = True
        '
        'RadarRedYT
        '
        Me.RadarRedYT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarRedYT.AutoSize = True
        Me.RadarRedYT.Location = New System.Drawing.Point(165, 96)
        Me.RadarRedYT.Name = "RadarRedYT"
        Me.RadarRedYT.Size = New System.Drawing.Size(15, 14)
        Me.RadarRedYT.TabIndex = 49
        Me.RadarRedYT.Tag = "DONTLOAD"
        Me.RadarRedYT.UseVisualStyleBackColor = True
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label216.Location = New System.Drawing.Point(3, 93)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(64, 20)
        Me.Label216.TabIndex = 51
        Me.Label216.Tag = "TAG652"
        Me.Label216.Text = "Red Light"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label217.Location = New System.Drawing.Point(3, 113)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(64, 20)
        Me.Label217.TabIndex = 52
        Me.Label217.Tag = "TAG653"
        Me.Label217.Text = "Yellow Light"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label218.Location = New System.Drawing.Point(3, 133)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(64, 47)
        Me.Label218.TabIndex = 53
        Me.Label218.Tag = "TAG654"
        Me.Label218.Text = "Green Light"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadarYellowR
        '
        Me.RadarYellowR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarYellowR.AutoSize = True
        Me.RadarYellowR.Location = New System.Drawing.Point(77, 116)
        Me.RadarYellowR.Name = "RadarYellowR"
        Me.RadarYellowR.Size = New System.Drawing.Size(15, 14)
        Me.RadarYellowR.TabIndex = 55
        Me.RadarYellowR.Tag = "DONTLOAD"
        Me.RadarYellowR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarYellowR.UseVisualStyleBackColor = True
        '
        'RadarYellowY
        '
        Me.RadarYellowY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarYellowY.AutoSize = True
        Me.RadarYellowY.Location = New System.Drawing.Point(135, 116)
        Me.RadarYellowY.Name = "RadarYellowY"
        Me.RadarYellowY.Size = New System.Drawing.Size(15, 14)
        Me.RadarYellowY.TabIndex = 57
        Me.RadarYellowY.Tag = "DONTLOAD"
        Me.RadarYellowY.UseVisualStyleBackColor = True
        '
        'RadarBuzR
        '
        Me.RadarBuzR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarBuzR.AutoSize = True
        Me.RadarBuzR.Location = New System.Drawing.Point(77, 76)
        Me.RadarBuzR.Name = "RadarBuzR"
        Me.RadarBuzR.Size = New System.Drawing.Size(15, 14)
        Me.RadarBuzR.TabIndex = 43
        Me.RadarBuzR.Tag = "DONTLOAD"
        Me.RadarBuzR.UseVisualStyleBackColor = True
        '
        'Label219
        '
        Me.Label219.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(3, 73)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(64, 20)
        Me.Label219.TabIndex = 40
        Me.Label219.Tag = "TAG643"
        Me.Label219.Text = "Buzzer"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadarBuzY
        '
        Me.RadarBuzY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarBuzY.AutoSize = True
        Me.RadarBuzY.Location = New System.Drawing.Point(135, 76)
        Me.RadarBuzY.Name = "RadarBuzY"
        Me.RadarBuzY.Size = New System.Drawing.Size(15, 14)
        Me.RadarBuzY.TabIndex = 41
        Me.RadarBuzY.Tag = "DONTLOAD"
        Me.RadarBuzY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarBuzY.UseVisualStyleBackColor = True
        '
        'RadarBuzRT
        '
        Me.RadarBuzRT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarBuzRT.AutoSize = True
        Me.RadarBuzRT.Location = New System.Drawing.Point(106, 76)
        Me.RadarBuzRT.Name = "RadarBuzRT"
        Me.RadarBuzRT.Size = New System.Drawing.Size(15, 14)
        Me.RadarBuzRT.TabIndex = 45
        Me.RadarBuzRT.Tag = "DONTLOAD"
        Me.RadarBuzRT.UseVisualStyleBackColor = True
        '
        'RadarGreenR
        '
        Me.RadarGreenR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarGreenR.AutoSize = True
        Me.RadarGreenR.Location = New System.Drawing.Point(77, 136)
        Me.RadarGreenR.Name = "RadarGreenR"
        Me.RadarGreenR.Size = New System.Drawing.Size(15, 41)
        Me.RadarGreenR.TabIndex = 60
        Me.RadarGreenR.Tag = "DONTLOAD"
        Me.RadarGreenR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadarGreenR.UseVisualStyleBackColor = True
        '
        'RadarBuzYT
        '
        Me.RadarBuzYT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.RadarBuzYT.AutoSize = True
        Me.RadarBuzYT.Location = New System.Drawing.Point(165, 76)
        Me.RadarBuzYT.Name = "RadarBuzYT"
        Me.RadarBuzYT.Size = New System.Drawing.Size(15, 14)
        Me.RadarBuzYT.TabIndex = 44
        Me.RadarBuzYT.Tag = "DONTLOAD"
        Me.RadarBuzYT.UseVisualStyleBackColor = True
        '
        'CheckBoxRL3DF
        '
        Me.CheckBoxRL3DF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL3DF.AutoSize = True
        Me.CheckBoxRL3DF.Location = New System.Drawing.Point(203, 56)
        Me.CheckBoxRL3DF.Name = "CheckBoxRL3DF"
        Me.CheckBoxRL3DF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL3DF.TabIndex = 64
        Me.CheckBoxRL3DF.Tag = "DONTLOAD"
        Me.CheckBoxRL3DF.UseVisualStyleBackColor = True
        '
        'CheckBoxBuzDF
        '
        Me.CheckBoxBuzDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxBuzDF.AutoSize = True
        Me.CheckBoxBuzDF.Location = New System.Drawing.Point(203, 76)
        Me.CheckBoxBuzDF.Name = "CheckBoxBuzDF"
        Me.CheckBoxBuzDF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBuzDF.TabIndex = 65
        Me.CheckBoxBuzDF.Tag = "DONTLOAD"
        Me.CheckBoxBuzDF.UseVisualStyleBackColor = True
        '
        'CheckBoxRLightDF
        '
        Me.CheckBoxRLightDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRLightDF.AutoSize = True
        Me.CheckBoxRLightDF.Location = New System.Drawing.Point(203, 96)
        Me.CheckBoxRLightDF.Name = "CheckBoxRLightDF"
        Me.CheckBoxRLightDF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRLightDF.TabIndex = 66
        Me.CheckBoxRLightDF.Tag = "DONTLOAD"
        Me.CheckBoxRLightDF.UseVisualStyleBackColor = True
        '
        'CheckBoxYLightDF
        '
        Me.CheckBoxYLightDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxYLightDF.AutoSize = True
        Me.CheckBoxYLightDF.Location = New System.Drawing.Point(203, 116)
        Me.CheckBoxYLightDF.Name = "CheckBoxYLightDF"
        Me.CheckBoxYLightDF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxYLightDF.TabIndex = 67
        Me.CheckBoxYLightDF.Tag = "DONTLOAD"
        Me.CheckBoxYLightDF.UseVisualStyleBackColor = True
        '
        'CheckBoxGlightDF
        '
        Me.CheckBoxGlightDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGlightDF.AutoSize = True
        Me.CheckBoxGlightDF.Location = New System.Drawing.Point(203, 136)
        Me.CheckBoxGlightDF.Name = "CheckBoxGlightDF"
        Me.CheckBoxGlightDF.Size = New System.Drawing.Size(15, 41)
        Me.CheckBoxGlightDF.TabIndex = 68
        Me.CheckBoxGlightDF.Tag = "DONTLOAD"
        Me.CheckBoxGlightDF.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(191, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 61
        Me.Label15.Text = "Inside"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxRL2DF
        '
        Me.CheckBoxRL2DF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL2DF.AutoSize = True
        Me.CheckBoxRL2DF.Location = New System.Drawing.Point(203, 36)
        Me.CheckBoxRL2DF.Name = "CheckBoxRL2DF"
        Me.CheckBoxRL2DF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL2DF.TabIndex = 63
        Me.CheckBoxRL2DF.Tag = "DONTLOAD"
        Me.CheckBoxRL2DF.UseVisualStyleBackColor = True
        '
        'CheckBoxRL1DF
        '
        Me.CheckBoxRL1DF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxRL1DF.AutoSize = True
        Me.CheckBoxRL1DF.Location = New System.Drawing.Point(203, 16)
        Me.CheckBoxRL1DF.Name = "CheckBoxRL1DF"
        Me.CheckBoxRL1DF.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxRL1DF.TabIndex = 62
        Me.CheckBoxRL1DF.Tag = "DONTLOAD"
        Me.CheckBoxRL1DF.UseVisualStyleBackColor = True
        '
        'CkbRadarSemaforo
        '
        Me.CkbRadarSemaforo.AutoSize = True
        Me.CkbRadarSemaforo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CkbRadarSemaforo.Location = New System.Drawing.Point(20, 200)
        Me.CkbRadarSemaforo.Name = "CkbRadarSemaforo"
        Me.CkbRadarSemaforo.Size = New System.Drawing.Size(72, 17)
        Me.CkbRadarSemaforo.TabIndex = 24
        Me.CkbRadarSemaforo.Tag = "TAG712"
        Me.CkbRadarSemaforo.Text = "Red Light"
        Me.CkbRadarSemaforo.UseVisualStyleBackColor = True
        '
        'CkbRadarBuzzer
        '
        Me.CkbRadarBuzzer.AutoSize = True
        Me.CkbRadarBuzzer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CkbRadarBuzzer.Location = New System.Drawing.Point(20, 178)
        Me.CkbRadarBuzzer.Name = "CkbRadarBuzzer"
        Me.CkbRadarBuzzer.Size = New System.Drawing.Size(51, 17)
        Me.CkbRadarBuzzer.TabIndex = 23
        Me.CkbRadarBuzzer.Tag = "TAG711"
        Me.CkbRadarBuzzer.Text = "Beep"
        Me.CkbRadarBuzzer.UseVisualStyleBackColor = True
        '
        'CkbRadarRL3
        '
        Me.CkbRadarRL3.AutoSize = True
        Me.CkbRadarRL3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CkbRadarRL3.Location = New System.Drawing.Point(20, 156)
        Me.CkbRadarRL3.Name = "CkbRadarRL3"
        Me.CkbRadarRL3.Size = New System.Drawing.Size(46, 17)
        Me.CkbRadarRL3.TabIndex = 20
        Me.CkbRadarRL3.Tag = "TAG710"
        Me.CkbRadarRL3.Text = "RL3"
        Me.CkbRadarRL3.UseVisualStyleBackColor = True
        '
        'CkbRadarRL2
        '
        Me.CkbRadarRL2.AutoSize = True
        Me.CkbRadarRL2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CkbRadarRL2.Location = New System.Drawing.Point(20, 133)
        Me.CkbRadarRL2.Name = "CkbRadarRL2"
        Me.CkbRadarRL2.Size = New System.Drawing.Size(46, 17)
        Me.CkbRadarRL2.TabIndex = 21
        Me.CkbRadarRL2.Tag = "TAG709"
        Me.CkbRadarRL2.Text = "RL2"
        Me.CkbRadarRL2.UseVisualStyleBackColor = True
        '
        'CkbRadarRL1
        '
        Me.CkbRadarRL1.AutoSize = True
        Me.CkbRadarRL1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CkbRadarRL1.Location = New System.Drawing.Point(20, 110)
        Me.CkbRadarRL1.Name = "CkbRadarRL1"
        Me.CkbRadarRL1.Size = New System.Drawing.Size(46, 17)
        Me.CkbRadarRL1.TabIndex = 22
        Me.CkbRadarRL1.Tag = "TAG708"
        Me.CkbRadarRL1.Text = "RL1"
        Me.CkbRadarRL1.UseVisualStyleBackColor = True
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Gold
        Me.Label203.Location = New System.Drawing.Point(17, 91)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(123, 13)
        Me.Label203.TabIndex = 19
        Me.Label203.Tag = "TAG706"
        Me.Label203.Text = "If we are inside then"
        '
        'GroupBoxRangeLettura
        '
        Me.GroupBoxRangeLettura.Controls.Add(Me.TextBoxMaxDistanza)
        Me.GroupBoxRangeLettura.Controls.Add(Me.TextBoxMinDistanza)
        Me.GroupBoxRangeLettura.Controls.Add(Me.Label10)
        Me.GroupBoxRangeLettura.Controls.Add(Me.Label9)
        Me.GroupBoxRangeLettura.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxRangeLettura.Location = New System.Drawing.Point(3, 741)
        Me.GroupBoxRangeLettura.Name = "GroupBoxRangeLettura"
        Me.GroupBoxRangeLettura.Size = New System.Drawing.Size(468, 141)
        Me.GroupBoxRangeLettura.TabIndex = 217
        Me.GroupBoxRangeLettura.TabStop = False
        Me.GroupBoxRangeLettura.Tag = "TAG703"
        Me.GroupBoxRangeLettura.Text = "4. Reading range"
        Me.GroupBoxRangeLettura.Visible = False
        '
        'TextBoxMaxDistanza
        '
        Me.TextBoxMaxDistanza.Location = New System.Drawing.Point(120, 76)
        Me.TextBoxMaxDistanza.Name = "TextBoxMaxDistanza"
        Me.TextBoxMaxDistanza.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxMaxDistanza.TabIndex = 3
        '
        'TextBoxMinDistanza
        '
        Me.TextBoxMinDistanza.Location = New System.Drawing.Point(120, 29)
        Me.TextBoxMinDistanza.Name = "TextBoxMinDistanza"
        Me.TextBoxMinDistanza.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxMinDistanza.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(5, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Max readable distance"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Min. readable distance"
        '
        'GroupBoxRangeVoltaggio
        '
        Me.GroupBoxRangeVoltaggio.Controls.Add(Me.TextBoxMaxVoltaggio)
        Me.GroupBoxRangeVoltaggio.Controls.Add(Me.TextBoxMinVoltaggio)
        Me.GroupBoxRangeVoltaggio.Controls.Add(Me.Label12)
        Me.GroupBoxRangeVoltaggio.Controls.Add(Me.Label11)
        Me.GroupBoxRangeVoltaggio.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxRangeVoltaggio.Location = New System.Drawing.Point(3, 888)
        Me.GroupBoxRangeVoltaggio.Name = "GroupBoxRangeVoltaggio"
        Me.GroupBoxRangeVoltaggio.Size = New System.Drawing.Size(468, 152)
        Me.GroupBoxRangeVoltaggio.TabIndex = 218
        Me.GroupBoxRangeVoltaggio.TabStop = False
        Me.GroupBoxRangeVoltaggio.Tag = "TAG703"
        Me.GroupBoxRangeVoltaggio.Text = "5. Voltage range"
        Me.GroupBoxRangeVoltaggio.Visible = False
        '
        'TextBoxMaxVoltaggio
        '
        Me.TextBoxMaxVoltaggio.Location = New System.Drawing.Point(120, 85)
        Me.TextBoxMaxVoltaggio.Name = "TextBoxMaxVoltaggio"
        Me.TextBoxMaxVoltaggio.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxMaxVoltaggio.TabIndex = 4
        '
        'TextBoxMinVoltaggio
        '
        Me.TextBoxMinVoltaggio.Location = New System.Drawing.Point(120, 35)
        Me.TextBoxMinVoltaggio.Name = "TextBoxMinVoltaggio"
        Me.TextBoxMinVoltaggio.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxMinVoltaggio.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(1, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Max readable voltage"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(2, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Min readable voltage"
        '
        'GroupBoxRitardoAtt
        '
        Me.GroupBoxRitardoAtt.Controls.Add(Me.TextBoxRitardoDisattivazione)
        Me.GroupBoxRitardoAtt.Controls.Add(Me.Label16)
        Me.GroupBoxRitardoAtt.Controls.Add(Me.TextBoxRitardoAttivazione)
        Me.GroupBoxRitardoAtt.Controls.Add(Me.Label14)
        Me.GroupBoxRitardoAtt.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxRitardoAtt.Location = New System.Drawing.Point(3, 1046)
        Me.GroupBoxRitardoAtt.Name = "GroupBoxRitardoAtt"
        Me.GroupBoxRitardoAtt.Size = New System.Drawing.Size(468, 109)
        Me.GroupBoxRitardoAtt.TabIndex = 219
        Me.GroupBoxRitardoAtt.TabStop = False
        Me.GroupBoxRitardoAtt.Tag = "TAG703"
        Me.GroupBoxRitardoAtt.Text = "6. Delays"
        '
        'TextBoxRitardoDisattivazione
        '
        Me.TextBoxRitardoDisattivazione.Location = New System.Drawing.Point(171, 61)
        Me.TextBoxRitardoDisattivazione.Name = "TextBoxRitardoDisattivazione"
        Me.TextBoxRitardoDisattivazione.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRitardoDisattivazione.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(7, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(154, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Deactivation delay - Outside (s)"
        '
        'TextBoxRitardoAttivazione
        '
        Me.TextBoxRitardoAttivazione.Location = New System.Drawing.Point(171, 35)
        Me.TextBoxRitardoAttivazione.Name = "TextBoxRitardoAttivazione"
        Me.TextBoxRitardoAttivazione.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxRitardoAttivazione.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(7, 38)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(133, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Activation delay - Inside (s)"
        '
        'GroupBoxHyst
        '
        Me.GroupBoxHyst.Controls.Add(Me.TextBoxHysteresis)
        Me.GroupBoxHyst.Controls.Add(Me.Label13)
        Me.GroupBoxHyst.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxHyst.Location = New System.Drawing.Point(3, 1161)
        Me.GroupBoxHyst.Name = "GroupBoxHyst"
        Me.GroupBoxHyst.Size = New System.Drawing.Size(468, 86)
        Me.GroupBoxHyst.TabIndex = 220
        Me.GroupBoxHyst.TabStop = False
        Me.GroupBoxHyst.Tag = "TAG703"
        Me.GroupBoxHyst.Text = "7.  Hysteresis"
        Me.GroupBoxHyst.Visible = False
        '
        'TextBoxHysteresis
        '
        Me.TextBoxHysteresis.Location = New System.Drawing.Point(120, 35)
        Me.TextBoxHysteresis.Name = "TextBoxHysteresis"
        Me.TextBoxHysteresis.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxHysteresis.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(46, 38)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Centimeters"
        '
        'PanelRadarFixedTop
        '
        Me.PanelRadarFixedTop.Controls.Add(Me.CbStandAloneMode)
        Me.PanelRadarFixedTop.Controls.Add(Me.CheckBoxAvanzateRadar)
        Me.PanelRadarFixedTop.Location = New System.Drawing.Point(20, 3)
        Me.PanelRadarFixedTop.Name = "PanelRadarFixedTop"
        Me.PanelRadarFixedTop.Size = New System.Drawing.Size(433, 30)
        Me.PanelRadarFixedTop.TabIndex = 30
        Me.PanelRadarFixedTop.Tag = "DONTLOAD"
        '
        'CbStandAloneMode
        '
        Me.CbStandAloneMode.AutoSize = True
        Me.CbStandAloneMode.Location = New System.Drawing.Point(164, 7)
        Me.CbStandAloneMode.Name = "CbStandAloneMode"
        Me.CbStandAloneMode.Size = New System.Drawing.Size(112, 17)
        Me.CbStandAloneMode.TabIndex = 24
        Me.CbStandAloneMode.Tag = "DONTLOAD"
        Me.CbStandAloneMode.Text = "Stand-alone mode"
        Me.CbStandAloneMode.UseVisualStyleBackColor = True
        Me.CbStandAloneMode.Visible = False
        '
        'CheckBoxAvanzateRadar
        '
        Me.CheckBoxAvanzateRadar.AutoSize = True
        Me.CheckBoxAvanzateRadar.Location = New System.Drawing.Point(314, 7)
        Me.CheckBoxAvanzateRadar.Name = "CheckBoxAvanzateRadar"
        Me.CheckBoxAvanzateRadar.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxAvanzateRadar.TabIndex = 23
        Me.CheckBoxAvanzateRadar.Tag = "TAG186"
        Me.CheckBoxAvanzateRadar.Text = "Advanced mode"
        Me.CheckBoxAvanzateRadar.UseVisualStyleBackColor = True
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.ButtonWriteRadar)
        Me.Panel40.Controls.Add(Me.ButtonReadRadar)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel40.Location = New System.Drawing.Point(3, 510)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(786, 44)
        Me.Panel40.TabIndex = 18
        Me.Panel40.Tag = "DONTLOAD"
        '
        'ButtonWriteRadar
        '
        Me.ButtonWriteRadar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonWriteRadar.Image = CType(resources.GetObject("ButtonWriteRadar.Image"), System.Drawing.Image)
        Me.ButtonWriteRadar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonWriteRadar.Location = New System.Drawing.Point(701, 8)
        Me.ButtonWriteRadar.Name = "ButtonWriteRadar"
        Me.ButtonWriteRadar.Size = New System.Drawing.Size(78, 28)
        Me.ButtonWriteRadar.TabIndex = 7
        Me.ButtonWriteRadar.Tag = "BTMA79"
        Me.ButtonWriteRadar.Text = "Write"
        Me.ButtonWriteRadar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonWriteRadar.UseVisualStyleBackColor = True
        '
        'ButtonReadRadar
        '
        Me.ButtonReadRadar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonReadRadar.Image = CType(resources.GetObject("ButtonReadRadar.Image"), System.Drawing.Image)
        Me.ButtonReadRadar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonReadRadar.Location = New System.Drawing.Point(619, 8)
        Me.ButtonReadRadar.Name = "ButtonReadRadar"
        Me.ButtonReadRadar.Size = New System.Drawing.Size(78, 28)
        Me.ButtonReadRadar.TabIndex = 6
        Me.ButtonReadRadar.Tag = "BTMA45"
        Me.ButtonReadRadar.Text = "Read"
        Me.ButtonReadRadar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonReadRadar.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage1.Controls.Add(Me.PanelSwitchRele)
        Me.TabPage1.Controls.Add(Me.PanelButtonRele)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(792, 557)
        Me.TabPage1.TabIndex = 5
        Me.TabPage1.Text = "I/O Configuration"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel9, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel8, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel7, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 8
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(786, 447)
        Me.TableLayoutPanel3.TabIndex = 72
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 2
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RL3, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 183)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel9.TabIndex = 6
        '
        'RL3
        '
        Me.RL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RL3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL3.Location = New System.Drawing.Point(393, 0)
        Me.RL3.Name = "RL3"
        Me.RL3.Size = New System.Drawing.Size(384, 24)
        Me.RL3.TabIndex = 1
        Me.RL3.Text = "N/A"
        Me.RL3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(3, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(384, 24)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Relay 3:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.RL1, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(3, 123)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel8.TabIndex = 5
        '
        'RL1
        '
        Me.RL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL1.Location = New System.Drawing.Point(393, 0)
        Me.RL1.Name = "RL1"
        Me.RL1.Size = New System.Drawing.Size(384, 24)
        Me.RL1.TabIndex = 1
        Me.RL1.Text = "N/A"
        Me.RL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Location = New System.Drawing.Point(3, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(384, 24)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Relay 1:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.RL2, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 153)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel7.TabIndex = 4
        '
        'RL2
        '
        Me.RL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RL2.Location = New System.Drawing.Point(393, 0)
        Me.RL2.Name = "RL2"
        Me.RL2.Size = New System.Drawing.Size(384, 24)
        Me.RL2.TabIndex = 1
        Me.RL2.Text = "N/A"
        Me.RL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(3, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(384, 24)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Relay 2:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.IP4, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 93)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'IP4
        '
        Me.IP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP4.Location = New System.Drawing.Point(393, 0)
        Me.IP4.Name = "IP4"
        Me.IP4.Size = New System.Drawing.Size(384, 24)
        Me.IP4.TabIndex = 1
        Me.IP4.Text = "N/A"
        Me.IP4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(384, 24)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Negative sense Input :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.IP3, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 63)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'IP3
        '
        Me.IP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP3.Location = New System.Drawing.Point(393, 0)
        Me.IP3.Name = "IP3"
        Me.IP3.Size = New System.Drawing.Size(384, 24)
        Me.IP3.TabIndex = 1
        Me.IP3.Text = "N/A"
        Me.IP3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(3, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(384, 24)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Negative sense Input 1:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.IP2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 33)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'IP2
        '
        Me.IP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP2.Location = New System.Drawing.Point(393, 0)
        Me.IP2.Name = "IP2"
        Me.IP2.Size = New System.Drawing.Size(384, 24)
        Me.IP2.TabIndex = 1
        Me.IP2.Text = "N/A"
        Me.IP2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(3, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(384, 24)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Positive sense Input 2:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.IP1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(780, 24)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'IP1
        '
        Me.IP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IP1.Location = New System.Drawing.Point(393, 0)
        Me.IP1.Name = "IP1"
        Me.IP1.Size = New System.Drawing.Size(384, 24)
        Me.IP1.TabIndex = 1
        Me.IP1.Text = "N/A"
        Me.IP1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(384, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Positive sense Input 1:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelSwitchRele
        '
        Me.PanelSwitchRele.Controls.Add(Me.Panel6)
        Me.PanelSwitchRele.Controls.Add(Me.Panel5)
        Me.PanelSwitchRele.Controls.Add(Me.Panel4)
        Me.PanelSwitchRele.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelSwitchRele.Location = New System.Drawing.Point(3, 450)
        Me.PanelSwitchRele.Name = "PanelSwitchRele"
        Me.PanelSwitchRele.Size = New System.Drawing.Size(786, 60)
        Me.PanelSwitchRele.TabIndex = 70
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RL3NC)
        Me.Panel6.Controls.Add(Me.RL3NO)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(392, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 60)
        Me.Panel6.TabIndex = 2
        '
        'RL3NC
        '
        Me.RL3NC.AutoSize = True
        Me.RL3NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL3NC.Location = New System.Drawing.Point(0, 17)
        Me.RL3NC.Name = "RL3NC"
        Me.RL3NC.Size = New System.Drawing.Size(196, 17)
        Me.RL3NC.TabIndex = 1
        Me.RL3NC.TabStop = True
        Me.RL3NC.Text = "Relay 3 Normally Closed"
        Me.RL3NC.UseVisualStyleBackColor = True
        '
        'RL3NO
        '
        Me.RL3NO.AutoSize = True
        Me.RL3NO.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL3NO.Location = New System.Drawing.Point(0, 0)
        Me.RL3NO.Name = "RL3NO"
        Me.RL3NO.Size = New System.Drawing.Size(196, 17)
        Me.RL3NO.TabIndex = 0
        Me.RL3NO.TabStop = True
        Me.RL3NO.Text = "Relay 3 Normally Open"
        Me.RL3NO.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RL2NC)
        Me.Panel5.Controls.Add(Me.RL2NO)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(196, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(196, 60)
        Me.Panel5.TabIndex = 1
        '
        'RL2NC
        '
        Me.RL2NC.AutoSize = True
        Me.RL2NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL2NC.Location = New System.Drawing.Point(0, 17)
        Me.RL2NC.Name = "RL2NC"
        Me.RL2NC.Size = New System.Drawing.Size(196, 17)
        Me.RL2NC.TabIndex = 1
        Me.RL2NC.TabStop = True
        Me.RL2NC.Text = "Relay 2 Normally Closed"
        Me.RL2NC.UseVisualStyleBackColor = True
        '
        'RL2NO
        '
        Me.RL2NO.AutoSize = True
        Me.RL2NO.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL2NO.Location = New System.Drawing.Point(0, 0)
        Me.RL2NO.Name = "RL2NO"
        Me.RL2NO.Size = New System.Drawing.Size(196, 17)
        Me.RL2NO.TabIndex = 0
        Me.RL2NO.TabStop = True
        Me.RL2NO.Text = "Relay 2 Normally Open"
        Me.RL2NO.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RL1NC)
        Me.Panel4.Controls.Add(Me.RL1NO)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(196, 60)
        Me.Panel4.TabIndex = 0
        '
        'RL1NC
        '
        Me.RL1NC.AutoSize = True
        Me.RL1NC.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL1NC.Location = New System.Drawing.Point(0, 17)
        Me.RL1NC.Name = "RL1NC"
        Me.RL1NC.Size = New System.Drawing.Size(196, 17)
        Me.RL1NC.TabIndex = 1
        Me.RL1NC.TabStop = True
        Me.RL1NC.Text = "Relay 1 Normally Closed"
        Me.RL1NC.UseVisualStyleBackColor = True
        '
        'RL1NO
        '
        Me.RL1NO.AutoSize = True
        Me.RL1NO.Dock = System.Windows.Forms.DockStyle.Top
        Me.RL1NO.Location = New System.Drawing.Point(0, 0)
        Me.RL1NO.Name = "RL1NO"
        Me.RL1NO.Size = New System.Drawing.Size(196, 17)
        Me.RL1NO.TabIndex = 0
        Me.RL1NO.TabStop = True
        Me.RL1NO.Text = "Relay 1 Normally Open"
        Me.RL1NO.UseVisualStyleBackColor = True
        '
        'PanelButtonRele
        '
        Me.PanelButtonRele.Controls.Add(Me.BtnWriteRele)
        Me.PanelButtonRele.Controls.Add(Me.BtnReadRele)
        Me.PanelButtonRele.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelButtonRele.Location = New System.Drawing.Point(3, 510)
        Me.PanelButtonRele.Name = "PanelButtonRele"
        Me.PanelButtonRele.Size = New System.Drawing.Size(786, 44)
        Me.PanelButtonRele.TabIndex = 71
        Me.PanelButtonRele.Tag = "DONTLOAD"
        '
        'BtnWriteRele
        '
        Me.BtnWriteRele.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnWriteRele.Image = CType(resources.GetObject("BtnWriteRele.Image"), System.Drawing.Image)
        Me.BtnWriteRele.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnWriteRele.Location = New System.Drawing.Point(701, 8)
        Me.BtnWriteRele.Name = "BtnWriteRele"
        Me.BtnWriteRele.Size = New System.Drawing.Size(78, 28)
        Me.BtnWriteRele.TabIndex = 7
        Me.BtnWriteRele.Tag = "BTMA79"
        Me.BtnWriteRele.Text = "Write"
        Me.BtnWriteRele.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnWriteRele.UseVisualStyleBackColor = True
        '
        'BtnReadRele
        '
        Me.BtnReadRele.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnReadRele.Image = CType(resources.GetObject("BtnReadRele.Image"), System.Drawing.Image)
        Me.BtnReadRele.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnReadRele.Location = New System.Drawing.Point(619, 8)
        Me.BtnReadRele.Name = "BtnReadRele"
        Me.BtnReadRele.Size = New System.Drawing.Size(78, 28)
        Me.BtnReadRele.TabIndex = 6
        Me.BtnReadRele.Tag = "BTMA45"
        Me.BtnReadRele.Text = "Read"
        Me.BtnReadRele.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnReadRele.UseVisualStyleBackColor = True
        '
        'TabControlIO
        '
        Me.TabControlIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlIO.Location = New System.Drawing.Point(0, 0)
        Me.TabControlIO.Name = "TabControlIO"
        Me.TabControlIO.SelectedIndex = 0
        Me.TabControlIO.Size = New System.Drawing.Size(800, 583)
        Me.TabControlIO.TabIndex = 129
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBoxAt)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBoxUnlock)
        Me.Panel2.Controls.Add(Me.ComboBoxComPort)
        Me.Panel2.Controls.Add(Me.LabelInfo)
        Me.Panel2.Controls.Add(Me.BtnConnetti)
        Me.Panel2.Controls.Add(Me.BtnDisconnetti)
        Me.Panel2.Controls.Add(Me.PanelConnectionStatus)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 64)
        Me.Panel2.TabIndex = 128
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = My.Resources.Resources.icons8_aiuto_80
        Me.PictureBox4.Location = New System.Drawing.Point(707, 6)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(38, 38)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 131
        Me.PictureBox4.TabStop = False
        '
        'PictureBoxAt
        '
        Me.PictureBoxAt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxAt.Image = My.Resources.Resources.AT
        Me.PictureBoxAt.Location = New System.Drawing.Point(616, 6)
        Me.PictureBoxAt.Name = "PictureBoxAt"
        Me.PictureBoxAt.Size = New System.Drawing.Size(39, 38)
        Me.PictureBoxAt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxAt.TabIndex = 130
        Me.PictureBoxAt.TabStop = False
        Me.PictureBoxAt.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.Resources.icons8_informazioni_40__1_
        Me.PictureBox3.Location = New System.Drawing.Point(751, 8)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 36)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 129
        Me.PictureBox3.TabStop = False
        '
        'PictureBoxUnlock
        '
        Me.PictureBoxUnlock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxUnlock.Image = My.Resources.Resources.icons8_sblocca_2_64
        Me.PictureBoxUnlock.Location = New System.Drawing.Point(661, 6)
        Me.PictureBoxUnlock.Name = "PictureBoxUnlock"
        Me.PictureBoxUnlock.Size = New System.Drawing.Size(39, 38)
        Me.PictureBoxUnlock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxUnlock.TabIndex = 128
        Me.PictureBoxUnlock.TabStop = False
        Me.PictureBoxUnlock.Visible = False
        '
        'ComboBoxComPort
        '
        Me.ComboBoxComPort.FormattingEnabled = True
        Me.ComboBoxComPort.Location = New System.Drawing.Point(276, 7)
        Me.ComboBoxComPort.Name = "ComboBoxComPort"
        Me.ComboBoxComPort.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxComPort.TabIndex = 127
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelInfo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LabelInfo.Location = New System.Drawing.Point(218, 35)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(0, 13)
        Me.LabelInfo.TabIndex = 126
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 647)
        Me.Controls.Add(Me.PanelConf)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.Text = "Laser"
        Me.PanelConnectionStatus.ResumeLayout(False)
        Me.PanelConnectionStatus.PerformLayout()
        Me.PanelConf.ResumeLayout(False)
        Me.PanelRadar.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBoxInitRadar.ResumeLayout(False)
        Me.GroupBoxAttivaRadar.ResumeLayout(False)
        Me.GroupBoxAttivaRadar.PerformLayout()
        Me.GroupboxRadarError.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.PanelAdvancedRele.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.GroupBoxRangeLettura.ResumeLayout(False)
        Me.GroupBoxRangeLettura.PerformLayout()
        Me.GroupBoxRangeVoltaggio.ResumeLayout(False)
        Me.GroupBoxRangeVoltaggio.PerformLayout()
        Me.GroupBoxRitardoAtt.ResumeLayout(False)
        Me.GroupBoxRitardoAtt.PerformLayout()
        Me.GroupBoxHyst.ResumeLayout(False)
        Me.GroupBoxHyst.PerformLayout()
        Me.PanelRadarFixedTop.ResumeLayout(False)
        Me.PanelRadarFixedTop.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PanelSwitchRele.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PanelButtonRele.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxAt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxUnlock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
