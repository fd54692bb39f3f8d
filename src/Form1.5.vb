Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler runs the same two steps. CheckedChanged fires for the button being cleared as
    ''' well as the one being set, so one click can run the pair twice.
    ''' </summary>
    Private Sub RadioButton216_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton216.CheckedChanged

        ' The target is computed first so the source can be derived back from it. With source 2
        ' and factor 3, the target becomes 6 and the source becomes 6 / 3 = 2.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        ' The factor must be nonzero, and the result must lie within FROM's Minimum and Maximum,
        ' or assigning Value throws.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    ''' <summary>
    ''' Same two steps as the handler above. All twelve handlers in this class share one body, so
    ''' any change to the conversion has to be repeated in each of them.
    ''' </summary>
    Private Sub RadioButton217_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton217.CheckedChanged

        ' The product is passed as a lambda, not as a value, so it is computed only if and when
        ' bounded invokes it. Bounded also receives the TO control itself and the current FROM
        ' value.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        ' constant() is called again here rather than reused from the step above, so each step
        ' reads whatever it returns at the moment of that call.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton215_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton215.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    ''' <summary>
    ''' The body never reads sender or Checked, so the run for the button being cleared does the
    ''' same work as the run for the one being set.
    ''' </summary>
    Private Sub RadioButton219_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton219.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton221_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton221.CheckedChanged

        ' Assigning TO raises its ValueChanged event only when the new value differs from the
        ' current one.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        ' FROM is rebuilt from TO, so any change bounded made to TO carries back into FROM. With
        ' factor 4 and TO ending at 20, FROM becomes 20 / 4 = 5.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton212_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton212.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton214_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton214.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton213_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton213.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton211_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton211.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton220_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton220.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    Private Sub RadioButton222_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton222.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

    ''' <summary>
    ''' RadioButton8 falls outside the numbering of the other buttons but runs the identical pair.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged

        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())

        ' When a second run follows in the same click, it starts from the FROM value this line
        ' just wrote.
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()

    End Sub

End Class
