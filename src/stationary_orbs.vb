''' <summary>
''' Lets the user edit Form1's orb size, direction and colour through its default instance. Load
''' copies them into the controls each time the dialog opens, and the colour button changes only the
''' dialog's own swatch. Only OK writes the values back to Form1.
''' </summary>
Public Class stationary_orbs
    Private Sub stationary_orbs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Shows the values Form1 holds, keeping a usable size and wave 1 while it holds 0.
        If Form1.orb_size > 0 Then NumericUpDown1.Value = Form1.orb_size Else NumericUpDown1.Value = 10
        ' A direction of 2 selects wave 2; any other value, including 0, leaves wave 1 selected.
        RadioButton2.Checked = (Form1.orb_direction = 2)
        RadioButton1.Checked = Not RadioButton2.Checked
        PictureBox1.BackColor = Form1.PictureBox4.BackColor
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Form1.orb_size = NumericUpDown1.Value
        ' Only 1 or 2 is written, so Form1 holds 0 only until the first OK.
        If RadioButton1.Checked Then Form1.orb_direction = 1 Else Form1.orb_direction = 2
        Form1.PictureBox4.BackColor = PictureBox1.BackColor
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If the colour dialog is cancelled, the swatch keeps its colour.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PictureBox1.BackColor = ColorDialog1.Color
    End Sub
End Class
