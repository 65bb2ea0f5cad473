' Declares a Windows Forms window's picture boxes, one timer and one label as Friend WithEvents
' fields, so any code in the assembly can reach them and methods of this class can handle their
' events with Handles clauses.
Partial Public Class fMediaBox
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents picNormalVol40Off As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol60Off As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol80Off As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol100On As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol80On As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol60On As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol40On As System.Windows.Forms.PictureBox
    Friend WithEvents picNormalVol20On As System.Windows.Forms.PictureBox
    Friend WithEvents picRemoveAllUp As System.Windows.Forms.PictureBox
    Friend WithEvents picRemoveSelectedUp As System.Windows.Forms.PictureBox
    Friend WithEvents picMoveUpDown As System.Windows.Forms.PictureBox
    Friend WithEvents picMoveDownUp As System.Windows.Forms.PictureBox
    Friend WithEvents picSavePlaylistUp As System.Windows.Forms.PictureBox
    Friend WithEvents picLoadPlaylistUp As System.Windows.Forms.PictureBox
    Friend WithEvents picRemoveAllDown As System.Windows.Forms.PictureBox
    Friend WithEvents picRemoveSelectedDown As System.Windows.Forms.PictureBox
    Friend WithEvents picLoadPlaylistDown As System.Windows.Forms.PictureBox
    Friend WithEvents picSavePlaylistDown As System.Windows.Forms.PictureBox
    Friend WithEvents picRepeatOffUp As System.Windows.Forms.PictureBox
    Friend WithEvents picRepeatOffDown As System.Windows.Forms.PictureBox
    Friend WithEvents picRepeatOnUp As System.Windows.Forms.PictureBox
    Friend WithEvents picRepeatOnDown As System.Windows.Forms.PictureBox
    Friend WithEvents picRandomOffUp As System.Windows.Forms.PictureBox
    Friend WithEvents picRandomOffDown As System.Windows.Forms.PictureBox
    Friend WithEvents picRandomOnDown As System.Windows.Forms.PictureBox
    Friend WithEvents picRandomOnUp As System.Windows.Forms.PictureBox
    Friend WithEvents picMoveUpUp As System.Windows.Forms.PictureBox
    Friend WithEvents picMoveDownDown As System.Windows.Forms.PictureBox
    Friend WithEvents picVideoOffUp As System.Windows.Forms.PictureBox
    Friend WithEvents picVideoOffDown As System.Windows.Forms.PictureBox
    Friend WithEvents picVideoOnUp As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is the Windows Forms timer, so its Tick event runs on the form's UI thread, and a
    ''' handler can change these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents timerProgress As System.Windows.Forms.Timer

    ''' <summary>
    ''' Every field here is Nothing until code assigns a control to it, so reading a member such as
    ''' Image before that throws NullReferenceException.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
