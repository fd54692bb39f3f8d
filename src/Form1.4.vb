Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged is raised when a radio button becomes checked and again when it becomes
    ''' unchecked. Moving the selection from one option to another therefore runs a handler for each
    ''' of the two buttons. Each run recomputes both boxes from the state current at that moment.
    ''' </summary>
    Private Sub RadioButton83_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton83.CheckedChanged
        ' constant() is called again on the next line as a divisor, so it has to return a nonzero
        ' value for both lines to complete.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' This line reads NumericUpDownTO after the line above has set it, so FROM is rebuilt from
        ' the freshly scaled result. With FROM at 2 and constant() returning 1000, TO becomes 2000
        ' and FROM becomes 2000 / 1000 = 2 again. FROM ends at its typed value only while
        ' constant() returns the same result on both calls. Swapping the two lines would instead
        ' derive FROM from whatever TO held before.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' The body is the same as the handler above, and every ratio option shares it. The chosen
    ''' unit reaches the arithmetic only through constant(), since nothing from sender or e is
    ''' passed on.
    ''' </summary>
    Private Sub RadioButton78_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton78.CheckedChanged
        ' The lambda is only a delegate at this point. NumericUpDownFROM.Value and constant()
        ' inside it are read when bounded() invokes it, and they are read again each time
        ' bounded() invokes it.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' The quotient is assigned without bounded(), so it must already lie between
        ' NumericUpDownFROM's Minimum and Maximum. Otherwise the setter throws
        ' ArgumentOutOfRangeException, and TO has already been changed by the line above.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' Setting Value raises ValueChanged whenever the new value differs from the old one. Any
    ''' ValueChanged handler on these two controls therefore runs in the middle of this method, once
    ''' after each assignment.
    ''' </summary>
    Private Sub RadioButton112_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton112.CheckedChanged
        ' NumericUpDownFROM.Value is read twice on this line. The second argument is read before
        ' bounded() begins, and the copy inside the lambda is read whenever bounded() chooses to
        ' call it.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' When the quotient equals what FROM already holds, the setter sees no change and FROM
        ' raises no ValueChanged. For example, with FROM at 2 and a factor of 1000, only TO's
        ' event can fire.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' The order of the two statements is the same in every ratio handler. A change made to one
    ''' handler's order has to be made in all of them, or the boxes will disagree depending on which
    ''' option was picked.
    ''' </summary>
    Private Sub RadioButton105_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton105.CheckedChanged
        ' Any ValueChanged handler on TO runs inside this assignment, before the next line runs.
        ' Such a handler therefore reads FROM as it stood when the option was chosen.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Zero survives both steps. FROM at 0 gives a product of 0 and a quotient of 0 for any
        ' nonzero factor, so a pair at zero stays at zero when the ratio option changes.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' The Handles clause binds this Sub to RadioButton110 at compile time. It needs a WithEvents
    ''' field of that name on Form1, so removing the button from the designer while keeping this Sub
    ''' stops the build.
    ''' </summary>
    Private Sub RadioButton110_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton110.CheckedChanged
        ' Signs pass through unchanged. FROM at -4 with a factor of 2.5 gives a product of -10,
        ' and -10 / 2.5 brings FROM back to -4.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Value is a Decimal property, and the box shows it formatted to the control's
        ' DecimalPlaces. A quotient such as 1.23456 can therefore be held while the box shows
        ' fewer digits.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' sender and e are never read, so checking and unchecking this button do identical work here.
    ''' Any difference between the two runs comes only from what constant() reads at that moment.
    ''' </summary>
    Private Sub RadioButton111_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton111.CheckedChanged
        ' With a factor below one the numbers shrink. FROM at 12 and a factor of 0.25 give TO 3,
        ' and 3 / 0.25 returns FROM to 12.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' If the line above throws, this line never runs and neither box changes. If this line
        ' throws, TO keeps its new value and FROM keeps its old one.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton109_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton109.CheckedChanged
        ' constant() is called up to twice per run: once inside the lambda, if bounded() invokes
        ' it, and once on the next line. Any side effect it has can therefore happen more than
        ' once.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' When this handler runs twice in a row with the same factor, the second run finds TO and FROM
    ''' already equal to what it computes. It then raises no ValueChanged on either box.
    ''' </summary>
    Private Sub RadioButton108_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton108.CheckedChanged
        ' A large FROM grows quickly here. FROM at 5 with a factor of 1000 hands a product of 5000
        ' to bounded(), which also receives NumericUpDownTO itself as its first argument.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' FROM is divided back from TO's stored value, not from the product. If TO ended up at 500
        ' rather than 5000 with a factor of 1000, FROM would become 0.5.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' The ratio handlers and the temperature handlers further down differ only in the delegate.
    ''' The control passed first and the FROM value passed second are the same on both paths.
    ''' </summary>
    Private Sub RadioButton107_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton107.CheckedChanged
        ' If the product is computed in Decimal and exceeds Decimal's range of about 7.9 × 10^28,
        ' the multiplication inside the lambda throws OverflowException. That exception surfaces
        ' through bounded().
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' A factor of exactly 1 leaves FROM as it was. FROM at 7 gives TO 7 and FROM 7, so such an
        ' option changes TO only if TO held something else.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' The lambda refers to the form's control, not to a copy of its value. If NumericUpDownFROM
    ''' changes before bounded() calls the lambda, the product uses the changed value.
    ''' </summary>
    Private Sub RadioButton104_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton104.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' The / operator keeps the fractional part, so TO at 7 with a factor of 2 gives FROM 3.5.
        ' Visual Basic's \ operator would truncate to 3.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' Windows Forms raises CheckedChanged on the UI thread, so both Value assignments run there
    ''' and touch the controls directly without Invoke.
    ''' </summary>
    Private Sub RadioButton97_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton97.CheckedChanged
        ' With fractional factors the product can carry more digits than the box shows. FROM at 3
        ' and a factor of 0.125 give 0.375, which a box set to one decimal place shows with fewer
        ' digits.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton102_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton102.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' If a ValueChanged handler fired by the line above changes what constant() returns, the
        ' division uses the new factor. For example, with FROM at 2, a factor of 1000 for the
        ' product and 100 for the quotient, FROM ends at 20.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton103_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton103.CheckedChanged
        ' The lambda takes no parameters, so bounded() cannot hand it a value. Everything the
        ' product needs is read from the form when the lambda runs.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton101_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton101.CheckedChanged
        ' A tiny factor can make TO look empty. FROM at 0.5 and a factor of 0.000001 give
        ' 0.0000005, which a box with two decimal places shows as 0.00 although Value is not zero.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton100_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton100.CheckedChanged
        ' When Decimal arithmetic is used, division rounds to about 28 significant digits. TO at 1
        ' with a factor of 3 gives 0.3333333333333333333333333333, and multiplying that by 3 later
        ' yields 0.9999999999999999999999999999.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton99_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton99.CheckedChanged
        ' Whatever bounded() returns is assigned to a Decimal property, so its result must convert
        ' to Decimal. A value that cannot convert throws before TO changes.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    ''' <summary>
    ''' These handlers are Private. They are reached only through the events named in their Handles
    ''' clauses or by a direct call from inside Form1.
    ''' </summary>
    Private Sub RadioButton126_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton126.CheckedChanged
        ' The lambda and the second argument read only FROM, so a number typed into TO does not
        ' feed the product. TO's previous contents are replaced by bounded()'s result.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton119_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton119.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Small factors round-trip the same way. FROM at 2 with a factor of 0.001 gives TO 0.002,
        ' and 0.002 / 0.001 returns FROM to 2.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton124_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton124.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton125_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton125.CheckedChanged
        ' A RadioButton raises CheckedChanged only when Checked actually changes. Clicking an
        ' option that is already selected does not run this body again.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton123_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton123.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Setting Checked from code raises CheckedChanged just as a click does. These two
        ' assignments can therefore run before the user has typed anything into FROM.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton122_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton122.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton118_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton118.CheckedChanged
        ' TO's Value is set before FROM's, so two ValueChanged events, when both fire, arrive in
        ' that order: TO first, then FROM.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton98_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton98.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton116_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton116.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton117_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton117.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' With a factor of 1.5 and FROM at 4, the lambda yields 6 for bounded(), and 6 / 1.5
        ' brings FROM back to 4.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton115_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton115.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton114_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton114.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton138_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton138.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton131_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton131.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' An exception thrown inside constant() during the second call comes after TO has been
        ' set. It leaves the pair out of step until another option is chosen.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton136_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton136.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton137_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton137.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton135_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton135.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton134_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton134.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Because the lambda is created anew on each run and captures only the form, it carries
        ' nothing from one selection to the next.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton130_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton130.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton106_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton106.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton128_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton128.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton129_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton129.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton127_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton127.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton121_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton121.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' FROM at 100 with a factor of 0.01 gives TO 1, and 1 / 0.01 returns FROM to 100. Whether
        ' that product is accepted depends on bounded() and TO's range.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton133_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton133.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton120_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton120.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton132_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton132.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton113_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton113.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton140_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton140.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton142_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton142.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Only Value is assigned. Minimum, Maximum and DecimalPlaces on both controls stay as they
        ' were, whichever option is chosen.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton141_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton141.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton139_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton139.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton146_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton146.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton144_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton144.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton145_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton145.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton143_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton143.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton151_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton151.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton153_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton153.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' A negative FROM with a fractional factor follows the same path. FROM at -0.8 and a
        ' factor of 0.5 give TO -0.4, and -0.4 / 0.5 returns FROM to -0.8.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton148_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton148.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton150_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton150.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton149_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton149.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton147_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton147.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton152_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton152.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton154_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton154.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton162_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton162.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton155_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton155.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton160_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton160.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton161_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton161.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' If TO's ValueChanged handler writes to FROM, the next line overwrites that write,
        ' because the quotient is computed after the event has finished.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton159_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton159.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton158_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton158.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton157_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton157.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton156_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton156.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton171_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton171.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton173_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton173.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton170_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton170.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton163_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton163.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton168_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton168.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton169_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton169.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' Both numeric controls are read and written in this method only through their Value
        ' property, so the arithmetic works wholly in the control's Decimal values.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton167_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton167.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton166_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton166.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton165_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton165.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton164_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton164.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton172_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton172.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton174_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton174.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton180_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton180.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton178_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton178.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton177_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton177.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton176_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton176.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' FROM at 9 with a factor of 1/3 given as a Decimal becomes TO
        ' 2.9999999999999999999999999997. Dividing back then depends on Decimal rounding rather
        ' than giving exactly 9.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton184_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton184.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton186_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton186.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton183_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton183.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton182_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton182.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton185_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton185.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton181_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton181.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton179_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton179.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton175_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton175.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton190_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton190.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton189_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton189.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton188_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton188.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton187_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton187.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' An exception from this Sub is not caught here. It passes up through the CheckedChanged
        ' event into the Windows Forms message loop.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton194_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton194.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton193_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton193.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton192_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton192.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton191_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton191.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton199_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton199.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton198_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton198.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton197_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton197.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton196_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton196.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton195_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton195.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
    Private Sub RadioButton200_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton200.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' With FROM at 250 and a factor of 4, TO becomes 1000 and FROM becomes 1000 / 4 = 250.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    ''' <summary>
    ''' Temperature options call a from/to pair instead of one factor, because a scale with an
    ''' offset cannot be undone by a single division. For example, Celsius to Fahrenheit takes 10 to
    ''' 10 × 1.8 + 32 = 50, while 50 / 1.8 gives about 27.8, not 10.
    ''' </summary>
    Private Sub RadioButton204_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton204.CheckedChanged
        ' temperatureFROM() is evaluated before NumericUpDownTO is set, so anything it reads from
        ' TO is the old value. temperatureTO() on the next line runs after the assignment, so it
        ' sees the new TO. Reordering these two lines changes which value each function works
        ' from.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' temperatureTO() takes no argument, so it must read whatever it converts from form state
        ' itself. Its result is assigned without bounded(), so it has to fall inside FROM's
        ' Minimum and Maximum.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    ''' <summary>
    ''' temperatureFROM is passed with AddressOf, not called here. Because it fills the same third
    ''' parameter of bounded() as the ratio handlers' lambdas, it must convert to that same delegate
    ''' type.
    ''' </summary>
    Private Sub RadioButton203_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton203.CheckedChanged
        ' Same order as the handler above: temperatureFROM() runs first and sees the old TO, and
        ' temperatureTO() runs second and sees the new TO.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' No visible division links FROM to TO here. Whether FROM returns to its typed value
        ' depends entirely on temperatureTO() undoing what temperatureFROM() did.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    Private Sub RadioButton202_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton202.CheckedChanged
        ' Each temperature handler writes both boxes. NumericUpDown throws
        ' ArgumentOutOfRangeException rather than clamping when Value is assigned out of range, so
        ' TO's result goes through bounded().
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' An offset scale does not keep zero fixed. Under the Celsius-to-Fahrenheit example above,
        ' 0 becomes 0 × 1.8 + 32 = 32, so a pair at zero moves away from zero under these options.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    Private Sub RadioButton201_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton201.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' Nothing from sender, e or the line above is passed to temperatureTO(). Each temperature
        ' option differs only in what that function and temperatureFROM() read from the form.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    Private Sub RadioButton207_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton207.CheckedChanged
        ' An exception raised inside temperatureFROM() surfaces through bounded(). Neither
        ' assignment has then completed, so both boxes keep their previous values.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    Private Sub RadioButton208_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton208.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' A throw from temperatureTO() on this line comes after TO has been set. TO is then left
        ' converted while FROM is unchanged.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    Private Sub RadioButton206_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton206.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' If temperatureTO() returns exactly FROM's current value, the setter raises no
        ' ValueChanged for FROM, just as an unchanged quotient does on the ratio path.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    Private Sub RadioButton205_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton205.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        ' The temperature path calls bounded() only for TO. FROM's range is checked by the
        ' NumericUpDown setter alone, which throws on an out-of-range value.
        NumericUpDownFROM.Value = temperatureTO()
    End Sub

    ''' <summary>
    ''' This ThConduct option sits beside the temperature handlers but uses the ratio path rather
    ''' than temperatureFROM() and temperatureTO(). A pure ratio always maps 0 to 0 and adds no offset.
    ''' </summary>
    Private Sub RadioButton209_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton209.CheckedChanged
        ' FROM at 0.5 with a factor of 4 gives TO 2, and 2 / 4 returns FROM to 0.5.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    ''' <summary>
    ''' Like the handler above, this uses the multiply-then-divide pair, so the same nonzero rule
    ''' for constant() applies here.
    ''' </summary>
    Private Sub RadioButton210_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton210.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' The factor comes from constant() again here, not from a value saved by the line above. A
        ' ValueChanged handler fired by TO can therefore change the divisor.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    ''' <summary>
    ''' A ratio conversion: with FROM at 3 and constant() returning 60, TO becomes 180 and FROM
    ''' becomes 180 / 60 = 3. The range limits on both controls apply, so TO stops at its Maximum
    ''' when FROM times the factor is past it.
    ''' </summary>
    Private Sub RadioButton218_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton218.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        ' If TO holds 100 after the line above with a factor of 60, FROM becomes 100 / 60, about
        ' 1.667, rather than the 3 that was typed.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub
End Class
