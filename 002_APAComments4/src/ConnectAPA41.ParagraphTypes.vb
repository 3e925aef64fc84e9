Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports System.ComponentModel


Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements CustomComments.IComments

#Region "Other Materials"
    ''' <summary>
    ''' Ribbon callback: when its control is pressed, Word calls this Sub, which anchors one fixed
    ''' comment on the current selection. Every other Sub in this class follows the same four steps,
    ''' so this one explains them all: take the selection's Comments collection, take the
    ''' selection's Range as the anchor, set the text, then call Comments.Add(range, text). The
    ''' control argument is never read, so any control that names this method gets the same note.
    ''' The name must match the ribbon attribute exactly, because the shared test fails for any
    ''' public Sub(IRibbonControl) that no control names.
    ''' </summary>
    Public Sub ParagraphTypeProcessOtherMaterials(ByVal control As IRibbonControl)
        ' applicationObject must already hold the Word Application before any button is pressed;
        ' if it is Nothing, the first Selection access below throws NullReferenceException.
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        ' Application.Selection is the selection in the active window, so the comment goes into
        ' whichever document has focus at the moment of the click.
        objComment = objWordApp.Selection.Comments
        ' The anchor is the selection's range exactly as it stands at the click. AssertOneComment
        ' reads the comment's scope back as a substring of the paper, so the scope must equal what
        ' was selected.
        objrange = objWordApp.Selection.Range
        ' VB string literals have no escape sequences, so the backslash in and\or is stored and
        ' shown exactly as typed.
        oText = "Be sure to include all the materials necessary for the reader to understand and\or complete the process."
        ' Comments.Add returns the new Comment, which is discarded here. The paper's text is left
        ' as it was, which AssertOneComment checks by comparing the paper with its starting value.
        objComment.Add(objrange, oText)
    End Sub
#End Region

#Region "Process"
    ''' <summary>
    ''' Process-transitions note. Nothing in these callbacks catches exceptions, so if Comments.Add
    ''' throws, the error goes back to the ribbon's caller.
    ''' </summary>
    Public Sub ParagraphTypeProcessTransitions(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Make use of transitional phrases to communicate order."
        objComment.Add(objrange, oText)
    End Sub
#End Region

#Region "Definition"

    ''' <summary>
    ''' First of the definition-paragraph callbacks. Each one differs from its neighbours only in
    ''' its literal, so a new note is added by copying one of these Subs under a new name. That
    ''' exact name must then appear in a ribbon control, or the shared callback test fails.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionTopicSentence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "The topic sentence for a definition paragraph should introduce and provide a clear definition of the term of interest."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Emphatic-order note. The four locals are declared again in each Sub and nothing is kept
    ''' between presses, so pressing twice adds two separate comments on the same range.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionOrder(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use emphatic order in a definition paragraph."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' The literal goes to Word unchanged, with no trimming, wrapping or formatting, so the writer
    ''' reads exactly what is typed between the quotes.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionSynonym(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Make use of synonyms (i.e.., what is this term like) to define this term."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Category note. The i.e. clarification in parentheses is part of the string and is sent as
    ''' part of the one comment.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionCategory(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Make use of category (i.e., what group is the subject a larger part of) to define this term."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' The capitalised NOT survives as typed, because Comments.Add receives the literal untouched.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionNegation(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Make use of negation (i.e., what is the subject NOT like) to define this term."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' A word-choice note that fits any paragraph type. It sits among the definition callbacks and
    ''' uses the same selection-anchored Add.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionRightWord(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use a more specifically descriptive word here."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' The literal ends in a space. That space becomes part of the comment text, because nothing
    ''' trims it.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionTime(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Avoid the use of time in your definition. "
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Place note, the counterpart of the time note above. Unlike that one, its literal has no
    ''' trailing space.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionPlace(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Avoid the use of place in your definition."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Examples note. If the selection spans several paragraphs, the comment still covers the whole
    ''' range, since the range is passed to Add as it is.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionExamples(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use examples to clarify your definition."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Two sentences in a single literal, so they appear together as one comment body rather than
    ''' as two comments.
    ''' </summary>
    Public Sub ParagraphTypeDefinitionVariedEvidence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Examples should vary in their evidence. That is, examples should not be repetitive or simply a restatement of the definition."
        objComment.Add(objrange, oText)
    End Sub

#End Region

#Region "Argument"

    ''' <summary>
    ''' Argument topic-sentence note. The argument callbacks mirror the definition ones: same
    ''' locals, same order of reads, and only the text differs.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTopicSentence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "The topic sentence of an argument paragraph should state the position that the writer is advocating."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' The selection is read twice, once for Comments and once for Range. Both reads come from the
    ''' same Selection, so they refer to the same span at the moment of the click.
    ''' </summary>
    Public Sub ParagraphTypeArgumentKnowSomething(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Make sure you are making an argument on a topic that you know something about."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Longest argument note. Its length does not matter to the code, since Comments.Add takes the
    ''' string as one value.
    ''' </summary>
    Public Sub ParagraphTypeArgumentKnowYourReaders(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "It is important that you understand the intended audience of your argument. This includes understanding what the readers are likely to know, what is important to them, and what evidence they would be most convincing."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' The control parameter is ByVal and never used. The ribbon passes the pressed control, but
    ''' the note is the same whichever control names this method.
    ''' </summary>
    Public Sub ParagraphTypeArgumentPosition(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "If you are making an argument for something then take a strong position."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Evidence note. No author or initials are passed to Add, so Word fills those from its own
    ''' user settings.
    ''' </summary>
    Public Sub ParagraphTypeArgumentSupportingEvidence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Provide more evidence for your argument."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Like the definition-time note, this literal ends in a space that becomes part of the
    ''' comment. The e.g. example in parentheses is plain text.
    ''' </summary>
    Public Sub ParagraphTypeArgumentGeneralizations(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Do not overgeneralize with your language (e.g., all reasonable people think). "
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Emotion note. The code never reads the selected words, so the same text is added whatever
    ''' the writer selected.
    ''' </summary>
    Public Sub ParagraphTypeArgumentEmotion(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Overuse of emotional arguments diminishes their impact and brings the objectivity of the writer into question."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Exaggeration note. Public visibility matters here as everywhere in this file: the shared
    ''' test finds methods with GetMethods, which lists public members only, so a ribbon name that
    ''' points at a non-public Sub fails the test.
    ''' </summary>
    Public Sub ParagraphTypeArgumentExaggeration(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Do not use exaggeration to support your argument."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Opposition transitions. The suggested words after e.g. are part of the string, so changing
    ''' them means editing only this literal.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTransitionOpposition(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use transitional phrases or words to introduce opposition in argument paragraphs (e.g., admittedly, nevertheless, and of course)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Support-side counterpart of the opposition note above. The two differ only in text and must
    ''' keep distinct names, since each ribbon attribute names exactly one method.
    ''' </summary>
    Public Sub ParagraphTypeArgumentTransitionSupport(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use transitional phrases or words to introduce support in argument paragraphs (e.g., certainly, consequently, and furthermore)."
        objComment.Add(objrange, oText)
    End Sub

#End Region

#Region "Classification"

    ''' <summary>
    ''' Classification group begins here. These are instance Subs, so they read applicationObject
    ''' from the same ConnectAPA41 object the ribbon calls into.
    ''' </summary>
    Public Sub ParagraphTypeClassificationTopicSentence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "The topic sentence of a classification paragraph should include both the target of your classification (e.g., people) and the principle of classification."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Categories note. The code does not check what is selected, so the range may be the topic
    ''' sentence or any other text the writer picks.
    ''' </summary>
    Public Sub ParagraphTypeClassificationCategories(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Include your categories in your topic sentence."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' This exact name, with Classification twice, must stay as it is, because the ribbon attribute
    ''' has to spell the same name for the callback to be found.
    ''' </summary>
    Public Sub ParagraphTypeClassificationClassificationPrinciple(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Describe the your method or rationale of your classification."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Distinct-categories note. The locals are typed against the Word interop interfaces, so the
    ''' calls are early-bound and a misspelt member fails at compile time rather than at the click.
    ''' </summary>
    Public Sub ParagraphTypeClassificationDistinctCategories(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Make sure that your categories are distinct."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Purpose note. The paper's text is left as it was, so the writer can press several of these
    ''' buttons on one range and get one comment per press.
    ''' </summary>
    Public Sub ParagraphTypeClassificationPurpose(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Include the overall purpose of the classification in your paragraph. What is the point?"
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Importance-transition note. Like every callback here, it adds the comment at once and
    ''' returns without any prompt, so there is nothing to confirm or cancel.
    ''' </summary>
    Public Sub ParagraphTypeClassificationTransitionImportance(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Transitional phrases or words that emphasize importance (e.g., clearly) are effective in classification paragraphs."
        objComment.Add(objrange, oText)
    End Sub


    ''' <summary>
    ''' Category-transition note. The ". . ." in the example is three spaced periods typed into the
    ''' literal, not a single ellipsis character, and it is kept that way.
    ''' </summary>
    Public Sub ParagraphTypeClassificationTransitionCategory(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Transitional phrases that make categories distinct (e.g., one type . . . another type) are effective for use in classification paragraphs."
        objComment.Add(objrange, oText)
    End Sub

#End Region

#Region "Compare-Contrast"

    ''' <summary>
    ''' Compare-contrast callbacks start here. Each one is independent of the others, so the order
    ''' in which the writer presses them only decides the order in which comments are added.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastTopicSentence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "A the topic sentence of a compare-contrast paragraph clearly indicates what you are re comparing and for what purpose (i.e.., to make judgments about two things or to better understand familiar things)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Point-by-point note. It and the topic-by-topic note that follows can be anchored on the same
    ''' range, since each press calls Add again.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastPointbyPoint(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use point-by-point organization when you want to make an immediate comparison of features or characteristics of your two subjects. Point-by-point organization compares the subjects sentence by sentence."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Topic-by-topic note. Its literal ends with a space after the final sentence, and that space
    ''' is kept in the comment text.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastTopicbyTopic(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use topic-by-topic organization when you want to present a complete picture of both subjects. Topic0by-topic organization completely presents one subject; then the other. "
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Similarities note. The Word objects live only in locals for this call and nothing is stored
    ''' in fields, so a later press reads a fresh Selection.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastSimilarities(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Highlight more similarities."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Differences note. It anchors on whatever span the current Selection covers, with no check on
    ''' where that span lies.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastDifferences(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Highlight more points of contrast."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Similarity transitions. The three sample phrases after e.g. are plain text inside the
    ''' literal, separated by commas just as the writer will see them.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastTransitionSimilarities(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Transitional phrases or words that emphasize similarities (e.g., at the same time, in the same way, and similarly) are effective in compare-contrast paragraphs."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Difference transitions, the mirror of the note above. Both must stay public Subs taking one
    ''' IRibbonControl, because that signature is what the shared test scans for.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastTransitionDifferences(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Transitional phrases that emphasize differences (e.g., conversely, on the contrary, and however) are effective for use in compare-contrast paragraphs."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Concluding-sentence note, the last of the compare-contrast group. The literal is passed to
    ''' Add word for word.
    ''' </summary>
    Public Sub ParagraphTypeCompareContrastConcludingSentence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "The concluding sentence of a compare-contrast paragraph should emphasize should offer some meaningful conclusion of the compare-contrast exercise (i.e., so what)."
        objComment.Add(objrange, oText)
    End Sub

#End Region

#Region "Cause-Effect"

    ''' <summary>
    ''' Cause-effect callbacks start here. Their text never refers to the selected words, so the
    ''' writer must select the sentence the note is about before pressing.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectTopicSentence(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "The topic sentence for a cause-effect paragraph should indicate whether the focus will be on causes, effects, or both."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Validity note. Comments.Add returns the new Comment, but it is ignored, so nothing else is
    ''' set on the comment after it is created.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectValidCauses(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Ensure that the causes-effect relationship is valid."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Oversimplification note, with two sentences in one literal added as one comment.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectOversimplification(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Avoid overly simple conclusions. That is, do not make conclusive statements that are unsupported."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' More-support note. It is generic enough for any paragraph and, like the argument evidence
    ''' note, adds a short comment on the selected span.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectMoreSupport(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Add more support for this point."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Cause transitions. The examples sit in a closing parenthesis inside the literal, so the
    ''' sentence's final period follows that parenthesis in the comment.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectTransitionCauses(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Transitional phrases or words that show causes should be used in cause-effect paragraphs (e.g., for this reason, the first cause, and the most important cause)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Effect transitions, the pair of the cause note above. These callbacks share no helper, so
    ''' any change to the add steps must be repeated in each Sub.
    ''' </summary>
    Public Sub ParagraphTypeCauseEffectTransitionEffects(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Transitional phrases or words that show effects should be used in cause-effect paragraphs (e.g., accordingly, as a result, and consequently)."
        objComment.Add(objrange, oText)
    End Sub

#End Region

#Region "CITATIONS"

    ''' <summary>
    ''' Citation callbacks start here. Their literals end with a chapter, section and page reference
    ''' in parentheses, which is plain text and reaches the comment unchanged.
    ''' </summary>
    Public Sub CitationsParenthetical(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "A common parenthetical citation includes the author surname, followed by the year of publication (e.g., (Martin, 2000)). With a work that has two authors always cite both names every time (Chapter 6, 6.13, pp. 174-176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Longest literal in the file, with three sentences and nested parentheses. Length and nesting
    ''' do not matter to the code, since the string goes to Add as one value.
    ''' </summary>
    Public Sub CitationWithinText(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "When citing a single work by a single author with the author named within the text, the year of the work should immediately follow author name in parentheses (e.g., Martin (2004)). An exception is made when the name is used several times consecutively in a paragraph in which case only the first time the author is mentioned in paragraph is the year necessary (6.11). In text citations of an author group are treated the same as a citation of a single author (6.13) (Chapter 6, pp. 174-176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Surname-only note. The apostrophe in author's needs no escaping in a VB literal; only a
    ''' double quote would have to be doubled.
    ''' </summary>
    Public Sub CitationNOFirstNames(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Only include the author's surname in a citation unless further identification of the author is necessary for clarity (Chapter 6, pp. 174-176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Two-authors note. It repeats the two-author rule that the parenthetical note above also
    ''' states, and each button adds its own copy if both are pressed.
    ''' </summary>
    Public Sub TwoAuthors(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "For a single work by two authors, cite both authors every time (Chapter 6, 6.12, p. 175)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Three-to-five note. The single quotes around et al. are ordinary characters inside the
    ''' double-quoted literal and appear as typed.
    ''' </summary>
    Public Sub ThreetoFiveAuthors(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "For three to five authors, cite all of the authors the first time the work is mentioned and the primary author followed by 'et al.' for all successive times the work is mentioned. (Chapter 6, 6.12, p. 175)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Six-or-more note. Like the others in this group, it ends in a section and page reference.
    ''' </summary>
    Public Sub SixorMore(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "For six or more authors, cite the primary author followed by 'et al.' for the first and all following mentions of the work (Chapter 6, 6.12, p. 175)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' And-versus-ampersand note. Its example has spaced periods on both sides of the quoted
    ''' phrase, and they are stored as typed.
    ''' </summary>
    Public Sub AndAmpersand(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Use 'and' to separate author names when mentioned in the text (e.g. . . . but Martin and Smith (2006) . . .), but use an ampersand when multiple authors are in a parenthetical citation (Chapter 6, 6.11-6.13, pp. 174-176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Punctuation note. The (., ?, or !) list is literal text, so those marks are part of the
    ''' comment and are not interpreted by VB.
    ''' </summary>
    Public Sub CiteInsidePunctuation(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Be sure to include the citation within the sentence that is being cited, i.e., before the end of sentence punctuation (., ?, or !) (Chapter 6, pp. 174-176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Alphabetical-order note on several citations in one pair of parentheses. Like the rest, it
    ''' adds text only and reorders nothing in the document.
    ''' </summary>
    Public Sub AlphabeticalbySurname(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Two or more separate citations in the same parentheses should be ordered alphabetically by the first author's surnames (i.e., same order as in the reference list) separated by semicolon(s) (Chapter 6, 6.16, pp. 177-178)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Same-paragraph note. Its two sentences stay together as one comment.
    ''' </summary>
    Public Sub SameParagraph(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "If you cite the same work a second time in the same paragraph the year does not need to be cited after the name every time it is mentioned in text. It should continue to appear in all parenthetical citations (Chapter 6, 6.11, p. 174)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Secondary-source note, with as cited in wrapped in single quotes inside the literal.
    ''' </summary>
    Public Sub AsCitedIn(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Secondary sources should be identified with a citation that indicates 'as cited in' within the parenthetical citation (Chapter 6, 6.17, p. 178)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Same-surname note. The method takes no input beyond the current selection, so the same text
    ''' is added whoever the authors are.
    ''' </summary>
    Public Sub SameSurname(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Authors with the same surname should also have their initials included in every in-text citation (Chapter 6, 6.14, p. 176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Shortest note in the file. It always uses this fixed text and reads nothing from the saved
    ''' custom comments that the tests write to CustomComments.txt.
    ''' </summary>
    Public Sub CitationNeeded(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Citation needed."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Mismatch note. The code does not look at the reference list; it only attaches this text to
    ''' the span the writer selected.
    ''' </summary>
    Public Sub CitationMismatch(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "This citation does not have a corresponding entry on the reference page. This may be due to oversight or you may have not included all of the authors in the citation or reference listing."
        objComment.Add(objrange, oText)
    End Sub


    ''' <summary>
    ''' Classical-works note. The sample passage and its version in parentheses are part of the
    ''' text, followed by a comma before the section reference.
    ''' </summary>
    Public Sub ClassicalWorks(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "Classical works should contain the abbreviation 'trans.' followed by year of translation or the word 'version' and the year of the version used. For religious texts, cite the specific passage followed by the translation (e.g., 1 Peter 1:1 (New American Standard)), (Chapter 6, 6.18, pp. 178-179)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Unknown-author note. It covers legal material too, all in one literal.
    ''' </summary>
    Public Sub UnknownAuthor(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "For a work that has an unknown author or a reference that is legal material cite in text the title and the year (Chapter 6, 6.15, p. 176)."
        objComment.Add(objrange, oText)
    End Sub

    ''' <summary>
    ''' Last callback of the citations group. The single-quoted Anonymous is the author name the
    ''' writer is told to use, and, as elsewhere, it reaches the comment unchanged.
    ''' </summary>
    Public Sub AnonymousAuthor(ByVal control As IRibbonControl)
        Dim objWordApp As Microsoft.Office.Interop.Word.Application = applicationObject
        Dim objComment As Microsoft.Office.Interop.Word.Comments
        Dim objrange As Microsoft.Office.Interop.Word.Range
        Dim oText As String

        objComment = objWordApp.Selection.Comments
        objrange = objWordApp.Selection.Range
        oText = "If the author is listed as being anonymous, use 'Anonymous' as the author name when cited in text (Chapter 6, 6.15, p. 177)."
        objComment.Add(objrange, oText)
    End Sub

#End Region


End Class
