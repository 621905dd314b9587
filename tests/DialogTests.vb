''' <summary>
''' Checks two dialog forms by showing each one modally with Rispondi and letting a Windows Forms
''' timer click its buttons from inside the modal loop. ShowDialog blocks the test thread, so the
''' timer's Tick, which runs on that same thread while the dialog pumps messages, is the only place
''' the test can act. Each test then compares the result ShowDialog returned, and any values the
''' action captured while the form was still open.
''' </summary>
Public Class DialogTests

    ' Shows dlg modally; a timer waits until it is among the open forms, then runs azione on it.
    Private Shared Function Rispondi(dlg As Form, azione As Action) As DialogResult
        ' Polls every 100 ms until the dialog is open. Comparing with Is, not just the name, skips
        ' any other open form that shares the same Name.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Application.OpenForms(dlg.Name) Is dlg Then
                                   ' The timer is stopped before azione, so the action runs only
                                   ' once even if the dialog stays open for a further tick.
                                   t.Stop()
                                   azione()
                               End If
                           End Sub
        t.Start()
        ' ShowDialog returns once a click has set the result. Assigning it to the function name
        ' makes it the return value, and the timer is disposed only after that.
        Rispondi = dlg.ShowDialog()
        t.Dispose()
    End Function

    <Theory>
    <InlineData(True, DialogResult.OK)>
    <InlineData(False, DialogResult.Cancel)>
    Public Sub Domanda_OKSoloPerOK(ok As Boolean, atteso As DialogResult)
        Dim f As New frmVisualizzaMessaggio(2, "?", Point.Empty, New Size(800, 600))
        Assert.Equal(atteso, Rispondi(f, Sub() If ok Then f.btnOK.PerformClick() Else f.btnAnnulla.PerformClick()))
    End Sub

    <Fact>
    Public Sub Messaggio_SoloOK_CentratoSullaFinestra()
        ' The centre should land near (100 + 800 \ 2, 50 + 600 \ 2) = (500, 350); the ranges below
        ' allow 5 pixels either way.
        Dim f As New frmVisualizzaMessaggio(1, "testo", New Point(100, 50), New Size(800, 600))
        Dim annulla As Boolean, centro As Point
        Assert.Equal(DialogResult.OK, Rispondi(f, Sub()
                                                      ' These values are read while the dialog is still
                                                      ' shown, since it closes on the click that follows.
                                                      annulla = f.btnAnnulla.Visible
                                                      centro = New Point(f.Left + f.Width \ 2, f.Top + f.Height \ 2)
                                                      f.btnOK.PerformClick()
                                                  End Sub))
        Assert.False(annulla)
        Assert.InRange(centro.X, 495, 505)
        Assert.InRange(centro.Y, 345, 355)
    End Sub

    <Fact>
    Public Sub Lingua_OKRestituisceLaScelta()
        Dim f As New frmSelezioneLinguaggio("en")
        Assert.Equal(DialogResult.OK, Rispondi(f, Sub()
                                                      f.rbItaliano.Checked = True
                                                      f.btnOK.PerformClick()
                                                  End Sub))
        Assert.Equal("it", f.cult)
    End Sub

    <Fact>
    Public Sub Lingua_ParteDaCult_Annulla()
        Dim f As New frmSelezioneLinguaggio("it")
        Dim italiano As Boolean
        Assert.Equal(DialogResult.Cancel, Rispondi(f, Sub()
                                                          italiano = f.rbItaliano.Checked
                                                          f.btnAnnulla.PerformClick()
                                                      End Sub))
        Assert.True(italiano)
    End Sub

End Class
