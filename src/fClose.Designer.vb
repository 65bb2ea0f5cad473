<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fClose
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

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents sfdMP3Path As System.Windows.Forms.SaveFileDialog
    Friend WithEvents picYesOn As System.Windows.Forms.PictureBox
    Friend WithEvents picNoOn As System.Windows.Forms.PictureBox
    Friend WithEvents picYesOff As System.Windows.Forms.PictureBox
    Friend WithEvents picNoOff As System.Windows.Forms.PictureBox
    Friend WithEvents sfdPlaylistPath As System.Windows.Forms.SaveFileDialog

    'Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fClose))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.sfdMP3Path = New System.Windows.Forms.SaveFileDialog
        Me.sfdPlaylistPath = New System.Windows.Forms.SaveFileDialog
        Me.picYesOn = New System.Windows.Forms.PictureBox
        Me.picNoOn = New System.Windows.Forms.PictureBox
        Me.picYesOff = New System.Windows.Forms.PictureBox
        Me.picNoOff = New System.Windows.Forms.PictureBox
        CType(Me.picYesOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNoOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYesOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNoOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'sfdMP3Path
        '
        Me.sfdMP3Path.FileName = "doc1"
        '
        'sfdPlaylistPath
        '
        Me.sfdPlaylistPath.FileName = "doc1"
        '
        'picYesOn
        '
        Me.picYesOn.BackgroundImage = CType(resources.GetObject("picYesOn.BackgroundImage"), System.Drawing.Image)
        Me.picYesOn.Location = New System.Drawing.Point(88, 76)
        Me.picYesOn.Name = "picYesOn"
        Me.picYesOn.Size = New System.Drawing.Size(197, 36)
        Me.picYesOn.TabIndex = 25
        Me.picYesOn.TabStop = False
        '
        'picNoOn
        '
        Me.picNoOn.BackgroundImage = CType(resources.GetObject("picNoOn.BackgroundImage"), System.Drawing.Image)
        Me.picNoOn.Location = New System.Drawing.Point(88, 114)
        Me.picNoOn.Name = "picNoOn"
        Me.picNoOn.Size = New System.Drawing.Size(197, 36)
        Me.picNoOn.TabIndex = 26
        Me.picNoOn.TabStop = False
        '
        'picYesOff
        '
        Me.picYesOff.BackgroundImage = CType(resources.GetObject("picYesOff.BackgroundImage"), System.Drawing.Image)
        Me.picYesOff.Location = New System.Drawing.Point(88, 76)
        Me.picYesOff.Name = "picYesOff"
        Me.picYesOff.Size = New System.Drawing.Size(197, 36)
        Me.picYesOff.TabIndex = 27
        Me.picYesOff.TabStop = False
        '
        'picNoOff
        '
        Me.picNoOff.BackgroundImage = CType(resources.GetObject("picNoOff.BackgroundImage"), System.Drawing.Image)
        Me.picNoOff.Location = New System.Drawing.Point(88, 114)
        Me.picNoOff.Name = "picNoOff"
        Me.picNoOff.Size = New System.Drawing.Size(197, 36)
        Me.picNoOff.TabIndex = 28
        Me.picNoOff.TabStop = False
        '
        'fClose
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(372, 185)
        Me.Controls.Add(Me.picNoOff)
        Me.Controls.Add(Me.picYesOff)
        Me.Controls.Add(Me.picNoOn)
        Me.Controls.Add(Me.picYesOn)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fClose"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mediabox Settings"
        CType(Me.picYesOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNoOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYesOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNoOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
