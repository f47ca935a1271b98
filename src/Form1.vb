Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Holds the whole text of the loaded page. Load and CmdApriLista fill it, CmdSaveList edits it
    ''' in memory and then writes it back to the file.
    ''' </summary>
    Dim HTML As String

    ''' <summary>
    ''' Writes the current list path to info.ini when the form closes, so the next Load reopens the
    ''' same page.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim infotxt, infoipath As String
        infotxt = TxtFileLista.Text
        infoipath = Application.StartupPath & "\pkmlist\info.ini"
        ' False overwrites info.ini, so it only ever holds the latest path.
        Dim SwI As New StreamWriter(infoipath, False)
        SwI.WriteLine(infotxt)
        SwI.Flush()
        SwI.Close()
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills both combos with 0 to 719, so each item's index equals its number and
        ' SelectedIndex 0 selects 0.
        Dim i As Integer = 0
        Do
            Cmb1.Items.Add(i)
            Cmb2.Items.Add(i)
            i = i + 1
        Loop Until i = 720
        Cmb1.SelectedIndex = 0
        Cmb2.SelectedIndex = 0

        Dim letturatemp, letturadefinitiva As String

        ' Reads every line of info.ini but keeps only the last one as the remembered path.
        Dim ss As New StreamReader(Application.StartupPath & "\pkmlist\info.ini")
        Do Until ss.EndOfStream
            letturatemp = ss.ReadLine
        Loop
        ss.Close()
        ss = Nothing

        ' An empty or blank file leaves letturatemp as Nothing, which equals "" here, so the
        ' default list is used. So is a page that is no longer there.
        If letturatemp = "" Or Not File.Exists(letturatemp) Then
            letturadefinitiva = Application.StartupPath & "\pkmlist\lista.html"
        Else
            letturadefinitiva = letturatemp
        End If

        TxtFileLista.Text = letturadefinitiva

        ' ReadLine drops line breaks, so the page becomes one long string. The markers searched in
        ' CmdSaveList must each sit on a single line of the file.
        Dim sr As New StreamReader(TxtFileLista.Text)
        Do Until sr.EndOfStream
            HTML = HTML & sr.ReadLine
        Loop
        sr.Close()
        sr = Nothing

        ' Restricts the open dialog to .html files.
        OpenFileDialog1.Filter = "Pagina web|*.html"

    End Sub

    Private Sub CmdSaveList_Click(sender As System.Object, e As System.EventArgs) Handles CmdSaveList.Click
        'testo da inserire
        Dim txt_Visto As String
        Dim txt_Catturato As String
        Dim txt_Shiny As String
        Dim txt_Abilita As String
        Dim txt_Maschio As String
        Dim txt_Femmina As String
        Dim txt_Megapietra As String
        Dim txt_Evento As String
        Dim txt_Note As String

        Dim Val2 As Int32

        'controllo se info è spuntato
        If ChkInfo.Checked() = True Then
            ' Marks where the info block starts and where its closing tag begins.
            Dim start As Integer, enddd As Integer 'indici iniziali e finali
            Dim pezzo, infoall, infover As String

            'controllo se info c'è già o no e lo cancello se esiste o do errore
            start = HTML.IndexOf("<p><font=""Tahoma") 'cerco informazione iniziale
            enddd = HTML.IndexOf("</font></p>") 'cerco informazione finale
            ' Stops before any edit or write if either tag is missing.
            If start = -1 Or enddd = -1 Then MsgBox("Informazioni non trovate nella lista!") : Exit Sub
            ' Removes from the opening tag through the end of the closing tag. For example, start
            ' 100 and enddd 150 remove 150 + 11 - 100 = 61 characters.
            HTML = HTML.Remove(start, enddd + "</font></p>".Length - start) 'cancello

            'preparo dati
            infoall = Txtall.Text
            infover = Txtver.Text
            ' Only é is turned into an entity. Other text from both boxes goes into the page as
            ' typed.
            infover = infover.Replace("é", "&eacute;") 'cambio caratteri speciali
            pezzo = "<p><font=""Tahoma"">Allenatore: " & infoall & "<br>Versione: " & infover & "</font></p>" 'pezzo informazioni da aggiungere

            ' Inserting at the old start puts the new block where the removed one was.
            HTML = HTML.Insert(start, pezzo) 'inserisco informazioni
        End If

        Dim i As Integer

        'Controllo quale numero è più grande
        If CInt(Cmb1.Text) > CInt(Cmb2.Text) Then
            Val2 = CInt(Cmb1.Text)
        Else
            Val2 = CInt(Cmb2.Text)
        End If

        For i = CInt(Cmb1.Text) To Val2
            'indico il testo da inserire!
            Dim start1, start2, endIS As Integer

            'devo intercettare 2 punti: il punto di inizio pieno vuoto alternato e la fine della riga <tr>...</tr> per inserire il resto, questo punto possiamo chiamarlo endIS
            start1 = HTML.IndexOf("<td>" & i.ToString.PadLeft(3, "0") & "</td>")
            ' Exiting here skips the file write. Rows already changed in this loop stay changed in
            ' HTML until the next save or reload.
            If start1 = -1 Then MsgBox("N° " & i.ToString.PadLeft(3, "0") & " non trovato nella lista!") : Exit Sub
            ' Searches from the number cell, so it finds the first image cell of this row, where
            ' the status cells begin.
            start2 = HTML.IndexOf("<td align=""center""><img src=", start1)
            ' Adding 5 stops just past </td>, so </tr> stays. For example, a match at 500 gives
            ' endIS 505, and the removal ends before </tr>.
            endIS = HTML.IndexOf("</td></tr>", start2) + 5
            ' Clears every cell from the first image cell to the end of the row. The nine new
            ' cells are inserted at start2 to replace them.
            HTML = HTML.Remove(start2, endIS - start2)

            'imposto le variabili piene/vuote
            'visto
            If ChkVisto.Checked Then
                txt_Visto = "<td align=""center""><img src=""ok.png""/></td>"
            Else
                ' An unchecked box still writes the cell, with an empty src, so the row keeps the
                ' same number of columns.
                txt_Visto = "<td align=""center""><img src=""""/></td>"
            End If

            'catturato
            If ChkCatturato.Checked Then
                txt_Catturato = "<td align=""center""><img src=""pkball.png""/></td>"
            Else
                txt_Catturato = "<td align=""center""><img src=""""/></td>"
            End If

            'shiny
            If ChkShiny.Checked Then
                txt_Shiny = "<td align=""center""><img src=""shiny.png""/></td>"
            Else
                txt_Shiny = "<td align=""center""><img src=""""/></td>"
            End If

            'ab.nascosta
            If ChkAbNascosta.Checked Then
                txt_Abilita = "<td align=""center""><img src=""abnascosta.png""/></td>"
            Else
                txt_Abilita = "<td align=""center""><img src=""""/></td>"
            End If

            'ragazzo
            If ChkBoy.Checked Then
                txt_Maschio = "<td align=""center""><img src=""boy.png""/></td>"
            Else
                txt_Maschio = "<td align=""center""><img src=""""/></td>"
            End If

            'ragazza
            If ChkGirl.Checked Then
                txt_Femmina = "<td align=""center""><img src=""girl.png""/></td>"
            Else
                txt_Femmina = "<td align=""center""><img src=""""/></td>"
            End If

            'megapietra
            If ChkMegapietra.Checked Then
                txt_Megapietra = "<td align=""center""><img src=""megapietra.png""/></td>"
            Else
                txt_Megapietra = "<td align=""center""><img src=""""/></td>"
            End If

            'evento
            If ChkEvento.Checked Then
                txt_Evento = "<td align=""center""><img src=""evento.png""/></td>"
            Else
                txt_Evento = "<td align=""center""><img src=""""/></td>"
            End If

            'note
            If ChkNote.Checked Then
                ' The note text goes in as typed, without the entity replacement used for the
                ' version.
                txt_Note = "<td align=""center"">" & TxtNote.Text & "</td>"
            Else
                ' The note cell is always written, empty when the box is unchecked.
                txt_Note = "<td align=""center""></td>"
            End If

            '--> INSERISCO QUI IL TESTO CORRETTO AL PUNTO GIUSTO
            HTML = HTML.Insert(start2, _
                               txt_Visto & txt_Catturato & txt_Shiny & txt_Abilita & txt_Maschio & _
                               txt_Femmina & txt_Megapietra & txt_Evento & txt_Note)
        Next

        Dim PathF As String = TxtFileLista.Text 'il posto dove salvo il file

        ' False overwrites the file with the edited HTML. WriteLine adds one line break at the
        ' end.
        Dim wsw As New StreamWriter(PathF, False) 'WriteStream 

        wsw.WriteLine(HTML) 'Scrivo il testo di prima

        wsw.Flush() 'aggiorno il file html

        wsw.Close() 'chiudo!

        MsgBox("Modifiche salvate!")


    End Sub

    Private Sub CmdShowList_Click(sender As System.Object, e As System.EventArgs) Handles CmdShowList.Click
        ' Opens the list file with the program the system uses for that file type.
        System.Diagnostics.Process.Start(TxtFileLista.Text)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim SitoWeb As String = "http://forum.example/?t=54126875"
        ' Opens the address in the default browser.
        System.Diagnostics.Process.Start(SitoWeb)
    End Sub

    Private Sub ChkBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChkBox.CheckedChanged
        ' Checking the box turns on the range end and changes the label to show a range.
        If ChkBox.Checked = True Then Cmb2.Enabled = True : Label1.Text = "Dal n°" : Label2.Enabled = True
        ' Unchecking resets Cmb2 to 0. Because the loop uses the larger number, only the row in
        ' Cmb1 is then saved.
        If ChkBox.Checked = False Then Cmb2.Enabled = False : Label1.Text = "n°" : Label2.Enabled = False : Cmb2.SelectedIndex = 0

    End Sub

    Private Sub CmdApriLista_Click(sender As System.Object, e As System.EventArgs) Handles CmdApriLista.Click
        ' The dialog result is not checked. An empty FileName, as when no file has been chosen,
        ' leaves the page and path as they were.
        OpenFileDialog1.ShowDialog()
        Dim Percorso As String
        Percorso = OpenFileDialog1.FileName
        If Percorso = "" Then
            Exit Sub

        Else
            TxtFileLista.Text = "CARICAMENTO..."
            ' Clears HTML so the new page replaces the old one instead of being added to it.
            HTML = ""
            Dim sr As New StreamReader(Percorso)
            Do Until sr.EndOfStream
                HTML = HTML & sr.ReadLine
            Loop
            sr.Close()
            sr = Nothing
            ' The new path is stored on close by Form1_FormClosing.
            TxtFileLista.Text = Percorso
        End If
    End Sub

    Private Sub ChkInfo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChkInfo.CheckedChanged
        ' The trainer and version boxes are enabled only while ChkInfo is checked, which is the
        ' only time CmdSaveList reads them.
        If ChkInfo.Checked = True Then
            Label5.Enabled = True
            Label6.Enabled = True
            Txtall.Enabled = True
            Txtver.Enabled = True
        Else
            Label5.Enabled = False
            Label6.Enabled = False
            Txtall.Enabled = False
            Txtver.Enabled = False
        End If
    End Sub

    Private Sub ChkNote_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChkNote.CheckedChanged
        ' Enables the note box only when its text will be written to the page.
        If ChkNote.Checked = True Then
            TxtNote.Enabled = True
        Else
            TxtNote.Enabled = False
        End If
    End Sub
End Class
