Imports Office = Microsoft.Office.Core
Imports Word = Microsoft.Office.Interop.Word

Partial Public Class ConnectAPA41


    ''' <summary>
    ''' Ribbon onAction callback. The method name must match the onAction attribute in the ribbon
    ''' markup exactly, or the button no longer reaches it. The single IRibbonControl parameter is
    ''' required by that callback signature even though the inserted text is fixed.
    ''' </summary>
    Sub FontSizeSmaller(ByVal control As Office.IRibbonControl)

        ' Anchors a new Word comment to whatever is currently selected. Adding the comment moves
        ' the selection into the new comment's empty body, which is what lets the next line write
        ' there.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This must run after the Add and must read Selection again. The typed text goes wherever
        ' the selection now is. If the two lines were swapped, or the text were typed into a range
        ' captured earlier, the feedback would land in the student's document and could replace
        ' the selected words.
        applicationObject.Selection.TypeText("Decrease the size of this selection to differentiate it from the surrounding text.")

    End Sub

    ''' <summary>
    ''' This uses the same two-step pattern as FontSizeSmaller. Every handler in this class differs
    ''' only in the fixed string it types, so a change to the pattern has to be made in each handler
    ''' separately.
    ''' </summary>
    Sub FontFaceComplicated(ByVal control As Office.IRibbonControl)

        ' The control argument is never read here or in any other handler in this class, so one
        ' button cannot be told apart from another at run time. Each button is tied to its text
        ' only through the method it calls.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The recommended font is named inside the string itself. Changing the suggested font
        ' means editing this literal, and FontFaceReRead is not affected.
        applicationObject.Selection.TypeText("This font is too complicated or fancy for use in an academic paper. Please select a more appropriate font, such as Times New Roman.")

    End Sub

    ''' <summary>
    ''' This differs from FontFaceComplicated in that it names no font and points the student to the
    ''' assignment instructions instead.
    ''' </summary>
    Sub FontFaceReRead(ByVal control As Office.IRibbonControl)

        ' Both calls go through applicationObject, which is never checked here. If it has not been
        ' set to the running Word Application before a button is clicked, this line throws a
        ' NullReferenceException and no comment is created.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' IncorrectMargins and ReReadSpacing end with this same closing sentence. Rewording it
        ' consistently means editing all three literals.
        applicationObject.Selection.TypeText("Your font appears to be incorrect. Please re-read the assignment instructions to correct this error.")

    End Sub

    ''' <summary>
    ''' Praise buttons. Each one inserts its string verbatim, so the closing period or exclamation
    ''' mark is part of the comment the student sees.
    ''' </summary>
    Sub Nice(ByVal control As Office.IRibbonControl)

        ' If Comments.Add raises an error because Word will not accept a comment at the current
        ' selection, the exception leaves the callback uncaught. The TypeText line is then never
        ' reached.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' If this TypeText fails after the Add succeeded, an empty comment stays anchored in the
        ' document, because nothing undoes the Add.
        applicationObject.Selection.TypeText("Nice.")

    End Sub

    ''' <summary>
    ''' Good and Nice differ only in the word typed; neither tracks which praise was used before.
    ''' </summary>
    Sub Good(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Good.")

    End Sub
    ''' <summary>
    ''' The exclamation mark is typed as written.
    ''' </summary>
    Sub Excellent(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Any change to this punctuation changes what the student sees, as the summary above notes
        ' for the whole praise group.
        applicationObject.Selection.TypeText("Excellent!")

    End Sub

    ''' <summary>
    ''' Same two-step pattern; the comment body holds only this sentence.
    ''' </summary>
    Sub GreatPoint(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Great point!")

    End Sub

    ''' <summary>
    ''' Keep the method name exactly as it stands, including its capitalization, so it still matches
    ''' the ribbon callback.
    ''' </summary>
    Sub Ilike(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("I really like this!")

    End Sub

    ''' <summary>
    ''' The comment body holds only this sentence.
    ''' </summary>
    Sub GoodRationale(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Good line of thinking.")

    End Sub

    ''' <summary>
    ''' Same two-step pattern with a fixed sentence.
    ''' </summary>
    Sub NiceSentence(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Nice sentence.")

    End Sub

    ''' <summary>
    ''' The typed text ends with an exclamation mark.
    ''' </summary>
    Sub ReallyGoodWord(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Really good word choice!")

    End Sub

    ''' <summary>
    ''' Unlike the other praise handlers, this one asks the student for more content.
    ''' </summary>
    Sub Elaborate(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Elaborate on this a bit more.")

    End Sub

    ''' <summary>
    ''' Editing-mark buttons. Each one names a single deletion, spacing, punctuation or symbol
    ''' change at the selected spot.
    ''' </summary>
    Sub EditDelete(ByVal control As Office.IRibbonControl)

        ' The text says only "Delete." and does not say what to delete. The anchored selection is
        ' what tells the student which words are meant.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Delete.")

    End Sub

    Sub EditAddSpace(ByVal control As Office.IRibbonControl)

        ' When the selection is a bare insertion point rather than a span of text, the comment is
        ' anchored at that point. This fits markers like this one that refer to a position.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Add a space here.")

    End Sub


    ''' <summary>
    ''' This handler and Removeextraline share the same sentence shape, with "space" and "line"
    ''' swapped.
    ''' </summary>
    Sub EditRemoveextraspace(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("There is an unnecessary space here; delete it.")

    End Sub

    ''' <summary>
    ''' This handler and the other Edit handlers for punctuation follow the pattern "Use a ...
    ''' here."
    ''' </summary>
    Sub EditPeriod(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a period here.")

    End Sub

    Sub EditComma(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a comma here.")

    End Sub

    ''' <summary>
    ''' The text names the mark in words rather than typing the character.
    ''' </summary>
    Sub EditQuestionMark(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a question mark here.")

    End Sub


    ''' <summary>
    ''' Keep the method name exactly as written, including its spelling, so it still matches the
    ''' ribbon callback.
    ''' </summary>
    Sub EditExclmationMark(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an exclamation mark here.")

    End Sub


    Sub EditColon(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a colon here.")

    End Sub


    ''' <summary>
    ''' Same fixed-text pattern as EditColon.
    ''' </summary>
    Sub EditSemicolon(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a semicolon here.")

    End Sub

    ''' <summary>
    ''' EditSingleQuote and EditApostrophe produce different texts even though the two marks share a
    ''' keyboard character. The reviewer picks the meaning by choosing the button.
    ''' </summary>
    Sub EditSingleQuote(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a single quotation mark here.")

    End Sub


    ''' <summary>
    ''' The text describes the mark in words. Putting a literal double quote character inside this
    ''' Visual Basic string would require writing it as two double quotes.
    ''' </summary>
    Sub EditDoubleQuotation(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a double quotation mark here.")


    End Sub

    ''' <summary>
    ''' Same fixed-text pattern.
    ''' </summary>
    Sub EditApostrophe(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an apostrophe here.")

    End Sub


    ''' <summary>
    ''' The text names the symbol in words only.
    ''' </summary>
    Sub EditParentheses(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use parentheses here.")

    End Sub

    ''' <summary>
    ''' Unlike EditParentheses, this handler's text shows the symbols themselves.
    ''' </summary>
    Sub EditBrackets(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The brackets and the space between them are part of the comment text the student sees.
        applicationObject.Selection.TypeText("Use brackets [ ] here.")

    End Sub

  
    ''' <summary>
    ''' This handler shows its symbols inline in the same way as EditBrackets.
    ''' </summary>
    Sub EditBraces(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use braces { } here.")

    End Sub

    ''' <summary>
    ''' EditHyphen, EditEnDash and EditEmDash are three separate buttons. The student sees only the
    ''' dash name, not the character.
    ''' </summary>
    Sub EditHyphen(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a hyphen here.")

    End Sub

    ''' <summary>
    ''' The text names the dash; it does not insert the character.
    ''' </summary>
    Sub EditEnDash(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an en dash here.")

    End Sub

    ''' <summary>
    ''' Same pattern as EditEnDash.
    ''' </summary>
    Sub EditEmDash(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an em dash here.")

    End Sub

    ''' <summary>
    ''' The trailing 2 in this and the following handler names belongs to the callback name the
    ''' ribbon markup refers to, so renaming any of them breaks that link.
    ''' </summary>
    Sub EditAmpersand2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an ampersand here.")

    End Sub

    Sub EditPercent2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the percent symbol here.")

    End Sub

    ''' <summary>
    ''' The text does not show the slash character itself.
    ''' </summary>
    Sub EditSlash2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a slash here.")

    End Sub

    ''' <summary>
    ''' The text names the backslash in words.
    ''' </summary>
    Sub EditBackslash2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a backslash here.")

    End Sub

    Sub EditAtSymbol2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the at symbol here.")

    End Sub

    ''' <summary>
    ''' The text names the symbol in words.
    ''' </summary>
    Sub EditDollarSign2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a dollar sign here.")

    End Sub

    Sub EditAsterisk2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use an asterisk here.")

    End Sub

    ''' <summary>
    ''' The text names the pound sign in words only.
    ''' </summary>
    Sub EditPound2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use the pound sign here.")

    End Sub

    ''' <summary>
    ''' Unlike EditBrackets and EditBraces, this text names angle brackets without showing them.
    ''' </summary>
    Sub EditAngleBracket2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use angle brackets here.")

    End Sub

    ''' <summary>
    ''' This is the last symbol handler; the layout group follows.
    ''' </summary>
    Sub EditCaret2(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a caret here.")

    End Sub

    ''' <summary>
    ''' Layout buttons for indentation, line spacing, blank lines and margins. The margin and
    ''' spacing texts refer the student to the assignment instructions rather than stating a value.
    ''' </summary>
    Sub LineIndent(ByVal control As Office.IRibbonControl)

        ' LineIndent, ParagraphIndent and QuoteIndent differ only in the noun typed.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Indent this line.")

    End Sub

    Sub ParagraphIndent(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Indent this paragraph.")

    End Sub

    ''' <summary>
    ''' The anchored selection identifies which quote is meant.
    ''' </summary>
    Sub QuoteIndent(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Indent this quote.")

    End Sub

    ''' <summary>
    ''' SingleLineSpacing and DoubleLineSpacing state the spacing directly, while ReReadSpacing
    ''' defers to the instructions.
    ''' </summary>
    Sub SingleLineSpacing(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This section of text should be single-spaced.")

    End Sub

    ''' <summary>
    ''' Same pattern as SingleLineSpacing, with the opposite spacing.
    ''' </summary>
    Sub DoubleLineSpacing(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This section of text should be double-spaced.")

    End Sub

    Sub InsertLine(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Insert a line here.")

    End Sub

    ''' <summary>
    ''' This handler mirrors EditRemoveextraspace for blank lines.
    ''' </summary>
    Sub Removeextraline(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("There is an unnecessary line here; delete it.")

    End Sub

    ''' <summary>
    ''' The text states no margin value.
    ''' </summary>
    Sub IncorrectMargins(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your margins appear to be incorrect. Please re-read the assignment instructions to correct this error.")

    End Sub

    ''' <summary>
    ''' This handler shares its closing sentence with FontFaceReRead and IncorrectMargins.
    ''' </summary>
    Sub ReReadSpacing(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your line spacing appears to be incorrect. Please re-read the assignment instructions to correct this error.")

    End Sub

    ''' <summary>
    ''' Voice and tense buttons. Several recommend passive voice for a specific purpose, so they are
    ''' not simply the inverse of ActiveVoice.
    ''' </summary>
    Sub ActiveVoice(ByVal control As Office.IRibbonControl)

        ' This is the only handler in the voice group that recommends active voice.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use verbs in the active rather than passive voice.")

    End Sub

    ''' <summary>
    ''' This handler and the three after it each recommend passive voice, each for a different
    ''' stated purpose.
    ''' </summary>
    Sub DrawAttention(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In this instance, use passive voice to draw attention to the object of the sentence.")

    End Sub

    Sub AvoidNaming(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use passive voice to avoid naming the actor in this sentence.")

    End Sub


    ''' <summary>
    ''' The text gives continuity as the reason for passive voice.
    ''' </summary>
    Sub Continuity(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use of passive voice here will help maintain the continuity of the passage.")

    End Sub

    ''' <summary>
    ''' This handler types two sentences in a single TypeText call, so they end up in one comment.
    ''' </summary>
    Sub EmphasizeReceiver(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The second sentence tells the student how to restructure the sentence, not just why.
        applicationObject.Selection.TypeText("Use passive voice to emphasize the receiver of the action. Place the receiver of the action in the subject position of the sentence.")

    End Sub

    ''' <summary>
    ''' This text asks for consistency without naming a tense, unlike UsePresentTense.
    ''' </summary>
    Sub UseConsistentTense(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use consistent verb tense throughout this passage.")

    End Sub


    ''' <summary>
    ''' This is the last handler in the class. It names present tense explicitly.
    ''' </summary>
    Sub UsePresentTense(ByVal control As Office.IRibbonControl)

        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use present tense.")

    End Sub

End Class
