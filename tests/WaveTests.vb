''' <summary>
''' Each test works on the default instances on its own thread, as the program does, with a
''' fresh Form1 shown under the display that the test command gives.
''' </summary>
Public Class WaveTests
    Private ReadOnly form As wave_program.Form1

    Public Sub New()
        wave_program.My.MyProject.Forms.Form1 = Nothing
        wave_program.My.MyProject.Forms.new_wave = Nothing
        wave_program.My.MyProject.Forms.stationary_orbs = Nothing
        form = wave_program.My.MyProject.Forms.Form1
        form.Show()
    End Sub

    ''' <summary>Clicks opener, then the dialog's button once the dialog is up.</summary>
    Private Sub Answer(ByVal opener As Object, ByVal dialog As Form, ByVal button As Button)
        Dim click As EventHandler = Sub()
                                        If dialog.Visible Then button.PerformClick()
                                    End Sub
        AddHandler dialog.VisibleChanged, click
        opener.PerformClick()
        RemoveHandler dialog.VisibleChanged, click
    End Sub

    Private Sub Tick(Optional ByVal times As Integer = 1)
        For i As Integer = 1 To times
            GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>The rows of column x that the last tick drew in colour.</summary>
    Private Function Rows(ByVal x As Integer, ByVal colour As Color) As List(Of Integer)
        Dim picture As Bitmap = form.PictureBox1.Image
        Rows = New List(Of Integer)
        For y As Integer = 0 To picture.Height - 1
            If picture.GetPixel(x, y).ToArgb() = colour.ToArgb() Then Rows.Add(y)
        Next
    End Function

    ''' <summary>A red wave 100 pixels high and a blue one 50 high, both 200 long, drawn as points.</summary>
    Private Sub AddTwoWavesAsPoints()
        form.wave1 = True : form.wave1amp = 100 : form.wave1wav = 2 : form.wave1col = Color.Red
        form.wave2 = True : form.wave2amp = 50 : form.wave2wav = 2 : form.wave2col = Color.Blue
        form.CheckBox3.Checked = False
    End Sub

    ''' <summary>A colour dialog on which the user picks green and then presses Cancel.</summary>
    Private Class CancelledColourDialog
        Inherits ColorDialog
        Protected Overrides Function RunDialog(ByVal hwndOwner As IntPtr) As Boolean
            Color = Color.Green
            Return False
        End Function
    End Class

    Private ReadOnly Property Middle As Integer
        Get
            Return form.PictureBox1.Height \ 2
        End Get
    End Property

    <Fact>
    Public Sub StartMakesTheDefaultForm1TheMainWindow()
        Assert.Same(form, New Start().Created())
    End Sub

    <Fact>
    Public Sub AddNewWaveOkFillsTheChosenWave()
        Dim dialog = wave_program.My.MyProject.Forms.new_wave
        Answer(form.AddNewWaveToolStripMenuItem, dialog, dialog.OK_Button)
        ' The dialog's first values, amplitude 2, wavelength 4, red, wave 1, are the default wave.
        Assert.Equal({True, 100, 2, Color.Red.ToArgb()}, {form.wave1, form.wave1amp, form.wave1wav, form.wave1col.ToArgb()})

        dialog.NumericUpDown1.Value = 1
        dialog.NumericUpDown2.Value = 6
        dialog.PictureBox1.BackColor = Color.Blue
        dialog.RadioButton2.Checked = True
        Answer(form.AddNewWaveToolStripMenuItem, dialog, dialog.OK_Button)
        Assert.Equal({True, 50, 3, Color.Blue.ToArgb()}, {form.wave2, form.wave2amp, form.wave2wav, form.wave2col.ToArgb()})
        Assert.Equal(100, form.wave1amp)
    End Sub

    <Fact>
    Public Sub AddNewWaveCancelWritesNothing()
        Dim dialog = wave_program.My.MyProject.Forms.new_wave
        dialog.ColorDialog1 = New CancelledColourDialog()
        AddHandler dialog.VisibleChanged, Sub() dialog.Button1.PerformClick()
        Answer(form.AddNewWaveToolStripMenuItem, dialog, dialog.Cancel_Button)
        Assert.False(form.wave1 Or form.wave2)
        Assert.Equal(0, form.wave1amp)
        Assert.Equal(Color.Red.ToArgb(), dialog.PictureBox1.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub OptionsShowsFormValuesAndOkWritesThem()
        Dim dialog = wave_program.My.MyProject.Forms.stationary_orbs
        Dim shown As New List(Of Object())
        Dim size As Integer = 30
        dialog.ColorDialog1 = New CancelledColourDialog()
        AddHandler dialog.VisibleChanged, Sub()
                                              If Not dialog.Visible Then Return
                                              shown.Add({dialog.NumericUpDown1.Value, dialog.RadioButton1.Checked, dialog.PictureBox1.BackColor.ToArgb()})
                                              dialog.NumericUpDown1.Value = size
                                              dialog.RadioButton2.Checked = True
                                              dialog.PictureBox1.BackColor = Color.FromArgb(size, size, size)
                                              dialog.Button1.PerformClick()
                                          End Sub
        Answer(form.Button7, dialog, dialog.Cancel_Button)
        Assert.Equal({0, 0, Color.Yellow.ToArgb()}, {form.orb_size, form.orb_direction, form.PictureBox4.BackColor.ToArgb()})
        size = 16
        Answer(form.Button7, dialog, dialog.OK_Button)
        Dim written = {16, 2, Color.FromArgb(16, 16, 16).ToArgb()}
        Assert.Equal(written, {form.orb_size, form.orb_direction, form.PictureBox4.BackColor.ToArgb()})
        size = 30
        Answer(form.Button7, dialog, dialog.Cancel_Button)
        Assert.Equal(written, {form.orb_size, form.orb_direction, form.PictureBox4.BackColor.ToArgb()})
        ' Each time it opens it shows what Form1 holds, not what was cancelled: first a usable
        ' size and wave 1 for Form1's zeros.
        Assert.Equal(New Object() {10D, True, Color.Yellow.ToArgb()}, shown(1))
        Assert.Equal(New Object() {16D, False, written(2)}, shown(2))
    End Sub

    <Fact>
    Public Sub SineFoldsTheAngleIntoItsTable()
        Dim angle As Integer = 750
        Assert.Equal(0.5D, form.sine(angle))
        Assert.Equal(30, angle)
        Assert.Equal(-0.342D, form.sine(200))
        Assert.Equal(0.766D, form.sine(130))
        Assert.Equal(0D, form.sine(-30))
        ' The hidden "Sine!" item shows the sine of the text box's angle, and text that is not a
        ' whole number leaves the last result.
        form.ToolStripTextBox1.Text = "750"
        form.SineToolStripMenuItem.PerformClick()
        Assert.Equal("0.5", form.SineToolStripMenuItem.Text)
        form.ToolStripTextBox1.Text = "abc"
        form.SineToolStripMenuItem.PerformClick()
        Assert.Equal("0.5", form.SineToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub PlayPauseAndStop()
        form.AddDefaultWaveToolStripMenuItem.PerformClick()
        form.Button2.PerformClick()
        Assert.True(form.Timer1.Enabled)
        Tick()
        form.Button1.PerformClick()
        Assert.False(form.Timer1.Enabled)
        Assert.Equal(10, form.frame)
        Assert.NotNull(form.PictureBox1.Image)
        form.Button3.PerformClick()
        Assert.Equal({0, 0}, {form.frame, form.rframe})
        Assert.Null(form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub SpeedBarSetsTheInterval()
        form.TrackBar1.Value = 12
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TrackBar1, {EventArgs.Empty})
        Assert.Equal(25, form.Timer1.Interval)
        Assert.Equal("Speed: 12", form.Label1.Text)
    End Sub

    <Fact>
    Public Sub WaveIsDrawnAtTheHeightSineGives()
        form.AddDefaultWaveToolStripMenuItem.PerformClick()
        Tick()
        ' x 40 and 140, plus the 10 pixels of one tick, are a quarter and three quarters of the
        ' 200 pixel wave: the crest and the trough.
        Assert.Contains(Middle - 100, Rows(40, Color.Red))
        Assert.Contains(Middle + 100, Rows(140, Color.Red))
    End Sub

    <Fact>
    Public Sub WaveOneMovesLeftAndWaveTwoRight()
        AddTwoWavesAsPoints()
        Tick()
        Dim red = Rows(100, Color.Red), blue = Rows(100, Color.Blue)
        Tick()
        Assert.Equal(red, Rows(90, Color.Red))
        Assert.Equal(blue, Rows(110, Color.Blue))
    End Sub

    <Fact>
    Public Sub ResultantIsTheSumOfTheShownWaves()
        AddTwoWavesAsPoints()
        form.CheckBox1.Checked = True
        Tick()
        ' At x 40 wave 1 is at its crest (100) and wave 2 at angle (40 + 200 - 10) * 360 / 200;
        ' a tick later, with wave 2 hidden, the resultant is wave 1 alone, at angle 60 * 360 / 200.
        Assert.Contains(Middle - 100 - CInt(50 * form.sine(414)), Rows(40, Color.Black))
        form.CheckBox6.Checked = False
        Tick()
        Assert.Contains(Middle - CInt(100 * form.sine(108)), Rows(40, Color.Black))
    End Sub

    <Fact>
    Public Sub AxisFollowsItsBoxAndColour()
        Tick()
        Assert.Equal({Middle}, Rows(300, Color.Indigo).ToArray())
        form.CheckBox2.Checked = False
        Tick()
        Assert.Empty(Rows(300, Color.Indigo))
        ' A cancelled colour dialog leaves the axis, resultant and back colours.
        form.ColorDialog1 = New CancelledColourDialog()
        form.Button4.PerformClick()
        form.Button5.PerformClick()
        form.ChooseBackColourToolStripMenuItem.PerformClick()
        Assert.Equal({Color.Indigo.ToArgb(), Color.Black.ToArgb(), Color.White.ToArgb()}, {form.PictureBox2.BackColor.ToArgb(), form.PictureBox3.BackColor.ToArgb(), form.PictureBox1.BackColor.ToArgb()})
    End Sub

    <Fact>
    Public Sub OrbsKeepTheirXAndRideTheirWave()
        form.AddDefaultWaveToolStripMenuItem.PerformClick()
        form.orb_size = 10 : form.orb_direction = 1
        form.CheckBox4.Checked = True
        Tick()
        Assert.Contains(Middle - CInt(100 * form.sine(63)), Rows(25, Color.Yellow))
        Assert.Empty(Rows(15, Color.Yellow))
        Tick(5)
        Assert.Contains(Middle - CInt(100 * form.sine(153)), Rows(25, Color.Yellow))
    End Sub

    <Fact>
    Public Sub ContinuousJoinsPointsAndSketchySkipsColumns()
        form.AddDefaultWaveToolStripMenuItem.PerformClick()
        form.CheckBox7.Checked = True
        Tick()
        ' Sketchy lines compute every tenth x: a joined line still crosses x 95, points do not.
        Assert.NotEmpty(Rows(95, Color.Red))
        form.CheckBox3.Checked = False
        Tick()
        Assert.Empty(Rows(95, Color.Red))
        Assert.Equal(2, Rows(90, Color.Red).Count)
        form.CheckBox7.Checked = False
        Tick()
        Assert.NotEmpty(Rows(95, Color.Red))
    End Sub

    <Fact>
    Public Sub ClearWavesLeavesNoWave()
        form.AddDefaultWaveToolStripMenuItem.PerformClick()
        form.CheckBox1.Checked = True
        Tick()
        form.Button6.PerformClick()
        Assert.False(form.wave1 Or form.wave2)
        Assert.Null(form.PictureBox1.Image)
        Tick()
        Assert.Empty(Rows(40, Color.Red))
        Assert.Empty(Rows(40, Color.Black))
    End Sub
End Class

''' <summary>Reaches the start's protected members.</summary>
Friend Class Start
    Inherits wave_program.My.MyApplication

    Public Function Created() As Form
        OnCreateMainForm()
        Return MainForm
    End Function
End Class
