Namespace TranslationTools2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TranslationSettingsForm
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Public WithEvents Frame_TranslationDirection As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox_Zielsprache As System.Windows.Forms.ComboBox
    Public WithEvents ComboBox_Ausgangssprache As System.Windows.Forms.ComboBox
    Public WithEvents Label_Ausgangssprache As System.Windows.Forms.Label
    Public WithEvents Label_Zielsprache As System.Windows.Forms.Label
    Public WithEvents CommandButton_Weiter As System.Windows.Forms.Button
    Public WithEvents CommandButton_Back As System.Windows.Forms.Button
    Public WithEvents Label_Anleitung1 As System.Windows.Forms.Label
    Public WithEvents CommandButton_StandardLadenSprache As System.Windows.Forms.Button
    Public WithEvents CheckBox_TranslateComments As System.Windows.Forms.CheckBox
    Public WithEvents Frame_TranslatorInfos As System.Windows.Forms.GroupBox
    Public WithEvents TextBox_Übersetzer_IDintern As System.Windows.Forms.TextBox
    Public WithEvents TextBox_ÜbersetzerInfoString As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Translator_Name As System.Windows.Forms.TextBox
    Public WithEvents Label_Translator_Name As System.Windows.Forms.Label
    Public WithEvents Label_Translator_Adresse As System.Windows.Forms.Label
    Public WithEvents TextBox_Translator_Firma As System.Windows.Forms.TextBox
    Public WithEvents Label_Translator_Firma As System.Windows.Forms.Label
    Public WithEvents TextBox_Translator_Telefon As System.Windows.Forms.TextBox
    Public WithEvents Label_Translator_Telefon As System.Windows.Forms.Label
    Public WithEvents TextBox_Translator_Email As System.Windows.Forms.TextBox
    Public WithEvents Label_Translator_Email As System.Windows.Forms.Label
    Public WithEvents TextBox_Translator_Fax As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Translator_Adresse As System.Windows.Forms.TextBox
    Public WithEvents Label_Translator_Fax As System.Windows.Forms.Label
    Public WithEvents Label_Translator_ID As System.Windows.Forms.Label
    Public WithEvents ComboBox_Translator_ID As System.Windows.Forms.ComboBox
    Public WithEvents CommandButton_AddTranslatorInfo As System.Windows.Forms.Button
    Public WithEvents CommandButton_DeleteTranslatorInfo As System.Windows.Forms.Button
    Public WithEvents Frame_TM As System.Windows.Forms.GroupBox
    Public WithEvents CheckBox_SearchInTMAutomatically As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_UpdateTMAutomatically As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_DateiErstellen As System.Windows.Forms.Button
    Public WithEvents CommandButton_SelectFile As System.Windows.Forms.Button
    Public WithEvents CommandButton_DeleteFile As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateiInfo As System.Windows.Forms.Button
    Public WithEvents TextBox_DateiName As System.Windows.Forms.TextBox
    Public WithEvents TextBox_DateiNameKurz As System.Windows.Forms.TextBox
    Public WithEvents Frame_Terminologiedatenbank As System.Windows.Forms.GroupBox
    Public WithEvents TextBox_DateiNameTerminologie As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_DateiErstellenTerminologie As System.Windows.Forms.Button
    Public WithEvents CommandButton_SelectFileTDB As System.Windows.Forms.Button
    Public WithEvents TextBox_DateiNameTerminologieKurz As System.Windows.Forms.TextBox
    Public WithEvents CommandButton_DeleteFileTerminologie As System.Windows.Forms.Button
    Public WithEvents CommandButton_DateiInfoTerminologie As System.Windows.Forms.Button
    Public WithEvents CheckBox_TerminologieDatenbankAutomatischDurchsuchen As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_StandardArchiv As System.Windows.Forms.Button
    Public WithEvents CommandButton_StandardTerminologie As System.Windows.Forms.Button
    Public WithEvents Label_Anleitung2 As System.Windows.Forms.Label
    Public WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Public WithEvents Frame_Aktion As System.Windows.Forms.GroupBox
    Public WithEvents OptionButton_Translate As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_Optionen As System.Windows.Forms.RadioButton
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents Frame_Laden As System.Windows.Forms.GroupBox
    Public WithEvents CommandButton_AnderesDokument As System.Windows.Forms.Button
    Public WithEvents CommandButton_StandardLoad As System.Windows.Forms.Button
    Public WithEvents OptionButton_Keine As System.Windows.Forms.RadioButton
    Public WithEvents OptionButton_PreTranslateCompleteDoc As System.Windows.Forms.RadioButton
    Public WithEvents TextBox_SpeichernAls As System.Windows.Forms.TextBox
    Public WithEvents Label_SpeichernAls As System.Windows.Forms.Label
    Public WithEvents CommandButton_SelectDir As System.Windows.Forms.Button
    Public WithEvents Frame_SpeichernAls As System.Windows.Forms.GroupBox
    Public WithEvents Frame_DokumentTyp As System.Windows.Forms.GroupBox
    Public WithEvents ComboBox_DokumentTyp As System.Windows.Forms.ComboBox
    Public WithEvents Label_DokumentTyp As System.Windows.Forms.Label
    Public WithEvents CommandButton_Help As System.Windows.Forms.Button
    Public WithEvents CommandButton_TypOptionen As System.Windows.Forms.Button
    Public WithEvents CheckBox_InterneTagsIgnorieren As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_RTFSpeichern As System.Windows.Forms.CheckBox
    Public WithEvents CommandButton_StandardSpeichernSprache As System.Windows.Forms.Button
    Public WithEvents CheckBox_UseTMasTDB As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_UseTDBasTM As System.Windows.Forms.CheckBox
    Public WithEvents CheckBox_IgnoreIndexFields As System.Windows.Forms.CheckBox
    Public WithEvents OptionButton_SaveAllTUsInTM As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
End Namespace
