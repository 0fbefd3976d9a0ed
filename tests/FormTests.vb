Imports MP4Project

' The form's tests share the one display, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives a real form by setting its NumericUpDown values and clicking through
''' PerformClick, then reads back label texts, button states, or pixels of the drawn client area.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Showing the form and then pumping the message queue once lets its load and first paint
    ''' messages run before a test reads any control.
    ''' </summary>
    Private Function OpenForm() As formProjectileMotionSimulator
        Dim form As New formProjectileMotionSimulator()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' NumericUpDown.Value throws if a value falls outside the control's Minimum and Maximum, so
    ''' callers must pass values inside those ranges.
    ''' </summary>
    Private Sub SetInputs(form As formProjectileMotionSimulator, h As Integer, v As Integer, a As Integer)
        form.nudInitialHeight.Value = h
        form.nudInitialVelocity.Value = v
        form.nudAngle.Value = a
    End Sub

    ' What the form draws in its client area.
    Private Function Picture(form As formProjectileMotionSimulator) As Bitmap
        ' Assigning to the function name sets the return value; the caller owns the bitmap and
        ' disposes it with Using.
        Picture = New Bitmap(form.ClientSize.Width, form.ClientSize.Height)
        form.DrawToBitmap(Picture, New Rectangle(Point.Empty, form.ClientSize))
    End Function

    ' White path pixels in the sky, below the buttons and above the ground row 460.
    Private Function PathPixels(form As formProjectileMotionSimulator) As Integer
        Dim count = 0
        Using drawn = Picture(form)
            ' GetPixel throws outside the bitmap, so the client area must be at least 601 pixels
            ' wide and 460 high for this scan.
            For y = 150 To 459
                For x = 0 To 600
                    If drawn.GetPixel(x, y).ToArgb() = Color.White.ToArgb() Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    ' The program's own start: My.Application creates the main form and runs it until File > Exit.
    <Fact>
    Sub StartOpensTheWindowWithDefaultsAndExitEndsIt()
        ' ticks counts how many times the timer handler ran; opened holds the form's start-up
        ' state, joined with "|".
        Dim opened As String = Nothing, ticks = 0
        Dim check As New Timer With {.Interval = 100}
        AddHandler check.Tick,
            Sub()
                ticks += 1
                Dim form = Application.OpenForms.OfType(Of formProjectileMotionSimulator)().FirstOrDefault()
                ' A second tick means the form is still open after the exit click, so
                ' Application.Exit stops Run to keep the test from hanging, and the check that
                ' ticks equals 1 then fails.
                If ticks > 1 OrElse form Is Nothing Then
                    Application.Exit() ' File > Exit did not end the program.
                    Return
                End If
                opened = String.Join("|", form.Text, form.nudInitialHeight.Value, form.nudInitialVelocity.Value, form.nudAngle.Value,
                                     form.btnCompute.Enabled, form.btnSimulate.Enabled, form.Timer1.Enabled, form.lblTimeFinal.Text,
                                     form.lblDistanceTravelled.Text, form.lblHeightMax.Text, form.lblVelocityFinal.Text)
                form.mnuFileExit.PerformClick()
            End Sub
        check.Start()
        ' Run starts the program's own start-up with no command-line arguments and blocks until it
        ' ends.
        MP4Project.My.MyProject.Application.Run({})
        check.Dispose()

        Assert.Equal(1, ticks)
        ' Defaults traced with g = 9.8: 20 m/s at 45° gives 14.14 m/s up and across; the time is
        ' (14.14 + sqrt(200 + 2 × 9.8 × 10)) / 9.8 = 3.47 s, the distance is 14.14 × 3.47 = 49.12
        ' m, the height is 10 + 200 / 19.6 = 20.2 m, and the velocity is sqrt(400 + 196) = 24.41
        ' m/s.
        Assert.Equal("Projectile Motion Simulator|10|20|45|False|True|False|Final Time: 3.47 s|Distance Travelled: 49.12 m|" &
                     "Maximum Height: 20.2 m|Final Velocity: 24.41 m/s", opened)
    End Sub

    <Fact>
    Sub ComputeShowsResultsOfNewInputs()
        Using form = OpenForm()
            ' Thrown straight up at 10 m/s from the ground: 2 × 10 / 9.8 = 2.04 s, 100 / 19.6 =
            ' 5.1 m, no sideways distance, and the ball lands at its launch speed.
            SetInputs(form, 0, 10, 90)
            form.btnCompute.PerformClick()

            Assert.Equal("Final Time: 2.04 s", form.lblTimeFinal.Text)
            Assert.Equal("Distance Travelled: 0 m", form.lblDistanceTravelled.Text)
            Assert.Equal("Maximum Height: 5.1 m", form.lblHeightMax.Text)
            Assert.Equal("Final Velocity: 10 m/s", form.lblVelocityFinal.Text)
            Assert.False(form.btnCompute.Enabled)
            Assert.True(form.btnSimulate.Enabled)
        End Using
    End Sub

    <Fact>
    Sub SimulateFliesTheBallToTheLandingPoint()
        Using form = OpenForm()
            Assert.InRange(PathPixels(form), 0, 8)

            form.btnSimulate.PerformClick()
            ' The flight only advances while messages are pumped; Simulate turning enabled again
            ' marks its end, and the 30 s limit stops the loop if it never does.
            Dim deadline = Date.Now.AddSeconds(30)
            Do Until form.btnSimulate.Enabled OrElse Date.Now > deadline
                Application.DoEvents()
            Loop
            Assert.True(form.btnSimulate.Enabled)

            ' 49.12 m lands the ball's centre near x 496, just above the ground row 460.
            Using drawn = Picture(form)
                Assert.Equal(Color.Red.ToArgb(), drawn.GetPixel(496, 455).ToArgb())
                Assert.NotEqual(Color.Red.ToArgb(), drawn.GetPixel(5, 355).ToArgb())
            End Using
            ' About 140 steps of the flight, each a 2 x 2 point.
            Assert.InRange(PathPixels(form), 400, 600)
        End Using
    End Sub

    <Fact>
    Sub ChangingAnyInputAsksForComputeFirst()
        Using form = OpenForm()
            For Each nud In {form.nudInitialHeight, form.nudInitialVelocity, form.nudAngle}
                ' Compute runs again on each pass so that Simulate starts enabled before each
                ' input is changed.
                form.btnCompute.PerformClick()
                Assert.True(form.btnSimulate.Enabled)

                nud.Value += 1
                Assert.True(form.btnCompute.Enabled)
                Assert.False(form.btnSimulate.Enabled)
            Next
        End Using
    End Sub

    <Fact>
    Sub ReadResultsSpeaksTheComputedValues()
        Using form = OpenForm(), spoken As New IO.StringWriter()
            SetInputs(form, 0, 10, 90)
            form.btnCompute.PerformClick()

            Dim standardOutput = Console.Out
            ' Speak writes to standard output, so Console.Out is swapped for the writer; Finally
            ' puts it back even if the click throws.
            Console.SetOut(spoken)
            Try
                form.mnuTTSReadResults.PerformClick()
            Finally
                Console.SetOut(standardOutput)
            End Try

            ' Each phrase ends with a newline, so splitting leaves an empty last entry.
            Assert.Equal({"Final Time:  2.04 seconds.", "Distance Travelled:  0 meters.", "Maximum Height:  5.1 meters.",
                          "Final Velocity:  10 meters per second.", ""}, spoken.ToString().Split({Environment.NewLine}, StringSplitOptions.None))
        End Using
    End Sub

End Class
