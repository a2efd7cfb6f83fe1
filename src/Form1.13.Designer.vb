Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox496 As PictureBox
    Friend WithEvents PictureBox497 As PictureBox
    Friend WithEvents PictureBox498 As PictureBox
    Friend WithEvents PictureBox499 As PictureBox
    Friend WithEvents PictureBox500 As PictureBox
    Friend WithEvents PictureBox501 As PictureBox
    Friend WithEvents PictureBox502 As PictureBox
    Friend WithEvents PictureBox503 As PictureBox
    Friend WithEvents PictureBox504 As PictureBox
    Friend WithEvents PictureBox505 As PictureBox
    Friend WithEvents PictureBox506 As PictureBox
    Friend WithEvents PictureBox507 As PictureBox
    Friend WithEvents PictureBox508 As PictureBox
    Friend WithEvents PictureBox509 As PictureBox
    Friend WithEvents PictureBox510 As PictureBox
    Friend WithEvents PictureBox511 As PictureBox
    Friend WithEvents FlowLayoutPanel14 As FlowLayoutPanel
    Friend WithEvents PictureBox512 As PictureBox
    Friend WithEvents PictureBox513 As PictureBox
    Friend WithEvents PictureBox514 As PictureBox
    Friend WithEvents PictureBox515 As PictureBox
    Friend WithEvents PictureBox516 As PictureBox
    Friend WithEvents PictureBox517 As PictureBox
    Friend WithEvents PictureBox518 As PictureBox
    Friend WithEvents PictureBox519 As PictureBox
    Friend WithEvents PictureBox520 As PictureBox
    Friend WithEvents PictureBox521 As PictureBox
    Friend WithEvents PictureBox522 As PictureBox
    Friend WithEvents PictureBox523 As PictureBox
    Friend WithEvents PictureBox524 As PictureBox
    Friend WithEvents PictureBox525 As PictureBox
    Friend WithEvents PictureBox526 As PictureBox
    Friend WithEvents PictureBox527 As PictureBox
    Friend WithEvents PictureBox528 As PictureBox
    Friend WithEvents PictureBox529 As PictureBox
    Friend WithEvents PictureBox530 As PictureBox
    Friend WithEvents PictureBox531 As PictureBox
    Friend WithEvents PictureBox532 As PictureBox
    Friend WithEvents PictureBox533 As PictureBox
    Friend WithEvents PictureBox534 As PictureBox
End Class
