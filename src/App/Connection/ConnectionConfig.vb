Namespace App.Connection

''' <summary>
''' The app config: values by section and key in an XML file in the program's settings folder.
''' </summary>
Friend Module AppConfig

    Friend ReadOnly Property Datei As String
        Get
            Return IO.Path.Combine(ExportTool.GlobaleKonstanten.DateienPfad, "AppConfig.xml")
        End Get
    End Property

    Public Function ReadAppConfig(ByVal Abschnitt As String, ByVal Schluessel As String, ByVal Vorgabe As String) As String
        If Not IO.File.Exists(Datei) Then Return Vorgabe
        Dim Dokument As New XmlDocument
        Dokument.Load(Datei)
        Dim Knoten As XmlElement = CType(Dokument.DocumentElement.SelectSingleNode(Pfad(Abschnitt, Schluessel)), XmlElement)
        If Knoten Is Nothing Then Return Vorgabe
        Return Knoten.GetAttribute("value")
    End Function

    Public Sub ApplyAppConfig(ByVal Abschnitt As String, ByVal Schluessel As String, ByVal Wert As String)
        Dim Dokument As New XmlDocument
        If IO.File.Exists(Datei) Then
            Dokument.Load(Datei)
        Else
            Dokument.AppendChild(Dokument.CreateElement("configuration"))
        End If
        Dim Knoten As XmlElement = CType(Dokument.DocumentElement.SelectSingleNode(Pfad(Abschnitt, Schluessel)), XmlElement)
        If Knoten Is Nothing Then
            Dim Gruppe As XmlElement = CType(Dokument.DocumentElement.SelectSingleNode("section[@name=" & Literal(Abschnitt) & "]"), XmlElement)
            If Gruppe Is Nothing Then
                Gruppe = Dokument.CreateElement("section")
                Gruppe.SetAttribute("name", Abschnitt)
                Dokument.DocumentElement.AppendChild(Gruppe)
            End If
            Knoten = Dokument.CreateElement("add")
            Knoten.SetAttribute("key", Schluessel)
            Gruppe.AppendChild(Knoten)
        End If
        Knoten.SetAttribute("value", Wert)
        Dokument.Save(Datei)
    End Sub

    Private Function Pfad(ByVal Abschnitt As String, ByVal Schluessel As String) As String
        Return "section[@name=" & Literal(Abschnitt) & "]/add[@key=" & Literal(Schluessel) & "]"
    End Function

    ' Section and key names are the program's own and hold no apostrophe
    Private Function Literal(ByVal Text As String) As String
        Return "'" & Text & "'"
    End Function

End Module

''' <summary>
''' The server connection's section of the app config and its password encoding.
''' </summary>
Friend Module ServerConnection

    Public Const Section As String = "ServerConnection"

    ''' <summary>
    ''' Decodes a stored password (see EncodePassword).
    ''' </summary>
    Public Function DecodePassword(Optional ByVal Kodierung As System.Text.Encoding = Nothing, Optional ByVal Text As String = "") As String
        Return If(Kodierung, System.Text.Encoding.UTF8).GetString(Convert.FromBase64String(Text))
    End Function

    ''' <summary>
    ''' Encodes a password for the app config.
    ''' </summary>
    Public Function EncodePassword(ByVal Text As String, Optional ByVal Kodierung As System.Text.Encoding = Nothing) As String
        Return Convert.ToBase64String(If(Kodierung, System.Text.Encoding.UTF8).GetBytes(Text))
    End Function

End Module

Friend Module ConnectionHelp

    ''' <summary>
    ''' Opens the help of the server connection.
    ''' </summary>
    Public Sub ShowConnectionHelp()
        HelpViewer.Anzeigen(IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Server.chm"), "ServerSettings")
    End Sub

End Module

End Namespace
