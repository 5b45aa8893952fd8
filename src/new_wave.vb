Public Class new_wave
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' One unit is 50 pixels: the amplitude is kept in pixels and the wavelength as half its
        ' units, so amplitude 2 and wavelength 4 give the default wave (100, 2).
        If RadioButton1.Checked Then
            Form1.wave1 = True
            Form1.wave1amp = NumericUpDown1.Value * 50
            Form1.wave1wav = NumericUpDown2.Value / 2
            Form1.wave1col = PictureBox1.BackColor
        Else
            Form1.wave2 = True
            Form1.wave2amp = NumericUpDown1.Value * 50
            Form1.wave2wav = NumericUpDown2.Value / 2
            Form1.wave2col = PictureBox1.BackColor
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PictureBox1.BackColor = ColorDialog1.Color
    End Sub
End Class
