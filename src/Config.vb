Public Class Config

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ndecimalplaces = NumericUpDown1.Value 'salvo il numero di cifre dopo la virgola
        Form1.NumericUpDownFROM.DecimalPlaces = ndecimalplaces
        Form1.NumericUpDownTO.DecimalPlaces = ndecimalplaces
        Close()
    End Sub
End Class
