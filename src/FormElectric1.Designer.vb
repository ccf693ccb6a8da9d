<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormElectric1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormElectric1))
        Me.CalculatorTabs = New System.Windows.Forms.TabControl()
        Me.TabDCamps = New System.Windows.Forms.TabPage()
        Me.BtnDCAreset = New System.Windows.Forms.Button()
        Me.BtnDCAcalc = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Lbleff = New System.Windows.Forms.Label()
        Me.LblAmps = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblVolts = New System.Windows.Forms.Label()
        Me.GrpBxDCamps = New System.Windows.Forms.GroupBox()
        Me.RadioButtonHP = New System.Windows.Forms.RadioButton()
        Me.RadiobuttonKW = New System.Windows.Forms.RadioButton()
        Me.LblEdcamps = New System.Windows.Forms.Label()
        Me.TabACamps = New System.Windows.Forms.TabPage()
        Me.Labelphase = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonKVAv3ph = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKWvPF3ph = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHPvPF3ph = New System.Windows.Forms.RadioButton()
        Me.RadioButtonwvpf3ph = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKVAv = New System.Windows.Forms.RadioButton()
        Me.RadioButtonKWvPF = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHPvPF = New System.Windows.Forms.RadioButton()
        Me.RadioButtonWVpf = New System.Windows.Forms.RadioButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabHorsepower = New System.Windows.Forms.TabPage()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabWatts = New System.Windows.Forms.TabPage()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabKW = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.LblKwatts = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.label99 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabKVA = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.LabelAmps3 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.TabImpedance = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.LabelReact2 = New System.Windows.Forms.Label()
        Me.LabelAmps2 = New System.Windows.Forms.Label()
        Me.LabelVolts2 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.TabReactance = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.LabelReact = New System.Windows.Forms.Label()
        Me.LabelInduc = New System.Windows.Forms.Label()
        Me.LabelFreq = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OperationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutJobHelperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.CalculatorTabs.SuspendLayout()
        Me.TabDCamps.SuspendLayout()
        Me.GrpBxDCamps.SuspendLayout()
        Me.TabACamps.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabHorsepower.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabWatts.SuspendLayout()
        Me.TabKW.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabKVA.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabImpedance.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabReactance.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CalculatorTabs
        '
        Me.CalculatorTabs.Controls.Add(Me.TabDCamps)
        Me.CalculatorTabs.Controls.Add(Me.TabACamps)
        Me.CalculatorTabs.Controls.Add(Me.TabHorsepower)
        Me.CalculatorTabs.Controls.Add(Me.TabWatts)
        Me.CalculatorTabs.Controls.Add(Me.TabKW)
        Me.CalculatorTabs.Controls.Add(Me.TabKVA)
        Me.CalculatorTabs.Controls.Add(Me.TabImpedance)
        Me.CalculatorTabs.Controls.Add(Me.TabReactance)
        Me.CalculatorTabs.Location = New System.Drawing.Point(12, 58)
        Me.CalculatorTabs.Name = "CalculatorTabs"
        Me.CalculatorTabs.SelectedIndex = 0
        Me.CalculatorTabs.Size = New System.Drawing.Size(805, 363)
        Me.CalculatorTabs.TabIndex = 0
        '
        'TabDCamps
        '
        Me.TabDCamps.BackColor = System.Drawing.Color.Silver
        Me.TabDCamps.Controls.Add(Me.BtnDCAreset)
        Me.TabDCamps.Controls.Add(Me.BtnDCAcalc)
        Me.TabDCamps.Controls.Add(Me.TextBox4)
        Me.TabDCamps.Controls.Add(Me.TextBox3)
        Me.TabDCamps.Controls.Add(Me.TextBox2)
        Me.TabDCamps.Controls.Add(Me.TextBox1)
        Me.TabDCamps.Controls.Add(Me.Lbleff)
        Me.TabDCamps.Controls.Add(Me.LblAmps)
        Me.TabDCamps.Controls.Add(Me.Label1)
        Me.TabDCamps.Controls.Add(Me.LblVolts)
        Me.TabDCamps.Controls.Add(Me.GrpBxDCamps)
        Me.TabDCamps.Controls.Add(Me.LblEdcamps)
        Me.TabDCamps.Location = New System.Drawing.Point(4, 22)
        Me.TabDCamps.Name = "TabDCamps"
        Me.TabDCamps.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDCamps.Size = New System.Drawing.Size(797, 337)
        Me.TabDCamps.TabIndex = 0
        Me.TabDCamps.Text = "DC Amperes"
        '
        'BtnDCAreset
        '
        Me.BtnDCAreset.Location = New System.Drawing.Point(517, 111)
        Me.BtnDCAreset.Name = "BtnDCAreset"
        Me.BtnDCAreset.Size = New System.Drawing.Size(100, 20)
        Me.BtnDCAreset.TabIndex = 24
        Me.BtnDCAreset.Text = "Reset"
        Me.BtnDCAreset.UseVisualStyleBackColor = True
        '
        'BtnDCAcalc
        '
        Me.BtnDCAcalc.Location = New System.Drawing.Point(398, 111)
        Me.BtnDCAcalc.Name = "BtnDCAcalc"
        Me.BtnDCAcalc.Size = New System.Drawing.Size(100, 20)
        Me.BtnDCAcalc.TabIndex = 23
        Me.BtnDCAcalc.Text = "Calculate"
        Me.BtnDCAcalc.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(638, 110)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 22
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "0"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(271, 110)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 21
        Me.TextBox3.Text = "0.96"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(147, 110)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 20
        Me.TextBox2.Text = "0"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(24, 112)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 19
        Me.TextBox1.Text = "0"
        '
        'Lbleff
        '
        Me.Lbleff.AutoSize = True
        Me.Lbleff.Location = New System.Drawing.Point(295, 88)
        Me.Lbleff.Name = "Lbleff"
        Me.Lbleff.Size = New System.Drawing.Size(53, 13)
        Me.Lbleff.TabIndex = 18
        Me.Lbleff.Text = "Efficiency"
        '
        'LblAmps
        '
        Me.LblAmps.AutoSize = True
        Me.LblAmps.Location = New System.Drawing.Point(664, 88)
        Me.LblAmps.Name = "LblAmps"
        Me.LblAmps.Size = New System.Drawing.Size(48, 13)
        Me.LblAmps.TabIndex = 17
        Me.LblAmps.Text = "Amperes"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(178, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 16
        '
        'LblVolts
        '
        Me.LblVolts.AutoSize = True
        Me.LblVolts.Location = New System.Drawing.Point(52, 88)
        Me.LblVolts.Name = "LblVolts"
        Me.LblVolts.Size = New System.Drawing.Size(43, 13)
        Me.LblVolts.TabIndex = 15
        Me.LblVolts.Text = "Voltage"
        '
        'GrpBxDCamps
        '
        Me.GrpBxDCamps.Controls.Add(Me.RadioButtonHP)
        Me.GrpBxDCamps.Controls.Add(Me.RadiobuttonKW)
        Me.GrpBxDCamps.Location = New System.Drawing.Point(23, 205)
        Me.GrpBxDCamps.Name = "GrpBxDCamps"
        Me.GrpBxDCamps.Size = New System.Drawing.Size(115, 68)
        Me.GrpBxDCamps.TabIndex = 14
        Me.GrpBxDCamps.TabStop = False
        Me.GrpBxDCamps.Text = "Select one"
        '
        'RadioButtonHP
        '
        Me.RadioButtonHP.AutoSize = True
        Me.RadioButtonHP.Location = New System.Drawing.Point(15, 44)
        Me.RadioButtonHP.Name = "RadioButtonHP"
        Me.RadioButtonHP.Size = New System.Drawing.Size(86, 17)
        Me.RadioButtonHP.TabIndex = 1
        Me.RadioButtonHP.TabStop = True
        Me.RadioButtonHP.Text = "Horse Power"
        Me.RadioButtonHP.UseVisualStyleBackColor = True
        '
        'RadiobuttonKW
        '
        Me.RadiobuttonKW.AutoSize = True
        Me.RadiobuttonKW.Checked = True
        Me.RadiobuttonKW.Location = New System.Drawing.Point(15, 22)
        Me.RadiobuttonKW.Name = "RadiobuttonKW"
        Me.RadiobuttonKW.Size = New System.Drawing.Size(67, 17)
        Me.RadiobuttonKW.TabIndex = 0
        Me.RadiobuttonKW.TabStop = True
        Me.RadiobuttonKW.Text = "Kilowatts"
        Me.RadiobuttonKW.UseVisualStyleBackColor = True
        '
        'LblEdcamps
        '
        Me.LblEdcamps.AutoSize = True
        Me.LblEdcamps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEdcamps.ForeColor = System.Drawing.Color.Black
        Me.LblEdcamps.Location = New System.Drawing.Point(410, 5)
        Me.LblEdcamps.Name = "LblEdcamps"
        Me.LblEdcamps.Size = New System.Drawing.Size(168, 16)
        Me.LblEdcamps.TabIndex = 13
        Me.LblEdcamps.Text = "Direct Current Amperes"
        '
        'TabACamps
        '
        Me.TabACamps.BackColor = System.Drawing.Color.Silver
        Me.TabACamps.Controls.Add(Me.Labelphase)
        Me.TabACamps.Controls.Add(Me.Label29)
        Me.TabACamps.Controls.Add(Me.Label27)
        Me.TabACamps.Controls.Add(Me.TextBox31)
        Me.TabACamps.Controls.Add(Me.Label18)
        Me.TabACamps.Controls.Add(Me.Label6)
        Me.TabACamps.Controls.Add(Me.Button1)
        Me.TabACamps.Controls.Add(Me.Button2)
        Me.TabACamps.Controls.Add(Me.TextBox7)
        Me.TabACamps.Controls.Add(Me.TextBox8)
        Me.TabACamps.Controls.Add(Me.Label4)
        Me.TabACamps.Controls.Add(Me.Label3)
        Me.TabACamps.Controls.Add(Me.Label5)
        Me.TabACamps.Controls.Add(Me.TextBox5)
        Me.TabACamps.Controls.Add(Me.Label2)
        Me.TabACamps.Controls.Add(Me.GroupBox1)
        Me.TabACamps.Controls.Add(Me.TextBox6)
        Me.TabACamps.Location = New System.Drawing.Point(4, 22)
        Me.TabACamps.Name = "TabACamps"
        Me.TabACamps.Padding = New System.Windows.Forms.Padding(3)
        Me.TabACamps.Size = New System.Drawing.Size(797, 337)
        Me.TabACamps.TabIndex = 1
        Me.TabACamps.Text = "AC Amperes"
        '
        'Labelphase
        '
        Me.Labelphase.AutoSize = True
        Me.Labelphase.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelphase.ForeColor = System.Drawing.Color.Black
        Me.Labelphase.Location = New System.Drawing.Point(365, 260)
        Me.Labelphase.Name = "Labelphase"
        Me.Labelphase.Size = New System.Drawing.Size(0, 55)
        Me.Labelphase.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(12, 205)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Three phase"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(11, 171)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Single phase"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(397, 111)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(100, 20)
        Me.TextBox31.TabIndex = 4
        Me.TextBox31.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(421, 89)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Efficiency"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(394, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(201, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Alternating Current Amperes"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(235, 278)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 20)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(110, 278)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 20)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Calculate"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(140, 112)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 2
        Me.TextBox7.Text = "0"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(15, 112)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 1
        Me.TextBox8.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(289, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(171, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Tag = "0"
        Me.Label3.Text = "Label3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Voltage"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(615, 112)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(641, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Amperes"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonKVAv3ph)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKWvPF3ph)
        Me.GroupBox1.Controls.Add(Me.RadioButtonHPvPF3ph)
        Me.GroupBox1.Controls.Add(Me.RadioButtonwvpf3ph)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKVAv)
        Me.GroupBox1.Controls.Add(Me.RadioButtonKWvPF)
        Me.GroupBox1.Controls.Add(Me.RadioButtonHPvPF)
        Me.GroupBox1.Controls.Add(Me.RadioButtonWVpf)
        Me.GroupBox1.Location = New System.Drawing.Point(85, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(638, 75)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select one"
        '
        'RadioButtonKVAv3ph
        '
        Me.RadioButtonKVAv3ph.AutoSize = True
        Me.RadioButtonKVAv3ph.ForeColor = System.Drawing.Color.Red
        Me.RadioButtonKVAv3ph.Location = New System.Drawing.Point(534, 45)
        Me.RadioButtonKVAv3ph.Name = "RadioButtonKVAv3ph"
        Me.RadioButtonKVAv3ph.Size = New System.Drawing.Size(96, 17)
        Me.RadioButtonKVAv3ph.TabIndex = 0
        Me.RadioButtonKVAv3ph.TabStop = True
        Me.RadioButtonKVAv3ph.Text = "KVA, Volts 3ph"
        Me.RadioButtonKVAv3ph.UseVisualStyleBackColor = True
        '
        'RadioButtonKWvPF3ph
        '
        Me.RadioButtonKWvPF3ph.AutoSize = True
        Me.RadioButtonKWvPF3ph.ForeColor = System.Drawing.Color.Red
        Me.RadioButtonKWvPF3ph.Location = New System.Drawing.Point(391, 45)
        Me.RadioButtonKWvPF3ph.Name = "RadioButtonKWvPF3ph"
        Me.RadioButtonKWvPF3ph.Size = New System.Drawing.Size(112, 17)
        Me.RadioButtonKWvPF3ph.TabIndex = 7
        Me.RadioButtonKWvPF3ph.TabStop = True
        Me.RadioButtonKWvPF3ph.Text = "KW, Volts, PF 3ph"
        Me.RadioButtonKWvPF3ph.UseVisualStyleBackColor = True
        '
        'RadioButtonHPvPF3ph
        '
        Me.RadioButtonHPvPF3ph.AutoSize = True
        Me.RadioButtonHPvPF3ph.ForeColor = System.Drawing.Color.Red
        Me.RadioButtonHPvPF3ph.Location = New System.Drawing.Point(158, 45)
        Me.RadioButtonHPvPF3ph.Name = "RadioButtonHPvPF3ph"
        Me.RadioButtonHPvPF3ph.Size = New System.Drawing.Size(207, 17)
        Me.RadioButtonHPvPF3ph.TabIndex = 6
        Me.RadioButtonHPvPF3ph.TabStop = True
        Me.RadioButtonHPvPF3ph.Text = "Horse Power, Volts, PF, Efficiency 3ph"
        Me.RadioButtonHPvPF3ph.UseVisualStyleBackColor = True
        '
        'RadioButtonwvpf3ph
        '
        Me.RadioButtonwvpf3ph.AutoSize = True
        Me.RadioButtonwvpf3ph.ForeColor = System.Drawing.Color.Red
        Me.RadioButtonwvpf3ph.Location = New System.Drawing.Point(14, 45)
        Me.RadioButtonwvpf3ph.Name = "RadioButtonwvpf3ph"
        Me.RadioButtonwvpf3ph.Size = New System.Drawing.Size(122, 17)
        Me.RadioButtonwvpf3ph.TabIndex = 5
        Me.RadioButtonwvpf3ph.TabStop = True
        Me.RadioButtonwvpf3ph.Text = "Watts, Volts, PF 3ph"
        Me.RadioButtonwvpf3ph.UseVisualStyleBackColor = True
        '
        'RadioButtonKVAv
        '
        Me.RadioButtonKVAv.AutoSize = True
        Me.RadioButtonKVAv.Location = New System.Drawing.Point(534, 13)
        Me.RadioButtonKVAv.Name = "RadioButtonKVAv"
        Me.RadioButtonKVAv.Size = New System.Drawing.Size(75, 17)
        Me.RadioButtonKVAv.TabIndex = 4
        Me.RadioButtonKVAv.TabStop = True
        Me.RadioButtonKVAv.Text = "KVA, Volts"
        Me.RadioButtonKVAv.UseVisualStyleBackColor = True
        '
        'RadioButtonKWvPF
        '
        Me.RadioButtonKWvPF.AutoSize = True
        Me.RadioButtonKWvPF.Location = New System.Drawing.Point(391, 13)
        Me.RadioButtonKWvPF.Name = "RadioButtonKWvPF"
        Me.RadioButtonKWvPF.Size = New System.Drawing.Size(91, 17)
        Me.RadioButtonKWvPF.TabIndex = 3
        Me.RadioButtonKWvPF.TabStop = True
        Me.RadioButtonKWvPF.Text = "KW, Volts, PF"
        Me.RadioButtonKWvPF.UseVisualStyleBackColor = True
        '
        'RadioButtonHPvPF
        '
        Me.RadioButtonHPvPF.AutoSize = True
        Me.RadioButtonHPvPF.Location = New System.Drawing.Point(158, 13)
        Me.RadioButtonHPvPF.Name = "RadioButtonHPvPF"
        Me.RadioButtonHPvPF.Size = New System.Drawing.Size(186, 17)
        Me.RadioButtonHPvPF.TabIndex = 2
        Me.RadioButtonHPvPF.TabStop = True
        Me.RadioButtonHPvPF.Text = "Horse Power, Volts, PF, Efficiency"
        Me.RadioButtonHPvPF.UseVisualStyleBackColor = True
        '
        'RadioButtonWVpf
        '
        Me.RadioButtonWVpf.AutoSize = True
        Me.RadioButtonWVpf.Checked = True
        Me.RadioButtonWVpf.Location = New System.Drawing.Point(14, 13)
        Me.RadioButtonWVpf.Name = "RadioButtonWVpf"
        Me.RadioButtonWVpf.Size = New System.Drawing.Size(101, 17)
        Me.RadioButtonWVpf.TabIndex = 1
        Me.RadioButtonWVpf.TabStop = True
        Me.RadioButtonWVpf.Text = "Watts, Volts, PF"
        Me.RadioButtonWVpf.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "pwrfactor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox6.Location = New System.Drawing.Point(265, 112)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.Text = My.MySettings.Default.pwrfactor
        '
        'TabHorsepower
        '
        Me.TabHorsepower.BackColor = System.Drawing.Color.Silver
        Me.TabHorsepower.Controls.Add(Me.TextBox32)
        Me.TabHorsepower.Controls.Add(Me.Label31)
        Me.TabHorsepower.Controls.Add(Me.Label28)
        Me.TabHorsepower.Controls.Add(Me.TextBox12)
        Me.TabHorsepower.Controls.Add(Me.Label11)
        Me.TabHorsepower.Controls.Add(Me.TextBox9)
        Me.TabHorsepower.Controls.Add(Me.TextBox10)
        Me.TabHorsepower.Controls.Add(Me.TextBox11)
        Me.TabHorsepower.Controls.Add(Me.Label8)
        Me.TabHorsepower.Controls.Add(Me.Label9)
        Me.TabHorsepower.Controls.Add(Me.Label10)
        Me.TabHorsepower.Controls.Add(Me.Button3)
        Me.TabHorsepower.Controls.Add(Me.Button4)
        Me.TabHorsepower.Controls.Add(Me.GroupBox3)
        Me.TabHorsepower.Controls.Add(Me.Label7)
        Me.TabHorsepower.Location = New System.Drawing.Point(4, 22)
        Me.TabHorsepower.Name = "TabHorsepower"
        Me.TabHorsepower.Size = New System.Drawing.Size(797, 337)
        Me.TabHorsepower.TabIndex = 2
        Me.TabHorsepower.Text = "Horse Power"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(451, 112)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(100, 20)
        Me.TextBox32.TabIndex = 4
        Me.TextBox32.Text = ".00"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(464, 89)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Power Factor"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(239, 250)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(203, 55)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Label28"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(640, 112)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(656, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Horse Power"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(317, 112)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 3
        Me.TextBox9.Text = "0"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(192, 112)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 2
        Me.TextBox10.Text = ".00"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(67, 112)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 1
        Me.TextBox11.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(216, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Efficiency"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(343, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Amperes"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(96, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Voltage"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(349, 186)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "Reset"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(249, 186)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Calculate"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(72, 200)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(115, 123)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select one"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(12, 88)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Three Phase"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 53)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Single Phase"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Direct Current"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(446, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Horse Power"
        '
        'TabWatts
        '
        Me.TabWatts.BackColor = System.Drawing.Color.Silver
        Me.TabWatts.Controls.Add(Me.TextBox15)
        Me.TabWatts.Controls.Add(Me.Label15)
        Me.TabWatts.Controls.Add(Me.Button5)
        Me.TabWatts.Controls.Add(Me.Button6)
        Me.TabWatts.Controls.Add(Me.Label14)
        Me.TabWatts.Controls.Add(Me.TextBox13)
        Me.TabWatts.Controls.Add(Me.TextBox14)
        Me.TabWatts.Controls.Add(Me.Label12)
        Me.TabWatts.Controls.Add(Me.Label13)
        Me.TabWatts.Location = New System.Drawing.Point(4, 22)
        Me.TabWatts.Name = "TabWatts"
        Me.TabWatts.Size = New System.Drawing.Size(797, 337)
        Me.TabWatts.TabIndex = 3
        Me.TabWatts.Text = "Wattage"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(564, 108)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 0
        Me.TextBox15.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(597, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Watts"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(462, 105)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Reset"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(337, 106)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Calculate"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(461, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Wattage"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(149, 108)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 2
        Me.TextBox13.Text = "0"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(24, 108)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 1
        Me.TextBox14.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(175, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Amperes"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(53, 84)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Voltage"
        '
        'TabKW
        '
        Me.TabKW.BackColor = System.Drawing.Color.Silver
        Me.TabKW.Controls.Add(Me.Label32)
        Me.TabKW.Controls.Add(Me.TextBox27)
        Me.TabKW.Controls.Add(Me.LblKwatts)
        Me.TabKW.Controls.Add(Me.TextBox28)
        Me.TabKW.Controls.Add(Me.TextBox29)
        Me.TabKW.Controls.Add(Me.TextBox30)
        Me.TabKW.Controls.Add(Me.label99)
        Me.TabKW.Controls.Add(Me.Label22)
        Me.TabKW.Controls.Add(Me.Label23)
        Me.TabKW.Controls.Add(Me.Button13)
        Me.TabKW.Controls.Add(Me.Button14)
        Me.TabKW.Controls.Add(Me.GroupBox4)
        Me.TabKW.Controls.Add(Me.Label16)
        Me.TabKW.Location = New System.Drawing.Point(4, 22)
        Me.TabKW.Name = "TabKW"
        Me.TabKW.Size = New System.Drawing.Size(797, 337)
        Me.TabKW.TabIndex = 4
        Me.TabKW.Text = "Kilowatts"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(279, 264)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(293, 42)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "THREE PHASE"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(682, 112)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 20)
        Me.TextBox27.TabIndex = 0
        Me.TextBox27.Text = "0"
        '
        'LblKwatts
        '
        Me.LblKwatts.AutoSize = True
        Me.LblKwatts.Location = New System.Drawing.Point(708, 90)
        Me.LblKwatts.Name = "LblKwatts"
        Me.LblKwatts.Size = New System.Drawing.Size(49, 13)
        Me.LblKwatts.TabIndex = 0
        Me.LblKwatts.Text = "Kilowatts"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(325, 112)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 20)
        Me.TextBox28.TabIndex = 3
        Me.TextBox28.Text = ".00"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(200, 112)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(100, 20)
        Me.TextBox29.TabIndex = 2
        Me.TextBox29.Text = ".00"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(75, 112)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(100, 20)
        Me.TextBox30.TabIndex = 1
        Me.TextBox30.Text = "0"
        '
        'label99
        '
        Me.label99.AutoSize = True
        Me.label99.Location = New System.Drawing.Point(215, 90)
        Me.label99.Name = "label99"
        Me.label99.Size = New System.Drawing.Size(70, 13)
        Me.label99.TabIndex = 0
        Me.label99.Text = "Power Factor"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(351, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Amperes"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(104, 90)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Voltage"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(556, 110)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 5
        Me.Button13.Text = "Reset"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(451, 110)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 4
        Me.Button14.Text = "Calculate"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Location = New System.Drawing.Point(75, 176)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(115, 123)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select one"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(17, 88)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Three Phase"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(19, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "Direct Current"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(17, 53)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "Single Phase"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(460, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Kilowatts"
        '
        'TabKVA
        '
        Me.TabKVA.BackColor = System.Drawing.Color.Silver
        Me.TabKVA.Controls.Add(Me.Label26)
        Me.TabKVA.Controls.Add(Me.Label17)
        Me.TabKVA.Controls.Add(Me.Button7)
        Me.TabKVA.Controls.Add(Me.Button8)
        Me.TabKVA.Controls.Add(Me.TextBox17)
        Me.TabKVA.Controls.Add(Me.TextBox18)
        Me.TabKVA.Controls.Add(Me.LabelAmps3)
        Me.TabKVA.Controls.Add(Me.Label20)
        Me.TabKVA.Controls.Add(Me.TextBox19)
        Me.TabKVA.Controls.Add(Me.Label21)
        Me.TabKVA.Controls.Add(Me.GroupBox5)
        Me.TabKVA.Location = New System.Drawing.Point(4, 22)
        Me.TabKVA.Name = "TabKVA"
        Me.TabKVA.Size = New System.Drawing.Size(797, 337)
        Me.TabKVA.TabIndex = 5
        Me.TabKVA.Text = "Kilovolt-Amperes"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(323, 248)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(293, 42)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "THREE PHASE"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(431, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Kilovolt-Amperes"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(431, 112)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Reset"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(306, 112)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "Calculate"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(180, 112)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 2
        Me.TextBox17.Text = "0"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(55, 112)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 1
        Me.TextBox18.Text = "0"
        '
        'LabelAmps3
        '
        Me.LabelAmps3.AutoSize = True
        Me.LabelAmps3.Location = New System.Drawing.Point(208, 90)
        Me.LabelAmps3.Name = "LabelAmps3"
        Me.LabelAmps3.Size = New System.Drawing.Size(48, 13)
        Me.LabelAmps3.TabIndex = 0
        Me.LabelAmps3.Text = "Amperes"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(84, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Voltage"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(539, 114)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 0
        Me.TextBox19.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(547, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Kilovolt-Amperes"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Location = New System.Drawing.Point(55, 231)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(115, 69)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select one"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Location = New System.Drawing.Point(18, 42)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(86, 17)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Three Phase"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(17, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "Single Phase"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'TabImpedance
        '
        Me.TabImpedance.BackColor = System.Drawing.Color.Silver
        Me.TabImpedance.Controls.Add(Me.Label25)
        Me.TabImpedance.Controls.Add(Me.Button9)
        Me.TabImpedance.Controls.Add(Me.Button10)
        Me.TabImpedance.Controls.Add(Me.TextBox16)
        Me.TabImpedance.Controls.Add(Me.TextBox20)
        Me.TabImpedance.Controls.Add(Me.TextBox21)
        Me.TabImpedance.Controls.Add(Me.LabelReact2)
        Me.TabImpedance.Controls.Add(Me.LabelAmps2)
        Me.TabImpedance.Controls.Add(Me.LabelVolts2)
        Me.TabImpedance.Controls.Add(Me.TextBox22)
        Me.TabImpedance.Controls.Add(Me.Label24)
        Me.TabImpedance.Controls.Add(Me.GroupBox6)
        Me.TabImpedance.Location = New System.Drawing.Point(4, 22)
        Me.TabImpedance.Name = "TabImpedance"
        Me.TabImpedance.Size = New System.Drawing.Size(797, 337)
        Me.TabImpedance.TabIndex = 6
        Me.TabImpedance.Text = "Impedance"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(452, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Impedance"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(539, 118)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 20)
        Me.Button9.TabIndex = 5
        Me.Button9.Text = "Reset"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(414, 118)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 20)
        Me.Button10.TabIndex = 4
        Me.Button10.Text = "Calculate"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(289, 118)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 3
        Me.TextBox16.Text = "0"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(164, 118)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 2
        Me.TextBox20.Text = "0"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(39, 118)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 1
        Me.TextBox21.Text = "0"
        '
        'LabelReact2
        '
        Me.LabelReact2.AutoSize = True
        Me.LabelReact2.Location = New System.Drawing.Point(289, 96)
        Me.LabelReact2.Name = "LabelReact2"
        Me.LabelReact2.Size = New System.Drawing.Size(60, 13)
        Me.LabelReact2.TabIndex = 0
        Me.LabelReact2.Text = "Reactance"
        '
        'LabelAmps2
        '
        Me.LabelAmps2.AutoSize = True
        Me.LabelAmps2.Location = New System.Drawing.Point(164, 96)
        Me.LabelAmps2.Name = "LabelAmps2"
        Me.LabelAmps2.Size = New System.Drawing.Size(55, 13)
        Me.LabelAmps2.TabIndex = 0
        Me.LabelAmps2.Text = "Amperage"
        '
        'LabelVolts2
        '
        Me.LabelVolts2.AutoSize = True
        Me.LabelVolts2.Location = New System.Drawing.Point(39, 96)
        Me.LabelVolts2.Name = "LabelVolts2"
        Me.LabelVolts2.Size = New System.Drawing.Size(43, 13)
        Me.LabelVolts2.TabIndex = 0
        Me.LabelVolts2.Text = "Voltage"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(662, 118)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 0
        Me.TextBox22.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(682, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Impedance"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton9)
        Me.GroupBox6.Controls.Add(Me.RadioButton10)
        Me.GroupBox6.Controls.Add(Me.RadioButton11)
        Me.GroupBox6.Location = New System.Drawing.Point(39, 166)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(723, 39)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Select one"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(353, 13)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(296, 17)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "Resistance, Inductive Reactance, Capacitive Reactance"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(158, 13)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "Resistance, Reactance"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Checked = True
        Me.RadioButton11.Location = New System.Drawing.Point(14, 13)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton11.TabIndex = 0
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = " Volts, Amps"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'TabReactance
        '
        Me.TabReactance.BackColor = System.Drawing.Color.Silver
        Me.TabReactance.Controls.Add(Me.Label30)
        Me.TabReactance.Controls.Add(Me.Button11)
        Me.TabReactance.Controls.Add(Me.Button12)
        Me.TabReactance.Controls.Add(Me.TextBox23)
        Me.TabReactance.Controls.Add(Me.TextBox25)
        Me.TabReactance.Controls.Add(Me.TextBox26)
        Me.TabReactance.Controls.Add(Me.LabelReact)
        Me.TabReactance.Controls.Add(Me.LabelInduc)
        Me.TabReactance.Controls.Add(Me.LabelFreq)
        Me.TabReactance.Controls.Add(Me.GroupBox7)
        Me.TabReactance.Location = New System.Drawing.Point(4, 22)
        Me.TabReactance.Name = "TabReactance"
        Me.TabReactance.Size = New System.Drawing.Size(797, 337)
        Me.TabReactance.TabIndex = 7
        Me.TabReactance.Text = "Reactance"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(453, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Reactance"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(432, 118)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 20)
        Me.Button11.TabIndex = 4
        Me.Button11.Text = "Reset"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(307, 118)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 20)
        Me.Button12.TabIndex = 3
        Me.Button12.Text = "Calculate"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(561, 119)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(100, 20)
        Me.TextBox23.TabIndex = 0
        Me.TextBox23.Text = "0"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(182, 118)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(100, 20)
        Me.TextBox25.TabIndex = 2
        Me.TextBox25.Text = ".00000"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(57, 118)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(100, 20)
        Me.TextBox26.TabIndex = 1
        Me.TextBox26.Text = "0"
        '
        'LabelReact
        '
        Me.LabelReact.AutoSize = True
        Me.LabelReact.Location = New System.Drawing.Point(581, 97)
        Me.LabelReact.Name = "LabelReact"
        Me.LabelReact.Size = New System.Drawing.Size(60, 13)
        Me.LabelReact.TabIndex = 0
        Me.LabelReact.Text = "Reactance"
        '
        'LabelInduc
        '
        Me.LabelInduc.AutoSize = True
        Me.LabelInduc.Location = New System.Drawing.Point(203, 96)
        Me.LabelInduc.Name = "LabelInduc"
        Me.LabelInduc.Size = New System.Drawing.Size(61, 13)
        Me.LabelInduc.TabIndex = 0
        Me.LabelInduc.Text = "Inductance"
        '
        'LabelFreq
        '
        Me.LabelFreq.AutoSize = True
        Me.LabelFreq.Location = New System.Drawing.Point(77, 96)
        Me.LabelFreq.Name = "LabelFreq"
        Me.LabelFreq.Size = New System.Drawing.Size(57, 13)
        Me.LabelFreq.TabIndex = 0
        Me.LabelFreq.Text = "Frequency"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton14)
        Me.GroupBox7.Controls.Add(Me.RadioButton13)
        Me.GroupBox7.Location = New System.Drawing.Point(57, 218)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(189, 68)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Select one"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(15, 44)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(131, 17)
        Me.RadioButton14.TabIndex = 0
        Me.RadioButton14.Text = "Capacitive Reactance"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(15, 22)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "Inductive Reactance"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OperationsToolStripMenuItem, Me.AboutJobHelperToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(834, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OperationsToolStripMenuItem
        '
        Me.OperationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem1})
        Me.OperationsToolStripMenuItem.Name = "OperationsToolStripMenuItem"
        Me.OperationsToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.OperationsToolStripMenuItem.Text = "&Operations"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem2.Text = "print setup"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem1.Text = "&Print"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem1.Text = "&Exit"
        '
        'AboutJobHelperToolStripMenuItem
        '
        Me.AboutJobHelperToolStripMenuItem.Name = "AboutJobHelperToolStripMenuItem"
        Me.AboutJobHelperToolStripMenuItem.Size = New System.Drawing.Size(111, 20)
        Me.AboutJobHelperToolStripMenuItem.Text = "About Job Helper"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(270, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(186, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(381, 452)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(134, 30)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = "Calculator"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'FormElectric1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 506)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.CalculatorTabs)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormElectric1"
        Me.Text = "Job Helper"
        Me.CalculatorTabs.ResumeLayout(False)
        Me.TabDCamps.ResumeLayout(False)
        Me.TabDCamps.PerformLayout()
        Me.GrpBxDCamps.ResumeLayout(False)
        Me.GrpBxDCamps.PerformLayout()
        Me.TabACamps.ResumeLayout(False)
        Me.TabACamps.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabHorsepower.ResumeLayout(False)
        Me.TabHorsepower.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabWatts.ResumeLayout(False)
        Me.TabWatts.PerformLayout()
        Me.TabKW.ResumeLayout(False)
        Me.TabKW.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabKVA.ResumeLayout(False)
        Me.TabKVA.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabImpedance.ResumeLayout(False)
        Me.TabImpedance.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabReactance.ResumeLayout(False)
        Me.TabReactance.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CalculatorTabs As System.Windows.Forms.TabControl
    Friend WithEvents TabDCamps As System.Windows.Forms.TabPage
    Friend WithEvents BtnDCAreset As System.Windows.Forms.Button
    Friend WithEvents BtnDCAcalc As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbleff As System.Windows.Forms.Label
    Friend WithEvents LblAmps As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblVolts As System.Windows.Forms.Label
    Friend WithEvents GrpBxDCamps As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonHP As System.Windows.Forms.RadioButton
    Friend WithEvents RadiobuttonKW As System.Windows.Forms.RadioButton
    Friend WithEvents LblEdcamps As System.Windows.Forms.Label
    Friend WithEvents TabACamps As System.Windows.Forms.TabPage
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonKVAv3ph As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKWvPF3ph As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHPvPF3ph As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKVAv As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKWvPF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHPvPF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWVpf As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TabHorsepower As System.Windows.Forms.TabPage
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabWatts As System.Windows.Forms.TabPage
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabKW As System.Windows.Forms.TabPage
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents LblKwatts As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents label99 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabKVA As System.Windows.Forms.TabPage
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents LabelAmps3 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabImpedance As System.Windows.Forms.TabPage
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents LabelReact2 As System.Windows.Forms.Label
    Friend WithEvents LabelAmps2 As System.Windows.Forms.Label
    Friend WithEvents LabelVolts2 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents TabReactance As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents LabelReact As System.Windows.Forms.Label
    Friend WithEvents LabelInduc As System.Windows.Forms.Label
    Friend WithEvents LabelFreq As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OperationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
