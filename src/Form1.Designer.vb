<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.titleBar = New System.Windows.Forms.Panel()
        Me.iconForm = New System.Windows.Forms.PictureBox()
        Me.btnExit = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.portSelect = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.PortDLed13 = New System.Windows.Forms.PictureBox()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PortDDir13Label = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.PortDDir12Label = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.PortDLed12 = New System.Windows.Forms.PictureBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.PortDDir11Label = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.PortDLed11 = New System.Windows.Forms.PictureBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.PortDDir10Label = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.PortDLed10 = New System.Windows.Forms.PictureBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.PortDDir9Label = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.PortDLed9 = New System.Windows.Forms.PictureBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.PortDDir8Label = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.PortDLed8 = New System.Windows.Forms.PictureBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.PortBDir7Label = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.PortBLed7 = New System.Windows.Forms.PictureBox()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.PortBDir6Label = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.PortBLed6 = New System.Windows.Forms.PictureBox()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.PortBDir5Label = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.PortBLed5 = New System.Windows.Forms.PictureBox()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.PortBDir4Label = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.PortBLed4 = New System.Windows.Forms.PictureBox()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.PortBDir3Label = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.PortBLed3 = New System.Windows.Forms.PictureBox()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.PortBDir2Label = New System.Windows.Forms.Label()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.PortBLed2 = New System.Windows.Forms.PictureBox()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.PortBDir1Label = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.PortBLedRx = New System.Windows.Forms.PictureBox()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.PortBDir0Label = New System.Windows.Forms.Label()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.PortBLedTx = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtClear = New System.Windows.Forms.Button()
        Me.rstBoard = New System.Windows.Forms.CheckBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.titleBar.SuspendLayout()
        CType(Me.iconForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PortDLed13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel57.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PortDLed12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PortDLed11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PortDLed10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        CType(Me.PortDLed9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.PortDLed8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        CType(Me.PortBLed7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        CType(Me.PortBLed6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        CType(Me.PortBLed5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        CType(Me.PortBLed4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        CType(Me.PortBLed3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel55.SuspendLayout()
        CType(Me.PortBLed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel56.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        CType(Me.PortBLedRx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel64.SuspendLayout()
        CType(Me.PortBLedTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'titleBar
        '
        Me.titleBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.titleBar.Controls.Add(Me.iconForm)
        Me.titleBar.Controls.Add(Me.btnExit)
        Me.titleBar.Controls.Add(Me.lblTitle)
        Me.titleBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.titleBar.Location = New System.Drawing.Point(0, 0)
        Me.titleBar.Name = "titleBar"
        Me.titleBar.Size = New System.Drawing.Size(605, 34)
        Me.titleBar.TabIndex = 0
        '
        'iconForm
        '
        Me.iconForm.Image = My.Resources.Resources.white_logo
        Me.iconForm.Location = New System.Drawing.Point(9, 6)
        Me.iconForm.Name = "iconForm"
        Me.iconForm.Size = New System.Drawing.Size(22, 20)
        Me.iconForm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.iconForm.TabIndex = 1
        Me.iconForm.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.Image = My.Resources.Resources.window_close_solid1
        Me.btnExit.Location = New System.Drawing.Point(577, 6)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(20, 22)
        Me.btnExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnExit.TabIndex = 1
        Me.btnExit.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Dosis Medium", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(31, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(90, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "syvaVik"
        '
        'portSelect
        '
        Me.portSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.portSelect.Font = New System.Drawing.Font("Dosis Medium", 10.0!)
        Me.portSelect.FormattingEnabled = True
        Me.portSelect.Location = New System.Drawing.Point(109, 47)
        Me.portSelect.MaxLength = 6
        Me.portSelect.Name = "portSelect"
        Me.portSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.portSelect.Size = New System.Drawing.Size(68, 31)
        Me.portSelect.Sorted = True
        Me.portSelect.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "SERIAL PORT:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOpen
        '
        Me.btnOpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.btnOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpen.Font = New System.Drawing.Font("Dosis Medium", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnOpen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnOpen.Location = New System.Drawing.Point(210, 47)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(72, 31)
        Me.btnOpen.TabIndex = 3
        Me.btnOpen.Text = "OPEN"
        Me.btnOpen.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Dosis Medium", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnClose.Location = New System.Drawing.Point(210, 47)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 31)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "CLOSE"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "PORT"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(14, 97)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(60, 24)
        Me.Panel2.TabIndex = 18
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Location = New System.Drawing.Point(14, 127)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(60, 24)
        Me.Panel4.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 24)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "BIT"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Location = New System.Drawing.Point(14, 157)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(60, 24)
        Me.Panel5.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 24)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "PIN"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Location = New System.Drawing.Point(14, 187)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(60, 24)
        Me.Panel6.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 24)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "STATE"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Location = New System.Drawing.Point(15, 217)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(60, 24)
        Me.Panel7.TabIndex = 22
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 24)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "DIR"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Location = New System.Drawing.Point(91, 97)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(210, 24)
        Me.Panel8.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(210, 24)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "PORTD"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel11.Controls.Add(Me.PortDLed13)
        Me.Panel11.Location = New System.Drawing.Point(91, 187)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(30, 24)
        Me.Panel11.TabIndex = 26
        '
        'PortDLed13
        '
        Me.PortDLed13.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortDLed13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortDLed13.Location = New System.Drawing.Point(4, 4)
        Me.PortDLed13.Name = "D13"
        Me.PortDLed13.Size = New System.Drawing.Size(22, 16)
        Me.PortDLed13.TabIndex = 49
        Me.PortDLed13.TabStop = False
        Me.PortDLed13.Visible = False
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel57.Controls.Add(Me.Label52)
        Me.Panel57.Location = New System.Drawing.Point(307, 97)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(282, 24)
        Me.Panel57.TabIndex = 48
        '
        'Label52
        '
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(0, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(282, 24)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "PORTB"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(91, 157)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(30, 24)
        Me.Panel1.TabIndex = 49
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Dosis", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 24)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "D13"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.Location = New System.Drawing.Point(91, 127)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(30, 24)
        Me.Panel9.TabIndex = 50
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "5"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel10.Controls.Add(Me.PortDDir13Label)
        Me.Panel10.Location = New System.Drawing.Point(91, 217)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(30, 24)
        Me.Panel10.TabIndex = 51
        '
        'PortDDir13Label
        '
        Me.PortDDir13Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortDDir13Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortDDir13Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortDDir13Label.Location = New System.Drawing.Point(0, 0)
        Me.PortDDir13Label.Name = "dir13"
        Me.PortDDir13Label.Size = New System.Drawing.Size(30, 24)
        Me.PortDDir13Label.TabIndex = 11
        Me.PortDDir13Label.Text = "I"
        Me.PortDDir13Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel12.Controls.Add(Me.PortDDir12Label)
        Me.Panel12.Location = New System.Drawing.Point(127, 217)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(30, 24)
        Me.Panel12.TabIndex = 55
        '
        'PortDDir12Label
        '
        Me.PortDDir12Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortDDir12Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortDDir12Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortDDir12Label.Location = New System.Drawing.Point(0, 0)
        Me.PortDDir12Label.Name = "dir12"
        Me.PortDDir12Label.Size = New System.Drawing.Size(30, 24)
        Me.PortDDir12Label.TabIndex = 11
        Me.PortDDir12Label.Text = "I"
        Me.PortDDir12Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel13.Controls.Add(Me.Label7)
        Me.Panel13.Location = New System.Drawing.Point(127, 127)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(30, 24)
        Me.Panel13.TabIndex = 54
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 24)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel14.Controls.Add(Me.Label8)
        Me.Panel14.Location = New System.Drawing.Point(127, 157)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(30, 24)
        Me.Panel14.TabIndex = 53
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Dosis", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 24)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "D12"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel15.Controls.Add(Me.PortDLed12)
        Me.Panel15.Location = New System.Drawing.Point(127, 187)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(30, 24)
        Me.Panel15.TabIndex = 52
        '
        'PortDLed12
        '
        Me.PortDLed12.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortDLed12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortDLed12.Location = New System.Drawing.Point(4, 4)
        Me.PortDLed12.Name = "D12"
        Me.PortDLed12.Size = New System.Drawing.Size(22, 16)
        Me.PortDLed12.TabIndex = 49
        Me.PortDLed12.TabStop = False
        Me.PortDLed12.Visible = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel16.Controls.Add(Me.PortDDir11Label)
        Me.Panel16.Location = New System.Drawing.Point(163, 217)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(30, 24)
        Me.Panel16.TabIndex = 59
        '
        'PortDDir11Label
        '
        Me.PortDDir11Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortDDir11Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortDDir11Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortDDir11Label.Location = New System.Drawing.Point(0, 0)
        Me.PortDDir11Label.Name = "dir11"
        Me.PortDDir11Label.Size = New System.Drawing.Size(30, 24)
        Me.PortDDir11Label.TabIndex = 11
        Me.PortDDir11Label.Text = "I"
        Me.PortDDir11Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel17.Controls.Add(Me.Label10)
        Me.Panel17.Location = New System.Drawing.Point(163, 127)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(30, 24)
        Me.Panel17.TabIndex = 58
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 24)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "3"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel18.Controls.Add(Me.Label16)
        Me.Panel18.Location = New System.Drawing.Point(163, 157)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(30, 24)
        Me.Panel18.TabIndex = 57
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Dosis", 9.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 24)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "D11"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel19.Controls.Add(Me.PortDLed11)
        Me.Panel19.Location = New System.Drawing.Point(163, 187)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(30, 24)
        Me.Panel19.TabIndex = 56
        '
        'PortDLed11
        '
        Me.PortDLed11.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortDLed11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortDLed11.Location = New System.Drawing.Point(4, 4)
        Me.PortDLed11.Name = "D11"
        Me.PortDLed11.Size = New System.Drawing.Size(22, 16)
        Me.PortDLed11.TabIndex = 49
        Me.PortDLed11.TabStop = False
        Me.PortDLed11.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel20.Controls.Add(Me.PortDDir10Label)
        Me.Panel20.Location = New System.Drawing.Point(199, 217)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(30, 24)
        Me.Panel20.TabIndex = 63
        '
        'PortDDir10Label
        '
        Me.PortDDir10Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortDDir10Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortDDir10Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortDDir10Label.Location = New System.Drawing.Point(0, 0)
        Me.PortDDir10Label.Name = "dir10"
        Me.PortDDir10Label.Size = New System.Drawing.Size(30, 24)
        Me.PortDDir10Label.TabIndex = 11
        Me.PortDDir10Label.Text = "I"
        Me.PortDDir10Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel21.Controls.Add(Me.Label18)
        Me.Panel21.Location = New System.Drawing.Point(199, 127)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(30, 24)
        Me.Panel21.TabIndex = 62
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 24)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "2"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel22.Controls.Add(Me.Label19)
        Me.Panel22.Location = New System.Drawing.Point(199, 157)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(30, 24)
        Me.Panel22.TabIndex = 61
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Dosis", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 24)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "D10"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel23.Controls.Add(Me.PortDLed10)
        Me.Panel23.Location = New System.Drawing.Point(199, 187)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(30, 24)
        Me.Panel23.TabIndex = 60
        '
        'PortDLed10
        '
        Me.PortDLed10.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortDLed10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortDLed10.Location = New System.Drawing.Point(4, 4)
        Me.PortDLed10.Name = "D10"
        Me.PortDLed10.Size = New System.Drawing.Size(22, 16)
        Me.PortDLed10.TabIndex = 49
        Me.PortDLed10.TabStop = False
        Me.PortDLed10.Visible = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel24.Controls.Add(Me.PortDDir9Label)
        Me.Panel24.Location = New System.Drawing.Point(235, 217)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(30, 24)
        Me.Panel24.TabIndex = 67
        '
        'PortDDir9Label
        '
        Me.PortDDir9Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortDDir9Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortDDir9Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortDDir9Label.Location = New System.Drawing.Point(0, 0)
        Me.PortDDir9Label.Name = "dir9"
        Me.PortDDir9Label.Size = New System.Drawing.Size(30, 24)
        Me.PortDDir9Label.TabIndex = 11
        Me.PortDDir9Label.Text = "I"
        Me.PortDDir9Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel25.Controls.Add(Me.Label21)
        Me.Panel25.Location = New System.Drawing.Point(235, 127)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(30, 24)
        Me.Panel25.TabIndex = 66
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 24)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel26.Controls.Add(Me.Label22)
        Me.Panel26.Location = New System.Drawing.Point(235, 157)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(30, 24)
        Me.Panel26.TabIndex = 65
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 24)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "D9"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel27.Controls.Add(Me.PortDLed9)
        Me.Panel27.Location = New System.Drawing.Point(235, 187)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(30, 24)
        Me.Panel27.TabIndex = 64
        '
        'PortDLed9
        '
        Me.PortDLed9.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortDLed9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortDLed9.Location = New System.Drawing.Point(4, 4)
        Me.PortDLed9.Name = "D9"
        Me.PortDLed9.Size = New System.Drawing.Size(22, 16)
        Me.PortDLed9.TabIndex = 49
        Me.PortDLed9.TabStop = False
        Me.PortDLed9.Visible = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel28.Controls.Add(Me.PortDDir8Label)
        Me.Panel28.Location = New System.Drawing.Point(271, 217)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(30, 24)
        Me.Panel28.TabIndex = 71
        '
        'PortDDir8Label
        '
        Me.PortDDir8Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortDDir8Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortDDir8Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortDDir8Label.Location = New System.Drawing.Point(0, 0)
        Me.PortDDir8Label.Name = "dir8"
        Me.PortDDir8Label.Size = New System.Drawing.Size(30, 24)
        Me.PortDDir8Label.TabIndex = 11
        Me.PortDDir8Label.Text = "I"
        Me.PortDDir8Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel29.Controls.Add(Me.Label24)
        Me.Panel29.Location = New System.Drawing.Point(271, 127)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(30, 24)
        Me.Panel29.TabIndex = 70
        '
        'Label24
        '
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 24)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "0"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel30.Controls.Add(Me.Label25)
        Me.Panel30.Location = New System.Drawing.Point(271, 157)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(30, 24)
        Me.Panel30.TabIndex = 69
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 24)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "D8"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel31.Controls.Add(Me.PortDLed8)
        Me.Panel31.Location = New System.Drawing.Point(271, 187)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(30, 24)
        Me.Panel31.TabIndex = 68
        '
        'PortDLed8
        '
        Me.PortDLed8.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortDLed8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortDLed8.Location = New System.Drawing.Point(4, 4)
        Me.PortDLed8.Name = "D8"
        Me.PortDLed8.Size = New System.Drawing.Size(22, 16)
        Me.PortDLed8.TabIndex = 49
        Me.PortDLed8.TabStop = False
        Me.PortDLed8.Visible = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel32.Controls.Add(Me.PortBDir7Label)
        Me.Panel32.Location = New System.Drawing.Point(307, 217)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(30, 24)
        Me.Panel32.TabIndex = 75
        '
        'PortBDir7Label
        '
        Me.PortBDir7Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir7Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir7Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir7Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir7Label.Name = "dir7"
        Me.PortBDir7Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir7Label.TabIndex = 11
        Me.PortBDir7Label.Text = "I"
        Me.PortBDir7Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel33.Controls.Add(Me.Label27)
        Me.Panel33.Location = New System.Drawing.Point(307, 127)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(30, 24)
        Me.Panel33.TabIndex = 74
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 24)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "7"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel34.Controls.Add(Me.Label28)
        Me.Panel34.Location = New System.Drawing.Point(307, 157)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(30, 24)
        Me.Panel34.TabIndex = 73
        '
        'Label28
        '
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 24)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "D7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel35.Controls.Add(Me.PortBLed7)
        Me.Panel35.Location = New System.Drawing.Point(307, 187)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(30, 24)
        Me.Panel35.TabIndex = 72
        '
        'PortBLed7
        '
        Me.PortBLed7.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLed7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLed7.Location = New System.Drawing.Point(4, 4)
        Me.PortBLed7.Name = "D7"
        Me.PortBLed7.Size = New System.Drawing.Size(22, 16)
        Me.PortBLed7.TabIndex = 49
        Me.PortBLed7.TabStop = False
        Me.PortBLed7.Visible = False
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel36.Controls.Add(Me.PortBDir6Label)
        Me.Panel36.Location = New System.Drawing.Point(343, 217)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(30, 24)
        Me.Panel36.TabIndex = 79
        '
        'PortBDir6Label
        '
        Me.PortBDir6Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir6Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir6Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir6Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir6Label.Name = "dir6"
        Me.PortBDir6Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir6Label.TabIndex = 11
        Me.PortBDir6Label.Text = "I"
        Me.PortBDir6Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel37.Controls.Add(Me.Label30)
        Me.Panel37.Location = New System.Drawing.Point(343, 127)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(30, 24)
        Me.Panel37.TabIndex = 78
        '
        'Label30
        '
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 24)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "6"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel38.Controls.Add(Me.Label31)
        Me.Panel38.Location = New System.Drawing.Point(343, 157)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(30, 24)
        Me.Panel38.TabIndex = 77
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 24)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "D6"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel39.Controls.Add(Me.PortBLed6)
        Me.Panel39.Location = New System.Drawing.Point(343, 187)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(30, 24)
        Me.Panel39.TabIndex = 76
        '
        'PortBLed6
        '
        Me.PortBLed6.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLed6.Location = New System.Drawing.Point(4, 4)
        Me.PortBLed6.Name = "D6"
        Me.PortBLed6.Size = New System.Drawing.Size(22, 16)
        Me.PortBLed6.TabIndex = 49
        Me.PortBLed6.TabStop = False
        Me.PortBLed6.Visible = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel40.Controls.Add(Me.PortBDir5Label)
        Me.Panel40.Location = New System.Drawing.Point(379, 217)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(30, 24)
        Me.Panel40.TabIndex = 83
        '
        'PortBDir5Label
        '
        Me.PortBDir5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir5Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir5Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir5Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir5Label.Name = "dir5"
        Me.PortBDir5Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir5Label.TabIndex = 11
        Me.PortBDir5Label.Text = "I"
        Me.PortBDir5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel41.Controls.Add(Me.Label33)
        Me.Panel41.Location = New System.Drawing.Point(379, 127)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(30, 24)
        Me.Panel41.TabIndex = 82
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(30, 24)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "5"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel42.Controls.Add(Me.Label34)
        Me.Panel42.Location = New System.Drawing.Point(379, 157)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(30, 24)
        Me.Panel42.TabIndex = 81
        '
        'Label34
        '
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 24)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "D5"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel43.Controls.Add(Me.PortBLed5)
        Me.Panel43.Location = New System.Drawing.Point(379, 187)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(30, 24)
        Me.Panel43.TabIndex = 80
        '
        'PortBLed5
        '
        Me.PortBLed5.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLed5.Location = New System.Drawing.Point(4, 4)
        Me.PortBLed5.Name = "D5"
        Me.PortBLed5.Size = New System.Drawing.Size(22, 16)
        Me.PortBLed5.TabIndex = 49
        Me.PortBLed5.TabStop = False
        Me.PortBLed5.Visible = False
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel44.Controls.Add(Me.PortBDir4Label)
        Me.Panel44.Location = New System.Drawing.Point(415, 217)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(30, 24)
        Me.Panel44.TabIndex = 87
        '
        'PortBDir4Label
        '
        Me.PortBDir4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir4Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir4Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir4Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir4Label.Name = "dir4"
        Me.PortBDir4Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir4Label.TabIndex = 11
        Me.PortBDir4Label.Text = "I"
        Me.PortBDir4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel45.Controls.Add(Me.Label36)
        Me.Panel45.Location = New System.Drawing.Point(415, 127)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(30, 24)
        Me.Panel45.TabIndex = 86
        '
        'Label36
        '
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 24)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel46.Controls.Add(Me.Label37)
        Me.Panel46.Location = New System.Drawing.Point(415, 157)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(30, 24)
        Me.Panel46.TabIndex = 85
        '
        'Label37
        '
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 24)
        Me.Label37.TabIndex = 11
        Me.Label37.Text = "D4"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel47.Controls.Add(Me.PortBLed4)
        Me.Panel47.Location = New System.Drawing.Point(415, 187)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(30, 24)
        Me.Panel47.TabIndex = 84
        '
        'PortBLed4
        '
        Me.PortBLed4.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLed4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLed4.Location = New System.Drawing.Point(4, 4)
        Me.PortBLed4.Name = "D4"
        Me.PortBLed4.Size = New System.Drawing.Size(22, 16)
        Me.PortBLed4.TabIndex = 49
        Me.PortBLed4.TabStop = False
        Me.PortBLed4.Visible = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel48.Controls.Add(Me.PortBDir3Label)
        Me.Panel48.Location = New System.Drawing.Point(451, 217)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(30, 24)
        Me.Panel48.TabIndex = 91
        '
        'PortBDir3Label
        '
        Me.PortBDir3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir3Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir3Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir3Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir3Label.Name = "dir3"
        Me.PortBDir3Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir3Label.TabIndex = 11
        Me.PortBDir3Label.Text = "I"
        Me.PortBDir3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel49.Controls.Add(Me.Label39)
        Me.Panel49.Location = New System.Drawing.Point(451, 127)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(30, 24)
        Me.Panel49.TabIndex = 90
        '
        'Label39
        '
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 24)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "3"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel50.Controls.Add(Me.Label40)
        Me.Panel50.Location = New System.Drawing.Point(451, 157)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(30, 24)
        Me.Panel50.TabIndex = 89
        '
        'Label40
        '
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 24)
        Me.Label40.TabIndex = 11
        Me.Label40.Text = "D3"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel51.Controls.Add(Me.PortBLed3)
        Me.Panel51.Location = New System.Drawing.Point(451, 187)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(30, 24)
        Me.Panel51.TabIndex = 88
        '
        'PortBLed3
        '
        Me.PortBLed3.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLed3.Location = New System.Drawing.Point(4, 4)
        Me.PortBLed3.Name = "D3"
        Me.PortBLed3.Size = New System.Drawing.Size(22, 16)
        Me.PortBLed3.TabIndex = 49
        Me.PortBLed3.TabStop = False
        Me.PortBLed3.Visible = False
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel52.Controls.Add(Me.PortBDir2Label)
        Me.Panel52.Location = New System.Drawing.Point(487, 217)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(30, 24)
        Me.Panel52.TabIndex = 95
        '
        'PortBDir2Label
        '
        Me.PortBDir2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir2Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir2Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir2Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir2Label.Name = "dir2"
        Me.PortBDir2Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir2Label.TabIndex = 11
        Me.PortBDir2Label.Text = "I"
        Me.PortBDir2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel53.Controls.Add(Me.Label42)
        Me.Panel53.Location = New System.Drawing.Point(487, 127)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(30, 24)
        Me.Panel53.TabIndex = 94
        '
        'Label42
        '
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 24)
        Me.Label42.TabIndex = 11
        Me.Label42.Text = "2"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel54.Controls.Add(Me.Label43)
        Me.Panel54.Location = New System.Drawing.Point(487, 157)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(30, 24)
        Me.Panel54.TabIndex = 93
        '
        'Label43
        '
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(0, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 24)
        Me.Label43.TabIndex = 11
        Me.Label43.Text = "D2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel55.Controls.Add(Me.PortBLed2)
        Me.Panel55.Location = New System.Drawing.Point(487, 187)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(30, 24)
        Me.Panel55.TabIndex = 92
        '
        'PortBLed2
        '
        Me.PortBLed2.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLed2.Location = New System.Drawing.Point(4, 4)
        Me.PortBLed2.Name = "D2"
        Me.PortBLed2.Size = New System.Drawing.Size(22, 16)
        Me.PortBLed2.TabIndex = 49
        Me.PortBLed2.TabStop = False
        Me.PortBLed2.Visible = False
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel56.Controls.Add(Me.PortBDir1Label)
        Me.Panel56.Location = New System.Drawing.Point(523, 217)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(30, 24)
        Me.Panel56.TabIndex = 99
        '
        'PortBDir1Label
        '
        Me.PortBDir1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir1Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir1Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir1Label.Name = "dir1"
        Me.PortBDir1Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir1Label.TabIndex = 11
        Me.PortBDir1Label.Text = "I"
        Me.PortBDir1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel58.Controls.Add(Me.Label45)
        Me.Panel58.Location = New System.Drawing.Point(523, 127)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(30, 24)
        Me.Panel58.TabIndex = 98
        '
        'Label45
        '
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(0, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 24)
        Me.Label45.TabIndex = 11
        Me.Label45.Text = "1"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel59.Controls.Add(Me.Label46)
        Me.Panel59.Location = New System.Drawing.Point(523, 157)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(30, 24)
        Me.Panel59.TabIndex = 97
        '
        'Label46
        '
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 24)
        Me.Label46.TabIndex = 11
        Me.Label46.Text = "RX"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel60.Controls.Add(Me.PortBLedRx)
        Me.Panel60.Location = New System.Drawing.Point(523, 187)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(30, 24)
        Me.Panel60.TabIndex = 96
        '
        'PortBLedRx
        '
        Me.PortBLedRx.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLedRx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLedRx.Location = New System.Drawing.Point(4, 4)
        Me.PortBLedRx.Name = "D1"
        Me.PortBLedRx.Size = New System.Drawing.Size(22, 16)
        Me.PortBLedRx.TabIndex = 49
        Me.PortBLedRx.TabStop = False
        Me.PortBLedRx.Visible = False
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel61.Controls.Add(Me.PortBDir0Label)
        Me.Panel61.Location = New System.Drawing.Point(559, 217)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(30, 24)
        Me.Panel61.TabIndex = 103
        '
        'PortBDir0Label
        '
        Me.PortBDir0Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PortBDir0Label.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.PortBDir0Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PortBDir0Label.Location = New System.Drawing.Point(0, 0)
        Me.PortBDir0Label.Name = "dir0"
        Me.PortBDir0Label.Size = New System.Drawing.Size(30, 24)
        Me.PortBDir0Label.TabIndex = 11
        Me.PortBDir0Label.Text = "I"
        Me.PortBDir0Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel62.Controls.Add(Me.Label48)
        Me.Panel62.Location = New System.Drawing.Point(559, 127)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(30, 24)
        Me.Panel62.TabIndex = 102
        '
        'Label48
        '
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 24)
        Me.Label48.TabIndex = 11
        Me.Label48.Text = "0"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.Panel63.Controls.Add(Me.Label49)
        Me.Panel63.Location = New System.Drawing.Point(559, 157)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(30, 24)
        Me.Panel63.TabIndex = 101
        '
        'Label49
        '
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 24)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "TX"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel64.Controls.Add(Me.PortBLedTx)
        Me.Panel64.Location = New System.Drawing.Point(559, 187)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(30, 24)
        Me.Panel64.TabIndex = 100
        '
        'PortBLedTx
        '
        Me.PortBLedTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.PortBLedTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortBLedTx.Location = New System.Drawing.Point(4, 4)
        Me.PortBLedTx.Name = "D0"
        Me.PortBLedTx.Size = New System.Drawing.Size(22, 16)
        Me.PortBLedTx.TabIndex = 49
        Me.PortBLedTx.TabStop = False
        Me.PortBLedTx.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(14, 288)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(575, 129)
        Me.TextBox1.TabIndex = 104
        Me.TextBox1.WordWrap = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(14, 260)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(132, 23)
        Me.Label50.TabIndex = 106
        Me.Label50.Text = "SERIAL MONITOR:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtClear
        '
        Me.txtClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.txtClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtClear.Font = New System.Drawing.Font("Dosis Medium", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtClear.Location = New System.Drawing.Point(517, 423)
        Me.txtClear.Name = "txtClear"
        Me.txtClear.Size = New System.Drawing.Size(72, 31)
        Me.txtClear.TabIndex = 107
        Me.txtClear.Text = "Limpiar"
        Me.txtClear.UseVisualStyleBackColor = False
        '
        'rstBoard
        '
        Me.rstBoard.AutoSize = True
        Me.rstBoard.Font = New System.Drawing.Font("Dosis", 10.0!)
        Me.rstBoard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rstBoard.Location = New System.Drawing.Point(292, 49)
        Me.rstBoard.Name = "rstBoard"
        Me.rstBoard.Size = New System.Drawing.Size(117, 27)
        Me.rstBoard.TabIndex = 109
        Me.rstBoard.Text = "Reset Board?"
        Me.rstBoard.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(131, Byte), Integer))
        Me.btnRefresh.BackgroundImage = My.Resources.Resources.sync_solid
        Me.btnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Font = New System.Drawing.Font("Dosis Medium", 8.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.btnRefresh.Location = New System.Drawing.Point(177, 47)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(27, 31)
        Me.btnRefresh.TabIndex = 108
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(605, 469)
        Me.Controls.Add(Me.rstBoard)
        Me.Controls.Add(Me.txtClear)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel61)
        Me.Controls.Add(Me.Panel62)
        Me.Controls.Add(Me.Panel63)
        Me.Controls.Add(Me.Panel64)
        Me.Controls.Add(Me.Panel56)
        Me.Controls.Add(Me.Panel58)
        Me.Controls.Add(Me.Panel59)
        Me.Controls.Add(Me.Panel60)
        Me.Controls.Add(Me.Panel52)
        Me.Controls.Add(Me.Panel53)
        Me.Controls.Add(Me.Panel54)
        Me.Controls.Add(Me.Panel55)
        Me.Controls.Add(Me.Panel48)
        Me.Controls.Add(Me.Panel49)
        Me.Controls.Add(Me.Panel50)
        Me.Controls.Add(Me.Panel51)
        Me.Controls.Add(Me.Panel44)
        Me.Controls.Add(Me.Panel45)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.Panel47)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel43)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel57)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.portSelect)
        Me.Controls.Add(Me.titleBar)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnRefresh)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "syvaVik"
        Me.titleBar.ResumeLayout(False)
        Me.titleBar.PerformLayout()
        CType(Me.iconForm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.PortDLed13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel57.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.PortDLed12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        CType(Me.PortDLed11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PortDLed10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        CType(Me.PortDLed9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        CType(Me.PortDLed8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        CType(Me.PortBLed7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        CType(Me.PortBLed6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        CType(Me.PortBLed5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        CType(Me.PortBLed4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel48.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        CType(Me.PortBLed3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel52.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        CType(Me.PortBLed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel56.ResumeLayout(False)
        Me.Panel58.ResumeLayout(False)
        Me.Panel59.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        CType(Me.PortBLedRx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel61.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.Panel63.ResumeLayout(False)
        Me.Panel64.ResumeLayout(False)
        CType(Me.PortBLedTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titleBar As Panel
    Friend WithEvents lblTitle As Label
    Friend WithEvents btnExit As PictureBox
    Friend WithEvents iconForm As PictureBox
    Friend WithEvents portSelect As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnOpen As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents PortDLed13 As PictureBox
    Friend WithEvents Panel57 As Panel
    Friend WithEvents Label52 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel10 As Panel
    Friend WithEvents PortDDir13Label As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents PortDDir12Label As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel15 As Panel
    Friend WithEvents PortDLed12 As PictureBox
    Friend WithEvents Panel16 As Panel
    Friend WithEvents PortDDir11Label As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents PortDLed11 As PictureBox
    Friend WithEvents Panel20 As Panel
    Friend WithEvents PortDDir10Label As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Panel23 As Panel
    Friend WithEvents PortDLed10 As PictureBox
    Friend WithEvents Panel24 As Panel
    Friend WithEvents PortDDir9Label As Label
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel26 As Panel
    Friend WithEvents Label22 As Label
    Friend WithEvents Panel27 As Panel
    Friend WithEvents PortDLed9 As PictureBox
    Friend WithEvents Panel28 As Panel
    Friend WithEvents PortDDir8Label As Label
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label24 As Label
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents Panel31 As Panel
    Friend WithEvents PortDLed8 As PictureBox
    Friend WithEvents Panel32 As Panel
    Friend WithEvents PortBDir7Label As Label
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label28 As Label
    Friend WithEvents Panel35 As Panel
    Friend WithEvents PortBLed7 As PictureBox
    Friend WithEvents Panel36 As Panel
    Friend WithEvents PortBDir6Label As Label
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Label30 As Label
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Label31 As Label
    Friend WithEvents Panel39 As Panel
    Friend WithEvents PortBLed6 As PictureBox
    Friend WithEvents Panel40 As Panel
    Friend WithEvents PortBDir5Label As Label
    Friend WithEvents Panel41 As Panel
    Friend WithEvents Label33 As Label
    Friend WithEvents Panel42 As Panel
    Friend WithEvents Label34 As Label
    Friend WithEvents Panel43 As Panel
    Friend WithEvents PortBLed5 As PictureBox
    Friend WithEvents Panel44 As Panel
    Friend WithEvents PortBDir4Label As Label
    Friend WithEvents Panel45 As Panel
    Friend WithEvents Label36 As Label
    Friend WithEvents Panel46 As Panel
    Friend WithEvents Label37 As Label
    Friend WithEvents Panel47 As Panel
    Friend WithEvents PortBLed4 As PictureBox
    Friend WithEvents Panel48 As Panel
    Friend WithEvents PortBDir3Label As Label
    Friend WithEvents Panel49 As Panel
    Friend WithEvents Label39 As Label
    Friend WithEvents Panel50 As Panel
    Friend WithEvents Label40 As Label
    Friend WithEvents Panel51 As Panel
    Friend WithEvents PortBLed3 As PictureBox
    Friend WithEvents Panel52 As Panel
    Friend WithEvents PortBDir2Label As Label
    Friend WithEvents Panel53 As Panel
    Friend WithEvents Label42 As Label
    Friend WithEvents Panel54 As Panel
    Friend WithEvents Label43 As Label
    Friend WithEvents Panel55 As Panel
    Friend WithEvents PortBLed2 As PictureBox
    Friend WithEvents Panel56 As Panel
    Friend WithEvents PortBDir1Label As Label
    Friend WithEvents Panel58 As Panel
    Friend WithEvents Label45 As Label
    Friend WithEvents Panel59 As Panel
    Friend WithEvents Label46 As Label
    Friend WithEvents Panel60 As Panel
    Friend WithEvents PortBLedRx As PictureBox
    Friend WithEvents Panel61 As Panel
    Friend WithEvents PortBDir0Label As Label
    Friend WithEvents Panel62 As Panel
    Friend WithEvents Label48 As Label
    Friend WithEvents Panel63 As Panel
    Friend WithEvents Label49 As Label
    Friend WithEvents Panel64 As Panel
    Friend WithEvents PortBLedTx As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label50 As Label
    Friend WithEvents txtClear As Button
    Friend WithEvents btnRefresh As Button
    Friend WithEvents rstBoard As CheckBox
End Class
