' The form's own resources, in both languages: every control of the pages the wizard shows lies
' inside its page or group box and covers no other, the buttons say what they do, and the combos
' hold the entries the code reads by index.
Public Class FormLayoutTests

    ''' <summary>
    ''' Builds settings text holding only the language key, with lines joined by a bare line feed;
    ''' the Wizard is built from this text.
    ''' </summary>
    Private Shared Function Impostazioni(lingua As String) As String
        Return "[GENERAL]" & vbLf & "LANGUAGE=" & lingua
    End Function

    <Theory>
    <InlineData("en", "Next")>
    <InlineData("it", "Avanti")>
    Public Sub Pagine_ControlliDentroENonSovrapposti(lingua As String, avanti As String)
        Using w As New Wizard(Impostazioni(lingua))
            Dim f As Procedura_guidata = w.F
            Assert.Equal(avanti, f.btnAvanti.Text)
            ' Every tab page is measured against the tab control's display area rather than its
            ' own ClientSize, so all pages are held to the same area the tab control shows.
            Dim pagina As Size = f.TabControl1.DisplayRectangle.Size
            Dim contenitori As New Queue(Of Control)({f, f.TabPage35, f.TabPage30, f.TabPage31, f.TabPage2, f.TabPage3, f.TabPage4,
                f.TabPage26, f.TabPage27, f.TabPage28, f.TabPage29, f.TabPage33, f.TabPage1, f.TabPage7, f.TabPage5, f.TabPage10})
            ' Walks breadth-first: first the form and the listed pages, then each GroupBox found
            ' among their children. No other kind of container is entered.
            Do While contenitori.Count > 0
                Dim c As Control = contenitori.Dequeue()
                Dim area As New Rectangle(Point.Empty, If(TypeOf c Is TabPage, pagina, c.ClientSize))
                Dim figli As Control() = c.Controls.Cast(Of Control).ToArray()
                For Each x As Control In figli
                    Assert.True(area.Contains(x.Bounds), $"{x.Name} {x.Bounds} outside {c.Name} {area}")
                    Assert.True(x.Bounds.Width > 0 AndAlso x.Bounds.Height > 0, x.Name)
                    ' Only siblings are compared. IntersectsWith needs a shared area, so controls
                    ' that merely touch at an edge pass, and controls in different containers are
                    ' never checked against each other.
                    Dim coperto As Control = figli.FirstOrDefault(Function(y) y IsNot x AndAlso y.Bounds.IntersectsWith(x.Bounds))
                    Assert.True(coperto Is Nothing, $"{x.Name} overlaps {coperto?.Name}")
                    If TypeOf x Is Button Then Assert.NotEqual("", x.Text)
                    If TypeOf x Is GroupBox Then contenitori.Enqueue(x)
                Next
            Loop
        End Using
    End Sub

    <Theory>
    <InlineData("en")>
    <InlineData("it")>
    Public Sub Combo_VociNellOrdineLetto(lingua As String)
        Using w As New Wizard(Impostazioni(lingua))
            Dim f As Procedura_guidata = w.F
            ' Counts are set per combo. The Z203 and Z203-1 variants of the same setting differ: 5
            ' and 6 retransmission entries, and 4 and 2 output types.
            Dim attese As New Dictionary(Of ComboBox, Integer) From {
                {f.cmbModbusBaud, 7}, {f.cmbModbusParity, 3}, {f.ComboBoxNewBaud, 8}, {f.ComboBoxNewParity, 3}, {f.cmbMBon, 2},
                {f.ComboBoxPresenzaTA, 2}, {f.ComboBoxPresenzaTAZ203_1, 2}, {f.ComboBoxFrequenzaRete, 2}, {f.ComboBoxFrequenzaReteZ203_1, 2},
                {f.ComboBoxRitrasmissione, 5}, {f.ComboBoxRitrasmissioneZ203_1, 6}, {f.ComboBoxScalaturaUscita, 3},
                {f.ComboBoxTipoUscita, 4}, {f.ComboBoxTipoUscitaZ203_1, 2}, {f.ComboBoxReinitContatore, 2}, {f.ComboBoxEnableOutput, 2}}
            For Each kv In attese
                Dim voci As String() = kv.Key.Items.Cast(Of String).ToArray()
                Assert.Equal(kv.Value, voci.Length)
                ' An empty entry, or one containing a comma, fails whatever the count.
                Assert.DoesNotContain(voci, Function(v) v = "" OrElse v.Contains(","))
            Next
            ' The rate is the text before the first space of a baud entry.
            Assert.Equal({"2400", "115200"}, {f.cmbModbusBaud.Items(0), f.cmbModbusBaud.Items(6)}.Select(Function(v) CStr(v).Split(" "c)(0)))
            ' These are the first and last entries: 2400 and 115200 for the seven Modbus rates,
            ' and 1200 and 115200 for the eight new-baud rates.
            Assert.Equal({"1200", "115200"}, {f.ComboBoxNewBaud.Items(0), f.ComboBoxNewBaud.Items(7)}.Select(Function(v) CStr(v).Split(" "c)(0)))
        End Using
    End Sub

End Class
