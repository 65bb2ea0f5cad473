<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fNoSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblNoSettings As System.Windows.Forms.Label
    Friend WithEvents picSetUpOn As System.Windows.Forms.PictureBox
    Friend WithEvents picExitOn As System.Windows.Forms.PictureBox
    Friend WithEvents picSetUpOff As System.Windows.Forms.PictureBox
    Friend WithEvents picExitOff As System.Windows.Forms.PictureBox

    'Windows Form Designer requires the following procedure
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblNoSettings = New System.Windows.Forms.Label
        Me.picSetUpOn = New System.Windows.Forms.PictureBox
        Me.picExitOn = New System.Windows.Forms.PictureBox
        Me.picSetUpOff = New System.Windows.Forms.PictureBox
        Me.picExitOff = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblNoSettings
        '
        Me.lblNoSettings.ForeColor = System.Drawing.Color.White
        Me.lblNoSettings.Location = New System.Drawing.Point(20, 12)
        Me.lblNoSettings.Name = "lblNoSettings"
        Me.lblNoSettings.Size = New System.Drawing.Size(332, 56)
        Me.lblNoSettings.Text = "The folder that holds your music is not set up yet. Set it up now (upper button), or exit (lower button)."
        '
        'picSetUpOn
        '
        Me.picSetUpOn.BackColor = System.Drawing.Color.MidnightBlue
        Me.picSetUpOn.Location = New System.Drawing.Point(88, 76)
        Me.picSetUpOn.Name = "picSetUpOn"
        Me.picSetUpOn.Size = New System.Drawing.Size(197, 36)
        '
        'picExitOn
        '
        Me.picExitOn.BackColor = System.Drawing.Color.MidnightBlue
        Me.picExitOn.Location = New System.Drawing.Point(88, 114)
        Me.picExitOn.Name = "picExitOn"
        Me.picExitOn.Size = New System.Drawing.Size(197, 36)
        '
        'picSetUpOff
        '
        Me.picSetUpOff.BackColor = System.Drawing.Color.SteelBlue
        Me.picSetUpOff.Location = New System.Drawing.Point(88, 76)
        Me.picSetUpOff.Name = "picSetUpOff"
        Me.picSetUpOff.Size = New System.Drawing.Size(197, 36)
        '
        'picExitOff
        '
        Me.picExitOff.BackColor = System.Drawing.Color.SteelBlue
        Me.picExitOff.Location = New System.Drawing.Point(88, 114)
        Me.picExitOff.Name = "picExitOff"
        Me.picExitOff.Size = New System.Drawing.Size(197, 36)
        '
        'fNoSettings
        '
        Me.BackColor = System.Drawing.Color.FromArgb(61, 99, 135)
        Me.ClientSize = New System.Drawing.Size(372, 185)
        Me.Controls.Add(Me.lblNoSettings)
        Me.Controls.Add(Me.picExitOff)
        Me.Controls.Add(Me.picSetUpOff)
        Me.Controls.Add(Me.picExitOn)
        Me.Controls.Add(Me.picSetUpOn)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fNoSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mediabox Settings"
        Me.ResumeLayout(False)

    End Sub
End Class
