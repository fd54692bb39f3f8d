Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ndecimalplaces = 12 'setto il numero massimo di cifre dopo la virgola
        NumericUpDownFROM.DecimalPlaces = ndecimalplaces 'imposto le caselle di testo col numero dato blle cifre dopo la virgola
        NumericUpDownTO.DecimalPlaces = ndecimalplaces
    End Sub

    ''' <summary>
    ''' Setting the other box raises its ValueChanged in turn, which writes back to this box.
    ''' NumericUpDown raises the event only when the value actually changes, so the exchange stops
    ''' once the round trip gives back the same number.
    ''' </summary>
    Private Sub NumericUpDownFROM_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownFROM.ValueChanged
        If TabControl1.SelectedTab.Name <> Temperature.Name Then 'la selected tab è quella delle temperature?
            ' Example: FROM 2 with constant() 1000 gives TO 2000. TO's handler then computes 2000
            ' / 1000 = 2, which equals FROM, so no further event fires. A result outside TO's
            ' Minimum..Maximum is kept at the nearer end by bounded().
            NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant())
        Else 'sì
            ' Temperatures use a formula instead of a single factor, because their scales have
            ' different zero points.
            NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, AddressOf temperatureFROM)
        End If
    End Sub

    Private Sub NumericUpDownTO_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownTO.ValueChanged
        If TabControl1.SelectedTab.Name <> Temperature.Name Then 'la selected tab è quella delle temperature?
            NumericUpDownFROM.Value = bounded(NumericUpDownFROM, NumericUpDownTO.Value, Function() NumericUpDownTO.Value / constant())
        Else 'sì
            NumericUpDownFROM.Value = bounded(NumericUpDownFROM, NumericUpDownTO.Value, AddressOf temperatureTO)
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        ' FROM is the source here: TO is recomputed from it first, then FROM is derived back from
        ' the new TO.
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        NumericUpDownTO.Value = bounded(NumericUpDownTO, NumericUpDownFROM.Value, Function() NumericUpDownFROM.Value * constant()) 'aggiorno i valori nelle caselle di testo
        NumericUpDownFROM.Value = NumericUpDownTO.Value / constant()
    End Sub

    ''' <summary>
    ''' Gives what convert returns, kept inside box's Minimum..Maximum as the box keeps a typed value.
    ''' A result past Decimal's own range goes to the end on source's side, as every factor from
    ''' constant() is above 0.
    ''' </summary>
    Private Function bounded(box As NumericUpDown, source As Decimal, convert As Func(Of Decimal)) As Decimal
        Try
            Return Math.Min(box.Maximum, Math.Max(box.Minimum, convert()))
        Catch ex As OverflowException
            Return If(source < 0, box.Minimum, box.Maximum)
        End Try
    End Function
End Class
