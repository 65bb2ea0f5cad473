Public Class fAbout
    Inherits System.Windows.Forms.Form

    Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblAbout.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString
    End Sub

    ''' <summary>
    ''' A click anywhere on the window closes it.
    ''' </summary>
    Private Sub lblAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblAbout.Click
        Me.Close()
    End Sub
End Class
