Imports Microsoft.Office.Interop

Namespace Translation2
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class DesignerForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the interface only. It stays Nothing until a container is assigned.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents turns each control field into a property. Assigning a new control detaches any
    ''' Handles-clause handlers from the old one and attaches them to the new one, and setting the
    ''' field to Nothing detaches them. Friend lets any code in the assembly read or replace these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents _translatorSelectComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Label takes no focus and cannot be selected. With UseMnemonic on, which is its default, an
    ''' ampersand in its Text marks an access key that moves focus to the next control in tab order.
    ''' A literal ampersand in a name or title therefore has to be written as two.
    ''' </summary>
    Friend WithEvents _translatorHeaderLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' When a Button's DialogResult is set to anything but None, clicking it on a form shown with
    ''' ShowDialog closes the form after the Click handlers run, and ShowDialog returns that value.
    ''' A dialog closed this way is hidden, not disposed, so its fields and controls can still be
    ''' read afterwards until Dispose is called.
    ''' </summary>
    Friend WithEvents _okButton As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label created in code has AutoSize False by default, while the designer sets it True. With
    ''' AutoSize on, a longer Text widens the label and can run under the control beside it.
    ''' </summary>
    Friend WithEvents _scopeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting SelectedIndex or SelectedItem from code raises SelectedIndexChanged just as a user's
    ''' choice does, so any Handles handler also runs while a list is filled or reset. SelectedIndex
    ''' is -1 while nothing is chosen or the list is empty.
    ''' </summary>
    Friend WithEvents _scopeComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Every figure on the form is held as text in a TextBox. Reading one back as a number has to
    ''' allow for an empty box and for the decimal separator of the current culture.
    ''' </summary>
    Friend WithEvents _totalStatisticsBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Click handlers run on the UI thread, so long work inside one blocks painting and input until
    ''' it returns. A disabled Button raises no Click, and PerformClick on it does nothing.
    ''' </summary>
    Friend WithEvents _saveStatsButton As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex is -1 while the control has no pages. Setting SelectedIndex or SelectedTab
    ''' from code raises Deselecting, Selecting and SelectedIndexChanged just as a click does.
    ''' Setting a TabPage's Visible to False does not remove its tab; a page leaves the strip only
    ''' when it is taken out of TabPages.
    ''' </summary>
    Friend WithEvents _mainTabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Tab pages show in the order they are added to a TabPages collection, not in the order these
    ''' fields are declared.
    ''' </summary>
    Friend WithEvents _documentTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _translatorsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _ratesTabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A tab control placed on a page of another tab control keeps its own SelectedIndex. Switching
    ''' the outer page away and back leaves the inner choice as it was.
    ''' </summary>
    Friend WithEvents _subTabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The caption on a tab comes from the page's Text, not from the field name. The overview,
    ''' Trados and cost calculation page names need not match what the user sees.
    ''' </summary>
    Friend WithEvents _overview1TabPage As System.Windows.Forms.TabPage
    Friend WithEvents _overview2TabPage As System.Windows.Forms.TabPage
    Friend WithEvents _tradosTabPage As System.Windows.Forms.TabPage
    Friend WithEvents _costCalculationTabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A GroupBox is a container, and each child's Location is measured from the box. Disabling the
    ''' box makes every child report Enabled as False. Once the box is enabled again, each child's
    ''' own setting shows through.
    ''' </summary>
    Friend WithEvents _firstAndLastEditorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _firstEditorOnlyGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _editingsOnlyGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The fields with a 2 in their names, from here to _averages2Label, pair one for one with the
    ''' fields without it declared later, from _activeDocTimeLabel to _averagesLabel. They are
    ''' separate controls, so writing a figure into one of a pair leaves its partner unchanged.
    ''' </summary>
    Friend WithEvents _editingTimeTotal2Label As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox holds only a string, so a number or time goes in through a formatting call.
    ''' (2.5).ToString("0.00") gives 2.50 under a culture that uses a point as decimal separator,
    ''' and 2,50 under one that uses a comma.
    ''' </summary>
    Friend WithEvents _editingTimeTotal2Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In Visual Basic, / always yields a Double: 90 / 4 gives 22.5, while 90 \ 4 gives 22. With /,
    ''' a zero divisor raises nothing; it gives Infinity for a nonzero numerator and NaN for 0 / 0,
    ''' and both print as non-numeric text. With \, a zero divisor raises DivideByZeroException.
    ''' </summary>
    Friend WithEvents _editingTimePerSegment2Box As System.Windows.Forms.TextBox
    Friend WithEvents _editingTimePerWord2Box As System.Windows.Forms.TextBox
    Friend WithEvents _editingTimePerSegment2Label As System.Windows.Forms.Label
    Friend WithEvents _editingTimePerWord2Label As System.Windows.Forms.Label
    ''' <summary>
    ''' Per-segment and per-word figures taken from the same total differ by the words-per-segment
    ''' ratio. For example, 600 accesses over 40 segments is 15 per segment, while the same 600 over
    ''' 480 words is 1.25 per word.
    ''' </summary>
    Friend WithEvents _accessesPerSegment2Label As System.Windows.Forms.Label
    Friend WithEvents _accessesPerSegment2Box As System.Windows.Forms.TextBox
    Friend WithEvents _accessesPerWord2Box As System.Windows.Forms.TextBox
    Friend WithEvents _accessesPerWord2Label As System.Windows.Forms.Label
    Friend WithEvents _accessesTotal2Box As System.Windows.Forms.TextBox
    Friend WithEvents _accessesTotal2Label As System.Windows.Forms.Label
    Friend WithEvents _timeWithChanges2Label As System.Windows.Forms.Label
    Friend WithEvents _timeWithChanges2Box As System.Windows.Forms.TextBox
    Friend WithEvents _timeWithoutChanges2Label As System.Windows.Forms.Label
    Friend WithEvents _timeWithoutChanges2Box As System.Windows.Forms.TextBox
    Friend WithEvents _accessesWithChanges2Label As System.Windows.Forms.Label
    Friend WithEvents _accessesWithChanges2Box As System.Windows.Forms.TextBox
    Friend WithEvents _accessesWithoutChanges2Label As System.Windows.Forms.Label
    Friend WithEvents _accessesWithoutChanges2Box As System.Windows.Forms.TextBox
    Friend WithEvents _activeDocTime2Label As System.Windows.Forms.Label
    Friend WithEvents _activeDocTime2Box As System.Windows.Forms.TextBox
    Friend WithEvents _averages2Label As System.Windows.Forms.Label
    Friend WithEvents _totalLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Each TextBox keeps whatever Text was last assigned to it. A total shown next to its parts,
    ''' such as this box beside the translated, not translated and to be edited boxes, matches them
    ''' only if every one of them is rewritten in the same pass.
    ''' </summary>
    Friend WithEvents _segmentsBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsToBeEditedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translatedLabel As System.Windows.Forms.Label
    Friend WithEvents _notTranslatedLabel As System.Windows.Forms.Label
    Friend WithEvents _toBeEditedLabel As System.Windows.Forms.Label
    Friend WithEvents _manuallyTranslatedLabel As System.Windows.Forms.Label
    Friend WithEvents _segmentsManuallyTranslatedBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The match levels numbered 1 to 5 recur as separate fields in several parallel sets: segment,
    ''' changed-segment, source word, source char, source tag, to-be-edited and translation boxes.
    ''' Because they are distinct fields and not an array, they must be named one by one, or
    ''' gathered into an array, before a loop can walk them. A sixth level would need a new field in
    ''' every set.
    ''' </summary>
    Friend WithEvents _tmMatchesTranslated1Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTmMatches1Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesTranslated2Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTmMatches2Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each box with Changed in its name stands beside a box of the same name without it. They are
    ''' independent TextBoxes, and no property links one to the other.
    ''' </summary>
    Friend WithEvents _segmentsTmMatches1ChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTmMatches2ChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _machineTranslatedLabel As System.Windows.Forms.Label
    Friend WithEvents _segmentsMachineTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsMachineTranslatedChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsToBeEditedTmMatches2Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesToBeEdited2Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsToBeEditedTmMatches1Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesToBeEdited1Label As System.Windows.Forms.Label
    ''' <summary>
    ''' With the default DropDownStyle of DropDown, the user can type into the box. Text may then
    ''' hold a value that matches no item, while SelectedIndex stays -1. DropDownList limits the
    ''' choice to the listed items.
    ''' </summary>
    Friend WithEvents _calcTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _typeLabel As System.Windows.Forms.Label
    Friend WithEvents _unit1Group As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A radio button only clears the other radio buttons in the same parent container. The
    ''' per-word, per-char and per-line buttons and the word, char and line buttons exclude each
    ''' other only where they share a parent. Buttons in different group boxes can be checked at the
    ''' same time.
    ''' </summary>
    Friend WithEvents _perWordRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Items holds objects and shows each through ToString, and adding the same name twice gives
    ''' two entries. FindStringExact matches without regard to case, while Items.IndexOf compares
    ''' with Equals and so tells strings apart by case.
    ''' </summary>
    Friend WithEvents _documentComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Integer.TryParse on an empty box returns False and leaves 0 in its output argument, while
    ''' Integer.Parse or CInt on the same text throws. CInt rounds a fractional value to the nearest
    ''' even integer, so CInt(2.5) gives 2 and CInt(3.5) gives 4.
    ''' </summary>
    Friend WithEvents _totalWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceWordsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceWordsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceWordsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceWords2Box As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSegmentsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSegmentsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSegmentsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSegments2Box As System.Windows.Forms.TextBox
    Friend WithEvents _transWordsBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Pressing F1 raises HelpRequested on the focused control, separately from this button's
    ''' Click. A form shows its own help button in the caption only when HelpButton is True and both
    ''' MaximizeBox and MinimizeBox are False.
    ''' </summary>
    Friend WithEvents _helpButton As System.Windows.Forms.Button
    ''' <summary>
    ''' A count formatted with N0 gets group separators, so 12345 shows as 12,345 under an English
    ''' culture. Integer.Parse with its default number style rejects that text. Reading it back
    ''' needs NumberStyles.AllowThousands or the unformatted value.
    ''' </summary>
    Friend WithEvents _totalCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceCharsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceCharsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceCharsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceChars2Box As System.Windows.Forms.TextBox
    Friend WithEvents _transCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transNumbersBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalNumbersBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNumbersBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalParagraphsBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' From here the source and translation sets repeat most categories of the segment boxes above:
    ''' translated, not translated, to be edited, manually translated, the numbered matches and
    ''' machine translated. They appear once for words, then once for chars, and later once for
    ''' tags. A category added to one set has a counterpart to add in each of the others.
    ''' </summary>
    Friend WithEvents _sourceWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNotTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceManuallyTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches1WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches2WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceMachineTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches1WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches2WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationManuallyTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches1WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches2WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationMachineTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches1WordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches2WordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationMachineTranslatedWordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationManuallyTranslatedWordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceWordsLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceCharsLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A character count taken from String.Length counts UTF-16 code units. A character outside the
    ''' Basic Multilingual Plane, such as an emoji or a supplementary ideograph, therefore counts as
    ''' 2 rather than 1.
    ''' </summary>
    Friend WithEvents _sourceCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNotTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceManuallyTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches1CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches2CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceMachineTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches1CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches2CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationMachineTranslatedCharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationMachineTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches2CharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches2CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches1CharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches1CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationManuallyTranslatedCharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationManuallyTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _activeDocTimeLabel As System.Windows.Forms.Label
    Friend WithEvents _editingTimeTotalLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A time held as seconds becomes hours, minutes and seconds through TimeSpan:
    ''' TimeSpan.FromSeconds(3725) prints as 01:02:05. A span of a day or more gains a day part, so
    ''' 90000 seconds prints as 1.01:00:00.
    ''' </summary>
    Friend WithEvents _editingTimeTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents _editingTimePerSegmentBox As System.Windows.Forms.TextBox
    Friend WithEvents _editingTimePerWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _editingTimePerSegmentLabel As System.Windows.Forms.Label
    Friend WithEvents _editingTimePerWordLabel As System.Windows.Forms.Label
    Friend WithEvents _accessesPerSegmentLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Math.Round rounds a midpoint to the even neighbour by default, so Math.Round(2.5) gives 2
    ''' and Math.Round(0.125, 2) gives 0.12. With MidpointRounding.AwayFromZero the same calls give
    ''' 3 and 0.13.
    ''' </summary>
    Friend WithEvents _accessesPerSegmentBox As System.Windows.Forms.TextBox
    Friend WithEvents _accessesPerWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _accessesPerWordLabel As System.Windows.Forms.Label
    Friend WithEvents _activeDocTimeBox As System.Windows.Forms.TextBox
    Friend WithEvents _accessesTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents _accessesTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _timeWithChangesLabel As System.Windows.Forms.Label
    Friend WithEvents _timeWithChangesBox As System.Windows.Forms.TextBox
    Friend WithEvents _timeWithoutChangesLabel As System.Windows.Forms.Label
    Friend WithEvents _timeWithoutChangesBox As System.Windows.Forms.TextBox
    Friend WithEvents _accessesWithChangesLabel As System.Windows.Forms.Label
    Friend WithEvents _accessesWithChangesBox As System.Windows.Forms.TextBox
    Friend WithEvents _accessesWithoutChangesLabel As System.Windows.Forms.Label
    Friend WithEvents _accessesWithoutChangesBox As System.Windows.Forms.TextBox
    Friend WithEvents _averagesLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox draws its Text in its top border and cannot take focus itself. Its children take
    ''' part in tab order through their own TabIndex values within the box.
    ''' </summary>
    Friend WithEvents _timeAccessesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _wordsSegmentsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _sourceTextLabel As System.Windows.Forms.Label
    Friend WithEvents _revisedWordsLabel As System.Windows.Forms.Label
    Friend WithEvents _revisedSegmentsLabel As System.Windows.Forms.Label
    Friend WithEvents _tmMatchesTranslated3Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTmMatches3Box As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTmMatches3ChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches3WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches3WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches3WordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches3CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches3CharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches3CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesTranslated4Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTmMatches4Box As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTmMatches4ChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches4WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches4WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches4WordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches4CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches4CharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches4CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesTranslated5Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTmMatches5Box As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTmMatches5ChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches5WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches5WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches5WordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches5CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches5CharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches5CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _timeWorkedAccessesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _costCalculationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _revisedCharsLabel As System.Windows.Forms.Label
    Friend WithEvents _lineGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _translationLabel As System.Windows.Forms.Label
    Friend WithEvents _translationWordsLabel As System.Windows.Forms.Label
    Friend WithEvents _translationCharsLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The frame group boxes are numbered 1 to 16 across the class. The number says nothing about
    ''' where a box sits, which follows only from its Parent and Location.
    ''' </summary>
    Friend WithEvents _frame1Group As System.Windows.Forms.GroupBox
    Friend WithEvents _revisedLabel As System.Windows.Forms.Label
    Friend WithEvents _frame2Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame3Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame4Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame5Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame6Group As System.Windows.Forms.GroupBox
    Friend WithEvents _sourceToBeEditedTmMatches5CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesToBeEdited3Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsToBeEditedTmMatches3Box As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches3WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches3CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesToBeEdited4Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsToBeEditedTmMatches4Box As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches4WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches4CharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesToBeEdited5Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsToBeEditedTmMatches5Box As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches5WordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTranslatedWordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTranslatedCharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTranslatedChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsManuallyTranslatedChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationWordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationCharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segments2Label As System.Windows.Forms.Label
    Friend WithEvents _numbersLabel As System.Windows.Forms.Label
    Friend WithEvents _charactersLabel As System.Windows.Forms.Label
    Friend WithEvents _wordsLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The seven character classes named by these labels are letters, letters Cjk, digits,
    ''' paragraph signs, punctuation, punctuation Cjk and spaces. They recur as the seven check
    ''' boxes further down, and as seven boxes in each of the source, total, source translated,
    ''' Tm-matches, not-translated and trans sets that follow. A new class would need a field in
    ''' every one of them.
    ''' </summary>
    Friend WithEvents _lettersLabel As System.Windows.Forms.Label
    Friend WithEvents _lettersCjkLabel As System.Windows.Forms.Label
    Friend WithEvents _digitsLabel As System.Windows.Forms.Label
    Friend WithEvents _paragraphSignsLabel As System.Windows.Forms.Label
    Friend WithEvents _punctuationLabel As System.Windows.Forms.Label
    Friend WithEvents _punctuationCjkLabel As System.Windows.Forms.Label
    Friend WithEvents _spacesLabel As System.Windows.Forms.Label
    Friend WithEvents _paragraphsLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceText2Label As System.Windows.Forms.Label
    Friend WithEvents _sourceTranslatedLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceToBeEditedLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceNotTranslatedLabel As System.Windows.Forms.Label
    Friend WithEvents _frame7Group As System.Windows.Forms.GroupBox
    Friend WithEvents _translation2Label As System.Windows.Forms.Label
    Friend WithEvents _documentLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersCjkBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceDigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationCjkBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSpacesBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalParsBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalLettersCjkBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalDigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalPunctuationBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalPunctuationCjkBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalSpacesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersCjkTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceDigitsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationCjkTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSpacesTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersCjkTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceDigitsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationCjkTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSpacesTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceLettersCjkNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceDigitsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourcePunctuationCjkNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceSpacesNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _transParsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents _transLettersCjkBox As System.Windows.Forms.TextBox
    Friend WithEvents _transDigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transPunctuationBox As System.Windows.Forms.TextBox
    Friend WithEvents _transPunctuationCjkBox As System.Windows.Forms.TextBox
    Friend WithEvents _transSpacesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNumbersTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNumbersTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNumbersNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _transSegmentsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParagraphsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transParagraphsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParagraphsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParagraphsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceParagraphsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalSegmentsBox As System.Windows.Forms.TextBox
    Friend WithEvents _frame8Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame9Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame10Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame11Group As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' 1,200 words over 80 segments gives 15 words per segment. Dividing the Integer counts with /
    ''' yields a Double, so 1,201 over 80 gives 15.0125, which needs rounding or a format before it
    ''' goes into a box.
    ''' </summary>
    Friend WithEvents _wordsPerSegLabel As System.Windows.Forms.Label
    Friend WithEvents _totalWordsPerSegBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceWordsPerSegBox As System.Windows.Forms.TextBox
    Friend WithEvents _transWordsPerSegBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The same arithmetic holds for characters per word: 6,000 chars over 1,200 words gives 5,
    ''' while a document with no words leaves the divisor at zero.
    ''' </summary>
    Friend WithEvents _charsPerWordLabel As System.Windows.Forms.Label
    Friend WithEvents _totalCharsPerWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceCharsPerWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _transCharsPerWordBox As System.Windows.Forms.TextBox
    Friend WithEvents _frame12Group As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' AutoCheck is True by default, so a click checks the button and clears its siblings. Each
    ''' switch raises CheckedChanged on both the button turning on and the one turning off. A
    ''' handler shared by a group therefore runs twice and has to test Checked.
    ''' </summary>
    Friend WithEvents _perCharRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Setting a form's CancelButton to a button makes the Esc key click it. Closing a dialog
    ''' through the caption's close box makes ShowDialog return DialogResult.Cancel.
    ''' </summary>
    Friend WithEvents _cancelButton As System.Windows.Forms.Button
    Friend WithEvents _currencyLabel As System.Windows.Forms.Label
    Friend WithEvents _currencyBox As System.Windows.Forms.TextBox
    Friend WithEvents _ratePerHourLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Each rate here is entered through a pair of boxes, an Int box and a Digits box. The basic
    ''' and revision rates below follow the same pairing, so a new rate needs both fields.
    ''' </summary>
    Friend WithEvents _ratePerHourIntBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Money built from these parts keeps exact cents as Decimal but not as Double: 0.1D + 0.2D is
    ''' exactly 0.3, while 0.1 + 0.2 as Double is 0.30000000000000004.
    ''' </summary>
    Friend WithEvents _ratePerHourDigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _unitGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _wordRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _charRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _partOfTextGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _sourceTextRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _translationRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _revisionRatesGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The match-level labels are declared in the order 1, 2, 4, 3, 5. No field here has an
    ''' initializer, so declaration order has no effect on layout, tab order or behaviour.
    ''' </summary>
    Friend WithEvents _revRateTmMatch1Label As System.Windows.Forms.Label
    Friend WithEvents _revRateTmMatch2Label As System.Windows.Forms.Label
    Friend WithEvents _revRateTmMatch4Label As System.Windows.Forms.Label
    Friend WithEvents _revRateTmMatch3Label As System.Windows.Forms.Label
    Friend WithEvents _revRateTmMatch5Label As System.Windows.Forms.Label
    Friend WithEvents _revRateTm1IntBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm1DigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm2IntBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm2DigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm3IntBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm3DigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm4IntBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm4DigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm5IntBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateTm5DigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateMtLabel As System.Windows.Forms.Label
    Friend WithEvents _revRateMtIntBox As System.Windows.Forms.TextBox
    Friend WithEvents _revRateMtDigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _basicRateGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _perUnitLabel As System.Windows.Forms.Label
    Friend WithEvents _perUnitIntBox As System.Windows.Forms.TextBox
    Friend WithEvents _perUnitDigitsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchBreakdownGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _tmMatchesL1Label As System.Windows.Forms.Label
    Friend WithEvents _tmMatchesL2Label As System.Windows.Forms.Label
    Friend WithEvents _tmMatchesL4Label As System.Windows.Forms.Label
    Friend WithEvents _tmMatchesL3Label As System.Windows.Forms.Label
    Friend WithEvents _tmMatchesL5Label As System.Windows.Forms.Label
    Friend WithEvents _charSettingsGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checking one of these buttons changes nothing on the seven check boxes below. Their Checked
    ''' and Enabled values stay as they were unless code sets them.
    ''' </summary>
    Friend WithEvents _allCharsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _selectedCharsRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Setting Checked from code raises CheckedChanged just as a click does.
    ''' </summary>
    Friend WithEvents _lettersCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With ThreeState left False, a click toggles only between checked and unchecked. If
    ''' CheckState is set to Indeterminate from code, Checked still reads True.
    ''' </summary>
    Friend WithEvents _lettersCjkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _digitsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _punctuationCjkCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _punctuationCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _spacesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _parCharsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _defaultSettingsButton As System.Windows.Forms.Button
    Friend WithEvents _loadSettingsButton As System.Windows.Forms.Button
    Friend WithEvents _saveSettingsButton As System.Windows.Forms.Button
    Friend WithEvents _saveAsDefaultButton As System.Windows.Forms.Button
    ''' <summary>
    ''' _sourceRadio and _transRadio are different buttons from _sourceTextRadio and
    ''' _translationRadio in _partOfTextGroup. Where each pair sits in its own box, checking a
    ''' button in one pair leaves the other pair as it was.
    ''' </summary>
    Friend WithEvents _partOfText1Group As System.Windows.Forms.GroupBox
    Friend WithEvents _sourceRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _transRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _tmMatchesLl1Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesLl2Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesLl3Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesLl4Box As System.Windows.Forms.TextBox
    Friend WithEvents _tmMatchesLl5Box As System.Windows.Forms.TextBox
    Friend WithEvents _amount1Label As System.Windows.Forms.Label
    Friend WithEvents _amount1Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Decimal keeps the scale of its operands: 12.50D + 7.25D + 0.75D gives 20.50, and ToString
    ''' prints the trailing zero. Double has no scale, so the same sum prints as 20.5 unless a
    ''' format such as 0.00 is given.
    ''' </summary>
    Friend WithEvents _sumLabel As System.Windows.Forms.Label
    Friend WithEvents _sumBox As System.Windows.Forms.TextBox
    Friend WithEvents _amount2Label As System.Windows.Forms.Label
    Friend WithEvents _amount2Box As System.Windows.Forms.TextBox
    Friend WithEvents _amount3Label As System.Windows.Forms.Label
    Friend WithEvents _amount3Box As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectionChangeCommitted is raised only when the user picks an item, not when SelectedIndex
    ''' is set from code. SelectedIndexChanged is raised in both cases.
    ''' </summary>
    Friend WithEvents _averagesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _averagesBox As System.Windows.Forms.TextBox
    Friend WithEvents _charsPerSegLabel As System.Windows.Forms.Label
    Friend WithEvents _totalCharsPerSegBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceCharsPerSegBox As System.Windows.Forms.TextBox
    Friend WithEvents _transCharsPerSegBox As System.Windows.Forms.TextBox
    Friend WithEvents _tdbResultsLabel As System.Windows.Forms.Label
    Friend WithEvents _segmentsTdbResultsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTdbResultsWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTdbResultsCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tdbResultsToBeEditedLabel As System.Windows.Forms.Label
    Friend WithEvents _segmentsToBeEditedTdbResultsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTdbResultsWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTdbResultsCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTdbResultsCharsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTdbResultsWordsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTdbResultsChangedBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTdbResultsCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTdbResultsWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _lowerLimitLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Radio buttons start unchecked unless Checked is set, so until one is chosen both of these
    ''' can be off. Code that reads their state has to allow for neither being on, as well as for
    ''' exactly one.
    ''' </summary>
    Friend WithEvents _percBasicRateRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _absoluteValuesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _frame13Group As System.Windows.Forms.GroupBox
    Friend WithEvents _tagsLabel As System.Windows.Forms.Label
    Friend WithEvents _totalTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsTmMatchesBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsNotTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _tagsWordsLabel As System.Windows.Forms.Label
    Friend WithEvents _tagsCharsLabel As System.Windows.Forms.Label
    Friend WithEvents _totalTagsCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsTmMatchesCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsNotTranslatedCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transTagsCharsBox As System.Windows.Forms.TextBox
    Friend WithEvents _totalTagsWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsTmMatchesWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _transTagsWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTagsNotTranslatedWordsBox As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents _xTranslatedLabel As System.Windows.Forms.Label
    Friend WithEvents _total2Label As System.Windows.Forms.Label
    ''' <summary>
    ''' The segs, words, word-percentage and placeables sets each hold nine boxes for the same rows:
    ''' total, repetitions, no match, XTranslated, and the Tm100, Tm95, Tm85, Tm75 and Tm50 levels.
    ''' The segs set declares Tm95 before Tm100, unlike the other three sets, so pairing boxes by
    ''' their position in this list would mismatch those two rows.
    ''' </summary>
    Friend WithEvents _segsTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents _segsRepetitionsBox As System.Windows.Forms.TextBox
    Friend WithEvents _segsNoMatchBox As System.Windows.Forms.TextBox
    Friend WithEvents _repetitionsLabel As System.Windows.Forms.Label
    Friend WithEvents _noMatchLabel As System.Windows.Forms.Label
    Friend WithEvents _segsXTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _segsTm95Box As System.Windows.Forms.TextBox
    Friend WithEvents _tm95Label As System.Windows.Forms.Label
    Friend WithEvents _segsTm100Box As System.Windows.Forms.TextBox
    Friend WithEvents _tm100Label As System.Windows.Forms.Label
    Friend WithEvents _segsLabel As System.Windows.Forms.Label
    Friend WithEvents _wordsTotalBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsRepetitionsBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsNoMatchBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsXTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm100Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm95Box As System.Windows.Forms.TextBox
    Friend WithEvents _words1Label As System.Windows.Forms.Label
    Friend WithEvents _tm85Label As System.Windows.Forms.Label
    Friend WithEvents _segsTm85Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm85Box As System.Windows.Forms.TextBox
    Friend WithEvents _tm75Label As System.Windows.Forms.Label
    Friend WithEvents _segsTm75Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm75Box As System.Windows.Forms.TextBox
    Friend WithEvents _tm50Label As System.Windows.Forms.Label
    Friend WithEvents _segsTm50Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm50Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsPercLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' 300 of 1,200 words is 300 / 1200 = 0.25 as Double, and multiplying by 100 gives 25. The P
    ''' format specifier takes the fraction itself and adds the percent sign, so passing 25 to it
    ''' shows 2,500 percent. Shares rounded one by one need not add up to 100: three thirds shown to
    ''' one decimal give 33.3 each, 99.9 in all.
    ''' </summary>
    Friend WithEvents _wordsTotalPercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsRepetitionsPercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsNoMatchPercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsXTranslatedPercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm100PercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm95PercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm85PercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm75PercBox As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTm50PercBox As System.Windows.Forms.TextBox
    Friend WithEvents _frame14Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame15Group As System.Windows.Forms.GroupBox
    Friend WithEvents _frame16Group As System.Windows.Forms.GroupBox
    Friend WithEvents _placeablesRepetitionsBox As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesNoMatchBox As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesXTranslatedBox As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesTm100Box As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesTm95Box As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesLabel As System.Windows.Forms.Label
    Friend WithEvents _placeablesTm85Box As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesTm75Box As System.Windows.Forms.TextBox
    Friend WithEvents _placeablesTm50Box As System.Windows.Forms.TextBox
    Friend WithEvents _charsPerWord3Label As System.Windows.Forms.Label
    Friend WithEvents _charsPerWordTotal2Box As System.Windows.Forms.TextBox
    Friend WithEvents _charsTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _charsSource2Box As System.Windows.Forms.TextBox
    Friend WithEvents _translatorPickLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' This ComboBox is separate from _translatorSelectComboBox, and each keeps its own Items
    ''' collection and selection. A list meant to appear in both has to be added to each, and
    ''' selecting in one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents _translatorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _tagsSourceLabel As System.Windows.Forms.Label
    Friend WithEvents _sourceTags1Box As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceNotTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceManuallyTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches1TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches2TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceMachineTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches1TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches2TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches3TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches4TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTmMatches5TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches5TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches3TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTmMatches4TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceTdbResultsTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _sourceToBeEditedTdbResultsTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _tagsTranslLabel As System.Windows.Forms.Label
    Friend WithEvents _translationMachineTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches2TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches1TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationManuallyTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches3TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches4TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTmMatches5TagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTranslatedTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translationTdbResultsTagsBox As System.Windows.Forms.TextBox
    Friend WithEvents _translatorStatTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _translatorStatTypeLabel As System.Windows.Forms.Label
    Friend WithEvents _document2Label As System.Windows.Forms.Label
    Friend WithEvents _saveStatsXmlButton As System.Windows.Forms.Button
    Friend WithEvents _combinedTradosStatsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _progressGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _translationValueLabel As System.Windows.Forms.Label
    Friend WithEvents _translationProgressLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' ProgressBar.Value must lie between Minimum and Maximum inclusive; otherwise it raises
    ''' ArgumentOutOfRangeException. With the default range of 0 to 100, a ratio above one, such as
    ''' 105 from 21 done out of 20, throws, so any value computed for it has to stay in range.
    ''' </summary>
    Friend WithEvents _progressBar As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' A whole-number percentage from counts depends on how it is rounded. For 7 done of 9, integer
    ''' division gives 7 * 100 \ 9 = 77, but CInt(7 / 9 * 100) gives 78, since 77.78 rounds up.
    ''' </summary>
    Friend WithEvents _progressPercentLabel As System.Windows.Forms.Label
    Friend WithEvents _valueLabel As System.Windows.Forms.Label
    Friend WithEvents _tradosViewModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _tradosViewModeLabel As System.Windows.Forms.Label
    Friend WithEvents _lineRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' When a value typed here serves as a divisor, an empty or zero entry has to be caught first,
    ''' since 1100 \ 0 throws and 1100 / 0 gives Infinity. For example, 1,100 chars at 55 per line
    ''' gives 20.
    ''' </summary>
    Friend WithEvents _lineLengthBox As System.Windows.Forms.TextBox
    Friend WithEvents _perLineRadio As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The words-translated, segments-translated and words-in-translation boxes and their labels
    ''' come in three numbered sets, 1 to 3. Each set is its own group of fields, so the fields of
    ''' every set have to be named separately.
    ''' </summary>
    Friend WithEvents _wordsTranslated1Box As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTranslated1Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsInTranslation1Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTranslated1Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTranslated1Label As System.Windows.Forms.Label
    Friend WithEvents _wordsInTranslation1Label As System.Windows.Forms.Label
    Friend WithEvents _wordsTranslated2Box As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTranslated2Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsInTranslation2Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTranslated2Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTranslated2Label As System.Windows.Forms.Label
    Friend WithEvents _wordsInTranslation2Label As System.Windows.Forms.Label
    Friend WithEvents _wordsTranslated3Box As System.Windows.Forms.TextBox
    Friend WithEvents _segmentsTranslated3Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsInTranslation3Box As System.Windows.Forms.TextBox
    Friend WithEvents _wordsTranslated3Label As System.Windows.Forms.Label
    Friend WithEvents _segmentsTranslated3Label As System.Windows.Forms.Label
    Friend WithEvents _wordsInTranslation3Label As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolTip is a component rather than a control. It never appears in a Controls collection, so
    ''' it is not disposed along with the form's child controls.
    ''' </summary>
    Friend WithEvents _toolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These six free text boxes are numbered 1 to 6. Multiline is False by default, so a line
    ''' break in assigned text shows only once Multiline is set. With ReadOnly left False, the user
    ''' can overwrite whatever code writes there.
    ''' </summary>
    Friend WithEvents _freeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents _freeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _freeTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _freeTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents _freeTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents _freeTextBox6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fields from here on start at their type defaults: False for Boolean, 0 for numbers, and
    ''' Nothing for strings, lists, arrays and objects. Reading a member of a list, array or object
    ''' field before it is assigned raises NullReferenceException.
    ''' </summary>
    Private _isUpdating As Boolean
    ''' <summary>
    ''' List(Of String) keeps insertion order and allows duplicates. Contains and IndexOf compare
    ''' case-sensitively, so two names differing only in case count as two. An index past Count - 1,
    ''' or the -1 a combo box gives for no selection, raises ArgumentOutOfRangeException.
    ''' </summary>
    Private _translatorNames As List(Of String)
    ''' <summary>
    ''' A List cannot be changed while For Each walks it: an Add or Remove inside the loop raises
    ''' InvalidOperationException on the next step. Removals therefore go in a reverse For loop or
    ''' after the walk.
    ''' </summary>
    Private _documentNames As List(Of String)
    ''' <summary>
    ''' Public members of a Friend class are reachable only from inside this assembly. These are
    ''' plain fields, so setting one runs no code and refreshes nothing on screen.
    ''' </summary>
    Public _showCombined As Boolean
    Public _showDetails As Boolean
    ''' <summary>
    ''' This flag is Private, unlike the Public flags beside it, so only code in this class can set
    ''' it.
    ''' </summary>
    Private _hasChanges As Boolean
    ''' <summary>
    ''' String.IsNullOrEmpty treats Nothing and an empty string alike. Calling a method such as Trim
    ''' on a field still holding Nothing raises NullReferenceException.
    ''' </summary>
    Public _statsFilePath As String
    Public _saveOnClose As Boolean
    Public _includeTags As Boolean
    ''' <summary>
    ''' Byte holds 0 to 255. With integer overflow checks on, storing a negative or larger value
    ''' raises OverflowException instead of wrapping round.
    ''' </summary>
    Public _calcUnit As Byte
    ''' <summary>
    ''' Path.GetFileName and Path.GetDirectoryName split a full path into name and folder.
    ''' GetFileName of a path that ends with a separator returns an empty string.
    ''' </summary>
    Private _documentPath As String
    ''' <summary>
    ''' Starts at 0, which is also the index of a first list entry. A combo box reports -1 for no
    ''' selection, so a zero here does not by itself mean that nothing is selected.
    ''' </summary>
    Private _selectedIndex As Integer
    ''' <summary>
    ''' Same 0 to 255 range as the Byte above; an out-of-range value raises OverflowException under
    ''' overflow checking.
    ''' </summary>
    Private _selectedTab As Byte
    ''' <summary>
    ''' Word interop reference. Holding it keeps the COM wrapper for the document alive as long as
    ''' this field does. Calls through it go to Word and can raise a COMException if the document
    ''' has been closed there in the meantime.
    ''' </summary>
    Private _wordDocument As Word.Document
    ''' <summary>
    ''' Integer counts start at 0 and top out at 2,147,483,647. Any average taken over one of them
    ''' has to allow for zero, which an empty document or an empty scope gives.
    ''' </summary>
    Private _wordCount As Integer
    Public _reportTitle As String
    ''' <summary>
    ''' Integer products overflow before they are widened. For example, 50,000 * 50,000 is
    ''' 2,500,000,000, which is above the Integer maximum and raises OverflowException under
    ''' overflow checking unless one operand is first converted with CLng.
    ''' </summary>
    Private _segmentCount As Integer
    Private _charCount As Integer
    ''' <summary>
    ''' The count and the name list are separate fields, so changing one does not update the other.
    ''' </summary>
    Public _translatorCount As Integer
    ''' <summary>
    ''' This count is kept apart from the document name, path and file collections, so changing any
    ''' one of them leaves the others as they were.
    ''' </summary>
    Public _documentCount As Integer
    ''' <summary>
    ''' A plain Boolean flag set True before a step that can throw stays True after the exception,
    ''' unless the reset is in a Finally block.
    ''' </summary>
    Private _isCalculating As Boolean
    Private _pageIndex As Integer
    ''' <summary>
    ''' Path.Combine joins a folder and a file name with a single separator, adding one only when
    ''' the folder lacks it. If the second argument is itself rooted, the folder is dropped.
    ''' </summary>
    Public _exportFolder As String
    Private _statsCalculator As ReportModel.StatisticsSettings
    ''' <summary>
    ''' Two separate arrays. Code that pairs them by index relies on both having the same length and
    ''' the same order.
    ''' </summary>
    Private _documentPaths As String()
    ''' <summary>
    ''' Array indexes run from 0 to Length - 1, and Dim a(3) As String makes four slots, not three.
    ''' ReDim Preserve builds a new array, copies the old items into it, and can resize only the
    ''' last dimension.
    ''' </summary>
    Private _documentFiles As String()
    ''' <summary>
    ''' Shared, so there is one slot for all instances of this form in the application domain rather
    ''' than one per dialog. Assigning a second dialog here replaces the first, and whatever form
    ''' the slot holds stays reachable until it is set back to Nothing.
    ''' </summary>
    Friend Shared _instance As DesignerForm

End Class
End Namespace
