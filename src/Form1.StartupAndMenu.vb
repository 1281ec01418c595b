' Sets up the form and two menu commands: loading picks English by simulating a menu click, Info
' shows a notice box, and Exit stops the program.
Partial Public Class Form1
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' PerformClick raises the item's Click event, so startup takes the same path as choosing
        ' English from the menu.
        EnglishToolStripMenuItem.PerformClick()
    End Sub
    Private Sub InfoStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoStripMenuItem.Click
        MsgBox("© some Rights reserved" & vbNewLine & "Copyright by Jane Doe aka Nightowl" & vbNewLine & "2016", MsgBoxStyle.Information, "Infobox")
    End Sub
    ''' <summary>
    ''' The End statement stops the process at once, so form closing events do not run.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
End Class
