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
        Me.components = New System.ComponentModel.Container()
        Me.GameTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScoreLbl = New System.Windows.Forms.Label()
        Me.LivesLbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'GameTimer
        '
        Me.GameTimer.Interval = 20
        '
        'ScoreLbl
        '
        Me.ScoreLbl.AutoSize = true
        Me.ScoreLbl.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScoreLbl.ForeColor = System.Drawing.Color.Lime
        Me.ScoreLbl.Location = New System.Drawing.Point(10, 5)
        Me.ScoreLbl.Name = "ScoreLbl"
        Me.ScoreLbl.Size = New System.Drawing.Size(118, 23)
        Me.ScoreLbl.TabIndex = 0
        Me.ScoreLbl.Text = "SCORE: 0"
        '
        'LivesLbl
        '
        Me.LivesLbl.AutoSize = true
        Me.LivesLbl.Font = New System.Drawing.Font("Courier New", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LivesLbl.ForeColor = System.Drawing.Color.Lime
        Me.LivesLbl.Location = New System.Drawing.Point(650, 5)
        Me.LivesLbl.Name = "LivesLbl"
        Me.LivesLbl.Size = New System.Drawing.Size(118, 23)
        Me.LivesLbl.TabIndex = 1
        Me.LivesLbl.Text = "LIVES: 3"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.LivesLbl)
        Me.Controls.Add(Me.ScoreLbl)
        Me.DoubleBuffered = true
        Me.KeyPreview = true
        Me.MaximizeBox = false
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MyInvaders"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents GameTimer As System.Windows.Forms.Timer
    Friend WithEvents ScoreLbl As System.Windows.Forms.Label
    Friend WithEvents LivesLbl As System.Windows.Forms.Label
End Class
