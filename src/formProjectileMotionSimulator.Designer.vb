<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formProjectileMotionSimulator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblInitialHeight = New System.Windows.Forms.Label()
        Me.nudInitialHeight = New System.Windows.Forms.NumericUpDown()
        Me.lblInitialVelocity = New System.Windows.Forms.Label()
        Me.nudInitialVelocity = New System.Windows.Forms.NumericUpDown()
        Me.lblAngle = New System.Windows.Forms.Label()
        Me.nudAngle = New System.Windows.Forms.NumericUpDown()
        Me.btnCompute = New System.Windows.Forms.Button()
        Me.btnSimulate = New System.Windows.Forms.Button()
        Me.msMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblTimeFinal = New System.Windows.Forms.Label()
        Me.lblDistanceTravelled = New System.Windows.Forms.Label()
        Me.lblHeightMax = New System.Windows.Forms.Label()
        Me.lblVelocityFinal = New System.Windows.Forms.Label()
        Me.mnuTTS = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTTSReadResults = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.nudInitialHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInitialVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'lblInitialHeight
        '
        Me.lblInitialHeight.AutoSize = True
        Me.lblInitialHeight.BackColor = System.Drawing.Color.Transparent
        Me.lblInitialHeight.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitialHeight.Location = New System.Drawing.Point(9, 35)
        Me.lblInitialHeight.Name = "lblInitialHeight"
        Me.lblInitialHeight.Size = New System.Drawing.Size(103, 17)
        Me.lblInitialHeight.TabIndex = 0
        Me.lblInitialHeight.Text = "Initial Height (m)"
        '
        'nudInitialHeight
        '
        Me.nudInitialHeight.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudInitialHeight.Location = New System.Drawing.Point(12, 55)
        Me.nudInitialHeight.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudInitialHeight.Name = "nudInitialHeight"
        Me.nudInitialHeight.Size = New System.Drawing.Size(120, 29)
        Me.nudInitialHeight.TabIndex = 1
        Me.nudInitialHeight.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblInitialVelocity
        '
        Me.lblInitialVelocity.AutoSize = True
        Me.lblInitialVelocity.BackColor = System.Drawing.Color.Transparent
        Me.lblInitialVelocity.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitialVelocity.Location = New System.Drawing.Point(139, 35)
        Me.lblInitialVelocity.Name = "lblInitialVelocity"
        Me.lblInitialVelocity.Size = New System.Drawing.Size(121, 17)
        Me.lblInitialVelocity.TabIndex = 2
        Me.lblInitialVelocity.Text = "Initial Velocity (m/s)"
        '
        'nudInitialVelocity
        '
        Me.nudInitialVelocity.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudInitialVelocity.Location = New System.Drawing.Point(142, 55)
        Me.nudInitialVelocity.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudInitialVelocity.Name = "nudInitialVelocity"
        Me.nudInitialVelocity.Size = New System.Drawing.Size(120, 29)
        Me.nudInitialVelocity.TabIndex = 3
        Me.nudInitialVelocity.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'lblAngle
        '
        Me.lblAngle.AutoSize = True
        Me.lblAngle.BackColor = System.Drawing.Color.Transparent
        Me.lblAngle.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngle.Location = New System.Drawing.Point(269, 35)
        Me.lblAngle.Name = "lblAngle"
        Me.lblAngle.Size = New System.Drawing.Size(58, 17)
        Me.lblAngle.TabIndex = 4
        Me.lblAngle.Text = "Angle (°)"
        '
        'nudAngle
        '
        Me.nudAngle.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAngle.Location = New System.Drawing.Point(272, 55)
        Me.nudAngle.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.nudAngle.Name = "nudAngle"
        Me.nudAngle.Size = New System.Drawing.Size(120, 29)
        Me.nudAngle.TabIndex = 5
        Me.nudAngle.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'btnCompute
        '
        Me.btnCompute.BackColor = System.Drawing.Color.White
        Me.btnCompute.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompute.Location = New System.Drawing.Point(402, 55)
        Me.btnCompute.Name = "btnCompute"
        Me.btnCompute.Size = New System.Drawing.Size(120, 30)
        Me.btnCompute.TabIndex = 6
        Me.btnCompute.Text = "Compute"
        Me.btnCompute.UseVisualStyleBackColor = False
        '
        'btnSimulate
        '
        Me.btnSimulate.BackColor = System.Drawing.Color.White
        Me.btnSimulate.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimulate.Location = New System.Drawing.Point(532, 55)
        Me.btnSimulate.Name = "btnSimulate"
        Me.btnSimulate.Size = New System.Drawing.Size(120, 30)
        Me.btnSimulate.TabIndex = 7
        Me.btnSimulate.Text = "Simulate"
        Me.btnSimulate.UseVisualStyleBackColor = False
        '
        'msMenuStrip
        '
        Me.msMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuTTS})
        Me.msMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.msMenuStrip.Name = "msMenuStrip"
        Me.msMenuStrip.Size = New System.Drawing.Size(1192, 24)
        Me.msMenuStrip.TabIndex = 8
        Me.msMenuStrip.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(152, 22)
        Me.mnuFileExit.Text = "E&xit"
        '
        'lblTimeFinal
        '
        Me.lblTimeFinal.AutoSize = True
        Me.lblTimeFinal.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeFinal.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeFinal.ForeColor = System.Drawing.Color.White
        Me.lblTimeFinal.Location = New System.Drawing.Point(8, 480)
        Me.lblTimeFinal.Name = "lblTimeFinal"
        Me.lblTimeFinal.Size = New System.Drawing.Size(87, 21)
        Me.lblTimeFinal.TabIndex = 9
        Me.lblTimeFinal.Text = "Final Time:"
        '
        'lblDistanceTravelled
        '
        Me.lblDistanceTravelled.AutoSize = True
        Me.lblDistanceTravelled.BackColor = System.Drawing.Color.Transparent
        Me.lblDistanceTravelled.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDistanceTravelled.ForeColor = System.Drawing.Color.White
        Me.lblDistanceTravelled.Location = New System.Drawing.Point(8, 501)
        Me.lblDistanceTravelled.Name = "lblDistanceTravelled"
        Me.lblDistanceTravelled.Size = New System.Drawing.Size(147, 21)
        Me.lblDistanceTravelled.TabIndex = 10
        Me.lblDistanceTravelled.Text = "Distance Travelled:"
        '
        'lblHeightMax
        '
        Me.lblHeightMax.AutoSize = True
        Me.lblHeightMax.BackColor = System.Drawing.Color.Transparent
        Me.lblHeightMax.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightMax.ForeColor = System.Drawing.Color.White
        Me.lblHeightMax.Location = New System.Drawing.Point(8, 522)
        Me.lblHeightMax.Name = "lblHeightMax"
        Me.lblHeightMax.Size = New System.Drawing.Size(140, 21)
        Me.lblHeightMax.TabIndex = 11
        Me.lblHeightMax.Text = "Maximum Height:"
        '
        'lblVelocityFinal
        '
        Me.lblVelocityFinal.AutoSize = True
        Me.lblVelocityFinal.BackColor = System.Drawing.Color.Transparent
        Me.lblVelocityFinal.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocityFinal.ForeColor = System.Drawing.Color.White
        Me.lblVelocityFinal.Location = New System.Drawing.Point(8, 543)
        Me.lblVelocityFinal.Name = "lblVelocityFinal"
        Me.lblVelocityFinal.Size = New System.Drawing.Size(110, 21)
        Me.lblVelocityFinal.TabIndex = 12
        Me.lblVelocityFinal.Text = "Final Velocity:"
        '
        'mnuTTS
        '
        Me.mnuTTS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTTSReadResults})
        Me.mnuTTS.Name = "mnuTTS"
        Me.mnuTTS.Size = New System.Drawing.Size(37, 20)
        Me.mnuTTS.Text = "&TTS"
        '
        'mnuTTSReadResults
        '
        Me.mnuTTSReadResults.Name = "mnuTTSReadResults"
        Me.mnuTTSReadResults.Size = New System.Drawing.Size(152, 22)
        Me.mnuTTSReadResults.Text = "&Read Results"
        '
        'formProjectileMotionSimulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.ClientSize = New System.Drawing.Size(1192, 573)
        Me.Controls.Add(Me.lblVelocityFinal)
        Me.Controls.Add(Me.lblHeightMax)
        Me.Controls.Add(Me.lblDistanceTravelled)
        Me.Controls.Add(Me.lblTimeFinal)
        Me.Controls.Add(Me.btnSimulate)
        Me.Controls.Add(Me.btnCompute)
        Me.Controls.Add(Me.nudAngle)
        Me.Controls.Add(Me.lblAngle)
        Me.Controls.Add(Me.nudInitialVelocity)
        Me.Controls.Add(Me.lblInitialVelocity)
        Me.Controls.Add(Me.nudInitialHeight)
        Me.Controls.Add(Me.lblInitialHeight)
        Me.Controls.Add(Me.msMenuStrip)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.msMenuStrip
        Me.Name = "formProjectileMotionSimulator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Projectile Motion Simulator"
        CType(Me.nudInitialHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInitialVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msMenuStrip.ResumeLayout(False)
        Me.msMenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblInitialHeight As System.Windows.Forms.Label
    Friend WithEvents nudInitialHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInitialVelocity As System.Windows.Forms.Label
    Friend WithEvents nudInitialVelocity As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAngle As System.Windows.Forms.Label
    Friend WithEvents nudAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCompute As System.Windows.Forms.Button
    Friend WithEvents btnSimulate As System.Windows.Forms.Button
    Friend WithEvents msMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTimeFinal As System.Windows.Forms.Label
    Friend WithEvents lblDistanceTravelled As System.Windows.Forms.Label
    Friend WithEvents lblHeightMax As System.Windows.Forms.Label
    Friend WithEvents lblVelocityFinal As System.Windows.Forms.Label
    Friend WithEvents mnuTTS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTTSReadResults As System.Windows.Forms.ToolStripMenuItem

End Class
