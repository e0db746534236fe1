Partial Class TimerFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TimerFrm))
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.PanelCabin1 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin1 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin1 = New System.Windows.Forms.Label
        Me.LblTimeCabin1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LblNameCabin1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLblCabin1 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin6 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin6 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin6 = New System.Windows.Forms.Label
        Me.LblTimeCabin6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LblNameCabin6 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.LinkLblCabin6 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin11 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin11 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin11 = New System.Windows.Forms.Label
        Me.LblTimeCabin11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.LblNameCabin11 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.LinkLblCabin11 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin16 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin16 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin16 = New System.Windows.Forms.Label
        Me.LblTimeCabin16 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.LblNameCabin16 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.LinkLblCabin16 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin2 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin2 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin2 = New System.Windows.Forms.Label
        Me.LblTimeCabin2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.LblNameCabin2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LinkLblCabin2 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin3 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin3 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin3 = New System.Windows.Forms.Label
        Me.LblTimeCabin3 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LblNameCabin3 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.LinkLblCabin3 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin4 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin4 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin4 = New System.Windows.Forms.Label
        Me.LblTimeCabin4 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LblNameCabin4 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.LinkLblCabin4 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin5 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin5 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin5 = New System.Windows.Forms.Label
        Me.LblTimeCabin5 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.LblNameCabin5 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LinkLblCabin5 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin12 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin12 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin12 = New System.Windows.Forms.Label
        Me.LblTimeCabin12 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.LblNameCabin12 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.LinkLblCabin12 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin7 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin7 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin7 = New System.Windows.Forms.Label
        Me.LblTimeCabin7 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.LblNameCabin7 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.LinkLblCabin7 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin18 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin18 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin18 = New System.Windows.Forms.Label
        Me.LblTimeCabin18 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.LblNameCabin18 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.LinkLblCabin18 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin13 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin13 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin13 = New System.Windows.Forms.Label
        Me.LblTimeCabin13 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.LblNameCabin13 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.LinkLblCabin13 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin8 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin8 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin8 = New System.Windows.Forms.Label
        Me.LblTimeCabin8 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.LblNameCabin8 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.LinkLblCabin8 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin19 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin19 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin19 = New System.Windows.Forms.Label
        Me.LblTimeCabin19 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.LblNameCabin19 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.LinkLblCabin19 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin14 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin14 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin14 = New System.Windows.Forms.Label
        Me.LblTimeCabin14 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.LblNameCabin14 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.LinkLblCabin14 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin9 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin9 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin9 = New System.Windows.Forms.Label
        Me.LblTimeCabin9 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.LblNameCabin9 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.LinkLblCabin9 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin20 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin20 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin20 = New System.Windows.Forms.Label
        Me.LblTimeCabin20 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.LblNameCabin20 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.LinkLblCabin20 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin15 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin15 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin15 = New System.Windows.Forms.Label
        Me.LblTimeCabin15 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.LblNameCabin15 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.LinkLblCabin15 = New System.Windows.Forms.LinkLabel
        Me.PanelCabin10 = New System.Windows.Forms.Panel
        Me.TxtSnoCabin10 = New System.Windows.Forms.TextBox
        Me.LblDurationCabin10 = New System.Windows.Forms.Label
        Me.LblTimeCabin10 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.LblNameCabin10 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.LinkLblCabin10 = New System.Windows.Forms.LinkLabel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.TimerCabin1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin3 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin4 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin5 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin6 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin7 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin8 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin9 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin10 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin11 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin12 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin13 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin14 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin15 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin16 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin17 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin18 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin19 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCabin20 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.LinkLblCabin17 = New System.Windows.Forms.LinkLabel
        Me.Label74 = New System.Windows.Forms.Label
        Me.LblNameCabin17 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.LblTimeCabin17 = New System.Windows.Forms.Label
        Me.LblDurationCabin17 = New System.Windows.Forms.Label
        Me.TxtSnoCabin17 = New System.Windows.Forms.TextBox
        Me.PanelCabin17 = New System.Windows.Forms.Panel
        Me.Panel5.SuspendLayout()
        Me.PanelCabin1.SuspendLayout()
        Me.PanelCabin6.SuspendLayout()
        Me.PanelCabin11.SuspendLayout()
        Me.PanelCabin16.SuspendLayout()
        Me.PanelCabin2.SuspendLayout()
        Me.PanelCabin3.SuspendLayout()
        Me.PanelCabin4.SuspendLayout()
        Me.PanelCabin5.SuspendLayout()
        Me.PanelCabin12.SuspendLayout()
        Me.PanelCabin7.SuspendLayout()
        Me.PanelCabin18.SuspendLayout()
        Me.PanelCabin13.SuspendLayout()
        Me.PanelCabin8.SuspendLayout()
        Me.PanelCabin19.SuspendLayout()
        Me.PanelCabin14.SuspendLayout()
        Me.PanelCabin9.SuspendLayout()
        Me.PanelCabin20.SuspendLayout()
        Me.PanelCabin15.SuspendLayout()
        Me.PanelCabin10.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelCabin17.SuspendLayout()
        Me.SuspendLayout()
        'Panel5
        Me.Panel5.BackColor = System.Drawing.Color.DimGray
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Location = New System.Drawing.Point(-1, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(981, 46)
        Me.Panel5.TabIndex = 1019
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(208, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "COMPUTER GRAPHIC'S"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Monotype Corsiva", 21.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(8, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(200, 36)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "PrideFen"
        'PanelCabin1
        Me.PanelCabin1.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin1.Controls.Add(Me.TxtSnoCabin1)
        Me.PanelCabin1.Controls.Add(Me.LblDurationCabin1)
        Me.PanelCabin1.Controls.Add(Me.LblTimeCabin1)
        Me.PanelCabin1.Controls.Add(Me.Label5)
        Me.PanelCabin1.Controls.Add(Me.Label4)
        Me.PanelCabin1.Controls.Add(Me.LblNameCabin1)
        Me.PanelCabin1.Controls.Add(Me.Label2)
        Me.PanelCabin1.Controls.Add(Me.LinkLblCabin1)
        Me.PanelCabin1.Location = New System.Drawing.Point(48, 70)
        Me.PanelCabin1.Name = "PanelCabin1"
        Me.PanelCabin1.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin1.TabIndex = 0
        'TxtSnoCabin1
        Me.TxtSnoCabin1.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin1.Location = New System.Drawing.Point(101, 88)
        Me.TxtSnoCabin1.Name = "TxtSnoCabin1"
        Me.TxtSnoCabin1.ReadOnly = True
        Me.TxtSnoCabin1.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin1.TabIndex = 114
        Me.TxtSnoCabin1.Visible = False
        'LblDurationCabin1
        Me.LblDurationCabin1.AutoSize = True
        Me.LblDurationCabin1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin1.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin1.Location = New System.Drawing.Point(68, 69)
        Me.LblDurationCabin1.Name = "LblDurationCabin1"
        Me.LblDurationCabin1.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin1.TabIndex = 112
        'LblTimeCabin1
        Me.LblTimeCabin1.AutoSize = True
        Me.LblTimeCabin1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin1.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin1.Location = New System.Drawing.Point(68, 50)
        Me.LblTimeCabin1.Name = "LblTimeCabin1"
        Me.LblTimeCabin1.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin1.TabIndex = 111
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 15)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Duration :"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 15)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Login :"
        'LblNameCabin1
        Me.LblNameCabin1.AutoSize = True
        Me.LblNameCabin1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin1.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin1.Location = New System.Drawing.Point(68, 31)
        Me.LblNameCabin1.Name = "LblNameCabin1"
        Me.LblNameCabin1.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin1.TabIndex = 108
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(21, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 15)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "Name :"
        'LinkLblCabin1
        Me.LinkLblCabin1.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin1.AutoSize = True
        Me.LinkLblCabin1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin1.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin1.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin1.Location = New System.Drawing.Point(73, 5)
        Me.LinkLblCabin1.Name = "LinkLblCabin1"
        Me.LinkLblCabin1.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin1.TabIndex = 0
        Me.LinkLblCabin1.TabStop = True
        Me.LinkLblCabin1.Text = "Cabin 1"
        Me.LinkLblCabin1.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin6
        Me.PanelCabin6.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin6.Controls.Add(Me.TxtSnoCabin6)
        Me.PanelCabin6.Controls.Add(Me.LblDurationCabin6)
        Me.PanelCabin6.Controls.Add(Me.LblTimeCabin6)
        Me.PanelCabin6.Controls.Add(Me.Label7)
        Me.PanelCabin6.Controls.Add(Me.Label8)
        Me.PanelCabin6.Controls.Add(Me.LblNameCabin6)
        Me.PanelCabin6.Controls.Add(Me.Label12)
        Me.PanelCabin6.Controls.Add(Me.LinkLblCabin6)
        Me.PanelCabin6.Location = New System.Drawing.Point(268, 70)
        Me.PanelCabin6.Name = "PanelCabin6"
        Me.PanelCabin6.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin6.TabIndex = 5
        'TxtSnoCabin6
        Me.TxtSnoCabin6.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin6.Location = New System.Drawing.Point(95, 88)
        Me.TxtSnoCabin6.Name = "TxtSnoCabin6"
        Me.TxtSnoCabin6.ReadOnly = True
        Me.TxtSnoCabin6.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin6.TabIndex = 124
        Me.TxtSnoCabin6.Visible = False
        'LblDurationCabin6
        Me.LblDurationCabin6.AutoSize = True
        Me.LblDurationCabin6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin6.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin6.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin6.Name = "LblDurationCabin6"
        Me.LblDurationCabin6.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin6.TabIndex = 118
        'LblTimeCabin6
        Me.LblTimeCabin6.AutoSize = True
        Me.LblTimeCabin6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin6.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin6.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin6.Name = "LblTimeCabin6"
        Me.LblTimeCabin6.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin6.TabIndex = 117
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(2, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 15)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Duration :"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(21, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 15)
        Me.Label8.TabIndex = 115
        Me.Label8.Text = "Login :"
        'LblNameCabin6
        Me.LblNameCabin6.AutoSize = True
        Me.LblNameCabin6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin6.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin6.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin6.Name = "LblNameCabin6"
        Me.LblNameCabin6.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin6.TabIndex = 114
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(19, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 15)
        Me.Label12.TabIndex = 113
        Me.Label12.Text = "Name :"
        'LinkLblCabin6
        Me.LinkLblCabin6.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin6.AutoSize = True
        Me.LinkLblCabin6.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin6.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin6.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin6.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin6.Location = New System.Drawing.Point(76, 5)
        Me.LinkLblCabin6.Name = "LinkLblCabin6"
        Me.LinkLblCabin6.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin6.TabIndex = 0
        Me.LinkLblCabin6.TabStop = True
        Me.LinkLblCabin6.Text = "Cabin 6"
        Me.LinkLblCabin6.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin11
        Me.PanelCabin11.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin11.Controls.Add(Me.TxtSnoCabin11)
        Me.PanelCabin11.Controls.Add(Me.LblDurationCabin11)
        Me.PanelCabin11.Controls.Add(Me.LblTimeCabin11)
        Me.PanelCabin11.Controls.Add(Me.Label9)
        Me.PanelCabin11.Controls.Add(Me.Label14)
        Me.PanelCabin11.Controls.Add(Me.LblNameCabin11)
        Me.PanelCabin11.Controls.Add(Me.Label22)
        Me.PanelCabin11.Controls.Add(Me.LinkLblCabin11)
        Me.PanelCabin11.Location = New System.Drawing.Point(488, 70)
        Me.PanelCabin11.Name = "PanelCabin11"
        Me.PanelCabin11.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin11.TabIndex = 10
        'TxtSnoCabin11
        Me.TxtSnoCabin11.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin11.Location = New System.Drawing.Point(97, 85)
        Me.TxtSnoCabin11.Name = "TxtSnoCabin11"
        Me.TxtSnoCabin11.ReadOnly = True
        Me.TxtSnoCabin11.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin11.TabIndex = 126
        Me.TxtSnoCabin11.Visible = False
        'LblDurationCabin11
        Me.LblDurationCabin11.AutoSize = True
        Me.LblDurationCabin11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin11.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin11.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin11.Name = "LblDurationCabin11"
        Me.LblDurationCabin11.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin11.TabIndex = 124
        'LblTimeCabin11
        Me.LblTimeCabin11.AutoSize = True
        Me.LblTimeCabin11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin11.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin11.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin11.Name = "LblTimeCabin11"
        Me.LblTimeCabin11.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin11.TabIndex = 123
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(2, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 15)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "Duration :"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(21, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 15)
        Me.Label14.TabIndex = 121
        Me.Label14.Text = "Login :"
        'LblNameCabin11
        Me.LblNameCabin11.AutoSize = True
        Me.LblNameCabin11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin11.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin11.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin11.Name = "LblNameCabin11"
        Me.LblNameCabin11.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin11.TabIndex = 120
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(19, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 15)
        Me.Label22.TabIndex = 119
        Me.Label22.Text = "Name :"
        'LinkLblCabin11
        Me.LinkLblCabin11.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin11.AutoSize = True
        Me.LinkLblCabin11.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin11.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin11.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin11.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin11.Location = New System.Drawing.Point(76, 5)
        Me.LinkLblCabin11.Name = "LinkLblCabin11"
        Me.LinkLblCabin11.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin11.TabIndex = 0
        Me.LinkLblCabin11.TabStop = True
        Me.LinkLblCabin11.Text = "Cabin 11"
        Me.LinkLblCabin11.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin16
        Me.PanelCabin16.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin16.Controls.Add(Me.TxtSnoCabin16)
        Me.PanelCabin16.Controls.Add(Me.LblDurationCabin16)
        Me.PanelCabin16.Controls.Add(Me.LblTimeCabin16)
        Me.PanelCabin16.Controls.Add(Me.Label65)
        Me.PanelCabin16.Controls.Add(Me.Label66)
        Me.PanelCabin16.Controls.Add(Me.LblNameCabin16)
        Me.PanelCabin16.Controls.Add(Me.Label68)
        Me.PanelCabin16.Controls.Add(Me.LinkLblCabin16)
        Me.PanelCabin16.Location = New System.Drawing.Point(708, 70)
        Me.PanelCabin16.Name = "PanelCabin16"
        Me.PanelCabin16.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin16.TabIndex = 15
        'TxtSnoCabin16
        Me.TxtSnoCabin16.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin16.Location = New System.Drawing.Point(97, 85)
        Me.TxtSnoCabin16.Name = "TxtSnoCabin16"
        Me.TxtSnoCabin16.ReadOnly = True
        Me.TxtSnoCabin16.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin16.TabIndex = 126
        Me.TxtSnoCabin16.Visible = False
        'LblDurationCabin16
        Me.LblDurationCabin16.AutoSize = True
        Me.LblDurationCabin16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin16.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin16.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin16.Name = "LblDurationCabin16"
        Me.LblDurationCabin16.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin16.TabIndex = 124
        'LblTimeCabin16
        Me.LblTimeCabin16.AutoSize = True
        Me.LblTimeCabin16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin16.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin16.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin16.Name = "LblTimeCabin16"
        Me.LblTimeCabin16.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin16.TabIndex = 123
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(2, 67)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(61, 15)
        Me.Label65.TabIndex = 122
        Me.Label65.Text = "Duration :"
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(21, 48)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(42, 15)
        Me.Label66.TabIndex = 121
        Me.Label66.Text = "Login :"
        'LblNameCabin16
        Me.LblNameCabin16.AutoSize = True
        Me.LblNameCabin16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin16.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin16.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin16.Name = "LblNameCabin16"
        Me.LblNameCabin16.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin16.TabIndex = 120
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(19, 29)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(44, 15)
        Me.Label68.TabIndex = 119
        Me.Label68.Text = "Name :"
        'LinkLblCabin16
        Me.LinkLblCabin16.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin16.AutoSize = True
        Me.LinkLblCabin16.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin16.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin16.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin16.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin16.Location = New System.Drawing.Point(76, 5)
        Me.LinkLblCabin16.Name = "LinkLblCabin16"
        Me.LinkLblCabin16.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin16.TabIndex = 0
        Me.LinkLblCabin16.TabStop = True
        Me.LinkLblCabin16.Text = "Cabin 16"
        Me.LinkLblCabin16.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin2
        Me.PanelCabin2.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin2.Controls.Add(Me.TxtSnoCabin2)
        Me.PanelCabin2.Controls.Add(Me.LblDurationCabin2)
        Me.PanelCabin2.Controls.Add(Me.LblTimeCabin2)
        Me.PanelCabin2.Controls.Add(Me.Label10)
        Me.PanelCabin2.Controls.Add(Me.Label11)
        Me.PanelCabin2.Controls.Add(Me.LblNameCabin2)
        Me.PanelCabin2.Controls.Add(Me.Label13)
        Me.PanelCabin2.Controls.Add(Me.LinkLblCabin2)
        Me.PanelCabin2.Location = New System.Drawing.Point(48, 183)
        Me.PanelCabin2.Name = "PanelCabin2"
        Me.PanelCabin2.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin2.TabIndex = 1
        'TxtSnoCabin2
        Me.TxtSnoCabin2.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin2.Location = New System.Drawing.Point(112, 86)
        Me.TxtSnoCabin2.Name = "TxtSnoCabin2"
        Me.TxtSnoCabin2.ReadOnly = True
        Me.TxtSnoCabin2.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin2.TabIndex = 120
        Me.TxtSnoCabin2.Visible = False
        'LblDurationCabin2
        Me.LblDurationCabin2.AutoSize = True
        Me.LblDurationCabin2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin2.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin2.Location = New System.Drawing.Point(68, 67)
        Me.LblDurationCabin2.Name = "LblDurationCabin2"
        Me.LblDurationCabin2.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin2.TabIndex = 118
        'LblTimeCabin2
        Me.LblTimeCabin2.AutoSize = True
        Me.LblTimeCabin2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin2.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin2.Location = New System.Drawing.Point(68, 48)
        Me.LblTimeCabin2.Name = "LblTimeCabin2"
        Me.LblTimeCabin2.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin2.TabIndex = 117
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(4, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 15)
        Me.Label10.TabIndex = 116
        Me.Label10.Text = "Duration :"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(23, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 15)
        Me.Label11.TabIndex = 115
        Me.Label11.Text = "Login :"
        'LblNameCabin2
        Me.LblNameCabin2.AutoSize = True
        Me.LblNameCabin2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin2.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin2.Location = New System.Drawing.Point(68, 29)
        Me.LblNameCabin2.Name = "LblNameCabin2"
        Me.LblNameCabin2.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin2.TabIndex = 114
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(21, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 15)
        Me.Label13.TabIndex = 113
        Me.Label13.Text = "Name :"
        'LinkLblCabin2
        Me.LinkLblCabin2.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin2.AutoSize = True
        Me.LinkLblCabin2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin2.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin2.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin2.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin2.Name = "LinkLblCabin2"
        Me.LinkLblCabin2.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin2.TabIndex = 0
        Me.LinkLblCabin2.TabStop = True
        Me.LinkLblCabin2.Text = "Cabin 2"
        Me.LinkLblCabin2.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin3
        Me.PanelCabin3.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin3.Controls.Add(Me.TxtSnoCabin3)
        Me.PanelCabin3.Controls.Add(Me.LblDurationCabin3)
        Me.PanelCabin3.Controls.Add(Me.LblTimeCabin3)
        Me.PanelCabin3.Controls.Add(Me.Label16)
        Me.PanelCabin3.Controls.Add(Me.Label17)
        Me.PanelCabin3.Controls.Add(Me.LblNameCabin3)
        Me.PanelCabin3.Controls.Add(Me.Label19)
        Me.PanelCabin3.Controls.Add(Me.LinkLblCabin3)
        Me.PanelCabin3.Location = New System.Drawing.Point(48, 296)
        Me.PanelCabin3.Name = "PanelCabin3"
        Me.PanelCabin3.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin3.TabIndex = 2
        'TxtSnoCabin3
        Me.TxtSnoCabin3.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin3.Location = New System.Drawing.Point(102, 86)
        Me.TxtSnoCabin3.Name = "TxtSnoCabin3"
        Me.TxtSnoCabin3.ReadOnly = True
        Me.TxtSnoCabin3.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin3.TabIndex = 121
        Me.TxtSnoCabin3.Visible = False
        'LblDurationCabin3
        Me.LblDurationCabin3.AutoSize = True
        Me.LblDurationCabin3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin3.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin3.Location = New System.Drawing.Point(68, 67)
        Me.LblDurationCabin3.Name = "LblDurationCabin3"
        Me.LblDurationCabin3.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin3.TabIndex = 118
        'LblTimeCabin3
        Me.LblTimeCabin3.AutoSize = True
        Me.LblTimeCabin3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin3.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin3.Location = New System.Drawing.Point(68, 48)
        Me.LblTimeCabin3.Name = "LblTimeCabin3"
        Me.LblTimeCabin3.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin3.TabIndex = 117
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(4, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 15)
        Me.Label16.TabIndex = 116
        Me.Label16.Text = "Duration :"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(23, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 15)
        Me.Label17.TabIndex = 115
        Me.Label17.Text = "Login :"
        'LblNameCabin3
        Me.LblNameCabin3.AutoSize = True
        Me.LblNameCabin3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin3.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin3.Location = New System.Drawing.Point(68, 29)
        Me.LblNameCabin3.Name = "LblNameCabin3"
        Me.LblNameCabin3.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin3.TabIndex = 114
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(21, 29)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 15)
        Me.Label19.TabIndex = 113
        Me.Label19.Text = "Name :"
        'LinkLblCabin3
        Me.LinkLblCabin3.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin3.AutoSize = True
        Me.LinkLblCabin3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin3.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin3.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin3.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin3.Name = "LinkLblCabin3"
        Me.LinkLblCabin3.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin3.TabIndex = 0
        Me.LinkLblCabin3.TabStop = True
        Me.LinkLblCabin3.Text = "Cabin 3"
        Me.LinkLblCabin3.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin4
        Me.PanelCabin4.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin4.Controls.Add(Me.TxtSnoCabin4)
        Me.PanelCabin4.Controls.Add(Me.LblDurationCabin4)
        Me.PanelCabin4.Controls.Add(Me.LblTimeCabin4)
        Me.PanelCabin4.Controls.Add(Me.Label23)
        Me.PanelCabin4.Controls.Add(Me.Label24)
        Me.PanelCabin4.Controls.Add(Me.LblNameCabin4)
        Me.PanelCabin4.Controls.Add(Me.Label26)
        Me.PanelCabin4.Controls.Add(Me.LinkLblCabin4)
        Me.PanelCabin4.Location = New System.Drawing.Point(48, 409)
        Me.PanelCabin4.Name = "PanelCabin4"
        Me.PanelCabin4.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin4.TabIndex = 3
        'TxtSnoCabin4
        Me.TxtSnoCabin4.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin4.Location = New System.Drawing.Point(102, 88)
        Me.TxtSnoCabin4.Name = "TxtSnoCabin4"
        Me.TxtSnoCabin4.ReadOnly = True
        Me.TxtSnoCabin4.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin4.TabIndex = 122
        Me.TxtSnoCabin4.Visible = False
        'LblDurationCabin4
        Me.LblDurationCabin4.AutoSize = True
        Me.LblDurationCabin4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin4.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin4.Location = New System.Drawing.Point(68, 67)
        Me.LblDurationCabin4.Name = "LblDurationCabin4"
        Me.LblDurationCabin4.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin4.TabIndex = 118
        'LblTimeCabin4
        Me.LblTimeCabin4.AutoSize = True
        Me.LblTimeCabin4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin4.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin4.Location = New System.Drawing.Point(68, 48)
        Me.LblTimeCabin4.Name = "LblTimeCabin4"
        Me.LblTimeCabin4.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin4.TabIndex = 117
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(4, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 15)
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "Duration :"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(23, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 15)
        Me.Label24.TabIndex = 115
        Me.Label24.Text = "Login :"
        'LblNameCabin4
        Me.LblNameCabin4.AutoSize = True
        Me.LblNameCabin4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin4.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin4.Location = New System.Drawing.Point(68, 29)
        Me.LblNameCabin4.Name = "LblNameCabin4"
        Me.LblNameCabin4.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin4.TabIndex = 114
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(21, 29)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 15)
        Me.Label26.TabIndex = 113
        Me.Label26.Text = "Name :"
        'LinkLblCabin4
        Me.LinkLblCabin4.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin4.AutoSize = True
        Me.LinkLblCabin4.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin4.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin4.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin4.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin4.Name = "LinkLblCabin4"
        Me.LinkLblCabin4.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin4.TabIndex = 0
        Me.LinkLblCabin4.TabStop = True
        Me.LinkLblCabin4.Text = "Cabin 4"
        Me.LinkLblCabin4.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin5
        Me.PanelCabin5.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin5.Controls.Add(Me.TxtSnoCabin5)
        Me.PanelCabin5.Controls.Add(Me.LblDurationCabin5)
        Me.PanelCabin5.Controls.Add(Me.LblTimeCabin5)
        Me.PanelCabin5.Controls.Add(Me.Label29)
        Me.PanelCabin5.Controls.Add(Me.Label30)
        Me.PanelCabin5.Controls.Add(Me.LblNameCabin5)
        Me.PanelCabin5.Controls.Add(Me.Label32)
        Me.PanelCabin5.Controls.Add(Me.LinkLblCabin5)
        Me.PanelCabin5.Location = New System.Drawing.Point(48, 522)
        Me.PanelCabin5.Name = "PanelCabin5"
        Me.PanelCabin5.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin5.TabIndex = 4
        'TxtSnoCabin5
        Me.TxtSnoCabin5.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin5.Location = New System.Drawing.Point(101, 85)
        Me.TxtSnoCabin5.Name = "TxtSnoCabin5"
        Me.TxtSnoCabin5.ReadOnly = True
        Me.TxtSnoCabin5.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin5.TabIndex = 123
        Me.TxtSnoCabin5.Visible = False
        'LblDurationCabin5
        Me.LblDurationCabin5.AutoSize = True
        Me.LblDurationCabin5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin5.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin5.Location = New System.Drawing.Point(68, 67)
        Me.LblDurationCabin5.Name = "LblDurationCabin5"
        Me.LblDurationCabin5.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin5.TabIndex = 118
        'LblTimeCabin5
        Me.LblTimeCabin5.AutoSize = True
        Me.LblTimeCabin5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin5.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin5.Location = New System.Drawing.Point(68, 48)
        Me.LblTimeCabin5.Name = "LblTimeCabin5"
        Me.LblTimeCabin5.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin5.TabIndex = 117
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(4, 67)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 15)
        Me.Label29.TabIndex = 116
        Me.Label29.Text = "Duration :"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(23, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(42, 15)
        Me.Label30.TabIndex = 115
        Me.Label30.Text = "Login :"
        'LblNameCabin5
        Me.LblNameCabin5.AutoSize = True
        Me.LblNameCabin5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin5.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin5.Location = New System.Drawing.Point(68, 29)
        Me.LblNameCabin5.Name = "LblNameCabin5"
        Me.LblNameCabin5.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin5.TabIndex = 114
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(21, 29)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 15)
        Me.Label32.TabIndex = 113
        Me.Label32.Text = "Name :"
        'LinkLblCabin5
        Me.LinkLblCabin5.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin5.AutoSize = True
        Me.LinkLblCabin5.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin5.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin5.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin5.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin5.Name = "LinkLblCabin5"
        Me.LinkLblCabin5.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin5.TabIndex = 0
        Me.LinkLblCabin5.TabStop = True
        Me.LinkLblCabin5.Text = "Cabin 5"
        Me.LinkLblCabin5.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin12
        Me.PanelCabin12.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin12.Controls.Add(Me.TxtSnoCabin12)
        Me.PanelCabin12.Controls.Add(Me.LblDurationCabin12)
        Me.PanelCabin12.Controls.Add(Me.LblTimeCabin12)
        Me.PanelCabin12.Controls.Add(Me.Label34)
        Me.PanelCabin12.Controls.Add(Me.Label36)
        Me.PanelCabin12.Controls.Add(Me.LblNameCabin12)
        Me.PanelCabin12.Controls.Add(Me.Label40)
        Me.PanelCabin12.Controls.Add(Me.LinkLblCabin12)
        Me.PanelCabin12.Location = New System.Drawing.Point(488, 183)
        Me.PanelCabin12.Name = "PanelCabin12"
        Me.PanelCabin12.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin12.TabIndex = 11
        'TxtSnoCabin12
        Me.TxtSnoCabin12.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin12.Location = New System.Drawing.Point(97, 85)
        Me.TxtSnoCabin12.Name = "TxtSnoCabin12"
        Me.TxtSnoCabin12.ReadOnly = True
        Me.TxtSnoCabin12.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin12.TabIndex = 126
        Me.TxtSnoCabin12.Visible = False
        'LblDurationCabin12
        Me.LblDurationCabin12.AutoSize = True
        Me.LblDurationCabin12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin12.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin12.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin12.Name = "LblDurationCabin12"
        Me.LblDurationCabin12.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin12.TabIndex = 124
        'LblTimeCabin12
        Me.LblTimeCabin12.AutoSize = True
        Me.LblTimeCabin12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin12.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin12.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin12.Name = "LblTimeCabin12"
        Me.LblTimeCabin12.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin12.TabIndex = 123
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(2, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(61, 15)
        Me.Label34.TabIndex = 122
        Me.Label34.Text = "Duration :"
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(21, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(42, 15)
        Me.Label36.TabIndex = 121
        Me.Label36.Text = "Login :"
        'LblNameCabin12
        Me.LblNameCabin12.AutoSize = True
        Me.LblNameCabin12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin12.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin12.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin12.Name = "LblNameCabin12"
        Me.LblNameCabin12.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin12.TabIndex = 120
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(19, 29)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 15)
        Me.Label40.TabIndex = 119
        Me.Label40.Text = "Name :"
        'LinkLblCabin12
        Me.LinkLblCabin12.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin12.AutoSize = True
        Me.LinkLblCabin12.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin12.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin12.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin12.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin12.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin12.Name = "LinkLblCabin12"
        Me.LinkLblCabin12.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin12.TabIndex = 0
        Me.LinkLblCabin12.TabStop = True
        Me.LinkLblCabin12.Text = "Cabin 12"
        Me.LinkLblCabin12.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin7
        Me.PanelCabin7.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin7.Controls.Add(Me.TxtSnoCabin7)
        Me.PanelCabin7.Controls.Add(Me.LblDurationCabin7)
        Me.PanelCabin7.Controls.Add(Me.LblTimeCabin7)
        Me.PanelCabin7.Controls.Add(Me.Label18)
        Me.PanelCabin7.Controls.Add(Me.Label21)
        Me.PanelCabin7.Controls.Add(Me.LblNameCabin7)
        Me.PanelCabin7.Controls.Add(Me.Label25)
        Me.PanelCabin7.Controls.Add(Me.LinkLblCabin7)
        Me.PanelCabin7.Location = New System.Drawing.Point(268, 183)
        Me.PanelCabin7.Name = "PanelCabin7"
        Me.PanelCabin7.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin7.TabIndex = 6
        'TxtSnoCabin7
        Me.TxtSnoCabin7.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin7.Location = New System.Drawing.Point(97, 86)
        Me.TxtSnoCabin7.Name = "TxtSnoCabin7"
        Me.TxtSnoCabin7.ReadOnly = True
        Me.TxtSnoCabin7.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin7.TabIndex = 124
        Me.TxtSnoCabin7.Visible = False
        'LblDurationCabin7
        Me.LblDurationCabin7.AutoSize = True
        Me.LblDurationCabin7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin7.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin7.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin7.Name = "LblDurationCabin7"
        Me.LblDurationCabin7.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin7.TabIndex = 118
        'LblTimeCabin7
        Me.LblTimeCabin7.AutoSize = True
        Me.LblTimeCabin7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin7.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin7.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin7.Name = "LblTimeCabin7"
        Me.LblTimeCabin7.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin7.TabIndex = 117
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(2, 67)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 15)
        Me.Label18.TabIndex = 116
        Me.Label18.Text = "Duration :"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(21, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 15)
        Me.Label21.TabIndex = 115
        Me.Label21.Text = "Login :"
        'LblNameCabin7
        Me.LblNameCabin7.AutoSize = True
        Me.LblNameCabin7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin7.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin7.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin7.Name = "LblNameCabin7"
        Me.LblNameCabin7.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin7.TabIndex = 114
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(19, 29)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(44, 15)
        Me.Label25.TabIndex = 113
        Me.Label25.Text = "Name :"
        'LinkLblCabin7
        Me.LinkLblCabin7.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin7.AutoSize = True
        Me.LinkLblCabin7.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin7.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin7.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin7.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin7.Name = "LinkLblCabin7"
        Me.LinkLblCabin7.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin7.TabIndex = 0
        Me.LinkLblCabin7.TabStop = True
        Me.LinkLblCabin7.Text = "Cabin 7"
        Me.LinkLblCabin7.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin18
        Me.PanelCabin18.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin18.Controls.Add(Me.TxtSnoCabin18)
        Me.PanelCabin18.Controls.Add(Me.LblDurationCabin18)
        Me.PanelCabin18.Controls.Add(Me.LblTimeCabin18)
        Me.PanelCabin18.Controls.Add(Me.Label77)
        Me.PanelCabin18.Controls.Add(Me.Label78)
        Me.PanelCabin18.Controls.Add(Me.LblNameCabin18)
        Me.PanelCabin18.Controls.Add(Me.Label80)
        Me.PanelCabin18.Controls.Add(Me.LinkLblCabin18)
        Me.PanelCabin18.Location = New System.Drawing.Point(708, 296)
        Me.PanelCabin18.Name = "PanelCabin18"
        Me.PanelCabin18.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin18.TabIndex = 17
        'TxtSnoCabin18
        Me.TxtSnoCabin18.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin18.Location = New System.Drawing.Point(97, 85)
        Me.TxtSnoCabin18.Name = "TxtSnoCabin18"
        Me.TxtSnoCabin18.ReadOnly = True
        Me.TxtSnoCabin18.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin18.TabIndex = 126
        Me.TxtSnoCabin18.Visible = False
        'LblDurationCabin18
        Me.LblDurationCabin18.AutoSize = True
        Me.LblDurationCabin18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin18.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin18.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin18.Name = "LblDurationCabin18"
        Me.LblDurationCabin18.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin18.TabIndex = 124
        'LblTimeCabin18
        Me.LblTimeCabin18.AutoSize = True
        Me.LblTimeCabin18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin18.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin18.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin18.Name = "LblTimeCabin18"
        Me.LblTimeCabin18.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin18.TabIndex = 123
        'Label77
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(2, 67)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(61, 15)
        Me.Label77.TabIndex = 122
        Me.Label77.Text = "Duration :"
        'Label78
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(21, 48)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(42, 15)
        Me.Label78.TabIndex = 121
        Me.Label78.Text = "Login :"
        'LblNameCabin18
        Me.LblNameCabin18.AutoSize = True
        Me.LblNameCabin18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin18.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin18.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin18.Name = "LblNameCabin18"
        Me.LblNameCabin18.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin18.TabIndex = 120
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(19, 29)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(44, 15)
        Me.Label80.TabIndex = 119
        Me.Label80.Text = "Name :"
        'LinkLblCabin18
        Me.LinkLblCabin18.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin18.AutoSize = True
        Me.LinkLblCabin18.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin18.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin18.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin18.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin18.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin18.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin18.Name = "LinkLblCabin18"
        Me.LinkLblCabin18.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin18.TabIndex = 0
        Me.LinkLblCabin18.TabStop = True
        Me.LinkLblCabin18.Text = "Cabin 18"
        Me.LinkLblCabin18.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin13
        Me.PanelCabin13.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin13.Controls.Add(Me.TxtSnoCabin13)
        Me.PanelCabin13.Controls.Add(Me.LblDurationCabin13)
        Me.PanelCabin13.Controls.Add(Me.LblTimeCabin13)
        Me.PanelCabin13.Controls.Add(Me.Label46)
        Me.PanelCabin13.Controls.Add(Me.Label48)
        Me.PanelCabin13.Controls.Add(Me.LblNameCabin13)
        Me.PanelCabin13.Controls.Add(Me.Label50)
        Me.PanelCabin13.Controls.Add(Me.LinkLblCabin13)
        Me.PanelCabin13.Location = New System.Drawing.Point(488, 296)
        Me.PanelCabin13.Name = "PanelCabin13"
        Me.PanelCabin13.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin13.TabIndex = 12
        'TxtSnoCabin13
        Me.TxtSnoCabin13.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin13.Location = New System.Drawing.Point(102, 88)
        Me.TxtSnoCabin13.Name = "TxtSnoCabin13"
        Me.TxtSnoCabin13.ReadOnly = True
        Me.TxtSnoCabin13.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin13.TabIndex = 126
        Me.TxtSnoCabin13.Visible = False
        'LblDurationCabin13
        Me.LblDurationCabin13.AutoSize = True
        Me.LblDurationCabin13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin13.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin13.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin13.Name = "LblDurationCabin13"
        Me.LblDurationCabin13.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin13.TabIndex = 124
        'LblTimeCabin13
        Me.LblTimeCabin13.AutoSize = True
        Me.LblTimeCabin13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin13.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin13.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin13.Name = "LblTimeCabin13"
        Me.LblTimeCabin13.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin13.TabIndex = 123
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(2, 67)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(61, 15)
        Me.Label46.TabIndex = 122
        Me.Label46.Text = "Duration :"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(21, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 15)
        Me.Label48.TabIndex = 121
        Me.Label48.Text = "Login :"
        'LblNameCabin13
        Me.LblNameCabin13.AutoSize = True
        Me.LblNameCabin13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin13.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin13.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin13.Name = "LblNameCabin13"
        Me.LblNameCabin13.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin13.TabIndex = 120
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(19, 29)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 15)
        Me.Label50.TabIndex = 119
        Me.Label50.Text = "Name :"
        'LinkLblCabin13
        Me.LinkLblCabin13.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin13.AutoSize = True
        Me.LinkLblCabin13.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin13.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin13.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin13.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin13.Name = "LinkLblCabin13"
        Me.LinkLblCabin13.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin13.TabIndex = 0
        Me.LinkLblCabin13.TabStop = True
        Me.LinkLblCabin13.Text = "Cabin 13"
        Me.LinkLblCabin13.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin8
        Me.PanelCabin8.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin8.Controls.Add(Me.TxtSnoCabin8)
        Me.PanelCabin8.Controls.Add(Me.LblDurationCabin8)
        Me.PanelCabin8.Controls.Add(Me.LblTimeCabin8)
        Me.PanelCabin8.Controls.Add(Me.Label31)
        Me.PanelCabin8.Controls.Add(Me.Label33)
        Me.PanelCabin8.Controls.Add(Me.LblNameCabin8)
        Me.PanelCabin8.Controls.Add(Me.Label35)
        Me.PanelCabin8.Controls.Add(Me.LinkLblCabin8)
        Me.PanelCabin8.Location = New System.Drawing.Point(268, 296)
        Me.PanelCabin8.Name = "PanelCabin8"
        Me.PanelCabin8.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin8.TabIndex = 7
        'TxtSnoCabin8
        Me.TxtSnoCabin8.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin8.Location = New System.Drawing.Point(97, 88)
        Me.TxtSnoCabin8.Name = "TxtSnoCabin8"
        Me.TxtSnoCabin8.ReadOnly = True
        Me.TxtSnoCabin8.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin8.TabIndex = 124
        Me.TxtSnoCabin8.Visible = False
        'LblDurationCabin8
        Me.LblDurationCabin8.AutoSize = True
        Me.LblDurationCabin8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin8.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin8.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin8.Name = "LblDurationCabin8"
        Me.LblDurationCabin8.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin8.TabIndex = 118
        'LblTimeCabin8
        Me.LblTimeCabin8.AutoSize = True
        Me.LblTimeCabin8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin8.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin8.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin8.Name = "LblTimeCabin8"
        Me.LblTimeCabin8.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin8.TabIndex = 117
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(2, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(61, 15)
        Me.Label31.TabIndex = 116
        Me.Label31.Text = "Duration :"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(21, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 15)
        Me.Label33.TabIndex = 115
        Me.Label33.Text = "Login :"
        'LblNameCabin8
        Me.LblNameCabin8.AutoSize = True
        Me.LblNameCabin8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin8.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin8.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin8.Name = "LblNameCabin8"
        Me.LblNameCabin8.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin8.TabIndex = 114
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(19, 29)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 15)
        Me.Label35.TabIndex = 113
        Me.Label35.Text = "Name :"
        'LinkLblCabin8
        Me.LinkLblCabin8.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin8.AutoSize = True
        Me.LinkLblCabin8.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin8.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin8.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin8.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin8.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin8.Name = "LinkLblCabin8"
        Me.LinkLblCabin8.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin8.TabIndex = 0
        Me.LinkLblCabin8.TabStop = True
        Me.LinkLblCabin8.Text = "Cabin 8"
        Me.LinkLblCabin8.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin19
        Me.PanelCabin19.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin19.Controls.Add(Me.TxtSnoCabin19)
        Me.PanelCabin19.Controls.Add(Me.LblDurationCabin19)
        Me.PanelCabin19.Controls.Add(Me.LblTimeCabin19)
        Me.PanelCabin19.Controls.Add(Me.Label83)
        Me.PanelCabin19.Controls.Add(Me.Label84)
        Me.PanelCabin19.Controls.Add(Me.LblNameCabin19)
        Me.PanelCabin19.Controls.Add(Me.Label86)
        Me.PanelCabin19.Controls.Add(Me.LinkLblCabin19)
        Me.PanelCabin19.Location = New System.Drawing.Point(708, 409)
        Me.PanelCabin19.Name = "PanelCabin19"
        Me.PanelCabin19.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin19.TabIndex = 18
        'TxtSnoCabin19
        Me.TxtSnoCabin19.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin19.Location = New System.Drawing.Point(97, 86)
        Me.TxtSnoCabin19.Name = "TxtSnoCabin19"
        Me.TxtSnoCabin19.ReadOnly = True
        Me.TxtSnoCabin19.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin19.TabIndex = 126
        Me.TxtSnoCabin19.Visible = False
        'LblDurationCabin19
        Me.LblDurationCabin19.AutoSize = True
        Me.LblDurationCabin19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin19.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin19.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin19.Name = "LblDurationCabin19"
        Me.LblDurationCabin19.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin19.TabIndex = 124
        'LblTimeCabin19
        Me.LblTimeCabin19.AutoSize = True
        Me.LblTimeCabin19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin19.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin19.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin19.Name = "LblTimeCabin19"
        Me.LblTimeCabin19.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin19.TabIndex = 123
        'Label83
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(2, 67)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(61, 15)
        Me.Label83.TabIndex = 122
        Me.Label83.Text = "Duration :"
        'Label84
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Location = New System.Drawing.Point(21, 48)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(42, 15)
        Me.Label84.TabIndex = 121
        Me.Label84.Text = "Login :"
        'LblNameCabin19
        Me.LblNameCabin19.AutoSize = True
        Me.LblNameCabin19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin19.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin19.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin19.Name = "LblNameCabin19"
        Me.LblNameCabin19.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin19.TabIndex = 120
        'Label86
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(19, 29)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(44, 15)
        Me.Label86.TabIndex = 119
        Me.Label86.Text = "Name :"
        'LinkLblCabin19
        Me.LinkLblCabin19.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin19.AutoSize = True
        Me.LinkLblCabin19.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin19.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin19.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin19.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin19.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin19.Name = "LinkLblCabin19"
        Me.LinkLblCabin19.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin19.TabIndex = 0
        Me.LinkLblCabin19.TabStop = True
        Me.LinkLblCabin19.Text = "Cabin 19"
        Me.LinkLblCabin19.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin14
        Me.PanelCabin14.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin14.Controls.Add(Me.TxtSnoCabin14)
        Me.PanelCabin14.Controls.Add(Me.LblDurationCabin14)
        Me.PanelCabin14.Controls.Add(Me.LblTimeCabin14)
        Me.PanelCabin14.Controls.Add(Me.Label53)
        Me.PanelCabin14.Controls.Add(Me.Label54)
        Me.PanelCabin14.Controls.Add(Me.LblNameCabin14)
        Me.PanelCabin14.Controls.Add(Me.Label56)
        Me.PanelCabin14.Controls.Add(Me.LinkLblCabin14)
        Me.PanelCabin14.Location = New System.Drawing.Point(488, 409)
        Me.PanelCabin14.Name = "PanelCabin14"
        Me.PanelCabin14.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin14.TabIndex = 13
        'TxtSnoCabin14
        Me.TxtSnoCabin14.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin14.Location = New System.Drawing.Point(102, 85)
        Me.TxtSnoCabin14.Name = "TxtSnoCabin14"
        Me.TxtSnoCabin14.ReadOnly = True
        Me.TxtSnoCabin14.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin14.TabIndex = 126
        Me.TxtSnoCabin14.Visible = False
        'LblDurationCabin14
        Me.LblDurationCabin14.AutoSize = True
        Me.LblDurationCabin14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin14.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin14.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin14.Name = "LblDurationCabin14"
        Me.LblDurationCabin14.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin14.TabIndex = 124
        'LblTimeCabin14
        Me.LblTimeCabin14.AutoSize = True
        Me.LblTimeCabin14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin14.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin14.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin14.Name = "LblTimeCabin14"
        Me.LblTimeCabin14.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin14.TabIndex = 123
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(2, 67)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 15)
        Me.Label53.TabIndex = 122
        Me.Label53.Text = "Duration :"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(21, 48)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(42, 15)
        Me.Label54.TabIndex = 121
        Me.Label54.Text = "Login :"
        'LblNameCabin14
        Me.LblNameCabin14.AutoSize = True
        Me.LblNameCabin14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin14.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin14.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin14.Name = "LblNameCabin14"
        Me.LblNameCabin14.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin14.TabIndex = 120
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(19, 29)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(44, 15)
        Me.Label56.TabIndex = 119
        Me.Label56.Text = "Name :"
        'LinkLblCabin14
        Me.LinkLblCabin14.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin14.AutoSize = True
        Me.LinkLblCabin14.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin14.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin14.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin14.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin14.Name = "LinkLblCabin14"
        Me.LinkLblCabin14.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin14.TabIndex = 0
        Me.LinkLblCabin14.TabStop = True
        Me.LinkLblCabin14.Text = "Cabin 14"
        Me.LinkLblCabin14.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin9
        Me.PanelCabin9.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin9.Controls.Add(Me.TxtSnoCabin9)
        Me.PanelCabin9.Controls.Add(Me.LblDurationCabin9)
        Me.PanelCabin9.Controls.Add(Me.LblTimeCabin9)
        Me.PanelCabin9.Controls.Add(Me.Label38)
        Me.PanelCabin9.Controls.Add(Me.Label39)
        Me.PanelCabin9.Controls.Add(Me.LblNameCabin9)
        Me.PanelCabin9.Controls.Add(Me.Label41)
        Me.PanelCabin9.Controls.Add(Me.LinkLblCabin9)
        Me.PanelCabin9.Location = New System.Drawing.Point(268, 409)
        Me.PanelCabin9.Name = "PanelCabin9"
        Me.PanelCabin9.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin9.TabIndex = 8
        'TxtSnoCabin9
        Me.TxtSnoCabin9.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin9.Location = New System.Drawing.Point(97, 88)
        Me.TxtSnoCabin9.Name = "TxtSnoCabin9"
        Me.TxtSnoCabin9.ReadOnly = True
        Me.TxtSnoCabin9.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin9.TabIndex = 124
        Me.TxtSnoCabin9.Visible = False
        'LblDurationCabin9
        Me.LblDurationCabin9.AutoSize = True
        Me.LblDurationCabin9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin9.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin9.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin9.Name = "LblDurationCabin9"
        Me.LblDurationCabin9.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin9.TabIndex = 118
        'LblTimeCabin9
        Me.LblTimeCabin9.AutoSize = True
        Me.LblTimeCabin9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin9.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin9.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin9.Name = "LblTimeCabin9"
        Me.LblTimeCabin9.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin9.TabIndex = 117
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(2, 67)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(61, 15)
        Me.Label38.TabIndex = 116
        Me.Label38.Text = "Duration :"
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(21, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(42, 15)
        Me.Label39.TabIndex = 115
        Me.Label39.Text = "Login :"
        'LblNameCabin9
        Me.LblNameCabin9.AutoSize = True
        Me.LblNameCabin9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin9.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin9.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin9.Name = "LblNameCabin9"
        Me.LblNameCabin9.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin9.TabIndex = 114
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(19, 29)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 15)
        Me.Label41.TabIndex = 113
        Me.Label41.Text = "Name :"
        'LinkLblCabin9
        Me.LinkLblCabin9.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin9.AutoSize = True
        Me.LinkLblCabin9.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin9.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin9.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin9.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin9.Name = "LinkLblCabin9"
        Me.LinkLblCabin9.Size = New System.Drawing.Size(67, 23)
        Me.LinkLblCabin9.TabIndex = 0
        Me.LinkLblCabin9.TabStop = True
        Me.LinkLblCabin9.Text = "Cabin 9"
        Me.LinkLblCabin9.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin20
        Me.PanelCabin20.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin20.Controls.Add(Me.TxtSnoCabin20)
        Me.PanelCabin20.Controls.Add(Me.LblDurationCabin20)
        Me.PanelCabin20.Controls.Add(Me.LblTimeCabin20)
        Me.PanelCabin20.Controls.Add(Me.Label89)
        Me.PanelCabin20.Controls.Add(Me.Label90)
        Me.PanelCabin20.Controls.Add(Me.LblNameCabin20)
        Me.PanelCabin20.Controls.Add(Me.Label92)
        Me.PanelCabin20.Controls.Add(Me.LinkLblCabin20)
        Me.PanelCabin20.Location = New System.Drawing.Point(708, 522)
        Me.PanelCabin20.Name = "PanelCabin20"
        Me.PanelCabin20.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin20.TabIndex = 19
        'TxtSnoCabin20
        Me.TxtSnoCabin20.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin20.Location = New System.Drawing.Point(97, 85)
        Me.TxtSnoCabin20.Name = "TxtSnoCabin20"
        Me.TxtSnoCabin20.ReadOnly = True
        Me.TxtSnoCabin20.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin20.TabIndex = 126
        Me.TxtSnoCabin20.Visible = False
        'LblDurationCabin20
        Me.LblDurationCabin20.AutoSize = True
        Me.LblDurationCabin20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin20.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin20.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin20.Name = "LblDurationCabin20"
        Me.LblDurationCabin20.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin20.TabIndex = 124
        'LblTimeCabin20
        Me.LblTimeCabin20.AutoSize = True
        Me.LblTimeCabin20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin20.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin20.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin20.Name = "LblTimeCabin20"
        Me.LblTimeCabin20.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin20.TabIndex = 123
        'Label89
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(2, 67)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(61, 15)
        Me.Label89.TabIndex = 122
        Me.Label89.Text = "Duration :"
        'Label90
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(21, 48)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 15)
        Me.Label90.TabIndex = 121
        Me.Label90.Text = "Login :"
        'LblNameCabin20
        Me.LblNameCabin20.AutoSize = True
        Me.LblNameCabin20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin20.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin20.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin20.Name = "LblNameCabin20"
        Me.LblNameCabin20.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin20.TabIndex = 120
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(19, 29)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(44, 15)
        Me.Label92.TabIndex = 119
        Me.Label92.Text = "Name :"
        'LinkLblCabin20
        Me.LinkLblCabin20.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin20.AutoSize = True
        Me.LinkLblCabin20.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin20.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin20.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin20.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin20.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin20.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin20.Name = "LinkLblCabin20"
        Me.LinkLblCabin20.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin20.TabIndex = 0
        Me.LinkLblCabin20.TabStop = True
        Me.LinkLblCabin20.Text = "Cabin 20"
        Me.LinkLblCabin20.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin15
        Me.PanelCabin15.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin15.Controls.Add(Me.TxtSnoCabin15)
        Me.PanelCabin15.Controls.Add(Me.LblDurationCabin15)
        Me.PanelCabin15.Controls.Add(Me.LblTimeCabin15)
        Me.PanelCabin15.Controls.Add(Me.Label59)
        Me.PanelCabin15.Controls.Add(Me.Label60)
        Me.PanelCabin15.Controls.Add(Me.LblNameCabin15)
        Me.PanelCabin15.Controls.Add(Me.Label62)
        Me.PanelCabin15.Controls.Add(Me.LinkLblCabin15)
        Me.PanelCabin15.Location = New System.Drawing.Point(488, 522)
        Me.PanelCabin15.Name = "PanelCabin15"
        Me.PanelCabin15.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin15.TabIndex = 14
        'TxtSnoCabin15
        Me.TxtSnoCabin15.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin15.Location = New System.Drawing.Point(102, 85)
        Me.TxtSnoCabin15.Name = "TxtSnoCabin15"
        Me.TxtSnoCabin15.ReadOnly = True
        Me.TxtSnoCabin15.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin15.TabIndex = 126
        Me.TxtSnoCabin15.Visible = False
        'LblDurationCabin15
        Me.LblDurationCabin15.AutoSize = True
        Me.LblDurationCabin15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin15.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin15.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin15.Name = "LblDurationCabin15"
        Me.LblDurationCabin15.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin15.TabIndex = 124
        'LblTimeCabin15
        Me.LblTimeCabin15.AutoSize = True
        Me.LblTimeCabin15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin15.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin15.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin15.Name = "LblTimeCabin15"
        Me.LblTimeCabin15.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin15.TabIndex = 123
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(2, 67)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(61, 15)
        Me.Label59.TabIndex = 122
        Me.Label59.Text = "Duration :"
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(21, 48)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(42, 15)
        Me.Label60.TabIndex = 121
        Me.Label60.Text = "Login :"
        'LblNameCabin15
        Me.LblNameCabin15.AutoSize = True
        Me.LblNameCabin15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin15.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin15.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin15.Name = "LblNameCabin15"
        Me.LblNameCabin15.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin15.TabIndex = 120
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(19, 29)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(44, 15)
        Me.Label62.TabIndex = 119
        Me.Label62.Text = "Name :"
        'LinkLblCabin15
        Me.LinkLblCabin15.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin15.AutoSize = True
        Me.LinkLblCabin15.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin15.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin15.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin15.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin15.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin15.Name = "LinkLblCabin15"
        Me.LinkLblCabin15.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin15.TabIndex = 0
        Me.LinkLblCabin15.TabStop = True
        Me.LinkLblCabin15.Text = "Cabin 15"
        Me.LinkLblCabin15.VisitedLinkColor = System.Drawing.Color.Navy
        'PanelCabin10
        Me.PanelCabin10.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin10.Controls.Add(Me.TxtSnoCabin10)
        Me.PanelCabin10.Controls.Add(Me.LblDurationCabin10)
        Me.PanelCabin10.Controls.Add(Me.LblTimeCabin10)
        Me.PanelCabin10.Controls.Add(Me.Label44)
        Me.PanelCabin10.Controls.Add(Me.Label45)
        Me.PanelCabin10.Controls.Add(Me.LblNameCabin10)
        Me.PanelCabin10.Controls.Add(Me.Label47)
        Me.PanelCabin10.Controls.Add(Me.LinkLblCabin10)
        Me.PanelCabin10.Location = New System.Drawing.Point(268, 522)
        Me.PanelCabin10.Name = "PanelCabin10"
        Me.PanelCabin10.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin10.TabIndex = 9
        'TxtSnoCabin10
        Me.TxtSnoCabin10.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin10.Location = New System.Drawing.Point(97, 88)
        Me.TxtSnoCabin10.Name = "TxtSnoCabin10"
        Me.TxtSnoCabin10.ReadOnly = True
        Me.TxtSnoCabin10.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin10.TabIndex = 124
        Me.TxtSnoCabin10.Visible = False
        'LblDurationCabin10
        Me.LblDurationCabin10.AutoSize = True
        Me.LblDurationCabin10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin10.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin10.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin10.Name = "LblDurationCabin10"
        Me.LblDurationCabin10.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin10.TabIndex = 118
        'LblTimeCabin10
        Me.LblTimeCabin10.AutoSize = True
        Me.LblTimeCabin10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin10.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin10.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin10.Name = "LblTimeCabin10"
        Me.LblTimeCabin10.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin10.TabIndex = 117
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(2, 67)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(61, 15)
        Me.Label44.TabIndex = 116
        Me.Label44.Text = "Duration :"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(21, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(42, 15)
        Me.Label45.TabIndex = 115
        Me.Label45.Text = "Login :"
        'LblNameCabin10
        Me.LblNameCabin10.AutoSize = True
        Me.LblNameCabin10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin10.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin10.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin10.Name = "LblNameCabin10"
        Me.LblNameCabin10.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin10.TabIndex = 114
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(19, 29)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 15)
        Me.Label47.TabIndex = 113
        Me.Label47.Text = "Name :"
        'LinkLblCabin10
        Me.LinkLblCabin10.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin10.AutoSize = True
        Me.LinkLblCabin10.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin10.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin10.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin10.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin10.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin10.Name = "LinkLblCabin10"
        Me.LinkLblCabin10.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin10.TabIndex = 0
        Me.LinkLblCabin10.TabStop = True
        Me.LinkLblCabin10.Text = "Cabin 10"
        Me.LinkLblCabin10.VisitedLinkColor = System.Drawing.Color.Navy
        'Panel22
        Me.Panel22.BackColor = System.Drawing.SystemColors.Control
        Me.Panel22.Location = New System.Drawing.Point(-1, 48)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(979, 22)
        Me.Panel22.TabIndex = 1040
        'Panel23
        Me.Panel23.BackColor = System.Drawing.SystemColors.Control
        Me.Panel23.Location = New System.Drawing.Point(-1, 635)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(979, 29)
        Me.Panel23.TabIndex = 1041
        'Panel24
        Me.Panel24.BackColor = System.Drawing.SystemColors.Control
        Me.Panel24.Location = New System.Drawing.Point(928, 69)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(50, 571)
        Me.Panel24.TabIndex = 1042
        'Panel25
        Me.Panel25.BackColor = System.Drawing.SystemColors.Control
        Me.Panel25.Location = New System.Drawing.Point(-1, 69)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(49, 571)
        Me.Panel25.TabIndex = 1043
        'TimerCabin1
        Me.TimerCabin1.Interval = 1000
        'TimerCabin2
        Me.TimerCabin2.Interval = 1000
        'TimerCabin3
        Me.TimerCabin3.Interval = 1000
        'TimerCabin4
        Me.TimerCabin4.Interval = 1000
        'TimerCabin5
        Me.TimerCabin5.Interval = 1000
        'TimerCabin6
        Me.TimerCabin6.Interval = 1000
        'TimerCabin7
        Me.TimerCabin7.Interval = 1000
        'TimerCabin8
        Me.TimerCabin8.Interval = 1000
        'TimerCabin9
        Me.TimerCabin9.Interval = 1000
        'TimerCabin10
        Me.TimerCabin10.Interval = 1000
        'TimerCabin11
        Me.TimerCabin11.Interval = 1000
        'TimerCabin12
        Me.TimerCabin12.Interval = 1000
        'TimerCabin13
        Me.TimerCabin13.Interval = 1000
        'TimerCabin14
        Me.TimerCabin14.Interval = 1000
        'TimerCabin15
        Me.TimerCabin15.Interval = 1000
        'TimerCabin16
        Me.TimerCabin16.Interval = 1000
        'TimerCabin17
        Me.TimerCabin17.Interval = 1000
        'TimerCabin18
        Me.TimerCabin18.Interval = 1000
        'TimerCabin19
        Me.TimerCabin19.Interval = 1000
        'TimerCabin20
        Me.TimerCabin20.Interval = 1000
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.cmdClose)
        Me.Panel2.Location = New System.Drawing.Point(-2, 666)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(982, 43)
        Me.Panel2.TabIndex = 20
        'Button1
        Me.Button1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(727, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 40)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "          &ShowData"
        Me.Button1.UseVisualStyleBackColor = True
        'cmdClose
        Me.cmdClose.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(843, 1)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(87, 40)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "&Close    "
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.UseVisualStyleBackColor = True
        'LinkLblCabin17
        Me.LinkLblCabin17.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LinkLblCabin17.AutoSize = True
        Me.LinkLblCabin17.BackColor = System.Drawing.Color.Transparent
        Me.LinkLblCabin17.DisabledLinkColor = System.Drawing.Color.Black
        Me.LinkLblCabin17.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLblCabin17.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLblCabin17.LinkColor = System.Drawing.Color.SteelBlue
        Me.LinkLblCabin17.Location = New System.Drawing.Point(76, 4)
        Me.LinkLblCabin17.Name = "LinkLblCabin17"
        Me.LinkLblCabin17.Size = New System.Drawing.Size(77, 23)
        Me.LinkLblCabin17.TabIndex = 0
        Me.LinkLblCabin17.TabStop = True
        Me.LinkLblCabin17.Text = "Cabin 17"
        Me.LinkLblCabin17.VisitedLinkColor = System.Drawing.Color.Navy
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(19, 29)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(44, 15)
        Me.Label74.TabIndex = 119
        Me.Label74.Text = "Name :"
        'LblNameCabin17
        Me.LblNameCabin17.AutoSize = True
        Me.LblNameCabin17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNameCabin17.ForeColor = System.Drawing.Color.Black
        Me.LblNameCabin17.Location = New System.Drawing.Point(66, 29)
        Me.LblNameCabin17.Name = "LblNameCabin17"
        Me.LblNameCabin17.Size = New System.Drawing.Size(0, 15)
        Me.LblNameCabin17.TabIndex = 120
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(21, 48)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(42, 15)
        Me.Label72.TabIndex = 121
        Me.Label72.Text = "Login :"
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(2, 67)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(61, 15)
        Me.Label71.TabIndex = 122
        Me.Label71.Text = "Duration :"
        'LblTimeCabin17
        Me.LblTimeCabin17.AutoSize = True
        Me.LblTimeCabin17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTimeCabin17.ForeColor = System.Drawing.Color.Black
        Me.LblTimeCabin17.Location = New System.Drawing.Point(66, 48)
        Me.LblTimeCabin17.Name = "LblTimeCabin17"
        Me.LblTimeCabin17.Size = New System.Drawing.Size(0, 15)
        Me.LblTimeCabin17.TabIndex = 123
        'LblDurationCabin17
        Me.LblDurationCabin17.AutoSize = True
        Me.LblDurationCabin17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDurationCabin17.ForeColor = System.Drawing.Color.Black
        Me.LblDurationCabin17.Location = New System.Drawing.Point(66, 67)
        Me.LblDurationCabin17.Name = "LblDurationCabin17"
        Me.LblDurationCabin17.Size = New System.Drawing.Size(0, 15)
        Me.LblDurationCabin17.TabIndex = 124
        'TxtSnoCabin17
        Me.TxtSnoCabin17.BackColor = System.Drawing.Color.White
        Me.TxtSnoCabin17.Location = New System.Drawing.Point(97, 85)
        Me.TxtSnoCabin17.Name = "TxtSnoCabin17"
        Me.TxtSnoCabin17.ReadOnly = True
        Me.TxtSnoCabin17.Size = New System.Drawing.Size(86, 20)
        Me.TxtSnoCabin17.TabIndex = 126
        Me.TxtSnoCabin17.Visible = False
        'PanelCabin17
        Me.PanelCabin17.BackColor = System.Drawing.SystemColors.Control
        Me.PanelCabin17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCabin17.Controls.Add(Me.TxtSnoCabin17)
        Me.PanelCabin17.Controls.Add(Me.LblDurationCabin17)
        Me.PanelCabin17.Controls.Add(Me.LblTimeCabin17)
        Me.PanelCabin17.Controls.Add(Me.Label71)
        Me.PanelCabin17.Controls.Add(Me.Label72)
        Me.PanelCabin17.Controls.Add(Me.LblNameCabin17)
        Me.PanelCabin17.Controls.Add(Me.Label74)
        Me.PanelCabin17.Controls.Add(Me.LinkLblCabin17)
        Me.PanelCabin17.Location = New System.Drawing.Point(708, 183)
        Me.PanelCabin17.Name = "PanelCabin17"
        Me.PanelCabin17.Size = New System.Drawing.Size(220, 113)
        Me.PanelCabin17.TabIndex = 16
        'TimerFrm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(977, 708)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.PanelCabin20)
        Me.Controls.Add(Me.PanelCabin15)
        Me.Controls.Add(Me.PanelCabin10)
        Me.Controls.Add(Me.PanelCabin19)
        Me.Controls.Add(Me.PanelCabin14)
        Me.Controls.Add(Me.PanelCabin9)
        Me.Controls.Add(Me.PanelCabin18)
        Me.Controls.Add(Me.PanelCabin13)
        Me.Controls.Add(Me.PanelCabin8)
        Me.Controls.Add(Me.PanelCabin17)
        Me.Controls.Add(Me.PanelCabin12)
        Me.Controls.Add(Me.PanelCabin7)
        Me.Controls.Add(Me.PanelCabin5)
        Me.Controls.Add(Me.PanelCabin4)
        Me.Controls.Add(Me.PanelCabin3)
        Me.Controls.Add(Me.PanelCabin2)
        Me.Controls.Add(Me.PanelCabin16)
        Me.Controls.Add(Me.PanelCabin11)
        Me.Controls.Add(Me.PanelCabin6)
        Me.Controls.Add(Me.PanelCabin1)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "TimerFrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrideFen - Timer"
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.PanelCabin1.ResumeLayout(False)
        Me.PanelCabin1.PerformLayout()
        Me.PanelCabin6.ResumeLayout(False)
        Me.PanelCabin6.PerformLayout()
        Me.PanelCabin11.ResumeLayout(False)
        Me.PanelCabin11.PerformLayout()
        Me.PanelCabin16.ResumeLayout(False)
        Me.PanelCabin16.PerformLayout()
        Me.PanelCabin2.ResumeLayout(False)
        Me.PanelCabin2.PerformLayout()
        Me.PanelCabin3.ResumeLayout(False)
        Me.PanelCabin3.PerformLayout()
        Me.PanelCabin4.ResumeLayout(False)
        Me.PanelCabin4.PerformLayout()
        Me.PanelCabin5.ResumeLayout(False)
        Me.PanelCabin5.PerformLayout()
        Me.PanelCabin12.ResumeLayout(False)
        Me.PanelCabin12.PerformLayout()
        Me.PanelCabin7.ResumeLayout(False)
        Me.PanelCabin7.PerformLayout()
        Me.PanelCabin18.ResumeLayout(False)
        Me.PanelCabin18.PerformLayout()
        Me.PanelCabin13.ResumeLayout(False)
        Me.PanelCabin13.PerformLayout()
        Me.PanelCabin8.ResumeLayout(False)
        Me.PanelCabin8.PerformLayout()
        Me.PanelCabin19.ResumeLayout(False)
        Me.PanelCabin19.PerformLayout()
        Me.PanelCabin14.ResumeLayout(False)
        Me.PanelCabin14.PerformLayout()
        Me.PanelCabin9.ResumeLayout(False)
        Me.PanelCabin9.PerformLayout()
        Me.PanelCabin20.ResumeLayout(False)
        Me.PanelCabin20.PerformLayout()
        Me.PanelCabin15.ResumeLayout(False)
        Me.PanelCabin15.PerformLayout()
        Me.PanelCabin10.ResumeLayout(False)
        Me.PanelCabin10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.PanelCabin17.ResumeLayout(False)
        Me.PanelCabin17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
