<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formIntro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formIntro))
        Me.SplashTimer = New System.Windows.Forms.Timer(Me.components)
        Me.splashProgressBar = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'SplashTimer
        '
        Me.SplashTimer.Interval = 50
        '
        'splashProgressBar
        '
        Me.splashProgressBar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.splashProgressBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.splashProgressBar.ForeColor = System.Drawing.Color.Purple
        Me.splashProgressBar.Location = New System.Drawing.Point(0, 606)
        Me.splashProgressBar.Name = "splashProgressBar"
        Me.splashProgressBar.Size = New System.Drawing.Size(997, 24)
        Me.splashProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.splashProgressBar.TabIndex = 0
        '
        'formIntro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LawnGreen
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(997, 630)
        Me.Controls.Add(Me.splashProgressBar)
        Me.Name = "formIntro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Euro 2012 Application"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplashTimer As System.Windows.Forms.Timer
    Friend WithEvents splashProgressBar As System.Windows.Forms.ProgressBar
End Class
