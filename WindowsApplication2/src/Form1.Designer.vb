<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mp = New AxMCIACTIVEXCONTROLLib.AxMCIActiveXcontrol
        Me.bar1 = New System.Windows.Forms.ProgressBar
        Me.bar2 = New System.Windows.Forms.ProgressBar
        Me.bar3 = New System.Windows.Forms.ProgressBar
        Me.bar4 = New System.Windows.Forms.ProgressBar
        Me.t1 = New System.Windows.Forms.Timer(Me.components)
        Me.t2 = New System.Windows.Forms.Timer(Me.components)
        Me.tb1 = New System.Windows.Forms.TextBox
        Me.t3 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.mp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mp
        '
        Me.mp.Enabled = True
        Me.mp.Location = New System.Drawing.Point(13, 23)
        Me.mp.Name = "mp"
        Me.mp.OcxState = CType(resources.GetObject("mp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mp.Size = New System.Drawing.Size(100, 50)
        Me.mp.TabIndex = 0
        Me.mp.Visible = False
        '
        'bar1
        '
        Me.bar1.Location = New System.Drawing.Point(110, 90)
        Me.bar1.Name = "bar1"
        Me.bar1.Size = New System.Drawing.Size(419, 56)
        Me.bar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.bar1.TabIndex = 1
        '
        'bar2
        '
        Me.bar2.Location = New System.Drawing.Point(110, 191)
        Me.bar2.Name = "bar2"
        Me.bar2.Size = New System.Drawing.Size(419, 56)
        Me.bar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.bar2.TabIndex = 2
        Me.bar2.Value = 100
        '
        'bar3
        '
        Me.bar3.Location = New System.Drawing.Point(110, 294)
        Me.bar3.Name = "bar3"
        Me.bar3.Size = New System.Drawing.Size(419, 56)
        Me.bar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.bar3.TabIndex = 3
        '
        'bar4
        '
        Me.bar4.Location = New System.Drawing.Point(110, 395)
        Me.bar4.Name = "bar4"
        Me.bar4.Size = New System.Drawing.Size(419, 56)
        Me.bar4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.bar4.TabIndex = 4
        Me.bar4.Value = 100
        '
        't1
        '
        Me.t1.Enabled = True
        '
        'tb1
        '
        Me.tb1.Font = New System.Drawing.Font("Flame", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1.ForeColor = System.Drawing.Color.Red
        Me.tb1.Location = New System.Drawing.Point(700, 23)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(517, 45)
        Me.tb1.TabIndex = 5
        Me.tb1.Text = "   64 k Intro - TG07 by Nova"
        '
        't3
        '
        Me.t3.Enabled = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(677, 561)
        Me.Controls.Add(Me.tb1)
        Me.Controls.Add(Me.bar4)
        Me.Controls.Add(Me.bar3)
        Me.Controls.Add(Me.bar2)
        Me.Controls.Add(Me.bar1)
        Me.Controls.Add(Me.mp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "64k intro"
        CType(Me.mp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mp As AxMCIACTIVEXCONTROLLib.AxMCIActiveXcontrol
    Friend WithEvents bar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents bar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents bar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents bar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents t1 As System.Windows.Forms.Timer
    Friend WithEvents t2 As System.Windows.Forms.Timer
    Friend WithEvents tb1 As System.Windows.Forms.TextBox
    Friend WithEvents t3 As System.Windows.Forms.Timer

End Class
