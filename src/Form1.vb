' Closes this form whenever the exit menu item is clicked.
Imports KadGen.WinFormSupport

Public Class Form1

    Private Sub exitMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles exitMenuItem.Click
        Me.Close()
    End Sub

End Class
