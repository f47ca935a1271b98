''' <summary>
''' Runs Form1 as the program does, on a copy of the list in a temp folder that pkmlist\info.ini points at.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Ini As String = Path.Combine(Application.StartupPath, "pkmlist", "info.ini")
    Private ReadOnly IniBefore As String = File.ReadAllText(Ini)
    ''' <summary>
    ''' A random folder name under the temp path gives each test instance its own copy of the list,
    ''' so saves in one test never reach another test's file.
    ''' </summary>
    Private ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly List As String = Path.Combine(Folder, "lista.html")

    Public Sub New()
        File.Copy(Path.Combine(Application.StartupPath, "pkmlist", "lista.html"), List)
        ' info.ini now names only the copy, so every form started by a test edits the copy and the
        ' list under StartupPath stays as shipped.
        File.WriteAllText(Ini, List)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.WriteAllText(Ini, IniBefore)
        Directory.Delete(Folder, True)
    End Sub

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks the button, then answers the modal dialog that it opens: types the text, if one is
    ''' given, into the dialog's focused box and clicks the dialog's button with the caption.</summary>
    Private Shared Sub ClickAndAnswer(button As Button, caption As String, Optional typed As String = Nothing)
        ' The click below does not return while the modal dialog is open, so a Tick handler
        ' polling every 100 ms answers the dialog from inside its message loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not TypeOf f Is Form1)
                ' The dialog may not be open yet; the handler returns and tries again on the next
                ' tick.
                If dialog Is Nothing Then Return
                ' Stopping first keeps a later tick from answering again while the click below
                ' closes this dialog.
                timer.Stop()
                Dim controls = dialog.Controls.Cast(Of Control)
                ' First throws if no control in the dialog has focus, which fails the test instead
                ' of typing into the wrong box.
                If typed IsNot Nothing Then controls.First(Function(c) c.Focused).Text = typed
                controls.OfType(Of Button).First(Function(b) b.Text = caption).PerformClick()
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
    End Sub

    Private Shared Sub Save(form As Form1)
        ClickAndAnswer(form.CmdSaveList, "OK")
    End Sub

    ''' <summary>The text of the page from the first "first" to the end of the next "last".</summary>
    Private Shared Function Part(page As String, first As String, last As String) As String
        Dim html = File.ReadAllText(page)
        Dim start = html.IndexOf(first)
        ' The length runs from the start marker to just past the end marker: with first at 10 and
        ' last found at 30 with length 5, the result is 30 + 5 - 10 = 25 characters.
        Return html.Substring(start, html.IndexOf(last, start) + last.Length - start)
    End Function

    Private Shared Function Row(page As String, number As String) As String
        ' Numbers are passed as three-digit strings, such as "003", because the row's first cell
        ' is matched as text.
        Return Part(page, "<tr><td>" & number & "</td>", "</tr>")
    End Function

    ''' <summary>
    ''' Builds a row the way a save is expected to write it: one centred cell per image, where an
    ''' empty name still gives an empty src, and then the note cell.
    ''' </summary>
    Private Shared Function MarkedRow(number As String, note As String, ParamArray images() As String) As String
        Return "<tr><td>" & number & "</td>" &
            String.Concat(images.Select(Function(image) "<td align=""center""><img src=""" & image & """/></td>")) &
            "<td align=""center"">" & note & "</td></tr>"
    End Function

    <Fact>
    Public Sub StartLoadsTheListThatInfoIniNames()
        ' An empty info.ini must fall back to the list under StartupPath, and both combo boxes
        ' must hold 0 to 719.
        File.WriteAllText(Ini, "")
        Using form = ShownForm()
            Assert.Equal(Application.StartupPath & "\pkmlist\lista.html", form.TxtFileLista.Text)
            Assert.Equal(Enumerable.Range(0, 720), form.Cmb1.Items.Cast(Of Integer))
            Assert.Equal(Enumerable.Range(0, 720), form.Cmb2.Items.Cast(Of Integer))
        End Using
        ' A name in info.ini for a file that does not exist also falls back to the default list.
        File.WriteAllText(Ini, Path.Combine(Folder, "moved.html"))
        Using form = ShownForm()
            Assert.Equal(Application.StartupPath & "\pkmlist\lista.html", form.TxtFileLista.Text)
        End Using
        ' With two lines, the form is expected to show the copy on the second line and not
        ' ignored.html.
        File.WriteAllText(Ini, "ignored.html" & vbCrLf & List & vbCrLf)
        Using form = ShownForm()
            Assert.Equal(List, form.TxtFileLista.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveMarksTheRowsOfTheChosenNumbers()
        ' Row 005 lies just past the range 3 to 4, so it must stay as it was after the save.
        Dim untouched = Row(List, "005")
        Using form = ShownForm()
            form.Cmb1.SelectedIndex = 3
            form.Cmb2.SelectedIndex = 4
            form.ChkVisto.Checked = True
            form.ChkShiny.Checked = True
            form.ChkGirl.Checked = True
            form.ChkEvento.Checked = True
            form.ChkNote.Checked = True
            form.TxtNote.Text = "nota"
            Save(form)
            ' Eight image cells in a fixed order: the checked Visto, Shiny, Girl and Evento boxes
            ' fill positions 1, 3, 6 and 8.
            Dim marked = {"ok.png", "", "shiny.png", "", "", "girl.png", "", "evento.png"}
            Assert.Equal(MarkedRow("003", "nota", marked), Row(List, "003"))
            Assert.Equal(MarkedRow("004", "nota", marked), Row(List, "004"))
            Assert.Equal(untouched, Row(List, "005"))

            ' Unchecking ChkBox switches to one number: Cmb2 goes back to 0 and is disabled.
            form.ChkBox.Checked = False
            Assert.Equal(0, form.Cmb2.SelectedIndex)
            Assert.False(form.Cmb2.Enabled)
            Dim before = File.ReadAllText(List)
            form.Cmb1.SelectedIndex = 5
            form.ChkVisto.Checked = False
            form.ChkCatturato.Checked = True
            form.ChkAbNascosta.Checked = True
            form.ChkBoy.Checked = True
            form.ChkMegapietra.Checked = True
            form.ChkNote.Checked = False
            Save(form)
            ' Shiny, Girl and Evento are still checked from the first save, so they appear beside
            ' the new marks, while the unchecked Visto and note leave empty cells.
            Dim row5 = MarkedRow("005", "", "", "pkball.png", "shiny.png", "abnascosta.png", "boy.png", "girl.png", "megapietra.png", "evento.png")
            ' The whole file is compared, so only row 005 may change.
            Assert.Equal(before.Replace(untouched, row5), File.ReadAllText(List))
        End Using

        ' A new form starts at number 0, so once row 000 is removed the save finds nothing to mark
        ' and must leave the file unchanged.
        Dim withoutRow0 = File.ReadAllText(List).Replace(Row(List, "000"), "")
        File.WriteAllText(List, withoutRow0)
        Using form = ShownForm()
            form.ChkVisto.Checked = True
            Save(form)
        End Using
        Assert.Equal(withoutRow0, File.ReadAllText(List))
    End Sub

    <Fact>
    Public Sub SaveWritesTheTrainerInfoOnlyWhenChecked()
        Using form = ShownForm()
            form.ChkInfo.Checked = True
            form.Txtall.Text = "Rosa"
            form.Txtver.Text = "Omega Rubino é"
            Save(form)
            ' The é typed into the version box is expected in the file as &eacute;.
            Dim written = "<p><font=""Tahoma"">Allenatore: Rosa<br>Versione: Omega Rubino &eacute;</font></p>"
            Assert.Equal(written, Part(List, "<p>", "</p>"))

            ' With ChkInfo unchecked, a save must keep the trainer paragraph that was written
            ' before.
            form.ChkInfo.Checked = False
            form.Txtall.Text = "Ivo"
            Save(form)
            Assert.Equal(written, Part(List, "<p>", "</p>"))
        End Using

        ' On a page with no <p> block, saving with ChkInfo checked must not add one.
        Dim withoutInfo = File.ReadAllText(List).Replace(Part(List, "<p>", "</p>"), "")
        File.WriteAllText(List, withoutInfo)
        Using form = ShownForm()
            form.ChkInfo.Checked = True
            Save(form)
        End Using
        Assert.Equal(withoutInfo, File.ReadAllText(List))
    End Sub

    <Fact>
    Public Sub OpenListLoadsTheChosenPage()
        Dim other = Path.Combine(Folder, "altra.html")
        File.Copy(List, other)
        Dim blank = Row(List, "002")
        Using form = ShownForm()
            ' Cancelling the open dialog keeps the current list.
            ClickAndAnswer(form.CmdApriLista, "Cancel")
            Assert.Equal(List, form.TxtFileLista.Text)
            form.ChkVisto.Checked = True
            form.Cmb1.SelectedIndex = 1
            Save(form)

            ' The path is typed into the dialog's focused box before Open is clicked.
            ClickAndAnswer(form.CmdApriLista, "Open", other)
            Assert.Equal(other, form.TxtFileLista.Text)
            form.Cmb1.SelectedIndex = 2
            Save(form)
        End Using
        Dim row1 = MarkedRow("001", "", "ok.png", "", "", "", "", "", "", "")
        Dim row2 = MarkedRow("002", "", "ok.png", "", "", "", "", "", "", "")
        Assert.Equal(row1, Row(List, "001"))
        Assert.Equal(blank, Row(List, "002"))
        ' The other page was copied before row 001 was saved, so its row 001 stays unmarked.
        Assert.NotEqual(row1, Row(other, "001"))
        Assert.Equal(row2, Row(other, "002"))
    End Sub

    <Fact>
    Public Sub ClosingRemembersTheListShown()
        Dim other = Path.Combine(Folder, "altra.html")
        File.Copy(List, other)
        Using form = ShownForm()
            form.TxtFileLista.Text = other
            form.Close()
        End Using
        ' Closing the form writes the path of the shown list, followed by a newline, to info.ini.
        Assert.Equal(other & Environment.NewLine, File.ReadAllText(Ini))
        Using form = ShownForm()
            Assert.Equal(other, form.TxtFileLista.Text)
        End Using
    End Sub
End Class
