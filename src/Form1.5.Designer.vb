Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        RadioButton201.Name = "RadioButton201"
        RadioButton201.Size = New Size(90, 19)
        RadioButton201.TabIndex = 4
        RadioButton201.Text = "°R -Rankine "
        RadioButton201.UseVisualStyleBackColor = True
        ' 
        ' RadioButton202
        ' 
        RadioButton202.AutoSize = True
        RadioButton202.Location = New Point(6, 72)
        RadioButton202.Name = "RadioButton202"
        RadioButton202.Size = New Size(78, 19)
        RadioButton202.TabIndex = 3
        RadioButton202.Text = " K - Kelvin"
        RadioButton202.UseVisualStyleBackColor = True
        ' 
        ' RadioButton203
        ' 
        RadioButton203.AutoSize = True
        RadioButton203.Location = New Point(6, 47)
        RadioButton203.Name = "RadioButton203"
        RadioButton203.Size = New Size(103, 19)
        RadioButton203.TabIndex = 2
        RadioButton203.Text = "°F - Fahrenheit"
        RadioButton203.UseVisualStyleBackColor = True
        ' 
        ' RadioButton204
        ' 
        RadioButton204.AutoSize = True
        RadioButton204.Checked = True
        RadioButton204.Location = New Point(6, 22)
        RadioButton204.Name = "RadioButton204"
        RadioButton204.Size = New Size(86, 19)
        RadioButton204.TabIndex = 0
        RadioButton204.TabStop = True
        RadioButton204.Text = "°C - Celsius"
        RadioButton204.UseVisualStyleBackColor = True
        ' 
        ' ThConduct
        ' 
        ThConduct.Controls.Add(GroupBox15)
        ThConduct.Controls.Add(GroupBox16)
        ThConduct.Location = New Point(4, 105)
        ThConduct.Name = "ThConduct"
        ThConduct.Size = New Size(456, 310)
        ThConduct.TabIndex = 12
        ThConduct.Text = "Th. Conductivity"
        ThConduct.UseVisualStyleBackColor = True
        ' 
        ' GroupBox15
        ' 
        GroupBox15.Controls.Add(RadioButton210)
        GroupBox15.Controls.Add(RadioButton78)
        GroupBox15.Controls.Add(RadioButton82)
        GroupBox15.Controls.Add(RadioButton83)
        GroupBox15.Controls.Add(RadioButton88)
        GroupBox15.Dock = DockStyle.Right
        GroupBox15.Location = New Point(231, 0)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Size = New Size(225, 310)
        GroupBox15.TabIndex = 3
        GroupBox15.TabStop = False
        ' 
        ' RadioButton210
        ' 
        RadioButton210.AutoSize = True
        RadioButton210.Location = New Point(6, 97)
        RadioButton210.Name = "RadioButton210"
        RadioButton210.Size = New Size(96, 19)
        RadioButton210.TabIndex = 8
        RadioButton210.Text = "kcal/(h∙m∙°C)"
        RadioButton210.UseVisualStyleBackColor = True
        ' 
        ' RadioButton78
        ' 
        RadioButton78.AutoSize = True
        RadioButton78.Location = New Point(6, 122)
        RadioButton78.Name = "RadioButton78"
        RadioButton78.Size = New Size(70, 19)
        RadioButton78.TabIndex = 7
        RadioButton78.Text = "W/(m∙K)"
        RadioButton78.UseVisualStyleBackColor = True
        ' 
        ' RadioButton82
        ' 
        RadioButton82.AutoSize = True
        RadioButton82.Checked = True
        RadioButton82.Location = New Point(6, 22)
        RadioButton82.Name = "RadioButton82"
        RadioButton82.Size = New Size(90, 19)
        RadioButton82.TabIndex = 4
        RadioButton82.TabStop = True
        RadioButton82.Text = "BTU/(h∙ft∙°F)"
        RadioButton82.UseVisualStyleBackColor = True
        ' 
        ' RadioButton83
        ' 
        RadioButton83.AutoSize = True
        RadioButton83.Location = New Point(6, 72)
        RadioButton83.Name = "RadioButton83"
        RadioButton83.Size = New Size(94, 19)
        RadioButton83.TabIndex = 5
        RadioButton83.Text = "cal/(s∙cm∙°C)"
        RadioButton83.UseVisualStyleBackColor = True
        ' 
        ' RadioButton88
        ' 
        RadioButton88.AutoSize = True
        RadioButton88.Location = New Point(6, 47)
        RadioButton88.Name = "RadioButton88"
        RadioButton88.Size = New Size(107, 19)
        RadioButton88.TabIndex = 6
        RadioButton88.Text = "BTU∙in/(h∙ft²∙°F)"
        RadioButton88.UseVisualStyleBackColor = True
        ' 
        ' GroupBox16
        ' 
        GroupBox16.Controls.Add(RadioButton209)
        GroupBox16.Controls.Add(RadioButton89)
        GroupBox16.Controls.Add(RadioButton90)
        GroupBox16.Controls.Add(RadioButton95)
        GroupBox16.Controls.Add(RadioButton96)
        GroupBox16.Dock = DockStyle.Left
        GroupBox16.Location = New Point(0, 0)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New Size(225, 310)
        GroupBox16.TabIndex = 2
        GroupBox16.TabStop = False
        ' 
        ' RadioButton209
        ' 
        RadioButton209.AutoSize = True
        RadioButton209.Location = New Point(6, 97)
        RadioButton209.Name = "RadioButton209"
        RadioButton209.Size = New Size(96, 19)
        RadioButton209.TabIndex = 4
        RadioButton209.Text = "kcal/(h∙m∙°C)"
        RadioButton209.UseVisualStyleBackColor = True
        ' 
        ' RadioButton89
        ' 
        RadioButton89.AutoSize = True
        RadioButton89.Location = New Point(6, 122)
        RadioButton89.Name = "RadioButton89"
        RadioButton89.Size = New Size(70, 19)
        RadioButton89.TabIndex = 3
        RadioButton89.Text = "W/(m∙K)"
        RadioButton89.UseVisualStyleBackColor = True
        ' 
        ' RadioButton90
        ' 
        RadioButton90.AutoSize = True
        RadioButton90.Location = New Point(6, 47)
        RadioButton90.Name = "RadioButton90"
        RadioButton90.Size = New Size(107, 19)
        RadioButton90.TabIndex = 2
        RadioButton90.Text = "BTU∙in/(h∙ft²∙°F)"
        RadioButton90.UseVisualStyleBackColor = True
        ' 
        ' RadioButton95
        ' 
        RadioButton95.AutoSize = True
        RadioButton95.Location = New Point(6, 72)
        RadioButton95.Name = "RadioButton95"
        RadioButton95.Size = New Size(94, 19)
        RadioButton95.TabIndex = 1
        RadioButton95.Text = "cal/(s∙cm∙°C)"
        RadioButton95.UseVisualStyleBackColor = True
        ' 
        ' RadioButton96
        ' 
        RadioButton96.AutoSize = True
        RadioButton96.Checked = True
        RadioButton96.Location = New Point(6, 22)
        RadioButton96.Name = "RadioButton96"
        RadioButton96.Size = New Size(90, 19)
        RadioButton96.TabIndex = 0
        RadioButton96.TabStop = True
        RadioButton96.Text = "BTU/(h∙ft∙°F)"
        RadioButton96.UseVisualStyleBackColor = True
        ' 
        ' VolFlow
        ' 
        VolFlow.Controls.Add(GroupBox7)
        VolFlow.Controls.Add(GroupBox8)
        VolFlow.Location = New Point(4, 105)
        VolFlow.Name = "VolFlow"
        VolFlow.Size = New Size(456, 310)
        VolFlow.TabIndex = 5
        VolFlow.Text = "Vol. flow"
        VolFlow.UseVisualStyleBackColor = True
        ' 
        ' GroupBox7
        ' 
        GroupBox7.Controls.Add(RadioButton44)
        GroupBox7.Controls.Add(RadioButton45)
        GroupBox7.Controls.Add(RadioButton46)
        GroupBox7.Controls.Add(RadioButton47)
        GroupBox7.Controls.Add(RadioButton48)
        GroupBox7.Dock = DockStyle.Right
        GroupBox7.Location = New Point(231, 0)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New Size(225, 310)
        GroupBox7.TabIndex = 5
        GroupBox7.TabStop = False
        ' 
        ' RadioButton44
        ' 
        RadioButton44.AutoSize = True
        RadioButton44.Location = New Point(6, 122)
        RadioButton44.Name = "RadioButton44"
        RadioButton44.Size = New Size(64, 19)
        RadioButton44.TabIndex = 12
        RadioButton44.Text = "yard" & ChrW(&H206B) & "³/h"
        RadioButton44.UseVisualStyleBackColor = True
        ' 
        ' RadioButton45
        ' 
        RadioButton45.AutoSize = True
        RadioButton45.Location = New Point(6, 97)
        RadioButton45.Name = "RadioButton45"
        RadioButton45.Size = New Size(52, 19)
        RadioButton45.TabIndex = 11
        RadioButton45.Text = "m" & ChrW(&H206B) & "³/h"
        RadioButton45.UseVisualStyleBackColor = True
        ' 
        ' RadioButton46
        ' 
        RadioButton46.AutoSize = True
        RadioButton46.Location = New Point(6, 47)
        RadioButton46.Name = "RadioButton46"
        RadioButton46.Size = New Size(50, 19)
        RadioButton46.TabIndex = 10
        RadioButton46.Text = "gpm"
        RadioButton46.UseVisualStyleBackColor = True
        ' 
        ' RadioButton47
        ' 
        RadioButton47.AutoSize = True
        RadioButton47.Location = New Point(6, 72)
        RadioButton47.Name = "RadioButton47"
        RadioButton47.Size = New Size(76, 19)
        RadioButton47.TabIndex = 9
        RadioButton47.Text = "gpm (UK)"
        RadioButton47.UseVisualStyleBackColor = True
        ' 
        ' RadioButton48
        ' 
        RadioButton48.AutoSize = True
        RadioButton48.Checked = True
        RadioButton48.Location = New Point(6, 22)
        RadioButton48.Name = "RadioButton48"
        RadioButton48.Size = New Size(95, 19)
        RadioButton48.TabIndex = 8
        RadioButton48.TabStop = True
        RadioButton48.Text = "cfm (ft" & ChrW(&H206B) & "³/min)"
        RadioButton48.UseVisualStyleBackColor = True
        ' 
        ' GroupBox8
        ' 
        GroupBox8.Controls.Add(RadioButton52)
        GroupBox8.Controls.Add(RadioButton53)
        GroupBox8.Controls.Add(RadioButton54)
        GroupBox8.Controls.Add(RadioButton55)
        GroupBox8.Controls.Add(RadioButton56)
        GroupBox8.Dock = DockStyle.Left
        GroupBox8.Location = New Point(0, 0)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New Size(225, 310)
        GroupBox8.TabIndex = 4
        GroupBox8.TabStop = False
        ' 
        ' RadioButton52
        ' 
        RadioButton52.AutoSize = True
        RadioButton52.Location = New Point(6, 122)
        RadioButton52.Name = "RadioButton52"
        RadioButton52.Size = New Size(64, 19)
        RadioButton52.TabIndex = 4
        RadioButton52.Text = "yard" & ChrW(&H206B) & "³/h"
        RadioButton52.UseVisualStyleBackColor = True
        ' 
        ' RadioButton53
        ' 
        RadioButton53.AutoSize = True
        RadioButton53.Location = New Point(6, 97)
        RadioButton53.Name = "RadioButton53"
        RadioButton53.Size = New Size(52, 19)
        RadioButton53.TabIndex = 3
        RadioButton53.Text = "m" & ChrW(&H206B) & "³/h"
        RadioButton53.UseVisualStyleBackColor = True
        ' 
        ' RadioButton54
        ' 
        RadioButton54.AutoSize = True
        RadioButton54.Location = New Point(6, 47)
        RadioButton54.Name = "RadioButton54"
        RadioButton54.Size = New Size(50, 19)
        RadioButton54.TabIndex = 2
        RadioButton54.Text = "gpm"
        RadioButton54.UseVisualStyleBackColor = True
        ' 
        ' RadioButton55
        ' 
        RadioButton55.AutoSize = True
        RadioButton55.Location = New Point(6, 72)
        RadioButton55.Name = "RadioButton55"
        RadioButton55.Size = New Size(76, 19)
        RadioButton55.TabIndex = 1
        RadioButton55.Text = "gpm (UK)"
        RadioButton55.UseVisualStyleBackColor = True
        ' 
        ' RadioButton56
        ' 
        RadioButton56.AutoSize = True
        RadioButton56.Checked = True
        RadioButton56.Location = New Point(6, 22)
        RadioButton56.Name = "RadioButton56"
        RadioButton56.Size = New Size(95, 19)
        RadioButton56.TabIndex = 0
        RadioButton56.TabStop = True
        RadioButton56.Text = "cfm (ft" & ChrW(&H206B) & "³/min)"
        RadioButton56.UseVisualStyleBackColor = True
        ' 
        ' Volume
        ' 
        Volume.Controls.Add(GroupBox9)
        Volume.Controls.Add(GroupBox10)
        Volume.Location = New Point(4, 105)
        Volume.Name = "Volume"
        Volume.Size = New Size(456, 310)
        Volume.TabIndex = 9
        Volume.Text = "Volume"
        Volume.UseVisualStyleBackColor = True
        ' 
        ' GroupBox9
        ' 
        GroupBox9.Controls.Add(RadioButton66)
        GroupBox9.Controls.Add(RadioButton65)
        GroupBox9.Controls.Add(RadioButton64)
        GroupBox9.Controls.Add(RadioButton41)
        GroupBox9.Controls.Add(RadioButton42)
        GroupBox9.Controls.Add(RadioButton43)
        GroupBox9.Controls.Add(RadioButton49)
        GroupBox9.Controls.Add(RadioButton50)
        GroupBox9.Dock = DockStyle.Right
        GroupBox9.Location = New Point(231, 0)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New Size(225, 310)
        GroupBox9.TabIndex = 7
        GroupBox9.TabStop = False
        ' 
        ' RadioButton66
        ' 
        RadioButton66.AutoSize = True
        RadioButton66.Location = New Point(6, 197)
        RadioButton66.Name = "RadioButton66"
        RadioButton66.Size = New Size(52, 19)
        RadioButton66.TabIndex = 14
        RadioButton66.Text = "yard" & ChrW(&H206B) & "³"
        RadioButton66.UseVisualStyleBackColor = True
        ' 
        ' RadioButton65
        ' 
        RadioButton65.AutoSize = True
        RadioButton65.Location = New Point(6, 172)
        RadioButton65.Name = "RadioButton65"
        RadioButton65.Size = New Size(40, 19)
        RadioButton65.TabIndex = 13
        RadioButton65.Text = "m" & ChrW(&H206B) & "³"
        RadioButton65.UseVisualStyleBackColor = True
        ' 
        ' RadioButton64
        ' 
        RadioButton64.AutoSize = True
        RadioButton64.Location = New Point(6, 147)
        RadioButton64.Name = "RadioButton64"
        RadioButton64.Size = New Size(45, 19)
        RadioButton64.TabIndex = 8
        RadioButton64.Text = "liter"
        RadioButton64.UseVisualStyleBackColor = True
        ' 
        ' RadioButton41
        ' 
        RadioButton41.AutoSize = True
        RadioButton41.Location = New Point(6, 122)
        RadioButton41.Name = "RadioButton41"
        RadioButton41.Size = New Size(52, 19)
        RadioButton41.TabIndex = 12
        RadioButton41.Text = "inch" & ChrW(&H206B) & "³"
        RadioButton41.UseVisualStyleBackColor = True
        ' 
        ' RadioButton42
        ' 
        RadioButton42.AutoSize = True
        RadioButton42.Location = New Point(6, 97)
        RadioButton42.Name = "RadioButton42"
        RadioButton42.Size = New Size(84, 19)
        RadioButton42.TabIndex = 11
        RadioButton42.Text = "gallon (UK)"
        RadioButton42.UseVisualStyleBackColor = True
        ' 
        ' RadioButton43
        ' 
        RadioButton43.AutoSize = True
        RadioButton43.Location = New Point(6, 47)
        RadioButton43.Name = "RadioButton43"
        RadioButton43.Size = New Size(51, 19)
        RadioButton43.TabIndex = 10
        RadioButton43.Text = "foot" & ChrW(&H206B) & "³"
        RadioButton43.UseVisualStyleBackColor = True
        ' 
        ' RadioButton49
        ' 
        RadioButton49.AutoSize = True
        RadioButton49.Location = New Point(6, 72)
        RadioButton49.Name = "RadioButton49"
        RadioButton49.Size = New Size(58, 19)
        RadioButton49.TabIndex = 9
        RadioButton49.Text = "gallon"
        RadioButton49.UseVisualStyleBackColor = True
        ' 
        ' RadioButton50
        ' 
        RadioButton50.AutoSize = True
        RadioButton50.Checked = True
        RadioButton50.Location = New Point(6, 22)
        RadioButton50.Name = "RadioButton50"
        RadioButton50.Size = New Size(42, 19)
        RadioButton50.TabIndex = 8
        RadioButton50.TabStop = True
        RadioButton50.Text = "bbl"
        RadioButton50.UseVisualStyleBackColor = True
        ' 
        ' GroupBox10
        ' 
        GroupBox10.Controls.Add(RadioButton63)
        GroupBox10.Controls.Add(RadioButton62)
        GroupBox10.Controls.Add(RadioButton61)
        GroupBox10.Controls.Add(RadioButton51)
        GroupBox10.Controls.Add(RadioButton57)
        GroupBox10.Controls.Add(RadioButton58)
        GroupBox10.Controls.Add(RadioButton59)
        GroupBox10.Controls.Add(RadioButton60)
        GroupBox10.Dock = DockStyle.Left
        GroupBox10.Location = New Point(0, 0)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New Size(225, 310)
        GroupBox10.TabIndex = 6
        GroupBox10.TabStop = False
        ' 
        ' RadioButton63
        ' 
        RadioButton63.AutoSize = True
        RadioButton63.Location = New Point(6, 197)
        RadioButton63.Name = "RadioButton63"
        RadioButton63.Size = New Size(52, 19)
        RadioButton63.TabIndex = 7
        RadioButton63.Text = "yard" & ChrW(&H206B) & "³"
        RadioButton63.UseVisualStyleBackColor = True
        ' 
        ' RadioButton62
        ' 
        RadioButton62.AutoSize = True
        RadioButton62.Location = New Point(6, 172)
        RadioButton62.Name = "RadioButton62"
        RadioButton62.Size = New Size(40, 19)
        RadioButton62.TabIndex = 6
        RadioButton62.Text = "m" & ChrW(&H206B) & "³"
        RadioButton62.UseVisualStyleBackColor = True
        ' 
        ' RadioButton61
        ' 
        RadioButton61.AutoSize = True
        RadioButton61.Location = New Point(6, 147)
        RadioButton61.Name = "RadioButton61"
        RadioButton61.Size = New Size(45, 19)
        RadioButton61.TabIndex = 5
        RadioButton61.Text = "liter"
        RadioButton61.UseVisualStyleBackColor = True
        ' 
        ' RadioButton51
        ' 
        RadioButton51.AutoSize = True
        RadioButton51.Location = New Point(6, 122)
        RadioButton51.Name = "RadioButton51"
        RadioButton51.Size = New Size(52, 19)
        RadioButton51.TabIndex = 4
        RadioButton51.Text = "inch" & ChrW(&H206B) & "³"
        RadioButton51.UseVisualStyleBackColor = True
        ' 
        ' RadioButton57
        ' 
        RadioButton57.AutoSize = True
        RadioButton57.Location = New Point(6, 97)
        RadioButton57.Name = "RadioButton57"
        RadioButton57.Size = New Size(84, 19)
        RadioButton57.TabIndex = 3
        RadioButton57.Text = "gallon (UK)"
        RadioButton57.UseVisualStyleBackColor = True
        ' 
        ' RadioButton58
        ' 
        RadioButton58.AutoSize = True
        RadioButton58.Location = New Point(6, 47)
        RadioButton58.Name = "RadioButton58"
        RadioButton58.Size = New Size(51, 19)
        RadioButton58.TabIndex = 2
        RadioButton58.Text = "foot" & ChrW(&H206B) & "³"
        RadioButton58.UseVisualStyleBackColor = True
        ' 
        ' RadioButton59
        ' 
        RadioButton59.AutoSize = True
        RadioButton59.Location = New Point(6, 72)
        RadioButton59.Name = "RadioButton59"
        RadioButton59.Size = New Size(58, 19)
        RadioButton59.TabIndex = 1
        RadioButton59.Text = "gallon"
        RadioButton59.UseVisualStyleBackColor = True
        ' 
        ' RadioButton60
        ' 
        RadioButton60.AutoSize = True
        RadioButton60.Checked = True
        RadioButton60.Location = New Point(6, 22)
        RadioButton60.Name = "RadioButton60"
        RadioButton60.Size = New Size(42, 19)
        RadioButton60.TabIndex = 0
        RadioButton60.TabStop = True
        RadioButton60.Text = "bbl"
        RadioButton60.UseVisualStyleBackColor = True
        ' 
        ' NumericUpDownFROM
        ' 
        NumericUpDownFROM.DecimalPlaces = 12
        NumericUpDownFROM.Location = New Point(16, 467)
        NumericUpDownFROM.Maximum = New Decimal(New Integer() {1241513984, 370409800, 542101, 0})
        NumericUpDownFROM.Minimum = New Decimal(New Integer() {1241513984, 370409800, 542101, Integer.MinValue})
        NumericUpDownFROM.Name = "NumericUpDownFROM"
        NumericUpDownFROM.Size = New Size(190, 23)
        NumericUpDownFROM.TabIndex = 11
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(482, 496)
        Controls.Add(NumericUpDownFROM)
        Controls.Add(TabControl1)
        Controls.Add(NumericUpDownTO)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(MenuStrip1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Icon = DirectCast(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        MainMenuStrip = MenuStrip1
        Margin = New Padding(3, 2, 3, 2)
        MaximizeBox = False
        Name = "Form1"
        Text = "UnitConverter 1.04 by Alex Example"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(NumericUpDownTO, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        Angle.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Area.ResumeLayout(False)
        GroupBox37.ResumeLayout(False)
        GroupBox37.PerformLayout()
        GroupBox38.ResumeLayout(False)
        GroupBox38.PerformLayout()
        CinViscosity.ResumeLayout(False)
        GroupBox13.ResumeLayout(False)
        GroupBox13.PerformLayout()
        GroupBox14.ResumeLayout(False)
        GroupBox14.PerformLayout()
        Density.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        DynViscosity.ResumeLayout(False)
        GroupBox11.ResumeLayout(False)
        GroupBox11.PerformLayout()
        GroupBox12.ResumeLayout(False)
        GroupBox12.PerformLayout()
        Energy.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        Force.ResumeLayout(False)
        GroupBox32.ResumeLayout(False)
        GroupBox32.PerformLayout()
        GroupBox31.ResumeLayout(False)
        GroupBox31.PerformLayout()
        HeatTransferCoeff.ResumeLayout(False)
        GroupBox19.ResumeLayout(False)
        GroupBox19.PerformLayout()
        GroupBox20.ResumeLayout(False)
        GroupBox20.PerformLayout()
        Lenght.ResumeLayout(False)
        GroupBox21.ResumeLayout(False)
        GroupBox21.PerformLayout()
        GroupBox22.ResumeLayout(False)
        GroupBox22.PerformLayout()
        Mass.ResumeLayout(False)
        GroupBox24.ResumeLayout(False)
        GroupBox24.PerformLayout()
        GroupBox23.ResumeLayout(False)
        GroupBox23.PerformLayout()
        Power.ResumeLayout(False)
        GroupBox26.ResumeLayout(False)
        GroupBox26.PerformLayout()
        GroupBox25.ResumeLayout(False)
        GroupBox25.PerformLayout()
        Pressure.ResumeLayout(False)
        GroupBox28.ResumeLayout(False)
        GroupBox28.PerformLayout()
        GroupBox27.ResumeLayout(False)
        GroupBox27.PerformLayout()
        SpecificHeat.ResumeLayout(False)
        GroupBox30.ResumeLayout(False)
        GroupBox30.PerformLayout()
        GroupBox29.ResumeLayout(False)
        GroupBox29.PerformLayout()
        Speed.ResumeLayout(False)
        GroupBox34.ResumeLayout(False)
        GroupBox34.PerformLayout()
        GroupBox33.ResumeLayout(False)
        GroupBox33.PerformLayout()
        SurfaceTension.ResumeLayout(False)
        GroupBox17.ResumeLayout(False)
        GroupBox17.PerformLayout()
        GroupBox18.ResumeLayout(False)
        GroupBox18.PerformLayout()
        Temperature.ResumeLayout(False)
        GroupBox36.ResumeLayout(False)
        GroupBox36.PerformLayout()
        GroupBox35.ResumeLayout(False)
        GroupBox35.PerformLayout()
        ThConduct.ResumeLayout(False)
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        GroupBox16.ResumeLayout(False)
        GroupBox16.PerformLayout()
        VolFlow.ResumeLayout(False)
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        Volume.ResumeLayout(False)
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        CType(NumericUpDownFROM, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
