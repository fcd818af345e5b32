Namespace bn
''' <summary>
''' The file dialog shared by the translation project's file pickers (filter 1: comma-separated,
''' filter 2: tab-separated) and the translation project dialog itself.
''' </summary>
Module Dialoge
    Public CommonDialog1 As New OpenFileDialog With {.Filter = "CSV-Dateien (*.csv)|*.csv|Tabulatorgetrennte Dateien (*.txt)|*.txt"}
    Private _UserForm1 As TranslationApp.TranslationForm

    ' The project dialog; a new one once the previous one has been disposed
    Public ReadOnly Property UserForm1() As TranslationApp.TranslationForm
        Get
            If _UserForm1 Is Nothing OrElse _UserForm1.IsDisposed Then _UserForm1 = New TranslationApp.TranslationForm
            Return _UserForm1
        End Get
    End Property
End Module
End Namespace
