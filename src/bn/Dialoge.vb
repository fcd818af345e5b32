Namespace bn
''' <summary>
''' The file dialog shared by the translation project's file pickers (filter 1: comma-separated,
''' filter 2: tab-separated) and the translation project dialog itself.
''' </summary>
Module Dialoge
    Public Dateiauswahl As New OpenFileDialog With {.Filter = "CSV-Dateien (*.csv)|*.csv|Tabulatorgetrennte Dateien (*.txt)|*.txt"}
    Private _Projektdialog As TranslationApp.TranslationForm

    ' The project dialog; a new one once the previous one has been disposed
    Public ReadOnly Property Projektdialog() As TranslationApp.TranslationForm
        Get
            If _Projektdialog Is Nothing OrElse _Projektdialog.IsDisposed Then _Projektdialog = New TranslationApp.TranslationForm
            Return _Projektdialog
        End Get
    End Property
End Module
End Namespace
