''' <summary>
''' Drives Form1 through the default instances that the program itself uses (My.Forms), shown as
''' the program shows it, so its Load handler runs.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Forms As Global.UnitConverter.My.MyProject.MyForms = Global.UnitConverter.My.MyProject.Forms
    Private ReadOnly Form As Form1

    Public Sub New()
        ' Each test starts with ndecimalplaces at 0 before Show, so the 12 checked later can only
        ' come from Form1's Load handler.
        ndecimalplaces = 0
        Form = Forms.Form1
        Form.Show()
    End Sub

    ''' <summary>
    ''' Clearing the My.Forms default instances makes the next test's constructor get a new Form1,
    ''' Config and About. Otherwise radio choices, values and open dialogs would carry over from an
    ''' earlier test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.About = Nothing
        Forms.Config = Nothing
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub AngleConvertsFromToAndBackAndRecomputesOnAnotherUnit()
        Form.TabControl1.SelectedTab = Form.Angle
        Form.RadioButton1.Checked = True 'degree
        Form.RadioButton6.Checked = True 'minute
        Form.NumericUpDownFROM.Value = 2
        ' 2 degrees × 60 = 120 minutes. Setting the TO box then drives the reverse conversion into
        ' FROM, so 60 minutes gives 1 degree.
        Assert.Equal(120D, Form.NumericUpDownTO.Value)
        Form.NumericUpDownTO.Value = 60
        Assert.Equal(1D, Form.NumericUpDownFROM.Value)
        Form.RadioButton5.Checked = True 'second
        ' Choosing another TO unit recomputes from the current FROM value: 1 degree is 3600
        ' seconds.
        Assert.Equal(3600D, Form.NumericUpDownTO.Value)
    End Sub

    <Fact>
    Public Sub TemperatureConvertsCelsiusToFahrenheitThenKelvinAndBack()
        Form.TabControl1.SelectedTab = Form.Temperature
        Form.RadioButton204.Checked = True 'from Celsius
        Form.RadioButton208.Checked = True 'to Fahrenheit
        Form.NumericUpDownFROM.Value = 37
        ' 37 × 9/5 + 32 = 98.6 °F. Switching the TO unit to Kelvin gives 37 + 273.15 = 310.15.
        Assert.Equal(98.6D, Form.NumericUpDownTO.Value)
        Form.RadioButton206.Checked = True 'to Kelvin
        Assert.Equal(310.15D, Form.NumericUpDownTO.Value)
        Form.NumericUpDownTO.Value = 273.15D
        ' Typing into TO converts back, so 273.15 K gives 0 °C in FROM.
        Assert.Equal(0D, Form.NumericUpDownFROM.Value)
    End Sub

    <Fact>
    Public Sub LoadSetsTwelveDecimalPlacesThatConfigOpensWith()
        Assert.Equal(12, ndecimalplaces)
        Form.ConfigToolStripMenuItem.PerformClick()
        Assert.True(Forms.Config.Visible)
        ' Config is expected to open showing the shared value that Load set.
        Assert.Equal(12D, Forms.Config.NumericUpDown1.Value)
    End Sub

    <Fact>
    Public Sub ConfigOkSetsDecimalPlacesOfBothBoxes()
        Form.ConfigToolStripMenuItem.PerformClick()
        Forms.Config.NumericUpDown1.Value = 3
        ' OK copies 3 into ndecimalplaces and into both boxes' DecimalPlaces, then closes Config.
        Forms.Config.Button1.PerformClick()
        Assert.Equal(3, ndecimalplaces)
        Assert.Equal(3, Form.NumericUpDownFROM.DecimalPlaces)
        Assert.Equal(3, Form.NumericUpDownTO.DecimalPlaces)
    End Sub

    <Fact>
    Public Sub AboutOpensWithTheAuthorLine()
        Form.AboutToolStripMenuItem.PerformClick()
        Assert.True(Forms.About.Visible)
        Assert.Equal(autore, Forms.About.Label1.Text)
    End Sub

    <Fact>
    Public Sub SpeedRecomputesBetweenMphAndMetresPerSecond()
        Form.TabControl1.SelectedTab = Form.Speed
        Form.RadioButton194.Checked = True 'from ft/s
        Form.NumericUpDownFROM.Value = 10
        Form.RadioButton200.Checked = True 'to mph
        ' 10 ft/s is 3.048 m/s (10 × 0.3048), and 3.048 / 0.44704 = 6.818181… mph.
        Assert.Equal(6.81818181818182D, Form.NumericUpDownTO.Value)
        Form.RadioButton195.Checked = True 'to m/s
        Assert.Equal(3.048D, Form.NumericUpDownTO.Value)
    End Sub

    <Fact>
    Public Sub PressureInchH2OToKgPerSquareCentimetre()
        Form.TabControl1.SelectedTab = Form.Pressure
        Form.RadioButton160.Checked = True 'from inchH2O
        Form.RadioButton167.Checked = True 'to kg/cm²
        Form.NumericUpDownFROM.Value = 1
        Assert.Equal(0.00253746182437428D, Form.NumericUpDownTO.Value)
    End Sub

    <Fact>
    Public Sub DensityKgPerCubicMetreToTonPerYard()
        Form.TabControl1.SelectedTab = Form.Density
        Form.RadioButton10.Checked = True 'from kg/m³
        Form.RadioButton14.Checked = True 'to ton/yard
        Form.NumericUpDownFROM.Value = 1000
        Assert.Equal(1.441768762D, Form.NumericUpDownTO.Value)
    End Sub

    ''' <summary>
    ''' Results too large for the TO box are clamped to its Maximum instead of raising an error.
    ''' That holds even when the converted number exceeds Decimal's range. A too-small reverse
    ''' result likewise clamps FROM to its Minimum.
    ''' </summary>
    <Fact>
    Public Sub EnergyResultPastTheOtherBoxStopsAtItsMaximum()
        Form.TabControl1.SelectedTab = Form.Energy
        Form.RadioButton26.Checked = True 'from therm
        Form.RadioButton34.Checked = True 'to therm
        Form.NumericUpDownFROM.Value = 100000
        Form.RadioButton35.Checked = True 'to MeV
        Assert.Equal(Form.NumericUpDownTO.Maximum, Form.NumericUpDownTO.Value)
        Form.NumericUpDownFROM.Value = 1000000000 'past Decimal's range once converted
        Assert.Equal(Form.NumericUpDownTO.Maximum, Form.NumericUpDownTO.Value)
        Form.RadioButton27.Checked = True 'from MeV
        Form.RadioButton34.Checked = True 'to therm
        Form.NumericUpDownTO.Value = -100000
        Assert.Equal(Form.NumericUpDownFROM.Minimum, Form.NumericUpDownFROM.Value)
    End Sub
End Class
