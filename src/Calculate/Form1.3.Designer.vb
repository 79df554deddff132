Namespace Calculate
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Correct10 As PictureBox
    Friend WithEvents Correct11 As PictureBox
    Friend WithEvents Correct12 As PictureBox
    Friend WithEvents Facebook As PictureBox
    Friend WithEvents Github As PictureBox
End Class
End Namespace
