''' <summary>
''' Models a projectile launched from a given height at a speed and an angle in degrees, under
''' gravity of -9.8. The constructor computes landing time, range, peak height and impact speed
''' once, and callers then step time with setTime before updating the position.
''' </summary>
Public Class Physics

    Dim heightInitial As Integer
    Dim velocityInitial As Integer
    Dim angle As Integer

    Dim time As Double
    Dim positionX As Double
    Dim velocityX As Double
    Dim positionY As Double
    Dim velocityY As Double
    Dim accelGravity As Double

    Dim timeFinal As Double
    Dim distanceTravelled As Double
    Dim timeHeightMax As Double
    Dim heightMax As Double
    Dim velocityFinal As Double

    Sub New(h As Integer, v As Integer, a As Integer)
        heightInitial = h
        velocityInitial = v
        angle = a

        time = 0
        positionX = 0
        velocityX = velocityInitial * Math.Cos(angle * Math.PI / 180)
        positionY = heightInitial
        velocityY = velocityInitial * Math.Sin(angle * Math.PI / 180)
        accelGravity = -9.8

        ' Landing time is the positive root of h + vy*t + 0.5*g*t^2 = 0, which is the minus branch
        ' because g is negative; for example h=0, v=10, a=90 gives 20/9.8, about 2.04.
        timeFinal = ((-1 * velocityY) - Math.Sqrt(Math.Pow(velocityY, 2) - (2 * accelGravity * heightInitial))) / accelGravity
        distanceTravelled = velocityX * timeFinal
        ' Averages the two roots to get the time of the peak; in that example the other root is 0,
        ' so the peak comes at about 1.02.
        timeHeightMax = (timeFinal + ((-1 * velocityY) + Math.Sqrt(Math.Pow(velocityY, 2) - (2 * accelGravity * heightInitial))) / accelGravity) / 2
        heightMax = heightInitial + (velocityY * timeHeightMax) + (0.5 * accelGravity * Math.Pow(timeHeightMax, 2))
        velocityFinal = Math.Sqrt(Math.Pow(velocityX, 2) + Math.Pow((velocityY + (accelGravity * timeFinal)), 2))
    End Sub

    Function getTime()
        Return time
    End Function

    Function getPositionX()
        Return positionX
    End Function

    Function getPositionY()
        Return positionY
    End Function

    Function getTimeFinal()
        Return timeFinal
    End Function

    Function getDistanceTravelled()
        Return distanceTravelled
    End Function

    Function getHeightMax()
        Return heightMax
    End Function

    Function getVelocityFinal()
        Return velocityFinal
    End Function

    Sub setTime(t As Double)
        time = t
    End Sub

    Sub setPositionX()
        ' Uses the time last stored by setTime, so setTime must be called first.
        positionX = velocityX * time
    End Sub

    Sub setPositionY()
        positionY = heightInitial + (velocityY * time) + (0.5 * accelGravity * Math.Pow(time, 2))
    End Sub

End Class
