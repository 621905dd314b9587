' Language choice: OK leaves "en" or "it" in cult, Cancel leaves the caller's setting as it was.
Public Class frmSelezioneLinguaggio

    Public cult As String

    Public Sub New(ByVal cult As String)
        InitializeComponent()
        Me.cult = cult
        If cult = "it" Then
            rbItaliano.Checked = True
        Else
            rbEnglish.Checked = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If rbItaliano.Checked Then
            cult = "it"
        Else
            cult = "en"
        End If
    End Sub

End Class
