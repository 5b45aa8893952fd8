''' <summary>
''' Animates up to two travelling waves, their sum and a row of orbs in PictureBox1, and draws the
''' whole picture anew on each Timer1 tick. The public wave and orb fields hold the settings the
''' drawing reads: Form1 itself sets only wave 1's defaults, and because the fields are public, code
''' outside the form can set them too. Timer1_Tick advances frame and rframe, then calls draw, which
''' adds up waveheight at each x. waveheight turns position and travel into a whole-degree angle and
''' looks up its value with sine. Buttons start, pause and reset the timer, the track bar sets its
''' interval, and the BackColor of PictureBox2, PictureBox3 and PictureBox4 gives the axis, sum and
''' orb colours.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Shared between the steps of draw: m_Drawing stays False until the first point of a pass is
    ''' placed, so only later points are joined by a line to m_LastPoint.
    ''' </summary>
    Dim m_Drawing As Boolean = False
    Dim m_LastPoint As Point = Nothing
    Dim m_newpoint As Point = Nothing
    ''' <summary>
    ''' Nothing gives each field its type's default: False, 0 or an empty colour. Amplitude is in
    ''' pixels, and wav is the wavelength in hundreds of pixels because waveheight divides by 100 *
    ''' wav, so a wave that is shown needs a wav of at least 1.
    ''' </summary>
    Public wave1 As Boolean = Nothing
    Public wave1amp As Integer = Nothing
    Public wave1wav As Integer = Nothing
    Public wave1col As Color = Nothing
    Public wave2 As Boolean = Nothing
    Public wave2amp As Integer = Nothing
    Public wave2wav As Integer = Nothing
    Public wave2col As Color = Nothing
    ''' <summary>
    ''' frame and rframe count the pixels wave 1 and wave 2 have moved. Timer1_Tick raises both, and
    ''' Stop sets them back to 0.
    ''' </summary>
    Public frame As Integer = Nothing, rframe As Integer = Nothing
    ''' <summary>
    ''' orb_size is the orb diameter in pixels. Any orb_direction other than 1 or 2 leaves the orbs
    ''' on the axis, since waveheight then returns 0.
    ''' </summary>
    Public orb_size As Integer = Nothing, orb_direction As Integer = Nothing




    Private Sub AddNewWaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewWaveToolStripMenuItem.Click
        new_wave.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Resumes from the current frame and rframe, since only Stop resets them.
        Timer1.Start()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Cancelling leaves the colour as it was. PictureBox3's BackColor is the colour of the sum
        ' line.
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PictureBox3.BackColor = ColorDialog1.Color
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        stationary_orbs.ShowDialog()
    End Sub
    ''' <summary>
    ''' Gives the sine of a whole-degree angle to three decimals by folding the angle into 0 to 90
    ''' and reading the table. number is ByRef, so the caller's variable comes back folded. For
    ''' example, 570 becomes 210, then 30 with negate set, giving -0.5, and 135 becomes 45, giving
    ''' 0.707. A negative angle matches no table entry and returns 0.
    ''' </summary>
    Public Function sine(ByRef number As Integer) As Decimal
        Dim result As Decimal = Nothing
        ' Only angles above 360 lose whole turns, so 360 itself stays 360. The next steps fold it
        ' to 180 and then to 0.
        If number > 360 Then
            Do Until number < 361
                If number > 360 Then number -= 360
            Loop
        End If
        Dim negate As Boolean = False
        ' Angles past 180 repeat the first half with the opposite sign, since sin(a) = -sin(a -
        ' 180).
        If number > 180 And number < 361 Then
            number -= 180
            negate = True
        End If
        ' The second quarter mirrors the first, since sin(a) = sin(180 - a), so the table only
        ' needs 0 to 90.
        If number > 90 And number < 181 Then
            number = 180 - number
        End If
        If number = 0 Then result = 0
        If number = 1 Then result = 0.017
        If number = 2 Then result = 0.035
        If number = 3 Then result = 0.052
        If number = 4 Then result = 0.07
        If number = 5 Then result = 0.087
        If number = 6 Then result = 0.105
        If number = 7 Then result = 0.122
        If number = 8 Then result = 0.139
        If number = 9 Then result = 0.156
        If number = 10 Then result = 0.174
        If number = 11 Then result = 0.191
        If number = 12 Then result = 0.208
        If number = 13 Then result = 0.225
        If number = 14 Then result = 0.242
        If number = 15 Then result = 0.259
        If number = 16 Then result = 0.276
        If number = 17 Then result = 0.292
        If number = 18 Then result = 0.309
        If number = 19 Then result = 0.326
        If number = 20 Then result = 0.342
        If number = 21 Then result = 0.358
        If number = 22 Then result = 0.375
        If number = 23 Then result = 0.391
        If number = 24 Then result = 0.407
        If number = 25 Then result = 0.423
        If number = 26 Then result = 0.438
        If number = 27 Then result = 0.454
        If number = 28 Then result = 0.469
        If number = 29 Then result = 0.485
        If number = 30 Then result = 0.5
        If number = 31 Then result = 0.515
        If number = 32 Then result = 0.53
        If number = 33 Then result = 0.545
        If number = 34 Then result = 0.559
        If number = 35 Then result = 0.574
        If number = 36 Then result = 0.588
        If number = 37 Then result = 0.602
        If number = 38 Then result = 0.616
        If number = 39 Then result = 0.629
        If number = 40 Then result = 0.643
        If number = 41 Then result = 0.656
        If number = 42 Then result = 0.669
        If number = 43 Then result = 0.682
        If number = 44 Then result = 0.695
        If number = 45 Then result = 0.707
        If number = 46 Then result = 0.719
        If number = 47 Then result = 0.731
        If number = 48 Then result = 0.743
        If number = 49 Then result = 0.755
        If number = 50 Then result = 0.766
        If number = 51 Then result = 0.777
        If number = 52 Then result = 0.788
        If number = 53 Then result = 0.799
        If number = 54 Then result = 0.809
        If number = 55 Then result = 0.819
        If number = 56 Then result = 0.829
        If number = 57 Then result = 0.839
        If number = 58 Then result = 0.848
        If number = 59 Then result = 0.857
        If number = 60 Then result = 0.866
        If number = 61 Then result = 0.875
        If number = 62 Then result = 0.883
        If number = 63 Then result = 0.891
        If number = 64 Then result = 0.899
        If number = 65 Then result = 0.906
        If number = 66 Then result = 0.914
        If number = 67 Then result = 0.921
        If number = 68 Then result = 0.927
        If number = 69 Then result = 0.934
        If number = 70 Then result = 0.94
        If number = 71 Then result = 0.946
        If number = 72 Then result = 0.951
        If number = 73 Then result = 0.956
        If number = 74 Then result = 0.961
        If number = 75 Then result = 0.966
        If number = 76 Then result = 0.97
        If number = 77 Then result = 0.974
        If number = 78 Then result = 0.978
        If number = 79 Then result = 0.982
        If number = 80 Then result = 0.984
        If number = 81 Then result = 0.988
        If number = 82 Then result = 0.99
        If number = 83 Then result = 0.993
        If number = 84 Then result = 0.995
        If number = 85 Then result = 0.996
        If number = 86 Then result = 0.998
        If number = 87 Then result = 0.999
        If number = 88 Then result = 0.999
        If number = 89 Then result = 0.999
        If number = 90 Then result = 1.0
        If negate Then
            result = 0 - result
        End If
        Return result
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Timer1.Stop()
    End Sub
    Private Sub AddDefaultWaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddDefaultWaveToolStripMenuItem.Click
        ' Sets only wave 1: amplitude 100 pixels and wav 2, which is a wavelength of 200 pixels.
        wave1 = True
        wave1amp = 100
        wave1col = Color.Red
        wave1wav = 2
    End Sub
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Below 11 the interval falls by 100 ms per step, from 1000 ms at 1 to 100 ms at 10. From
        ' 11 to 14 it roughly halves each step. A value above 14 changes neither the interval nor
        ' the label.
        If TrackBar1.Value < 11 Then
            Label1.Text = "Speed: " & TrackBar1.Value
            Timer1.Interval = (11 - TrackBar1.Value) * 100
        ElseIf TrackBar1.Value = 11 Then
            Label1.Text = "Speed: 11"
            Timer1.Interval = 50
        ElseIf TrackBar1.Value = 12 Then
            Label1.Text = "Speed: 12"
            Timer1.Interval = 25
        ElseIf TrackBar1.Value = 13 Then
            Label1.Text = "Speed: 13"
            Timer1.Interval = 12
        ElseIf TrackBar1.Value = 14 Then
            Label1.Text = "Speed: 14"
            Timer1.Interval = 6
        End If
    End Sub
    Private Sub SineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SineToolStripMenuItem.Click
        Dim angle As Integer = Nothing
        ' Text that is not a whole number leaves the last result.
        If Not Integer.TryParse(ToolStripTextBox1.Text, angle) Then Exit Sub
        ' The Decimal result becomes the menu item's own text, so entering 210 shows -0.5.
        SineToolStripMenuItem.Text = sine(angle)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick moves both waves 10 pixels on and draws the picture anew.
        frame += 10
        rframe += 10
        ' A new Bitmap starts fully transparent, so PictureBox1's BackColor shows behind whatever
        ' is drawn.
        Dim picture As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(picture)
        ' Pixel rows count downward, so draw subtracts heights from middle to place a positive
        ' height above the axis.
        Dim middle As Integer = PictureBox1.Height \ 2
        If CheckBox2.Checked Then
            Dim axis As New Pen(PictureBox2.BackColor)
            g.DrawLine(axis, 0, middle, PictureBox1.Width, middle)
            axis.Dispose()
        End If
        ' Later drawing lands on top, so the sum line covers the single waves where they meet.
        If wave1 And CheckBox5.Checked Then draw(g, wave1col, 1, 1)
        If wave2 And CheckBox6.Checked Then draw(g, wave2col, 2, 2)
        ' The sum goes through waveheight, which gives 0 for a hidden wave, so unticking CheckBox5
        ' or CheckBox6 also drops that wave from the sum.
        If CheckBox1.Checked And (wave1 Or wave2) Then draw(g, PictureBox3.BackColor, 1, 2)
        If CheckBox4.Checked Then
            ' The orbs keep their x and ride up and down on the wave orb_direction names.
            Dim orb As New SolidBrush(PictureBox4.BackColor)
            For x As Integer = 25 To PictureBox1.Width Step 50
                ' FillEllipse takes a top-left corner, so subtracting orb_size \ 2 centres each
                ' orb on x and on the wave height there.
                g.FillEllipse(orb, x - orb_size \ 2, middle - waveheight(orb_direction, x) - orb_size \ 2, orb_size, orb_size)
            Next
            orb.Dispose()
        End If
        g.Dispose()
        ' The old image is disposed only after the new one is in place, so the box never shows a
        ' disposed bitmap.
        Dim old As Image = PictureBox1.Image
        PictureBox1.Image = picture
        If old IsNot Nothing Then old.Dispose()
    End Sub
    ''' <summary>
    ''' The height in pixels at x of wave 1 or 2, or 0 while that wave is not set or not shown.
    ''' Wave 1 moves right to left with frame, wave 2 left to right with rframe.
    ''' </summary>
    Private Function waveheight(ByVal wave As Integer, ByVal x As Integer) As Integer
        Dim angle As Integer
        If wave = 1 And wave1 And CheckBox5.Checked Then
            ' Position plus travel is wrapped to one wavelength and scaled to 0 to 359 degrees,
            ' multiplying before the integer division. With wav 2 and frame 0, x = 50 gives 50 *
            ' 360 \ 200 = 90, and sine gives 1.
            angle = ((x + frame) Mod (100 * wave1wav)) * 360 \ (100 * wave1wav)
            ' The Decimal product becomes an Integer on return, so amplitude 100 at 45 degrees
            ' gives 70.7, which returns as 71.
            Return wave1amp * sine(angle)
        ElseIf wave = 2 And wave2 And CheckBox6.Checked Then
            ' Adding one wavelength before subtracting rframe Mod wavelength keeps the angle at or
            ' above 0, which sine needs. The angle can pass 360, and sine folds it back. With wav
            ' 2, rframe 250 and x 0: 200 - 50 = 150, and 150 * 360 \ 200 = 270, whose sine is -1.
            angle = (x + 100 * wave2wav - rframe Mod (100 * wave2wav)) * 360 \ (100 * wave2wav)
            Return wave2amp * sine(angle)
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Draws the sum of waves first to last across the picture, every pixel or, with "Sketchy
    ''' lines", every tenth, joining each point to the last while "Show continuous" is checked.
    ''' </summary>
    Private Sub draw(ByVal g As Graphics, ByVal colour As Color, ByVal first As Integer, ByVal last As Integer)
        Dim stepx As Integer = 1
        If CheckBox7.Checked Then stepx = 10
        Dim pen As New Pen(colour), brush As New SolidBrush(colour)
        ' Reset on every call, so the first point of this pass gets a dot and not a line from
        ' where the previous draw call ended.
        m_Drawing = False
        For x As Integer = 0 To PictureBox1.Width - 1 Step stepx
            Dim y As Integer = PictureBox1.Height \ 2
            For wave As Integer = first To last
                ' With first equal to last this is one wave. With 1 to 2 it is both waves added
                ' together, which is the sum line.
                y -= waveheight(wave, x)
            Next
            m_newpoint = New Point(x, y)
            If CheckBox3.Checked And m_Drawing Then
                g.DrawLine(pen, m_LastPoint, m_newpoint)
            Else
                ' Without a joining line, each point is a 2 by 2 square with the point at its
                ' top-left corner.
                g.FillRectangle(brush, x, y, 2, 2)
            End If
            m_LastPoint = m_newpoint
            m_Drawing = True
        Next
        pen.Dispose()
        brush.Dispose()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Unlike Pause, Stop puts the waves back to the start and clears the picture.
        Timer1.Stop()
        frame = 0
        rframe = 0
        PictureBox1.Image = Nothing
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' PictureBox2 is the swatch under this button that keeps the axis colour.
        PictureBox2.BackColor = ColorDialog1.Color
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Only the flags are cleared. Amplitudes, wavelengths and the timer stay as they are, so a
        ' running timer still draws the axis and orbs, and the orbs then sit on the axis.
        wave1 = False
        wave2 = False
        PictureBox1.Image = Nothing
    End Sub
    Private Sub ChooseBackColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseBackColourToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' This takes effect without a redraw because the drawn bitmaps are transparent wherever
        ' nothing is painted.
        PictureBox1.BackColor = ColorDialog1.Color
    End Sub
    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click
    End Sub

    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs)
    End Sub

    Private Sub ToolTip1_Popup_1(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTip1.Popup

    End Sub
End Class
