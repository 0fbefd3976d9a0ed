Public Class PhysicsTests

    ' Launched level from 20 m at 10 m/s: the landing root is sqrt(2 * 20 / 9.8) s, the vertex is
    ' at the launch (0 s), and the final velocity joins 10 m/s across with 9.8 * t down.
    <Fact>
    Sub LaunchFromHeightAtZeroDegrees()
        Dim physics As New MP4Project.Physics(20, 10, 0)

        Assert.Equal(2.0203, physics.getTimeFinal(), 4)
        Assert.Equal(20.203, physics.getDistanceTravelled(), 3)
        Assert.Equal(20.0, physics.getHeightMax(), 4)
        Assert.Equal(22.181, physics.getVelocityFinal(), 3)
    End Sub

End Class
