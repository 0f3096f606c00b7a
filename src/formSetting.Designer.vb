<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formSetting))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(79, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(646, 290)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Program Settings"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"GMT/UTC -11   ", "GMT/UTC -10   ", "GMT/UTC -9      AKST (Alaska Standard Time)", "GMT/UTC -8      AKDT (Alaska Daylight Time)", "GMT/UTC -7      MST (Mountain Standard Time)", "GMT/UTC -6      CST  (Central Standard Time)", "GMT/UTC -5      EST   (Eastern Starndard Time) Toronto", "GMT/UTC -4      AST  (Atlantic Standard Time)", "GMT/UTC -3      ADT (Atlantic Daylight Time) (Argentina)", "GMT/UTC -2      WGST(Western Greenland Summer Time)", "GMT/UTC -1      EGT(East Greenland Time)", "GMT/UTC           Greenwich Mean Time (London, Dublin, Lisbon)", "GMT/UTC +1      IST,CET      (Irish Summer Time)", "GMT/UTC +2      CEST", "GMT/UTC +3      AST     (Arab Standard Time) (Lebanon, Kuwait, Riyadh)", "GMT/UTC +4      AMT   (Armenia Time) ", "GMT/UTC +5      AMST (Armenia Summer Time)   ", "GMT/UTC +6      BST     (Bangladesh Standard Time)", "GMT/UTC +7      ICT      (Indochina Time)", "GMT/UTC +8      ACT    (ASEAN Common Time)", "GMT/UTC +9      KST    (Korea Standard Time)", "GMT/UTC +10    AEST (Australian Eastern Standard Time)", "GMT/UTC +11    AEDT (Australian Eastern Daylight Time)"})
        Me.ListBox1.Location = New System.Drawing.Point(163, 62)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(420, 199)
        Me.ListBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(78, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Time Zone: "
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PaleGreen
        Me.Button1.Location = New System.Drawing.Point(660, 354)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 63)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'formSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(830, 421)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "formSetting"
        Me.Text = "Euro 2012 Fixtures, Matches, Tables, Predictions -"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
