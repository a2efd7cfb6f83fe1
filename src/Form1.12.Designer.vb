Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox458 As PictureBox
    Friend WithEvents PictureBox459 As PictureBox
    Friend WithEvents PictureBox460 As PictureBox
    Friend WithEvents PictureBox461 As PictureBox
    Friend WithEvents PictureBox462 As PictureBox
    Friend WithEvents PictureBox463 As PictureBox
    Friend WithEvents PictureBox464 As PictureBox
    Friend WithEvents PictureBox465 As PictureBox
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents FlowLayoutPanel12 As FlowLayoutPanel
    Friend WithEvents PictureBox466 As PictureBox
    Friend WithEvents PictureBox467 As PictureBox
    Friend WithEvents PictureBox468 As PictureBox
    Friend WithEvents PictureBox469 As PictureBox
    Friend WithEvents PictureBox470 As PictureBox
    Friend WithEvents PictureBox471 As PictureBox
    Friend WithEvents PictureBox472 As PictureBox
    Friend WithEvents PictureBox473 As PictureBox
    Friend WithEvents PictureBox474 As PictureBox
    Friend WithEvents PictureBox475 As PictureBox
    Friend WithEvents PictureBox476 As PictureBox
    Friend WithEvents PictureBox477 As PictureBox
    Friend WithEvents PictureBox478 As PictureBox
    Friend WithEvents PictureBox479 As PictureBox
    Friend WithEvents PictureBox480 As PictureBox
    Friend WithEvents FlowLayoutPanel13 As FlowLayoutPanel
    Friend WithEvents PictureBox481 As PictureBox
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents PictureBox482 As PictureBox
    Friend WithEvents PictureBox483 As PictureBox
    Friend WithEvents PictureBox484 As PictureBox
    Friend WithEvents PictureBox485 As PictureBox
    Friend WithEvents PictureBox486 As PictureBox
    Friend WithEvents PictureBox487 As PictureBox
    Friend WithEvents PictureBox488 As PictureBox
    Friend WithEvents PictureBox489 As PictureBox
    Friend WithEvents PictureBox490 As PictureBox
    Friend WithEvents PictureBox491 As PictureBox
    Friend WithEvents PictureBox492 As PictureBox
    Friend WithEvents PictureBox493 As PictureBox
    Friend WithEvents PictureBox494 As PictureBox
    Friend WithEvents PictureBox495 As PictureBox
End Class
