Namespace DatabaseSettings

''' <summary>
''' Helpers of the repository settings: messages, strings, help and the option lists.
''' </summary>
Friend Module SettingsHelpers

    Public Const DEBUGGING_ENABLED As Boolean = False

    ''' <summary>
    ''' The strings of the add-in (My Project\Resources.resx).
    ''' </summary>
    Public ReadOnly Property rsrResourceManager As System.Resources.ResourceManager
        Get
            Return My.Resources.ResourceManager
        End Get
    End Property

    ''' <summary>
    ''' The option lists of the connection dialog.
    ''' </summary>
    Public ReadOnly sOData As New OperationData

    ''' <summary>
    ''' Shows a message box and returns the button chosen as numeric text (CStr(MsgBoxResult)).
    ''' </summary>
    Public Function MsgBoxAdv(ByVal eMessageText As String, Optional ByVal eStyle As MsgBoxStyle = MsgBoxStyle.OkOnly, Optional ByVal sTitle As String = "", Optional ByVal eHelpIndex As rdbC1_V3Help = 0) As String
        Return CStr(CInt(MsgBox(eMessageText, eStyle, sTitle)))
    End Function

    ''' <summary>
    ''' Opens the help of the repository settings at the topic given.
    ''' </summary>
    Public Sub rdbAddIn_Help(ByVal eHelpIndex As rdbC1_V3Help)
        HelpViewer.Anzeigen(IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "Repository.chm"), CInt(eHelpIndex))
    End Sub

End Module

''' <summary>
''' Help topics of the repository settings.
''' </summary>
Friend Enum rdbC1_V3Help
    HelpIndex_WindowConnectionStringToADatabase = 1100
    HelpIndex_MsgBox_DeletePreviouslyOpenRepository = 1110
    HelpIndex_MsgBox_DeleteAlsoHistory = 1120
End Enum

''' <summary>
''' An entry of a list box: the text shown and the value behind it.
''' </summary>
Friend Class ListBoxItem
    Public Text As String
    Public Value As Object

    Public Sub New(ByVal Text As String, ByVal Value As Object)
        Me.Text = Text
        Me.Value = Value
    End Sub

    ' Shown without the separator ChrW(29) the entries of the repository list end with
    Public Overrides Function ToString() As String
        Return Text.TrimEnd(ChrW(29))
    End Function
End Class

''' <summary>
''' The connection values the add-in uses for the repository (kept in the store as "ControlObject").
''' </summary>
Friend Class ControlOptions
    Public SinglePortAccess As Boolean
    Public Port As Integer
    Public UseUnicode As Boolean
    Public PasswordEncoding As String
    Public ShowMessages As Boolean
    Public Silent As Boolean
    Public ServerClientProgID As String

    Public Sub SetProgAdvValues(ByVal SinglePortAccess As Boolean, ByVal Port As Integer, ByVal UseUnicode As Boolean, ByVal PasswordEncoding As String, ByVal ShowMessages As Boolean, ByVal Silent As Boolean, ByVal ServerClientProgID As String)
        Me.SinglePortAccess = SinglePortAccess
        Me.Port = Port
        Me.UseUnicode = UseUnicode
        Me.PasswordEncoding = PasswordEncoding
        Me.ShowMessages = ShowMessages
        Me.Silent = Silent
        Me.ServerClientProgID = ServerClientProgID
    End Sub
End Class

''' <summary>
''' The option lists (EO: string encodings, PWO: password encodings) and the operation ids.
''' </summary>
Friend Class OperationData

    Public Class OptionList
        Private ReadOnly Texte As String()

        Public Sub New(ByVal ParamArray Texte As String())
            Me.Texte = Texte
        End Sub

        Public ReadOnly Property Length As Integer
            Get
                Return Texte.Length
            End Get
        End Property

        Public ReadOnly Property Text(ByVal i As Integer) As String
            Get
                Return Texte(i)
            End Get
        End Property

        ' The position of an entry, -1 when it is not in the list
        Public Function Position(ByVal Eintrag As Object) As Integer
            Return Array.IndexOf(Texte, CStr(Eintrag))
        End Function
    End Class

    Public Class Settings
        Public ReadOnly EO As New OptionList("ASCII", "UNICODE", "INTERNAL")
        Public ReadOnly PWO As New OptionList("TEXT", "ASTERISK", "ENCODED")
    End Class

    Public Enum OperId
        DbConnection = 1
    End Enum

    Public ReadOnly DbOperSettings As New Settings
    Public ReadOnly DbOperId As OperId

End Class

End Namespace
