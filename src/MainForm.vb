''' <summary>
''' Restores the window's position and size from application settings on load and writes them back
''' to those settings while closing.
''' </summary>
Public Class MainForm
    Inherits Form

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Arguments follow SetBounds order: left, top, width, height.
        Me.SetBounds(My.Settings.Main_Left, My.Settings.Main_Top, My.Settings.Main_Width, My.Settings.Main_Height)
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Main_Left = Me.Left
        My.Settings.Main_Top = Me.Top
        My.Settings.Main_Width = Me.Width
        My.Settings.Main_Height = Me.Height
    End Sub
End Class
