Namespace TerminologyEditor
''' <summary>
''' Die Terminologiedatei (XML): je Begriff ein Element Begriff mit seiner ID (Ebene 0), darin seine
''' Felder (z. B. B_1 Kategorien) und seine Einträge (Ebene 1, z. B. A_3x der Text in Sprache x)
''' mit eigener ID und dem Text in Wert. Neben der Datei liegt ihr Indexverzeichnis (Datei & ".idx")
''' mit den IDs beider Ebenen in Dateireihenfolge.
''' </summary>
Module MyXML

  Private Const Begriffe As String = "/Terminologie/Begriff"
  Private Const Eintraege As String = "/Terminologie/Begriff/*[@ID]"

  Friend Function Laden(ByVal Datei As String) As XmlDocument
    Dim Dokument As New XmlDocument
    If IO.File.Exists(Datei) AndAlso New IO.FileInfo(Datei).Length > 0 Then
      Dokument.Load(Datei)
    Else
      Dokument.AppendChild(Dokument.CreateElement("Terminologie"))
    End If
    Return Dokument
  End Function

  ''' <summary>Speichert die Terminologie und schreibt ihren Index neu.</summary>
  Friend Sub Speichern(ByVal Dokument As XmlDocument, ByVal Datei As String)
    Dokument.Save(Datei)
    SchreibeIndex(Datei)
  End Sub

  ''' <summary>Die IDs der Begriffe (Ebene0) oder ihrer Einträge in Dateireihenfolge.</summary>
  Public Function IDs(ByVal Datei As String, ByVal Ebene0 As Boolean) As List(Of Integer)
    Return IDs(Laden(Datei), Ebene0)
  End Function

  Private Function IDs(ByVal Dokument As XmlDocument, ByVal Ebene0 As Boolean) As List(Of Integer)
    Dim Liste As New List(Of Integer)
    For Each Knoten As XmlElement In Dokument.SelectNodes(If(Ebene0, Begriffe, Eintraege))
      Liste.Add(CInt(Knoten.GetAttribute("ID")))
    Next
    Return Liste
  End Function

  Private Function NaechsteID(ByVal Dokument As XmlDocument, ByVal Ebene0 As Boolean) As Integer
    Dim Liste As List(Of Integer) = IDs(Dokument, Ebene0)
    Return If(Liste.Count = 0, 1, Liste.Max() + 1)
  End Function

  ''' <summary>Legt das Indexverzeichnis der Datei (neu) an.</summary>
  Public Sub SchreibeIndex(ByVal Datei As String)
    Dim Dokument As XmlDocument = Laden(Datei)
    Dim Verzeichnis As String = cProgUndFileInfo.ziehDir(Datei)
    IO.Directory.CreateDirectory(Verzeichnis)
    IO.File.WriteAllLines(Verzeichnis & "Ebene0.txt", IDs(Dokument, True).ConvertAll(Function(i) CStr(i)))
    IO.File.WriteAllLines(Verzeichnis & "Ebene1.txt", IDs(Dokument, False).ConvertAll(Function(i) CStr(i)))
  End Sub

  ''' <summary>
  ''' True, wenn nach der ID noch ein Begriff mit höherer ID folgt (mit Integer.MinValue: wenn es
  ''' überhaupt Begriffe gibt). Mit NaechsteVergeben wird ID die nächste freie Begriffs-ID.
  ''' </summary>
  Public Function ValueNachID_Exist(ByVal Datei As String, ByRef ID As Integer, ByVal NaechsteVergeben As Boolean) As Boolean
    Dim Dokument As XmlDocument = Laden(Datei)
    Dim Gefunden As Boolean = False
    For Each Vorhanden As Integer In IDs(Dokument, True)
      If Vorhanden > ID Then Gefunden = True
    Next
    If NaechsteVergeben Then ID = NaechsteID(Dokument, True)
    Return Gefunden
  End Function

  ''' <summary>
  ''' Die Position (ab 0) des Begriffs mit der ID im Index des Indexverzeichnisses, -1 wenn er fehlt.
  ''' Mit IndexAnlegen wird ein fehlender Index zuerst angelegt.
  ''' </summary>
  Public Function getIndexOfID(ByVal Indexverzeichnis As String, ByVal ID As Integer, ByVal IndexAnlegen As Boolean) As Integer
    If IndexAnlegen AndAlso Not IO.File.Exists(Indexverzeichnis & "Ebene0.txt") Then SchreibeIndex(Datendatei(Indexverzeichnis))
    Return Array.IndexOf(IO.File.ReadAllLines(Indexverzeichnis & "Ebene0.txt"), CStr(ID))
  End Function

  ''' <summary>
  ''' Die ID des Eintrags Feld des Begriffs an der Position Index des Indexverzeichnisses, 0 wenn er
  ''' fehlt. Mit Anlegen wird ein fehlender Eintrag mit der nächsten freien Eintrags-ID angelegt.
  ''' </summary>
  Public Function getID(ByVal Indexverzeichnis As String, ByVal Index As Integer, ByVal Feld As String, ByVal Anlegen As Boolean) As Integer
    Dim Datei As String = Datendatei(Indexverzeichnis)
    Dim Dokument As XmlDocument = Laden(Datei)
    Dim BegriffID As String = IO.File.ReadAllLines(Indexverzeichnis & "Ebene0.txt")(Index)
    Dim Begriff As XmlElement = Dokument.SelectSingleNode(Begriffe & "[@ID='" & BegriffID & "']")
    Dim Eintrag As XmlElement = Begriff.SelectSingleNode(Feld & "[@ID]")
    If Eintrag Is Nothing Then
      If Not Anlegen Then Return 0
      Eintrag = Dokument.CreateElement(Feld)
      Eintrag.SetAttribute("ID", CStr(NaechsteID(Dokument, False)))
      Eintrag.SetAttribute("Wert", "")
      Begriff.AppendChild(Eintrag)
      Speichern(Dokument, Datei)
    End If
    Return CInt(Eintrag.GetAttribute("ID"))
  End Function

  ''' <summary>Die Terminologiedatei zu ihrem Indexverzeichnis.</summary>
  Private Function Datendatei(ByVal Indexverzeichnis As String) As String
    Dim Verzeichnis As String = Indexverzeichnis.TrimEnd(IO.Path.DirectorySeparatorChar)
    Return Verzeichnis.Substring(0, Verzeichnis.Length - ".idx".Length)
  End Function

End Module

''' <summary>Die Felder (Metadaten) der Begriffe und Einträge einer Terminologiedatei.</summary>
Module MyMetaTerm

  ''' <summary>
  ''' Schreibt das Feld mit dem Wert in den Begriff (Ebene0, ein fehlender wird angelegt) oder den
  ''' Eintrag mit der ID. Mit Ersetzen ersetzt es ein vorhandenes Feld gleichen Namens, sonst kommt
  ''' ein weiteres hinzu.
  ''' </summary>
  Public Sub Add(ByVal Datei As String, ByVal ID As Integer, ByVal Feld As String, ByVal Wert As String, ByVal Ersetzen As Boolean, ByVal Ebene0 As Boolean)
    Dim Dokument As XmlDocument = MyXML.Laden(Datei)
    Dim Knoten As XmlElement = Dokument.SelectSingleNode(If(Ebene0, "/Terminologie/Begriff", "/Terminologie/Begriff/*") & "[@ID='" & ID & "']")
    If Knoten Is Nothing AndAlso Ebene0 Then
      Knoten = Dokument.CreateElement("Begriff")
      Knoten.SetAttribute("ID", CStr(ID))
      Dokument.DocumentElement.AppendChild(Knoten)
    End If
    Dim Alt As XmlNode = Knoten.SelectSingleNode(Feld & "[not(@ID)]")
    Dim Neu As XmlElement = Dokument.CreateElement(Feld)
    If Not String.IsNullOrEmpty(Wert) Then Neu.InnerText = Wert
    If Ersetzen AndAlso Alt IsNot Nothing Then
      Knoten.ReplaceChild(Neu, Alt)
    Else
      Knoten.AppendChild(Neu)
    End If
    MyXML.Speichern(Dokument, Datei)
  End Sub

End Module

''' <summary>Angaben zu Programm und Dateien.</summary>
Friend Class cProgUndFileInfo

  ''' <summary>Das Indexverzeichnis einer Terminologiedatei (Datei & ".idx"), mit Trenner am Ende.</summary>
  Public Shared Function ziehDir(ByVal Datei As String) As String
    Return Datei & ".idx" & IO.Path.DirectorySeparatorChar
  End Function

End Class
End Namespace
