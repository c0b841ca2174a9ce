Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DateCount As Label
    Friend WithEvents Button14 As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CallITEngMDorlenoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents RestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EngBravinorDorlenoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label29 As Label
    Friend WithEvents Timer2 As Timer
    Friend WithEvents WWantextbox1 As TextBox
    Friend WithEvents vgaInfoTextBox As TextBox
    Friend WithEvents Button15 As Button
    Friend WithEvents WwanBox7 As TextBox
    Friend WithEvents SendTextBox4 As TextBox
    Friend WithEvents VgaBox6 As TextBox
    Friend WithEvents BackGroundTextBox3 As TextBox
    Friend WithEvents DoneBox5 As TextBox
    Friend WithEvents WwanTextBox2 As TextBox
    Friend WithEvents VgaTaxt As TextBox
    Friend WithEvents Timer3 As Timer
    Friend WithEvents TestToolStripMenuItem As ToolStripMenuItem
End Class
