' A window whose buttons launch a bundled driver installer or a PDF manual, showing any launch
' error in a message box titled with the button's caption, and whose exit button or closing ends
' the whole application.
Imports System.ComponentModel
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button01_Click(sender As Object, e As EventArgs) Handles Button01.Click
        Try
            ' The path is relative, so it resolves against the current working directory rather
            ' than the executable's folder.
            Process.Start("ENG\driver\windows\setup.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message, Button01.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Try
            Process.Start("ENG\manual\INE-895A.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message, Button11.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Application.Exit()
    End Sub

    Private Sub Form3_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        ' Detaching first keeps this handler from running again when Application.Exit closes this
        ' form.
        RemoveHandler Me.Closing, AddressOf Form3_Closing
        Application.Exit()

    End Sub
End Class
