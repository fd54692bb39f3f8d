Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Converts NumericUpDownFROM.Value from the checked source scale to the checked target scale.
    ''' d starts at Decimal's default of 0, so 0 comes back when another tab is selected or no pair
    ''' is checked, and a genuine result of 0 looks the same.
    ''' </summary>
    Public Function temperatureFROM() As Decimal
        ' d is the only output slot, and it is written by sixteen separate blocks. Read from the
        ' formulas, RadioButton204, RadioButton203, RadioButton202 and RadioButton201 pick
        ' Celsius, Fahrenheit, Kelvin and Rankine as the source scale. RadioButton207,
        ' RadioButton208, RadioButton206 and RadioButton205 pick the same four as the target
        ' scale. Each block tests one source button with one target button.
        Dim d As Decimal
        ' Tabs are matched by Name, so this relies on no other page sharing the Temperature page's
        ' name.
        If TabControl1.SelectedTab.Name = Temperature.Name Then
            ' "= True" binds tighter than And, so it applies only to the right operand, but the
            ' test still means both buttons are checked. And does not short-circuit, so both
            ' Checked values are always read. The blocks are separate Ifs, not ElseIf, so if two
            ' pairs were ever true at once the later block would decide d.
            If RadioButton204.Checked And RadioButton207.Checked = True Then 'from temperature to target temperature
                ' Same scale on both sides, so the value passes through unchanged.
                d = NumericUpDownFROM.Value
            End If
            ' Celsius to Fahrenheit. -40 is the point where both scales agree: (-40 * 9) / 5 + 32
            ' = -72 + 32 = -40.
            If RadioButton204.Checked And RadioButton208.Checked = True Then
                ' Stays entirely in Decimal, so 37 gives exactly 98.6.
                d = ((NumericUpDownFROM.Value * 9) / 5) + 32
            End If
            ' Celsius to Kelvin is a pure offset with no scale factor, because both scales use the
            ' same degree size. -273.15 gives 0.
            If RadioButton204.Checked And RadioButton206.Checked = True Then
                ' 273.15 is a Double, so the addition runs in Double and the result is converted
                ' back to Decimal. Binary rounding can show in the last digits, which the
                ' Decimal-only lines do not have. Example: 25 gives 298.15.
                d = NumericUpDownFROM.Value + 273.15
            End If
            ' Celsius to Rankine. The value is first scaled by 1.8 to Rankine-sized degrees, then
            ' shifted by 491.67, which is the Rankine reading of 0 degrees Celsius. Both constants
            ' are Double, so the whole expression runs in Double.
            If RadioButton204.Checked And RadioButton205.Checked = True Then
                ' 0 gives 491.67 and 100 gives 671.67.
                d = NumericUpDownFROM.Value * 1.8 + 491.67
            End If
            ' Fahrenheit to Celsius. This undoes the Celsius-to-Fahrenheit block, but it divides
            ' by the Double 1.8 instead of using 9/5 in Decimal. A round trip through the two
            ' blocks therefore need not give back exactly the starting value.
            If RadioButton203.Checked And RadioButton207.Checked = True Then
                ' The subtraction happens in Decimal, and only the division by the Double 1.8 runs
                ' in Double. 212 gives 180 / 1.8 = 100.
                d = (NumericUpDownFROM.Value - 32) / 1.8
            End If
            ' Fahrenheit on both sides. This is one of the four identity pairs, along with the
            ' Celsius pair at the top and the Kelvin and Rankine pairs further down.
            If RadioButton203.Checked And RadioButton208.Checked = True Then
                d = NumericUpDownFROM.Value
            End If
            ' Fahrenheit to Kelvin goes through Rankine. Adding 459.67 gives the Rankine value,
            ' and dividing by 1.8 turns it into Kelvin. -459.67 gives 0.
            If RadioButton203.Checked And RadioButton206.Checked = True Then
                ' 32 gives 491.67 / 1.8 = 273.15.
                d = (NumericUpDownFROM.Value + 459.67) / 1.8
            End If
            ' Fahrenheit to Rankine is an offset only, since both scales use the same degree size.
            ' -459.67 gives 0.
            If RadioButton203.Checked And RadioButton205.Checked = True Then
                ' 32 gives 491.67.
                d = NumericUpDownFROM.Value + 459.67
            End If
            ' Kelvin to Celsius, the offset-only inverse of the Celsius-to-Kelvin block. 0 gives
            ' -273.15.
            If RadioButton202.Checked And RadioButton207.Checked = True Then
                ' 300 gives 26.85.
                d = NumericUpDownFROM.Value - 273.15
            End If
            ' Kelvin to Fahrenheit also goes through Rankine. V * 9 / 5 is the Rankine value, and
            ' subtracting 459.67 moves it onto the Fahrenheit scale. 0 gives -459.67.
            If RadioButton202.Checked And RadioButton208.Checked = True Then
                ' The multiplication by 9/5 stays in Decimal, and only the subtraction runs in
                ' Double. 300 gives 540 - 459.67 = 80.33.
                d = ((NumericUpDownFROM.Value * 9) / 5) - 459.67
            End If
            ' Kelvin on both sides, so no arithmetic is done.
            If RadioButton202.Checked And RadioButton206.Checked = True Then
                d = NumericUpDownFROM.Value
            End If
            ' Kelvin to Rankine is a scale with no offset, because both scales start at absolute
            ' zero. 0 gives 0, and 273.15 gives 491.67.
            If RadioButton202.Checked And RadioButton205.Checked = True Then
                ' 300 gives 540.
                d = NumericUpDownFROM.Value * 1.8
            End If
            ' Rankine to Celsius. The value is first shifted down by the Rankine reading of 0
            ' degrees Celsius, then divided by the 1.8 scale. 491.67 gives 0.
            If RadioButton201.Checked And RadioButton207.Checked = True Then
                ' 671.67 gives 180 / 1.8 = 100.
                d = (NumericUpDownFROM.Value - 491.67) / 1.8
            End If
            ' Rankine to Fahrenheit is the offset-only inverse of the Fahrenheit-to-Rankine block.
            ' 0 gives -459.67.
            If RadioButton201.Checked And RadioButton208.Checked = True Then
                ' 671.67 gives 212.
                d = NumericUpDownFROM.Value - 459.67
            End If
            ' Rankine to Kelvin divides by the Double 1.8. The Decimal input is widened to Double,
            ' and the quotient is converted back to Decimal when it is assigned to d.
            If RadioButton201.Checked And RadioButton206.Checked = True Then
                ' 540 gives 300.
                d = NumericUpDownFROM.Value / 1.8
            End If
            ' Rankine on both sides, the last of the four identity pairs.
            If RadioButton201.Checked And RadioButton205.Checked = True Then
                d = NumericUpDownFROM.Value
            End If
        End If
        ' d is returned at full precision. Nothing in this method rounds it to ndecimalplaces or
        ' to either control's DecimalPlaces.
        Return d
    End Function
    ''' <summary>
    ''' Inverse of temperatureFROM. It takes NumericUpDownTO.Value in the target scale and returns
    ''' it in the source scale, using the same buttons. Unlike temperatureFROM it does not check the
    ''' selected tab, so it answers from the temperature buttons whichever tab is shown. It returns
    ''' 0 when no pair is checked.
    ''' </summary>
    Public Function temperatureTO() As Decimal
        ' Every formula below reads NumericUpDownTO and never NumericUpDownFROM. The result
        ' therefore depends only on the target box and on which pair is checked.
        Dim d As Decimal
        ' The sixteen blocks test the same button pairs in the same order as temperatureFROM, so
        ' the two functions can be checked against each other block by block.
        If RadioButton204.Checked And RadioButton207.Checked = True Then
            d = NumericUpDownTO.Value
        End If
        ' This block undoes the Celsius-to-Fahrenheit block of temperatureFROM. 98.6 gives 66.6 /
        ' 1.8, which is 37 up to Double rounding.
        If RadioButton204.Checked And RadioButton208.Checked = True Then
            ' Target Fahrenheit back to source Celsius: 212 gives 100.
            d = (NumericUpDownTO.Value - 32) / 1.8
        End If
        ' This undoes the 273.15 that temperatureFROM adds for this pair. 0 gives -273.15.
        If RadioButton204.Checked And RadioButton206.Checked = True Then
            ' 298.15 gives 25.
            d = NumericUpDownTO.Value - 273.15
        End If
        ' Target Rankine back to source Celsius, the inverse of V * 1.8 + 491.67. 671.67 gives 180
        ' / 1.8 = 100.
        If RadioButton204.Checked And RadioButton205.Checked = True Then
            ' 491.67 gives 0.
            d = (NumericUpDownTO.Value - 491.67) / 1.8
        End If
        ' Target Celsius back to source Fahrenheit. -40 gives -72 + 32 = -40, the same fixed point
        ' as in temperatureFROM.
        If RadioButton203.Checked And RadioButton207.Checked = True Then
            ' All Decimal, so 100 gives exactly 212.
            d = (NumericUpDownTO.Value * 9 / 5) + 32
        End If
        ' Fahrenheit on both sides, so no arithmetic is done.
        If RadioButton203.Checked And RadioButton208.Checked = True Then
            d = NumericUpDownTO.Value
        End If
        ' Target Kelvin back to source Fahrenheit. V * 9 / 5 runs in Decimal, and only the
        ' subtraction of 459.67 runs in Double. 0 gives -459.67.
        If RadioButton203.Checked And RadioButton206.Checked = True Then
            ' 300 gives 540 - 459.67 = 80.33.
            d = (NumericUpDownTO.Value * 9 / 5) - 459.67
        End If
        ' Target Rankine back to source Fahrenheit, a pure offset. 0 gives -459.67.
        If RadioButton203.Checked And RadioButton205.Checked = True Then
            ' 491.67 gives 32.
            d = NumericUpDownTO.Value - 459.67
        End If
        ' Target Celsius back to source Kelvin. -273.15 gives 0.
        If RadioButton202.Checked And RadioButton207.Checked = True Then
            ' 26.85 gives 300.
            d = NumericUpDownTO.Value + 273.15
        End If
        ' Target Fahrenheit back to source Kelvin, going through Rankine. -459.67 gives 0 / 1.8 =
        ' 0.
        If RadioButton202.Checked And RadioButton208.Checked = True Then
            ' 32 gives 491.67 / 1.8 = 273.15.
            d = (NumericUpDownTO.Value + 459.67) / 1.8
        End If
        ' Kelvin on both sides, so no arithmetic is done.
        If RadioButton202.Checked And RadioButton206.Checked = True Then
            d = NumericUpDownTO.Value
        End If
        ' Target Rankine back to source Kelvin, dividing by the Double 1.8. 0 gives 0.
        If RadioButton202.Checked And RadioButton205.Checked = True Then
            ' 540 gives 300.
            d = NumericUpDownTO.Value / 1.8
        End If
        ' Target Celsius back to source Rankine. -273.15 gives -491.67 + 491.67 = 0, which is
        ' absolute zero on both scales.
        If RadioButton201.Checked And RadioButton207.Checked = True Then
            ' 100 gives 180 + 491.67 = 671.67.
            d = (NumericUpDownTO.Value * 1.8) + 491.67
        End If
        ' Target Fahrenheit back to source Rankine. -459.67 gives 0.
        If RadioButton201.Checked And RadioButton208.Checked = True Then
            ' 212 gives 671.67.
            d = NumericUpDownTO.Value + 459.67
        End If
        ' Target Kelvin back to source Rankine, a pure scale. 273.15 gives 491.67.
        If RadioButton201.Checked And RadioButton206.Checked = True Then
            ' 300 gives 540.
            d = NumericUpDownTO.Value * 1.8
        End If
        ' Rankine on both sides. A new scale would need a button on each side, plus a block for
        ' every new pair both here and in temperatureFROM. The two functions must keep the same
        ' pairs so that each stays the inverse of the other.
        If RadioButton201.Checked And RadioButton205.Checked = True Then
            d = NumericUpDownTO.Value
        End If
        ' As in temperatureFROM, nothing here rounds the value before it is returned.
        Return d
    End Function
    ''' <summary>
    ''' CheckedChanged fires when a button loses its check as well as when it gains one, so a switch
    ''' within a group runs this for both buttons. TO is set from FROM first, then FROM is
    ''' recomputed from the new TO. FROM therefore ends up as TO / constant(), which need not equal
    ''' the typed value exactly when the product or quotient is not exact. The order matters:
    ''' swapping the lines would derive FROM from the old TO. bounded() keeps TO inside its Minimum
    ''' to Maximum, and the division relies on constant() not returning zero.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        ' The product is wrapped in a lambda. NumericUpDownFROM.Value * constant() is therefore
        ' computed only if and when bounded invokes it, and it reads the controls and constant()
        ' at that moment. CheckedChanged is raised after Checked has changed, so constant()
        ' already sees the new state of this button.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' This quotient does not go through bounded. Assigning it throws
        ' ArgumentOutOfRangeException if it falls outside NumericUpDownFROM's Minimum to Maximum.
        ' Neither line catches exceptions, so they leave the event handler.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    ''' <summary>
    ''' Same two steps as RadioButton12_CheckedChanged. The notes there apply to every handler of
    ''' this shape in this file.
    ''' </summary>
    Private Sub RadioButton20_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton20.CheckedChanged
        ' Setting Value raises ValueChanged only when the number actually changes. Any handler on
        ' NumericUpDownTO's ValueChanged therefore runs before the next line recomputes FROM.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' With TO at 2000 after the first line and constant() returning 1000, this line sets FROM
        ' to 2000 / 1000 = 2.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        ' Every handler from here to the end of the class has this same two-line body. A change to
        ' how a unit switch converts the values must be made in each one, and in any handler added
        ' for a new button.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton11.CheckedChanged
        ' sender and e are ignored. The handler does the same work whichever button raised it, and
        ' whether that button has just been checked or unchecked.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        ' When the unit changes within a group, the button losing its check and the button gaining
        ' it each run these two lines. Both runs write TO, so the value left in TO comes from
        ' whichever run is raised last.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton17_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton17.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Worked number: with TO at 250 and constant() returning 100, FROM becomes 2.5. Decimal
        ' represents that exactly.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton18_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton18.CheckedChanged
        ' Whatever value bounded settles on for TO, the next line brings FROM into line with it.
        ' FROM can therefore change even though the user only switched a unit.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton19_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton19.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' constant() is called here again instead of reusing the value from the line above. Each
        ' run evaluates it once here, and once more if bounded invokes the lambda.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton24_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton24.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Worked number: with TO at 3 and constant() returning 0.001, FROM becomes 3000.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Decimal division keeps at most 28 or 29 significant digits. With TO at 10 and constant()
        ' returning 3, FROM is stored as 3.3333333333333333333333333333, and the control shows it
        ' formatted to its DecimalPlaces.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton22_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton22.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' CheckedChanged is raised only when Checked actually changes. Clicking the button that is
        ' already checked does not run this handler.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton23_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton23.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Setting Checked from code raises CheckedChanged just as a click does. Any code that
        ' selects a unit button therefore also runs these two assignments.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton21_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton21.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton15_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' The target control itself is passed to bounded along with the current FROM value. The
        ' range that TO has to fit therefore comes from NumericUpDownTO, not from
        ' NumericUpDownFROM.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton14_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton14.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' Show opens About modelessly, so Form1 stays usable while it is open.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub RadioButton32_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton32.CheckedChanged
        ' Same two steps. The product is computed inside bounded, so an exception thrown while
        ' multiplying surfaces from the first line before TO is assigned, and in that case FROM is
        ' left unchanged as well.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton25_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton25.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton30_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton30.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton31_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton31.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton29_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton29.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton28_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton28.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton27_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton27.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton26_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton26.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton40_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton40.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton33_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton33.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Worked number: with TO at 0 and a nonzero constant(), FROM becomes 0. A zero value
        ' passes through both lines unchanged.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton38_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton38.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton39_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton39.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton37_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton37.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton36_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton36.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton35_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton35.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton34_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton34.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    ''' <summary>
    ''' End stops the process at once. FormClosing and FormClosed are not raised and Finally blocks
    ''' do not run, so cleanup placed there is skipped on this path.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' The current ndecimalplaces is copied into the settings window before it is shown, so the
    ''' window opens with the value in use. Assigning NumericUpDown1.Value throws
    ''' ArgumentOutOfRangeException if ndecimalplaces is outside that control's range. Show is
    ''' modeless, so this method returns before the user changes anything.
    ''' </summary>
    Private Sub ConfigToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfigToolStripMenuItem.Click
        Config.NumericUpDown1.Value = ndecimalplaces
        Config.Show()
    End Sub

    Private Sub RadioButton56_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton56.CheckedChanged
        ' FROM is written last. After this handler returns, FROM equals TO / constant() as
        ' computed here, not the value FROM held before the switch.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton49_CheckedChanged(sender As Object, e As EventArgs)
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton54_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton54.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton55_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton55.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton53_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton53.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton52_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton52.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton48_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton48.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton41_CheckedChanged(sender As Object, e As EventArgs)
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton46_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton46.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton47_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton47.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton45_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton45.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Worked number: with TO at 45 and constant() returning 0.5, FROM becomes 90.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton44_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton44.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton60_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton60.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton58_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton58.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton59_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton59.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton57_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton57.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton51_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton51.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton61_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton61.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton62_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton62.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton63_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton63.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton50_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton50.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Same body as the handlers above. The notes on RadioButton12_CheckedChanged about
        ' ordering and the zero divisor hold here unchanged.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton43_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton43.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton49_CheckedChanged_1(sender As Object, e As EventArgs) Handles RadioButton49.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton42_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton42.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton41_CheckedChanged_1(sender As Object, e As EventArgs) Handles RadioButton41.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton64_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton64.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton65_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton65.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton66_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton66.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton74_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton74.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton72_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton72.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton73_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton73.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Worked number: with TO at -12 and constant() returning 4, FROM becomes -3. The sign
        ' carries through the division as it does through the multiplication.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton71_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton71.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton75_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton75.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton76_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton76.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton77_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton77.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton68_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton68.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton70_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton70.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton69_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton69.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton67_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton67.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton79_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton79.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton80_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton80.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Worked number: with TO at 7 and constant() returning 2, FROM becomes 3.5.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton81_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton81.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton94_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton94.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton92_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton92.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton93_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton93.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton91_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton91.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton85_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton85.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton87_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton87.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton86_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton86.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton84_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton84.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton96_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton96.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Any ValueChanged handler on NumericUpDownFROM runs during this assignment whenever the
        ' quotient differs from the current value.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton90_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton90.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton95_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton95.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton89_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton89.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton82_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton82.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton88_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton88.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Last handler of this shape. A button added later would need a handler with the same two
        ' lines in the same order, TO first and then FROM.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
End Class
