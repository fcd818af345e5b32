' Declares fields for an API key form: an acceptance flag, the key text and one shared instance.
Namespace App.GoogleApi
Friend Class GoogleApiKeyForm
    Public _dialogAccepted As Boolean
    Public ApiKey As String

    Private Shared instance As GoogleApiKeyForm
End Class
End Namespace
