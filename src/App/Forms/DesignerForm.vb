Namespace App.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DesignerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses bind to them. Assigning a different
    ''' control to a WithEvents field moves those handlers from the old control to the new one, and
    ''' assigning Nothing detaches them. Renaming a field breaks every Handles clause that names it.
    ''' Because the fields are Friend, any code in the assembly can read or change these controls
    ''' directly. Declaration order here has no effect on layout or tab order; those come from each
    ''' control's properties and the order in which controls are added to their parents.
    ''' </summary>
    Friend WithEvents CommandButton_Help As System.Windows.Forms.Button
    ''' <summary>
    ''' Clicking a Button whose DialogResult property is not None sets the form's DialogResult and
    ''' closes the form when the form was opened with ShowDialog. A form closed after ShowDialog is
    ''' hidden, not disposed, so its controls and their Text can still be read afterwards; a form
    ''' opened with Show is disposed when it closes.
    ''' </summary>
    Friend WithEvents CommandButton_OK As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SaveStats As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting SelectedIndex or SelectedItem from code raises SelectedIndexChanged just as a user's
    ''' choice does. A method bound with Handles ComboBox_Bereich.SelectedIndexChanged therefore
    ''' also runs while the list is being filled or reset from code.
    ''' </summary>
    Friend WithEvents ComboBox_Bereich As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Label takes no focus. An ampersand in its Text marks the next character as a mnemonic
    ''' while UseMnemonic is True, so a literal ampersand must be written as two.
    ''' </summary>
    Friend WithEvents Label_Bereich As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabControl shows its pages in the order they sit in its TabPages collection, not in the
    ''' order of the page fields declared below.
    ''' </summary>
    Friend WithEvents MultiPage1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' TabPage.Visible does not hide a tab from the strip. A page disappears only when it is
    ''' removed from its TabControl's TabPages collection, and it reappears in the position where it
    ''' is inserted again.
    ''' </summary>
    Friend WithEvents Page_Overview1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Overview2 As System.Windows.Forms.TabPage
    Friend WithEvents Page_TRADOS As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Controls placed on a TabPage are children of that page, not of the form. The form's Controls
    ''' collection lists only its direct children, so finding a control on a page by name needs
    ''' Controls.Find with searchAllChildren set to True.
    ''' </summary>
    Friend WithEvents Page_Page2 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Page1 As System.Windows.Forms.TabPage
    Friend WithEvents Page_Settings As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A Label with AutoSize set to True resizes to fit its Text. Longer text can then run into
    ''' neighbouring controls, because layout in this form does not flow around it.
    ''' </summary>
    Friend WithEvents Label_Total As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning Text from code raises TextChanged just as typing does. A handler bound through
    ''' Handles therefore runs during programmatic fills as well as user edits, and it runs once for
    ''' every assignment.
    ''' </summary>
    Friend WithEvents TextBox_Segs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExt As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesInternal As System.Windows.Forms.Label
    Friend WithEvents Label_NotTranslated As System.Windows.Forms.Label
    Friend WithEvents Label_TMMatchesExternal As System.Windows.Forms.Label
    Friend WithEvents Label_MachineTranslated As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsMT As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The fields ending in 1 through 5 form parallel sets: TextBox_SegsTMExt1 to
    ''' TextBox_SegsTMExt5 pair with Label_TMMatchesExternal1 to Label_TMMatchesExternal5, and the
    ''' same suffixes recur on the Words, Chars and TMInt boxes. The pairing exists only in the
    ''' names; no declaration links a box to its label.
    ''' </summary>
    Friend WithEvents TextBox_SegsTMExt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesExternal2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMExt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesExternal1 As System.Windows.Forms.Label
    Friend WithEvents Label_Segments As System.Windows.Forms.Label
    Friend WithEvents TextBox_WordsSource As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_WordsSource As System.Windows.Forms.Label
    ''' <summary>
    ''' Label_CharsSource and TextBox_CharsSource are separate objects. Changing the label's Text
    ''' never changes the box, and the reverse holds too.
    ''' </summary>
    Friend WithEvents Label_CharsSource As System.Windows.Forms.Label
    Friend WithEvents TextBox_CharsSource As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExt2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox_CharsSourceTMExt5 and TextBox_CharsSourceTMInt5 are declared before their 3 and 4
    ''' neighbours. Code that walks these boxes as a numbered series must name each field, because
    ''' no loop over declarations yields them in suffix order.
    ''' </summary>
    Friend WithEvents TextBox_CharsSourceTMExt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesExternal3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMExt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesExternal4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMExt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesExternal5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMExt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExt5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With DropDownStyle set to DropDown, a ComboBox's Text can hold typed text that matches no
    ''' item, and SelectedIndex is then -1. Only the DropDownList style restricts the value to the
    ''' listed items.
    ''' </summary>
    Friend WithEvents ComboBox_Dokument As System.Windows.Forms.ComboBox
    Friend WithEvents Label_TMMatchesInternal1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMInt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesInternal2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMInt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMInt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMInt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMInt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMInt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMInt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesInternal3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMInt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMInt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMInt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesInternal4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMInt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMInt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMInt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TMMatchesInternal5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTMInt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMInt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_WordsSourcePercent As System.Windows.Forms.Label
    ''' <summary>
    ''' A ratio shown as a percentage must be multiplied by 100 or formatted with a % pattern. For
    ''' example, 250 words out of 1000 is 0.25, and Format(0.25, "0%") yields "25%" because the %
    ''' specifier multiplies by 100 before formatting.
    ''' </summary>
    Friend WithEvents TextBox_WordsSourcePerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMIntPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceNotTranslatedPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExtPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceMTPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExtPerc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExtPerc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExtPerc3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExtPerc4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMExtPerc5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMIntPerc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMIntPerc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMIntPerc3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMIntPerc4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsSourceTMIntPerc5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Parsing a percentage back from a box with CDbl or Double.Parse follows the current culture.
    ''' In a culture that uses a comma as the decimal separator, "12.5" is not read as twelve and a
    ''' half.
    ''' </summary>
    Friend WithEvents Label_CharsSourcePercent As System.Windows.Forms.Label
    Friend WithEvents TextBox_CharsSourcePerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMIntPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceNotTranslatedPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExtPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceMTPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExtPerc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExtPerc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExtPerc3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExtPerc4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMExtPerc5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMIntPerc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMIntPerc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMIntPerc3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMIntPerc4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsSourceTMIntPerc5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox_SegmentsPercent is a TextBox even though its name is shaped like the Label fields
    ''' around it. Its Text can be edited unless ReadOnly is set, which a Label's text never can be.
    ''' </summary>
    Friend WithEvents TextBox_SegmentsPercent As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMIntPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsNotTranslatedPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExtPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsMTPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExtPerc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExtPerc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExtPerc3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExtPerc4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMExtPerc5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMIntPerc1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMIntPerc2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMIntPerc3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMIntPerc4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsTMIntPerc5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Setting Enabled or Visible to False on a GroupBox applies to every control inside it. Each
    ''' child's own property keeps its value, so the children come back in their earlier state when
    ''' the GroupBox is enabled or shown again.
    ''' </summary>
    Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_XTranslated As System.Windows.Forms.Label
    Friend WithEvents Label_Total2 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox_SegsTotal and TextBox_SegsPerc are different controls with no link between them.
    ''' Updating one leaves the other showing its old text.
    ''' </summary>
    Friend WithEvents TextBox_SegsTotal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsRepetitions As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SegsNoMatch As System.Windows.Forms.TextBox
    Friend WithEvents Label_Repetitions As System.Windows.Forms.Label
    Friend WithEvents Label_NoMatch As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsXTranslated As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The digits in TM100, TM95, TM85, TM75 and TM50 are part of the field names only; these
    ''' declarations attach no value or range to them.
    ''' </summary>
    Friend WithEvents TextBox_SegsTM95 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TM95 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTM100 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TM100 As System.Windows.Forms.Label
    Friend WithEvents Label_Segs As System.Windows.Forms.Label
    Friend WithEvents TextBox_WordsTotal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsRepetitions As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsNoMatch As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsXTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM95 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Words As System.Windows.Forms.Label
    Friend WithEvents Label_TM85 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTM85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM85 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TM75 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTM75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM75 As System.Windows.Forms.TextBox
    Friend WithEvents Label_TM50 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SegsTM50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM50 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Of the Segs, Words and Placeables sets built on Total, Repetitions, NoMatch, XTranslated and
    ''' the TM suffixes, only the Words set has Perc companion boxes.
    ''' </summary>
    Friend WithEvents Label_WordsPerc As System.Windows.Forms.Label
    Friend WithEvents TextBox_WordsTotalPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsRepetitionsPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsNoMatchPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsXTranslatedPerc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM100Perc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM95Perc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM85Perc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM75Perc As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsTM50Perc As System.Windows.Forms.TextBox
    Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Placeables boxes follow the same suffix pattern as the Segs and Words boxes declared
    ''' above. A change to that pattern, such as a new suffix, needs a new field in each set.
    ''' </summary>
    Friend WithEvents TextBox_PlaceablesTotal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesRepetitions As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesNoMatch As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesXTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesTM100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesTM95 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Placeables As System.Windows.Forms.Label
    Friend WithEvents TextBox_PlaceablesTM85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesTM75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PlaceablesTM50 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label_CharsPerWord3 and TextBox_CharsPerWordTotal2 are separate from Label_CharsPerWord and
    ''' TextBox_CharsPerWordTotal. Writing to one pair does not update the other.
    ''' </summary>
    Friend WithEvents Label_CharsPerWord3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_CharsPerWordTotal2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_CharsTotal As System.Windows.Forms.Label
    Friend WithEvents TextBox_CharsSource2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_CharsPerWord As System.Windows.Forms.Label
    ''' <summary>
    ''' With Visual Basic's / operator, a ratio such as characters per word is a Double: 5000 / 1000
    ''' gives 5.0, 0 / 0 gives NaN, and 7 / 0 gives positive infinity, all without an exception. The
    ''' \ operator on Integer operands truncates instead (7 \ 2 is 3) and throws
    ''' DivideByZeroException on a zero divisor.
    ''' </summary>
    Friend WithEvents TextBox_CharsPerWordTotal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMExt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMExt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMExt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMExt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMExt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMInt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMInt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMInt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMInt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerWordTMInt4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ComboBox.Items accepts any Object and shows each item through its ToString. SelectedItem
    ''' therefore returns Object and must be cast before use, and SelectedItem is Nothing when
    ''' SelectedIndex is -1.
    ''' </summary>
    Friend WithEvents ComboBox_CalcType As System.Windows.Forms.ComboBox
    Friend WithEvents Frame_CostCalculation As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Durchschnittswerte As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' ComboBox_Durchschnittswerte and TextBox_Durchschnittswerte share a suffix but no binding. A
    ''' choice in the combo box changes the text box only if code assigns it.
    ''' </summary>
    Friend WithEvents TextBox_Durchschnittswerte As System.Windows.Forms.TextBox
    Friend WithEvents Label_Currency As System.Windows.Forms.Label
    ''' <summary>
    ''' Formatting a number with the "C" format string uses the current culture's currency symbol,
    ''' not any text typed into TextBox_Currency. Any symbol taken from this box must be joined to
    ''' the number in code.
    ''' </summary>
    Friend WithEvents TextBox_Currency As System.Windows.Forms.TextBox
    Friend WithEvents Label_RatePerHour As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox yields only a String through its Text property. Where a box holds a number, the
    ''' text must be parsed before use, and CInt or Integer.Parse throws on text that is not a
    ''' number.
    ''' </summary>
    Friend WithEvents TextBox_RatePerHourInt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Integer.TryParse returns False and sets its output to 0 instead of throwing, for both "abc"
    ''' and an empty box. A result of 0 therefore does not show whether the box held "0" or text
    ''' that could not be read.
    ''' </summary>
    Friend WithEvents TextBox_RatePerHourDigits As System.Windows.Forms.TextBox
    Friend WithEvents Frame_Unit As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In Windows Forms, RadioButtons that share a parent container form one group, and checking
    ''' one unchecks the others. Which group a button belongs to depends on the container it is
    ''' added to, not on where it is declared here.
    ''' </summary>
    Friend WithEvents OptionButton_Word As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Char As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_PartOfText As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RadioButton's CheckedChanged fires on both buttons when the choice moves: once on the
    ''' button being unchecked and once on the button being checked. A handler bound to both sees
    ''' two events per switch and must read Checked to tell them apart.
    ''' </summary>
    Friend WithEvents OptionButton_SourceText As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Translation As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_BasicRate As System.Windows.Forms.GroupBox
    Friend WithEvents Label_PerUnit As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox_PerUnitInt and TextBox_PerUnitDigits each yield their own String. Text that parses
    ''' in one box tells nothing about the other, so each needs its own check.
    ''' </summary>
    Friend WithEvents TextBox_PerUnitInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PerUnitDigits As System.Windows.Forms.TextBox
    Friend WithEvents Frame_RevisionRates As System.Windows.Forms.GroupBox
    Friend WithEvents Label_RevRateTMMatch1 As System.Windows.Forms.Label
    Friend WithEvents Label_RevRateTMMatch2 As System.Windows.Forms.Label
    Friend WithEvents Label_RevRateTMMatch4 As System.Windows.Forms.Label
    Friend WithEvents Label_RevRateTMMatch3 As System.Windows.Forms.Label
    Friend WithEvents Label_RevRateTMMatch5 As System.Windows.Forms.Label
    Friend WithEvents Label_RevRateMT As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck set to False, clicking a RadioButton raises Click but does not change
    ''' Checked, and code must then set Checked itself.
    ''' </summary>
    Friend WithEvents OptionButton_PercBasicRate As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_AbsoluteValues As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TextBox127 to TextBox132 carry no role in their names. What each holds is found only from
    ''' its properties and from the code that refers to it.
    ''' </summary>
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateMTInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateMTDigits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM1Int As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM2Int As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM3Int As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM2Digits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM1Digits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM3Digits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM4Int As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM4Digits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM5Int As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RevRateTM5Digits As System.Windows.Forms.TextBox
    Friend WithEvents Frame13 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_CharSettings As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_AllChars As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_SelChars As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' CheckBox.Checked returns True when CheckState is Indeterminate as well as when it is
    ''' Checked. Telling those two apart requires reading CheckState.
    ''' </summary>
    Friend WithEvents CheckBox_Letters As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_LettersCJK As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Digits As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PunctuationCJK As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Punctuation As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Spaces As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' CheckedChanged fires only when Checked flips. With ThreeState on, a move between Checked and
    ''' Indeterminate raises CheckStateChanged but not CheckedChanged, because Checked stays True.
    ''' </summary>
    Friend WithEvents CheckBox_ParChars As System.Windows.Forms.CheckBox
    Friend WithEvents Frame_TMMatchBreakdown As System.Windows.Forms.GroupBox
    Friend WithEvents Label_TMMatchesL1 As System.Windows.Forms.Label
    Friend WithEvents Label_TMMatchesL2 As System.Windows.Forms.Label
    Friend WithEvents Label_TMMatchesL4 As System.Windows.Forms.Label
    Friend WithEvents Label_TMMatchesL3 As System.Windows.Forms.Label
    Friend WithEvents Label_TMMatchesL5 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox_TMMatchesLL1 to TextBox_TMMatchesLL5 line up with Label_TMMatchesL1 to
    ''' Label_TMMatchesL5 only through the digit in their names.
    ''' </summary>
    Friend WithEvents TextBox_TMMatchesLL1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TMMatchesLL2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TMMatchesLL3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TMMatchesLL4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TMMatchesLL5 As System.Windows.Forms.TextBox
    Friend WithEvents Label_LowerLimit As System.Windows.Forms.Label
    Friend WithEvents Frame_PartOfText1 As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_Source As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_Trans As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_Unit1 As System.Windows.Forms.GroupBox
    Friend WithEvents OptionButton_PerWord As System.Windows.Forms.RadioButton
    Friend WithEvents OptionButton_PerChar As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Summe As System.Windows.Forms.Label
    Friend WithEvents Label_Betrag1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Betrag1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Summe As System.Windows.Forms.TextBox
    Friend WithEvents Label_Betrag2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Betrag2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Betrag3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Betrag3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This button and CommandButton_LoadSettings, CommandButton_SaveSettings and
    ''' CommandButton_SaveAsDefault each have a twin with a 2 suffix. Each twin is a distinct
    ''' control with its own Click event.
    ''' </summary>
    Friend WithEvents CommandButton_DefaultSettings As System.Windows.Forms.Button
    Friend WithEvents CommandButton_LoadSettings As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SaveSettings As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SaveAsDefault As System.Windows.Forms.Button
    ''' <summary>
    ''' One method can serve both twins with a clause such as Handles
    ''' CommandButton_DefaultSettings.Click, CommandButton_DefaultSettings2.Click. The sender
    ''' argument then tells which button was clicked.
    ''' </summary>
    Friend WithEvents CommandButton_DefaultSettings2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_LoadSettings2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SaveSettings2 As System.Windows.Forms.Button
    Friend WithEvents CommandButton_SaveAsDefault2 As System.Windows.Forms.Button
    Friend WithEvents Label_Segments2 As System.Windows.Forms.Label
    Friend WithEvents Label_Numbers As System.Windows.Forms.Label
    Friend WithEvents Label_Characters As System.Windows.Forms.Label
    Friend WithEvents Label_Words2 As System.Windows.Forms.Label
    Friend WithEvents Label_Letters As System.Windows.Forms.Label
    Friend WithEvents Label_LettersCJK As System.Windows.Forms.Label
    Friend WithEvents Label_Digits As System.Windows.Forms.Label
    Friend WithEvents Label_ParagraphSigns As System.Windows.Forms.Label
    Friend WithEvents Label_Punctuation As System.Windows.Forms.Label
    Friend WithEvents Label_PunctuationCJK As System.Windows.Forms.Label
    Friend WithEvents Label_Spaces As System.Windows.Forms.Label
    Friend WithEvents Label_Paragraphs As System.Windows.Forms.Label
    Friend WithEvents Label_SourceText2 As System.Windows.Forms.Label
    Friend WithEvents Label_SourceMT As System.Windows.Forms.Label
    Friend WithEvents Frame7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Document As System.Windows.Forms.Label
    Friend WithEvents TextBox_TotalChars As System.Windows.Forms.TextBox
    Friend WithEvents Label_SourceTotal As System.Windows.Forms.Label
    Friend WithEvents TextBox_SourceChars2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceCharsMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalNumbers As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceNumbers As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox_TotalParagraphs and TextBox_TotalPars are separate fields, as are
    ''' TextBox_SourceParagraphs and TextBox_SourcePars. Assigning to one never changes the other.
    ''' </summary>
    Friend WithEvents TextBox_TotalParagraphs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSegments2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSegsMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalWords As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceWords2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceWordsMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLetters As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersCJK As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceDigits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuation As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationCJK As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePars As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSpaces As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalPars As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalLetters As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalLettersCJK As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalDigits As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalPunctuation As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalPunctuationCJK As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalSpaces As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParsMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersCJKMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceDigitsMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationCJKMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSpacesMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceNumbersMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParagraphs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParagraphsMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalSegments As System.Windows.Forms.TextBox
    Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame9 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_CharsPerWord2 As System.Windows.Forms.Label
    Friend WithEvents Label_WordsPerSeg2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TotalWordsPerSeg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceWordsPerSeg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalCharsPerWord As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceCharsPerWord As System.Windows.Forms.TextBox
    Friend WithEvents Label_CharsPerSeg2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_TotalCharsPerSeg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceCharsPerSeg As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A button assigned to the form's CancelButton property is clicked when Esc is pressed. On a
    ''' form opened with ShowDialog, that also sets DialogResult to Cancel unless the button's own
    ''' DialogResult says otherwise.
    ''' </summary>
    Friend WithEvents CommandButton_Cancel As System.Windows.Forms.Button
    Friend WithEvents TextBox_SourceWordsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents Label_SourceTMExternal As System.Windows.Forms.Label
    Friend WithEvents Label_SourceNotTranslated As System.Windows.Forms.Label
    Friend WithEvents Label_SourceTMInternal As System.Windows.Forms.Label
    Friend WithEvents TextBox_SourceCharsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceCharsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSegmentsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSegmentsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceWordsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersCJKTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceDigitsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationCJKTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSpacesTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersCJKNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceDigitsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationCJKNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSpacesNotTranslated As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Numbers, Paragraphs and Segments boxes for the TMInt, NotTranslated and TMExt columns are
    ''' declared apart from the Chars, Words and Pars boxes of the same columns. Grouping here
    ''' follows no column order.
    ''' </summary>
    Friend WithEvents TextBox_SourceNumbersTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceNumbersNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParagraphsTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParagraphsNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceCharsTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSegmentsTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceWordsTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParsTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceLettersCJKTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceDigitsTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourcePunctuationCJKTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceSpacesTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceNumbersTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SourceParagraphsTMExt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox_CharsPerSegTotal is not the same field as TextBox_TotalCharsPerSeg declared above.
    ''' Each has to be written separately.
    ''' </summary>
    Friend WithEvents TextBox_CharsPerSegTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label_CharsPerSeg As System.Windows.Forms.Label
    Friend WithEvents TextBox_CharsPerSegTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMExt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMExt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMExt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMExt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMExt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMInt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMInt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMInt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMInt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CharsPerSegTMInt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_WordsPerSeg As System.Windows.Forms.Label
    ''' <summary>
    ''' PerSeg values are quotients of two counts. An Integer count divided by an Integer count with
    ''' / gives a Double, so 1200 words over 100 segments is 12.0, not a truncated Integer.
    ''' </summary>
    Friend WithEvents TextBox_WordsPerSegTotal As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMInt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegNotTranslated As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMExt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegMT As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMExt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMExt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMExt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMExt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMExt4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMInt1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMInt2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMInt5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMInt3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WordsPerSegTMInt4 As System.Windows.Forms.TextBox

#Region "Private Variables used for UserForm-based Commands"

    ''' <summary>
    ''' Instance fields keep their values for as long as this instance lives. A form object that is
    ''' shown again, for example through the shared default instance, starts with the values left
    ''' from its last use rather than fresh defaults. The three Boolean fields in this group start
    ''' as False.
    ''' </summary>
    Private _hasChanged As Boolean
    ''' <summary>
    ''' This field is Nothing until a List is created and assigned to it, and calling Add or Count
    ''' on Nothing throws NullReferenceException. A List(Of String) keeps insertion order and keeps
    ''' duplicates, so a name added twice appears twice.
    ''' </summary>
    Private _selectedDocuments As List(Of String)
    ''' <summary>
    ''' A Boolean flag that is set True and then left set by an exception stays True for the life of
    ''' the instance. Only a reset in a Finally block returns it to False on every exit path.
    ''' </summary>
    Private _isUpdating As Boolean
    ''' <summary>
    ''' In Visual Basic, CInt(True) is -1, while Convert.ToInt32(True) is 1. Arithmetic on this flag
    ''' gives different numbers depending on which conversion is used.
    ''' </summary>
    Private _isCalculating As Boolean

    ''' <summary>
    ''' The String fields in this block start as Nothing. Calling a String member such as Length or
    ''' Trim on one before it is assigned throws NullReferenceException.
    ''' </summary>
    Private _documentPath As String
    ''' <summary>
    ''' This field starts at 0, which is also the index of a list's first item. A ComboBox reports
    ''' -1 for no selection, so the starting value cannot be told apart from a recorded choice of
    ''' the first item.
    ''' </summary>
    Private _lastSelectedIndex As Integer
    ''' <summary>
    ''' Byte holds only 0 to 255 and starts at 0. With the default overflow checking, assigning 256
    ''' or -1 throws OverflowException rather than wrapping.
    ''' </summary>
    Private _viewMode As Byte
    ''' <summary>
    ''' Integer tops out at 2,147,483,647. With Visual Basic's default overflow checking, a running
    ''' total that passes this limit throws OverflowException instead of wrapping to a negative
    ''' number. Both counts on this line start at 0.
    ''' </summary>
    Private _wordCount As Integer
    ''' <summary>
    ''' Converting a Double to one of these counts with CInt rounds halves to the even neighbour:
    ''' CInt(2.5) is 2 and CInt(3.5) is 4. Fix and Int drop the fraction instead.
    ''' </summary>
    Private _charCount As Integer

    ''' <summary>
    ''' This field is Nothing until assigned. Its type is nested inside StatisticsExporter, so the
    ''' full qualified path must stay in step with that class if the type moves.
    ''' </summary>
    Private _projectInfo As Statistics.Export.StatisticsExporter.ReportTable
    ''' <summary>
    ''' This field also starts as Nothing, so any member access on it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private _statsSettings As ReportModel.StatisticsSettings
    ''' <summary>
    ''' An array declared with empty parentheses is Nothing until it is assigned or ReDim'd, not a
    ''' zero-length array. Reading Length or looping over it with For Each before then throws
    ''' NullReferenceException. The same holds for every array declared this way in this block.
    ''' </summary>
    Private _documentNames() As String
    ''' <summary>
    ''' Each name in a comma-separated declaration gets the type written after it. Both languages
    ''' and both names on the next line are Strings that start as Nothing.
    ''' </summary>
    Private _sourceLanguage As String, _targetLanguage As String
    Private _projectName As String, _clientName As String
    ''' <summary>
    ''' ReDim gives an inclusive upper bound: ReDim _fileNames(2) makes three elements, indexes 0 to
    ''' 2. ReDim without Preserve discards earlier contents, and ReDim Preserve keeps them while
    ''' resizing.
    ''' </summary>
    Private _fileNames() As String
    ''' <summary>
    ''' System.IO.Path.Combine adds a separator between a folder and a file name only when one is
    ''' missing, so a folder with or without a trailing backslash gives the same result. Plain
    ''' string concatenation does not.
    ''' </summary>
    Private _outputFolder As String

    ''' <summary>
    ''' System.IO.File.Exists returns False instead of throwing when its argument is Nothing or
    ''' empty, so a path field that was never assigned reads as a missing file.
    ''' </summary>
    Private _tradosStatsPath As String, _exportFileName As String
    ''' <summary>
    ''' Both Strings here start as Nothing and are independent of _tradosStatsPath and
    ''' _exportFileName above.
    ''' </summary>
    Private _templateName As String, _xmlPath As String
    ''' <summary>
    ''' Single keeps only about seven significant digits. For example, 0.1 is stored as
    ''' 0.100000001490116, and 1234567.89 is stored as 1234567.875, because near that size
    ''' neighbouring Single values are 0.125 apart. A product of a rate and a large count carries
    ''' this rounding into the result.
    ''' </summary>
    Private _basicRate As Single, _revisionRate As Single
    ''' <summary>
    ''' In Visual Basic, comparing a String with = treats Nothing and "" as equal. If _lastError =
    ''' "" is True before any assignment, while String.Equals and ReferenceEquals do tell Nothing
    ''' and "" apart.
    ''' </summary>
    Private _lastError As String
    ''' <summary>
    ''' Array.Resize on this field creates a new array of the requested length even while it is
    ''' still Nothing. After ReDim Preserve or Array.Resize, earlier elements are kept and new slots
    ''' are Nothing.
    ''' </summary>
    Private _recentFiles() As String

#End Region

    ''' <summary>
    ''' This field is Shared, so one slot serves every instance of the form in the application
    ''' domain. Whatever form it holds stays reachable, and is not garbage-collected, until the
    ''' field is set back to Nothing. Being Friend, any code in the assembly can read or replace it.
    ''' The reference does not change when the form it points to is disposed, and calling Show on a
    ''' disposed form throws ObjectDisposedException.
    ''' </summary>
    Friend Shared _defaultInstance As DesignerForm
End Class
End Namespace
