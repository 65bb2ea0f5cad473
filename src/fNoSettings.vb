Public Class fNoSettings
    Inherits System.Windows.Forms.Form

    Private m_sResults As String
    ''' <summary>
    ''' Nothing until a button is released, then "OK" (set up now) or "Exit".
    ''' </summary>
    Public ReadOnly Property Results() As String
        Get
            Return (m_sResults)
        End Get
    End Property

    Private Sub picSetUpOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSetUpOff.MouseDown
        Me.picSetUpOn.BringToFront()
    End Sub

    Private Sub picSetUpOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSetUpOff.MouseUp
        Me.picSetUpOff.BringToFront()
        Me.m_sResults = "OK"
        Me.Close()
    End Sub

    Private Sub picExitOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picExitOff.MouseDown
        Me.picExitOn.BringToFront()
    End Sub

    ''' <summary>
    ''' Form_Load does nothing more on this choice, so it ends the program itself.
    ''' </summary>
    Private Sub picExitOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picExitOff.MouseUp
        Me.picExitOff.BringToFront()
        Me.m_sResults = "Exit"
        Me.Close()
        Application.Exit()
    End Sub
End Class
