Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblcsgrass1 As Label
    Friend WithEvents PictureBox46 As PictureBox
    Friend WithEvents tbcshay1 As TextBox
    Friend WithEvents lblcshay1 As Label
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents tbcsstraw As TextBox
    Friend WithEvents lblcsstraw As Label
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents tbcspowerfood1 As TextBox
    Friend WithEvents lblcspowerfood1 As Label
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents tbcssilage1 As TextBox
    Friend WithEvents lblcssilage1 As Label
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents tbcswater As TextBox
    Friend WithEvents lblcswater As Label
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents tbcsgrass2 As TextBox
    Friend WithEvents lblcsgrass2 As Label
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents tbcshay2 As TextBox
    Friend WithEvents lblcshay2 As Label
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents tbcspowerfood2 As TextBox
    Friend WithEvents lblcspowerfood2 As Label
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents tbcssilage2 As TextBox
    Friend WithEvents lblcssilage2 As Label
    Friend WithEvents lblbga As Label
    Friend WithEvents tbbga As TextBox
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents gbmanure As GroupBox
    Friend WithEvents PictureBox53 As PictureBox
    Friend WithEvents pbinfoanimal As PictureBox
    Friend WithEvents pbinfosilo As PictureBox
    Friend WithEvents pbinfomanure As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents gbvehicle As GroupBox
    Friend WithEvents cbCleanvehicle As CheckBox
    Friend WithEvents PictureBox54 As PictureBox
End Class
