Imports System.Data.SQLite

''' <summary>
''' Every test builds its stores under temp folders with fresh GUID names, so no test sees another's
''' images, settings or address book; the shared GewaehlterBildordner is overwritten by each
''' Bildspeicher call.
''' </summary>
Public Class BilderTests

    ' An app data folder of its own: user settings (user anna), the address book mapping and an
    ' image store with a blue image 30 and a red one 50 pixels wide. Returns the store's folder.
    Private Shared Function Bildspeicher() As String
        Dim Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "AppDaten" & Guid.NewGuid().ToString("N"))
        ' AppDataFolder is set with a trailing separator, while the paths built below combine the
        ' bare folder with App and Bilder.
        App.Search.SearchSession.Current.AppDataFolder = Ordner & IO.Path.DirectorySeparatorChar
        TerminologyEditor2.TermEditorForm.GewaehlterBildordner = IO.Path.Combine(Ordner, "Bilder")
        IO.Directory.CreateDirectory(TerminologyEditor2.TermEditorForm.GewaehlterBildordner)
        IO.Directory.CreateDirectory(IO.Path.Combine(Ordner, "App"))
        ' The settings name one user as BearbeitetFür, and the mapping row below pairs that same
        ' contact id with user id 1, so looking up that user finds exactly one row.
        IO.File.WriteAllText(IO.Path.Combine(Ordner, "App", "Benutzereinstellungen.xml"), "<Einstellungen><Benutzereinstellungen><BearbeitetFür>anna</BearbeitetFür></Benutzereinstellungen></Einstellungen>")
        Using v As New SQLiteConnection("Data Source=" & IO.Path.Combine(Ordner, "App", "Adressbuch.db3"))
            v.Open()
            Using b As New SQLiteCommand("CREATE TABLE AddressbookMapping (ContactId TEXT, UserId TEXT); INSERT INTO AddressbookMapping VALUES ('anna', '1')", v)
                b.ExecuteNonQuery()
            End Using
        End Using
        ' Widths 30 and 50 are what the tests read back through Image1.Image.Width to tell which
        ' image is previewed; the list shows Blau as row 0 and Rot as row 1.
        Bild(TerminologyEditor2.TermEditorForm.GewaehlterBildordner, "Blau", 30, Color.Blue)
        Bild(TerminologyEditor2.TermEditorForm.GewaehlterBildordner, "Rot", 50, Color.Red)
        Return TerminologyEditor2.TermEditorForm.GewaehlterBildordner
    End Function

    ' A PNG file Name.png, Breite pixels wide
    Private Shared Function Bild(ByVal Ordner As String, ByVal Name As String, ByVal Breite As Integer, ByVal Farbe As Color) As String
        Dim Datei As String = IO.Path.Combine(Ordner, Name & ".png")
        ' The height is fixed at 20; only width and colour differ between the images.
        Using b As New Bitmap(Breite, 20)
            Using g As Graphics = Graphics.FromImage(b)
                g.Clear(Farbe)
            End Using
            b.Save(Datei, Imaging.ImageFormat.Png)
        End Using
        Return Datei
    End Function

    ' A click on the image list
    Private Shared Sub ListeKlicken(ByVal d As ImageSelection.ImageSelectionForm, ByVal Zeile As Integer)
        ' Clearing first leaves exactly one selected row, since Add alone would extend an existing
        ' selection in a multi-select list.
        d.ListView_AvailableImages.SelectedIndices.Clear()
        d.ListView_AvailableImages.SelectedIndices.Add(Zeile)
        ' OnClick is protected, so it is reached by reflection; Invoke on this virtual method runs
        ' the ListView's own override and its Click handlers, which setting SelectedIndices alone
        ' does not raise.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d.ListView_AvailableImages, New Object() {EventArgs.Empty})
    End Sub

    ' Runs Ausloesen and fails if it shows a message (which is closed)
    Private Shared Sub OhneMeldung(ByVal Ausloesen As Action)
        ' Forms already open are ignored, so only a form that Ausloesen brings up counts as a
        ' message.
        Dim Vorher As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim Meldung As Form = Nothing
        ' The WinForms timer ticks on this thread, so the check runs only while Ausloesen pumps
        ' messages, as in the modal loop of a message it shows.
        Dim Uhr As New Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 Meldung = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) Not Vorher.Contains(f) AndAlso f.Visible)
                                 ' Stopping before Close keeps a later tick from finding no new
                                 ' form and resetting Meldung to Nothing, which would hide the
                                 ' message from the assertion.
                                 If Meldung IsNot Nothing Then Uhr.Stop() : Meldung.Close()
                             End Sub
        Uhr.Start()
        Ausloesen()
        Uhr.Stop()
        Assert.Null(Meldung)
    End Sub

    ' J15: the store's images listed (Up with no row chosen does nothing), a click previews one; a
    ' loaded file becomes the request with the notes typed in their box, which lies inside the
    ' window, and is inserted (the user looked up in the address book without a message); a second
    ' file loads in the same window
    <Fact>
    Public Sub Bildauswahl_ListeVorschauLadenEinfuegen()
        Starten()
        Bildspeicher()
        ' Both loaded files lie outside the store, at widths 70 and 90, so the preview width shows
        ' which file became current.
        Dim Neu As String = Bild(IO.Path.GetTempPath(), "Neu" & Guid.NewGuid().ToString("N"), 70, Color.Green)
        Dim Zweit As String = Bild(IO.Path.GetTempPath(), "Zweit" & Guid.NewGuid().ToString("N"), 90, Color.Yellow)
        Klicken("Button_BildAuswahl", Sub(f)
                                          Dim d = CType(f, ImageSelection.ImageSelectionForm)
                                          Assert.Equal(New String() {"Blau", "Rot"}, d.ListView_AvailableImages.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                          d.HandleKeyPress(New KeyEventArgs(Keys.Up))
                                          ' Row 1 is Rot, hence the preview width 50.
                                          ListeKlicken(d, 1)
                                          Assert.Equal(50, d.Image1.Image.Width)
                                          Assert.True(d.ClientRectangle.Contains(d.TextBox_Anmerkungen.Bounds))
                                          d.TextBox_Anmerkungen.Text = "Notiz"
                                          d.TextBox_Titel.Text = "Neu"
                                          d.TextBox_GeladenesBild.Text = Neu
                                          ' Loading looks up the settings' user in the address
                                          ' book; OhneMeldung fails the test if that shows a
                                          ' message.
                                          OhneMeldung(Sub() d.CommandButton_BildLaden.PerformClick())
                                          Assert.Equal(70, d.Image1.Image.Width)
                                          Assert.Equal(IO.File.ReadAllBytes(Neu), d._imageRequest.Bild.ibild_request.bild)
                                          Assert.Equal("png", d._imageRequest.Bild.req_format)
                                          Assert.Equal("Notiz", d._imageRequest.Bild.anmerkung)
                                          ' The placeholder must carry the title Neu and end in a
                                          ' document name made of Testdokument, hex digits and
                                          ' .Ole, all wrapped in {OM:[Image:...]OM}.
                                          Assert.Matches("^\{OM:\[Image:Neu:.*Testdokument[0-9a-f]+\.Ole\]OM\}$", d._imageRequest.Platzhalter)
                                          d.TextBox_Titel.Text = "Zweit"
                                          d.TextBox_GeladenesBild.Text = Zweit
                                          ' The same window loads a second time; the request's
                                          ' bytes and title must now come from Zweit and the title
                                          ' box.
                                          OhneMeldung(Sub() d.CommandButton_BildLaden.PerformClick())
                                          Assert.Equal(IO.File.ReadAllBytes(Zweit), d._imageRequest.Bild.ibild_request.bild)
                                          Assert.Equal("Zweit", d._imageRequest.Bild.titel)
                                      End Sub)
    End Sub

    ' J15: the switch to the existing images shows Auswählen instead of Bild laden and lists them;
    ' Auswählen with no row chosen gives message 45; a chosen stored image is inserted
    <Fact>
    Public Sub Bildauswahl_QuelleWechselnNichtsAusgewaehlt()
        Starten()
        Dim Ordner As String = Bildspeicher()
        Klicken("Button_BildAuswahl", Sub(f)
                                          Dim d = CType(f, ImageSelection.ImageSelectionForm)
                                          d.OptionButton_Available.PerformClick()
                                          Assert.False(d.CommandButton_BildLaden.Visible)
                                          Assert.True(d.CommandButton_Select.Visible)
                                          ' MitDialog hands back the message form, which Using
                                          ' disposes after its text is compared with message 45
                                          ' for the bhk variant.
                                          Using Box = MitDialog(Sub() d.CommandButton_Select.PerformClick())
                                              Assert.Equal(ZalriDex.StringOperations.NACHRICHTEN_DIALOGE(45, ZalriDex.Programmvariante.bhk), Meldung(Box))
                                          End Using
                                          ListeKlicken(d, 1)
                                          Assert.Equal(50, d.Image1.Image.Width)
                                          ' SelectAndClose must insert without any message; the
                                          ' request then holds the bytes of the stored Rot.png and
                                          ' the title Rot.
                                          OhneMeldung(Sub() d.CommandButton_SelectAndClose.PerformClick())
                                          Assert.Equal(IO.File.ReadAllBytes(IO.Path.Combine(Ordner, "Rot.png")), d._imageRequest.Bild.ibild_request.bild)
                                          Assert.Equal("Rot", d._imageRequest.Bild.titel)
                                      End Sub)
    End Sub

    ' J15: Delete asks (message 46); No keeps the image, Yes removes it from the store and closes
    <Fact>
    Public Sub Bildauswahl_LoeschenNachRueckfrage()
        Starten()
        Dim Ordner As String = Bildspeicher()
        ' No runs first: had Yes come first, Blau.png would be gone and row 0 of the second pass
        ' would be Rot.
        For Each Antwort As DialogResult In {DialogResult.No, DialogResult.Yes}
            Klicken("Button_BildAuswahl", Sub(f)
                                              Dim d = CType(f, ImageSelection.ImageSelectionForm)
                                              ListeKlicken(d, 0)
                                              MitDialog(Sub() d.HandleKeyPress(New KeyEventArgs(Keys.Delete)),
                                                        Sub(m)
                                                            Assert.Equal(ZalriDex.StringOperations.NACHRICHTEN_DIALOGE(46, ZalriDex.Programmvariante.bhk), Meldung(m))
                                                            ' The answer button is found by its text equalling
                                                            ' the enum name, Yes or No, so the question's
                                                            ' buttons must carry exactly those captions.
                                                            m.Controls.OfType(Of Button)().First(Function(b) b.Text = Antwort.ToString()).PerformClick()
                                                        End Sub).Dispose()
                                              ' Yes must leave the selection window disposed or
                                              ' hidden; No must leave it visible.
                                              Assert.Equal(Antwort = DialogResult.Yes, d.IsDisposed OrElse Not d.Visible)
                                          End Sub)
            ' The stored Blau.png survives only the No pass.
            Assert.Equal(Antwort = DialogResult.No, IO.File.Exists(IO.Path.Combine(Ordner, "Blau.png")))
        Next
    End Sub

    ' J15: Auswählen takes the chosen image and closes; its file stays in the store
    <Fact>
    Public Sub Bildauswahl_AuswaehlenBehaeltDatei()
        Starten()
        Dim Ordner As String = Bildspeicher()
        Klicken("Button_BildAuswahl", Sub(f)
                                          Dim d = CType(f, ImageSelection.ImageSelectionForm)
                                          d.OptionButton_Available.PerformClick()
                                          ListeKlicken(d, 0)
                                          d.CommandButton_Select.PerformClick()
                                          Assert.False(d.Visible)
                                      End Sub)
        Assert.True(IO.File.Exists(IO.Path.Combine(Ordner, "Blau.png")))
    End Sub

    ' J16: the trainer opens with the layout of its .resx
    <Fact>
    Public Sub Vokabeltrainer_OeffnetMitLayout()
        Starten()
        Klicken("Button_Vokabeltrainer", Sub(f)
                                             Dim d = CType(f, VocabularyTrainer.VocabularyForm)
                                             Assert.Equal("Vokabeltrainer", d.Text)
                                             Assert.Equal("OK", d.CommandButton_OK.Text)
                                             Assert.Equal(New Point(345, 366), d.CommandButton_OK.Location)
                                             Assert.Equal("Übersetzung", d.ListView_Liste.Columns(1).Text)
                                         End Sub)
    End Sub

    ' J17: the full-text entries open; the empty dummy frame does not cover the list
    <Fact>
    Public Sub FtsEintraege_Oeffnet()
        Starten()
        Klicken("Button_FtsEintraege", Sub(f)
                                           Dim d = CType(f, WordSearch.WordSearchForm)
                                           Assert.Equal("FTS-Einträge", d.Text)
                                           Assert.Equal(4, d.ListView_Index.Columns.Count)
                                           Assert.False(d.Frame_ListBoxDummy.Visible)
                                       End Sub)
    End Sub

End Class
