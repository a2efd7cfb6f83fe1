Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox345 As PictureBox
    Friend WithEvents PictureBox346 As PictureBox
    Friend WithEvents PictureBox347 As PictureBox
    Friend WithEvents PictureBox348 As PictureBox
    Friend WithEvents PictureBox349 As PictureBox
    Friend WithEvents PictureBox350 As PictureBox
    Friend WithEvents PictureBox351 As PictureBox
    Friend WithEvents PictureBox352 As PictureBox
    Friend WithEvents PictureBox353 As PictureBox
    Friend WithEvents PictureBox354 As PictureBox
    Friend WithEvents PictureBox355 As PictureBox
    Friend WithEvents PictureBox356 As PictureBox
    Friend WithEvents PictureBox357 As PictureBox
    Friend WithEvents PictureBox358 As PictureBox
    Friend WithEvents PictureBox359 As PictureBox
    Friend WithEvents PictureBox360 As PictureBox
    Friend WithEvents PictureBox361 As PictureBox
    Friend WithEvents PictureBox362 As PictureBox
    Friend WithEvents PictureBox363 As PictureBox
    Friend WithEvents PictureBox364 As PictureBox
    Friend WithEvents PictureBox365 As PictureBox
    Friend WithEvents PictureBox366 As PictureBox
    Friend WithEvents PictureBox367 As PictureBox
    Friend WithEvents PictureBox368 As PictureBox
    Friend WithEvents PictureBox369 As PictureBox
    Friend WithEvents PictureBox370 As PictureBox
    Friend WithEvents PictureBox371 As PictureBox
    Friend WithEvents PictureBox372 As PictureBox
    Friend WithEvents PictureBox373 As PictureBox
    Friend WithEvents PictureBox374 As PictureBox
    Friend WithEvents PictureBox375 As PictureBox
    Friend WithEvents PictureBox376 As PictureBox
    Friend WithEvents PictureBox377 As PictureBox
    Friend WithEvents PictureBox378 As PictureBox
    Friend WithEvents PictureBox379 As PictureBox
    Friend WithEvents PictureBox380 As PictureBox
    Friend WithEvents PictureBox381 As PictureBox
    Friend WithEvents PictureBox382 As PictureBox
    Friend WithEvents PictureBox383 As PictureBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents FlowLayoutPanel6 As FlowLayoutPanel
End Class
