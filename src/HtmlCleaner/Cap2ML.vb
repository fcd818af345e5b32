Namespace HtmlCleaner

Namespace oz
''' <summary>
''' Der Einstellungsordner von Cap2ML (mtsettings.ini, conversion.log).
''' </summary>
Friend Module Einstellungsordner

    Public ReadOnly Property DateiPfad As String
        Get
            Return System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "cap2ml")
        End Get
    End Property

    ' Legt den Einstellungsordner an, falls es ihn noch nicht gibt
    Public Sub OrdnerAnlegen(ByVal Pfad As String)
        System.IO.Directory.CreateDirectory(Pfad)
    End Sub

End Module
End Namespace

Namespace mq
''' <summary>
''' Welche ISO-8859-Zeichensätze auf diesem Rechner zur Verfügung stehen.
''' </summary>
Friend Module Zeichensaetze

    Public ReadOnly Property Iso8859_1 As Boolean = Verfuegbar("iso-8859-1")
    Public ReadOnly Property Iso8859_2 As Boolean = Verfuegbar("iso-8859-2")
    Public ReadOnly Property Iso8859_3 As Boolean = Verfuegbar("iso-8859-3")
    Public ReadOnly Property Iso8859_4 As Boolean = Verfuegbar("iso-8859-4")
    Public ReadOnly Property Iso8859_5 As Boolean = Verfuegbar("iso-8859-5")
    Public ReadOnly Property Iso8859_9 As Boolean = Verfuegbar("iso-8859-9")

    Private Function Verfuegbar(ByVal Zeichensatz As String) As Boolean
        Try
            System.Text.Encoding.GetEncoding(Zeichensatz)
            Return True
        Catch ex As ArgumentException
            Return False
        End Try
    End Function

End Module
End Namespace

Namespace qz
''' <summary>
''' Die zu konvertierende Datei.
''' </summary>
Friend Module Quelldatei

    ' True, wenn die Datei mit Autocad erstellt wurde
    Public MitAutocadErstellt As Boolean

End Module

''' <summary>
''' Schreiben in Einstellungsdateien (INI-Format).
''' </summary>
Friend Module IniDatei

    ' Schreibt Schluessel=Wert in den Abschnitt [Abschnitt] der Datei (legt beides an, wenn nötig)
    Public Sub WertSchreiben(ByVal Datei As String, ByVal Abschnitt As String, ByVal Schluessel As String, ByVal Wert As String)
        Dim Zeilen As New List(Of String)
        Dim Zeile As String = Schluessel & "=" & Wert
        Dim Index As Integer
        If System.IO.File.Exists(Datei) Then Zeilen.AddRange(System.IO.File.ReadAllLines(Datei))
        Index = Zeilen.IndexOf("[" & Abschnitt & "]")
        If Index < 0 Then
            Zeilen.Add("[" & Abschnitt & "]")
            Zeilen.Add(Zeile)
        Else
            Index += 1
            Do While Index < Zeilen.Count AndAlso Not Zeilen(Index).StartsWith("[") AndAlso Not Zeilen(Index).StartsWith(Schluessel & "=")
                Index += 1
            Loop
            If Index < Zeilen.Count AndAlso Zeilen(Index).StartsWith(Schluessel & "=") Then
                Zeilen(Index) = Zeile
            Else
                Zeilen.Insert(Index, Zeile)
            End If
        End If
        System.IO.File.WriteAllLines(Datei, Zeilen)
    End Sub

End Module
End Namespace

''' <summary>
''' Zustand der Konvertierung.
''' </summary>
Friend Module Konvertierungszustand

    ' False, wenn die Datei keine Umlaute in der Form &auml; enthalten kann
    Public enthaeltUmlaute As Boolean = True
    ' Indexgrenze für Zeilenumbrüche (BrIndexGrenze)
    Public BrIndexGrenze As Integer
    ' Ausgabezeichen (OutputChar)
    Public Ausgabezeichen(0) As String

End Module

''' <summary>
''' Protokoll der Konvertierung und Textfunktionen.
''' </summary>
Friend Module ProtokollUndText

    ' Hängt eine Zeile an conversion.log an
    Public Sub History(ByVal Meldung As String)
        System.IO.File.AppendAllText(Konvertierungsdateien.Protokolldatei, Meldung & vbNewLine)
    End Sub

    ' Entfernt alle Leerzeichen
    Public Function PurgeSpaces(ByVal Text As String) As String
        Return Replace(Text, " ", "")
    End Function

End Module

''' <summary>
''' Darstellung des Einstellungsfensters.
''' </summary>
Friend Module Fensterdarstellung

    ' True: Schaltflächen und Zeichensatz-Rahmen grau darstellen
    Public GrauDarstellen As Boolean

End Module

''' <summary>
''' Dateien der Konvertierung.
''' </summary>
Friend Module Konvertierungsdateien

    ' Das Konvertierungsprotokoll conversion.log
    Public ReadOnly Property Protokolldatei As String
        Get
            Return System.IO.Path.Combine(oz.Einstellungsordner.DateiPfad, "conversion.log")
        End Get
    End Property

End Module

''' <summary>
''' Tastatursteuerung des Einstellungsfensters.
''' </summary>
Friend Module Tastatursteuerung

    Public Sub TasteVerarbeiten(ByVal e As System.Windows.Forms.KeyEventArgs)
        OptionsForm.GetInstance.ProcessKeyInput(e)
    End Sub

End Module

End Namespace
