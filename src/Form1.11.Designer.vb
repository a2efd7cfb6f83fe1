Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox421 As PictureBox
    Friend WithEvents PictureBox422 As PictureBox
    Friend WithEvents PictureBox423 As PictureBox
    Friend WithEvents PictureBox424 As PictureBox
    Friend WithEvents PictureBox425 As PictureBox
    Friend WithEvents PictureBox426 As PictureBox
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents FlowLayoutPanel9 As FlowLayoutPanel
    Friend WithEvents PictureBox427 As PictureBox
    Friend WithEvents PictureBox428 As PictureBox
    Friend WithEvents PictureBox429 As PictureBox
    Friend WithEvents PictureBox430 As PictureBox
    Friend WithEvents PictureBox431 As PictureBox
    Friend WithEvents PictureBox432 As PictureBox
    Friend WithEvents PictureBox433 As PictureBox
    Friend WithEvents PictureBox434 As PictureBox
    Friend WithEvents PictureBox435 As PictureBox
    Friend WithEvents PictureBox436 As PictureBox
    Friend WithEvents PictureBox437 As PictureBox
    Friend WithEvents PictureBox438 As PictureBox
    Friend WithEvents PictureBox439 As PictureBox
    Friend WithEvents PictureBox440 As PictureBox
    Friend WithEvents PictureBox441 As PictureBox
    Friend WithEvents FlowLayoutPanel10 As FlowLayoutPanel
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents PictureBox442 As PictureBox
    Friend WithEvents PictureBox443 As PictureBox
    Friend WithEvents PictureBox444 As PictureBox
    Friend WithEvents PictureBox445 As PictureBox
    Friend WithEvents PictureBox446 As PictureBox
    Friend WithEvents PictureBox447 As PictureBox
    Friend WithEvents PictureBox448 As PictureBox
    Friend WithEvents PictureBox449 As PictureBox
    Friend WithEvents PictureBox450 As PictureBox
    Friend WithEvents PictureBox451 As PictureBox
    Friend WithEvents PictureBox452 As PictureBox
    Friend WithEvents PictureBox453 As PictureBox
    Friend WithEvents PictureBox454 As PictureBox
    Friend WithEvents PictureBox455 As PictureBox
    Friend WithEvents FlowLayoutPanel11 As FlowLayoutPanel
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents PictureBox456 As PictureBox
    Friend WithEvents PictureBox457 As PictureBox
End Class
