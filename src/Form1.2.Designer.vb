Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla con l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDownTO = New System.Windows.Forms.NumericUpDown()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Angle = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Area = New System.Windows.Forms.TabPage()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.RadioButton222 = New System.Windows.Forms.RadioButton()
        Me.RadioButton220 = New System.Windows.Forms.RadioButton()
        Me.RadioButton211 = New System.Windows.Forms.RadioButton()
        Me.RadioButton212 = New System.Windows.Forms.RadioButton()
        Me.RadioButton213 = New System.Windows.Forms.RadioButton()
        Me.RadioButton214 = New System.Windows.Forms.RadioButton()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.RadioButton221 = New System.Windows.Forms.RadioButton()
        Me.RadioButton219 = New System.Windows.Forms.RadioButton()
        Me.RadioButton215 = New System.Windows.Forms.RadioButton()
        Me.RadioButton216 = New System.Windows.Forms.RadioButton()
        Me.RadioButton217 = New System.Windows.Forms.RadioButton()
        Me.RadioButton218 = New System.Windows.Forms.RadioButton()
        Me.CinViscosity = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.RadioButton84 = New System.Windows.Forms.RadioButton()
        Me.RadioButton85 = New System.Windows.Forms.RadioButton()
        Me.RadioButton86 = New System.Windows.Forms.RadioButton()
        Me.RadioButton87 = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RadioButton91 = New System.Windows.Forms.RadioButton()
        Me.RadioButton92 = New System.Windows.Forms.RadioButton()
        Me.RadioButton93 = New System.Windows.Forms.RadioButton()
        Me.RadioButton94 = New System.Windows.Forms.RadioButton()
        Me.Density = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.DynViscosity = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RadioButton81 = New System.Windows.Forms.RadioButton()
        Me.RadioButton80 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.Energy = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.Force = New System.Windows.Forms.TabPage()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.RadioButton187 = New System.Windows.Forms.RadioButton()
        Me.RadioButton188 = New System.Windows.Forms.RadioButton()
        Me.RadioButton189 = New System.Windows.Forms.RadioButton()
        Me.RadioButton190 = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.RadioButton175 = New System.Windows.Forms.RadioButton()
        Me.RadioButton179 = New System.Windows.Forms.RadioButton()
        Me.RadioButton181 = New System.Windows.Forms.RadioButton()
        Me.RadioButton185 = New System.Windows.Forms.RadioButton()
        Me.HeatTransferCoeff = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.RadioButton98 = New System.Windows.Forms.RadioButton()
        Me.RadioButton114 = New System.Windows.Forms.RadioButton()
        Me.RadioButton115 = New System.Windows.Forms.RadioButton()
        Me.RadioButton116 = New System.Windows.Forms.RadioButton()
        Me.RadioButton117 = New System.Windows.Forms.RadioButton()
        Me.RadioButton118 = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.RadioButton119 = New System.Windows.Forms.RadioButton()
        Me.RadioButton122 = New System.Windows.Forms.RadioButton()
        Me.RadioButton123 = New System.Windows.Forms.RadioButton()
        Me.RadioButton124 = New System.Windows.Forms.RadioButton()
        Me.RadioButton125 = New System.Windows.Forms.RadioButton()
        Me.RadioButton126 = New System.Windows.Forms.RadioButton()
        Me.Lenght = New System.Windows.Forms.TabPage()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.RadioButton106 = New System.Windows.Forms.RadioButton()
        Me.RadioButton121 = New System.Windows.Forms.RadioButton()
        Me.RadioButton127 = New System.Windows.Forms.RadioButton()
        Me.RadioButton128 = New System.Windows.Forms.RadioButton()
        Me.RadioButton129 = New System.Windows.Forms.RadioButton()
        Me.RadioButton130 = New System.Windows.Forms.RadioButton()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.RadioButton131 = New System.Windows.Forms.RadioButton()
        Me.RadioButton134 = New System.Windows.Forms.RadioButton()
        Me.RadioButton135 = New System.Windows.Forms.RadioButton()
        Me.RadioButton136 = New System.Windows.Forms.RadioButton()
        Me.RadioButton137 = New System.Windows.Forms.RadioButton()
        Me.RadioButton138 = New System.Windows.Forms.RadioButton()
        Me.Mass = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.RadioButton139 = New System.Windows.Forms.RadioButton()
        Me.RadioButton140 = New System.Windows.Forms.RadioButton()
        Me.RadioButton141 = New System.Windows.Forms.RadioButton()
        Me.RadioButton142 = New System.Windows.Forms.RadioButton()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.RadioButton113 = New System.Windows.Forms.RadioButton()
        Me.RadioButton120 = New System.Windows.Forms.RadioButton()
        Me.RadioButton132 = New System.Windows.Forms.RadioButton()
        Me.RadioButton133 = New System.Windows.Forms.RadioButton()
        Me.Power = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.RadioButton154 = New System.Windows.Forms.RadioButton()
        Me.RadioButton152 = New System.Windows.Forms.RadioButton()
        Me.RadioButton147 = New System.Windows.Forms.RadioButton()
        Me.RadioButton148 = New System.Windows.Forms.RadioButton()
        Me.RadioButton149 = New System.Windows.Forms.RadioButton()
        Me.RadioButton150 = New System.Windows.Forms.RadioButton()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.RadioButton153 = New System.Windows.Forms.RadioButton()
        Me.RadioButton151 = New System.Windows.Forms.RadioButton()
        Me.RadioButton143 = New System.Windows.Forms.RadioButton()
        Me.RadioButton144 = New System.Windows.Forms.RadioButton()
        Me.RadioButton145 = New System.Windows.Forms.RadioButton()
        Me.RadioButton146 = New System.Windows.Forms.RadioButton()
        Me.Pressure = New System.Windows.Forms.TabPage()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.RadioButton174 = New System.Windows.Forms.RadioButton()
        Me.RadioButton172 = New System.Windows.Forms.RadioButton()
        Me.RadioButton163 = New System.Windows.Forms.RadioButton()
        Me.RadioButton164 = New System.Windows.Forms.RadioButton()
        Me.RadioButton165 = New System.Windows.Forms.RadioButton()
        Me.RadioButton166 = New System.Windows.Forms.RadioButton()
        Me.RadioButton167 = New System.Windows.Forms.RadioButton()
        Me.RadioButton168 = New System.Windows.Forms.RadioButton()
        Me.RadioButton169 = New System.Windows.Forms.RadioButton()
        Me.RadioButton170 = New System.Windows.Forms.RadioButton()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.RadioButton173 = New System.Windows.Forms.RadioButton()
        Me.RadioButton171 = New System.Windows.Forms.RadioButton()
        Me.RadioButton155 = New System.Windows.Forms.RadioButton()
        Me.RadioButton156 = New System.Windows.Forms.RadioButton()
        Me.RadioButton157 = New System.Windows.Forms.RadioButton()
        Me.RadioButton158 = New System.Windows.Forms.RadioButton()
        Me.RadioButton159 = New System.Windows.Forms.RadioButton()
        Me.RadioButton160 = New System.Windows.Forms.RadioButton()
        Me.RadioButton161 = New System.Windows.Forms.RadioButton()
        Me.RadioButton162 = New System.Windows.Forms.RadioButton()
        Me.SpecificHeat = New System.Windows.Forms.TabPage()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.RadioButton182 = New System.Windows.Forms.RadioButton()
        Me.RadioButton183 = New System.Windows.Forms.RadioButton()
        Me.RadioButton184 = New System.Windows.Forms.RadioButton()
        Me.RadioButton186 = New System.Windows.Forms.RadioButton()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.RadioButton176 = New System.Windows.Forms.RadioButton()
        Me.RadioButton177 = New System.Windows.Forms.RadioButton()
        Me.RadioButton178 = New System.Windows.Forms.RadioButton()
        Me.RadioButton180 = New System.Windows.Forms.RadioButton()
        Me.Speed = New System.Windows.Forms.TabPage()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.RadioButton200 = New System.Windows.Forms.RadioButton()
        Me.RadioButton195 = New System.Windows.Forms.RadioButton()
        Me.RadioButton196 = New System.Windows.Forms.RadioButton()
        Me.RadioButton197 = New System.Windows.Forms.RadioButton()
        Me.RadioButton198 = New System.Windows.Forms.RadioButton()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.RadioButton199 = New System.Windows.Forms.RadioButton()
        Me.RadioButton191 = New System.Windows.Forms.RadioButton()
        Me.RadioButton192 = New System.Windows.Forms.RadioButton()
        Me.RadioButton193 = New System.Windows.Forms.RadioButton()
        Me.RadioButton194 = New System.Windows.Forms.RadioButton()
        Me.SurfaceTension = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.RadioButton97 = New System.Windows.Forms.RadioButton()
        Me.RadioButton99 = New System.Windows.Forms.RadioButton()
        Me.RadioButton100 = New System.Windows.Forms.RadioButton()
        Me.RadioButton101 = New System.Windows.Forms.RadioButton()
        Me.RadioButton102 = New System.Windows.Forms.RadioButton()
        Me.RadioButton103 = New System.Windows.Forms.RadioButton()
        Me.RadioButton104 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.RadioButton105 = New System.Windows.Forms.RadioButton()
        Me.RadioButton107 = New System.Windows.Forms.RadioButton()
        Me.RadioButton108 = New System.Windows.Forms.RadioButton()
        Me.RadioButton109 = New System.Windows.Forms.RadioButton()
        Me.RadioButton110 = New System.Windows.Forms.RadioButton()
        Me.RadioButton111 = New System.Windows.Forms.RadioButton()
        Me.RadioButton112 = New System.Windows.Forms.RadioButton()
        Me.Temperature = New System.Windows.Forms.TabPage()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.RadioButton205 = New System.Windows.Forms.RadioButton()
        Me.RadioButton206 = New System.Windows.Forms.RadioButton()
        Me.RadioButton207 = New System.Windows.Forms.RadioButton()
        Me.RadioButton208 = New System.Windows.Forms.RadioButton()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.RadioButton201 = New System.Windows.Forms.RadioButton()
        Me.RadioButton202 = New System.Windows.Forms.RadioButton()
        Me.RadioButton203 = New System.Windows.Forms.RadioButton()
        Me.RadioButton204 = New System.Windows.Forms.RadioButton()
        Me.ThConduct = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RadioButton210 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton82 = New System.Windows.Forms.RadioButton()
        Me.RadioButton83 = New System.Windows.Forms.RadioButton()
        Me.RadioButton88 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RadioButton209 = New System.Windows.Forms.RadioButton()
        Me.RadioButton89 = New System.Windows.Forms.RadioButton()
        Me.RadioButton90 = New System.Windows.Forms.RadioButton()
        Me.RadioButton95 = New System.Windows.Forms.RadioButton()
        Me.RadioButton96 = New System.Windows.Forms.RadioButton()
        Me.VolFlow = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.Volume = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownFROM = New System.Windows.Forms.NumericUpDown()
        Me.MenuStrip1.SuspendLayout
        CType(Me.NumericUpDownTO,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabControl1.SuspendLayout
        Me.Angle.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.Area.SuspendLayout
        Me.GroupBox37.SuspendLayout
        Me.GroupBox38.SuspendLayout
        Me.CinViscosity.SuspendLayout
        Me.GroupBox13.SuspendLayout
        Me.GroupBox14.SuspendLayout
        Me.Density.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.DynViscosity.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.Energy.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.Force.SuspendLayout
        Me.GroupBox32.SuspendLayout
        Me.GroupBox31.SuspendLayout
        Me.HeatTransferCoeff.SuspendLayout
        Me.GroupBox19.SuspendLayout
        Me.GroupBox20.SuspendLayout
        Me.Lenght.SuspendLayout
        Me.GroupBox21.SuspendLayout
        Me.GroupBox22.SuspendLayout
        Me.Mass.SuspendLayout
        Me.GroupBox24.SuspendLayout
        Me.GroupBox23.SuspendLayout
        Me.Power.SuspendLayout
        Me.GroupBox26.SuspendLayout
        Me.GroupBox25.SuspendLayout
        Me.Pressure.SuspendLayout
        Me.GroupBox28.SuspendLayout
        Me.GroupBox27.SuspendLayout
        Me.SpecificHeat.SuspendLayout
        Me.GroupBox30.SuspendLayout
        Me.GroupBox29.SuspendLayout
        Me.Speed.SuspendLayout
        Me.GroupBox34.SuspendLayout
        Me.GroupBox33.SuspendLayout
        Me.SurfaceTension.SuspendLayout
        Me.GroupBox17.SuspendLayout
        Me.GroupBox18.SuspendLayout
        Me.Temperature.SuspendLayout
        Me.GroupBox36.SuspendLayout
        Me.GroupBox35.SuspendLayout
        Me.ThConduct.SuspendLayout
        Me.GroupBox15.SuspendLayout
        Me.GroupBox16.SuspendLayout
        Me.VolFlow.SuspendLayout
        Me.GroupBox7.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.Volume.SuspendLayout
        Me.GroupBox9.SuspendLayout
        Me.GroupBox10.SuspendLayout
        CType(Me.NumericUpDownFROM,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(482, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfigToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'ConfigToolStripMenuItem
        '
        Me.ConfigToolStripMenuItem.Name = "ConfigToolStripMenuItem"
        Me.ConfigToolStripMenuItem.Size = New System.Drawing.Size(110, 22)
        Me.ConfigToolStripMenuItem.Text = "&Config"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(16, 449)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "From"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(253, 449)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "To"
        '
        'NumericUpDownTO
        '
        Me.NumericUpDownTO.DecimalPlaces = 12
        Me.NumericUpDownTO.Location = New System.Drawing.Point(253, 467)
        Me.NumericUpDownTO.Maximum = New Decimal(New Integer() {1241513984, 370409800, 542101, 0})
        Me.NumericUpDownTO.Minimum = New Decimal(New Integer() {1241513984, 370409800, 542101, -2147483648})
        Me.NumericUpDownTO.Name = "NumericUpDownTO"
        Me.NumericUpDownTO.Size = New System.Drawing.Size(190, 23)
        Me.NumericUpDownTO.TabIndex = 8
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.Angle)
        Me.TabControl1.Controls.Add(Me.Area)
        Me.TabControl1.Controls.Add(Me.CinViscosity)
        Me.TabControl1.Controls.Add(Me.Density)
        Me.TabControl1.Controls.Add(Me.DynViscosity)
        Me.TabControl1.Controls.Add(Me.Energy)
        Me.TabControl1.Controls.Add(Me.Force)
        Me.TabControl1.Controls.Add(Me.HeatTransferCoeff)
        Me.TabControl1.Controls.Add(Me.Lenght)
        Me.TabControl1.Controls.Add(Me.Mass)
        Me.TabControl1.Controls.Add(Me.Power)
        Me.TabControl1.Controls.Add(Me.Pressure)
        Me.TabControl1.Controls.Add(Me.SpecificHeat)
        Me.TabControl1.Controls.Add(Me.Speed)
        Me.TabControl1.Controls.Add(Me.SurfaceTension)
        Me.TabControl1.Controls.Add(Me.Temperature)
        Me.TabControl1.Controls.Add(Me.ThConduct)
        Me.TabControl1.Controls.Add(Me.VolFlow)
        Me.TabControl1.Controls.Add(Me.Volume)
        Me.TabControl1.Location = New System.Drawing.Point(12, 27)
        Me.TabControl1.Multiline = true
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(464, 419)
        Me.TabControl1.TabIndex = 10
        '
        'Angle
        '
        Me.Angle.Controls.Add(Me.GroupBox2)
        Me.Angle.Controls.Add(Me.GroupBox1)
        Me.Angle.Location = New System.Drawing.Point(4, 105)
        Me.Angle.Name = "Angle"
        Me.Angle.Size = New System.Drawing.Size(456, 310)
        Me.Angle.TabIndex = 10
        Me.Angle.Text = "Angle"
        Me.Angle.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = false
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = true
        Me.RadioButton5.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(73, 19)
        Me.RadioButton5.TabIndex = 7
        Me.RadioButton5.Text = "Second ''"
        Me.RadioButton5.UseVisualStyleBackColor = true
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = true
        Me.RadioButton8.Checked = true
        Me.RadioButton8.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton8.TabIndex = 4
        Me.RadioButton8.TabStop = true
        Me.RadioButton8.Text = "Degree °"
        Me.RadioButton8.UseVisualStyleBackColor = true
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = true
        Me.RadioButton7.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(61, 19)
        Me.RadioButton7.TabIndex = 5
        Me.RadioButton7.Text = "Radian"
        Me.RadioButton7.UseVisualStyleBackColor = true
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = true
        Me.RadioButton6.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(69, 19)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.Text = "Minute '"
        Me.RadioButton6.UseVisualStyleBackColor = true
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = false
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = true
        Me.RadioButton4.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(73, 19)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Second ''"
        Me.RadioButton4.UseVisualStyleBackColor = true
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = true
        Me.RadioButton3.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(69, 19)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Minute '"
        Me.RadioButton3.UseVisualStyleBackColor = true
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = true
        Me.RadioButton2.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(61, 19)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Radian"
        Me.RadioButton2.UseVisualStyleBackColor = true
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = true
        Me.RadioButton1.Checked = true
        Me.RadioButton1.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = true
        Me.RadioButton1.Text = "Degree °"
        Me.RadioButton1.UseVisualStyleBackColor = true
        '
        'Area
        '
        Me.Area.Controls.Add(Me.GroupBox37)
        Me.Area.Controls.Add(Me.GroupBox38)
        Me.Area.Location = New System.Drawing.Point(4, 105)
        Me.Area.Name = "Area"
        Me.Area.Size = New System.Drawing.Size(456, 310)
        Me.Area.TabIndex = 19
        Me.Area.Text = "Area"
        Me.Area.UseVisualStyleBackColor = true
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.RadioButton222)
        Me.GroupBox37.Controls.Add(Me.RadioButton220)
        Me.GroupBox37.Controls.Add(Me.RadioButton211)
        Me.GroupBox37.Controls.Add(Me.RadioButton212)
        Me.GroupBox37.Controls.Add(Me.RadioButton213)
        Me.GroupBox37.Controls.Add(Me.RadioButton214)
        Me.GroupBox37.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox37.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox37.TabIndex = 3
        Me.GroupBox37.TabStop = false
        '
        'RadioButton222
        '
        Me.RadioButton222.AutoSize = true
        Me.RadioButton222.Location = New System.Drawing.Point(6, 147)
        Me.RadioButton222.Name = "RadioButton222"
        Me.RadioButton222.Size = New System.Drawing.Size(116, 19)
        Me.RadioButton222.TabIndex = 9
        Me.RadioButton222.Text = "Square mile (mi²)"
        Me.RadioButton222.UseVisualStyleBackColor = true
        '
        'RadioButton220
        '
        Me.RadioButton220.AutoSize = true
        Me.RadioButton220.Location = New System.Drawing.Point(6, 122)
        Me.RadioButton220.Name = "RadioButton220"
        Me.RadioButton220.Size = New System.Drawing.Size(121, 19)
        Me.RadioButton220.TabIndex = 8
        Me.RadioButton220.Text = "Square meter (m²)"
        Me.RadioButton220.UseVisualStyleBackColor = true
        '
        'RadioButton211
        '
        Me.RadioButton211.AutoSize = true
        Me.RadioButton211.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton211.Name = "RadioButton211"
        Me.RadioButton211.Size = New System.Drawing.Size(115, 19)
        Me.RadioButton211.TabIndex = 7
        Me.RadioButton211.Text = "Square yard (yd²)"
        Me.RadioButton211.UseVisualStyleBackColor = true
        '
        'RadioButton212
        '
        Me.RadioButton212.AutoSize = true
        Me.RadioButton212.Checked = true
        Me.RadioButton212.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton212.Name = "RadioButton212"
        Me.RadioButton212.Size = New System.Drawing.Size(123, 19)
        Me.RadioButton212.TabIndex = 4
        Me.RadioButton212.TabStop = true
        Me.RadioButton212.Text = "Square mm (mm²)"
        Me.RadioButton212.UseVisualStyleBackColor = true
        '
        'RadioButton213
        '
        Me.RadioButton213.AutoSize = true
        Me.RadioButton213.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton213.Name = "RadioButton213"
        Me.RadioButton213.Size = New System.Drawing.Size(109, 19)
        Me.RadioButton213.TabIndex = 5
        Me.RadioButton213.Text = "Square foot (ft²)"
        Me.RadioButton213.UseVisualStyleBackColor = true
        '
        'RadioButton214
        '
        Me.RadioButton214.AutoSize = true
        Me.RadioButton214.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton214.Name = "RadioButton214"
        Me.RadioButton214.Size = New System.Drawing.Size(125, 19)
        Me.RadioButton214.TabIndex = 6
        Me.RadioButton214.Text = "Square inch (inch²)"
        Me.RadioButton214.UseVisualStyleBackColor = true
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.RadioButton221)
        Me.GroupBox38.Controls.Add(Me.RadioButton219)
        Me.GroupBox38.Controls.Add(Me.RadioButton215)
        Me.GroupBox38.Controls.Add(Me.RadioButton216)
        Me.GroupBox38.Controls.Add(Me.RadioButton217)
        Me.GroupBox38.Controls.Add(Me.RadioButton218)
        Me.GroupBox38.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox38.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox38.TabIndex = 2
        Me.GroupBox38.TabStop = false
        '
        'RadioButton221
        '
        Me.RadioButton221.AutoSize = true
        Me.RadioButton221.Location = New System.Drawing.Point(6, 147)
        Me.RadioButton221.Name = "RadioButton221"
        Me.RadioButton221.Size = New System.Drawing.Size(116, 19)
        Me.RadioButton221.TabIndex = 5
        Me.RadioButton221.Text = "Square mile (mi²)"
        Me.RadioButton221.UseVisualStyleBackColor = true
        '
        'RadioButton219
        '
        Me.RadioButton219.AutoSize = true
        Me.RadioButton219.Location = New System.Drawing.Point(6, 122)
        Me.RadioButton219.Name = "RadioButton219"
        Me.RadioButton219.Size = New System.Drawing.Size(121, 19)
        Me.RadioButton219.TabIndex = 4
        Me.RadioButton219.Text = "Square meter (m²)"
        Me.RadioButton219.UseVisualStyleBackColor = true
        '
        'RadioButton215
        '
        Me.RadioButton215.AutoSize = true
        Me.RadioButton215.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton215.Name = "RadioButton215"
        Me.RadioButton215.Size = New System.Drawing.Size(115, 19)
        Me.RadioButton215.TabIndex = 3
        Me.RadioButton215.Text = "Square yard (yd²)"
        Me.RadioButton215.UseVisualStyleBackColor = true
        '
        'RadioButton216
        '
        Me.RadioButton216.AutoSize = true
        Me.RadioButton216.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton216.Name = "RadioButton216"
        Me.RadioButton216.Size = New System.Drawing.Size(125, 19)
        Me.RadioButton216.TabIndex = 2
        Me.RadioButton216.Text = "Square inch (inch²)"
        Me.RadioButton216.UseVisualStyleBackColor = true
        '
        'RadioButton217
        '
        Me.RadioButton217.AutoSize = true
        Me.RadioButton217.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton217.Name = "RadioButton217"
        Me.RadioButton217.Size = New System.Drawing.Size(109, 19)
        Me.RadioButton217.TabIndex = 1
        Me.RadioButton217.Text = "Square foot (ft²)"
        Me.RadioButton217.UseVisualStyleBackColor = true
        '
        'RadioButton218
        '
        Me.RadioButton218.AutoSize = true
        Me.RadioButton218.Checked = true
        Me.RadioButton218.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton218.Name = "RadioButton218"
        Me.RadioButton218.Size = New System.Drawing.Size(123, 19)
        Me.RadioButton218.TabIndex = 0
        Me.RadioButton218.TabStop = true
        Me.RadioButton218.Text = "Square mm (mm²)"
        Me.RadioButton218.UseVisualStyleBackColor = true
        '
        'CinViscosity
        '
        Me.CinViscosity.Controls.Add(Me.GroupBox13)
        Me.CinViscosity.Controls.Add(Me.GroupBox14)
        Me.CinViscosity.Location = New System.Drawing.Point(4, 105)
        Me.CinViscosity.Name = "CinViscosity"
        Me.CinViscosity.Size = New System.Drawing.Size(456, 310)
        Me.CinViscosity.TabIndex = 14
        Me.CinViscosity.Text = "Cin. Viscosity"
        Me.CinViscosity.UseVisualStyleBackColor = true
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton84)
        Me.GroupBox13.Controls.Add(Me.RadioButton85)
        Me.GroupBox13.Controls.Add(Me.RadioButton86)
        Me.GroupBox13.Controls.Add(Me.RadioButton87)
        Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox13.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox13.TabIndex = 5
        Me.GroupBox13.TabStop = false
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = true
        Me.RadioButton84.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(62, 19)
        Me.RadioButton84.TabIndex = 7
        Me.RadioButton84.Text = "inch²/s"
        Me.RadioButton84.UseVisualStyleBackColor = true
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = true
        Me.RadioButton85.Checked = true
        Me.RadioButton85.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(118, 19)
        Me.RadioButton85.TabIndex = 4
        Me.RadioButton85.TabStop = true
        Me.RadioButton85.Text = "Censtistokes (cSt)"
        Me.RadioButton85.UseVisualStyleBackColor = true
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = true
        Me.RadioButton86.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(61, 19)
        Me.RadioButton86.TabIndex = 5
        Me.RadioButton86.Text = "foot²/s"
        Me.RadioButton86.UseVisualStyleBackColor = true
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = true
        Me.RadioButton87.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(56, 19)
        Me.RadioButton87.TabIndex = 6
        Me.RadioButton87.Text = "cm²/s"
        Me.RadioButton87.UseVisualStyleBackColor = true
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton91)
        Me.GroupBox14.Controls.Add(Me.RadioButton92)
        Me.GroupBox14.Controls.Add(Me.RadioButton93)
        Me.GroupBox14.Controls.Add(Me.RadioButton94)
        Me.GroupBox14.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox14.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = false
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = true
        Me.RadioButton91.Location = New System.Drawing.Point(6, 97)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(62, 19)
        Me.RadioButton91.TabIndex = 3
        Me.RadioButton91.Text = "inch²/s"
        Me.RadioButton91.UseVisualStyleBackColor = true
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = true
        Me.RadioButton92.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(56, 19)
        Me.RadioButton92.TabIndex = 2
        Me.RadioButton92.Text = "cm²/s"
        Me.RadioButton92.UseVisualStyleBackColor = true
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = true
        Me.RadioButton93.Location = New System.Drawing.Point(6, 72)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(61, 19)
        Me.RadioButton93.TabIndex = 1
        Me.RadioButton93.Text = "foot²/s"
        Me.RadioButton93.UseVisualStyleBackColor = true
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = true
        Me.RadioButton94.Checked = true
        Me.RadioButton94.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(118, 19)
        Me.RadioButton94.TabIndex = 0
        Me.RadioButton94.TabStop = true
        Me.RadioButton94.Text = "Censtistokes (cSt)"
        Me.RadioButton94.UseVisualStyleBackColor = true
        '
        'Density
        '
        Me.Density.Controls.Add(Me.GroupBox4)
        Me.Density.Controls.Add(Me.GroupBox3)
        Me.Density.Location = New System.Drawing.Point(4, 105)
        Me.Density.Name = "Density"
        Me.Density.Size = New System.Drawing.Size(456, 310)
        Me.Density.TabIndex = 6
        Me.Density.Text = "Density"
        Me.Density.UseVisualStyleBackColor = true
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton13)
        Me.GroupBox4.Controls.Add(Me.RadioButton14)
        Me.GroupBox4.Controls.Add(Me.RadioButton15)
        Me.GroupBox4.Controls.Add(Me.RadioButton16)
        Me.GroupBox4.Controls.Add(Me.RadioButton21)
        Me.GroupBox4.Controls.Add(Me.RadioButton22)
        Me.GroupBox4.Controls.Add(Me.RadioButton23)
        Me.GroupBox4.Controls.Add(Me.RadioButton24)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox4.Location = New System.Drawing.Point(231, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(225, 310)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = false
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = true
        Me.RadioButton13.Location = New System.Drawing.Point(6, 47)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(92, 19)
        Me.RadioButton13.TabIndex = 15
        Me.RadioButton13.Text = "g/m³ - mg/L"
        Me.RadioButton13.UseVisualStyleBackColor = true
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = true
        Me.RadioButton14.Location = New System.Drawing.Point(6, 195)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(71, 19)
        Me.RadioButton14.TabIndex = 14
        Me.RadioButton14.Text = "ton/yard"
        Me.RadioButton14.UseVisualStyleBackColor = true
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = true
        Me.RadioButton15.Location = New System.Drawing.Point(6, 170)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(67, 19)
        Me.RadioButton15.TabIndex = 13
        Me.RadioButton15.Text = "lb/inch³"
        Me.RadioButton15.UseVisualStyleBackColor = true
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = true
        Me.RadioButton16.Location = New System.Drawing.Point(6, 145)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(66, 19)
        Me.RadioButton16.TabIndex = 12
        Me.RadioButton16.Text = "lb/foot³"
        Me.RadioButton16.UseVisualStyleBackColor = true
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = true
        Me.RadioButton21.Location = New System.Drawing.Point(6, 120)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(89, 19)
        Me.RadioButton21.TabIndex = 11
        Me.RadioButton21.Text = "once/gallon"
        Me.RadioButton21.UseVisualStyleBackColor = true
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = true
        Me.RadioButton22.Location = New System.Drawing.Point(6, 70)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(58, 19)
        Me.RadioButton22.TabIndex = 10
        Me.RadioButton22.Text = "kg/m³"
        Me.RadioButton22.UseVisualStyleBackColor = true
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = true
        Me.RadioButton23.Location = New System.Drawing.Point(6, 95)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(99, 19)
        Me.RadioButton23.TabIndex = 9
        Me.RadioButton23.Text = "mg/m³ - ug/L"
        Me.RadioButton23.UseVisualStyleBackColor = true
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = true
        Me.RadioButton24.Checked = true
        Me.RadioButton24.Location = New System.Drawing.Point(6, 22)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(58, 19)
        Me.RadioButton24.TabIndex = 8
        Me.RadioButton24.TabStop = true
        Me.RadioButton24.Text = "g/cm³"
        InitializeComponentPart2
        InitializeComponentPart3
        InitializeComponentPart4
    End Sub

End Class
