' One test a job of Form1, clicked as a user would once the form is shown, then the rules those jobs rest on.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()
    Private boxCaption As String, boxText As String

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Answers the next message box by clicking the button with this text, noting its caption and message.
    Private Sub Answer(button As String)
        ' Starts the answering timer before the caller's click, because a modal message box blocks
        ' PerformClick until it closes. Every 50 ms the tick looks for an open form whose type is
        ' named MessageBoxForm, then stops so that only one box is answered.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.GetType().Name = "MessageBoxForm" Then
                        timer.Stop()
                        boxCaption = box.Text
                        ' The message text is read from the box's private msgbox_text field by
                        ' reflection, since the box's Text holds only the caption.
                        boxText = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                        ' First throws if no button on the box has exactly this text, so the text
                        ' must match the button shown, such as "Yes" or "OK".
                        box.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' The five percentages add up to 400, which the expected results below are built on.
    ''' </summary>
    Private Sub Fill()
        form.POLGIM.Value = 80 : form.MATGIM.Value = 90 : form.PRZGIM.Value = 70 : form.HISGIM.Value = 60 : form.ANGGIM.Value = 100
    End Sub

    <Fact>
    Public Sub Start_ShowsPrzedmiotInTheSubjectBoxes()
        Assert.Equal({"Przedmiot", "Przedmiot", "Przedmiot"}, {form.ComboBox1.Text, form.ComboBox2.Text, form.ComboBox3.Text})
    End Sub

    <Fact>
    Public Sub Licz_AddsPercentagesGradesHonoursAndAchievements()
        Fill()
        form.pasek.Checked = True
        form.szczegolne.Value = 3
        form.licz.PerformClick()
        ' 158 is the 148 from the plain filled form, plus 7 for the honours tick, plus the 3
        ' achievement points.
        Assert.Equal("158", form.wynik.Text)
    End Sub

    <Fact>
    Public Sub MenuLicz_ComputesAsTheButton()
        Fill()
        form.LiczToolStripMenuItem.PerformClick()
        ' The grades keep their starting value of 5, worth 17 points each, or 68 in all. The
        ' remaining 80 of the 148 comes from the 400 percentage points.
        Assert.Equal("148", form.wynik.Text)
    End Sub

    <Theory>
    <InlineData(2, 2)>
    <InlineData(3, 8)>
    <InlineData(4, 14)>
    <InlineData(5, 17)>
    <InlineData(6, 18)>
    Public Sub Licz_GivesEachOfTheFourGradesItsPoints(grade As Integer, points As Integer)
        form.ocena1.Value = grade : form.ocena2.Value = grade : form.ocena3.Value = grade : form.ocena4.Value = grade
        form.licz.PerformClick()
        ' The percentages are left at their starting values, so only the four grades count. For
        ' example, grade 3 gives 4 × 8 = 32.
        Assert.Equal(CStr(4 * points), form.wynik.Text)
    End Sub

    <Fact>
    Public Sub Wyczyść_PutsTheFormBack()
        Fill()
        form.ocena1.Value = 2 : form.ocena2.Value = 3 : form.ocena3.Value = 4 : form.ocena4.Value = 6
        form.pasek.Checked = True
        form.szczegolne.Value = 21
        form.licz.PerformClick()
        form.WyczyśćToolStripMenuItem.PerformClick()
        ' Clearing puts the grades back to 5 rather than 0, while the percentages and achievements
        ' go to zero.
        Assert.Equal({5D, 5D, 5D, 5D}, {form.ocena1.Value, form.ocena2.Value, form.ocena3.Value, form.ocena4.Value})
        Assert.Equal({0D, 0D, 0D, 0D, 0D, 0D}, {form.POLGIM.Value, form.MATGIM.Value, form.PRZGIM.Value, form.HISGIM.Value, form.ANGGIM.Value, form.szczegolne.Value})
        Assert.False(form.pasek.Checked)
        Assert.Equal("0", form.wynik.Text)
    End Sub

    <Fact>
    Public Sub Zakończ_ClosesTheWindow()
        form.ZakończToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Zapisz_AnsweredYes_StoresTheRecomputedSummary()
        Fill()
        form.pasek.Checked = True
        ' The answer is set up before the click, because the confirmation box would otherwise
        ' block the test.
        Answer("Yes")
        form.SaveToolStripMenuItem.PerformClick()
        Dim stored As String = My.MySettings.Default.lastone
        Assert.StartsWith("Egzamin Gimnazjalny:" & vbCrLf & "Język polski: 80 %" & vbCrLf & "Matematyka: 90 %", stored)
        ' 155 is the filled form's 148 plus 7 for honours. The summary takes the result on its own
        ' line after "Końcowy wynik: ".
        Assert.Contains("Świadectwo z wyróżnieniem: TAK" & vbCrLf & "Szczególne osiągnięcia: 0" & vbCrLf & vbCrLf & "Końcowy wynik: " & vbCrLf & "155", stored)
    End Sub

    <Fact>
    Public Sub Pokaż_ShowsTheStoredSummary()
        My.MySettings.Default.lastone = "Końcowy wynik: 148"
        Answer("OK")
        form.PokażToolStripMenuItem.PerformClick()
        Assert.Equal("Świadectwo", boxCaption)
        Assert.Equal("Końcowy wynik: 148", boxText)
    End Sub

    <Fact>
    Public Sub Usuń_AnsweredYes_StoresNoResults()
        My.MySettings.Default.lastone = "Końcowy wynik: 148"
        Answer("Yes")
        form.WyczyśćOstatniWynikToolStripMenuItem.PerformClick()
        Assert.Equal("Brak ostatnich wyników", My.MySettings.Default.lastone)
    End Sub

    <Theory>
    <InlineData("SaveToolStripMenuItem", "No")>
    <InlineData("SaveToolStripMenuItem", "Cancel")>
    <InlineData("WyczyśćOstatniWynikToolStripMenuItem", "No")>
    Public Sub Wyniki_NotAnsweredYes_KeepsTheStoredText(item As String, button As String)
        My.MySettings.Default.lastone = "Końcowy wynik: 148"
        Answer(button)
        ' The menu entry is found by its Name key in the Wyniki drop-down, so the theory rows must
        ' use control names.
        form.WynikiToolStripMenuItem.DropDownItems(item).PerformClick()
        Assert.Equal("Końcowy wynik: 148", My.MySettings.Default.lastone)
    End Sub
End Class
