<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtMP3Path As System.Windows.Forms.TextBox
    Friend WithEvents txtPlaylistPath As System.Windows.Forms.TextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnMP3Path As System.Windows.Forms.Button
    Friend WithEvents btnPlaylistPath As System.Windows.Forms.Button
    Friend WithEvents sfdMP3Path As System.Windows.Forms.SaveFileDialog
    Friend WithEvents sfdPlaylistPath As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chkMP3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkWMA As System.Windows.Forms.CheckBox
    Friend WithEvents chkWAV As System.Windows.Forms.CheckBox
    Friend WithEvents chkMPG As System.Windows.Forms.CheckBox
    Friend WithEvents chkMPEG As System.Windows.Forms.CheckBox
    Friend WithEvents chkAVI As System.Windows.Forms.CheckBox
    Friend WithEvents chkASF As System.Windows.Forms.CheckBox
    Friend WithEvents picSaveCloseOn As System.Windows.Forms.PictureBox
    Friend WithEvents picExitOff As System.Windows.Forms.PictureBox
    Friend WithEvents picExitOn As System.Windows.Forms.PictureBox
    Friend WithEvents picCancelOff As System.Windows.Forms.PictureBox
    Friend WithEvents picCancelOn As System.Windows.Forms.PictureBox
    Friend WithEvents picSaveCloseOff As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fSettings))
        Me.txtMP3Path = New System.Windows.Forms.TextBox
        Me.txtPlaylistPath = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnMP3Path = New System.Windows.Forms.Button
        Me.btnPlaylistPath = New System.Windows.Forms.Button
        Me.sfdMP3Path = New System.Windows.Forms.SaveFileDialog
        Me.sfdPlaylistPath = New System.Windows.Forms.SaveFileDialog
        Me.chkMP3 = New System.Windows.Forms.CheckBox
        Me.chkWMA = New System.Windows.Forms.CheckBox
        Me.chkWAV = New System.Windows.Forms.CheckBox
        Me.chkMPG = New System.Windows.Forms.CheckBox
        Me.chkMPEG = New System.Windows.Forms.CheckBox
        Me.chkAVI = New System.Windows.Forms.CheckBox
        Me.chkASF = New System.Windows.Forms.CheckBox
        Me.picSaveCloseOff = New System.Windows.Forms.PictureBox
        Me.picSaveCloseOn = New System.Windows.Forms.PictureBox
        Me.picExitOff = New System.Windows.Forms.PictureBox
        Me.picExitOn = New System.Windows.Forms.PictureBox
        Me.picCancelOff = New System.Windows.Forms.PictureBox
        Me.picCancelOn = New System.Windows.Forms.PictureBox
        CType(Me.picSaveCloseOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSaveCloseOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExitOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExitOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCancelOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCancelOn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtMP3Path
        '
        Me.txtMP3Path.BackColor = System.Drawing.Color.SteelBlue
        Me.txtMP3Path.ForeColor = System.Drawing.Color.White
        Me.txtMP3Path.Location = New System.Drawing.Point(43, 61)
        Me.txtMP3Path.Name = "txtMP3Path"
        Me.txtMP3Path.ReadOnly = True
        Me.txtMP3Path.Size = New System.Drawing.Size(279, 20)
        Me.txtMP3Path.TabIndex = 1
        '
        'txtPlaylistPath
        '
        Me.txtPlaylistPath.BackColor = System.Drawing.Color.SteelBlue
        Me.txtPlaylistPath.ForeColor = System.Drawing.Color.White
        Me.txtPlaylistPath.Location = New System.Drawing.Point(43, 128)
        Me.txtPlaylistPath.Name = "txtPlaylistPath"
        Me.txtPlaylistPath.ReadOnly = True
        Me.txtPlaylistPath.Size = New System.Drawing.Size(279, 20)
        Me.txtPlaylistPath.TabIndex = 3
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'btnMP3Path
        '
        Me.btnMP3Path.BackColor = System.Drawing.Color.SteelBlue
        Me.btnMP3Path.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMP3Path.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMP3Path.ForeColor = System.Drawing.Color.White
        Me.btnMP3Path.Location = New System.Drawing.Point(328, 60)
        Me.btnMP3Path.Name = "btnMP3Path"
        Me.btnMP3Path.Size = New System.Drawing.Size(26, 23)
        Me.btnMP3Path.TabIndex = 2
        Me.btnMP3Path.Text = "..."
        Me.btnMP3Path.UseVisualStyleBackColor = False
        '
        'btnPlaylistPath
        '
        Me.btnPlaylistPath.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPlaylistPath.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPlaylistPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlaylistPath.ForeColor = System.Drawing.Color.White
        Me.btnPlaylistPath.Location = New System.Drawing.Point(328, 127)
        Me.btnPlaylistPath.Name = "btnPlaylistPath"
        Me.btnPlaylistPath.Size = New System.Drawing.Size(26, 23)
        Me.btnPlaylistPath.TabIndex = 4
        Me.btnPlaylistPath.Text = "..."
        Me.btnPlaylistPath.UseVisualStyleBackColor = False
        '
        'sfdMP3Path
        '
        Me.sfdMP3Path.FileName = "doc1"
        '
        'sfdPlaylistPath
        '
        Me.sfdPlaylistPath.FileName = "doc1"
        '
        'chkMP3
        '
        Me.chkMP3.AutoSize = True
        Me.chkMP3.BackColor = System.Drawing.Color.SteelBlue
        Me.chkMP3.ForeColor = System.Drawing.Color.White
        Me.chkMP3.Location = New System.Drawing.Point(46, 204)
        Me.chkMP3.Name = "chkMP3"
        Me.chkMP3.Size = New System.Drawing.Size(49, 17)
        Me.chkMP3.TabIndex = 17
        Me.chkMP3.Text = "mp3"
        Me.chkMP3.UseVisualStyleBackColor = False
        '
        'chkWMA
        '
        Me.chkWMA.AutoSize = True
        Me.chkWMA.BackColor = System.Drawing.Color.SteelBlue
        Me.chkWMA.ForeColor = System.Drawing.Color.White
        Me.chkWMA.Location = New System.Drawing.Point(46, 227)
        Me.chkWMA.Name = "chkWMA"
        Me.chkWMA.Size = New System.Drawing.Size(51, 17)
        Me.chkWMA.TabIndex = 18
        Me.chkWMA.Text = "wma"
        Me.chkWMA.UseVisualStyleBackColor = False
        '
        'chkWAV
        '
        Me.chkWAV.AutoSize = True
        Me.chkWAV.BackColor = System.Drawing.Color.SteelBlue
        Me.chkWAV.ForeColor = System.Drawing.Color.White
        Me.chkWAV.Location = New System.Drawing.Point(46, 250)
        Me.chkWAV.Name = "chkWAV"
        Me.chkWAV.Size = New System.Drawing.Size(49, 17)
        Me.chkWAV.TabIndex = 19
        Me.chkWAV.Text = "wav"
        Me.chkWAV.UseVisualStyleBackColor = False
        '
        'chkMPG
        '
        Me.chkMPG.AutoSize = True
        Me.chkMPG.BackColor = System.Drawing.Color.SteelBlue
        Me.chkMPG.ForeColor = System.Drawing.Color.White
        Me.chkMPG.Location = New System.Drawing.Point(207, 204)
        Me.chkMPG.Name = "chkMPG"
        Me.chkMPG.Size = New System.Drawing.Size(49, 17)
        Me.chkMPG.TabIndex = 20
        Me.chkMPG.Text = "mpg"
        Me.chkMPG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkMPG.UseVisualStyleBackColor = False
        '
        'chkMPEG
        '
        Me.chkMPEG.AutoSize = True
        Me.chkMPEG.BackColor = System.Drawing.Color.SteelBlue
        Me.chkMPEG.ForeColor = System.Drawing.Color.White
        Me.chkMPEG.Location = New System.Drawing.Point(207, 227)
        Me.chkMPEG.Name = "chkMPEG"
        Me.chkMPEG.Size = New System.Drawing.Size(56, 17)
        Me.chkMPEG.TabIndex = 21
        Me.chkMPEG.Text = "mpeg"
        Me.chkMPEG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkMPEG.UseVisualStyleBackColor = False
        '
        'chkAVI
        '
        Me.chkAVI.AutoSize = True
        Me.chkAVI.BackColor = System.Drawing.Color.SteelBlue
        Me.chkAVI.ForeColor = System.Drawing.Color.White
        Me.chkAVI.Location = New System.Drawing.Point(207, 250)
        Me.chkAVI.Name = "chkAVI"
        Me.chkAVI.Size = New System.Drawing.Size(43, 17)
        Me.chkAVI.TabIndex = 22
        Me.chkAVI.Text = "avi"
        Me.chkAVI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAVI.UseVisualStyleBackColor = False
        '
        'chkASF
        '
        Me.chkASF.AutoSize = True
        Me.chkASF.BackColor = System.Drawing.Color.SteelBlue
        Me.chkASF.ForeColor = System.Drawing.Color.White
        Me.chkASF.Location = New System.Drawing.Point(207, 274)
        Me.chkASF.Name = "chkASF"
        Me.chkASF.Size = New System.Drawing.Size(43, 17)
        Me.chkASF.TabIndex = 23
        Me.chkASF.Text = "asf"
        Me.chkASF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkASF.UseVisualStyleBackColor = False
        '
        'picSaveCloseOff
        '
        Me.picSaveCloseOff.BackgroundImage = CType(resources.GetObject("picSaveCloseOff.BackgroundImage"), System.Drawing.Image)
        Me.picSaveCloseOff.Location = New System.Drawing.Point(102, 334)
        Me.picSaveCloseOff.Name = "picSaveCloseOff"
        Me.picSaveCloseOff.Size = New System.Drawing.Size(197, 36)
        Me.picSaveCloseOff.TabIndex = 24
        Me.picSaveCloseOff.TabStop = False
        '
        'picSaveCloseOn
        '
        Me.picSaveCloseOn.BackgroundImage = CType(resources.GetObject("picSaveCloseOn.BackgroundImage"), System.Drawing.Image)
        Me.picSaveCloseOn.Location = New System.Drawing.Point(102, 334)
        Me.picSaveCloseOn.Name = "picSaveCloseOn"
        Me.picSaveCloseOn.Size = New System.Drawing.Size(197, 36)
        Me.picSaveCloseOn.TabIndex = 25
        Me.picSaveCloseOn.TabStop = False
        '
        'picExitOff
        '
        Me.picExitOff.BackgroundImage = CType(resources.GetObject("picExitOff.BackgroundImage"), System.Drawing.Image)
        Me.picExitOff.Location = New System.Drawing.Point(102, 421)
        Me.picExitOff.Name = "picExitOff"
        Me.picExitOff.Size = New System.Drawing.Size(197, 36)
        Me.picExitOff.TabIndex = 26
        Me.picExitOff.TabStop = False
        '
        'picExitOn
        '
        Me.picExitOn.BackgroundImage = CType(resources.GetObject("picExitOn.BackgroundImage"), System.Drawing.Image)
        Me.picExitOn.Location = New System.Drawing.Point(102, 421)
        Me.picExitOn.Name = "picExitOn"
        Me.picExitOn.Size = New System.Drawing.Size(197, 36)
        Me.picExitOn.TabIndex = 27
        Me.picExitOn.TabStop = False
        '
        'picCancelOff
        '
        Me.picCancelOff.BackgroundImage = CType(resources.GetObject("picCancelOff.BackgroundImage"), System.Drawing.Image)
        Me.picCancelOff.Location = New System.Drawing.Point(102, 379)
        Me.picCancelOff.Name = "picCancelOff"
        Me.picCancelOff.Size = New System.Drawing.Size(197, 36)
        Me.picCancelOff.TabIndex = 28
        Me.picCancelOff.TabStop = False
        '
        'picCancelOn
        '
        Me.picCancelOn.BackgroundImage = CType(resources.GetObject("picCancelOn.BackgroundImage"), System.Drawing.Image)
        Me.picCancelOn.Location = New System.Drawing.Point(102, 379)
        Me.picCancelOn.Name = "picCancelOn"
        Me.picCancelOn.Size = New System.Drawing.Size(197, 36)
        Me.picCancelOn.TabIndex = 29
        Me.picCancelOn.TabStop = False
        '
        'fSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(400, 500)
        Me.Controls.Add(Me.picCancelOff)
        Me.Controls.Add(Me.picExitOff)
        Me.Controls.Add(Me.picSaveCloseOff)
        Me.Controls.Add(Me.chkASF)
        Me.Controls.Add(Me.chkAVI)
        Me.Controls.Add(Me.chkMPEG)
        Me.Controls.Add(Me.chkMPG)
        Me.Controls.Add(Me.chkWAV)
        Me.Controls.Add(Me.chkWMA)
        Me.Controls.Add(Me.chkMP3)
        Me.Controls.Add(Me.txtPlaylistPath)
        Me.Controls.Add(Me.txtMP3Path)
        Me.Controls.Add(Me.btnPlaylistPath)
        Me.Controls.Add(Me.btnMP3Path)
        Me.Controls.Add(Me.picCancelOn)
        Me.Controls.Add(Me.picExitOn)
        Me.Controls.Add(Me.picSaveCloseOn)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mediabox Settings"
        CType(Me.picSaveCloseOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSaveCloseOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExitOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExitOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCancelOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCancelOn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
