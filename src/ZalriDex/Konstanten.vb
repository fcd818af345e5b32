Namespace ZalriDex

    ''' The program's variants (SearchSession.Current.ProgramVariant) and the languages of its
    ''' messages.
    Public Enum Programmvariante
        bhk = 0
        bhs = 1
    End Enum

End Namespace

Namespace ZalriDex.xv

    ''' Names of folders, settings elements and tables.
    Friend Module Constants
        Public Const AppDaten_Images As String = "Bilder"
        Public Const User_Settings As String = "Benutzereinstellungen"
        Public Const BearbeitetFuer As String = "BearbeitetFür"
        Public Const MedTexisUserId As String = "UserId"
        Public Const tbSQLiteAddressbookMapping As String = "AddressbookMapping"
        ' The address book of this installation is the SQLite one.
        Public Const VerwendetesAdressbuch As Adressbuchart = Adressbuchart.dist
    End Module

    ''' Kinds of address book.
    Friend Enum Adressbuchart
        bbo
        dist
    End Enum

    ''' Kinds of table.
    Friend Enum Tabellenart
        cad
    End Enum

    ''' The table names of the program.
    Friend Class Tabellennamen
        Public Shared ReadOnly Instanz As New Tabellennamen

        Public Function Tabellenname(ByVal Art As Tabellenart) As String
            Select Case Art
                Case Tabellenart.cad
                    Return "Bilder"
            End Select
            Return ""
        End Function
    End Class

End Namespace

Namespace ZalriDex.nv

    ''' The type of an image file: its format and its extension.
    Friend Class Bildtyp
        Public Bildformat As System.Drawing.Imaging.ImageFormat
        Public Endung As String

        Public Function ExtensionWithOutPoint() As String
            Return Endung
        End Function
    End Class

End Namespace

Namespace ZalriDex.nr

    Friend Class Bilderkennung

        ' The image type of a file from its first bytes; Nothing when it is no known image type.
        Public Shared Function BildtypErmitteln(ByVal Datei As String) As nv.Bildtyp
            Dim Kopf(7) As Byte
            Using Strom As IO.FileStream = IO.File.OpenRead(Datei)
                Strom.Read(Kopf, 0, Kopf.Length)
            End Using
            If Kopf(0) = &H89 AndAlso Kopf(1) = &H50 AndAlso Kopf(2) = &H4E AndAlso Kopf(3) = &H47 Then
                Return New nv.Bildtyp With {.Bildformat = System.Drawing.Imaging.ImageFormat.Png, .Endung = "png"}
            ElseIf Kopf(0) = &HFF AndAlso Kopf(1) = &HD8 Then
                Return New nv.Bildtyp With {.Bildformat = System.Drawing.Imaging.ImageFormat.Jpeg, .Endung = "jpg"}
            ElseIf Kopf(0) = &H47 AndAlso Kopf(1) = &H49 AndAlso Kopf(2) = &H46 Then
                Return New nv.Bildtyp With {.Bildformat = System.Drawing.Imaging.ImageFormat.Gif, .Endung = "gif"}
            ElseIf Kopf(0) = &H42 AndAlso Kopf(1) = &H4D Then
                Return New nv.Bildtyp With {.Bildformat = System.Drawing.Imaging.ImageFormat.Bmp, .Endung = "bmp"}
            End If
            Return Nothing
        End Function

    End Class

End Namespace

Namespace ZalriDex.cv

    ''' Looks a user up in the address book mapping.
    Friend Class Benutzersuche
        Private _tabellen As xv.Tabellennamen
        Private _zugriff As iTM.SQLiteZugriff
        Private _spalte As String

        Public Sub New(ByVal Tabellen As xv.Tabellennamen, ByVal Zugriff As iTM.SQLiteZugriff, ByVal Spalte As String)
            _tabellen = Tabellen
            _zugriff = Zugriff
            _spalte = Spalte
        End Sub

        ' The row of the user Wert in the mapping (0 when it is not there).
        Public Function ZeileFinden(ByVal Wert As String, ByVal Art As xv.Adressbuchart) As Integer
            Return _zugriff.ZahlAbfragen("SELECT rowid FROM " & xv.Constants.tbSQLiteAddressbookMapping & " WHERE " & _spalte & " = @0", Wert)
        End Function
    End Class

End Namespace
