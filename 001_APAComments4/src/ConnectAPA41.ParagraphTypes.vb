Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements Microsoft.Office.Core.IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Comments"
    ''' <summary>
    ''' Ribbon onAction callbacks are found by method name and must stay Public with a single
    ''' IRibbonControl parameter. Renaming a handler or changing its signature breaks the button
    ''' that names it. The control argument is ignored: each button has its own handler and its own
    ''' fixed text, and every handler below follows the same two-step pattern.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionRightWord(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Adds a new comment anchored to the current selection. Nothing checks for an existing
        ' comment, so clicking the same button twice on the same text adds two identical comments.
        ' Neither call is wrapped in error handling. If Word refuses a comment at the selection,
        ' the COM exception leaves the handler before TypeText runs, so no stray advice text lands
        ' in the document body.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This must come after Comments.Add, because that call moves the selection into the new
        ' comment's text and TypeText then writes the advice there. Run first, or on its own,
        ' TypeText would type into the document body at the selection. With Word's
        ' typing-replaces-selection option on, it would overwrite the selected student text.
        applicationObject.Selection.TypeText("Use a more specifically descriptive word here.")
    End Sub
    ''' <summary>
    ''' Definition-paragraph advice. These methods write no field of the class, so calling them in
    ''' any sequence, or repeatedly, gives the same effect each time: one new comment carrying this
    ''' text.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' The anchor is the whole selection range. If the user selected a full paragraph, the
        ' comment spans that paragraph; if only one word is selected, it spans just that word.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid the use of time in your definition.")
    End Sub
    ''' <summary>
    ''' Time and place advice are separate buttons with parallel wording. Changing one literal does
    ''' not change the other, since each lives in its own method.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionPlace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid the use of place in your definition.")
    End Sub
    Public Sub ParagraphTypeDefinitionExamples(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use examples to clarify your definition.")
    End Sub
    Public Sub ParagraphTypeDefinitionVariedEvidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Long single-line literals like this one need no continuation. If one is split for
        ' readability, each piece must end in a space, because & joins pieces without adding one.
        applicationObject.Selection.TypeText("Examples should vary in their evidence. That is, examples should not be repetitive or simply a restatement of the definition.")
    End Sub
    ''' <summary>
    ''' Argument-paragraph advice. Each handler keeps the add-then-type order described above; a new
    ''' handler must keep it too.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' First handler of the argument group. The grouping exists only in the method names and
        ' summaries, and the code treats every handler the same way.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence of an argument paragraph should state the position that the writer is advocating.")
    End Sub
    Public Sub ParagraphTypeArgumentKnowSomething(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Make sure you are making an argument on a topic that you know something about.")
    End Sub
    Public Sub ParagraphTypeArgumentKnowYourReaders(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The whole advice, several clauses long, goes in through one TypeText call. The length of
        ' the literal does not change how the comment is created.
        applicationObject.Selection.TypeText("It is important that you understand the intended audience of your argument. This includes understanding what the readers are likely to know, what is important to them, and what evidence they would be most convincing.")
    End Sub
    Public Sub ParagraphTypeArgumentPosition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If you are making an argument for something then take a strong position.")
    End Sub
    Public Sub ParagraphTypeArgumentSupportingEvidence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Provide more evidence for your argument.")
    End Sub
    Public Sub ParagraphTypeArgumentGeneralizations(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The parenthesised example with its commas is typed exactly as written. Parentheses and
        ' commas need no escaping inside a Visual Basic string.
        applicationObject.Selection.TypeText("Do not overgeneralize with your language (e.g., all reasonable people think).")
    End Sub
    Public Sub ParagraphTypeArgumentEmotion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Overuse of emotional arguments diminishes their impact and brings the objectivity of the writer into question.")
    End Sub
    Public Sub ParagraphTypeArgumentExaggeration(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Do not use exaggeration to support your argument.")
    End Sub
    Public Sub ParagraphTypeArgumentTransitionOpposition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The opposition and support transition handlers are parallel and differ only in their
        ' example words. A further transition kind would be a copy of one of them with a new name
        ' and a new literal.
        applicationObject.Selection.TypeText("Use transitional phrases or words to introduce opposition in argument paragraphs (e.g., admittedly, nevertheless, and of course).")
    End Sub
    Public Sub ParagraphTypeArgumentTransitionSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use transitional phrases or words to introduce support in argument paragraphs (e.g., certainly, consequently, and furthermore).")
    End Sub
    ''' <summary>
    ''' Classification-paragraph advice, same two-step pattern.
    ''' </summary>
    Public Sub ParagraphTypeClassificationTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Classification-paragraph handlers begin here. Each one adds its comment to the same
        ' selection rules as the groups above.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence of a classification paragraph should include both the target of your classification (e.g., people) and the principle of classification.")
    End Sub
    Public Sub ParagraphTypeClassificationCategories(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Include your categories in your topic sentence.")
    End Sub
    Public Sub ParagraphTypeClassificationClassificationPrinciple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Describe the your method or rationale of your classification.")
    End Sub
    Public Sub ParagraphTypeClassificationDistinctCategories(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Make sure that your categories are distinct.")
    End Sub
    Public Sub ParagraphTypeClassificationPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Include the overall purpose of the classification in your paragraph. What is the point?")
    End Sub
    Public Sub ParagraphTypeClassificationTransitionImportance(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Transitional phrases or words that emphasize importance (e.g., clearly) are effective in classification paragraphs.")
    End Sub
    Public Sub ParagraphTypeClassificationTransitionCategory(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The spaced periods in "one type . . . another type" are ordinary characters in the
        ' literal and reach the comment as written.
        applicationObject.Selection.TypeText("Transitional phrases that make categories distinct (e.g., one type . . . another type) are effective for use in classification paragraphs.")
    End Sub
    ''' <summary>
    ''' Compare-contrast advice, same two-step pattern. The strings are typed exactly as written, so
    ''' any wording change goes in the literal itself.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Compare-contrast handlers begin here. The literal is typed as written, so any change to
        ' its wording is made in this string.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("A the topic sentence of a compare-contrast paragraph clearly indicates what you are re comparing and for what purpose (i.e.., to make judgments about two things or to better understand familiar things).")
    End Sub
    Public Sub ParagraphTypeCompareContrastPointbyPoint(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' PointbyPoint and TopicbyTopic describe alternative organizations. Nothing stops both
        ' from being added to the same passage, because neither handler looks at existing
        ' comments.
        applicationObject.Selection.TypeText("Use point-by-point organization when you want to make an immediate comparison of features or characteristics of your two subjects. Point-by-point organization compares the subjects sentence by sentence.")
    End Sub
    Public Sub ParagraphTypeCompareContrastTopicbyTopic(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use topic-by-topic organization when you want to present a complete picture of both subjects. Topic0by-topic organization completely presents one subject; then the other.")
    End Sub
    Public Sub ParagraphTypeCompareContrastSimilarities(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Similarities and Differences carry the shortest texts in this group. They use the same
        ' two calls as the longer handlers, so their length changes nothing in how the comment is
        ' made.
        applicationObject.Selection.TypeText("Highlight more similarities.")
    End Sub
    Public Sub ParagraphTypeCompareContrastDifferences(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Highlight more points of contrast.")
    End Sub
    Public Sub ParagraphTypeCompareContrastTransitionSimilarities(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Transitional phrases or words that emphasize similarities (e.g., at the same time, in the same way, and similarly) are effective in compare-contrast paragraphs.")
    End Sub
    Public Sub ParagraphTypeCompareContrastTransitionDifferences(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Transitional phrases that emphasize differences (e.g., conversely, on the contrary, and however) are effective for use in compare-contrast paragraphs.")
    End Sub
    Public Sub ParagraphTypeCompareContrastConcludingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The concluding sentence of a compare-contrast paragraph should emphasize should offer some meaningful conclusion of the compare-contrast exercise (i.e., so what).")
    End Sub
    ''' <summary>
    ''' Cause-effect advice, same two-step pattern.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Cause-effect handlers begin here. They follow the same two-step pattern with different
        ' literals.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence for a cause-effect paragraph should indicate whether the focus will be on causes, effects, or both.")
    End Sub
    Public Sub ParagraphTypeCauseEffectValidCauses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Ensure that the causes-effect relationship is valid.")
    End Sub
    Public Sub ParagraphTypeCauseEffectOversimplification(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid overly simple conclusions. That is, do not make conclusive statements that are unsupported.")
    End Sub
    Public Sub ParagraphTypeCauseEffectMoreSupport(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' This text overlaps in meaning with the argument group's evidence advice, but the two are
        ' separate strings. Editing one leaves the other unchanged.
        applicationObject.Selection.TypeText("Add more support for this point.")
    End Sub
    Public Sub ParagraphTypeCauseEffectTransitionCauses(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Transitional phrases or words that show causes should be used in cause-effect paragraphs (e.g., for this reason, the first cause, and the most important cause).")
    End Sub
    Public Sub ParagraphTypeCauseEffectTransitionEffects(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Transitional phrases or words that show effects should be used in cause-effect paragraphs (e.g., accordingly, as a result, and consequently).")
    End Sub
    ''' <summary>
    ''' Citation advice. The section and page references in parentheses are part of the literal and
    ''' are inserted with it; nothing else in this class generates or checks them.
    ''' </summary>
    Public Sub CitationsParenthetical(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Citation handlers begin here. Their names drop the ParagraphType prefix, which matters
        ' only to whatever binds the buttons to these exact names.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The nested parentheses in the example are typed as they stand. Word neither balances nor
        ' checks them, because they are plain text to TypeText.
        applicationObject.Selection.TypeText("A common parenthetical citation includes the author surname, followed by the year of publication (e.g., (Martin, 2000)). With a work that has two authors always cite both names every time (Chapter 6, 6.13, pp. 174-176).")
    End Sub
    Public Sub CitationWithinText(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' TypeText inserts the whole literal as one paragraph inside the comment. A vbCr added to
        ' the string would start a new paragraph within the same comment.
        applicationObject.Selection.TypeText("When citing a single work by a single author with the author named within the text, the year of the work should immediately follow author name in parentheses (e.g., Martin (2004)). An exception is made when the name is used several times consecutively in a paragraph in which case only the first time the author is mentioned in paragraph is the year necessary (6.11). In text citations of an author group are treated the same as a citation of a single author (6.13) (Chapter 6, pp. 174-176).")
    End Sub
    Public Sub CitationNOFirstNames(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Only include the author's surname in a citation unless further identification of the author is necessary for clarity (Chapter 6, pp. 174-176).")
    End Sub
    ''' <summary>
    ''' TwoAuthors, ThreetoFiveAuthors and SixorMore split advice by author count. For a citation
    ''' with four authors, the matching text appears only if the user clicks ThreetoFiveAuthors,
    ''' because the code never counts authors itself.
    ''' </summary>
    Public Sub TwoAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For a single work by two authors, cite both authors every time (Chapter 6, 6.12, p. 175).")
    End Sub
    Public Sub ThreetoFiveAuthors(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Single quotes are ordinary characters inside a Visual Basic string. A double quote in
        ' advice text must be written as two double quotes, or the literal ends early and the file
        ' fails to compile.
        applicationObject.Selection.TypeText("For three to five authors, cite all of the authors the first time the work is mentioned and the primary author followed by 'et al.' for all successive times the work is mentioned. (Chapter 6, 6.12, p. 175).")
    End Sub
    Public Sub SixorMore(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("For six or more authors, cite the primary author followed by 'et al.' for the first and all following mentions of the work (Chapter 6, 6.12, p. 175).")
    End Sub
    ''' <summary>
    ''' The literal describes the ampersand in words. An &amp; written inside the quotes would be
    ''' typed as a character; only an &amp; outside the quotes concatenates strings.
    ''' </summary>
    Public Sub AndAmpersand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use 'and' to separate author names when mentioned in the text (e.g. . . . but Martin and Smith (2006) . . .), but use an ampersand when multiple authors are in a parenthetical citation (Chapter 6, 6.11-6.13, pp. 174-176).")
    End Sub
    Public Sub CiteInsidePunctuation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The punctuation marks listed inside the parentheses are literal characters in the advice
        ' text, not separators the code interprets.
        applicationObject.Selection.TypeText("Be sure to include the citation within the sentence that is being cited, i.e., before the end of sentence punctuation (., ?, or !) (Chapter 6, pp. 174-176).")
    End Sub
    Public Sub AlphabeticalbySurname(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' Semicolon and parentheses here are part of the typed advice. The method does not look at
        ' or reorder any citations in the document.
        applicationObject.Selection.TypeText("Two or more separate citations in the same parentheses should be ordered alphabetically by the first author's surnames (i.e., same order as in the reference list) separated by semicolon(s) (Chapter 6, 6.16, pp. 177-178).")
    End Sub
    Public Sub SameParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("If you cite the same work a second time in the same paragraph the year does not need to be cited after the name every time it is mentioned in text. It should continue to appear in all parenthetical citations (Chapter 6, 6.11, p. 174).")
    End Sub
    Public Sub AsCitedIn(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Secondary sources should be identified with a citation that indicates 'as cited in' within the parenthetical citation (Chapter 6, 6.17, p. 178).")
    End Sub
    ''' <summary>
    ''' Last handler of the citation group. It anchors and types exactly like the others, so a new
    ''' citation entry is added as another Public Sub after it with the same two calls.
    ''' </summary>
    Public Sub SameSurname(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Authors with the same surname should also have their initials included in every in-text citation (Chapter 6, 6.14, p. 176).")
    End Sub
#End Region
End Class
