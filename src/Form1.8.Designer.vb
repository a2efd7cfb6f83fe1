Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox305 As PictureBox
    Friend WithEvents PictureBox306 As PictureBox
    Friend WithEvents PictureBox307 As PictureBox
    Friend WithEvents PictureBox308 As PictureBox
    Friend WithEvents PictureBox309 As PictureBox
    Friend WithEvents PictureBox310 As PictureBox
    Friend WithEvents PictureBox311 As PictureBox
    Friend WithEvents PictureBox312 As PictureBox
    Friend WithEvents PictureBox313 As PictureBox
    Friend WithEvents PictureBox314 As PictureBox
    Friend WithEvents PictureBox315 As PictureBox
    Friend WithEvents PictureBox316 As PictureBox
    Friend WithEvents PictureBox317 As PictureBox
    Friend WithEvents PictureBox318 As PictureBox
    Friend WithEvents PictureBox319 As PictureBox
    Friend WithEvents PictureBox320 As PictureBox
    Friend WithEvents PictureBox321 As PictureBox
    Friend WithEvents PictureBox322 As PictureBox
    Friend WithEvents PictureBox323 As PictureBox
    Friend WithEvents PictureBox324 As PictureBox
    Friend WithEvents PictureBox325 As PictureBox
    Friend WithEvents PictureBox326 As PictureBox
    Friend WithEvents PictureBox327 As PictureBox
    Friend WithEvents PictureBox328 As PictureBox
    Friend WithEvents PictureBox329 As PictureBox
    Friend WithEvents PictureBox330 As PictureBox
    Friend WithEvents PictureBox331 As PictureBox
    Friend WithEvents PictureBox332 As PictureBox
    Friend WithEvents PictureBox333 As PictureBox
    Friend WithEvents PictureBox334 As PictureBox
    Friend WithEvents PictureBox335 As PictureBox
    Friend WithEvents PictureBox336 As PictureBox
    Friend WithEvents PictureBox337 As PictureBox
    Friend WithEvents PictureBox338 As PictureBox
    Friend WithEvents PictureBox339 As PictureBox
    Friend WithEvents PictureBox340 As PictureBox
    Friend WithEvents PictureBox341 As PictureBox
    Friend WithEvents PictureBox342 As PictureBox
    Friend WithEvents PictureBox343 As PictureBox
    Friend WithEvents PictureBox344 As PictureBox
End Class
