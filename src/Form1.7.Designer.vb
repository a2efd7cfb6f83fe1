Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox266 As PictureBox
    Friend WithEvents PictureBox267 As PictureBox
    Friend WithEvents PictureBox268 As PictureBox
    Friend WithEvents PictureBox269 As PictureBox
    Friend WithEvents PictureBox270 As PictureBox
    Friend WithEvents PictureBox271 As PictureBox
    Friend WithEvents PictureBox272 As PictureBox
    Friend WithEvents PictureBox273 As PictureBox
    Friend WithEvents PictureBox274 As PictureBox
    Friend WithEvents PictureBox275 As PictureBox
    Friend WithEvents PictureBox276 As PictureBox
    Friend WithEvents PictureBox277 As PictureBox
    Friend WithEvents PictureBox278 As PictureBox
    Friend WithEvents FlowLayoutPanel5 As FlowLayoutPanel
    Friend WithEvents PictureBox279 As PictureBox
    Friend WithEvents PictureBox280 As PictureBox
    Friend WithEvents PictureBox281 As PictureBox
    Friend WithEvents PictureBox282 As PictureBox
    Friend WithEvents PictureBox283 As PictureBox
    Friend WithEvents PictureBox284 As PictureBox
    Friend WithEvents PictureBox285 As PictureBox
    Friend WithEvents PictureBox286 As PictureBox
    Friend WithEvents PictureBox287 As PictureBox
    Friend WithEvents PictureBox288 As PictureBox
    Friend WithEvents PictureBox289 As PictureBox
    Friend WithEvents PictureBox290 As PictureBox
    Friend WithEvents PictureBox291 As PictureBox
    Friend WithEvents PictureBox292 As PictureBox
    Friend WithEvents PictureBox293 As PictureBox
    Friend WithEvents PictureBox294 As PictureBox
    Friend WithEvents PictureBox295 As PictureBox
    Friend WithEvents PictureBox296 As PictureBox
    Friend WithEvents PictureBox297 As PictureBox
    Friend WithEvents PictureBox298 As PictureBox
    Friend WithEvents PictureBox299 As PictureBox
    Friend WithEvents PictureBox300 As PictureBox
    Friend WithEvents PictureBox301 As PictureBox
    Friend WithEvents PictureBox302 As PictureBox
    Friend WithEvents PictureBox303 As PictureBox
    Friend WithEvents PictureBox304 As PictureBox
End Class
