' Message (tipo 1: OK only) or question (tipo 2: OK and Cancel). ShowDialog answers OK only for OK.
Public Class frmVisualizzaMessaggio

    Public Sub New(ByVal tipo As Integer, ByVal testo As String, ByVal posizione As Point, ByVal dimensione As Size)
        InitializeComponent()
        txtMessaggio.Text = testo
        If tipo = 1 Then
            btnAnnulla.Visible = False
            btnOK.Location = btnAnnulla.Location
        End If
        ' Centred on the window of the given location and size.
        Me.Location = New Point(posizione.X + (dimensione.Width - Me.Width) \ 2, posizione.Y + (dimensione.Height - Me.Height) \ 2)
    End Sub

End Class
