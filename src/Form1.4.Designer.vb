Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        RadioButton142.TabIndex = 6
        RadioButton142.Text = "kg"
        RadioButton142.UseVisualStyleBackColor = True
        GroupBox23.Controls.Add(RadioButton113)
        GroupBox23.Controls.Add(RadioButton120)
        GroupBox23.Controls.Add(RadioButton132)
        GroupBox23.Controls.Add(RadioButton133)
        GroupBox23.Dock = DockStyle.Left
        GroupBox23.Location = New System.Drawing.Point(0, 0)
        GroupBox23.Name = "GroupBox23"
        GroupBox23.Size = New System.Drawing.Size(225, 310)
        GroupBox23.TabIndex = 1
        GroupBox23.TabStop = False
        RadioButton113.AutoSize = True
        RadioButton113.Location = New System.Drawing.Point(6, 97)
        RadioButton113.Name = "RadioButton113"
        RadioButton113.Size = New System.Drawing.Size(81, 19)
        RadioButton113.TabIndex = 3
        RadioButton113.Text = "Pound (lb)"
        RadioButton113.UseVisualStyleBackColor = True
        RadioButton120.AutoSize = True
        RadioButton120.Location = New System.Drawing.Point(6, 47)
        RadioButton120.Name = "RadioButton120"
        RadioButton120.Size = New System.Drawing.Size(38, 19)
        RadioButton120.TabIndex = 2
        RadioButton120.Text = "kg"
        RadioButton120.UseVisualStyleBackColor = True
        RadioButton132.AutoSize = True
        RadioButton132.Location = New System.Drawing.Point(6, 72)
        RadioButton132.Name = "RadioButton132"
        RadioButton132.Size = New System.Drawing.Size(83, 19)
        RadioButton132.TabIndex = 1
        RadioButton132.Text = "Ounce (oz)"
        RadioButton132.UseVisualStyleBackColor = True
        RadioButton133.AutoSize = True
        RadioButton133.Checked = True
        RadioButton133.Location = New System.Drawing.Point(6, 22)
        RadioButton133.Name = "RadioButton133"
        RadioButton133.Size = New System.Drawing.Size(74, 19)
        RadioButton133.TabIndex = 0
        RadioButton133.TabStop = True
        RadioButton133.Text = "Carat (ct)"
        RadioButton133.UseVisualStyleBackColor = True
        Power.Controls.Add(GroupBox26)
        Power.Controls.Add(GroupBox25)
        Power.Location = New System.Drawing.Point(4, 105)
        Power.Name = "Power"
        Power.Padding = New System.Windows.Forms.Padding(3)
        Power.Size = New System.Drawing.Size(456, 310)
        Power.TabIndex = 1
        Power.Text = "Power"
        Power.UseVisualStyleBackColor = True
        GroupBox26.Controls.Add(RadioButton154)
        GroupBox26.Controls.Add(RadioButton152)
        GroupBox26.Controls.Add(RadioButton147)
        GroupBox26.Controls.Add(RadioButton148)
        GroupBox26.Controls.Add(RadioButton149)
        GroupBox26.Controls.Add(RadioButton150)
        GroupBox26.Location = New System.Drawing.Point(231, 0)
        GroupBox26.Name = "GroupBox26"
        GroupBox26.Size = New System.Drawing.Size(225, 310)
        GroupBox26.TabIndex = 2
        GroupBox26.TabStop = False
        RadioButton154.AutoSize = True
        RadioButton154.Location = New System.Drawing.Point(6, 147)
        RadioButton154.Name = "RadioButton154"
        RadioButton154.Size = New System.Drawing.Size(58, 19)
        RadioButton154.TabIndex = 9
        RadioButton154.Text = "lb∙ft/h"
        RadioButton154.UseVisualStyleBackColor = True
        RadioButton152.AutoSize = True
        RadioButton152.Location = New System.Drawing.Point(6, 122)
        RadioButton152.Name = "RadioButton152"
        RadioButton152.Size = New System.Drawing.Size(73, 19)
        RadioButton152.TabIndex = 8
        RadioButton152.Text = "kW (kJ/s)"
        RadioButton152.UseVisualStyleBackColor = True
        RadioButton147.AutoSize = True
        RadioButton147.Location = New System.Drawing.Point(6, 97)
        RadioButton147.Name = "RadioButton147"
        RadioButton147.Size = New System.Drawing.Size(58, 19)
        RadioButton147.TabIndex = 7
        RadioButton147.Text = "kcal/h"
        RadioButton147.UseVisualStyleBackColor = True
        RadioButton148.AutoSize = True
        RadioButton148.Checked = True
        RadioButton148.Location = New System.Drawing.Point(6, 22)
        RadioButton148.Name = "RadioButton148"
        RadioButton148.Size = New System.Drawing.Size(57, 19)
        RadioButton148.TabIndex = 4
        RadioButton148.TabStop = True
        RadioButton148.Text = "BTU/h"
        RadioButton148.UseVisualStyleBackColor = True
        RadioButton149.AutoSize = True
        RadioButton149.Location = New System.Drawing.Point(6, 72)
        RadioButton149.Name = "RadioButton149"
        RadioButton149.Size = New System.Drawing.Size(61, 19)
        RadioButton149.TabIndex = 5
        RadioButton149.Text = "W (J/s)"
        RadioButton149.UseVisualStyleBackColor = True
        RadioButton150.AutoSize = True
        RadioButton150.Location = New System.Drawing.Point(6, 47)
        RadioButton150.Name = "RadioButton150"
        RadioButton150.Size = New System.Drawing.Size(39, 19)
        RadioButton150.TabIndex = 6
        RadioButton150.Text = "hp"
        RadioButton150.UseVisualStyleBackColor = True
        GroupBox25.Controls.Add(RadioButton153)
        GroupBox25.Controls.Add(RadioButton151)
        GroupBox25.Controls.Add(RadioButton143)
        GroupBox25.Controls.Add(RadioButton144)
        GroupBox25.Controls.Add(RadioButton145)
        GroupBox25.Controls.Add(RadioButton146)
        GroupBox25.Location = New System.Drawing.Point(0, 0)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(225, 310)
        GroupBox25.TabIndex = 1
        GroupBox25.TabStop = False
        RadioButton153.AutoSize = True
        RadioButton153.Location = New System.Drawing.Point(6, 147)
        RadioButton153.Name = "RadioButton153"
        RadioButton153.Size = New System.Drawing.Size(58, 19)
        RadioButton153.TabIndex = 5
        RadioButton153.Text = "lb∙ft/h"
        RadioButton153.UseVisualStyleBackColor = True
        RadioButton151.AutoSize = True
        RadioButton151.Location = New System.Drawing.Point(6, 122)
        RadioButton151.Name = "RadioButton151"
        RadioButton151.Size = New System.Drawing.Size(73, 19)
        RadioButton151.TabIndex = 4
        RadioButton151.Text = "kW (kJ/s)"
        RadioButton151.UseVisualStyleBackColor = True
        RadioButton143.AutoSize = True
        RadioButton143.Location = New System.Drawing.Point(6, 97)
        RadioButton143.Name = "RadioButton143"
        RadioButton143.Size = New System.Drawing.Size(58, 19)
        RadioButton143.TabIndex = 3
        RadioButton143.Text = "kcal/h"
        RadioButton143.UseVisualStyleBackColor = True
        RadioButton144.AutoSize = True
        RadioButton144.Location = New System.Drawing.Point(6, 47)
        RadioButton144.Name = "RadioButton144"
        RadioButton144.Size = New System.Drawing.Size(39, 19)
        RadioButton144.TabIndex = 2
        RadioButton144.Text = "hp"
        RadioButton144.UseVisualStyleBackColor = True
        RadioButton145.AutoSize = True
        RadioButton145.Location = New System.Drawing.Point(6, 72)
        RadioButton145.Name = "RadioButton145"
        RadioButton145.Size = New System.Drawing.Size(61, 19)
        RadioButton145.TabIndex = 1
        RadioButton145.Text = "W (J/s)"
        RadioButton145.UseVisualStyleBackColor = True
        RadioButton146.AutoSize = True
        RadioButton146.Checked = True
        RadioButton146.Location = New System.Drawing.Point(6, 22)
        RadioButton146.Name = "RadioButton146"
        RadioButton146.Size = New System.Drawing.Size(57, 19)
        RadioButton146.TabIndex = 0
        RadioButton146.TabStop = True
        RadioButton146.Text = "BTU/h"
        RadioButton146.UseVisualStyleBackColor = True
        Pressure.Controls.Add(GroupBox28)
        Pressure.Controls.Add(GroupBox27)
        Pressure.Location = New System.Drawing.Point(4, 105)
        Pressure.Name = "Pressure"
        Pressure.Size = New System.Drawing.Size(456, 310)
        Pressure.TabIndex = 2
        Pressure.Text = "Pressure"
        Pressure.UseVisualStyleBackColor = True
        GroupBox28.Controls.Add(RadioButton174)
        GroupBox28.Controls.Add(RadioButton172)
        GroupBox28.Controls.Add(RadioButton163)
        GroupBox28.Controls.Add(RadioButton164)
        GroupBox28.Controls.Add(RadioButton165)
        GroupBox28.Controls.Add(RadioButton166)
        GroupBox28.Controls.Add(RadioButton167)
        GroupBox28.Controls.Add(RadioButton168)
        GroupBox28.Controls.Add(RadioButton169)
        GroupBox28.Controls.Add(RadioButton170)
        GroupBox28.Dock = DockStyle.Right
        GroupBox28.Location = New System.Drawing.Point(231, 0)
        GroupBox28.Name = "GroupBox28"
        GroupBox28.Size = New System.Drawing.Size(225, 310)
        GroupBox28.TabIndex = 3
        GroupBox28.TabStop = False
        RadioButton174.AutoSize = True
        RadioButton174.Location = New System.Drawing.Point(6, 245)
        RadioButton174.Name = "RadioButton174"
        RadioButton174.Size = New System.Drawing.Size(80, 19)
        RadioButton174.TabIndex = 17
        RadioButton174.Text = "Psi - lb/in²"
        RadioButton174.UseVisualStyleBackColor = True
        RadioButton172.AutoSize = True
        RadioButton172.Location = New System.Drawing.Point(6, 220)
        RadioButton172.Name = "RadioButton172"
        RadioButton172.Size = New System.Drawing.Size(38, 19)
        RadioButton172.TabIndex = 9
        RadioButton172.Text = "Pa"
        RadioButton172.UseVisualStyleBackColor = True
        RadioButton163.AutoSize = True
        RadioButton163.Location = New System.Drawing.Point(6, 47)
        RadioButton163.Name = "RadioButton163"
        RadioButton163.Size = New System.Drawing.Size(42, 19)
        RadioButton163.TabIndex = 15
        RadioButton163.Text = "Bar"
        RadioButton163.UseVisualStyleBackColor = True
        RadioButton164.AutoSize = True
        RadioButton164.Location = New System.Drawing.Point(6, 195)
        RadioButton164.Name = "RadioButton164"
        RadioButton164.Size = New System.Drawing.Size(94, 19)
        RadioButton164.TabIndex = 14
        RadioButton164.Text = "mmHg - Torr"
        RadioButton164.UseVisualStyleBackColor = True
        RadioButton165.AutoSize = True
        RadioButton165.Location = New System.Drawing.Point(6, 170)
        RadioButton165.Name = "RadioButton165"
        RadioButton165.Size = New System.Drawing.Size(71, 19)
        RadioButton165.TabIndex = 13
        RadioButton165.Text = "mmH2O"
        RadioButton165.UseVisualStyleBackColor = True
        RadioButton166.AutoSize = True
        RadioButton166.Location = New System.Drawing.Point(6, 145)
        RadioButton166.Name = "RadioButton166"
        RadioButton166.Size = New System.Drawing.Size(44, 19)
        RadioButton166.TabIndex = 12
        RadioButton166.Text = "kPa"
        RadioButton166.UseVisualStyleBackColor = True
        RadioButton167.AutoSize = True
        RadioButton167.Location = New System.Drawing.Point(6, 120)
        RadioButton167.Name = "RadioButton167"
        RadioButton167.Size = New System.Drawing.Size(64, 19)
        RadioButton167.TabIndex = 11
        RadioButton167.Text = "kg/cm²"
        RadioButton167.UseVisualStyleBackColor = True
        RadioButton168.AutoSize = True
        RadioButton168.Location = New System.Drawing.Point(6, 70)
        RadioButton168.Name = "RadioButton168"
        RadioButton168.Size = New System.Drawing.Size(72, 19)
        RadioButton168.TabIndex = 10
        RadioButton168.Text = "inchH2O"
        RadioButton168.UseVisualStyleBackColor = True
        RadioButton169.AutoSize = True
        RadioButton169.Location = New System.Drawing.Point(6, 95)
        RadioButton169.Name = "RadioButton169"
        RadioButton169.Size = New System.Drawing.Size(64, 19)
        RadioButton169.TabIndex = 9
        RadioButton169.Text = "inchHg"
        RadioButton169.UseVisualStyleBackColor = True
        RadioButton170.AutoSize = True
        RadioButton170.Checked = True
        RadioButton170.Location = New System.Drawing.Point(6, 22)
        RadioButton170.Name = "RadioButton170"
        RadioButton170.Size = New System.Drawing.Size(46, 19)
        RadioButton170.TabIndex = 8
        RadioButton170.TabStop = True
        RadioButton170.Text = "atm"
        RadioButton170.UseVisualStyleBackColor = True
        GroupBox27.Controls.Add(RadioButton173)
        GroupBox27.Controls.Add(RadioButton171)
        GroupBox27.Controls.Add(RadioButton155)
        GroupBox27.Controls.Add(RadioButton156)
        GroupBox27.Controls.Add(RadioButton157)
        GroupBox27.Controls.Add(RadioButton158)
        GroupBox27.Controls.Add(RadioButton159)
        GroupBox27.Controls.Add(RadioButton160)
        GroupBox27.Controls.Add(RadioButton161)
        GroupBox27.Controls.Add(RadioButton162)
        GroupBox27.Dock = DockStyle.Left
        GroupBox27.Location = New System.Drawing.Point(0, 0)
        GroupBox27.Name = "GroupBox27"
        GroupBox27.Size = New System.Drawing.Size(225, 310)
        GroupBox27.TabIndex = 2
        GroupBox27.TabStop = False
        RadioButton173.AutoSize = True
        RadioButton173.Location = New System.Drawing.Point(6, 245)
        RadioButton173.Name = "RadioButton173"
        RadioButton173.Size = New System.Drawing.Size(80, 19)
        RadioButton173.TabIndex = 16
        RadioButton173.Text = "Psi - lb/in²"
        RadioButton173.UseVisualStyleBackColor = True
        RadioButton171.AutoSize = True
        RadioButton171.Location = New System.Drawing.Point(6, 220)
        RadioButton171.Name = "RadioButton171"
        RadioButton171.Size = New System.Drawing.Size(38, 19)
        RadioButton171.TabIndex = 8
        RadioButton171.Text = "Pa"
        RadioButton171.UseVisualStyleBackColor = True
        RadioButton155.AutoSize = True
        RadioButton155.Location = New System.Drawing.Point(6, 47)
        RadioButton155.Name = "RadioButton155"
        RadioButton155.Size = New System.Drawing.Size(42, 19)
        RadioButton155.TabIndex = 7
        RadioButton155.Text = "Bar"
        RadioButton155.UseVisualStyleBackColor = True
        RadioButton156.AutoSize = True
        RadioButton156.Location = New System.Drawing.Point(6, 195)
        RadioButton156.Name = "RadioButton156"
        RadioButton156.Size = New System.Drawing.Size(94, 19)
        RadioButton156.TabIndex = 6
        RadioButton156.Text = "mmHg - Torr"
        RadioButton156.UseVisualStyleBackColor = True
        RadioButton157.AutoSize = True
        RadioButton157.Location = New System.Drawing.Point(6, 170)
        RadioButton157.Name = "RadioButton157"
        RadioButton157.Size = New System.Drawing.Size(71, 19)
        RadioButton157.TabIndex = 5
        RadioButton157.Text = "mmH2O"
        RadioButton157.UseVisualStyleBackColor = True
        RadioButton158.AutoSize = True
        RadioButton158.Location = New System.Drawing.Point(6, 145)
        RadioButton158.Name = "RadioButton158"
        RadioButton158.Size = New System.Drawing.Size(44, 19)
        RadioButton158.TabIndex = 4
        RadioButton158.Text = "kPa"
        RadioButton158.UseVisualStyleBackColor = True
        RadioButton159.AutoSize = True
        RadioButton159.Location = New System.Drawing.Point(6, 120)
        RadioButton159.Name = "RadioButton159"
        RadioButton159.Size = New System.Drawing.Size(64, 19)
        RadioButton159.TabIndex = 3
        RadioButton159.Text = "kg/cm²"
        RadioButton159.UseVisualStyleBackColor = True
        RadioButton160.AutoSize = True
        RadioButton160.Location = New System.Drawing.Point(6, 70)
        RadioButton160.Name = "RadioButton160"
        RadioButton160.Size = New System.Drawing.Size(72, 19)
        RadioButton160.TabIndex = 2
        RadioButton160.Text = "inchH2O"
        RadioButton160.UseVisualStyleBackColor = True
        RadioButton161.AutoSize = True
        RadioButton161.Location = New System.Drawing.Point(6, 95)
        RadioButton161.Name = "RadioButton161"
        RadioButton161.Size = New System.Drawing.Size(64, 19)
        RadioButton161.TabIndex = 1
        RadioButton161.Text = "inchHg"
        RadioButton161.UseVisualStyleBackColor = True
        RadioButton162.AutoSize = True
        RadioButton162.Checked = True
        RadioButton162.Location = New System.Drawing.Point(6, 22)
        RadioButton162.Name = "RadioButton162"
        RadioButton162.Size = New System.Drawing.Size(46, 19)
        RadioButton162.TabIndex = 0
        RadioButton162.TabStop = True
        RadioButton162.Text = "atm"
        RadioButton162.UseVisualStyleBackColor = True
        SpecificHeat.Controls.Add(GroupBox30)
        SpecificHeat.Controls.Add(GroupBox29)
        SpecificHeat.Location = New System.Drawing.Point(4, 105)
        SpecificHeat.Name = "SpecificHeat"
        SpecificHeat.Size = New System.Drawing.Size(456, 310)
        SpecificHeat.TabIndex = 15
        SpecificHeat.Text = "Specific heat"
        SpecificHeat.UseVisualStyleBackColor = True
        GroupBox30.Controls.Add(RadioButton182)
        GroupBox30.Controls.Add(RadioButton183)
        GroupBox30.Controls.Add(RadioButton184)
        GroupBox30.Controls.Add(RadioButton186)
        GroupBox30.Location = New System.Drawing.Point(231, 0)
        GroupBox30.Name = "GroupBox30"
        GroupBox30.Size = New System.Drawing.Size(225, 310)
        GroupBox30.TabIndex = 3
        GroupBox30.TabStop = False
        RadioButton182.AutoSize = True
        RadioButton182.Location = New System.Drawing.Point(6, 97)
        RadioButton182.Name = "RadioButton182"
        RadioButton182.Size = New System.Drawing.Size(63, 19)
        RadioButton182.TabIndex = 8
        RadioButton182.Text = "kJ/kg∙K"
        RadioButton182.UseVisualStyleBackColor = True
        RadioButton183.AutoSize = True
        RadioButton183.Location = New System.Drawing.Point(6, 72)
        RadioButton183.Name = "RadioButton183"
        RadioButton183.Size = New System.Drawing.Size(79, 19)
        RadioButton183.TabIndex = 7
        RadioButton183.Text = "kcal/kg∙°K"
        RadioButton183.UseVisualStyleBackColor = True
        RadioButton184.AutoSize = True
        RadioButton184.Checked = True
        RadioButton184.Location = New System.Drawing.Point(6, 22)
        RadioButton184.Name = "RadioButton184"
        RadioButton184.Size = New System.Drawing.Size(74, 19)
        RadioButton184.TabIndex = 4
        RadioButton184.TabStop = True
        RadioButton184.Text = "BTU/lb∙°F"
        RadioButton184.UseVisualStyleBackColor = True
        RadioButton186.AutoSize = True
        RadioButton186.Location = New System.Drawing.Point(6, 47)
        RadioButton186.Name = "RadioButton186"
        RadioButton186.Size = New System.Drawing.Size(75, 19)
        RadioButton186.TabIndex = 6
        RadioButton186.Text = "BTU/lb∙°K"
        RadioButton186.UseVisualStyleBackColor = True
        GroupBox29.Controls.Add(RadioButton176)
        GroupBox29.Controls.Add(RadioButton177)
        GroupBox29.Controls.Add(RadioButton178)
        GroupBox29.Controls.Add(RadioButton180)
        GroupBox29.Location = New System.Drawing.Point(0, 0)
        GroupBox29.Name = "GroupBox29"
        GroupBox29.Size = New System.Drawing.Size(225, 310)
        GroupBox29.TabIndex = 2
        GroupBox29.TabStop = False
        RadioButton176.AutoSize = True
        RadioButton176.Location = New System.Drawing.Point(6, 97)
        RadioButton176.Name = "RadioButton176"
        RadioButton176.Size = New System.Drawing.Size(63, 19)
        RadioButton176.TabIndex = 4
        RadioButton176.Text = "kJ/kg∙K"
        RadioButton176.UseVisualStyleBackColor = True
        RadioButton177.AutoSize = True
        RadioButton177.Location = New System.Drawing.Point(6, 72)
        RadioButton177.Name = "RadioButton177"
        RadioButton177.Size = New System.Drawing.Size(79, 19)
        RadioButton177.TabIndex = 3
        RadioButton177.Text = "kcal/kg∙°K"
        RadioButton177.UseVisualStyleBackColor = True
        RadioButton178.AutoSize = True
        RadioButton178.Location = New System.Drawing.Point(6, 47)
        RadioButton178.Name = "RadioButton178"
        RadioButton178.Size = New System.Drawing.Size(75, 19)
        RadioButton178.TabIndex = 2
        RadioButton178.Text = "BTU/lb∙°K"
        RadioButton178.UseVisualStyleBackColor = True
        RadioButton180.AutoSize = True
        RadioButton180.Checked = True
        RadioButton180.Location = New System.Drawing.Point(6, 22)
        RadioButton180.Name = "RadioButton180"
        RadioButton180.Size = New System.Drawing.Size(74, 19)
        RadioButton180.TabIndex = 0
        RadioButton180.TabStop = True
        RadioButton180.Text = "BTU/lb∙°F"
        RadioButton180.UseVisualStyleBackColor = True
        Speed.Controls.Add(GroupBox34)
        Speed.Controls.Add(GroupBox33)
        Speed.Location = New System.Drawing.Point(4, 105)
        Speed.Name = "Speed"
        Speed.Size = New System.Drawing.Size(456, 310)
        Speed.TabIndex = 3
        Speed.Text = "Speed"
        Speed.UseVisualStyleBackColor = True
        GroupBox34.Controls.Add(RadioButton200)
        GroupBox34.Controls.Add(RadioButton195)
        GroupBox34.Controls.Add(RadioButton196)
        GroupBox34.Controls.Add(RadioButton197)
        GroupBox34.Controls.Add(RadioButton198)
        GroupBox34.Location = New System.Drawing.Point(231, 0)
        GroupBox34.Name = "GroupBox34"
        GroupBox34.Size = New System.Drawing.Size(225, 310)
        GroupBox34.TabIndex = 5
        GroupBox34.TabStop = False
        RadioButton200.AutoSize = True
        RadioButton200.Location = New System.Drawing.Point(6, 122)
        RadioButton200.Name = "RadioButton200"
        RadioButton200.Size = New System.Drawing.Size(50, 19)
        RadioButton200.TabIndex = 5
        RadioButton200.Text = "mph"
        RadioButton200.UseVisualStyleBackColor = True
        RadioButton195.AutoSize = True
        RadioButton195.Location = New System.Drawing.Point(6, 97)
        RadioButton195.Name = "RadioButton195"
        RadioButton195.Size = New System.Drawing.Size(46, 19)
        RadioButton195.TabIndex = 4
        RadioButton195.Text = "m/s"
        RadioButton195.UseVisualStyleBackColor = True
        RadioButton196.AutoSize = True
        RadioButton196.Location = New System.Drawing.Point(6, 72)
        RadioButton196.Name = "RadioButton196"
        RadioButton196.Size = New System.Drawing.Size(73, 19)
        RadioButton196.TabIndex = 3
        RadioButton196.Text = "knot (kn)"
        RadioButton196.UseVisualStyleBackColor = True
        RadioButton197.AutoSize = True
        RadioButton197.Location = New System.Drawing.Point(6, 47)
        RadioButton197.Name = "RadioButton197"
        RadioButton197.Size = New System.Drawing.Size(54, 19)
        RadioButton197.TabIndex = 2
        RadioButton197.Text = "km/h"
        RadioButton197.UseVisualStyleBackColor = True
        RadioButton198.AutoSize = True
        RadioButton198.Checked = True
        RadioButton198.Location = New System.Drawing.Point(6, 22)
        RadioButton198.Name = "RadioButton198"
        RadioButton198.Size = New System.Drawing.Size(43, 19)
        RadioButton198.TabIndex = 0
        RadioButton198.TabStop = True
        RadioButton198.Text = "ft/s"
        RadioButton198.UseVisualStyleBackColor = True
        GroupBox33.Controls.Add(RadioButton199)
        GroupBox33.Controls.Add(RadioButton191)
        GroupBox33.Controls.Add(RadioButton192)
        GroupBox33.Controls.Add(RadioButton193)
        GroupBox33.Controls.Add(RadioButton194)
        GroupBox33.Location = New System.Drawing.Point(0, 0)
        GroupBox33.Name = "GroupBox33"
        GroupBox33.Size = New System.Drawing.Size(225, 310)
        GroupBox33.TabIndex = 4
        GroupBox33.TabStop = False
        RadioButton199.AutoSize = True
        RadioButton199.Location = New System.Drawing.Point(6, 122)
        RadioButton199.Name = "RadioButton199"
        RadioButton199.Size = New System.Drawing.Size(50, 19)
        RadioButton199.TabIndex = 5
        RadioButton199.Text = "mph"
        RadioButton199.UseVisualStyleBackColor = True
        RadioButton191.AutoSize = True
        RadioButton191.Location = New System.Drawing.Point(6, 97)
        RadioButton191.Name = "RadioButton191"
        RadioButton191.Size = New System.Drawing.Size(46, 19)
        RadioButton191.TabIndex = 4
        RadioButton191.Text = "m/s"
        RadioButton191.UseVisualStyleBackColor = True
        RadioButton192.AutoSize = True
        RadioButton192.Location = New System.Drawing.Point(6, 72)
        RadioButton192.Name = "RadioButton192"
        RadioButton192.Size = New System.Drawing.Size(73, 19)
        RadioButton192.TabIndex = 3
        RadioButton192.Text = "knot (kn)"
        RadioButton192.UseVisualStyleBackColor = True
        RadioButton193.AutoSize = True
        RadioButton193.Location = New System.Drawing.Point(6, 47)
        RadioButton193.Name = "RadioButton193"
        RadioButton193.Size = New System.Drawing.Size(54, 19)
        RadioButton193.TabIndex = 2
        RadioButton193.Text = "km/h"
        RadioButton193.UseVisualStyleBackColor = True
        RadioButton194.AutoSize = True
        RadioButton194.Checked = True
        RadioButton194.Location = New System.Drawing.Point(6, 22)
        RadioButton194.Name = "RadioButton194"
        RadioButton194.Size = New System.Drawing.Size(43, 19)
        RadioButton194.TabIndex = 0
        RadioButton194.TabStop = True
        RadioButton194.Text = "ft/s"
        RadioButton194.UseVisualStyleBackColor = True
        SurfaceTension.Controls.Add(GroupBox17)
        SurfaceTension.Controls.Add(GroupBox18)
        SurfaceTension.Location = New System.Drawing.Point(4, 105)
        SurfaceTension.Name = "SurfaceTension"
        SurfaceTension.Size = New System.Drawing.Size(456, 310)
        SurfaceTension.TabIndex = 17
        SurfaceTension.Text = "Surface Tension"
        SurfaceTension.UseVisualStyleBackColor = True
        GroupBox17.Controls.Add(RadioButton97)
        GroupBox17.Controls.Add(RadioButton99)
        GroupBox17.Controls.Add(RadioButton100)
        GroupBox17.Controls.Add(RadioButton101)
        GroupBox17.Controls.Add(RadioButton102)
        GroupBox17.Controls.Add(RadioButton103)
        GroupBox17.Controls.Add(RadioButton104)
        GroupBox17.Dock = DockStyle.Right
        GroupBox17.Location = New System.Drawing.Point(231, 0)
        GroupBox17.Name = "GroupBox17"
        GroupBox17.Size = New System.Drawing.Size(225, 310)
        GroupBox17.TabIndex = 4
        GroupBox17.TabStop = False
        RadioButton97.AutoSize = True
        RadioButton97.Location = New System.Drawing.Point(6, 47)
        RadioButton97.Name = "RadioButton97"
        RadioButton97.Size = New System.Drawing.Size(68, 19)
        RadioButton97.TabIndex = 15
        RadioButton97.Text = "erg/cm²"
        RadioButton97.UseVisualStyleBackColor = True
        RadioButton99.AutoSize = True
        RadioButton99.Location = New System.Drawing.Point(6, 170)
        RadioButton99.Name = "RadioButton99"
        RadioButton99.Size = New System.Drawing.Size(57, 19)
        RadioButton99.TabIndex = 13
        RadioButton99.Text = "pdl/in"
        RadioButton99.UseVisualStyleBackColor = True
        RadioButton100.AutoSize = True
        RadioButton100.Location = New System.Drawing.Point(6, 145)
        RadioButton100.Name = "RadioButton100"
        RadioButton100.Size = New System.Drawing.Size(54, 19)
        RadioButton100.TabIndex = 12
        RadioButton100.Text = "lbf/in"
        RadioButton100.UseVisualStyleBackColor = True
        RadioButton101.AutoSize = True
        RadioButton101.Location = New System.Drawing.Point(6, 120)
        RadioButton101.Name = "RadioButton101"
        RadioButton101.Size = New System.Drawing.Size(50, 19)
        RadioButton101.TabIndex = 11
        RadioButton101.Text = "N/m"
        RadioButton101.UseVisualStyleBackColor = True
        RadioButton102.AutoSize = True
        RadioButton102.Location = New System.Drawing.Point(6, 70)
        RadioButton102.Name = "RadioButton102"
        RadioButton102.Size = New System.Drawing.Size(73, 19)
        RadioButton102.TabIndex = 10
        RadioButton102.Text = "erg/mm²"
        RadioButton102.UseVisualStyleBackColor = True
        RadioButton103.AutoSize = True
        RadioButton103.Location = New System.Drawing.Point(6, 95)
        RadioButton103.Name = "RadioButton103"
        RadioButton103.Size = New System.Drawing.Size(58, 19)
        RadioButton103.TabIndex = 9
        RadioButton103.Text = "gf/cm"
        RadioButton103.UseVisualStyleBackColor = True
        RadioButton104.AutoSize = True
        RadioButton104.Checked = True
        RadioButton104.Location = New System.Drawing.Point(6, 22)
        RadioButton104.Name = "RadioButton104"
        RadioButton104.Size = New System.Drawing.Size(67, 19)
        RadioButton104.TabIndex = 8
        RadioButton104.TabStop = True
        RadioButton104.Text = "dyn/cm"
        RadioButton104.UseVisualStyleBackColor = True
        GroupBox18.Controls.Add(RadioButton105)
        GroupBox18.Controls.Add(RadioButton107)
        GroupBox18.Controls.Add(RadioButton108)
        GroupBox18.Controls.Add(RadioButton109)
        GroupBox18.Controls.Add(RadioButton110)
        GroupBox18.Controls.Add(RadioButton111)
        GroupBox18.Controls.Add(RadioButton112)
        GroupBox18.Dock = DockStyle.Left
        GroupBox18.Location = New System.Drawing.Point(0, 0)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(225, 310)
        GroupBox18.TabIndex = 3
        GroupBox18.TabStop = False
        RadioButton105.AutoSize = True
        RadioButton105.Location = New System.Drawing.Point(6, 47)
        RadioButton105.Name = "RadioButton105"
        RadioButton105.Size = New System.Drawing.Size(68, 19)
        RadioButton105.TabIndex = 7
        RadioButton105.Text = "erg/cm²"
        RadioButton105.UseVisualStyleBackColor = True
        RadioButton107.AutoSize = True
        RadioButton107.Location = New System.Drawing.Point(6, 170)
        RadioButton107.Name = "RadioButton107"
        RadioButton107.Size = New System.Drawing.Size(57, 19)
        RadioButton107.TabIndex = 5
        RadioButton107.Text = "pdl/in"
        RadioButton107.UseVisualStyleBackColor = True
        RadioButton108.AutoSize = True
        RadioButton108.Location = New System.Drawing.Point(6, 145)
        RadioButton108.Name = "RadioButton108"
        RadioButton108.Size = New System.Drawing.Size(54, 19)
        RadioButton108.TabIndex = 4
        RadioButton108.Text = "lbf/in"
        RadioButton108.UseVisualStyleBackColor = True
        RadioButton109.AutoSize = True
        RadioButton109.Location = New System.Drawing.Point(6, 120)
        RadioButton109.Name = "RadioButton109"
        RadioButton109.Size = New System.Drawing.Size(50, 19)
        RadioButton109.TabIndex = 3
        RadioButton109.Text = "N/m"
        RadioButton109.UseVisualStyleBackColor = True
        RadioButton110.AutoSize = True
        RadioButton110.Location = New System.Drawing.Point(6, 70)
        RadioButton110.Name = "RadioButton110"
        RadioButton110.Size = New System.Drawing.Size(73, 19)
        RadioButton110.TabIndex = 2
        RadioButton110.Text = "erg/mm²"
        RadioButton110.UseVisualStyleBackColor = True
        RadioButton111.AutoSize = True
        RadioButton111.Location = New System.Drawing.Point(6, 95)
        RadioButton111.Name = "RadioButton111"
        RadioButton111.Size = New System.Drawing.Size(58, 19)
        RadioButton111.TabIndex = 1
        RadioButton111.Text = "gf/cm"
        RadioButton111.UseVisualStyleBackColor = True
        RadioButton112.AutoSize = True
        RadioButton112.Checked = True
        RadioButton112.Location = New System.Drawing.Point(6, 22)
        RadioButton112.Name = "RadioButton112"
        RadioButton112.Size = New System.Drawing.Size(67, 19)
        RadioButton112.TabIndex = 0
        RadioButton112.TabStop = True
        RadioButton112.Text = "dyn/cm"
        RadioButton112.UseVisualStyleBackColor = True
        Temperature.Controls.Add(GroupBox36)
        Temperature.Controls.Add(GroupBox35)
        Temperature.Location = New System.Drawing.Point(4, 105)
        Temperature.Name = "Temperature"
        Temperature.Size = New System.Drawing.Size(456, 310)
        Temperature.TabIndex = 4
        Temperature.Text = "Temperature"
        Temperature.UseVisualStyleBackColor = True
        GroupBox36.Controls.Add(RadioButton205)
        GroupBox36.Controls.Add(RadioButton206)
        GroupBox36.Controls.Add(RadioButton207)
        GroupBox36.Controls.Add(RadioButton208)
        GroupBox36.Location = New System.Drawing.Point(231, 0)
        GroupBox36.Name = "GroupBox36"
        GroupBox36.Size = New System.Drawing.Size(225, 310)
        GroupBox36.TabIndex = 4
        GroupBox36.TabStop = False
        RadioButton205.AutoSize = True
        RadioButton205.Location = New System.Drawing.Point(6, 97)
        RadioButton205.Name = "RadioButton205"
        RadioButton205.Size = New System.Drawing.Size(90, 19)
        RadioButton205.TabIndex = 8
        RadioButton205.Text = "°R -Rankine "
        RadioButton205.UseVisualStyleBackColor = True
        RadioButton206.AutoSize = True
        RadioButton206.Location = New System.Drawing.Point(6, 72)
        RadioButton206.Name = "RadioButton206"
        RadioButton206.Size = New System.Drawing.Size(78, 19)
        RadioButton206.TabIndex = 7
        RadioButton206.Text = " K - Kelvin"
        RadioButton206.UseVisualStyleBackColor = True
        RadioButton207.AutoSize = True
        RadioButton207.Checked = True
        RadioButton207.Location = New System.Drawing.Point(6, 22)
        RadioButton207.Name = "RadioButton207"
        RadioButton207.Size = New System.Drawing.Size(86, 19)
        RadioButton207.TabIndex = 4
        RadioButton207.TabStop = True
        RadioButton207.Text = "°C - Celsius"
        RadioButton207.UseVisualStyleBackColor = True
        RadioButton208.AutoSize = True
        RadioButton208.Location = New System.Drawing.Point(6, 47)
        RadioButton208.Name = "RadioButton208"
        RadioButton208.Size = New System.Drawing.Size(103, 19)
        RadioButton208.TabIndex = 6
        RadioButton208.Text = "°F - Fahrenheit"
        RadioButton208.UseVisualStyleBackColor = True
        GroupBox35.Controls.Add(RadioButton201)
        GroupBox35.Controls.Add(RadioButton202)
        GroupBox35.Controls.Add(RadioButton203)
        GroupBox35.Controls.Add(RadioButton204)
        GroupBox35.Location = New System.Drawing.Point(0, 0)
        GroupBox35.Name = "GroupBox35"
        GroupBox35.Size = New System.Drawing.Size(225, 310)
        GroupBox35.TabIndex = 3
        GroupBox35.TabStop = False
        RadioButton201.AutoSize = True
        RadioButton201.Location = New System.Drawing.Point(6, 97)
    End Sub

End Class
