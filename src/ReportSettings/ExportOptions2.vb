Namespace ReportSettings
    ''' The program's INI options.
    Public Class ExportOptions2

#Region "INI options (App.DatabaseSetup.DatabaseTypeDialog)"
        ' The INI file of the options, in the program folder
        Public Shared Datei As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Optionen.ini")

        ''' <summary>
        ''' The value of Schluessel in [Abschnitt] of the INI file; Vorgabe when it is not there.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Abschnitt As String, ByVal Schluessel As String, ByVal Vorgabe As String) As String
            Get
                If Not IO.File.Exists(Datei) Then Return Vorgabe
                Dim Aktuell As String = ""
                For Each Zeile As String In IO.File.ReadAllLines(Datei)
                    Zeile = Zeile.Trim()
                    If Zeile.StartsWith("[") AndAlso Zeile.EndsWith("]") Then
                        Aktuell = Zeile.Substring(1, Zeile.Length - 2).Trim()
                    ElseIf String.Equals(Aktuell, Abschnitt, StringComparison.OrdinalIgnoreCase) AndAlso Zeile.Contains("=") Then
                        If String.Equals(Zeile.Substring(0, Zeile.IndexOf("=")).Trim(), Schluessel, StringComparison.OrdinalIgnoreCase) Then Return Zeile.Substring(Zeile.IndexOf("=") + 1).Trim()
                    End If
                Next
                Return Vorgabe
            End Get
        End Property
#End Region
    End Class
End Namespace
