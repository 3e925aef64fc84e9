#Region "Imports"
Imports APA.UI41
Imports APA.Util
Imports CustomComments
Imports System
Imports Microsoft.Office.Core
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Word = Microsoft.Office.Interop.Word
Imports Office = Microsoft.Office.Core
Imports Microsoft.Win32
Imports System.IO
Imports System.Resources
#End Region


Partial Public Class ConnectAPA41 : Implements Extensibility.IDTExtensibility2 : Implements Office.IRibbonExtensibility : Implements CustomComments.IComments

'Paragraph comments
    Public Sub ParagraphTopicSentenceNeedOne(ByVal control As IRibbonControl)
        ' Each Sub in this class is a ribbon onAction callback. Office finds it by name
        ' through the ribbon XML, so it must stay Public and keep this exact signature. A
        ' rename has to be matched in the XML, or the button stops doing anything. The control
        ' argument is never read, so buttons cannot share a handler; each button needs its own
        ' Sub.
        Dim msg As String
        ' The text goes into the comment exactly as written. A double quote inside it must be
        ' written as "" because VB has no escape character.
        msg = "The paragraph is missing a topic sentence."
        ' The comment is anchored to the whole current selection, so it covers whatever text
        ' the grader highlighted. With nothing highlighted, the range is only the insertion
        ' point. Every click adds a new comment, so clicking twice leaves two identical
        ' comments.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTopicSentenceIncomplete(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The topic sentence is incomplete."
        ' No Try/Catch surrounds this call, here or in any sibling Sub, so a COM error raised by
        ' Comments.Add is not handled in this class and leaves the callback.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This uses the same anchoring as the other topic-sentence buttons. Only the wording differs:
    ''' this one flags a topic sentence that is present but vague.
    ''' </summary>
    Public Sub ParagraphTopicSentenceClarify(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The topic sentence is unclear."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This Sub and ParagraphTopicSentenceBroaden give opposite advice. Nothing checks which one
    ''' fits, so the grader's choice of button alone decides which comment is posted.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNarrow(ByVal control As IRibbonControl)
        Dim msg As String
        ' "Controlling idea" also appears in the Expand and Broaden messages, so the three
        ' comments read as one family in the review pane.
        msg = "Your controlling idea needs to be more specific."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' Unlike Narrow and Broaden, this asks the writer to develop the idea rather than change its
    ''' scope.
    ''' </summary>
    Public Sub ParagraphTopicSentenceExpand(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Expand on the controlling idea in the topic sentence."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The message is the inverse of ParagraphTopicSentenceNarrow's. If both are clicked on the
    ''' same selection, both comments stay, because each click adds a new one.
    ''' </summary>
    Public Sub ParagraphTopicSentenceBroaden(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Your controlling idea is too specific."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This starts the concluding-sentence group that runs through ParagraphConcludingNothinNew.
    ''' All of its members share the one-literal-then-Comments.Add shape.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceNeedOne(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "You need a concluding sentence here."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' Final observation, predicted outcome and path forward are alternative endings. Clicking more
    ''' than one posts separate comments with different advice on the same range.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceFinalObservation(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Conclude with an interesting final observation here."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphConcludingSentencePrediction(ByVal control As IRibbonControl)
        Dim msg As String
        ' The "supported by your paragraph" condition is only advice to the writer; no text in the
        ' document is checked.
        msg = "Conclude by suggesting an outcome that is supported by your paragraph."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphConcludingSentencePathForward(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Conclude by suggesting a path forward."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This looks forward to the next paragraph. Sequencing, further down, covers the reverse case
    ''' where a paragraph does not follow from the one before it.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceFlow(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This last sentence should logically lead the reader to the next paragraph or section."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphConcludingSentenceRestate(ByVal control As IRibbonControl)
        Dim msg As String
        ' The literal has no closing period, so the posted comment ends with the word "paragraph".
        msg = "The concluding sentence should restate the main idea of the paragraph"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphConcludingSentenceInterpretation(ByVal control As IRibbonControl)
        Dim msg As String
        ' This is phrased for interpretive writing, while Restate above asks only for the main
        ' idea to be repeated.
        msg = "The concluding sentence should summarize the significance of your interpretation."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The ribbon XML refers to this Sub by this exact spelling, so keep the name as it is
    ''' unless the XML changes with it.
    ''' </summary>
    Public Sub ParagraphConcludingNothinNew(ByVal control As IRibbonControl)
        Dim msg As String
        ' The apostrophe in "paper's" is plain ASCII, unlike the typographic one in OffFocus, so
        ' this literal survives any source encoding.
        msg = "New information. A conclusion should not present data that is not introduced and discussed in the paper's introduction and body."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This Sub and NoNewParagraph are opposites. The grader usually selects the sentence in
    ''' question, since the comment attaches to that selection.
    ''' </summary>
    Public Sub NewParagraph(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This sentence should be a new paragraph."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub NoNewParagraph(ByVal control As IRibbonControl)
        Dim msg As String
        ' The whole two-sentence message is one literal with no line break, so Word shows it as a
        ' single wrapped paragraph inside the comment.
        msg = "This sentence should not begin a new paragraph. Combine and integrate this into the previous paragraph to make the organization clearer and more logical."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This pairs with ParagraphTooShort. Both only post advice and leave the paragraph text
    ''' untouched.
    ''' </summary>
    Public Sub ParagraphTooLong(ByVal control As IRibbonControl)
        Dim msg As String
        ' Nothing here measures the paragraph. The message is posted on whatever is selected,
        ' and the grader decides what counts as too long.
        msg = "In most writing, excessively long paragraphs should be avoided."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTooShort(ByVal control As IRibbonControl)
        Dim msg As String
        ' The four-sentence figure is advice text only. No sentences are counted, and the
        ' comment is added wherever the grader clicks.
        msg = "Avoid short paragraphs (i.e., less than four sentences). Reserve the use of short paragraphs for introductions, conclusions, and lists."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The message tells the writer to revise or remove the section, but this Sub changes no
    ''' document text; it only adds the comment.
    ''' </summary>
    Public Sub OffFocus(ByVal control As IRibbonControl)
        Dim msg As String
        ' The apostrophe in "isn’t" is a typographic character, not ASCII. The source file
        ' must be saved in an encoding that keeps it, or the comment will show a replacement
        ' character.
        msg = "This part of the paper isn’t clearly related to your stated topic. Revise or remove this section to increase the clarity and strength of the text."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' StateEarlier and StateLater are a mirrored pair that differ only in the word "earlier" or
    ''' "later".
    ''' </summary>
    Public Sub StateEarlier(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This should be introduced earlier in the paper."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub StateLater(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This should be introduced later in the paper."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This only reports the problem, whereas AbruptChange below also names two remedies, a new
    ''' paragraph or a transition.
    ''' </summary>
    Public Sub ConnectionUnclear(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The connection between these ideas is unclear."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub AbruptChange(ByVal control As IRibbonControl)
        Dim msg As String
        ' The literal holds two sentences: a diagnosis followed by the suggested remedy.
        msg = "Abrupt change of focus or topic. Need to start a new paragraph or insert transitional word, phrase or clause."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The advice is about a whole paragraph, but the comment still covers just the selection, so a
    ''' paragraph is flagged only if it is highlighted.
    ''' </summary>
    Public Sub Sequencing(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This paragraph does not logically follow from the previous one."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This is the counterpart of ParagraphConcludingNothinNew. That one objects to unseen material
    ''' in a conclusion; this one objects to repeated material framed as new.
    ''' </summary>
    Public Sub NotReallyNew(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This information is presented here as if it were new, which it is not (it was mentioned previously)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This is a generic request for detail. MoreSupport and BetterSupport below are the ones aimed
    ''' at evidence.
    ''' </summary>
    Public Sub MoreDetail(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Add additional detail to more fully explain or support this line of thought."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub EaseIntoDifficult(ByVal control As IRibbonControl)
        Dim msg As String
        ' At three sentences this is one of the longest literals in the class, and it goes into
        ' the comment in full with no truncation.
        msg = "Allow the reader to ease into new information and tough subject matter within the paper. Start the paragraph with familiar information and then slowly introduce the detail and unfamiliar information. Always assume the reader is not as familiar with the subject as the writer."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The ribbon XML refers to this Sub by this exact spelling, so keep the name as it is
    ''' unless the XML changes with it.
    ''' </summary>
    Public Sub InrodcutoryParagraph(ByVal control As IRibbonControl)
        ' The body follows the same pattern as the other callbacks; only the misspelled Sub name
        ' above is constrained by the ribbon XML.
        Dim msg As String
        msg = "This section needs an introductory paragraph to help guide the reader. Introduce the key terms of this section to the reader."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This is the first of three organization buttons: time here, then space, then importance.
    ''' </summary>
    Public Sub OrganizeTime(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Organize your ideas in paragraph chronologically (i.e., in the order that they occurred)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The lowercase "s" in this name is kept as it stands, and the ribbon XML has to match it.
    ''' </summary>
    Public Sub Organizespatially(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Organize your ideas in this paragraph spatially (e.g., lowest to highest)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' ParagraphTypeIllustrationLogicalOrder later names all three orders in one message, so these
    ''' three are the single-order choices.
    ''' </summary>
    Public Sub OrganizeImportance(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Organize your ideas in order of importance (e.g., most important to least important)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This starts a trio on support. This one asks for sources in the literature, MoreSupport asks
    ''' for more support, and BetterSupport asks for stronger support.
    ''' </summary>
    Public Sub SupportMainPoints(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Every main point should have direct support from the literature."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub MoreSupport(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The paragraph needs more support for your point."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub BetterSupport(ByVal control As IRibbonControl)
        Dim msg As String
        ' The trailing space is part of the literal, so it ends up in the comment text.
        msg = "There are better supports for your argument. "
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This is the most general message in the class, with no hint about what to change.
    ''' </summary>
    Public Sub Revise(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This section should be revised further."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This starts the illustration-paragraph group, which runs through
    ''' ParagraphTypeIllustrationLogicalOrder.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationTopicSentence(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The topic sentence of an illustration paragraph either makes a statement or introduces the illustration(s)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This asks for several examples, while ParagraphTypeIllustrationExtendedExample asks for one
    ''' example developed further. The two are alternatives.
    ''' </summary>
    Public Sub ParagraphTypeIllustrationSeries(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "You should use a series of examples to support your topic."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeIllustrationNeed(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "You should use an example here to illustrate your point."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeIllustrationExtendedExample(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Extend this example to help illustrate your point."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeIllustrationLogicalOrder(ByVal control As IRibbonControl)
        Dim msg As String
        ' The "(i.e., ...)" text is part of the literal, so the parentheses appear in the comment
        ' exactly as written.
        msg = "Arrange your examples in logical order (i.e., time, importance, or space)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This starts the narrative-paragraph group, which continues to ParagraphTypeNarrativeHow.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeTopicSentence(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The topic sentence of the first paragraph of a story should introduce that story."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The first-person and third-person buttons are exclusive advice. Both can be clicked, and
    ''' Word will hold both comments.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeFirstPerson(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Use first person (I or we) when telling an autobiographical story."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeThirdPerson(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Use third person (he, she, it or they) when you are telling a story that does not pertain to your own experience."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeChronological(ByVal control As IRibbonControl)
        Dim msg As String
        ' Word posts this with the period after "i.e" but no comma, exactly as the literal is
        ' written.
        msg = "A narrative paragraph should be arranged chronologically within context (i.e. the order the events occurred)."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeInteresting(ByVal control As IRibbonControl)
        Dim msg As String
        ' A backslash is an ordinary character in a VB string, so the comment shows "and\or"
        ' literally.
        msg = "A narrative paragraph should be meaningful and\or interesting to the reader."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeStayFocused(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Generally, keep a single episode in one geographical location, with a consistent participant, or set of participants."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' Dramatic and PointinTime give grammar-level advice, unlike the structural messages around
    ''' them.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeDramatic(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Use effective grammatical ways to signal a story climax or rising tension, such as the historical present (i.e., using present tense in a historical event) and shorter clauses."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativePointinTime(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Use short-duration punctiliar (point-in-time) verbs in the main clauses that record the primary plot line."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This covers all six questions at once. The Who through How Subs below each post a single
    ''' question.
    ''' </summary>
    Public Sub ParagraphTypeNarrativeComponents(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "A narrative paragraph should answer most of the following: who, what, when, where, why, and how?"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeWho(ByVal control As IRibbonControl)
        Dim msg As String
        ' The short question form is the whole comment, so it reads best when the selection is the
        ' unclear passage.
        msg = "Who is this about?"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeWhat(ByVal control As IRibbonControl)
        Dim msg As String
        ' Only this one of the six is phrased as an instruction rather than a question.
        msg = "Add more detail about what happened."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeWhen(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "When did this take place?"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeWhere(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Where did this happen?"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeWhy(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Why did this happen?"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeNarrativeHow(ByVal control As IRibbonControl)
        Dim msg As String
        ' This is the "How" button, but its text asks about causing events rather than repeating
        ' the word "how".
        msg = "What were the events that caused this to take place?"
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This starts the descriptive-paragraph group, which runs through
    ''' ParagraphTypeDescriptiveSenses.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveTopicSentence(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "The topic sentence of a descriptive paragraph needs to create an overall impression of the subject."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' Impression and Unclear differ in fault: the first says no impression is made, the second
    ''' that the intended impression is ambiguous.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveImpression(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "This passage does not leave an impression on the reader. Be more descriptive."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeDescriptiveUnclear(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "It is unclear what overall impression the reader should take away from this passage."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeDescriptiveConcreteDetails(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Include concrete details in your description."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' Vivid and Specific are separate buttons with parallel wording; each posts its own comment on
    ''' the selection.
    ''' </summary>
    Public Sub ParagraphTypeDescriptiveVivid(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Use more vivid language here."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeDescriptiveSpecific(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "Use more specific language here."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeDescriptiveSenses(ByVal control As IRibbonControl)
        Dim msg As String
        ' The list of senses inside the parentheses is part of the comment text itself.
        msg = "Good descriptive writing takes advantage of the physical senses or sensory details (e.g., sight, sound, smell, touch, or taste) to describe the subject."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' This starts the process-paragraph group, the last group in the class.
    ''' </summary>
    Public Sub ParagraphTypeProcessTopicSentence(ByVal control As IRibbonControl)
        Dim msg As String
        ' The trailing space is part of the literal, so it ends up in the comment text.
        msg = "The topic sentence of a process paragraph needs to indicate the process and what the reader will understand or be able to do. "
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    Public Sub ParagraphTypeProcessSteps(ByVal control As IRibbonControl)
        Dim msg As String
        ' As above, "\or" is inserted literally because VB strings have no escape sequences.
        msg = "A process paragraph should emphasize the steps of the process rather than examples and\or illustrations."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub
    ''' <summary>
    ''' The message does not say which step is missing, so the grader's selection is the only
    ''' pointer to where the step belongs.
    ''' </summary>
    Public Sub ParagraphTypeProcessStepMissing(ByVal control As IRibbonControl)
        Dim msg As String
        msg = "You left out a step in the process."
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range, msg)
    End Sub


End Class
