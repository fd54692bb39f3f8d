Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        RadioButton24.UseVisualStyleBackColor = True
        GroupBox3.Controls.Add(RadioButton20)
        GroupBox3.Controls.Add(RadioButton19)
        GroupBox3.Controls.Add(RadioButton18)
        GroupBox3.Controls.Add(RadioButton17)
        GroupBox3.Controls.Add(RadioButton9)
        GroupBox3.Controls.Add(RadioButton10)
        GroupBox3.Controls.Add(RadioButton11)
        GroupBox3.Controls.Add(RadioButton12)
        GroupBox3.Dock = DockStyle.Left
        GroupBox3.Location = New Point(0, 0)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(225, 310)
        GroupBox3.TabIndex = 1
        GroupBox3.TabStop = False
        RadioButton20.AutoSize = True
        RadioButton20.Location = New Point(6, 47)
        RadioButton20.Name = "RadioButton20"
        RadioButton20.Size = New Size(92, 19)
        RadioButton20.TabIndex = 7
        RadioButton20.Text = "g/m³ - mg/L"
        RadioButton20.UseVisualStyleBackColor = True
        RadioButton19.AutoSize = True
        RadioButton19.Location = New Point(6, 195)
        RadioButton19.Name = "RadioButton19"
        RadioButton19.Size = New Size(71, 19)
        RadioButton19.TabIndex = 6
        RadioButton19.Text = "ton/yard"
        RadioButton19.UseVisualStyleBackColor = True
        RadioButton18.AutoSize = True
        RadioButton18.Location = New Point(6, 170)
        RadioButton18.Name = "RadioButton18"
        RadioButton18.Size = New Size(67, 19)
        RadioButton18.TabIndex = 5
        RadioButton18.Text = "lb/inch³"
        RadioButton18.UseVisualStyleBackColor = True
        RadioButton17.AutoSize = True
        RadioButton17.Location = New Point(6, 145)
        RadioButton17.Name = "RadioButton17"
        RadioButton17.Size = New Size(66, 19)
        RadioButton17.TabIndex = 4
        RadioButton17.Text = "lb/foot³"
        RadioButton17.UseVisualStyleBackColor = True
        RadioButton9.AutoSize = True
        RadioButton9.Location = New Point(6, 120)
        RadioButton9.Name = "RadioButton9"
        RadioButton9.Size = New Size(89, 19)
        RadioButton9.TabIndex = 3
        RadioButton9.Text = "once/gallon"
        RadioButton9.UseVisualStyleBackColor = True
        RadioButton10.AutoSize = True
        RadioButton10.Location = New Point(6, 70)
        RadioButton10.Name = "RadioButton10"
        RadioButton10.Size = New Size(58, 19)
        RadioButton10.TabIndex = 2
        RadioButton10.Text = "kg/m³"
        RadioButton10.UseVisualStyleBackColor = True
        RadioButton11.AutoSize = True
        RadioButton11.Location = New Point(6, 95)
        RadioButton11.Name = "RadioButton11"
        RadioButton11.Size = New Size(99, 19)
        RadioButton11.TabIndex = 1
        RadioButton11.Text = "mg/m³ - ug/L"
        RadioButton11.UseVisualStyleBackColor = True
        RadioButton12.AutoSize = True
        RadioButton12.Checked = True
        RadioButton12.Location = New Point(6, 22)
        RadioButton12.Name = "RadioButton12"
        RadioButton12.Size = New Size(58, 19)
        RadioButton12.TabIndex = 0
        RadioButton12.TabStop = True
        RadioButton12.Text = "g/cm" & ChrW(&H206B) & "³"
        RadioButton12.UseVisualStyleBackColor = True
        DynViscosity.Controls.Add(GroupBox11)
        DynViscosity.Controls.Add(GroupBox12)
        DynViscosity.Location = New Point(4, 105)
        DynViscosity.Name = "DynViscosity"
        DynViscosity.Size = New Size(456, 310)
        DynViscosity.TabIndex = 11
        DynViscosity.Text = "Din. Viscosity"
        DynViscosity.UseVisualStyleBackColor = True
        GroupBox11.Controls.Add(RadioButton81)
        GroupBox11.Controls.Add(RadioButton80)
        GroupBox11.Controls.Add(RadioButton79)
        GroupBox11.Controls.Add(RadioButton67)
        GroupBox11.Controls.Add(RadioButton68)
        GroupBox11.Controls.Add(RadioButton69)
        GroupBox11.Controls.Add(RadioButton70)
        GroupBox11.Dock = DockStyle.Right
        GroupBox11.Location = New Point(231, 0)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New Size(225, 310)
        GroupBox11.TabIndex = 3
        GroupBox11.TabStop = False
        RadioButton81.AutoSize = True
        RadioButton81.Location = New Point(6, 172)
        RadioButton81.Name = "RadioButton81"
        RadioButton81.Size = New Size(120, 19)
        RadioButton81.TabIndex = 10
        RadioButton81.Text = "Psi-second - Reyn"
        RadioButton81.UseVisualStyleBackColor = True
        RadioButton80.AutoSize = True
        RadioButton80.Location = New Point(6, 147)
        RadioButton80.Name = "RadioButton80"
        RadioButton80.Size = New Size(53, 19)
        RadioButton80.TabIndex = 9
        RadioButton80.Text = "Poise"
        RadioButton80.UseVisualStyleBackColor = True
        RadioButton79.AutoSize = True
        RadioButton79.Location = New Point(6, 122)
        RadioButton79.Name = "RadioButton79"
        RadioButton79.Size = New Size(104, 19)
        RadioButton79.TabIndex = 8
        RadioButton79.Text = "Pas - Poiseuille"
        RadioButton79.UseVisualStyleBackColor = True
        RadioButton67.AutoSize = True
        RadioButton67.Location = New Point(6, 97)
        RadioButton67.Name = "RadioButton67"
        RadioButton67.Size = New Size(59, 19)
        RadioButton67.TabIndex = 7
        RadioButton67.Text = "Ns/m²"
        RadioButton67.UseVisualStyleBackColor = True
        RadioButton68.AutoSize = True
        RadioButton68.Checked = True
        RadioButton68.Location = New Point(6, 22)
        RadioButton68.Name = "RadioButton68"
        RadioButton68.Size = New Size(105, 19)
        RadioButton68.TabIndex = 4
        RadioButton68.TabStop = True
        RadioButton68.Text = "Centipoise (cp)"
        RadioButton68.UseVisualStyleBackColor = True
        RadioButton69.AutoSize = True
        RadioButton69.Location = New Point(6, 72)
        RadioButton69.Name = "RadioButton69"
        RadioButton69.Size = New Size(58, 19)
        RadioButton69.TabIndex = 5
        RadioButton69.Text = "lb/ft-s"
        RadioButton69.UseVisualStyleBackColor = True
        RadioButton70.AutoSize = True
        RadioButton70.Location = New Point(6, 47)
        RadioButton70.Name = "RadioButton70"
        RadioButton70.Size = New Size(70, 19)
        RadioButton70.TabIndex = 6
        RadioButton70.Text = "kg/(m s)"
        RadioButton70.UseVisualStyleBackColor = True
        GroupBox12.Controls.Add(RadioButton77)
        GroupBox12.Controls.Add(RadioButton76)
        GroupBox12.Controls.Add(RadioButton75)
        GroupBox12.Controls.Add(RadioButton71)
        GroupBox12.Controls.Add(RadioButton72)
        GroupBox12.Controls.Add(RadioButton73)
        GroupBox12.Controls.Add(RadioButton74)
        GroupBox12.Dock = DockStyle.Left
        GroupBox12.Location = New Point(0, 0)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New Size(225, 310)
        GroupBox12.TabIndex = 2
        GroupBox12.TabStop = False
        RadioButton77.AutoSize = True
        RadioButton77.Location = New Point(6, 172)
        RadioButton77.Name = "RadioButton77"
        RadioButton77.Size = New Size(120, 19)
        RadioButton77.TabIndex = 6
        RadioButton77.Text = "Psi-second - Reyn"
        RadioButton77.UseVisualStyleBackColor = True
        RadioButton76.AutoSize = True
        RadioButton76.Location = New Point(6, 147)
        RadioButton76.Name = "RadioButton76"
        RadioButton76.Size = New Size(53, 19)
        RadioButton76.TabIndex = 5
        RadioButton76.Text = "Poise"
        RadioButton76.UseVisualStyleBackColor = True
        RadioButton75.AutoSize = True
        RadioButton75.Location = New Point(6, 122)
        RadioButton75.Name = "RadioButton75"
        RadioButton75.Size = New Size(104, 19)
        RadioButton75.TabIndex = 4
        RadioButton75.Text = "Pas - Poiseuille"
        RadioButton75.UseVisualStyleBackColor = True
        RadioButton71.AutoSize = True
        RadioButton71.Location = New Point(6, 97)
        RadioButton71.Name = "RadioButton71"
        RadioButton71.Size = New Size(59, 19)
        RadioButton71.TabIndex = 3
        RadioButton71.Text = "Ns/m²"
        RadioButton71.UseVisualStyleBackColor = True
        RadioButton72.AutoSize = True
        RadioButton72.Location = New Point(6, 47)
        RadioButton72.Name = "RadioButton72"
        RadioButton72.Size = New Size(70, 19)
        RadioButton72.TabIndex = 2
        RadioButton72.Text = "kg/(m s)"
        RadioButton72.UseVisualStyleBackColor = True
        RadioButton73.AutoSize = True
        RadioButton73.Location = New Point(6, 72)
        RadioButton73.Name = "RadioButton73"
        RadioButton73.Size = New Size(58, 19)
        RadioButton73.TabIndex = 1
        RadioButton73.Text = "lb/ft-s"
        RadioButton73.UseVisualStyleBackColor = True
        RadioButton74.AutoSize = True
        RadioButton74.Checked = True
        RadioButton74.Location = New Point(6, 22)
        RadioButton74.Name = "RadioButton74"
        RadioButton74.Size = New Size(105, 19)
        RadioButton74.TabIndex = 0
        RadioButton74.TabStop = True
        RadioButton74.Text = "Centipoise (cp)"
        RadioButton74.UseVisualStyleBackColor = True
        Energy.Controls.Add(GroupBox6)
        Energy.Controls.Add(GroupBox5)
        Energy.Location = New Point(4, 105)
        Energy.Name = "Energy"
        Energy.Size = New Size(456, 310)
        Energy.TabIndex = 7
        Energy.Text = "Energy"
        Energy.UseVisualStyleBackColor = True
        GroupBox6.Controls.Add(RadioButton33)
        GroupBox6.Controls.Add(RadioButton34)
        GroupBox6.Controls.Add(RadioButton35)
        GroupBox6.Controls.Add(RadioButton36)
        GroupBox6.Controls.Add(RadioButton37)
        GroupBox6.Controls.Add(RadioButton38)
        GroupBox6.Controls.Add(RadioButton39)
        GroupBox6.Controls.Add(RadioButton40)
        GroupBox6.Dock = DockStyle.Right
        GroupBox6.Location = New Point(231, 0)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New Size(225, 310)
        GroupBox6.TabIndex = 3
        GroupBox6.TabStop = False
        RadioButton33.AutoSize = True
        RadioButton33.Location = New Point(6, 47)
        RadioButton33.Name = "RadioButton33"
        RadioButton33.Size = New Size(42, 19)
        RadioButton33.TabIndex = 15
        RadioButton33.Text = "erg"
        RadioButton33.UseVisualStyleBackColor = True
        RadioButton34.AutoSize = True
        RadioButton34.Location = New Point(6, 195)
        RadioButton34.Name = "RadioButton34"
        RadioButton34.Size = New Size(57, 19)
        RadioButton34.TabIndex = 14
        RadioButton34.Text = "therm"
        RadioButton34.UseVisualStyleBackColor = True
        RadioButton35.AutoSize = True
        RadioButton35.Location = New Point(6, 170)
        RadioButton35.Name = "RadioButton35"
        RadioButton35.Size = New Size(49, 19)
        RadioButton35.TabIndex = 13
        RadioButton35.Text = "MeV"
        RadioButton35.UseVisualStyleBackColor = True
        RadioButton36.AutoSize = True
        RadioButton36.Location = New Point(6, 145)
        RadioButton36.Name = "RadioButton36"
        RadioButton36.Size = New Size(49, 19)
        RadioButton36.TabIndex = 12
        RadioButton36.Text = "kWh"
        RadioButton36.UseVisualStyleBackColor = True
        RadioButton37.AutoSize = True
        RadioButton37.Location = New Point(6, 120)
        RadioButton37.Name = "RadioButton37"
        RadioButton37.Size = New Size(35, 19)
        RadioButton37.TabIndex = 11
        RadioButton37.Text = "kJ"
        RadioButton37.UseVisualStyleBackColor = True
        RadioButton38.AutoSize = True
        RadioButton38.Location = New Point(6, 70)
        RadioButton38.Name = "RadioButton38"
        RadioButton38.Size = New Size(48, 19)
        RadioButton38.TabIndex = 10
        RadioButton38.Text = "HPh"
        RadioButton38.UseVisualStyleBackColor = True
        RadioButton39.AutoSize = True
        RadioButton39.Location = New Point(6, 95)
        RadioButton39.Name = "RadioButton39"
        RadioButton39.Size = New Size(46, 19)
        RadioButton39.TabIndex = 9
        RadioButton39.Text = "kcal"
        RadioButton39.UseVisualStyleBackColor = True
        RadioButton40.AutoSize = True
        RadioButton40.Checked = True
        RadioButton40.Location = New Point(6, 22)
        RadioButton40.Name = "RadioButton40"
        RadioButton40.Size = New Size(45, 19)
        RadioButton40.TabIndex = 8
        RadioButton40.TabStop = True
        RadioButton40.Text = "BTU"
        RadioButton40.UseVisualStyleBackColor = True
        GroupBox5.Controls.Add(RadioButton25)
        GroupBox5.Controls.Add(RadioButton26)
        GroupBox5.Controls.Add(RadioButton27)
        GroupBox5.Controls.Add(RadioButton28)
        GroupBox5.Controls.Add(RadioButton29)
        GroupBox5.Controls.Add(RadioButton30)
        GroupBox5.Controls.Add(RadioButton31)
        GroupBox5.Controls.Add(RadioButton32)
        GroupBox5.Dock = DockStyle.Left
        GroupBox5.Location = New Point(0, 0)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(225, 310)
        GroupBox5.TabIndex = 2
        GroupBox5.TabStop = False
        RadioButton25.AutoSize = True
        RadioButton25.Location = New Point(6, 47)
        RadioButton25.Name = "RadioButton25"
        RadioButton25.Size = New Size(42, 19)
        RadioButton25.TabIndex = 7
        RadioButton25.Text = "erg"
        RadioButton25.UseVisualStyleBackColor = True
        RadioButton26.AutoSize = True
        RadioButton26.Location = New Point(6, 195)
        RadioButton26.Name = "RadioButton26"
        RadioButton26.Size = New Size(57, 19)
        RadioButton26.TabIndex = 6
        RadioButton26.Text = "therm"
        RadioButton26.UseVisualStyleBackColor = True
        RadioButton27.AutoSize = True
        RadioButton27.Location = New Point(6, 170)
        RadioButton27.Name = "RadioButton27"
        RadioButton27.Size = New Size(49, 19)
        RadioButton27.TabIndex = 5
        RadioButton27.Tag = ""
        RadioButton27.Text = "MeV"
        RadioButton27.UseVisualStyleBackColor = True
        RadioButton28.AutoSize = True
        RadioButton28.Location = New Point(6, 145)
        RadioButton28.Name = "RadioButton28"
        RadioButton28.Size = New Size(49, 19)
        RadioButton28.TabIndex = 4
        RadioButton28.Text = "kWh"
        RadioButton28.UseVisualStyleBackColor = True
        RadioButton29.AutoSize = True
        RadioButton29.Location = New Point(6, 120)
        RadioButton29.Name = "RadioButton29"
        RadioButton29.Size = New Size(35, 19)
        RadioButton29.TabIndex = 3
        RadioButton29.Text = "kJ"
        RadioButton29.UseVisualStyleBackColor = True
        RadioButton30.AutoSize = True
        RadioButton30.Location = New Point(6, 70)
        RadioButton30.Name = "RadioButton30"
        RadioButton30.Size = New Size(48, 19)
        RadioButton30.TabIndex = 2
        RadioButton30.Text = "HPh"
        RadioButton30.UseVisualStyleBackColor = True
        RadioButton31.AutoSize = True
        RadioButton31.Location = New Point(6, 95)
        RadioButton31.Name = "RadioButton31"
        RadioButton31.Size = New Size(46, 19)
        RadioButton31.TabIndex = 1
        RadioButton31.Text = "kcal"
        RadioButton31.UseVisualStyleBackColor = True
        RadioButton32.AutoSize = True
        RadioButton32.Checked = True
        RadioButton32.Location = New Point(6, 22)
        RadioButton32.Name = "RadioButton32"
        RadioButton32.Size = New Size(45, 19)
        RadioButton32.TabIndex = 0
        RadioButton32.TabStop = True
        RadioButton32.Text = "BTU"
        RadioButton32.UseVisualStyleBackColor = True
        Force.Controls.Add(GroupBox32)
        Force.Controls.Add(GroupBox31)
        Force.Location = New Point(4, 105)
        Force.Name = "Force"
        Force.Size = New Size(456, 310)
        Force.TabIndex = 18
        Force.Text = "Force"
        Force.UseVisualStyleBackColor = True
        GroupBox32.Controls.Add(RadioButton187)
        GroupBox32.Controls.Add(RadioButton188)
        GroupBox32.Controls.Add(RadioButton189)
        GroupBox32.Controls.Add(RadioButton190)
        GroupBox32.Location = New Point(231, 0)
        GroupBox32.Name = "GroupBox32"
        GroupBox32.Size = New Size(225, 310)
        GroupBox32.TabIndex = 4
        GroupBox32.TabStop = False
        RadioButton187.AutoSize = True
        RadioButton187.Location = New Point(6, 97)
        RadioButton187.Name = "RadioButton187"
        RadioButton187.Size = New Size(39, 19)
        RadioButton187.TabIndex = 4
        RadioButton187.Text = "lbf"
        RadioButton187.UseVisualStyleBackColor = True
        RadioButton188.AutoSize = True
        RadioButton188.Location = New Point(6, 72)
        RadioButton188.Name = "RadioButton188"
        RadioButton188.Size = New Size(34, 19)
        RadioButton188.TabIndex = 3
        RadioButton188.Text = "N"
        RadioButton188.UseVisualStyleBackColor = True
        RadioButton189.AutoSize = True
        RadioButton189.Location = New Point(6, 47)
        RadioButton189.Name = "RadioButton189"
        RadioButton189.Size = New Size(42, 19)
        RadioButton189.TabIndex = 2
        RadioButton189.Text = "kgf"
        RadioButton189.UseVisualStyleBackColor = True
        RadioButton190.AutoSize = True
        RadioButton190.Checked = True
        RadioButton190.Location = New Point(6, 22)
        RadioButton190.Name = "RadioButton190"
        RadioButton190.Size = New Size(51, 19)
        RadioButton190.TabIndex = 0
        RadioButton190.TabStop = True
        RadioButton190.Text = "J/cm"
        RadioButton190.UseVisualStyleBackColor = True
        GroupBox31.Controls.Add(RadioButton175)
        GroupBox31.Controls.Add(RadioButton179)
        GroupBox31.Controls.Add(RadioButton181)
        GroupBox31.Controls.Add(RadioButton185)
        GroupBox31.Location = New Point(0, 0)
        GroupBox31.Name = "GroupBox31"
        GroupBox31.Size = New Size(225, 310)
        GroupBox31.TabIndex = 3
        GroupBox31.TabStop = False
        RadioButton175.AutoSize = True
        RadioButton175.Location = New Point(6, 97)
        RadioButton175.Name = "RadioButton175"
        RadioButton175.Size = New Size(39, 19)
        RadioButton175.TabIndex = 4
        RadioButton175.Text = "lbf"
        RadioButton175.UseVisualStyleBackColor = True
        RadioButton179.AutoSize = True
        RadioButton179.Location = New Point(6, 72)
        RadioButton179.Name = "RadioButton179"
        RadioButton179.Size = New Size(34, 19)
        RadioButton179.TabIndex = 3
        RadioButton179.Text = "N"
        RadioButton179.UseVisualStyleBackColor = True
        RadioButton181.AutoSize = True
        RadioButton181.Location = New Point(6, 47)
        RadioButton181.Name = "RadioButton181"
        RadioButton181.Size = New Size(42, 19)
        RadioButton181.TabIndex = 2
        RadioButton181.Text = "kgf"
        RadioButton181.UseVisualStyleBackColor = True
        RadioButton185.AutoSize = True
        RadioButton185.Checked = True
        RadioButton185.Location = New Point(6, 22)
        RadioButton185.Name = "RadioButton185"
        RadioButton185.Size = New Size(51, 19)
        RadioButton185.TabIndex = 0
        RadioButton185.TabStop = True
        RadioButton185.Text = "J/cm"
        RadioButton185.UseVisualStyleBackColor = True
        HeatTransferCoeff.Controls.Add(GroupBox19)
        HeatTransferCoeff.Controls.Add(GroupBox20)
        HeatTransferCoeff.Location = New Point(4, 105)
        HeatTransferCoeff.Name = "HeatTransferCoeff"
        HeatTransferCoeff.Size = New Size(456, 310)
        HeatTransferCoeff.TabIndex = 16
        HeatTransferCoeff.Text = "Heat Transfer coeff."
        HeatTransferCoeff.UseVisualStyleBackColor = True
        GroupBox19.Controls.Add(RadioButton98)
        GroupBox19.Controls.Add(RadioButton114)
        GroupBox19.Controls.Add(RadioButton115)
        GroupBox19.Controls.Add(RadioButton116)
        GroupBox19.Controls.Add(RadioButton117)
        GroupBox19.Controls.Add(RadioButton118)
        GroupBox19.Dock = DockStyle.Right
        GroupBox19.Location = New Point(231, 0)
        GroupBox19.Name = "GroupBox19"
        GroupBox19.Size = New Size(225, 310)
        GroupBox19.TabIndex = 4
        GroupBox19.TabStop = False
        RadioButton98.AutoSize = True
        RadioButton98.Location = New Point(6, 47)
        RadioButton98.Name = "RadioButton98"
        RadioButton98.Size = New Size(93, 19)
        RadioButton98.TabIndex = 15
        RadioButton98.Text = "CHU/h∙ft²∙°C"
        RadioButton98.UseVisualStyleBackColor = True
        RadioButton114.AutoSize = True
        RadioButton114.Location = New Point(6, 145)
        RadioButton114.Name = "RadioButton114"
        RadioButton114.Size = New Size(72, 19)
        RadioButton114.TabIndex = 12
        RadioButton114.Text = "W/m²∙°C"
        RadioButton114.UseVisualStyleBackColor = True
        RadioButton115.AutoSize = True
        RadioButton115.Location = New Point(6, 120)
        RadioButton115.Name = "RadioButton115"
        RadioButton115.Size = New Size(92, 19)
        RadioButton115.TabIndex = 11
        RadioButton115.Text = "kcal/h∙m²∙°C"
        RadioButton115.UseVisualStyleBackColor = True
        RadioButton116.AutoSize = True
        RadioButton116.Location = New Point(6, 70)
        RadioButton116.Name = "RadioButton116"
        RadioButton116.Size = New Size(67, 19)
        RadioButton116.TabIndex = 10
        RadioButton116.Text = "J/s∙m²∙K"
        RadioButton116.UseVisualStyleBackColor = True
        RadioButton117.AutoSize = True
        RadioButton117.Location = New Point(6, 95)
        RadioButton117.Name = "RadioButton117"
        RadioButton117.Size = New Size(89, 19)
        RadioButton117.TabIndex = 9
        RadioButton117.Text = "kcal/h∙ft²∙°C"
        RadioButton117.UseVisualStyleBackColor = True
        RadioButton118.AutoSize = True
        RadioButton118.Checked = True
        RadioButton118.Location = New Point(6, 22)
        RadioButton118.Name = "RadioButton118"
        RadioButton118.Size = New Size(86, 19)
        RadioButton118.TabIndex = 8
        RadioButton118.TabStop = True
        RadioButton118.Text = "BTU/h∙ft²∙°F"
        RadioButton118.UseVisualStyleBackColor = True
        GroupBox20.Controls.Add(RadioButton119)
        GroupBox20.Controls.Add(RadioButton122)
        GroupBox20.Controls.Add(RadioButton123)
        GroupBox20.Controls.Add(RadioButton124)
        GroupBox20.Controls.Add(RadioButton125)
        GroupBox20.Controls.Add(RadioButton126)
        GroupBox20.Dock = DockStyle.Left
        GroupBox20.Location = New Point(0, 0)
        GroupBox20.Name = "GroupBox20"
        GroupBox20.Size = New Size(225, 310)
        GroupBox20.TabIndex = 3
        GroupBox20.TabStop = False
        RadioButton119.AutoSize = True
        RadioButton119.Location = New Point(6, 47)
        RadioButton119.Name = "RadioButton119"
        RadioButton119.Size = New Size(93, 19)
        RadioButton119.TabIndex = 7
        RadioButton119.Text = "CHU/h∙ft²∙°C" & vbTab
        RadioButton119.UseVisualStyleBackColor = True
        RadioButton122.AutoSize = True
        RadioButton122.Location = New Point(6, 145)
        RadioButton122.Name = "RadioButton122"
        RadioButton122.Size = New Size(72, 19)
        RadioButton122.TabIndex = 4
        RadioButton122.Text = "W/m²∙°C"
        RadioButton122.UseVisualStyleBackColor = True
        RadioButton123.AutoSize = True
        RadioButton123.Location = New Point(6, 120)
        RadioButton123.Name = "RadioButton123"
        RadioButton123.Size = New Size(92, 19)
        RadioButton123.TabIndex = 3
        RadioButton123.Text = "kcal/h∙m²∙°C"
        RadioButton123.UseVisualStyleBackColor = True
        RadioButton124.AutoSize = True
        RadioButton124.Location = New Point(6, 70)
        RadioButton124.Name = "RadioButton124"
        RadioButton124.Size = New Size(67, 19)
        RadioButton124.TabIndex = 2
        RadioButton124.Text = "J/s∙m²∙K"
        RadioButton124.UseVisualStyleBackColor = True
        RadioButton125.AutoSize = True
        RadioButton125.Location = New Point(6, 95)
        RadioButton125.Name = "RadioButton125"
        RadioButton125.Size = New Size(89, 19)
        RadioButton125.TabIndex = 1
        RadioButton125.Text = "kcal/h∙ft²∙°C"
        RadioButton125.UseVisualStyleBackColor = True
        RadioButton126.AutoSize = True
        RadioButton126.Checked = True
        RadioButton126.Location = New Point(6, 22)
        RadioButton126.Name = "RadioButton126"
        RadioButton126.Size = New Size(86, 19)
        RadioButton126.TabIndex = 0
        RadioButton126.TabStop = True
        RadioButton126.Text = "BTU/h∙ft²∙°F"
        RadioButton126.UseVisualStyleBackColor = True
        Lenght.Controls.Add(GroupBox21)
        Lenght.Controls.Add(GroupBox22)
        Lenght.Location = New Point(4, 105)
        Lenght.Name = "Lenght"
        Lenght.Padding = New Padding(3)
        Lenght.Size = New Size(456, 310)
        Lenght.TabIndex = 0
        Lenght.Text = "Lenght"
        Lenght.UseVisualStyleBackColor = True
        GroupBox21.Controls.Add(RadioButton106)
        GroupBox21.Controls.Add(RadioButton121)
        GroupBox21.Controls.Add(RadioButton127)
        GroupBox21.Controls.Add(RadioButton128)
        GroupBox21.Controls.Add(RadioButton129)
        GroupBox21.Controls.Add(RadioButton130)
        GroupBox21.Location = New Point(231, 0)
        GroupBox21.Name = "GroupBox21"
        GroupBox21.Size = New Size(225, 310)
        GroupBox21.TabIndex = 4
        GroupBox21.TabStop = False
        RadioButton106.AutoSize = True
        RadioButton106.Location = New Point(6, 47)
        RadioButton106.Name = "RadioButton106"
        RadioButton106.Size = New Size(69, 19)
        RadioButton106.TabIndex = 15
        RadioButton106.Text = "inch (in)"
        RadioButton106.UseVisualStyleBackColor = True
        RadioButton121.AutoSize = True
        RadioButton121.Location = New Point(6, 145)
        RadioButton121.Name = "RadioButton121"
        RadioButton121.Size = New Size(72, 19)
        RadioButton121.TabIndex = 12
        RadioButton121.Text = "Yard (yd)"
        RadioButton121.UseVisualStyleBackColor = True
        RadioButton127.AutoSize = True
        RadioButton127.Location = New Point(6, 120)
        RadioButton127.Name = "RadioButton127"
        RadioButton127.Size = New Size(95, 19)
        RadioButton127.TabIndex = 11
        RadioButton127.Text = "Nautical mile"
        RadioButton127.UseVisualStyleBackColor = True
        RadioButton128.AutoSize = True
        RadioButton128.Location = New Point(6, 70)
        RadioButton128.Name = "RadioButton128"
        RadioButton128.Size = New Size(56, 19)
        RadioButton128.TabIndex = 10
        RadioButton128.Text = "meter"
        RadioButton128.UseVisualStyleBackColor = True
        RadioButton129.AutoSize = True
        RadioButton129.Location = New Point(6, 95)
        RadioButton129.Name = "RadioButton129"
        RadioButton129.Size = New Size(73, 19)
        RadioButton129.TabIndex = 9
        RadioButton129.Text = "Mile (US)"
        RadioButton129.UseVisualStyleBackColor = True
        RadioButton130.AutoSize = True
        RadioButton130.Checked = True
        RadioButton130.Location = New Point(6, 22)
        RadioButton130.Name = "RadioButton130"
        RadioButton130.Size = New Size(66, 19)
        RadioButton130.TabIndex = 8
        RadioButton130.TabStop = True
        RadioButton130.Text = "foot (ft)"
        RadioButton130.UseVisualStyleBackColor = True
        GroupBox22.Controls.Add(RadioButton131)
        GroupBox22.Controls.Add(RadioButton134)
        GroupBox22.Controls.Add(RadioButton135)
        GroupBox22.Controls.Add(RadioButton136)
        GroupBox22.Controls.Add(RadioButton137)
        GroupBox22.Controls.Add(RadioButton138)
        GroupBox22.Location = New Point(0, 0)
        GroupBox22.Name = "GroupBox22"
        GroupBox22.Size = New Size(225, 310)
        GroupBox22.TabIndex = 3
        GroupBox22.TabStop = False
        RadioButton131.AutoSize = True
        RadioButton131.Location = New Point(6, 47)
        RadioButton131.Name = "RadioButton131"
        RadioButton131.Size = New Size(69, 19)
        RadioButton131.TabIndex = 7
        RadioButton131.Text = "inch (in)"
        RadioButton131.UseVisualStyleBackColor = True
        RadioButton134.AutoSize = True
        RadioButton134.Location = New Point(6, 145)
        RadioButton134.Name = "RadioButton134"
        RadioButton134.Size = New Size(72, 19)
        RadioButton134.TabIndex = 4
        RadioButton134.Text = "Yard (yd)"
        RadioButton134.UseVisualStyleBackColor = True
        RadioButton135.AutoSize = True
        RadioButton135.Location = New Point(6, 120)
        RadioButton135.Name = "RadioButton135"
        RadioButton135.Size = New Size(95, 19)
        RadioButton135.TabIndex = 3
        RadioButton135.Text = "Nautical mile"
        RadioButton135.UseVisualStyleBackColor = True
        RadioButton136.AutoSize = True
        RadioButton136.Location = New Point(6, 70)
        RadioButton136.Name = "RadioButton136"
        RadioButton136.Size = New Size(56, 19)
        RadioButton136.TabIndex = 2
        RadioButton136.Text = "meter"
        RadioButton136.UseVisualStyleBackColor = True
        RadioButton137.AutoSize = True
        RadioButton137.Location = New Point(6, 95)
        RadioButton137.Name = "RadioButton137"
        RadioButton137.Size = New Size(73, 19)
        RadioButton137.TabIndex = 1
        RadioButton137.Text = "Mile (US)"
        RadioButton137.UseVisualStyleBackColor = True
        RadioButton138.AutoSize = True
        RadioButton138.Checked = True
        RadioButton138.Location = New Point(6, 22)
        RadioButton138.Name = "RadioButton138"
        RadioButton138.Size = New Size(66, 19)
        RadioButton138.TabIndex = 0
        RadioButton138.TabStop = True
        RadioButton138.Text = "foot (ft)"
        RadioButton138.UseVisualStyleBackColor = True
        Mass.Controls.Add(GroupBox24)
        Mass.Controls.Add(GroupBox23)
        Mass.Location = New Point(4, 105)
        Mass.Name = "Mass"
        Mass.Size = New Size(456, 310)
        Mass.TabIndex = 8
        Mass.Text = "Mass"
        Mass.UseVisualStyleBackColor = True
        GroupBox24.Controls.Add(RadioButton139)
        GroupBox24.Controls.Add(RadioButton140)
        GroupBox24.Controls.Add(RadioButton141)
        GroupBox24.Controls.Add(RadioButton142)
        GroupBox24.Dock = DockStyle.Right
        GroupBox24.Location = New Point(231, 0)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Size = New Size(225, 310)
        GroupBox24.TabIndex = 2
        GroupBox24.TabStop = False
        RadioButton139.AutoSize = True
        RadioButton139.Location = New Point(6, 97)
        RadioButton139.Name = "RadioButton139"
        RadioButton139.Size = New Size(81, 19)
        RadioButton139.TabIndex = 7
        RadioButton139.Text = "Pound (lb)"
        RadioButton139.UseVisualStyleBackColor = True
        RadioButton140.AutoSize = True
        RadioButton140.Checked = True
        RadioButton140.Location = New Point(6, 22)
        RadioButton140.Name = "RadioButton140"
        RadioButton140.Size = New Size(74, 19)
        RadioButton140.TabIndex = 4
        RadioButton140.TabStop = True
        RadioButton140.Text = "Carat (ct)"
        RadioButton140.UseVisualStyleBackColor = True
        RadioButton141.AutoSize = True
        RadioButton141.Location = New Point(6, 72)
        RadioButton141.Name = "RadioButton141"
        RadioButton141.Size = New Size(83, 19)
        RadioButton141.TabIndex = 5
        RadioButton141.Text = "Ounce (oz)"
        RadioButton141.UseVisualStyleBackColor = True
        RadioButton142.AutoSize = True
        RadioButton142.Location = New Point(6, 47)
        RadioButton142.Name = "RadioButton142"
        RadioButton142.Size = New Size(38, 19)
    End Sub
End Class
