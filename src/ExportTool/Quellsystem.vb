Namespace ExportTool
    ''' <summary>
    ''' The calling system of the export: the table whose fields are offered (ListeFuellen) and
    ''' the controls that receive the choices of the export options on OK.
    ''' </summary>
    Friend Module Quellsystem

        ' The data to export; its columns are the fields
        Public Tabelle As DataTable

        ' Number of the chosen export fields, as text
        Public ExportFelder As String

        Public ComboBox_Export As New ComboBox
        Public TextBox_Dateiname As New TextBox
        Public TextBox_Field As New TextBox
        Public CheckBox_Exportieren As New CheckBox

    End Module
End Namespace
