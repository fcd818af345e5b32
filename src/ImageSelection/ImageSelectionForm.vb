' Lets the user pick an image either from the stored list of available images or from a file,
' previews it in Image1, and records the result in Image1.Tag and in an image request object.
' RefreshImageList prepares each session: it stores the image folder path, resets fields, creates
' a fresh ImagePickerForm, fills the list through VorhandeneBilderListen and collapses the form
' down to the Cancel button. Clicking a row or pressing arrow keys loads that row's image through
' ListView_AvailableImages_Click. Enter runs CommandButton_SelectAndClose_Click and Delete runs
' CommandButton_DeleteImage_Click. The list rows, _availableImages and the DataTable in the list's
' Tag are all built from one array, so a selected index addresses all three. Handlers that call
' _imageOptions need it assigned before they run, because none of them checks it for Nothing.
Imports ZalriDex
Imports System.Xml
Imports ZalriDex.iTM
Imports ZalriDex.StringOperations
Namespace ImageSelection
Partial Friend Class ImageSelectionForm

    Public _selectedImage As App.Search.SearchSession
    ''' <summary>
    ''' Supplies AnfrageHatBild, OffeneBildanfrage, NeueBildanfrage and Benutzereinstellungen to the
    ''' handlers below.
    ''' </summary>
    Public _imageOptions As TerminologyEditor.TerminologyForm
    ''' <summary>
    ''' Built in CommandButton_SelectAndClose_Click from the list's DataTable and a title key. The
    ''' first item of its AbGespeicherteDaten(False) becomes _imageRequest.
    ''' </summary>
    Public _titleInfo As TerminologyEditor2.TermEditorForm
    ''' <summary>
    ''' Holds the current image request. RefreshImageList replaces it with a new object, and
    ''' CommandButton_SelectAndClose_Click may replace it again.
    ''' </summary>
    Public _imageRequest As App.Images.ImagePickerForm
    ''' <summary>
    ''' Recreated on each select or delete from a DataTable of _availableImages, then told to remove
    ''' the entry at the selected index.
    ''' </summary>
    Public _entryEditor As App.Dialogs.EntryEditForm
    ''' <summary>
    ''' True only after Auswählen succeeds. Cancel and delete set it to False, so it tells the
    ''' caller whether a choice was committed before Close.
    ''' </summary>
    Public _isChosen As Boolean
    ''' <summary>
    ''' Set to True by RefreshImageList and passed to AnfrageHatBild.
    ''' </summary>
    Public _isAvailableSource As Boolean
    ''' <summary>
    ''' Used as the file part of the placeholder text built in CommandButton_BildLaden_Click.
    ''' </summary>
    Public _imagePath As String
    Private _isModified As Boolean
    ''' <summary>
    ''' Snapshot of Image1.Tag taken at refresh and after a successful Auswählen. Cancel restores
    ''' it, so previewed but uncommitted images do not leave their tag behind.
    ''' </summary>
    Private _previousTag As Object
    Public _isClosing As Boolean
    ''' <summary>
    ''' Nothing until VorhandeneBilderListen runs. Index i matches list row i, which HandleKeyPress
    ''' relies on for its lower bound.
    ''' </summary>
    Private _availableImages As DbTools.DatabaseHelper.PageRecord()
    Private _imageBytes As Byte()
    Friend Shared _instance As ImageSelectionForm
    '================================================================================================
    Public Sub RefreshImageList()

        ' Resets the form for a new selection. It derives the image folder, clears the text and
        ' cached image data, refills the list and collapses the form to its short height.
        Dim Messer As System.Drawing.Size
        Dim k As Integer
        Dim myPart As Integer
        Dim myVersion As String
        Dim Versionsteile() As String

        ' This sets the index of the last version field used for the folder suffix. It is 11 when
        ' ProgramVariant equals bhs and 12 otherwise.
        If App.Search.SearchSession.Current.ProgramVariant = Programmvariante.bhs Then
            myPart = 11
        Else
            myPart = 12
        End If
        ' If the product version has at most two fields, UBound is below 2, so the loop body never
        ' runs and the suffix stays empty.
        myVersion = ""
        ' Each pass appends "." plus the k-th dot-separated field of the add-in's product version,
        ' counting from zero, up to myPart or the last field the version has. Fields 0 and 1 are
        ' never used, so the fields 2, 3 and 4 of "a.b.c.d.e" would give ".c.d.e".
        Versionsteile = Split(System.Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).ProductVersion, ".")
        For k = 2 To Math.Min(myPart, UBound(Versionsteile))
            myVersion = myVersion & "." & Versionsteile(k)
        Next

        Dim Pfad As String
        Me.ListView_AvailableImages.Columns.Item(0).Text = My.Resources.FrmImageSelection_ListView_Columns_Heading1

        ' When GewaehlterBildordner is empty, the image folder is derived from AppDataFolder, the
        ' assembly name, the version suffix and AppDaten_Images. Either way Pfad ends in a backslash
        ' before it is stored in Bildordner.
        If TerminologyEditor2.TermEditorForm.GewaehlterBildordner = vbNullString Then
            ' The parts are concatenated with no separator after AppDataFolder, so that value must
            ' already end with a backslash.
            Pfad = App.Search.SearchSession.Current.AppDataFolder & My.Application.Info.AssemblyName & myVersion & "\" & xv.Constants.AppDaten_Images & "\"
        Else
            Pfad = TerminologyEditor2.TermEditorForm.GewaehlterBildordner & "\"
        End If

        Me.CommandButton_Cancel.Text = My.Resources.Common_CancelButtonCaption
        Me.Label_Anmerkungen.Text = My.Resources.Common_Annotations
        ' Bildordner is reached through the type name, so the path is shared and not held per form
        ' instance.
        TerminologyEditor2.TermEditorForm.Bildordner = Pfad


        Me.TextBox_GeladenesBild.Text = vbNullString
        Me.TextBox_Titel.Text = vbNullString

        Me.Text = My.Resources.FrmImageSelection_Caption
        Me._isAvailableSource = True
        Me.Image1.Visible = True
        Me.Label_AvailableImages.Visible = True

        ' The cached array and bytes are dropped before relisting, and a new picker form gives the
        ' session a fresh request object.
        _availableImages = Nothing
        _imageBytes = Nothing
        _imageRequest = New App.Images.ImagePickerForm

        ' Fills _availableImages, the list rows and the list's DataTable Tag together.
        Call VorhandeneBilderListen()

        Me._isClosing = False

        Messer = Me.ClientSize
        ' The collapsed height is the bottom of Cancel plus 3 pixels. CollapseForm and the test in
        ' ToggleFormSize use the same formula, so ToggleFormSize treats the form as collapsed
        ' after this.
        Messer.Height = Me.CommandButton_Cancel.Top + Me.CommandButton_Cancel.Height + 3
        Me.ClientSize = Messer

        Me.CommandButton_Select.Visible = False
        Me.CommandButton_DeleteImage.Visible = False

        ' Taken after the reset, so Cancel restores whatever tag the form was opened with.
        _previousTag = Me.Image1.Tag

        Me._isModified = False

    End Sub

    Private Sub CommandButton_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Cancel.Click

        Me.Image1.Image = Nothing

        ' The tag goes back to the last committed value, so code reading Image1.Tag after Close
        ' does not see a merely previewed image.
        Me.Image1.Tag = _previousTag

        Me._isChosen = False

        Me.Close()

    End Sub
    Private Sub Image1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Image1.Click

        Dim Objekt As ImageObject
        Dim Liste As ImageObjektListe

        ' A Tag of Nothing means no image is shown, so the click does nothing.
        If CType(Me.Image1.Tag, ImageObject) Is Nothing Then
        Else

            Objekt = CType(Me.Image1.Tag, ImageObject)

            ' A width of 0 means no lookup is done. Otherwise the width, as text, is the key
            ' passed to FindByWidth.
            If Objekt.Width <> 0 Then
                Liste = DbTools.DatabaseHelper.PageRecord.FindByWidth(Me._availableImages, Objekt.Width.ToString)
            Else
                Liste = Nothing
            End If

            ' A failed or skipped lookup clears the tag, so later clicks skip this path.
            If Liste Is Nothing Then
                Me.Image1.Tag = Nothing
                Exit Sub
            End If
            If Me.ListView_AvailableImages.Visible Then
                Me.ListView_AvailableImages.SelectedIndices.Clear()
                ' Id_Nummer is treated as one-based while SelectedIndices is zero-based, so
                ' Id_Nummer 1 selects row 0. Selection changes only while the list is visible.
                Me.ListView_AvailableImages.SelectedIndices.Add(Liste.Id_Nummer - 1)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Loads the file named in TextBox_GeladenesBild. It previews the file, reads all its bytes,
    ''' builds a placeholder string and then hands over to CommandButton_SelectAndClose_Click.
    ''' </summary>
    Private Sub CommandButton_BildLaden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_BildLaden.Click

        Dim Dateilaenge As Integer

        'Befehl zum Einbetten des Bildes als  OM:ben
        Dim EineDatei As System.IO.Stream
        Dim i As Integer
        Dim Dateidaten As Byte()
        Dim Pfad As String
        Dim Titel As String

        Try

            If Frame_Optionen.Visible Then
                If _imageOptions.AnfrageHatBild(_isAvailableSource) Then
                    Pfad = Me.TextBox_GeladenesBild.Text
                    Titel = Me.TextBox_Titel.Text
                    ' ClearAll also empties the path and title boxes, so their values are saved
                    ' before the call and written back after it.
                    ClearAll(sender, e)
                    Me.TextBox_GeladenesBild.Text = Pfad
                    Me.TextBox_Titel.Text = Titel
                End If
            Else
                ' Outside the options frame the form is forced into file mode with the list
                ' hidden.
                Me.OptionButton_Datei.Checked = True
                Me.ListView_AvailableImages.Visible = False
                Me.Label_AvailableImages.Visible = False
            End If
            Try
                ' The Bitmap constructor fails on a missing or unreadable file. The message is
                ' shown and the handler returns before any bytes or request fields change.
                Me.Image1.Image = New System.Drawing.Bitmap(Me.TextBox_GeladenesBild.Text)
            Catch
                MsgBox("Fehler beim Laden des Bildes", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try


            Dim ImageTyp As nv.Bildtyp
            Try
                ImageTyp = nr.Bilderkennung.BildtypErmitteln(Me.TextBox_GeladenesBild.Text)
                ' When no type is detected the handler returns without a message, leaving the new
                ' preview in place but the tag and request untouched.
                If ImageTyp Is Nothing Then
                    Exit Sub
                End If
            Catch
                MsgBox("Fehler beim Laden des Bildes", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try

            Me.Image1.Image.Clone()

            EineDatei = My.Computer.FileSystem.OpenFile(Me.TextBox_GeladenesBild.Text, IO.FileMode.Open)
            Dateilaenge = EineDatei.Length()

            ' The array is sized to the stream length, so the whole file is requested in one Read
            ' call.
            Dateidaten = New Byte(EineDatei.Length() - 1) {}
            i = EineDatei.Read(Dateidaten, 0, EineDatei.Length)
            EineDatei.Close()

            ' For title "Logo" and _imagePath "img1" this gives "{OM:[Image:Logo:img1.Ole]OM}".
            Me.TextBox_GeladenesBildKurz.Text = "{OM:[Image:" + Me.TextBox_Titel.Text + ":" + Me._imagePath + "" + ".Ole]OM}"
            Me.TextBox_GeladenesBildKurz.AccessibleName = ""

            Me.Image1.Tag = GetImageObjektFromReqImageClass(Me.Image1.Image, ImageTyp.Bildformat)

            ' The file bytes, title, remark and format are kept only when _imageRequest and its Bild
            ' exist. Otherwise only the preview and tag change.
            If _imageRequest Is Nothing OrElse _imageRequest.Bild Is Nothing Then
            Else
                _imageRequest.Bild.anmerkung = TextBox_Anmerkungen.Text
                _imageRequest.Bild.titel = TextBox_Titel.Text
                ' ole is emptied, so the request carries the raw file bytes and the format
                ' extension instead of an earlier OLE value.
                _imageRequest.Platzhalter = TextBox_GeladenesBildKurz.Text
                _imageRequest.Bild.ibild_request.bild = Dateidaten
                _imageRequest.Bild.ole = vbNullString
                _imageRequest.Bild.req_format = ImageTyp.ExtensionWithOutPoint()
            End If

            ' Passes on the same sender. In file mode that handler reloads the preview from
            ' _imageOptions' open request, then runs ApplyOptions.
            Me.CommandButton_SelectAndClose_Click(sender, e)

            Exit Sub

        Catch
            ' Reached for failures outside the inner Try blocks, such as opening or reading the
            ' file. The preview is replaced by the resource icon.
            MsgBox("Fehler beim Laden des Bildes")
            Me.Image1.Image = System.Drawing.Bitmap.FromHicon(My.Resources.meinBigICON.Handle)
        End Try


    End Sub

    Private Sub ToggleFormSize(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each call flips the state: any height above the collapsed height collapses the form, and
        ' anything else expands it.
        If Me.ClientSize.Height > Me.CommandButton_Cancel.Top + Me.CommandButton_Cancel.Height + 3 Then
            CollapseForm(sender, e)
        Else
            ExpandForm(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Shrinks the form to just below Cancel and hides Select and Delete, which lie in the cut-off
    ''' area.
    ''' </summary>
    Private Sub CollapseForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Messer As System.Drawing.Size

        Messer = Me.ClientSize
        Messer.Height = Me.CommandButton_Cancel.Top + Me.CommandButton_Cancel.Height + 3
        Me.ClientSize = Messer

        Me.CommandButton_Select.Visible = False
        Me.CommandButton_DeleteImage.Visible = False

    End Sub

    ''' <summary>
    ''' Grows the form to just below SelectAndClose and shows the Select and Delete buttons again.
    ''' </summary>
    Private Sub ExpandForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Messer As System.Drawing.Size

        Messer = Me.ClientSize
        Messer.Height = Me.CommandButton_SelectAndClose.Top + Me.CommandButton_SelectAndClose.Height + 3
        Me.ClientSize = Messer

        Me.CommandButton_Select.Visible = True
        Me.CommandButton_DeleteImage.Visible = True

    End Sub

    ''' <summary>
    ''' Returns False with message 45 when no row is selected. Otherwise it passes the first
    ''' selected index to EintragEntfernen on a new EntryEditForm, snapshots the tag and marks the
    ''' choice as made.
    ''' </summary>
    Private Function Auswählen() As Boolean

        Auswählen = True
        If Me.ListView_AvailableImages.SelectedItems.Count = 0 Then
            MsgBox(NACHRICHTEN_DIALOGE(45, Programmvariante.bhk))
            Auswählen = False
            Exit Function
        End If

        _entryEditor = New App.Dialogs.EntryEditForm(ImageObjektListeToDataTable(_availableImages))


        _entryEditor.EintragEntfernen(Me.ListView_AvailableImages.SelectedIndices.Item(0))

        _previousTag = Me.Image1.Tag

        Me._isChosen = True

    End Function

    Private Sub CommandButton_Select_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Select.Click

        ' The form closes only when Auswählen returns True, so an empty selection keeps it open.
        If Me.Auswählen Then Me.Close()

    End Sub

    ''' <summary>
    ''' Returns early when no ImageObject is in the tag. A zero width clears the tag; a nonzero
    ''' width runs the FindByWidth lookup and then clears the list selection.
    ''' </summary>
    Public Sub ResetFields()
        Dim Liste As ImageObjektListe
        Dim Objekt As ImageObject

        If CType(Me.Image1.Tag, ImageObject) Is Nothing Then
            Exit Sub
        Else
            Objekt = CType(Me.Image1.Tag, ImageObject)
        End If

        If Objekt.Width <> 0 Then
            Liste = DbTools.DatabaseHelper.PageRecord.FindByWidth(Me._availableImages, Objekt.Width.ToString)
        Else
            Me.Image1.Tag = Nothing
            Exit Sub
        End If

        Me.ListView_AvailableImages.SelectedItems.Clear()

    End Sub

    Private Sub CommandButton_DeleteImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_DeleteImage.Click

        Dim Meldung As MsgBoxResult

        If Me.ListView_AvailableImages.SelectedItems.Count = 0 Then
            MsgBox(NACHRICHTEN_DIALOGE(45, Programmvariante.bhk))
            Exit Sub
        End If

        ' YesNoCancel with DefaultButton2 makes No the default, so pressing Enter does not
        ' confirm. Only Yes goes on.
        Meldung = MsgBox(NACHRICHTEN_DIALOGE(46, Programmvariante.bhk), MsgBoxStyle.Critical + MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton2)

        If Meldung <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        _entryEditor = New App.Dialogs.EntryEditForm(ImageObjektListeToDataTable(_availableImages))


        _entryEditor.EintragEntfernen(Me.ListView_AvailableImages.SelectedIndices.Item(0))

        _isChosen = False
        ' The Cancel path clears the preview, restores the previous tag, sets _isChosen to False
        ' again and closes the form.
        CommandButton_Cancel_Click(sender, e)
        Exit Sub


    End Sub

    ''' <summary>
    ''' Reads the user-settings document from _imageOptions and, when it exists, looks up a row
    ''' position for the user id stored in it. A missing document makes the handler do nothing.
    ''' </summary>
    Private Sub CommandButton_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_Help.Click

        Dim XMLdoc As XmlDocument
        Dim XMLroot As XmlNode
        Dim xn_user As XmlNode
        Dim xn_userid As XmlNode
        Dim Position As Integer
        Dim CorrectForNACHRICHTEN_DIALOGE As Integer

        If App.Search.SearchSession.Current.ProgramVariant = Programmvariante.bhs Then
            CorrectForNACHRICHTEN_DIALOGE = 0
        Else
            CorrectForNACHRICHTEN_DIALOGE = 2
        End If

        XMLdoc = _imageOptions.Benutzereinstellungen

        If Not XMLdoc Is Nothing Then

            XMLroot = XMLdoc.DocumentElement
            ' Ä, Ü, Ö and ß are rewritten to Ae, Ue, Oe and ss before matching, so a name such as
            ' "Ärzte" is looked up as "Aerzte". Matching uses local-name(), so any namespace
            ' prefix is ignored.
            xn_user = XMLroot.SelectSingleNode("child::*[local-name()='" & Replace(Replace(Replace(Replace(xv.Constants.User_Settings, "Ä", "Ae"), "Ü", "Ue"), "Ö", "Oe"), "ß", "ss") & "']")
            xn_userid = xn_user.SelectSingleNode("child::*[local-name()='" & Replace(Replace(Replace(Replace(xv.Constants.BearbeitetFuer, "Ä", "Ae"), "Ü", "Ue"), "Ö", "Oe"), "ß", "ss") & "']")

            If App.Search.SearchSession.Current.ProgramVariant = Programmvariante.bhs Then
                Position = New cv.Benutzersuche(xv.Tabellennamen.Instanz, DatenbankZugriff, xv.Constants.MedTexisUserId).ZeileFinden(xn_userid.InnerText, xv.Adressbuchart.bbo)
            ElseIf xv.Constants.VerwendetesAdressbuch = xv.Adressbuchart.dist Then
                ' Single quotes in the id are doubled for the SQL literal, so a'b becomes a''b.
                ' When neither branch applies, Position stays 0.
                Position = DatenbankZugriff.ZahlAbfragen("SELECT rowid FROM " + xv.Constants.tbSQLiteAddressbookMapping + _
                                                " WHERE ContactId = '" + Replace(xn_userid.InnerText, "'", "''") + "'")
            End If

        End If

    End Sub
    ''' <summary>
    ''' Performs the same settings lookup as the help handler. The difference is that a missing
    ''' document or root element shows message 81 and returns.
    ''' </summary>
    Public Sub ApplyOptions()

        Dim XMLdoc As XmlDocument
        Dim XMLroot As XmlNode
        Dim xn_user As XmlNode
        Dim xn_userid As XmlNode
        Dim Position As Integer
        Dim CorrectForNACHRICHTEN_DIALOGE As Integer

        If App.Search.SearchSession.Current.ProgramVariant = Programmvariante.bhs Then
            CorrectForNACHRICHTEN_DIALOGE = 0
        Else
            CorrectForNACHRICHTEN_DIALOGE = 2
        End If

        XMLdoc = _imageOptions.Benutzereinstellungen()

        If Not XMLdoc Is Nothing Then
            XMLroot = XMLdoc.DocumentElement
        Else
            XMLroot = Nothing
        End If

        If XMLroot Is Nothing Then
            MsgBox(NACHRICHTEN_DIALOGE(81, Programmvariante.bhk))
            Exit Sub
        Else
            xn_user = XMLroot.SelectSingleNode("child::*[local-name()='" & Replace(Replace(Replace(Replace(xv.Constants.User_Settings, "Ä", "Ae"), "Ü", "Ue"), "Ö", "Oe"), "ß", "ss") & "']")
            xn_userid = xn_user.SelectSingleNode("child::*[local-name()='" & Replace(Replace(Replace(Replace(xv.Constants.BearbeitetFuer, "Ä", "Ae"), "Ü", "Ue"), "Ö", "Oe"), "ß", "ss") & "']")

            If App.Search.SearchSession.Current.ProgramVariant = Programmvariante.bhs Then
                Position = New cv.Benutzersuche(xv.Tabellennamen.Instanz, DatenbankZugriff, xv.Constants.MedTexisUserId).ZeileFinden(xn_userid.InnerText, xv.Adressbuchart.bbo)
            ElseIf xv.Constants.VerwendetesAdressbuch = xv.Adressbuchart.dist Then
                Position = DatenbankZugriff.ZahlAbfragen("SELECT rowid FROM " + xv.Constants.tbSQLiteAddressbookMapping + _
                                                " WHERE ContactId = '" + Replace(xn_userid.InnerText, "'", "''") + "'")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the selected row's image. In file mode the object comes from _availableImages by
    ''' index. Otherwise it is read by a key built from the index, its payload and width are loaded,
    ''' and the text boxes are cleared.
    ''' </summary>
    Private Sub ListView_AvailableImages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_AvailableImages.Click
        ' Zeige Einzelheiten des Bildes im ListView
        Dim ListElement As New DbTools.DatabaseHelper.PageRecord
        Dim Bildobjekt As ImageObject
        Dim Messer As Size


        ' ListElement laden

        If _availableImages Is Nothing OrElse _availableImages.Length = 0 Then

            ' With no images loaded, a click changes nothing, not even the form height.
            Exit Sub

        Else

            If OptionButton_Datei.Checked Then 'nur anzeigen

                ' Bildobjekt von _availableImages übergeben.

                Bildobjekt = ListElement.ImageObjectAt(_availableImages, Me.ListView_AvailableImages.SelectedIndices.Item(0))

            Else

                Bildobjekt = ListElement.ReadImageObject(New Bildschluessel(Me.ListView_AvailableImages.SelectedIndices.Item(0)))

                ' Anmelden an .hbild_request

                Call Bildobjekt.NutzdatenUebernehmen(Bildobjekt)

                Bildobjekt.BreiteLesen()
                Me.TextBox_GeladenesBild.Text = vbNullString
                Me.TextBox_GeladenesBildKurz.Text = vbNullString
                Me.TextBox_Titel.Text = vbNullString

            End If

        End If

        ' Daten übertragen

        If Bildobjekt Is Nothing OrElse Bildobjekt.ObjektDaten Is Nothing OrElse Bildobjekt.ObjektDaten.Length = 0 Then
        Else

            ' Only a byte-array payload is decoded into the preview. Any other payload leaves the
            ' old preview, but the tag is still replaced.
            If TypeOf Bildobjekt.Nutzdaten Is Byte() Then

                ' Byte-Stream von Bildobjekt in MemoryStream schreiben.

                Me.Image1.Image = Image.FromStream(New System.IO.MemoryStream(TryCast(Bildobjekt.Nutzdaten, Byte())))

            Else
            End If

            Me.Image1.Tag = Bildobjekt

        End If

        ' Formgröße passen

        Messer = Me.ClientSize
        ' Expands the form so the Delete button is visible, which matches showing the details of
        ' one image.
        Messer.Height = Me.CommandButton_DeleteImage.Top + _
                        Me.CommandButton_DeleteImage.Height + 3
        Me.ClientSize = Messer

        ' Bildtitel und Anmerkung übertragen

        If Me.ListView_AvailableImages.SelectedIndices.Item(0) = -1 Then
        Else
            ' Column 0 is the Title, because VorhandeneBilderListen adds Title, Summary and Source
            ' in that order.
            Me.Image1.AccessibleDescription = Me.ListView_AvailableImages.SelectedItems.Item(0).SubItems.Item(0).Text
        End If

    End Sub

    ''' <summary>
    ''' Key handling is shared with HandleKeyPress, which callers can also use directly.
    ''' </summary>
    Private Sub ListView_AvailableImages_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView_AvailableImages.KeyDown

        HandleKeyPress(e)

    End Sub

    ''' <summary>
    ''' Commits the current image. File mode takes the open request from _imageOptions; list mode
    ''' builds a request from the selected row's title. Both paths end in ApplyOptions.
    ''' </summary>
    Private Sub CommandButton_SelectAndClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandButton_SelectAndClose.Click
        Dim Bildtitel As String

        Dim Schluessel As Bildschluessel
        Dim Elementnummer As Integer
        Dim Messer As Size

        ' Any runtime error in the handler jumps to the label at the end, which shows message 23
        ' instead of throwing.
        On Error GoTo Fehler_CommandButton_SelectAndClose

        If Me.OptionButton_Datei.Checked Then

            ' Bild aus Datei einlesen, OLE bereitstellen, Titel, Kurztitel und ID bereitstellen
            ' Date in Me.Image1 umfüllen, in private variable ablegen

            If _imageOptions.AnfrageHatBild(_isAvailableSource) Then
                _imageRequest = _imageOptions.OffeneBildanfrage
                Me.Image1.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(_imageRequest.Bild.ibild_request.bild))

                Me.Image1.Tag = GetImageObjektFromReqImageClass(Me.Image1.Image, _imageRequest)

            Else
                ' Without an image in the request, the request, the placeholder, the preview and
                ' the tag are all emptied.
                _imageRequest.Bild = Nothing
                _imageRequest.Platzhalter = vbNullString
                Me._isClosing = False
                Me.Image1.Image = Nothing
                Me.Image1.Tag = vbNullString


            End If

            ApplyOptions()

            Exit Sub

        End If

        ' List mode needs both a selection and the DataTable that VorhandeneBilderListen puts in
        ' the list's Tag.
        If Me.ListView_AvailableImages.SelectedItems.Count > 0 AndAlso _
            TypeOf Me.ListView_AvailableImages.Tag Is DataTable Then

            ' Bild vom Server geholt, F3_Bild enthält ID oder Titel.

            Elementnummer = Me.ListView_AvailableImages.SelectedIndices.Item(0)

            ' Bildtitel einlesen

            Bildtitel = CType(Me.ListView_AvailableImages.Tag, DataTable).Rows.Item(Elementnummer).Item(0)

            ' For the table named by Tabellenname(cad), a true value in column 2 prefixes the title,
            ' so "Logo" becomes "(ext.) Logo".
            If CType(Me.ListView_AvailableImages.Tag, DataTable).TableName = xv.Tabellennamen.Instanz.Tabellenname(xv.Tabellenart.cad) AndAlso _
                        CType(Me.ListView_AvailableImages.Tag, DataTable).Rows.Item(Elementnummer).Item(2) = True Then
                Bildtitel = "(ext.) " & Bildtitel
            End If

            ' The key is built from the title, including any "(ext.) " prefix.
            Schluessel = New Bildschluessel(Bildtitel)

            _titleInfo = New TerminologyEditor2.TermEditorForm(Me.ListView_AvailableImages.Tag, Schluessel)
            _imageRequest = _titleInfo.AbGespeicherteDaten(False).Item(0)

        End If

        ' _titleInfo can still hold an object from an earlier call, so this guard checks the
        ' request's bytes as well.
        If _titleInfo Is Nothing OrElse _imageRequest Is Nothing OrElse _imageRequest.Bild.ibild_request Is Nothing OrElse _imageRequest.Bild.ibild_request.bild Is Nothing Then
            Fals_AnfrageBild_Null_Then_Exit(sender, e)
            Exit Sub

        End If

        Messer = Me.Image1.Size

        Me.Image1.Image = New System.Drawing.Bitmap(New System.IO.MemoryStream(_imageRequest.Bild.ibild_request.bild))


        If Me.Image1.Image Is Nothing Then

            ' Bitmap konnte nicht erzeugt werden. Es wurde kein Ole, 
            ' kein original Bild übergeben.

        Else

            Dim NeuesBild As System.Drawing.Bitmap

            ' Transparency is applied to a new Bitmap copied from the decoded image, and that copy
            ' replaces the preview.
            NeuesBild = New System.Drawing.Bitmap(Me.Image1.Image)
            NeuesBild.MakeTransparent()

            Me.Image1.AccessibleName = ""

            Me.Image1.Image = NeuesBild

        End If


        ApplyOptions()

        Exit Sub

' Every error trapped by On Error in this handler ends here, and nothing set before the error is
' rolled back.
Fehler_CommandButton_SelectAndClose:

        MsgBox(NACHRICHTEN_DIALOGE(23, Programmvariante.bhk))


    End Sub
    Private Sub Fals_AnfrageBild_Null_Then_Exit(ByVal sender As Object, ByVal e As System.EventArgs)

        MsgBox(My.Resources.Common_MsgBox_FehlerBeimLadenEinesBilddatensatzesDenInt)
        ' Exit Sub leaves only this helper, and the caller returns right after calling it.
        Exit Sub

    End Sub
    ''' <summary>
    ''' Enter runs select-and-close but then goes on to test the other keys. Delete runs the delete
    ''' handler and stops. Escape clears the selection and preview and collapses the form.
    ''' </summary>
    Public Sub HandleKeyPress(ByVal e As System.Windows.Forms.KeyEventArgs)
        Dim BildNummer As Integer
        Dim Messer As Size

        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            CommandButton_SelectAndClose_Click(Me, New System.EventArgs)
        End If

        If e.KeyCode = System.Windows.Forms.Keys.Delete Then

            ' Bild löschen

            CommandButton_DeleteImage_Click(Me, New System.EventArgs)
            Exit Sub

        End If

        ' Up on the first row and Down on the last do nothing, nor do they without a chosen row.
        ' The bound comes from _availableImages, so the list rows must match that array one to one.
        If (e.KeyCode = System.Windows.Forms.Keys.Up OrElse e.KeyCode = System.Windows.Forms.Keys.Down) AndAlso _
                        Me.ListView_AvailableImages.SelectedIndices.Count > 0 Then

            BildNummer = Me.ListView_AvailableImages.SelectedIndices.Item(0)

            If e.KeyCode = System.Windows.Forms.Keys.Up AndAlso _
                            BildNummer = 0 Then
                Exit Sub
                ' Im Listview geht die Nummer von oben nach unten hoch.
            ElseIf e.KeyCode = System.Windows.Forms.Keys.Down AndAlso _
                            BildNummer = Me._availableImages.Length - 1 Then
                Exit Sub
            End If

            ' Re-selects the current index, scrolls it into view and reloads the preview through
            ' the click handler.
            Call SelectImageIndex(BildNummer)

            Call ListView_AvailableImages_Click(Me, New System.EventArgs)

        End If

        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.ListView_AvailableImages.SelectedIndices.Clear()

            Me.Image1.Image = Nothing
            Me.Image1.Tag = Nothing


            ' Bild, Titel und Kurztitel löschen

            Messer = Me.ClientSize
            Messer.Height = Me.CommandButton_Cancel.Top + _
                            Me.CommandButton_Cancel.Height + 3
            Me.ClientSize = Messer

        End If


    End Sub

    ''' <summary>
    ''' Clearing first leaves exactly one selected row, and EnsureVisible scrolls the list to it.
    ''' </summary>
    Public Sub SelectImageIndex(ByVal index As Integer)

        Me.ListView_AvailableImages.SelectedIndices.Clear()
        Me.ListView_AvailableImages.SelectedIndices.Add(index)
        Me.ListView_AvailableImages.EnsureVisible(index)

    End Sub

    ' Steuerelementereignisse
    Private Sub OptionButton_Available_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OptionButton_Available.CheckedChanged

        If Me.OptionButton_Available.Checked Then
            Me.OptionButton_Datei.Checked = False


            Me.ListView_AvailableImages.Visible = True
            Me.Label_AvailableImages.Visible = True

            CommandButton_BildLaden.Visible = False

            _imageOptions.NeueBildanfrage()

        Else
            Me.OptionButton_Datei.Checked = True
            Me.ListView_AvailableImages.Visible = False
            Me.Label_AvailableImages.Visible = False

            CommandButton_BildLaden.Visible = True

        End If

        ' ClearAll empties the list rows, so available mode must refill them next. ToggleFormSize
        ' flips the height from whatever it is now.
        ClearAll(sender, e)
        ToggleFormSize(sender, e)
        If Me.OptionButton_Available.Checked Then Call VorhandeneBilderListen()

    End Sub

    ''' <summary>
    ''' Columns are added in the order Title, Summary, Source. The DataTable in the Tag is built
    ''' from the same array, so row i, item i and _availableImages(i) describe one image.
    ''' </summary>
    Private Sub VorhandeneBilderListen()
        Dim k As Integer

        ' Die Liste der vorhandenen Bilder aus dem Bildspeicher füllen
        _availableImages = TerminologyEditor2.TermEditorForm.Bildspeicher()
        Me.ListView_AvailableImages.Items.Clear()
        For k = 0 To _availableImages.Length - 1
            Me.ListView_AvailableImages.Items.Add(New ListViewItem(New String() {_availableImages(k).Title, _availableImages(k).Summary, _availableImages(k).Source}))
        Next
        Me.ListView_AvailableImages.Tag = ImageObjektListeToDataTable(_availableImages)

    End Sub

    ''' <summary>
    ''' Empties the rows, preview, tag and text boxes but keeps _availableImages and the list's Tag.
    ''' Only VorhandeneBilderListen rebuilds the rows.
    ''' </summary>
    Private Sub ClearAll(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Alles löschen

        Me.ListView_AvailableImages.Items.Clear()
        ' The load button stays visible only in file mode.
        CommandButton_BildLaden.Visible = OptionButton_Datei.Checked

        Me.Image1.Image = Nothing
        Me.Image1.Tag = Nothing

        Me.TextBox_Titel.Text = vbNullString
        Me.TextBox_GeladenesBild.Text = vbNullString
        Me.TextBox_GeladenesBildKurz.Text = vbNullString


    End Sub


End Class
End Namespace
