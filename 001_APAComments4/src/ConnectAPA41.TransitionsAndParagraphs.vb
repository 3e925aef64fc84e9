' Adds ready-made writing feedback to a Word document as comments. Each public Sub is a ribbon
' button callback. It attaches a new comment to whatever the user has selected and types one fixed
' piece of advice into it. The subs share no state except the host application object held by the
' class, so every button works the same way and only its text differs. Inside each sub the order
' matters: the comment is created first and the text is typed second, because the typing relies on
' the selection having moved into the new comment.
Imports Extensibility
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop.Word
Imports CustomComments


Partial Public Class ConnectAPA41
    Implements Extensibility.IDTExtensibility2
    Implements IRibbonExtensibility
    Implements IComments

    ''' <summary>
    ''' Ribbon callback with the usual onAction shape, taking one IRibbonControl argument. The
    ''' ribbon finds callbacks by method name, so renaming this sub or any sub below breaks its
    ''' button unless the ribbon markup is changed to match. The control argument is not consulted,
    ''' because the advice text is fixed.
    ''' </summary>
    Public Sub Transition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        ' Anchors a new comment on the range of the current selection. The comment covers exactly
        ' what the user had highlighted when the button was pressed, so the user must select the
        ' offending text before clicking.
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        ' The advice is typed rather than passed as the Text argument of Comments.Add. It
        ' therefore relies on Word having moved the selection into the new comment. If the two
        ' calls were swapped, or the selection stayed in the body, the sentence would be typed
        ' into the document text itself.
        applicationObject.Selection.TypeText("Include a transition for greater clarity (e.g. likewise, for example, in contrast, accordingly).")
    End Sub

    ''' <summary>
    ''' Same two-step pattern as Transition, but the wording flags an existing transition as missing
    ''' or weak rather than only asking for one. It suits a spot where the reader cannot follow the
    ''' link between ideas.
    ''' </summary>
    Public Sub TransitionWeak(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your transitional statement is missing or is too weak.")
    End Sub

    ''' <summary>
    ''' Starts a run of category-specific transition notes: addition, comparison, contrast, time,
    ''' purpose, place, result, example, summary and emphasis. Each differs from its neighbours only
    ''' in the category named and the sample words offered. A new category can be added by copying
    ''' one sub and adding a matching ribbon button.
    ''' </summary>
    Public Sub transitionAddition(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates addition here (e.g., also, further, furthermore, moreover, in addition, additionally, besides, again, equally important, first, finally).")
    End Sub

    ''' <summary>
    ''' The method name is used exactly as the ribbon refers to it, so its spelling must stay as it
    ''' is for the button to keep working.
    ''' </summary>
    Public Sub transitionComparsion(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates comparison here (e.g., 'likewise, similarly, in the same way, in a like manner, etc.').")
    End Sub

    Public Sub transitionContrast(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates contrast or abrupt change here (e.g., 'although, yet, however, in contrast, instead, nevertheless, otherwise, notwithstanding, still, otherwise, etc.').")
    End Sub

    ''' <summary>
    ''' The time category lists sequencing words. It fits passages that narrate steps or events
    ''' whose order is not signalled.
    ''' </summary>
    Public Sub transitionTime(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates time here (e.g., 'after a few days, afterward, at last, at length, before, between, finally, immediately, in the meantime, later, meanwhile, next, soon, then, while, etc.').")
    End Sub

    Public Sub transitionPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates purpose here (e.g., 'all things considered, for this purpose, to this end, with this in mind, with this object, etc.').")
    End Sub

    Public Sub transitionPlace(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates place here (e.g., 'adjacent to, below, beneath, beside, between, beyond, farther, here, nearby, nearer, on the opposite side, etc.').")
    End Sub

    ''' <summary>
    ''' The result category points the writer toward cause-and-effect connectors, for a sentence
    ''' that follows from the one before it.
    ''' </summary>
    Public Sub transitionResult(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates result here (e.g., 'accordingly, as a result, because, consequently, for this reason, hence, so then, therefore, thereupon, thus, etc.').")
    End Sub

    Public Sub transitionExample(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates example here (e.g., 'for example, for instance, an instance of this, this can be seen in, etc.').")
    End Sub

    ''' <summary>
    ''' The summary and emphasis notes close the transition group. Like the others, each inserts its
    ''' sentence verbatim, so any change to the wording is made only in the string literal.
    ''' </summary>
    Public Sub transitionSummary(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates summary here (e.g., 'as has been noted, finally, in brief, in closing, in conclusion, in essence, in other words, in short, in summary, on the whole, to conclude, to sum up).")
    End Sub

    Public Sub transitionEmphasis(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Use a transitional expression that communicates emphasis here (e.g., 'basically, essentially, indeed, truly, undeniably, etc.).")
    End Sub

    ''' <summary>
    ''' Starts the modifier group. The first three notes concern where adjectives sit relative to
    ''' the noun or linking verb, and the order of stacked adjectives.
    ''' </summary>
    Public Sub ModifierAdjectivebeforethenoun(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Place the adjective(s) before the noun that it is meant to describe.")
    End Sub

    Public Sub ModifierAdjectiveafteralinkingverb(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Place the adjective(s) after the linking verb that is related to the noun.")
    End Sub

    Public Sub ModifierAdjectivesorder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("When using two or more adjectives they should be ordered by: number, quality, size or shape, age, color, origin, and type.")
    End Sub

    ''' <summary>
    ''' Asks for an adverb on the selected verb. The user should select the verb itself so the
    ''' comment anchors to the word that needs changing.
    ''' </summary>
    Public Sub ModifierAdverbly(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Modify this verb with an adverb. Adverbs can be created for most adjectives by simply adding -ly to the end.")
    End Sub

    ''' <summary>
    ''' Starts the misplaced-modifier notes. The word, prepositional phrase, present participle,
    ''' past participle and dependent clause versions share one sentence pattern and differ only in
    ''' the kind of element named.
    ''' </summary>
    Public Sub ModifierMisplacedModiferword(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("It is uncertain what this word is intended to describe (or modify). Rewrite the sentence so that the intended meaning is more clear.")
    End Sub

    Public Sub ModifierMisplacedModiferprepositionalphrase(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("It is uncertain what this prepositional phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    Public Sub ModifierMisplacedModiferpresentparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("It is uncertain what this present participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    Public Sub ModifierMisplacedModiferpastparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("It is uncertain what this past participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    Public Sub ModifierMisplacedModiferdependentclause(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("It is uncertain what this dependent clause is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' The dangling-modifier note is kept apart from the misplaced ones. It concerns a phrase with
    ''' nothing in the sentence to attach to, rather than one attached to the wrong thing.
    ''' </summary>
    Public Sub ModifierDanglingModifier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This modifying phrase (i.e., dangling modifier) is not clearly connected with the rest of the sentence. Rewrite so that your intended meaning is more clear.")
    End Sub

    ''' <summary>
    ''' Starts the paragraph-structure notes about topic sentences. Several later subs in this group
    ''' are interleaved with ordering notes rather than grouped together.
    ''' </summary>
    Public Sub ParagraphTopicSentenceIntroduce(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence should introduce the topic of the paragraph.")
    End Sub

    Public Sub ParagraphTopicSentenceNeedControllingIdea(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence should have a controlling idea.")
    End Sub

    ''' <summary>
    ''' Used on a paragraph as a whole. Selecting the paragraph's opening makes it clear where the
    ''' missing organizing sentence belongs.
    ''' </summary>
    Public Sub MissingOrganizingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This paragraph is missing an introductory/organizing sentence or two.")
    End Sub

    ''' <summary>
    ''' The ordering notes, this one and CommunicateOrder, work as a pair. This one asks for a
    ''' systematic order, and CommunicateOrder asks that the order be signalled with transition
    ''' words.
    ''' </summary>
    Public Sub SentenceOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Sentences in a paragraph should be ordered systematically (e.g., compare and contrast, chronological, simple to complex, less important to more important, etc.).")
    End Sub

    Public Sub CommunicateOrder(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Inform the reader of sentence organization with the use of transitional words (e.g., first or more important).")
    End Sub

    ''' <summary>
    ''' Topic-sentence notes resume here. They cover generality, theme, single-idea focus, absence,
    ''' incompleteness and clarity.
    ''' </summary>
    Public Sub ParagraphTopicSentenceMostGeneral(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence should be the most general sentence in the paragraph.")
    End Sub

    Public Sub ParagraphTopicSentenceProvideParagraphTheme(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The controlling idea in the topic sentence should inform the user of the theme of the paragraph.")
    End Sub

    Public Sub RelateTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Each paragraph should address only one idea. The topic sentence and all other sentences within the paragraph should relate and address the same idea.")
    End Sub

    Public Sub ParagraphTopicSentenceNeedOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The paragraph is missing a topic sentence.")
    End Sub

    Public Sub ParagraphTopicSentenceIncomplete(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence is incomplete.")
    End Sub

    Public Sub ParagraphTopicSentenceClarify(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The topic sentence is unclear.")
    End Sub

    ''' <summary>
    ''' Narrow and Broaden are opposites: one says the controlling idea is too general, the other
    ''' that it is too specific. Expand, between them, asks for more development instead.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNarrow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your controlling idea needs to be more specific.")
    End Sub

    Public Sub ParagraphTopicSentenceExpand(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Expand on the controlling idea in the topic sentence.")
    End Sub

    Public Sub ParagraphTopicSentenceBroaden(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Your controlling idea is too specific.")
    End Sub

    ''' <summary>
    ''' Starts the concluding-sentence notes. The first asks for a concluding sentence at all, and
    ''' the rest suggest a final observation, prediction, path forward, flow to the next section,
    ''' restatement or interpretation.
    ''' </summary>
    Public Sub ParagraphConcludingSentenceNeedOne(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("You need a concluding sentence here.")
    End Sub

    Public Sub ParagraphConcludingSentenceFinalObservation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Conclude with an interesting final observation here.")
    End Sub

    Public Sub ParagraphConcludingSentencePrediction(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Conclude by suggesting an outcome that is supported by your paragraph.")
    End Sub

    Public Sub ParagraphConcludingSentencePathForward(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Conclude by suggesting a path forward.")
    End Sub

    Public Sub ParagraphConcludingSentenceFlow(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This last sentence should logically lead the reader to the next paragraph or section.")
    End Sub

    Public Sub ParagraphConcludingSentenceRestate(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The concluding sentence should restate the main idea of the paragraph")
    End Sub

    Public Sub ParagraphConcludingSentenceInterpretation(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("The concluding sentence should summarize the significance of your interpretation.")
    End Sub

    ''' <summary>
    ''' Flags a conclusion that introduces material not set up earlier in the paper. It applies at
    ''' the level of the whole paper, not a single paragraph.
    ''' </summary>
    Public Sub ParagraphConcludingNothinNew(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("New information. A conclusion should not present data that is not introduced and discussed in the paper's introduction and body.")
    End Sub

    ''' <summary>
    ''' NewParagraph and NoNewParagraph are opposites about where a paragraph break belongs. The
    ''' comment should anchor on the sentence whose placement is in question.
    ''' </summary>
    Public Sub NewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This sentence should be a new paragraph.")
    End Sub

    Public Sub NoNewParagraph(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This sentence should not begin a new paragraph. Combine and integrate this into the previous paragraph to make the organization clearer and more logical.")
    End Sub

    ''' <summary>
    ''' The long and short paragraph notes form a pair. Only the short one gives a concrete
    ''' threshold, four sentences, and it names the places where short paragraphs are acceptable.
    ''' </summary>
    Public Sub ParagraphTooLong(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("In most writing, excessively long paragraphs should be avoided.")
    End Sub

    Public Sub ParagraphTooShort(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("Avoid short paragraphs (i.e., less than four sentences). Reserve the use of short paragraphs for introductions, conclusions, and lists.")
    End Sub

    ''' <summary>
    ''' Marks text that strays from the stated topic. The user should select the whole off-topic
    ''' section so the comment shows its full extent.
    ''' </summary>
    Public Sub OffFocus(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This part of the paper isn’t clearly related to your stated topic. Revise or remove this section to increase the clarity and strength of the text.")
    End Sub

    ''' <summary>
    ''' Last note in the class, flagging content that belongs earlier in the paper. Like every sub
    ''' here, it leaves the selection inside the new comment when it finishes.
    ''' </summary>
    Public Sub StateEarlier(ByVal control As Microsoft.Office.Core.IRibbonControl)
        applicationObject.Selection.Comments.Add(applicationObject.Selection.Range)
        applicationObject.Selection.TypeText("This should be introduced earlier in the paper.")
    End Sub

End Class
