''' <summary>
''' Computes a points total from five percentage inputs, four grade inputs, a checkbox and an
''' extra-points input, and shows it in wynik. The licz handler does the calculation, and the menu
''' handlers reuse it through PerformClick so every path gives the same total. Saving first
''' recomputes the total, then writes a text report into the single lastone setting, which replaces
''' any earlier report. Another menu item displays that stored text, and a third replaces it with a
''' placeholder message.
''' </summary>
Public Class Form1
    Private Sub licz_Click(sender As Object, e As EventArgs) Handles licz.Click
        ' The five percentages are summed and scaled by 0.2, so five inputs of 50 give 250 * 0.2 =
        ' 50. Each later += works on numbers because Visual Basic converts the label text back to
        ' a number before adding.
        wynik.Text = (ANGGIM.Value() + POLGIM.Value() + MATGIM.Value() + HISGIM.Value() + PRZGIM.Value()) * 0.2
        ' Each of the four grade blocks uses the same mapping: 2→2, 3→8, 4→14, 5→17, 6→18. Any
        ' other value adds nothing, so four grades of 5 add 68, and with the example above wynik
        ' reaches 118.
        Select Case ocena1.Value
            Case 2 : wynik.Text += 2
            Case 3 : wynik.Text += 8
            Case 4 : wynik.Text += 14
            Case 5 : wynik.Text += 17
            Case 6 : wynik.Text += 18
        End Select
        Select Case ocena2.Value
            Case 2 : wynik.Text += 2
            Case 3 : wynik.Text += 8
            Case 4 : wynik.Text += 14
            Case 5 : wynik.Text += 17
            Case 6 : wynik.Text += 18
        End Select
        Select Case ocena3.Value
            Case 2 : wynik.Text += 2
            Case 3 : wynik.Text += 8
            Case 4 : wynik.Text += 14
            Case 5 : wynik.Text += 17
            Case 6 : wynik.Text += 18
        End Select
        Select Case ocena4.Value
            Case 2 : wynik.Text += 2
            Case 3 : wynik.Text += 8
            Case 4 : wynik.Text += 14
            Case 5 : wynik.Text += 17
            Case 6 : wynik.Text += 18
        End Select
        ' A checked pasek adds a flat 7 points.
        If pasek.Checked = True Then
            wynik.Text += 7
        End If
        ' The szczegolne value is added last, with no upper limit of its own.
        wynik.Text += szczegolne.Value()
    End Sub

    Private Sub WyczyśćToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WyczyśćToolStripMenuItem.Click
        ' Clearing puts every grade back to 5, not 0.
        ocena1.Value = 5 : ocena2.Value = 5 : ocena3.Value = 5 : ocena4.Value = 5
        ANGGIM.Value = 0 : MATGIM.Value = 0 : POLGIM.Value = 0 : PRZGIM.Value = 0 : HISGIM.Value = 0
        pasek.Checked = False
        szczegolne.Value = 0
        wynik.Text = 0
    End Sub

    Private Sub LiczToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LiczToolStripMenuItem.Click
        licz.PerformClick()
    End Sub

    Private Sub ZakończToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZakończToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub WynikiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WynikiToolStripMenuItem.Click

    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        Dim reply As Integer, pas As String, what As String
        reply = MsgBox("Czy chcesz zapisać obecny wynik", MsgBoxStyle.YesNoCancel)
        If reply = vbYes Then
            ' Recomputing first makes the saved total match the current inputs even if licz was
            ' not pressed since the last edit.
            licz.PerformClick()
            If pasek.Checked = True Then
                pas = "TAK"
            Else
                pas = "NIE"
            End If
            ' The ComboBox texts serve as subject names for grades 2–4, so an untouched box prints
            ' the default "Przedmiot".
            what = "Egzamin Gimnazjalny:" & vbCrLf & "Język polski: " & POLGIM.Value() & " %" & vbCrLf & "Matematyka: " & MATGIM.Value() & " %" & vbCrLf & "Przyroda: " & PRZGIM.Value() & " %" & vbCrLf & "Historia i WOS: " & HISGIM.Value() & " %" & vbCrLf & "Język angielski: " & ANGGIM.Value() & " %" & vbCrLf & vbCrLf & "Oceny:" & vbCrLf & "Język polski: " & ocena1.Value & vbCrLf & ComboBox1.Text & ": " & ocena2.Value & vbCrLf & ComboBox2.Text & ": " & ocena3.Value & vbCrLf & ComboBox3.Text & ": " & ocena4.Value & vbCrLf & vbCrLf & "Świadectwo z wyróżnieniem: " & pas & vbCrLf & "Szczególne osiągnięcia: " & szczegolne.Value & vbCrLf & vbCrLf & "Końcowy wynik: " & vbCrLf & wynik.Text & vbCrLf & vbCrLf & "Wygenerowano: " & Now
            My.Settings.lastone = what
        End If
    End Sub

    Private Sub PokażToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PokażToolStripMenuItem.Click
        MsgBox(My.Settings.lastone, MsgBoxStyle.OkOnly, "Świadectwo")
    End Sub

    Private Sub WyczyśćOstatniWynikToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WyczyśćOstatniWynikToolStripMenuItem.Click
        Dim reply As Integer
        reply = MsgBox("Czy na pewno usunąć ostatni wynik", MsgBoxStyle.YesNoCancel)
        If reply = vbYes Then
            ' This placeholder becomes the text that the display menu item shows.
            My.Settings.lastone = "Brak ostatnich wyników"
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1.Text = "Przedmiot"
        ComboBox2.Text = "Przedmiot"
        ComboBox3.Text = "Przedmiot"
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' Opens the page in the system's default handler for web links.
        System.Diagnostics.Process.Start("http://jnowak.example/")

    End Sub
End Class
