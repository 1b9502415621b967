Partial Class FactoryMake
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.bMake = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ip1 = New System.Windows.Forms.Label()
        Me.ip2 = New System.Windows.Forms.Label()
        Me.ip3 = New System.Windows.Forms.Label()
        Me.ip4 = New System.Windows.Forms.Label()
        Me.ip5 = New System.Windows.Forms.Label()
        Me.ip6 = New System.Windows.Forms.Label()
        Me.ip7 = New System.Windows.Forms.Label()
        Me.ip8 = New System.Windows.Forms.Label()
        Me.ip9 = New System.Windows.Forms.Label()
        Me.ip10 = New System.Windows.Forms.Label()
        Me.ip11 = New System.Windows.Forms.Label()
        Me.ip12 = New System.Windows.Forms.Label()
        Me.ip13 = New System.Windows.Forms.Label()
        Me.ip14 = New System.Windows.Forms.Label()
        Me.ip15 = New System.Windows.Forms.Label()
        Me.ip16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Rip16 = New System.Windows.Forms.Label()
        Me.Rip15 = New System.Windows.Forms.Label()
        Me.Rip14 = New System.Windows.Forms.Label()
        Me.Rip13 = New System.Windows.Forms.Label()
        Me.Rip12 = New System.Windows.Forms.Label()
        Me.Rip11 = New System.Windows.Forms.Label()
        Me.Rip10 = New System.Windows.Forms.Label()
        Me.Rip9 = New System.Windows.Forms.Label()
        Me.Rip8 = New System.Windows.Forms.Label()
        Me.Rip7 = New System.Windows.Forms.Label()
        Me.Rip6 = New System.Windows.Forms.Label()
        Me.Rip5 = New System.Windows.Forms.Label()
        Me.Rip4 = New System.Windows.Forms.Label()
        Me.Rip3 = New System.Windows.Forms.Label()
        Me.Rip2 = New System.Windows.Forms.Label()
        Me.Rip1 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.bRMake = New System.Windows.Forms.Button()
        Me.RCfg26 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg25 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg24 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg23 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg22 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg21 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg20 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg19 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg18 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg17 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg16 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg15 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg14 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg13 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg12 = New TUtilCyrelin58Mesh.Led()
        Me.RCfg11 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled16 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled15 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled14 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled13 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled12 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled11 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled10 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled9 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled8 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled7 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled6 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled5 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled4 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled3 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled2 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled1 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup16 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup15 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup14 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup13 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup12 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup11 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup10 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup9 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup8 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup7 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup6 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup5 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup4 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup3 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup2 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup1 = New TUtilCyrelin58Mesh.Led()
        Me.RCable16 = New TUtilCyrelin58Mesh.Led()
        Me.RCable15 = New TUtilCyrelin58Mesh.Led()
        Me.RCable14 = New TUtilCyrelin58Mesh.Led()
        Me.RCable13 = New TUtilCyrelin58Mesh.Led()
        Me.RCable12 = New TUtilCyrelin58Mesh.Led()
        Me.RCable11 = New TUtilCyrelin58Mesh.Led()
        Me.RCable10 = New TUtilCyrelin58Mesh.Led()
        Me.RCable9 = New TUtilCyrelin58Mesh.Led()
        Me.RCable8 = New TUtilCyrelin58Mesh.Led()
        Me.RCable7 = New TUtilCyrelin58Mesh.Led()
        Me.RCable6 = New TUtilCyrelin58Mesh.Led()
        Me.RCable5 = New TUtilCyrelin58Mesh.Led()
        Me.RCable4 = New TUtilCyrelin58Mesh.Led()
        Me.RCable3 = New TUtilCyrelin58Mesh.Led()
        Me.RCable2 = New TUtilCyrelin58Mesh.Led()
        Me.RCable1 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg26 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg25 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg24 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg23 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg22 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg21 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg20 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg19 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg18 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg17 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg16 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg15 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg14 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg13 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg12 = New TUtilCyrelin58Mesh.Led()
        Me.Cfg11 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr216 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr215 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr214 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr213 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr212 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr211 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr210 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr29 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr28 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr27 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr26 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr25 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr24 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr23 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr22 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr21 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr116 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr115 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr114 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr113 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr112 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr111 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr110 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr19 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr18 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr17 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr16 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr15 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr14 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr13 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr12 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr11 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled16 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled15 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled14 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled13 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled12 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled11 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled10 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled9 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled8 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled7 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled6 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled5 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled4 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled3 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled2 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled1 = New TUtilCyrelin58Mesh.Led()
        Me.Cable16 = New TUtilCyrelin58Mesh.Led()
        Me.Cable15 = New TUtilCyrelin58Mesh.Led()
        Me.Cable14 = New TUtilCyrelin58Mesh.Led()
        Me.Cable13 = New TUtilCyrelin58Mesh.Led()
        Me.Cable12 = New TUtilCyrelin58Mesh.Led()
        Me.Cable11 = New TUtilCyrelin58Mesh.Led()
        Me.Cable10 = New TUtilCyrelin58Mesh.Led()
        Me.Cable9 = New TUtilCyrelin58Mesh.Led()
        Me.Cable8 = New TUtilCyrelin58Mesh.Led()
        Me.Cable7 = New TUtilCyrelin58Mesh.Led()
        Me.Cable6 = New TUtilCyrelin58Mesh.Led()
        Me.Cable5 = New TUtilCyrelin58Mesh.Led()
        Me.Cable4 = New TUtilCyrelin58Mesh.Led()
        Me.Cable3 = New TUtilCyrelin58Mesh.Led()
        Me.Cable2 = New TUtilCyrelin58Mesh.Led()
        Me.Cable1 = New TUtilCyrelin58Mesh.Led()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'bMake
        '
        Me.bMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bMake.Location = New System.Drawing.Point(204, 200)
        Me.bMake.Name = "bMake"
        Me.bMake.Size = New System.Drawing.Size(112, 43)
        Me.bMake.TabIndex = 232
        Me.bMake.Text = "Make"
        Me.bMake.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(112, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 234
        Me.Label26.Text = "2"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(87, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 233
        Me.Label25.Text = "1"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(137, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 236
        Me.Label24.Text = "3"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(164, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 237
        Me.Label23.Text = "4"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(190, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 238
        Me.Label22.Text = "5"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(216, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 239
        Me.Label21.Text = "6"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(242, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 240
        Me.Label20.Text = "7"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(268, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 241
        Me.Label19.Text = "8"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(294, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 242
        Me.Label18.Text = "9"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(319, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 243
        Me.Label17.Text = "10"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(346, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 244
        Me.Label16.Text = "11"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(398, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 246
        Me.Label15.Text = "13"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(372, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 245
        Me.Label14.Text = "12"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(424, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 247
        Me.Label13.Text = "14"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(450, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 248
        Me.Label12.Text = "15"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(476, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 249
        Me.Label11.Text = "16"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(45, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 232
        Me.Label27.Text = "Port"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(36, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 269
        Me.Label7.Text = "Cable"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(7, 96)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(68, 13)
        Me.Label46.TabIndex = 287
        Me.Label46.Text = AppSettings("baseTelIP")
        '
        'ip1
        '
        Me.ip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip1.Location = New System.Drawing.Point(84, 94)
        Me.ip1.Margin = New System.Windows.Forms.Padding(0)
        Me.ip1.Name = "ip1"
        Me.ip1.Size = New System.Drawing.Size(25, 15)
        Me.ip1.TabIndex = 288
        Me.ip1.Text = "x"
        Me.ip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip2
        '
        Me.ip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip2.Location = New System.Drawing.Point(110, 94)
        Me.ip2.Margin = New System.Windows.Forms.Padding(0)
        Me.ip2.Name = "ip2"
        Me.ip2.Size = New System.Drawing.Size(25, 15)
        Me.ip2.TabIndex = 289
        Me.ip2.Text = "x"
        Me.ip2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip3
        '
        Me.ip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip3.Location = New System.Drawing.Point(135, 94)
        Me.ip3.Margin = New System.Windows.Forms.Padding(0)
        Me.ip3.Name = "ip3"
        Me.ip3.Size = New System.Drawing.Size(25, 15)
        Me.ip3.TabIndex = 290
        Me.ip3.Text = "x"
        Me.ip3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip4
        '
        Me.ip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip4.Location = New System.Drawing.Point(162, 94)
        Me.ip4.Margin = New System.Windows.Forms.Padding(0)
        Me.ip4.Name = "ip4"
        Me.ip4.Size = New System.Drawing.Size(25, 15)
        Me.ip4.TabIndex = 291
        Me.ip4.Text = "x"
        Me.ip4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip5
        '
        Me.ip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip5.Location = New System.Drawing.Point(188, 94)
        Me.ip5.Margin = New System.Windows.Forms.Padding(0)
        Me.ip5.Name = "ip5"
        Me.ip5.Size = New System.Drawing.Size(25, 15)
        Me.ip5.TabIndex = 292
        Me.ip5.Text = "x"
        Me.ip5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip6
        '
        Me.ip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip6.Location = New System.Drawing.Point(214, 94)
        Me.ip6.Margin = New System.Windows.Forms.Padding(0)
        Me.ip6.Name = "ip6"
        Me.ip6.Size = New System.Drawing.Size(25, 15)
        Me.ip6.TabIndex = 293
        Me.ip6.Text = "x"
        Me.ip6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip7
        '
        Me.ip7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip7.Location = New System.Drawing.Point(240, 94)
        Me.ip7.Margin = New System.Windows.Forms.Padding(0)
        Me.ip7.Name = "ip7"
        Me.ip7.Size = New System.Drawing.Size(25, 15)
        Me.ip7.TabIndex = 294
        Me.ip7.Text = "x"
        Me.ip7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip8
        '
        Me.ip8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip8.Location = New System.Drawing.Point(266, 94)
        Me.ip8.Margin = New System.Windows.Forms.Padding(0)
        Me.ip8.Name = "ip8"
        Me.ip8.Size = New System.Drawing.Size(25, 15)
        Me.ip8.TabIndex = 295
        Me.ip8.Text = "x"
        Me.ip8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip9
        '
        Me.ip9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip9.Location = New System.Drawing.Point(292, 94)
        Me.ip9.Margin = New System.Windows.Forms.Padding(0)
        Me.ip9.Name = "ip9"
        Me.ip9.Size = New System.Drawing.Size(25, 15)
        Me.ip9.TabIndex = 296
        Me.ip9.Text = "x"
        Me.ip9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip10
        '
        Me.ip10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip10.Location = New System.Drawing.Point(317, 94)
        Me.ip10.Margin = New System.Windows.Forms.Padding(0)
        Me.ip10.Name = "ip10"
        Me.ip10.Size = New System.Drawing.Size(25, 15)
        Me.ip10.TabIndex = 297
        Me.ip10.Text = "x"
        Me.ip10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip11
        '
        Me.ip11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip11.Location = New System.Drawing.Point(344, 94)
        Me.ip11.Margin = New System.Windows.Forms.Padding(0)
        Me.ip11.Name = "ip11"
        Me.ip11.Size = New System.Drawing.Size(25, 15)
        Me.ip11.TabIndex = 298
        Me.ip11.Text = "x"
        Me.ip11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip12
        '
        Me.ip12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip12.Location = New System.Drawing.Point(370, 94)
        Me.ip12.Margin = New System.Windows.Forms.Padding(0)
        Me.ip12.Name = "ip12"
        Me.ip12.Size = New System.Drawing.Size(25, 15)
        Me.ip12.TabIndex = 299
        Me.ip12.Text = "x"
        Me.ip12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip13
        '
        Me.ip13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip13.Location = New System.Drawing.Point(396, 94)
        Me.ip13.Margin = New System.Windows.Forms.Padding(0)
        Me.ip13.Name = "ip13"
        Me.ip13.Size = New System.Drawing.Size(25, 15)
        Me.ip13.TabIndex = 300
        Me.ip13.Text = "x"
        Me.ip13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip14
        '
        Me.ip14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip14.Location = New System.Drawing.Point(422, 94)
        Me.ip14.Margin = New System.Windows.Forms.Padding(0)
        Me.ip14.Name = "ip14"
        Me.ip14.Size = New System.Drawing.Size(25, 15)
        Me.ip14.TabIndex = 301
        Me.ip14.Text = "x"
        Me.ip14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip15
        '
        Me.ip15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip15.Location = New System.Drawing.Point(448, 94)
        Me.ip15.Margin = New System.Windows.Forms.Padding(0)
        Me.ip15.Name = "ip15"
        Me.ip15.Size = New System.Drawing.Size(25, 15)
        Me.ip15.TabIndex = 302
        Me.ip15.Text = "x"
        Me.ip15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ip16
        '
        Me.ip16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip16.Location = New System.Drawing.Point(474, 94)
        Me.ip16.Margin = New System.Windows.Forms.Padding(0)
        Me.ip16.Name = "ip16"
        Me.ip16.Size = New System.Drawing.Size(25, 15)
        Me.ip16.TabIndex = 303
        Me.ip16.Text = "x"
        Me.ip16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(22, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 320
        Me.Label9.Text = "Enabled"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(37, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 337
        Me.Label4.Text = "Fwr 1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 354
        Me.Label5.Text = "Fwr 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 371
        Me.Label6.Text = "Config"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Cfg26)
        Me.GroupBox3.Controls.Add(Me.Cfg25)
        Me.GroupBox3.Controls.Add(Me.Cfg24)
        Me.GroupBox3.Controls.Add(Me.Cfg23)
        Me.GroupBox3.Controls.Add(Me.Cfg22)
        Me.GroupBox3.Controls.Add(Me.Cfg21)
        Me.GroupBox3.Controls.Add(Me.Cfg20)
        Me.GroupBox3.Controls.Add(Me.Cfg19)
        Me.GroupBox3.Controls.Add(Me.Cfg18)
        Me.GroupBox3.Controls.Add(Me.Cfg17)
        Me.GroupBox3.Controls.Add(Me.Cfg16)
        Me.GroupBox3.Controls.Add(Me.Cfg15)
        Me.GroupBox3.Controls.Add(Me.Cfg14)
        Me.GroupBox3.Controls.Add(Me.Cfg13)
        Me.GroupBox3.Controls.Add(Me.Cfg12)
        Me.GroupBox3.Controls.Add(Me.Cfg11)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Fwr216)
        Me.GroupBox3.Controls.Add(Me.Fwr215)
        Me.GroupBox3.Controls.Add(Me.Fwr214)
        Me.GroupBox3.Controls.Add(Me.Fwr213)
        Me.GroupBox3.Controls.Add(Me.Fwr212)
        Me.GroupBox3.Controls.Add(Me.Fwr211)
        Me.GroupBox3.Controls.Add(Me.Fwr210)
        Me.GroupBox3.Controls.Add(Me.Fwr29)
        Me.GroupBox3.Controls.Add(Me.Fwr28)
        Me.GroupBox3.Controls.Add(Me.Fwr27)
        Me.GroupBox3.Controls.Add(Me.Fwr26)
        Me.GroupBox3.Controls.Add(Me.Fwr25)
        Me.GroupBox3.Controls.Add(Me.Fwr24)
        Me.GroupBox3.Controls.Add(Me.Fwr23)
        Me.GroupBox3.Controls.Add(Me.Fwr22)
        Me.GroupBox3.Controls.Add(Me.Fwr21)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Fwr116)
        Me.GroupBox3.Controls.Add(Me.Fwr115)
        Me.GroupBox3.Controls.Add(Me.Fwr114)
        Me.GroupBox3.Controls.Add(Me.Fwr113)
        Me.GroupBox3.Controls.Add(Me.Fwr112)
        Me.GroupBox3.Controls.Add(Me.Fwr111)
        Me.GroupBox3.Controls.Add(Me.Fwr110)
        Me.GroupBox3.Controls.Add(Me.Fwr19)
        Me.GroupBox3.Controls.Add(Me.Fwr18)
        Me.GroupBox3.Controls.Add(Me.Fwr17)
        Me.GroupBox3.Controls.Add(Me.Fwr16)
        Me.GroupBox3.Controls.Add(Me.Fwr15)
        Me.GroupBox3.Controls.Add(Me.Fwr14)
        Me.GroupBox3.Controls.Add(Me.Fwr13)
        Me.GroupBox3.Controls.Add(Me.Fwr12)
        Me.GroupBox3.Controls.Add(Me.Fwr11)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Enabled16)
        Me.GroupBox3.Controls.Add(Me.Enabled15)
        Me.GroupBox3.Controls.Add(Me.Enabled14)
        Me.GroupBox3.Controls.Add(Me.Enabled13)
        Me.GroupBox3.Controls.Add(Me.Enabled12)
        Me.GroupBox3.Controls.Add(Me.Enabled11)
        Me.GroupBox3.Controls.Add(Me.Enabled10)
        Me.GroupBox3.Controls.Add(Me.Enabled9)
        Me.GroupBox3.Controls.Add(Me.Enabled8)
        Me.GroupBox3.Controls.Add(Me.Enabled7)
        Me.GroupBox3.Controls.Add(Me.Enabled6)
        Me.GroupBox3.Controls.Add(Me.Enabled5)
        Me.GroupBox3.Controls.Add(Me.Enabled4)
        Me.GroupBox3.Controls.Add(Me.Enabled3)
        Me.GroupBox3.Controls.Add(Me.Enabled2)
        Me.GroupBox3.Controls.Add(Me.Enabled1)
        Me.GroupBox3.Controls.Add(Me.ip16)
        Me.GroupBox3.Controls.Add(Me.ip15)
        Me.GroupBox3.Controls.Add(Me.ip14)
        Me.GroupBox3.Controls.Add(Me.ip13)
        Me.GroupBox3.Controls.Add(Me.ip12)
        Me.GroupBox3.Controls.Add(Me.ip11)
        Me.GroupBox3.Controls.Add(Me.ip10)
        Me.GroupBox3.Controls.Add(Me.ip9)
        Me.GroupBox3.Controls.Add(Me.ip8)
        Me.GroupBox3.Controls.Add(Me.ip7)
        Me.GroupBox3.Controls.Add(Me.ip6)
        Me.GroupBox3.Controls.Add(Me.ip5)
        Me.GroupBox3.Controls.Add(Me.ip4)
        Me.GroupBox3.Controls.Add(Me.ip3)
        Me.GroupBox3.Controls.Add(Me.ip2)
        Me.GroupBox3.Controls.Add(Me.ip1)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Cable16)
        Me.GroupBox3.Controls.Add(Me.Cable15)
        Me.GroupBox3.Controls.Add(Me.Cable14)
        Me.GroupBox3.Controls.Add(Me.Cable13)
        Me.GroupBox3.Controls.Add(Me.Cable12)
        Me.GroupBox3.Controls.Add(Me.Cable11)
        Me.GroupBox3.Controls.Add(Me.Cable10)
        Me.GroupBox3.Controls.Add(Me.Cable9)
        Me.GroupBox3.Controls.Add(Me.Cable8)
        Me.GroupBox3.Controls.Add(Me.Cable7)
        Me.GroupBox3.Controls.Add(Me.Cable6)
        Me.GroupBox3.Controls.Add(Me.Cable5)
        Me.GroupBox3.Controls.Add(Me.Cable4)
        Me.GroupBox3.Controls.Add(Me.Cable3)
        Me.GroupBox3.Controls.Add(Me.Cable2)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Cable1)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.bMake)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(515, 260)
        Me.GroupBox3.TabIndex = 209
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ATA Make"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.RCfg26)
        Me.GroupBox2.Controls.Add(Me.RCfg25)
        Me.GroupBox2.Controls.Add(Me.RCfg24)
        Me.GroupBox2.Controls.Add(Me.RCfg23)
        Me.GroupBox2.Controls.Add(Me.RCfg22)
        Me.GroupBox2.Controls.Add(Me.RCfg21)
        Me.GroupBox2.Controls.Add(Me.RCfg20)
        Me.GroupBox2.Controls.Add(Me.RCfg19)
        Me.GroupBox2.Controls.Add(Me.RCfg18)
        Me.GroupBox2.Controls.Add(Me.RCfg17)
        Me.GroupBox2.Controls.Add(Me.RCfg16)
        Me.GroupBox2.Controls.Add(Me.RCfg15)
        Me.GroupBox2.Controls.Add(Me.RCfg14)
        Me.GroupBox2.Controls.Add(Me.RCfg13)
        Me.GroupBox2.Controls.Add(Me.RCfg12)
        Me.GroupBox2.Controls.Add(Me.RCfg11)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.REnabled16)
        Me.GroupBox2.Controls.Add(Me.REnabled15)
        Me.GroupBox2.Controls.Add(Me.REnabled14)
        Me.GroupBox2.Controls.Add(Me.REnabled13)
        Me.GroupBox2.Controls.Add(Me.REnabled12)
        Me.GroupBox2.Controls.Add(Me.REnabled11)
        Me.GroupBox2.Controls.Add(Me.REnabled10)
        Me.GroupBox2.Controls.Add(Me.REnabled9)
        Me.GroupBox2.Controls.Add(Me.REnabled8)
        Me.GroupBox2.Controls.Add(Me.REnabled7)
        Me.GroupBox2.Controls.Add(Me.REnabled6)
        Me.GroupBox2.Controls.Add(Me.REnabled5)
        Me.GroupBox2.Controls.Add(Me.REnabled4)
        Me.GroupBox2.Controls.Add(Me.REnabled3)
        Me.GroupBox2.Controls.Add(Me.REnabled2)
        Me.GroupBox2.Controls.Add(Me.REnabled1)
        Me.GroupBox2.Controls.Add(Me.Rip16)
        Me.GroupBox2.Controls.Add(Me.Rip15)
        Me.GroupBox2.Controls.Add(Me.Rip14)
        Me.GroupBox2.Controls.Add(Me.Rip13)
        Me.GroupBox2.Controls.Add(Me.Rip12)
        Me.GroupBox2.Controls.Add(Me.Rip11)
        Me.GroupBox2.Controls.Add(Me.Rip10)
        Me.GroupBox2.Controls.Add(Me.Rip9)
        Me.GroupBox2.Controls.Add(Me.Rip8)
        Me.GroupBox2.Controls.Add(Me.Rip7)
        Me.GroupBox2.Controls.Add(Me.Rip6)
        Me.GroupBox2.Controls.Add(Me.Rip5)
        Me.GroupBox2.Controls.Add(Me.Rip4)
        Me.GroupBox2.Controls.Add(Me.Rip3)
        Me.GroupBox2.Controls.Add(Me.Rip2)
        Me.GroupBox2.Controls.Add(Me.Rip1)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.RSetup16)
        Me.GroupBox2.Controls.Add(Me.RSetup15)
        Me.GroupBox2.Controls.Add(Me.RSetup14)
        Me.GroupBox2.Controls.Add(Me.RSetup13)
        Me.GroupBox2.Controls.Add(Me.RSetup12)
        Me.GroupBox2.Controls.Add(Me.RSetup11)
        Me.GroupBox2.Controls.Add(Me.RSetup10)
        Me.GroupBox2.Controls.Add(Me.RSetup9)
        Me.GroupBox2.Controls.Add(Me.RSetup8)
        Me.GroupBox2.Controls.Add(Me.RSetup7)
        Me.GroupBox2.Controls.Add(Me.RSetup6)
        Me.GroupBox2.Controls.Add(Me.RSetup5)
        Me.GroupBox2.Controls.Add(Me.RSetup4)
        Me.GroupBox2.Controls.Add(Me.RSetup3)
        Me.GroupBox2.Controls.Add(Me.RSetup2)
        Me.GroupBox2.Controls.Add(Me.RSetup1)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.RCable16)
        Me.GroupBox2.Controls.Add(Me.RCable15)
        Me.GroupBox2.Controls.Add(Me.RCable14)
        Me.GroupBox2.Controls.Add(Me.RCable13)
        Me.GroupBox2.Controls.Add(Me.RCable12)
        Me.GroupBox2.Controls.Add(Me.RCable11)
        Me.GroupBox2.Controls.Add(Me.RCable10)
        Me.GroupBox2.Controls.Add(Me.RCable9)
        Me.GroupBox2.Controls.Add(Me.RCable8)
        Me.GroupBox2.Controls.Add(Me.RCable7)
        Me.GroupBox2.Controls.Add(Me.RCable6)
        Me.GroupBox2.Controls.Add(Me.RCable5)
        Me.GroupBox2.Controls.Add(Me.RCable4)
        Me.GroupBox2.Controls.Add(Me.RCable3)
        Me.GroupBox2.Controls.Add(Me.RCable2)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.RCable1)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.bRMake)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 276)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(515, 221)
        Me.GroupBox2.TabIndex = 322
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Radio Make"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 405
        Me.Label2.Text = "Config"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 320
        Me.Label1.Text = "Enabled"
        '
        'Rip16
        '
        Me.Rip16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip16.Location = New System.Drawing.Point(473, 154)
        Me.Rip16.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip16.Name = "Rip16"
        Me.Rip16.Size = New System.Drawing.Size(25, 15)
        Me.Rip16.TabIndex = 303
        Me.Rip16.Text = "x"
        Me.Rip16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip15
        '
        Me.Rip15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip15.Location = New System.Drawing.Point(447, 154)
        Me.Rip15.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip15.Name = "Rip15"
        Me.Rip15.Size = New System.Drawing.Size(25, 15)
        Me.Rip15.TabIndex = 302
        Me.Rip15.Text = "x"
        Me.Rip15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip14
        '
        Me.Rip14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip14.Location = New System.Drawing.Point(421, 154)
        Me.Rip14.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip14.Name = "Rip14"
        Me.Rip14.Size = New System.Drawing.Size(25, 15)
        Me.Rip14.TabIndex = 301
        Me.Rip14.Text = "x"
        Me.Rip14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip13
        '
        Me.Rip13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip13.Location = New System.Drawing.Point(395, 154)
        Me.Rip13.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip13.Name = "Rip13"
        Me.Rip13.Size = New System.Drawing.Size(25, 15)
        Me.Rip13.TabIndex = 300
        Me.Rip13.Text = "x"
        Me.Rip13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip12
        '
        Me.Rip12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip12.Location = New System.Drawing.Point(369, 154)
        Me.Rip12.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip12.Name = "Rip12"
        Me.Rip12.Size = New System.Drawing.Size(25, 15)
        Me.Rip12.TabIndex = 299
        Me.Rip12.Text = "x"
        Me.Rip12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip11
        '
        Me.Rip11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip11.Location = New System.Drawing.Point(343, 154)
        Me.Rip11.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip11.Name = "Rip11"
        Me.Rip11.Size = New System.Drawing.Size(25, 15)
        Me.Rip11.TabIndex = 298
        Me.Rip11.Text = "x"
        Me.Rip11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip10
        '
        Me.Rip10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip10.Location = New System.Drawing.Point(316, 154)
        Me.Rip10.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip10.Name = "Rip10"
        Me.Rip10.Size = New System.Drawing.Size(25, 15)
        Me.Rip10.TabIndex = 297
        Me.Rip10.Text = "x"
        Me.Rip10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip9
        '
        Me.Rip9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip9.Location = New System.Drawing.Point(291, 154)
        Me.Rip9.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip9.Name = "Rip9"
        Me.Rip9.Size = New System.Drawing.Size(25, 15)
        Me.Rip9.TabIndex = 296
        Me.Rip9.Text = "x"
        Me.Rip9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip8
        '
        Me.Rip8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip8.Location = New System.Drawing.Point(265, 154)
        Me.Rip8.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip8.Name = "Rip8"
        Me.Rip8.Size = New System.Drawing.Size(25, 15)
        Me.Rip8.TabIndex = 295
        Me.Rip8.Text = "x"
        Me.Rip8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip7
        '
        Me.Rip7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip7.Location = New System.Drawing.Point(239, 154)
        Me.Rip7.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip7.Name = "Rip7"
        Me.Rip7.Size = New System.Drawing.Size(25, 15)
        Me.Rip7.TabIndex = 294
        Me.Rip7.Text = "x"
        Me.Rip7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip6
        '
        Me.Rip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip6.Location = New System.Drawing.Point(213, 154)
        Me.Rip6.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip6.Name = "Rip6"
        Me.Rip6.Size = New System.Drawing.Size(25, 15)
        Me.Rip6.TabIndex = 293
        Me.Rip6.Text = "x"
        Me.Rip6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip5
        '
        Me.Rip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip5.Location = New System.Drawing.Point(187, 154)
        Me.Rip5.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip5.Name = "Rip5"
        Me.Rip5.Size = New System.Drawing.Size(25, 15)
        Me.Rip5.TabIndex = 292
        Me.Rip5.Text = "x"
        Me.Rip5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip4
        '
        Me.Rip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip4.Location = New System.Drawing.Point(161, 154)
        Me.Rip4.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip4.Name = "Rip4"
        Me.Rip4.Size = New System.Drawing.Size(25, 15)
        Me.Rip4.TabIndex = 291
        Me.Rip4.Text = "x"
        Me.Rip4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip3
        '
        Me.Rip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip3.Location = New System.Drawing.Point(134, 154)
        Me.Rip3.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip3.Name = "Rip3"
        Me.Rip3.Size = New System.Drawing.Size(25, 15)
        Me.Rip3.TabIndex = 290
        Me.Rip3.Text = "x"
        Me.Rip3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip2
        '
        Me.Rip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip2.Location = New System.Drawing.Point(109, 154)
        Me.Rip2.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip2.Name = "Rip2"
        Me.Rip2.Size = New System.Drawing.Size(25, 15)
        Me.Rip2.TabIndex = 289
        Me.Rip2.Text = "x"
        Me.Rip2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rip1
        '
        Me.Rip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rip1.Location = New System.Drawing.Point(83, 154)
        Me.Rip1.Margin = New System.Windows.Forms.Padding(0)
        Me.Rip1.Name = "Rip1"
        Me.Rip1.Size = New System.Drawing.Size(25, 15)
        Me.Rip1.TabIndex = 288
        Me.Rip1.Text = "x"
        Me.Rip1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 154)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 13)
        Me.Label39.TabIndex = 287
        Me.Label39.Text = AppSettings("baseRadioIP")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(40, 98)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(40, 13)
        Me.Label40.TabIndex = 286
        Me.Label40.Text = "Setup"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(41, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(39, 13)
        Me.Label41.TabIndex = 269
        Me.Label41.Text = "Cable"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(51, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(30, 13)
        Me.Label42.TabIndex = 232
        Me.Label42.Text = "Port"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(476, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 13)
        Me.Label43.TabIndex = 249
        Me.Label43.Text = "16"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(450, 20)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(19, 13)
        Me.Label44.TabIndex = 248
        Me.Label44.Text = "15"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(424, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(19, 13)
        Me.Label45.TabIndex = 247
        Me.Label45.Text = "14"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(372, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 13)
        Me.Label47.TabIndex = 245
        Me.Label47.Text = "12"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(398, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 13)
        Me.Label48.TabIndex = 246
        Me.Label48.Text = "13"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(346, 20)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 244
        Me.Label49.Text = "11"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(319, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 13)
        Me.Label50.TabIndex = 243
        Me.Label50.Text = "10"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(294, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 242
        Me.Label51.Text = "9"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(268, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 241
        Me.Label52.Text = "8"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(242, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 240
        Me.Label53.Text = "7"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(216, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 239
        Me.Label54.Text = "6"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(190, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 238
        Me.Label55.Text = "5"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(164, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 237
        Me.Label56.Text = "4"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(137, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 236
        Me.Label57.Text = "3"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(87, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 13)
        Me.Label58.TabIndex = 233
        Me.Label58.Text = "1"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(112, 20)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 13)
        Me.Label59.TabIndex = 234
        Me.Label59.Text = "2"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bRMake
        '
        Me.bRMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bRMake.Location = New System.Drawing.Point(204, 172)
        Me.bRMake.Name = "bRMake"
        Me.bRMake.Size = New System.Drawing.Size(112, 41)
        Me.bRMake.TabIndex = 232
        Me.bRMake.Text = "Make"
        Me.bRMake.UseVisualStyleBackColor = True
        '
        'RCfg26
        '
        Me.RCfg26.Color = System.Drawing.Color.Gray
        Me.RCfg26.Location = New System.Drawing.Point(476, 125)
        Me.RCfg26.Name = "RCfg26"
        Me.RCfg26.Size = New System.Drawing.Size(22, 22)
        Me.RCfg26.TabIndex = 421
        '
        'RCfg25
        '
        Me.RCfg25.Color = System.Drawing.Color.Gray
        Me.RCfg25.Location = New System.Drawing.Point(450, 125)
        Me.RCfg25.Name = "RCfg25"
        Me.RCfg25.Size = New System.Drawing.Size(22, 22)
        Me.RCfg25.TabIndex = 420
        '
        'RCfg24
        '
        Me.RCfg24.Color = System.Drawing.Color.Gray
        Me.RCfg24.Location = New System.Drawing.Point(424, 125)
        Me.RCfg24.Name = "RCfg24"
        Me.RCfg24.Size = New System.Drawing.Size(22, 22)
        Me.RCfg24.TabIndex = 419
        '
        'RCfg23
        '
        Me.RCfg23.Color = System.Drawing.Color.Gray
        Me.RCfg23.Location = New System.Drawing.Point(398, 125)
        Me.RCfg23.Name = "RCfg23"
        Me.RCfg23.Size = New System.Drawing.Size(22, 22)
        Me.RCfg23.TabIndex = 418
        '
        'RCfg22
        '
        Me.RCfg22.Color = System.Drawing.Color.Gray
        Me.RCfg22.Location = New System.Drawing.Point(372, 125)
        Me.RCfg22.Name = "RCfg22"
        Me.RCfg22.Size = New System.Drawing.Size(22, 22)
        Me.RCfg22.TabIndex = 417
        '
        'RCfg21
        '
        Me.RCfg21.Color = System.Drawing.Color.Gray
        Me.RCfg21.Location = New System.Drawing.Point(346, 125)
        Me.RCfg21.Name = "RCfg21"
        Me.RCfg21.Size = New System.Drawing.Size(22, 22)
        Me.RCfg21.TabIndex = 416
        '
        'RCfg20
        '
        Me.RCfg20.Color = System.Drawing.Color.Gray
        Me.RCfg20.Location = New System.Drawing.Point(319, 125)
        Me.RCfg20.Name = "RCfg20"
        Me.RCfg20.Size = New System.Drawing.Size(22, 22)
        Me.RCfg20.TabIndex = 415
        '
        'RCfg19
        '
        Me.RCfg19.Color = System.Drawing.Color.Gray
        Me.RCfg19.Location = New System.Drawing.Point(294, 125)
        Me.RCfg19.Name = "RCfg19"
        Me.RCfg19.Size = New System.Drawing.Size(22, 22)
        Me.RCfg19.TabIndex = 414
        '
        'RCfg18
        '
        Me.RCfg18.Color = System.Drawing.Color.Gray
        Me.RCfg18.Location = New System.Drawing.Point(268, 125)
        Me.RCfg18.Name = "RCfg18"
        Me.RCfg18.Size = New System.Drawing.Size(22, 22)
        Me.RCfg18.TabIndex = 413
        '
        'RCfg17
        '
        Me.RCfg17.Color = System.Drawing.Color.Gray
        Me.RCfg17.Location = New System.Drawing.Point(242, 125)
        Me.RCfg17.Name = "RCfg17"
        Me.RCfg17.Size = New System.Drawing.Size(22, 22)
        Me.RCfg17.TabIndex = 412
        '
        'RCfg16
        '
        Me.RCfg16.Color = System.Drawing.Color.Gray
        Me.RCfg16.Location = New System.Drawing.Point(216, 125)
        Me.RCfg16.Name = "RCfg16"
        Me.RCfg16.Size = New System.Drawing.Size(22, 22)
        Me.RCfg16.TabIndex = 411
        '
        'RCfg15
        '
        Me.RCfg15.Color = System.Drawing.Color.Gray
        Me.RCfg15.Location = New System.Drawing.Point(190, 125)
        Me.RCfg15.Name = "RCfg15"
        Me.RCfg15.Size = New System.Drawing.Size(22, 22)
        Me.RCfg15.TabIndex = 410
        '
        'RCfg14
        '
        Me.RCfg14.Color = System.Drawing.Color.Gray
        Me.RCfg14.Location = New System.Drawing.Point(164, 125)
        Me.RCfg14.Name = "RCfg14"
        Me.RCfg14.Size = New System.Drawing.Size(22, 22)
        Me.RCfg14.TabIndex = 409
        '
        'RCfg13
        '
        Me.RCfg13.Color = System.Drawing.Color.Gray
        Me.RCfg13.Location = New System.Drawing.Point(137, 125)
        Me.RCfg13.Name = "RCfg13"
        Me.RCfg13.Size = New System.Drawing.Size(22, 22)
        Me.RCfg13.TabIndex = 408
        '
        'RCfg12
        '
        Me.RCfg12.Color = System.Drawing.Color.Gray
        Me.RCfg12.Location = New System.Drawing.Point(112, 125)
        Me.RCfg12.Name = "RCfg12"
        Me.RCfg12.Size = New System.Drawing.Size(22, 22)
        Me.RCfg12.TabIndex = 407
        '
        'RCfg11
        '
        Me.RCfg11.Color = System.Drawing.Color.Gray
        Me.RCfg11.Location = New System.Drawing.Point(86, 125)
        Me.RCfg11.Name = "RCfg11"
        Me.RCfg11.Size = New System.Drawing.Size(22, 22)
        Me.RCfg11.TabIndex = 406
        '
        'REnabled16
        '
        Me.REnabled16.Color = System.Drawing.Color.Gray
        Me.REnabled16.Location = New System.Drawing.Point(476, 70)
        Me.REnabled16.Name = "REnabled16"
        Me.REnabled16.Size = New System.Drawing.Size(22, 22)
        Me.REnabled16.TabIndex = 319
        '
        'REnabled15
        '
        Me.REnabled15.Color = System.Drawing.Color.Gray
        Me.REnabled15.Location = New System.Drawing.Point(450, 70)
        Me.REnabled15.Name = "REnabled15"
        Me.REnabled15.Size = New System.Drawing.Size(22, 22)
        Me.REnabled15.TabIndex = 318
        '
        'REnabled14
        '
        Me.REnabled14.Color = System.Drawing.Color.Gray
        Me.REnabled14.Location = New System.Drawing.Point(424, 70)
        Me.REnabled14.Name = "REnabled14"
        Me.REnabled14.Size = New System.Drawing.Size(22, 22)
        Me.REnabled14.TabIndex = 317
        '
        'REnabled13
        '
        Me.REnabled13.Color = System.Drawing.Color.Gray
        Me.REnabled13.Location = New System.Drawing.Point(398, 70)
        Me.REnabled13.Name = "REnabled13"
        Me.REnabled13.Size = New System.Drawing.Size(22, 22)
        Me.REnabled13.TabIndex = 316
        '
        'REnabled12
        '
        Me.REnabled12.Color = System.Drawing.Color.Gray
        Me.REnabled12.Location = New System.Drawing.Point(372, 70)
        Me.REnabled12.Name = "REnabled12"
        Me.REnabled12.Size = New System.Drawing.Size(22, 22)
        Me.REnabled12.TabIndex = 315
        '
        'REnabled11
        '
        Me.REnabled11.Color = System.Drawing.Color.Gray
        Me.REnabled11.Location = New System.Drawing.Point(346, 70)
        Me.REnabled11.Name = "REnabled11"
        Me.REnabled11.Size = New System.Drawing.Size(22, 22)
        Me.REnabled11.TabIndex = 314
        '
        'REnabled10
        '
        Me.REnabled10.Color = System.Drawing.Color.Gray
        Me.REnabled10.Location = New System.Drawing.Point(319, 70)
        Me.REnabled10.Name = "REnabled10"
        Me.REnabled10.Size = New System.Drawing.Size(22, 22)
        Me.REnabled10.TabIndex = 313
        '
        'REnabled9
        '
        Me.REnabled9.Color = System.Drawing.Color.Gray
        Me.REnabled9.Location = New System.Drawing.Point(294, 70)
        Me.REnabled9.Name = "REnabled9"
        Me.REnabled9.Size = New System.Drawing.Size(22, 22)
        Me.REnabled9.TabIndex = 312
        '
        'REnabled8
        '
        Me.REnabled8.Color = System.Drawing.Color.Gray
        Me.REnabled8.Location = New System.Drawing.Point(268, 70)
        Me.REnabled8.Name = "REnabled8"
        Me.REnabled8.Size = New System.Drawing.Size(22, 22)
        Me.REnabled8.TabIndex = 311
        '
        'REnabled7
        '
        Me.REnabled7.Color = System.Drawing.Color.Gray
        Me.REnabled7.Location = New System.Drawing.Point(242, 70)
        Me.REnabled7.Name = "REnabled7"
        Me.REnabled7.Size = New System.Drawing.Size(22, 22)
        Me.REnabled7.TabIndex = 310
        '
        'REnabled6
        '
        Me.REnabled6.Color = System.Drawing.Color.Gray
        Me.REnabled6.Location = New System.Drawing.Point(216, 70)
        Me.REnabled6.Name = "REnabled6"
        Me.REnabled6.Size = New System.Drawing.Size(22, 22)
        Me.REnabled6.TabIndex = 309
        '
        'REnabled5
        '
        Me.REnabled5.Color = System.Drawing.Color.Gray
        Me.REnabled5.Location = New System.Drawing.Point(190, 70)
        Me.REnabled5.Name = "REnabled5"
        Me.REnabled5.Size = New System.Drawing.Size(22, 22)
        Me.REnabled5.TabIndex = 308
        '
        'REnabled4
        '
        Me.REnabled4.Color = System.Drawing.Color.Gray
        Me.REnabled4.Location = New System.Drawing.Point(164, 70)
        Me.REnabled4.Name = "REnabled4"
        Me.REnabled4.Size = New System.Drawing.Size(22, 22)
        Me.REnabled4.TabIndex = 307
        '
        'REnabled3
        '
        Me.REnabled3.Color = System.Drawing.Color.Gray
        Me.REnabled3.Location = New System.Drawing.Point(137, 70)
        Me.REnabled3.Name = "REnabled3"
        Me.REnabled3.Size = New System.Drawing.Size(22, 22)
        Me.REnabled3.TabIndex = 306
        '
        'REnabled2
        '
        Me.REnabled2.Color = System.Drawing.Color.Gray
        Me.REnabled2.Location = New System.Drawing.Point(112, 70)
        Me.REnabled2.Name = "REnabled2"
        Me.REnabled2.Size = New System.Drawing.Size(22, 22)
        Me.REnabled2.TabIndex = 305
        '
        'REnabled1
        '
        Me.REnabled1.Color = System.Drawing.Color.Gray
        Me.REnabled1.Location = New System.Drawing.Point(86, 70)
        Me.REnabled1.Name = "REnabled1"
        Me.REnabled1.Size = New System.Drawing.Size(22, 22)
        Me.REnabled1.TabIndex = 304
        '
        'RSetup16
        '
        Me.RSetup16.Color = System.Drawing.Color.Gray
        Me.RSetup16.Location = New System.Drawing.Point(476, 98)
        Me.RSetup16.Name = "RSetup16"
        Me.RSetup16.Size = New System.Drawing.Size(22, 22)
        Me.RSetup16.TabIndex = 285
        '
        'RSetup15
        '
        Me.RSetup15.Color = System.Drawing.Color.Gray
        Me.RSetup15.Location = New System.Drawing.Point(450, 98)
        Me.RSetup15.Name = "RSetup15"
        Me.RSetup15.Size = New System.Drawing.Size(22, 22)
        Me.RSetup15.TabIndex = 284
        '
        'RSetup14
        '
        Me.RSetup14.Color = System.Drawing.Color.Gray
        Me.RSetup14.Location = New System.Drawing.Point(424, 98)
        Me.RSetup14.Name = "RSetup14"
        Me.RSetup14.Size = New System.Drawing.Size(22, 22)
        Me.RSetup14.TabIndex = 283
        '
        'RSetup13
        '
        Me.RSetup13.Color = System.Drawing.Color.Gray
        Me.RSetup13.Location = New System.Drawing.Point(398, 98)
        Me.RSetup13.Name = "RSetup13"
        Me.RSetup13.Size = New System.Drawing.Size(22, 22)
        Me.RSetup13.TabIndex = 282
        '
        'RSetup12
        '
        Me.RSetup12.Color = System.Drawing.Color.Gray
        Me.RSetup12.Location = New System.Drawing.Point(372, 98)
        Me.RSetup12.Name = "RSetup12"
        Me.RSetup12.Size = New System.Drawing.Size(22, 22)
        Me.RSetup12.TabIndex = 281
        '
        'RSetup11
        '
        Me.RSetup11.Color = System.Drawing.Color.Gray
        Me.RSetup11.Location = New System.Drawing.Point(346, 98)
        Me.RSetup11.Name = "RSetup11"
        Me.RSetup11.Size = New System.Drawing.Size(22, 22)
        Me.RSetup11.TabIndex = 280
        '
        'RSetup10
        '
        Me.RSetup10.Color = System.Drawing.Color.Gray
        Me.RSetup10.Location = New System.Drawing.Point(319, 98)
        Me.RSetup10.Name = "RSetup10"
        Me.RSetup10.Size = New System.Drawing.Size(22, 22)
        Me.RSetup10.TabIndex = 279
        '
        'RSetup9
        '
        Me.RSetup9.Color = System.Drawing.Color.Gray
        Me.RSetup9.Location = New System.Drawing.Point(294, 98)
        Me.RSetup9.Name = "RSetup9"
        Me.RSetup9.Size = New System.Drawing.Size(22, 22)
        Me.RSetup9.TabIndex = 278
        '
        'RSetup8
        '
        Me.RSetup8.Color = System.Drawing.Color.Gray
        Me.RSetup8.Location = New System.Drawing.Point(268, 98)
        Me.RSetup8.Name = "RSetup8"
        Me.RSetup8.Size = New System.Drawing.Size(22, 22)
        Me.RSetup8.TabIndex = 277
        '
        'RSetup7
        '
        Me.RSetup7.Color = System.Drawing.Color.Gray
        Me.RSetup7.Location = New System.Drawing.Point(242, 98)
        Me.RSetup7.Name = "RSetup7"
        Me.RSetup7.Size = New System.Drawing.Size(22, 22)
        Me.RSetup7.TabIndex = 276
        '
        'RSetup6
        '
        Me.RSetup6.Color = System.Drawing.Color.Gray
        Me.RSetup6.Location = New System.Drawing.Point(216, 98)
        Me.RSetup6.Name = "RSetup6"
        Me.RSetup6.Size = New System.Drawing.Size(22, 22)
        Me.RSetup6.TabIndex = 275
        '
        'RSetup5
        '
        Me.RSetup5.Color = System.Drawing.Color.Gray
        Me.RSetup5.Location = New System.Drawing.Point(190, 98)
        Me.RSetup5.Name = "RSetup5"
        Me.RSetup5.Size = New System.Drawing.Size(22, 22)
        Me.RSetup5.TabIndex = 274
        '
        'RSetup4
        '
        Me.RSetup4.Color = System.Drawing.Color.Gray
        Me.RSetup4.Location = New System.Drawing.Point(164, 98)
        Me.RSetup4.Name = "RSetup4"
        Me.RSetup4.Size = New System.Drawing.Size(22, 22)
        Me.RSetup4.TabIndex = 273
        '
        'RSetup3
        '
        Me.RSetup3.Color = System.Drawing.Color.Gray
        Me.RSetup3.Location = New System.Drawing.Point(137, 98)
        Me.RSetup3.Name = "RSetup3"
        Me.RSetup3.Size = New System.Drawing.Size(22, 22)
        Me.RSetup3.TabIndex = 272
        '
        'RSetup2
        '
        Me.RSetup2.Color = System.Drawing.Color.Gray
        Me.RSetup2.Location = New System.Drawing.Point(112, 98)
        Me.RSetup2.Name = "RSetup2"
        Me.RSetup2.Size = New System.Drawing.Size(22, 22)
        Me.RSetup2.TabIndex = 271
        '
        'RSetup1
        '
        Me.RSetup1.Color = System.Drawing.Color.Gray
        Me.RSetup1.Location = New System.Drawing.Point(86, 98)
        Me.RSetup1.Name = "RSetup1"
        Me.RSetup1.Size = New System.Drawing.Size(22, 22)
        Me.RSetup1.TabIndex = 270
        '
        'RCable16
        '
        Me.RCable16.Color = System.Drawing.Color.Gray
        Me.RCable16.Location = New System.Drawing.Point(476, 42)
        Me.RCable16.Name = "RCable16"
        Me.RCable16.Size = New System.Drawing.Size(22, 22)
        Me.RCable16.TabIndex = 268
        '
        'RCable15
        '
        Me.RCable15.Color = System.Drawing.Color.Gray
        Me.RCable15.Location = New System.Drawing.Point(450, 42)
        Me.RCable15.Name = "RCable15"
        Me.RCable15.Size = New System.Drawing.Size(22, 22)
        Me.RCable15.TabIndex = 267
        '
        'RCable14
        '
        Me.RCable14.Color = System.Drawing.Color.Gray
        Me.RCable14.Location = New System.Drawing.Point(424, 42)
        Me.RCable14.Name = "RCable14"
        Me.RCable14.Size = New System.Drawing.Size(22, 22)
        Me.RCable14.TabIndex = 266
        '
        'RCable13
        '
        Me.RCable13.Color = System.Drawing.Color.Gray
        Me.RCable13.Location = New System.Drawing.Point(398, 42)
        Me.RCable13.Name = "RCable13"
        Me.RCable13.Size = New System.Drawing.Size(22, 22)
        Me.RCable13.TabIndex = 265
        '
        'RCable12
        '
        Me.RCable12.Color = System.Drawing.Color.Gray
        Me.RCable12.Location = New System.Drawing.Point(372, 42)
        Me.RCable12.Name = "RCable12"
        Me.RCable12.Size = New System.Drawing.Size(22, 22)
        Me.RCable12.TabIndex = 264
        '
        'RCable11
        '
        Me.RCable11.Color = System.Drawing.Color.Gray
        Me.RCable11.Location = New System.Drawing.Point(346, 42)
        Me.RCable11.Name = "RCable11"
        Me.RCable11.Size = New System.Drawing.Size(22, 22)
        Me.RCable11.TabIndex = 263
        '
        'RCable10
        '
        Me.RCable10.Color = System.Drawing.Color.Gray
        Me.RCable10.Location = New System.Drawing.Point(319, 42)
        Me.RCable10.Name = "RCable10"
        Me.RCable10.Size = New System.Drawing.Size(22, 22)
        Me.RCable10.TabIndex = 262
        '
        'RCable9
        '
        Me.RCable9.Color = System.Drawing.Color.Gray
        Me.RCable9.Location = New System.Drawing.Point(294, 42)
        Me.RCable9.Name = "RCable9"
        Me.RCable9.Size = New System.Drawing.Size(22, 22)
        Me.RCable9.TabIndex = 261
        '
        'RCable8
        '
        Me.RCable8.Color = System.Drawing.Color.Gray
        Me.RCable8.Location = New System.Drawing.Point(268, 42)
        Me.RCable8.Name = "RCable8"
        Me.RCable8.Size = New System.Drawing.Size(22, 22)
        Me.RCable8.TabIndex = 260
        '
        'RCable7
        '
        Me.RCable7.Color = System.Drawing.Color.Gray
        Me.RCable7.Location = New System.Drawing.Point(242, 42)
        Me.RCable7.Name = "RCable7"
        Me.RCable7.Size = New System.Drawing.Size(22, 22)
        Me.RCable7.TabIndex = 259
        '
        'RCable6
        '
        Me.RCable6.Color = System.Drawing.Color.Gray
        Me.RCable6.Location = New System.Drawing.Point(216, 42)
        Me.RCable6.Name = "RCable6"
        Me.RCable6.Size = New System.Drawing.Size(22, 22)
        Me.RCable6.TabIndex = 258
        '
        'RCable5
        '
        Me.RCable5.Color = System.Drawing.Color.Gray
        Me.RCable5.Location = New System.Drawing.Point(190, 42)
        Me.RCable5.Name = "RCable5"
        Me.RCable5.Size = New System.Drawing.Size(22, 22)
        Me.RCable5.TabIndex = 257
        '
        'RCable4
        '
        Me.RCable4.Color = System.Drawing.Color.Gray
        Me.RCable4.Location = New System.Drawing.Point(164, 42)
        Me.RCable4.Name = "RCable4"
        Me.RCable4.Size = New System.Drawing.Size(22, 22)
        Me.RCable4.TabIndex = 256
        '
        'RCable3
        '
        Me.RCable3.Color = System.Drawing.Color.Gray
        Me.RCable3.Location = New System.Drawing.Point(137, 42)
        Me.RCable3.Name = "RCable3"
        Me.RCable3.Size = New System.Drawing.Size(22, 22)
        Me.RCable3.TabIndex = 255
        '
        'RCable2
        '
        Me.RCable2.Color = System.Drawing.Color.Gray
        Me.RCable2.Location = New System.Drawing.Point(112, 42)
        Me.RCable2.Name = "RCable2"
        Me.RCable2.Size = New System.Drawing.Size(22, 22)
        Me.RCable2.TabIndex = 254
        '
        'RCable1
        '
        Me.RCable1.Color = System.Drawing.Color.Gray
        Me.RCable1.Location = New System.Drawing.Point(86, 42)
        Me.RCable1.Name = "RCable1"
        Me.RCable1.Size = New System.Drawing.Size(22, 22)
        Me.RCable1.TabIndex = 235
        '
        'Cfg26
        '
        Me.Cfg26.Color = System.Drawing.Color.Gray
        Me.Cfg26.Location = New System.Drawing.Point(476, 172)
        Me.Cfg26.Name = "Cfg26"
        Me.Cfg26.Size = New System.Drawing.Size(22, 22)
        Me.Cfg26.TabIndex = 387
        '
        'Cfg25
        '
        Me.Cfg25.Color = System.Drawing.Color.Gray
        Me.Cfg25.Location = New System.Drawing.Point(450, 172)
        Me.Cfg25.Name = "Cfg25"
        Me.Cfg25.Size = New System.Drawing.Size(22, 22)
        Me.Cfg25.TabIndex = 386
        '
        'Cfg24
        '
        Me.Cfg24.Color = System.Drawing.Color.Gray
        Me.Cfg24.Location = New System.Drawing.Point(424, 172)
        Me.Cfg24.Name = "Cfg24"
        Me.Cfg24.Size = New System.Drawing.Size(22, 22)
        Me.Cfg24.TabIndex = 385
        '
        'Cfg23
        '
        Me.Cfg23.Color = System.Drawing.Color.Gray
        Me.Cfg23.Location = New System.Drawing.Point(398, 172)
        Me.Cfg23.Name = "Cfg23"
        Me.Cfg23.Size = New System.Drawing.Size(22, 22)
        Me.Cfg23.TabIndex = 384
        '
        'Cfg22
        '
        Me.Cfg22.Color = System.Drawing.Color.Gray
        Me.Cfg22.Location = New System.Drawing.Point(372, 172)
        Me.Cfg22.Name = "Cfg22"
        Me.Cfg22.Size = New System.Drawing.Size(22, 22)
        Me.Cfg22.TabIndex = 383
        '
        'Cfg21
        '
        Me.Cfg21.Color = System.Drawing.Color.Gray
        Me.Cfg21.Location = New System.Drawing.Point(346, 172)
        Me.Cfg21.Name = "Cfg21"
        Me.Cfg21.Size = New System.Drawing.Size(22, 22)
        Me.Cfg21.TabIndex = 382
        '
        'Cfg20
        '
        Me.Cfg20.Color = System.Drawing.Color.Gray
        Me.Cfg20.Location = New System.Drawing.Point(319, 172)
        Me.Cfg20.Name = "Cfg20"
        Me.Cfg20.Size = New System.Drawing.Size(22, 22)
        Me.Cfg20.TabIndex = 381
        '
        'Cfg19
        '
        Me.Cfg19.Color = System.Drawing.Color.Gray
        Me.Cfg19.Location = New System.Drawing.Point(294, 172)
        Me.Cfg19.Name = "Cfg19"
        Me.Cfg19.Size = New System.Drawing.Size(22, 22)
        Me.Cfg19.TabIndex = 380
        '
        'Cfg18
        '
        Me.Cfg18.Color = System.Drawing.Color.Gray
        Me.Cfg18.Location = New System.Drawing.Point(268, 172)
        Me.Cfg18.Name = "Cfg18"
        Me.Cfg18.Size = New System.Drawing.Size(22, 22)
        Me.Cfg18.TabIndex = 379
        '
        'Cfg17
        '
        Me.Cfg17.Color = System.Drawing.Color.Gray
        Me.Cfg17.Location = New System.Drawing.Point(242, 172)
        Me.Cfg17.Name = "Cfg17"
        Me.Cfg17.Size = New System.Drawing.Size(22, 22)
        Me.Cfg17.TabIndex = 378
        '
        'Cfg16
        '
        Me.Cfg16.Color = System.Drawing.Color.Gray
        Me.Cfg16.Location = New System.Drawing.Point(216, 172)
        Me.Cfg16.Name = "Cfg16"
        Me.Cfg16.Size = New System.Drawing.Size(22, 22)
        Me.Cfg16.TabIndex = 377
        '
        'Cfg15
        '
        Me.Cfg15.Color = System.Drawing.Color.Gray
        Me.Cfg15.Location = New System.Drawing.Point(190, 172)
        Me.Cfg15.Name = "Cfg15"
        Me.Cfg15.Size = New System.Drawing.Size(22, 22)
        Me.Cfg15.TabIndex = 376
        '
        'Cfg14
        '
        Me.Cfg14.Color = System.Drawing.Color.Gray
        Me.Cfg14.Location = New System.Drawing.Point(164, 172)
        Me.Cfg14.Name = "Cfg14"
        Me.Cfg14.Size = New System.Drawing.Size(22, 22)
        Me.Cfg14.TabIndex = 375
        '
        'Cfg13
        '
        Me.Cfg13.Color = System.Drawing.Color.Gray
        Me.Cfg13.Location = New System.Drawing.Point(137, 172)
        Me.Cfg13.Name = "Cfg13"
        Me.Cfg13.Size = New System.Drawing.Size(22, 22)
        Me.Cfg13.TabIndex = 374
        '
        'Cfg12
        '
        Me.Cfg12.Color = System.Drawing.Color.Gray
        Me.Cfg12.Location = New System.Drawing.Point(112, 172)
        Me.Cfg12.Name = "Cfg12"
        Me.Cfg12.Size = New System.Drawing.Size(22, 22)
        Me.Cfg12.TabIndex = 373
        '
        'Cfg11
        '
        Me.Cfg11.Color = System.Drawing.Color.Gray
        Me.Cfg11.Location = New System.Drawing.Point(86, 172)
        Me.Cfg11.Name = "Cfg11"
        Me.Cfg11.Size = New System.Drawing.Size(22, 22)
        Me.Cfg11.TabIndex = 372
        '
        'Fwr216
        '
        Me.Fwr216.Color = System.Drawing.Color.Gray
        Me.Fwr216.Location = New System.Drawing.Point(476, 144)
        Me.Fwr216.Name = "Fwr216"
        Me.Fwr216.Size = New System.Drawing.Size(22, 22)
        Me.Fwr216.TabIndex = 353
        '
        'Fwr215
        '
        Me.Fwr215.Color = System.Drawing.Color.Gray
        Me.Fwr215.Location = New System.Drawing.Point(450, 144)
        Me.Fwr215.Name = "Fwr215"
        Me.Fwr215.Size = New System.Drawing.Size(22, 22)
        Me.Fwr215.TabIndex = 352
        '
        'Fwr214
        '
        Me.Fwr214.Color = System.Drawing.Color.Gray
        Me.Fwr214.Location = New System.Drawing.Point(424, 144)
        Me.Fwr214.Name = "Fwr214"
        Me.Fwr214.Size = New System.Drawing.Size(22, 22)
        Me.Fwr214.TabIndex = 351
        '
        'Fwr213
        '
        Me.Fwr213.Color = System.Drawing.Color.Gray
        Me.Fwr213.Location = New System.Drawing.Point(398, 144)
        Me.Fwr213.Name = "Fwr213"
        Me.Fwr213.Size = New System.Drawing.Size(22, 22)
        Me.Fwr213.TabIndex = 350
        '
        'Fwr212
        '
        Me.Fwr212.Color = System.Drawing.Color.Gray
        Me.Fwr212.Location = New System.Drawing.Point(372, 144)
        Me.Fwr212.Name = "Fwr212"
        Me.Fwr212.Size = New System.Drawing.Size(22, 22)
        Me.Fwr212.TabIndex = 349
        '
        'Fwr211
        '
        Me.Fwr211.Color = System.Drawing.Color.Gray
        Me.Fwr211.Location = New System.Drawing.Point(346, 144)
        Me.Fwr211.Name = "Fwr211"
        Me.Fwr211.Size = New System.Drawing.Size(22, 22)
        Me.Fwr211.TabIndex = 348
        '
        'Fwr210
        '
        Me.Fwr210.Color = System.Drawing.Color.Gray
        Me.Fwr210.Location = New System.Drawing.Point(319, 144)
        Me.Fwr210.Name = "Fwr210"
        Me.Fwr210.Size = New System.Drawing.Size(22, 22)
        Me.Fwr210.TabIndex = 347
        '
        'Fwr29
        '
        Me.Fwr29.Color = System.Drawing.Color.Gray
        Me.Fwr29.Location = New System.Drawing.Point(294, 144)
        Me.Fwr29.Name = "Fwr29"
        Me.Fwr29.Size = New System.Drawing.Size(22, 22)
        Me.Fwr29.TabIndex = 346
        '
        'Fwr28
        '
        Me.Fwr28.Color = System.Drawing.Color.Gray
        Me.Fwr28.Location = New System.Drawing.Point(268, 144)
        Me.Fwr28.Name = "Fwr28"
        Me.Fwr28.Size = New System.Drawing.Size(22, 22)
        Me.Fwr28.TabIndex = 345
        '
        'Fwr27
        '
        Me.Fwr27.Color = System.Drawing.Color.Gray
        Me.Fwr27.Location = New System.Drawing.Point(242, 144)
        Me.Fwr27.Name = "Fwr27"
        Me.Fwr27.Size = New System.Drawing.Size(22, 22)
        Me.Fwr27.TabIndex = 344
        '
        'Fwr26
        '
        Me.Fwr26.Color = System.Drawing.Color.Gray
        Me.Fwr26.Location = New System.Drawing.Point(216, 144)
        Me.Fwr26.Name = "Fwr26"
        Me.Fwr26.Size = New System.Drawing.Size(22, 22)
        Me.Fwr26.TabIndex = 343
        '
        'Fwr25
        '
        Me.Fwr25.Color = System.Drawing.Color.Gray
        Me.Fwr25.Location = New System.Drawing.Point(190, 144)
        Me.Fwr25.Name = "Fwr25"
        Me.Fwr25.Size = New System.Drawing.Size(22, 22)
        Me.Fwr25.TabIndex = 342
        '
        'Fwr24
        '
        Me.Fwr24.Color = System.Drawing.Color.Gray
        Me.Fwr24.Location = New System.Drawing.Point(164, 144)
        Me.Fwr24.Name = "Fwr24"
        Me.Fwr24.Size = New System.Drawing.Size(22, 22)
        Me.Fwr24.TabIndex = 341
        '
        'Fwr23
        '
        Me.Fwr23.Color = System.Drawing.Color.Gray
        Me.Fwr23.Location = New System.Drawing.Point(137, 144)
        Me.Fwr23.Name = "Fwr23"
        Me.Fwr23.Size = New System.Drawing.Size(22, 22)
        Me.Fwr23.TabIndex = 340
        '
        'Fwr22
        '
        Me.Fwr22.Color = System.Drawing.Color.Gray
        Me.Fwr22.Location = New System.Drawing.Point(112, 144)
        Me.Fwr22.Name = "Fwr22"
        Me.Fwr22.Size = New System.Drawing.Size(22, 22)
        Me.Fwr22.TabIndex = 339
        '
        'Fwr21
        '
        Me.Fwr21.Color = System.Drawing.Color.Gray
        Me.Fwr21.Location = New System.Drawing.Point(86, 144)
        Me.Fwr21.Name = "Fwr21"
        Me.Fwr21.Size = New System.Drawing.Size(22, 22)
        Me.Fwr21.TabIndex = 338
        '
        'Fwr116
        '
        Me.Fwr116.Color = System.Drawing.Color.Gray
        Me.Fwr116.Location = New System.Drawing.Point(476, 116)
        Me.Fwr116.Name = "Fwr116"
        Me.Fwr116.Size = New System.Drawing.Size(22, 22)
        Me.Fwr116.TabIndex = 336
        '
        'Fwr115
        '
        Me.Fwr115.Color = System.Drawing.Color.Gray
        Me.Fwr115.Location = New System.Drawing.Point(450, 116)
        Me.Fwr115.Name = "Fwr115"
        Me.Fwr115.Size = New System.Drawing.Size(22, 22)
        Me.Fwr115.TabIndex = 335
        '
        'Fwr114
        '
        Me.Fwr114.Color = System.Drawing.Color.Gray
        Me.Fwr114.Location = New System.Drawing.Point(424, 116)
        Me.Fwr114.Name = "Fwr114"
        Me.Fwr114.Size = New System.Drawing.Size(22, 22)
        Me.Fwr114.TabIndex = 334
        '
        'Fwr113
        '
        Me.Fwr113.Color = System.Drawing.Color.Gray
        Me.Fwr113.Location = New System.Drawing.Point(398, 116)
        Me.Fwr113.Name = "Fwr113"
        Me.Fwr113.Size = New System.Drawing.Size(22, 22)
        Me.Fwr113.TabIndex = 333
        '
        'Fwr112
        '
        Me.Fwr112.Color = System.Drawing.Color.Gray
        Me.Fwr112.Location = New System.Drawing.Point(372, 116)
        Me.Fwr112.Name = "Fwr112"
        Me.Fwr112.Size = New System.Drawing.Size(22, 22)
        Me.Fwr112.TabIndex = 332
        '
        'Fwr111
        '
        Me.Fwr111.Color = System.Drawing.Color.Gray
        Me.Fwr111.Location = New System.Drawing.Point(346, 116)
        Me.Fwr111.Name = "Fwr111"
        Me.Fwr111.Size = New System.Drawing.Size(22, 22)
        Me.Fwr111.TabIndex = 331
        '
        'Fwr110
        '
        Me.Fwr110.Color = System.Drawing.Color.Gray
        Me.Fwr110.Location = New System.Drawing.Point(319, 116)
        Me.Fwr110.Name = "Fwr110"
        Me.Fwr110.Size = New System.Drawing.Size(22, 22)
        Me.Fwr110.TabIndex = 330
        '
        'Fwr19
        '
        Me.Fwr19.Color = System.Drawing.Color.Gray
        Me.Fwr19.Location = New System.Drawing.Point(294, 116)
        Me.Fwr19.Name = "Fwr19"
        Me.Fwr19.Size = New System.Drawing.Size(22, 22)
        Me.Fwr19.TabIndex = 329
        '
        'Fwr18
        '
        Me.Fwr18.Color = System.Drawing.Color.Gray
        Me.Fwr18.Location = New System.Drawing.Point(268, 116)
        Me.Fwr18.Name = "Fwr18"
        Me.Fwr18.Size = New System.Drawing.Size(22, 22)
        Me.Fwr18.TabIndex = 328
        '
        'Fwr17
        '
        Me.Fwr17.Color = System.Drawing.Color.Gray
        Me.Fwr17.Location = New System.Drawing.Point(242, 116)
        Me.Fwr17.Name = "Fwr17"
        Me.Fwr17.Size = New System.Drawing.Size(22, 22)
        Me.Fwr17.TabIndex = 327
        '
        'Fwr16
        '
        Me.Fwr16.Color = System.Drawing.Color.Gray
        Me.Fwr16.Location = New System.Drawing.Point(216, 116)
        Me.Fwr16.Name = "Fwr16"
        Me.Fwr16.Size = New System.Drawing.Size(22, 22)
        Me.Fwr16.TabIndex = 326
        '
        'Fwr15
        '
        Me.Fwr15.Color = System.Drawing.Color.Gray
        Me.Fwr15.Location = New System.Drawing.Point(190, 116)
        Me.Fwr15.Name = "Fwr15"
        Me.Fwr15.Size = New System.Drawing.Size(22, 22)
        Me.Fwr15.TabIndex = 325
        '
        'Fwr14
        '
        Me.Fwr14.Color = System.Drawing.Color.Gray
        Me.Fwr14.Location = New System.Drawing.Point(164, 116)
        Me.Fwr14.Name = "Fwr14"
        Me.Fwr14.Size = New System.Drawing.Size(22, 22)
        Me.Fwr14.TabIndex = 324
        '
        'Fwr13
        '
        Me.Fwr13.Color = System.Drawing.Color.Gray
        Me.Fwr13.Location = New System.Drawing.Point(137, 116)
        Me.Fwr13.Name = "Fwr13"
        Me.Fwr13.Size = New System.Drawing.Size(22, 22)
        Me.Fwr13.TabIndex = 323
        '
        'Fwr12
        '
        Me.Fwr12.Color = System.Drawing.Color.Gray
        Me.Fwr12.Location = New System.Drawing.Point(112, 116)
        Me.Fwr12.Name = "Fwr12"
        Me.Fwr12.Size = New System.Drawing.Size(22, 22)
        Me.Fwr12.TabIndex = 322
        '
        'Fwr11
        '
        Me.Fwr11.Color = System.Drawing.Color.Gray
        Me.Fwr11.Location = New System.Drawing.Point(86, 116)
        Me.Fwr11.Name = "Fwr11"
        Me.Fwr11.Size = New System.Drawing.Size(22, 22)
        Me.Fwr11.TabIndex = 321
        '
        'Enabled16
        '
        Me.Enabled16.Color = System.Drawing.Color.Gray
        Me.Enabled16.Location = New System.Drawing.Point(476, 70)
        Me.Enabled16.Name = "Enabled16"
        Me.Enabled16.Size = New System.Drawing.Size(22, 22)
        Me.Enabled16.TabIndex = 319
        '
        'Enabled15
        '
        Me.Enabled15.Color = System.Drawing.Color.Gray
        Me.Enabled15.Location = New System.Drawing.Point(450, 70)
        Me.Enabled15.Name = "Enabled15"
        Me.Enabled15.Size = New System.Drawing.Size(22, 22)
        Me.Enabled15.TabIndex = 318
        '
        'Enabled14
        '
        Me.Enabled14.Color = System.Drawing.Color.Gray
        Me.Enabled14.Location = New System.Drawing.Point(424, 70)
        Me.Enabled14.Name = "Enabled14"
        Me.Enabled14.Size = New System.Drawing.Size(22, 22)
        Me.Enabled14.TabIndex = 317
        '
        'Enabled13
        '
        Me.Enabled13.Color = System.Drawing.Color.Gray
        Me.Enabled13.Location = New System.Drawing.Point(398, 70)
        Me.Enabled13.Name = "Enabled13"
        Me.Enabled13.Size = New System.Drawing.Size(22, 22)
        Me.Enabled13.TabIndex = 316
        '
        'Enabled12
        '
        Me.Enabled12.Color = System.Drawing.Color.Gray
        Me.Enabled12.Location = New System.Drawing.Point(372, 70)
        Me.Enabled12.Name = "Enabled12"
        Me.Enabled12.Size = New System.Drawing.Size(22, 22)
        Me.Enabled12.TabIndex = 315
        '
        'Enabled11
        '
        Me.Enabled11.Color = System.Drawing.Color.Gray
        Me.Enabled11.Location = New System.Drawing.Point(346, 70)
        Me.Enabled11.Name = "Enabled11"
        Me.Enabled11.Size = New System.Drawing.Size(22, 22)
        Me.Enabled11.TabIndex = 314
        '
        'Enabled10
        '
        Me.Enabled10.Color = System.Drawing.Color.Gray
        Me.Enabled10.Location = New System.Drawing.Point(319, 70)
        Me.Enabled10.Name = "Enabled10"
        Me.Enabled10.Size = New System.Drawing.Size(22, 22)
        Me.Enabled10.TabIndex = 313
        '
        'Enabled9
        '
        Me.Enabled9.Color = System.Drawing.Color.Gray
        Me.Enabled9.Location = New System.Drawing.Point(294, 70)
        Me.Enabled9.Name = "Enabled9"
        Me.Enabled9.Size = New System.Drawing.Size(22, 22)
        Me.Enabled9.TabIndex = 312
        '
        'Enabled8
        '
        Me.Enabled8.Color = System.Drawing.Color.Gray
        Me.Enabled8.Location = New System.Drawing.Point(268, 70)
        Me.Enabled8.Name = "Enabled8"
        Me.Enabled8.Size = New System.Drawing.Size(22, 22)
        Me.Enabled8.TabIndex = 311
        '
        'Enabled7
        '
        Me.Enabled7.Color = System.Drawing.Color.Gray
        Me.Enabled7.Location = New System.Drawing.Point(242, 70)
        Me.Enabled7.Name = "Enabled7"
        Me.Enabled7.Size = New System.Drawing.Size(22, 22)
        Me.Enabled7.TabIndex = 310
        '
        'Enabled6
        '
        Me.Enabled6.Color = System.Drawing.Color.Gray
        Me.Enabled6.Location = New System.Drawing.Point(216, 70)
        Me.Enabled6.Name = "Enabled6"
        Me.Enabled6.Size = New System.Drawing.Size(22, 22)
        Me.Enabled6.TabIndex = 309
        '
        'Enabled5
        '
        Me.Enabled5.Color = System.Drawing.Color.Gray
        Me.Enabled5.Location = New System.Drawing.Point(190, 70)
        Me.Enabled5.Name = "Enabled5"
        Me.Enabled5.Size = New System.Drawing.Size(22, 22)
        Me.Enabled5.TabIndex = 308
        '
        'Enabled4
        '
        Me.Enabled4.Color = System.Drawing.Color.Gray
        Me.Enabled4.Location = New System.Drawing.Point(164, 70)
        Me.Enabled4.Name = "Enabled4"
        Me.Enabled4.Size = New System.Drawing.Size(22, 22)
        Me.Enabled4.TabIndex = 307
        '
        'Enabled3
        '
        Me.Enabled3.Color = System.Drawing.Color.Gray
        Me.Enabled3.Location = New System.Drawing.Point(137, 70)
        Me.Enabled3.Name = "Enabled3"
        Me.Enabled3.Size = New System.Drawing.Size(22, 22)
        Me.Enabled3.TabIndex = 306
        '
        'Enabled2
        '
        Me.Enabled2.Color = System.Drawing.Color.Gray
        Me.Enabled2.Location = New System.Drawing.Point(112, 70)
        Me.Enabled2.Name = "Enabled2"
        Me.Enabled2.Size = New System.Drawing.Size(22, 22)
        Me.Enabled2.TabIndex = 305
        '
        'Enabled1
        '
        Me.Enabled1.Color = System.Drawing.Color.Gray
        Me.Enabled1.Location = New System.Drawing.Point(86, 70)
        Me.Enabled1.Name = "Enabled1"
        Me.Enabled1.Size = New System.Drawing.Size(22, 22)
        Me.Enabled1.TabIndex = 304
        '
        'Cable16
        '
        Me.Cable16.Color = System.Drawing.Color.Gray
        Me.Cable16.Location = New System.Drawing.Point(476, 42)
        Me.Cable16.Name = "Cable16"
        Me.Cable16.Size = New System.Drawing.Size(22, 22)
        Me.Cable16.TabIndex = 268
        '
        'Cable15
        '
        Me.Cable15.Color = System.Drawing.Color.Gray
        Me.Cable15.Location = New System.Drawing.Point(450, 42)
        Me.Cable15.Name = "Cable15"
        Me.Cable15.Size = New System.Drawing.Size(22, 22)
        Me.Cable15.TabIndex = 267
        '
        'Cable14
        '
        Me.Cable14.Color = System.Drawing.Color.Gray
        Me.Cable14.Location = New System.Drawing.Point(424, 42)
        Me.Cable14.Name = "Cable14"
        Me.Cable14.Size = New System.Drawing.Size(22, 22)
        Me.Cable14.TabIndex = 266
        '
        'Cable13
        '
        Me.Cable13.Color = System.Drawing.Color.Gray
        Me.Cable13.Location = New System.Drawing.Point(398, 42)
        Me.Cable13.Name = "Cable13"
        Me.Cable13.Size = New System.Drawing.Size(22, 22)
        Me.Cable13.TabIndex = 265
        '
        'Cable12
        '
        Me.Cable12.Color = System.Drawing.Color.Gray
        Me.Cable12.Location = New System.Drawing.Point(372, 42)
        Me.Cable12.Name = "Cable12"
        Me.Cable12.Size = New System.Drawing.Size(22, 22)
        Me.Cable12.TabIndex = 264
        '
        'Cable11
        '
        Me.Cable11.Color = System.Drawing.Color.Gray
        Me.Cable11.Location = New System.Drawing.Point(346, 42)
        Me.Cable11.Name = "Cable11"
        Me.Cable11.Size = New System.Drawing.Size(22, 22)
        Me.Cable11.TabIndex = 263
        '
        'Cable10
        '
        Me.Cable10.Color = System.Drawing.Color.Gray
        Me.Cable10.Location = New System.Drawing.Point(319, 42)
        Me.Cable10.Name = "Cable10"
        Me.Cable10.Size = New System.Drawing.Size(22, 22)
        Me.Cable10.TabIndex = 262
        '
        'Cable9
        '
        Me.Cable9.Color = System.Drawing.Color.Gray
        Me.Cable9.Location = New System.Drawing.Point(294, 42)
        Me.Cable9.Name = "Cable9"
        Me.Cable9.Size = New System.Drawing.Size(22, 22)
        Me.Cable9.TabIndex = 261
        '
        'Cable8
        '
        Me.Cable8.Color = System.Drawing.Color.Gray
        Me.Cable8.Location = New System.Drawing.Point(268, 42)
        Me.Cable8.Name = "Cable8"
        Me.Cable8.Size = New System.Drawing.Size(22, 22)
        Me.Cable8.TabIndex = 260
        '
        'Cable7
        '
        Me.Cable7.Color = System.Drawing.Color.Gray
        Me.Cable7.Location = New System.Drawing.Point(242, 42)
        Me.Cable7.Name = "Cable7"
        Me.Cable7.Size = New System.Drawing.Size(22, 22)
        Me.Cable7.TabIndex = 259
        '
        'Cable6
        '
        Me.Cable6.Color = System.Drawing.Color.Gray
        Me.Cable6.Location = New System.Drawing.Point(216, 42)
        Me.Cable6.Name = "Cable6"
        Me.Cable6.Size = New System.Drawing.Size(22, 22)
        Me.Cable6.TabIndex = 258
        '
        'Cable5
        '
        Me.Cable5.Color = System.Drawing.Color.Gray
        Me.Cable5.Location = New System.Drawing.Point(190, 42)
        Me.Cable5.Name = "Cable5"
        Me.Cable5.Size = New System.Drawing.Size(22, 22)
        Me.Cable5.TabIndex = 257
        '
        'Cable4
        '
        Me.Cable4.Color = System.Drawing.Color.Gray
        Me.Cable4.Location = New System.Drawing.Point(164, 42)
        Me.Cable4.Name = "Cable4"
        Me.Cable4.Size = New System.Drawing.Size(22, 22)
        Me.Cable4.TabIndex = 256
        '
        'Cable3
        '
        Me.Cable3.Color = System.Drawing.Color.Gray
        Me.Cable3.Location = New System.Drawing.Point(137, 42)
        Me.Cable3.Name = "Cable3"
        Me.Cable3.Size = New System.Drawing.Size(22, 22)
        Me.Cable3.TabIndex = 255
        '
        'Cable2
        '
        Me.Cable2.Color = System.Drawing.Color.Gray
        Me.Cable2.Location = New System.Drawing.Point(112, 42)
        Me.Cable2.Name = "Cable2"
        Me.Cable2.Size = New System.Drawing.Size(22, 22)
        Me.Cable2.TabIndex = 254
        '
        'Cable1
        '
        Me.Cable1.Color = System.Drawing.Color.Gray
        Me.Cable1.Location = New System.Drawing.Point(86, 42)
        Me.Cable1.Name = "Cable1"
        Me.Cable1.Size = New System.Drawing.Size(22, 22)
        Me.Cable1.TabIndex = 235
        '
        'FactoryMake
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(537, 509)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "FactoryMake"
        Me.Text = "Make (Factory)"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
