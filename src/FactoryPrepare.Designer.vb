Partial Class FactoryPrepare
    Inherits System.Windows.Forms.Form

    Friend WithEvents bPrepare As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ip16 As System.Windows.Forms.Label
    Friend WithEvents ip15 As System.Windows.Forms.Label
    Friend WithEvents ip14 As System.Windows.Forms.Label
    Friend WithEvents ip13 As System.Windows.Forms.Label
    Friend WithEvents ip12 As System.Windows.Forms.Label
    Friend WithEvents ip11 As System.Windows.Forms.Label
    Friend WithEvents ip10 As System.Windows.Forms.Label
    Friend WithEvents ip9 As System.Windows.Forms.Label
    Friend WithEvents ip8 As System.Windows.Forms.Label
    Friend WithEvents ip7 As System.Windows.Forms.Label
    Friend WithEvents ip6 As System.Windows.Forms.Label
    Friend WithEvents ip5 As System.Windows.Forms.Label
    Friend WithEvents ip4 As System.Windows.Forms.Label
    Friend WithEvents ip3 As System.Windows.Forms.Label
    Friend WithEvents ip2 As System.Windows.Forms.Label
    Friend WithEvents ip1 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Setup16 As Led
    Friend WithEvents Setup15 As Led
    Friend WithEvents Setup14 As Led
    Friend WithEvents Setup13 As Led
    Friend WithEvents Setup12 As Led
    Friend WithEvents Setup11 As Led
    Friend WithEvents Setup10 As Led
    Friend WithEvents Setup9 As Led
    Friend WithEvents Setup8 As Led
    Friend WithEvents Setup7 As Led
    Friend WithEvents Setup6 As Led
    Friend WithEvents Setup5 As Led
    Friend WithEvents Setup4 As Led
    Friend WithEvents Setup3 As Led
    Friend WithEvents Setup2 As Led
    Friend WithEvents Setup1 As Led
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Cable16 As Led
    Friend WithEvents Cable15 As Led
    Friend WithEvents Cable14 As Led
    Friend WithEvents Cable13 As Led
    Friend WithEvents Cable12 As Led
    Friend WithEvents Cable11 As Led
    Friend WithEvents Cable10 As Led
    Friend WithEvents Cable9 As Led
    Friend WithEvents Cable8 As Led
    Friend WithEvents Cable7 As Led
    Friend WithEvents Cable6 As Led
    Friend WithEvents Cable5 As Led
    Friend WithEvents Cable4 As Led
    Friend WithEvents Cable3 As Led
    Friend WithEvents Cable2 As Led
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Cable1 As Led
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Enabled16 As Led
    Friend WithEvents Enabled15 As Led
    Friend WithEvents Enabled14 As Led
    Friend WithEvents Enabled13 As Led
    Friend WithEvents Enabled12 As Led
    Friend WithEvents Enabled11 As Led
    Friend WithEvents Enabled10 As Led
    Friend WithEvents Enabled9 As Led
    Friend WithEvents Enabled8 As Led
    Friend WithEvents Enabled7 As Led
    Friend WithEvents Enabled6 As Led
    Friend WithEvents Enabled5 As Led
    Friend WithEvents Enabled4 As Led
    Friend WithEvents Enabled3 As Led
    Friend WithEvents Enabled2 As Led
    Friend WithEvents Enabled1 As TUtilCyrelin58Mesh.Led

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.bPrepare = New System.Windows.Forms.Button()
        Me.bRPrepare = New System.Windows.Forms.Button()
        Me.Cable1 = New TUtilCyrelin58Mesh.Led()
        Me.Cable2 = New TUtilCyrelin58Mesh.Led()
        Me.Cable3 = New TUtilCyrelin58Mesh.Led()
        Me.Cable4 = New TUtilCyrelin58Mesh.Led()
        Me.Cable5 = New TUtilCyrelin58Mesh.Led()
        Me.Cable6 = New TUtilCyrelin58Mesh.Led()
        Me.Cable7 = New TUtilCyrelin58Mesh.Led()
        Me.Cable8 = New TUtilCyrelin58Mesh.Led()
        Me.Cable9 = New TUtilCyrelin58Mesh.Led()
        Me.Cable10 = New TUtilCyrelin58Mesh.Led()
        Me.Cable11 = New TUtilCyrelin58Mesh.Led()
        Me.Cable12 = New TUtilCyrelin58Mesh.Led()
        Me.Cable13 = New TUtilCyrelin58Mesh.Led()
        Me.Cable14 = New TUtilCyrelin58Mesh.Led()
        Me.Cable15 = New TUtilCyrelin58Mesh.Led()
        Me.Cable16 = New TUtilCyrelin58Mesh.Led()
        Me.Setup1 = New TUtilCyrelin58Mesh.Led()
        Me.Setup2 = New TUtilCyrelin58Mesh.Led()
        Me.Setup3 = New TUtilCyrelin58Mesh.Led()
        Me.Setup4 = New TUtilCyrelin58Mesh.Led()
        Me.Setup5 = New TUtilCyrelin58Mesh.Led()
        Me.Setup6 = New TUtilCyrelin58Mesh.Led()
        Me.Setup7 = New TUtilCyrelin58Mesh.Led()
        Me.Setup8 = New TUtilCyrelin58Mesh.Led()
        Me.Setup9 = New TUtilCyrelin58Mesh.Led()
        Me.Setup10 = New TUtilCyrelin58Mesh.Led()
        Me.Setup11 = New TUtilCyrelin58Mesh.Led()
        Me.Setup12 = New TUtilCyrelin58Mesh.Led()
        Me.Setup13 = New TUtilCyrelin58Mesh.Led()
        Me.Setup14 = New TUtilCyrelin58Mesh.Led()
        Me.Setup15 = New TUtilCyrelin58Mesh.Led()
        Me.Setup16 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled1 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled2 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled3 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled4 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled5 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled6 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled7 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled8 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled9 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled10 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled11 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled12 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled13 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled14 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled15 = New TUtilCyrelin58Mesh.Led()
        Me.Enabled16 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr11 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr12 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr13 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr14 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr15 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr16 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr17 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr18 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr19 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr110 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr111 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr112 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr113 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr114 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr115 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr116 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr21 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr22 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr23 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr24 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr25 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr26 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr27 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr28 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr29 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr210 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr211 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr212 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr213 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr214 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr215 = New TUtilCyrelin58Mesh.Led()
        Me.Fwr216 = New TUtilCyrelin58Mesh.Led()
        Me.RCable1 = New TUtilCyrelin58Mesh.Led()
        Me.RCable2 = New TUtilCyrelin58Mesh.Led()
        Me.RCable3 = New TUtilCyrelin58Mesh.Led()
        Me.RCable4 = New TUtilCyrelin58Mesh.Led()
        Me.RCable5 = New TUtilCyrelin58Mesh.Led()
        Me.RCable6 = New TUtilCyrelin58Mesh.Led()
        Me.RCable7 = New TUtilCyrelin58Mesh.Led()
        Me.RCable8 = New TUtilCyrelin58Mesh.Led()
        Me.RCable9 = New TUtilCyrelin58Mesh.Led()
        Me.RCable10 = New TUtilCyrelin58Mesh.Led()
        Me.RCable11 = New TUtilCyrelin58Mesh.Led()
        Me.RCable12 = New TUtilCyrelin58Mesh.Led()
        Me.RCable13 = New TUtilCyrelin58Mesh.Led()
        Me.RCable14 = New TUtilCyrelin58Mesh.Led()
        Me.RCable15 = New TUtilCyrelin58Mesh.Led()
        Me.RCable16 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup1 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup2 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup3 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup4 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup5 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup6 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup7 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup8 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup9 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup10 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup11 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup12 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup13 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup14 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup15 = New TUtilCyrelin58Mesh.Led()
        Me.RSetup16 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled1 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled2 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled3 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled4 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled5 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled6 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled7 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled8 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled9 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled10 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled11 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled12 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled13 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled14 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled15 = New TUtilCyrelin58Mesh.Led()
        Me.REnabled16 = New TUtilCyrelin58Mesh.Led()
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
        Me.Rip1 = New System.Windows.Forms.Label()
        Me.Rip2 = New System.Windows.Forms.Label()
        Me.Rip3 = New System.Windows.Forms.Label()
        Me.Rip4 = New System.Windows.Forms.Label()
        Me.Rip5 = New System.Windows.Forms.Label()
        Me.Rip6 = New System.Windows.Forms.Label()
        Me.Rip7 = New System.Windows.Forms.Label()
        Me.Rip8 = New System.Windows.Forms.Label()
        Me.Rip9 = New System.Windows.Forms.Label()
        Me.Rip10 = New System.Windows.Forms.Label()
        Me.Rip11 = New System.Windows.Forms.Label()
        Me.Rip12 = New System.Windows.Forms.Label()
        Me.Rip13 = New System.Windows.Forms.Label()
        Me.Rip14 = New System.Windows.Forms.Label()
        Me.Rip15 = New System.Windows.Forms.Label()
        Me.Rip16 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        Dim cell As New System.Drawing.Size(22, 22)
        Row(Me.GroupBox3, 20, cell, Me.Label27, "Port", New Control() {Label25, Label26, Label24, Label23, Label22, Label21, Label20, Label19, Label18, Label17, Label16, Label14, Label15, Label13, Label12, Label11}, 1)
        Row(Me.GroupBox3, 42, cell, Me.Label7, "Cable", Series(Of Control)(Me, "Cable", 1, 16))
        Row(Me.GroupBox3, 68, cell, Me.Label8, "Setup", Series(Of Control)(Me, "Setup", 1, 16))
        Row(Me.GroupBox3, 94, cell, Me.Label46, AppSettings("baseTelIP"), Series(Of Control)(Me, "ip", 1, 16), , "x")
        Row(Me.GroupBox3, 120, cell, Me.Label9, "Enabled", Series(Of Control)(Me, "Enabled", 1, 16))
        Row(Me.GroupBox3, 146, cell, Me.Label4, "Fwr 1", Series(Of Control)(Me, "Fwr1", 1, 16))
        Row(Me.GroupBox3, 172, cell, Me.Label5, "Fwr 2", Series(Of Control)(Me, "Fwr2", 1, 16))
        Row(Me.GroupBox2, 20, cell, Me.Label42, "Port", New Control() {Label58, Label59, Label57, Label56, Label55, Label54, Label53, Label52, Label51, Label50, Label49, Label47, Label48, Label45, Label44, Label43}, 1)
        Row(Me.GroupBox2, 42, cell, Me.Label41, "Cable", Series(Of Control)(Me, "RCable", 1, 16))
        Row(Me.GroupBox2, 68, cell, Me.Label40, "Setup", Series(Of Control)(Me, "RSetup", 1, 16))
        Row(Me.GroupBox2, 94, cell, Me.Label39, AppSettings("baseRadioIP"), Series(Of Control)(Me, "Rip", 1, 16), , "x")
        Row(Me.GroupBox2, 120, cell, Me.Label1, "Enabled", Series(Of Control)(Me, "REnabled", 1, 16))
        '
        'bPrepare, bRPrepare
        '
        Me.bPrepare.SetBounds(204, 202, 112, 43)
        Me.bPrepare.Text = "Prepare"
        Me.GroupBox3.Controls.Add(Me.bPrepare)
        Me.bRPrepare.SetBounds(204, 150, 112, 43)
        Me.bRPrepare.Text = "Prepare"
        Me.GroupBox2.Controls.Add(Me.bRPrepare)
        '
        'GroupBox3, GroupBox2
        '
        Me.GroupBox3.SetBounds(12, 10, 515, 255)
        Me.GroupBox3.Text = "ATA Prepare"
        Me.GroupBox2.SetBounds(12, 275, 515, 205)
        Me.GroupBox2.Text = "Radio Prepare"
        '
        'FactoryPrepare
        '
        Me.ClientSize = New System.Drawing.Size(537, 492)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.KeyPreview = True
        Me.Name = "FactoryPrepare"
        Me.Text = "Prepare (Factory)"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
