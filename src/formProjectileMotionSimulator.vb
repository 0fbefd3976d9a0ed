Public Class formProjectileMotionSimulator
    ' Define variables relating to the ball, ground, path, Physics and other components.
    Dim path() As Rectangle, pathSize, n As Integer
    Dim pathX, pathY As Double
    Dim ball As Rectangle
    Dim ballX, ballY As Double
    Dim physics As Physics
    Dim ground As Rectangle

    ' Create variable for interacting with SAPI.
    Dim SAPI

    Private Sub formProjectileMotionSimulator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Create Physics object.
        physics = New Physics(nudInitialHeight.Value, nudInitialVelocity.Value, nudAngle.Value)
        showResults() ' Show the results of the default inputs.

        ' Create the Windows speech voice.
        SAPI = CreateObject("SAPI.SpVoice")

        path = New Rectangle(1) {} ' Initialize path array with 2 elements.
        n = 0 ' Set path array to first element.

        ' Scale the x and y coordinates to the real numbers. Subtract from the y coordinate to display it from the bottom up (controls positive orientation).
        pathX = 10
        ' Ten pixels per meter, with y flipped so height grows upward from pixel row 460. A 10 m
        ' launch height puts the path at row 360 and the ball, drawn 10 pixels higher, at row 350.
        pathY = 460 - 10 * physics.getPositionY()
        ballX = 0
        ballY = 450 - 10 * physics.getPositionY()

        ' The designer starts Timer1 enabled, so it is switched off here; otherwise a tick would
        ' run the flight before Simulate is pressed.
        Timer1.Enabled = False ' Set timer to not enabled.
        btnCompute.Enabled = False ' Disable (grey-out) computation button.
        btnSimulate.Enabled = True ' Enable simulate button.
    End Sub

    ''' <summary>
    ''' One tick runs the whole flight in a loop and then stops the timer, so the 1 ms interval only
    ''' sets how soon the animation begins.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim time As Double = 0 ' Create time variable and set to 0.

        ' Loop while y is not negative.
        While physics.getPositionY >= 0
            ' Set physics object time.
            physics.setTime(time)

            physics.setPositionX() ' Set physics ball x value.
            physics.setPositionY() ' Set physics ball y value.
            ' Each step is 0.025 s, so there are 40 steps per second; at time 0.5 s, n is 20. The
            ' Double is rounded to Integer on assignment.
            n = 40 * time ' Multiply Physics time up to 40.

            ' Scale x and y to real numbers.
            pathX = 10 + 10 * physics.getPositionX()
            pathY = 460 - 10 * physics.getPositionY()

            ' Set ball x and y.
            ballX = 10 * physics.getPositionX()
            ballY = 450 - 10 * physics.getPositionY()

            ' Refresh repaints at once. The loop holds the UI thread, so without it only the last
            ' frame would show.
            Refresh() ' Refresh the components on screen.
            time += 0.025 ' Increment time.
        End While

        Timer1.Enabled = False ' Set timer to not enabled.
        btnSimulate.Enabled = True ' Enable simulate button.
    End Sub

    Private Sub btnCompute_Click(sender As Object, e As EventArgs) Handles btnCompute.Click
        physics = New Physics(nudInitialHeight.Value, nudInitialVelocity.Value, nudAngle.Value) ' Create new Physics object with values provided from UI.
        showResults() ' Show the results of the new inputs.

        path = New Rectangle(1) {} ' Set path array size to 2 elements.
        n = 0 ' Set n to 0 to mark the start of the Physics object array.

        ' Scale all values to real numbers.
        pathX = 10
        pathY = 460 - 10 * physics.getPositionY()
        ballX = 0
        ballY = 450 - 10 * physics.getPositionY()

        Refresh() ' Refresh all components on screen.

        btnCompute.Enabled = False ' Disable (grey-out) computation button.
        btnSimulate.Enabled = True ' Enable simulation button.
    End Sub

    Private Sub btnSimulate_Click(sender As Object, e As EventArgs) Handles btnSimulate.Click
        physics = New Physics(nudInitialHeight.Value, nudInitialVelocity.Value, nudAngle.Value) ' Create new Physics object with values provided from UI.

        ' One slot per 0.025 s step: a 3 s flight gives 121, and Rectangle(121) has 122 elements
        ' because VB takes the upper bound.
        pathSize = 1 + physics.getTimeFinal / 0.025 ' Calculate path size based on final time.
        path = New Rectangle(pathSize) {} ' Set path array size to incremented path size.

        ' Scale all values to real numbers.
        pathX = 10
        pathY = 460 - 10 * physics.getPositionY()
        ballX = 0
        ballY = 450 - 10 * physics.getPositionY()

        Timer1.Enabled = True ' Enable timer.
        btnSimulate.Enabled = False ' Disable (grey-out) simulation button.
    End Sub

    ''' <summary>
    ''' Paints the ground, the path so far and the ball each time Refresh is called.
    ''' </summary>
    Private Sub formProjectileMotionSimulator_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Fill the ground from pixel row 460, where the y scale starts, to the bottom.
        ground = New Rectangle(0, 460, ClientSize.Width, ClientSize.Height - 460)
        e.Graphics.FillRectangle(Brushes.ForestGreen, ground)

        ' Store the current path point, then draw every point stored so far.
        path(n) = New Rectangle(pathX, pathY, 2, 2)
        For Each point As Rectangle In path
            e.Graphics.FillRectangle(Brushes.White, point)
        Next

        ' Draw the ball with its top-left corner at the ball coordinates.
        ball = New Rectangle(ballX, ballY, 10, 10)
        e.Graphics.FillEllipse(Brushes.Red, ball)
    End Sub

    ''' <summary>
    ''' Shows the Physics results, rounded to two decimals, in the labels at the foot of the window.
    ''' </summary>
    Private Sub showResults()
        lblTimeFinal.Text = "Final Time: " & Math.Round(physics.getTimeFinal(), 2) & " s"
        lblDistanceTravelled.Text = "Distance Travelled: " & Math.Round(physics.getDistanceTravelled(), 2) & " m"
        lblHeightMax.Text = "Maximum Height: " & Math.Round(physics.getHeightMax(), 2) & " m"
        lblVelocityFinal.Text = "Final Velocity: " & Math.Round(physics.getVelocityFinal(), 2) & " m/s"
    End Sub

    ''' <summary>
    ''' Any input change makes the computed flight stale, so Compute must run before Simulate is
    ''' allowed again.
    ''' </summary>
    Private Sub nudInitialHeight_ValueChanged(sender As Object, e As EventArgs) Handles nudInitialHeight.ValueChanged
        btnCompute.Enabled = True ' Enable compute button.
        btnSimulate.Enabled = False ' Disable (grey-out) simulation button.
    End Sub

    Private Sub nudInitialVelocity_ValueChanged(sender As Object, e As EventArgs) Handles nudInitialVelocity.ValueChanged
        btnCompute.Enabled = True ' Enable compute button.
        btnSimulate.Enabled = False ' Disable (grey-out) simulation button.
    End Sub

    Private Sub nudAngle_ValueChanged(sender As Object, e As EventArgs) Handles nudAngle.ValueChanged
        btnCompute.Enabled = True ' Enable compute button.
        btnSimulate.Enabled = False ' Disable (grey-out) simulation button.
    End Sub

    Private Sub mnuFileExit_Click(sender As Object, e As EventArgs) Handles mnuFileExit.Click
        Application.Exit() ' Exit application.
    End Sub

    ''' <summary>
    ''' Values are rounded to two decimals, so 2.876 becomes 2.88. Str puts a leading space before
    ''' non-negative numbers.
    ''' </summary>
    Private Sub mnuTTSReadResults_Click(sender As Object, e As EventArgs) Handles mnuTTSReadResults.Click
        ' For each result, have SAPI read it.
        SAPI.speak("Final Time: " & (Str(Math.Round(physics.getTimeFinal(), 2))) & " seconds.")
        SAPI.speak("Distance Travelled: " & (Str(Math.Round(physics.getDistanceTravelled(), 2))) & " meters.")
        SAPI.speak("Maximum Height: " & (Str(Math.Round(physics.getHeightMax(), 2))) & " meters.")
        SAPI.speak("Final Velocity: " & (Str(Math.Round(physics.getVelocityFinal(), 2))) & " meters per second.")
    End Sub
End Class
