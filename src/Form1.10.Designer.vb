Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox384 As PictureBox
    Friend WithEvents PictureBox385 As PictureBox
    Friend WithEvents PictureBox386 As PictureBox
    Friend WithEvents PictureBox387 As PictureBox
    Friend WithEvents PictureBox388 As PictureBox
    Friend WithEvents PictureBox389 As PictureBox
    Friend WithEvents PictureBox390 As PictureBox
    Friend WithEvents PictureBox391 As PictureBox
    Friend WithEvents PictureBox392 As PictureBox
    Friend WithEvents PictureBox393 As PictureBox
    Friend WithEvents PictureBox394 As PictureBox
    Friend WithEvents PictureBox395 As PictureBox
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents FlowLayoutPanel7 As FlowLayoutPanel
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents PictureBox396 As PictureBox
    Friend WithEvents PictureBox397 As PictureBox
    Friend WithEvents PictureBox398 As PictureBox
    Friend WithEvents PictureBox399 As PictureBox
    Friend WithEvents FlowLayoutPanel8 As FlowLayoutPanel
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents PictureBox400 As PictureBox
    Friend WithEvents PictureBox401 As PictureBox
    Friend WithEvents PictureBox402 As PictureBox
    Friend WithEvents PictureBox403 As PictureBox
    Friend WithEvents PictureBox404 As PictureBox
    Friend WithEvents PictureBox405 As PictureBox
    Friend WithEvents PictureBox406 As PictureBox
    Friend WithEvents PictureBox407 As PictureBox
    Friend WithEvents PictureBox408 As PictureBox
    Friend WithEvents PictureBox409 As PictureBox
    Friend WithEvents PictureBox410 As PictureBox
    Friend WithEvents PictureBox411 As PictureBox
    Friend WithEvents PictureBox412 As PictureBox
    Friend WithEvents PictureBox413 As PictureBox
    Friend WithEvents PictureBox414 As PictureBox
    Friend WithEvents PictureBox415 As PictureBox
    Friend WithEvents PictureBox416 As PictureBox
    Friend WithEvents PictureBox417 As PictureBox
    Friend WithEvents PictureBox418 As PictureBox
    Friend WithEvents PictureBox419 As PictureBox
    Friend WithEvents PictureBox420 As PictureBox
End Class
