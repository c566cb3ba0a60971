<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBinaryDeskClock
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBinaryDeskClock))
        Me.picHour11 = New System.Windows.Forms.PictureBox
        Me.picHour12 = New System.Windows.Forms.PictureBox
        Me.picHour21 = New System.Windows.Forms.PictureBox
        Me.picHour22 = New System.Windows.Forms.PictureBox
        Me.picHour23 = New System.Windows.Forms.PictureBox
        Me.picHour24 = New System.Windows.Forms.PictureBox
        Me.picMinute11 = New System.Windows.Forms.PictureBox
        Me.picMinute12 = New System.Windows.Forms.PictureBox
        Me.picMinute13 = New System.Windows.Forms.PictureBox
        Me.picMinute21 = New System.Windows.Forms.PictureBox
        Me.picMinute22 = New System.Windows.Forms.PictureBox
        Me.picMinute23 = New System.Windows.Forms.PictureBox
        Me.picMinute24 = New System.Windows.Forms.PictureBox
        Me.picSecond24 = New System.Windows.Forms.PictureBox
        Me.picSecond23 = New System.Windows.Forms.PictureBox
        Me.picSecond22 = New System.Windows.Forms.PictureBox
        Me.picSecond21 = New System.Windows.Forms.PictureBox
        Me.picSecond13 = New System.Windows.Forms.PictureBox
        Me.picSecond12 = New System.Windows.Forms.PictureBox
        Me.picSecond11 = New System.Windows.Forms.PictureBox
        Me.tmrSecond = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picHour11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHour12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHour21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHour22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHour23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHour24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinute24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSecond11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picHour11
        '
        Me.picHour11.Image = CType(resources.GetObject("picHour11.Image"), System.Drawing.Image)
        Me.picHour11.Location = New System.Drawing.Point(12, 84)
        Me.picHour11.Name = "picHour11"
        Me.picHour11.Size = New System.Drawing.Size(18, 18)
        Me.picHour11.TabIndex = 10
        Me.picHour11.TabStop = False
        '
        'picHour12
        '
        Me.picHour12.Image = CType(resources.GetObject("picHour12.Image"), System.Drawing.Image)
        Me.picHour12.Location = New System.Drawing.Point(12, 60)
        Me.picHour12.Name = "picHour12"
        Me.picHour12.Size = New System.Drawing.Size(18, 18)
        Me.picHour12.TabIndex = 11
        Me.picHour12.TabStop = False
        '
        'picHour21
        '
        Me.picHour21.Image = CType(resources.GetObject("picHour21.Image"), System.Drawing.Image)
        Me.picHour21.Location = New System.Drawing.Point(36, 84)
        Me.picHour21.Name = "picHour21"
        Me.picHour21.Size = New System.Drawing.Size(18, 18)
        Me.picHour21.TabIndex = 12
        Me.picHour21.TabStop = False
        '
        'picHour22
        '
        Me.picHour22.Image = CType(resources.GetObject("picHour22.Image"), System.Drawing.Image)
        Me.picHour22.Location = New System.Drawing.Point(36, 60)
        Me.picHour22.Name = "picHour22"
        Me.picHour22.Size = New System.Drawing.Size(18, 18)
        Me.picHour22.TabIndex = 13
        Me.picHour22.TabStop = False
        '
        'picHour23
        '
        Me.picHour23.Image = CType(resources.GetObject("picHour23.Image"), System.Drawing.Image)
        Me.picHour23.Location = New System.Drawing.Point(36, 36)
        Me.picHour23.Name = "picHour23"
        Me.picHour23.Size = New System.Drawing.Size(18, 18)
        Me.picHour23.TabIndex = 14
        Me.picHour23.TabStop = False
        '
        'picHour24
        '
        Me.picHour24.Image = CType(resources.GetObject("picHour24.Image"), System.Drawing.Image)
        Me.picHour24.Location = New System.Drawing.Point(36, 12)
        Me.picHour24.Name = "picHour24"
        Me.picHour24.Size = New System.Drawing.Size(18, 18)
        Me.picHour24.TabIndex = 15
        Me.picHour24.TabStop = False
        '
        'picMinute11
        '
        Me.picMinute11.Image = CType(resources.GetObject("picMinute11.Image"), System.Drawing.Image)
        Me.picMinute11.Location = New System.Drawing.Point(60, 84)
        Me.picMinute11.Name = "picMinute11"
        Me.picMinute11.Size = New System.Drawing.Size(18, 18)
        Me.picMinute11.TabIndex = 16
        Me.picMinute11.TabStop = False
        '
        'picMinute12
        '
        Me.picMinute12.Image = CType(resources.GetObject("picMinute12.Image"), System.Drawing.Image)
        Me.picMinute12.Location = New System.Drawing.Point(60, 60)
        Me.picMinute12.Name = "picMinute12"
        Me.picMinute12.Size = New System.Drawing.Size(18, 18)
        Me.picMinute12.TabIndex = 17
        Me.picMinute12.TabStop = False
        '
        'picMinute13
        '
        Me.picMinute13.Image = CType(resources.GetObject("picMinute13.Image"), System.Drawing.Image)
        Me.picMinute13.Location = New System.Drawing.Point(60, 36)
        Me.picMinute13.Name = "picMinute13"
        Me.picMinute13.Size = New System.Drawing.Size(18, 18)
        Me.picMinute13.TabIndex = 18
        Me.picMinute13.TabStop = False
        '
        'picMinute21
        '
        Me.picMinute21.Image = CType(resources.GetObject("picMinute21.Image"), System.Drawing.Image)
        Me.picMinute21.Location = New System.Drawing.Point(84, 84)
        Me.picMinute21.Name = "picMinute21"
        Me.picMinute21.Size = New System.Drawing.Size(18, 18)
        Me.picMinute21.TabIndex = 19
        Me.picMinute21.TabStop = False
        '
        'picMinute22
        '
        Me.picMinute22.Image = CType(resources.GetObject("picMinute22.Image"), System.Drawing.Image)
        Me.picMinute22.Location = New System.Drawing.Point(84, 60)
        Me.picMinute22.Name = "picMinute22"
        Me.picMinute22.Size = New System.Drawing.Size(18, 18)
        Me.picMinute22.TabIndex = 20
        Me.picMinute22.TabStop = False
        '
        'picMinute23
        '
        Me.picMinute23.Image = CType(resources.GetObject("picMinute23.Image"), System.Drawing.Image)
        Me.picMinute23.Location = New System.Drawing.Point(84, 36)
        Me.picMinute23.Name = "picMinute23"
        Me.picMinute23.Size = New System.Drawing.Size(18, 18)
        Me.picMinute23.TabIndex = 21
        Me.picMinute23.TabStop = False
        '
        'picMinute24
        '
        Me.picMinute24.Image = CType(resources.GetObject("picMinute24.Image"), System.Drawing.Image)
        Me.picMinute24.Location = New System.Drawing.Point(84, 12)
        Me.picMinute24.Name = "picMinute24"
        Me.picMinute24.Size = New System.Drawing.Size(18, 18)
        Me.picMinute24.TabIndex = 22
        Me.picMinute24.TabStop = False
        '
        'picSecond24
        '
        Me.picSecond24.Image = CType(resources.GetObject("picSecond24.Image"), System.Drawing.Image)
        Me.picSecond24.Location = New System.Drawing.Point(132, 12)
        Me.picSecond24.Name = "picSecond24"
        Me.picSecond24.Size = New System.Drawing.Size(18, 18)
        Me.picSecond24.TabIndex = 29
        Me.picSecond24.TabStop = False
        '
        'picSecond23
        '
        Me.picSecond23.Image = CType(resources.GetObject("picSecond23.Image"), System.Drawing.Image)
        Me.picSecond23.Location = New System.Drawing.Point(132, 36)
        Me.picSecond23.Name = "picSecond23"
        Me.picSecond23.Size = New System.Drawing.Size(18, 18)
        Me.picSecond23.TabIndex = 28
        Me.picSecond23.TabStop = False
        '
        'picSecond22
        '
        Me.picSecond22.Image = CType(resources.GetObject("picSecond22.Image"), System.Drawing.Image)
        Me.picSecond22.Location = New System.Drawing.Point(132, 60)
        Me.picSecond22.Name = "picSecond22"
        Me.picSecond22.Size = New System.Drawing.Size(18, 18)
        Me.picSecond22.TabIndex = 27
        Me.picSecond22.TabStop = False
        '
        'picSecond21
        '
        Me.picSecond21.Image = CType(resources.GetObject("picSecond21.Image"), System.Drawing.Image)
        Me.picSecond21.Location = New System.Drawing.Point(132, 84)
        Me.picSecond21.Name = "picSecond21"
        Me.picSecond21.Size = New System.Drawing.Size(18, 18)
        Me.picSecond21.TabIndex = 26
        Me.picSecond21.TabStop = False
        '
        'picSecond13
        '
        Me.picSecond13.Image = CType(resources.GetObject("picSecond13.Image"), System.Drawing.Image)
        Me.picSecond13.Location = New System.Drawing.Point(108, 36)
        Me.picSecond13.Name = "picSecond13"
        Me.picSecond13.Size = New System.Drawing.Size(18, 18)
        Me.picSecond13.TabIndex = 25
        Me.picSecond13.TabStop = False
        '
        'picSecond12
        '
        Me.picSecond12.Image = CType(resources.GetObject("picSecond12.Image"), System.Drawing.Image)
        Me.picSecond12.Location = New System.Drawing.Point(108, 60)
        Me.picSecond12.Name = "picSecond12"
        Me.picSecond12.Size = New System.Drawing.Size(18, 18)
        Me.picSecond12.TabIndex = 24
        Me.picSecond12.TabStop = False
        '
        'picSecond11
        '
        Me.picSecond11.Image = CType(resources.GetObject("picSecond11.Image"), System.Drawing.Image)
        Me.picSecond11.Location = New System.Drawing.Point(108, 84)
        Me.picSecond11.Name = "picSecond11"
        Me.picSecond11.Size = New System.Drawing.Size(18, 18)
        Me.picSecond11.TabIndex = 23
        Me.picSecond11.TabStop = False
        '
        'tmrSecond
        '
        Me.tmrSecond.Enabled = True
        Me.tmrSecond.Interval = 1000
        '
        'frmBinaryDeskClock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(166, 111)
        Me.Controls.Add(Me.picSecond24)
        Me.Controls.Add(Me.picSecond23)
        Me.Controls.Add(Me.picSecond22)
        Me.Controls.Add(Me.picSecond21)
        Me.Controls.Add(Me.picSecond13)
        Me.Controls.Add(Me.picSecond12)
        Me.Controls.Add(Me.picSecond11)
        Me.Controls.Add(Me.picMinute24)
        Me.Controls.Add(Me.picMinute23)
        Me.Controls.Add(Me.picMinute22)
        Me.Controls.Add(Me.picMinute21)
        Me.Controls.Add(Me.picMinute13)
        Me.Controls.Add(Me.picMinute12)
        Me.Controls.Add(Me.picMinute11)
        Me.Controls.Add(Me.picHour24)
        Me.Controls.Add(Me.picHour23)
        Me.Controls.Add(Me.picHour22)
        Me.Controls.Add(Me.picHour21)
        Me.Controls.Add(Me.picHour12)
        Me.Controls.Add(Me.picHour11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmBinaryDeskClock"
        Me.Text = "Binary Clock"
        CType(Me.picHour11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHour12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHour21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHour22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHour23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHour24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinute24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSecond11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picHour11 As System.Windows.Forms.PictureBox
    Friend WithEvents picHour12 As System.Windows.Forms.PictureBox
    Friend WithEvents picHour21 As System.Windows.Forms.PictureBox
    Friend WithEvents picHour22 As System.Windows.Forms.PictureBox
    Friend WithEvents picHour23 As System.Windows.Forms.PictureBox
    Friend WithEvents picHour24 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute11 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute12 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute13 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute21 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute22 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute23 As System.Windows.Forms.PictureBox
    Friend WithEvents picMinute24 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond24 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond23 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond22 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond21 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond13 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond12 As System.Windows.Forms.PictureBox
    Friend WithEvents picSecond11 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrSecond As System.Windows.Forms.Timer

End Class
