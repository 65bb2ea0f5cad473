Public Class fClose
    Inherits System.Windows.Forms.Form

    Private m_sResults As String
    ''' <summary>
    ''' Nothing until a button is released, then "Yes" or "No".
    ''' </summary>
    Public ReadOnly Property Results() As String
        Get
            Return (m_sResults)
        End Get
    End Property

    Private Sub picNoOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNoOff.MouseDown
        Me.picNoOn.BringToFront()
    End Sub

    ''' <summary>
    ''' Mouse capture still sends MouseUp here while picNoOn covers it, even when released outside
    ''' the button.
    ''' </summary>
    Private Sub picNoOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNoOff.MouseUp
        Me.picNoOff.BringToFront()
        Me.m_sResults = "No"
        ' Closing a modal form keeps it, so Results stays readable. (Under Mono, hiding or
        ' disposing a modal form leaves the other windows disabled; closing enables them again.)
        Me.Close()
    End Sub

    Private Sub picYesOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picYesOff.MouseDown
        Me.picYesOn.BringToFront()
    End Sub

    Private Sub picYesOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picYesOff.MouseUp
        Me.picYesOff.BringToFront()
        Me.m_sResults = "Yes"
        Me.Close()
    End Sub
End Class
