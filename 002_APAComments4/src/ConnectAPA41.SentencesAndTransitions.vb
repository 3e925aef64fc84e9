' Attaches fixed writing-feedback comments to the active Word document when ribbon buttons are
' pressed. Every public Sub here has the one-IRibbonControl signature of a ribbon button callback.
' Each one reads the current Selection's Comments collection and Range through applicationObject,
' then calls Comments.Add with a single literal message. The handlers share no state beyond
' applicationObject and can be called in any order. Each call adds a new comment, so pressing the
' same button twice on the same text leaves two identical comments.
Imports Extensibility
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports CustomComments

Partial Public Class ConnectAPA41
    Implements IDTExtensibility2
    Implements IRibbonExtensibility
    Implements IComments


#Region "Grammar Sentence Structure"

#Region "sentence variety"

#Region "Sentence Combining"

    ''' <summary>
    ''' Gives general advice to merge sentences without naming a connector; the
    ''' coordinating-conjunction handlers that follow give the same advice but name the word or mark
    ''' to join with. Its Implements clause binds it to the IComments member of the same name, so
    ''' renaming the Sub alone leaves the interface member unimplemented and the class will not
    ''' compile.
    ''' </summary>
    Public Sub Combine(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Combine

        ' Collection is taken from the Selection, but where the new comment lands is decided by
        ' the Range passed to Add, not by which Comments collection Add is called on.
        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        ' The range is captured at the moment of the click, so the comment anchors to whatever is
        ' highlighted then; the user has to select the sentences before pressing the button.
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Add returns the new Comment object, which is discarded here; the string is stored as the
        ' comment body exactly as written, so any edit to this literal changes what the writer
        ' reads.
        collection.Add(tempRange, "It would be more effective to combine these sentences. Combine and rewrite.")

    End Sub

    ''' <summary>
    ''' The first of eight joining handlers: one for a semicolon plus one for each of the seven
    ''' coordinating conjunctions (for, and, nor, but, or, yet, so). Each repeats the same three
    ''' steps and differs only in its message.
    ''' </summary>
    Public Sub coordinatingconjsemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjsemicolon

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The quoted mark inside the message is shown to the writer exactly as typed, quotes and
        ' period included.
        collection.Add(tempRange, "Combine these two ideas into a single sentence using ';.' ")

    End Sub

    ''' <summary>
    ''' Suggests joining with "and"; unlike the for/nor/or/so/yet handlers below, this message
    ''' carries no explanation of when the conjunction applies.
    ''' </summary>
    Public Sub coordinatingconjand(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjand

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The single quotes inside the double-quoted literal need no escaping in Visual Basic;
        ' only a doubled double quote would.
        collection.Add(tempRange, "Join these two ideas by combining them into a single sentence using 'and.' ")

    End Sub

    ''' <summary>
    ''' Suggests "but" to set two ideas against each other; the message itself frames the join as a
    ''' contrast rather than a plain combination.
    ''' </summary>
    Public Sub coordinatingconjbut(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjbut

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Contrast these two ideas by combining them into a single sentence using 'but.' ")

    End Sub

    ''' <summary>
    ''' Starts the longer form of the conjunction advice, where the message adds a sentence saying
    ''' what relationship the conjunction expresses; here it is a reason.
    ''' </summary>
    Public Sub coordinatingconjfor(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjfor

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' Three sentences go into one comment body because they share a single Add call; splitting
        ' them across several calls would produce several separate comments on the same range.
        collection.Add(tempRange, "Combine these two ideas into a single sentence using 'for.' This will strengthen the relationship between the two ideas. The conjunction 'for' is used when one idea gives the reason for the other idea.")

    End Sub

    ''' <summary>
    ''' Suggests "nor"; the message says this conjunction marks a negative idea.
    ''' </summary>
    Public Sub coordinatingconjnor(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjnor

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Combine these two ideas into a single sentence using 'nor.' This will strengthen the relationship between the two ideas. The conjunction 'nor' is used to indicate a negative idea.")

    End Sub

    ''' <summary>
    ''' Suggests "or"; the message says it offers a choice or alternative.
    ''' </summary>
    Public Sub coordinatingconjor(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjor

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Combine these two ideas into a single sentence using 'or.' This will strengthen the relationship between the two ideas. The conjunction 'or' is used to provide a choice or offer an alternative.")

    End Sub

    ''' <summary>
    ''' Suggests "so"; the message says it marks a causal relationship.
    ''' </summary>
    Public Sub coordinatingconjso(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjso

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Combine these two ideas into a single sentence using 'so.' This will strengthen the relationship between the two ideas. The conjunction 'so' is used to show a causal relationship between two ideas.")

    End Sub

    ''' <summary>
    ''' Suggests "yet"; the message says it introduces a surprising idea, which makes it the last of
    ''' the seven conjunction handlers.
    ''' </summary>
    Public Sub coordinatingconjyet(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.coordinatingconjyet

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Combine these two ideas into a single sentence using 'yet.' This will strengthen the relationship between the two ideas. The conjunction 'yet' is used to introduce a surprising idea.")

    End Sub

#End Region


#Region "Complex Sentences"

    ''' <summary>
    ''' The first of eight complex-sentence handlers. These name their locals commentRange and
    ''' commentCollection and read the range before the collection, the reverse of the other
    ''' handlers. The order has no effect, because neither read changes the selection.
    ''' </summary>
    Public Sub ComplexRelativePronouns(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ComplexRelativePronouns

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        ' The message is one literal ending in a parenthesis and period; it is stored as typed.
        commentCollection.Add(commentRange, "Relative pronouns that introduce dependent clauses can be used to create complex sentences. Use 'who, whom, whoever, whomever, that, which, or whose' to provide additional information about a person.)")

    End Sub

    ''' <summary>
    ''' Points out where the subject goes relative to the subordinator; unlike the six
    ''' subordinating-conjunction handlers after it, it does not repeat the definition of a complex
    ''' sentence.
    ''' </summary>
    Public Sub ComplexSubject(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ComplexSubject

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        commentCollection.Add(commentRange, "In a complex sentence it is common to put the subject of the sentence after the subordinator.")

    End Sub

    ''' <summary>
    ''' Holds the generic subordinating-conjunction advice; the five handlers after it reuse its
    ''' definition sentence and then name a category of conjunction (result, dependency, contrast,
    ''' conclusion, time).
    ''' </summary>
    Public Sub complexSubordinatingConjunction(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.complexSubordinatingConjunction

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        ' The nested parentheses in the definition are plain text inside the string; Word shows
        ' them as typed.
        commentCollection.Add(commentRange, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause connected by a subordinating conjunction. Use a subordinating conjunction to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Uses the shared definition, then suggests result-type subordinators; changing the definition
    ''' wording consistently means editing each of the six literals, because nothing shares them.
    ''' </summary>
    Public Sub complexResult(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.complexResult

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        commentCollection.Add(commentRange, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests enabling a result (e.g., 'as, because, since, so that') to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Same shared definition, followed by subordinators that set up a condition.
    ''' </summary>
    Public Sub complexDependency(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.complexDependency

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        commentCollection.Add(commentRange, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests dependency of conditions (e.g., 'as long as, even if, if, so that, unless, etc.') to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Same shared definition, followed by contrast subordinators.
    ''' </summary>
    Public Sub complexContrast(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.complexContrast

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        commentCollection.Add(commentRange, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests contrast (e.g., 'although, though, even though, where as, etc.,') to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Same shared definition, followed by words for a conclusion.
    ''' </summary>
    Public Sub complexConclusion(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.complexConclusion

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        commentCollection.Add(commentRange, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests conclusion (e.g., 'finally or eventually) to create a complex sentence here.")

    End Sub

    ''' <summary>
    ''' Same shared definition, followed by time subordinators; this is the last of the
    ''' complex-sentence handlers.
    ''' </summary>
    Public Sub complexTime(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.complexTime

        Dim commentRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        Dim commentCollection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        commentCollection.Add(commentRange, "A complex sentence has a complete (i.e., can stand alone (subject, verb, and complete idea)) independent clause and an incomplete (i.e., subject and verb only) dependent clause. Use a subordinating conjunction that suggests timing (e.g., 'after, before, since, until, when, whenever, while, etc.') to create a complex sentence here.")

    End Sub

#End Region


#Region "runon"


    ''' <summary>
    ''' The bare run-on notice; the four handlers after it repeat its sentence and add a specific
    ''' repair (split, subordinator, coordinator, semicolon). The user picks the button that matches
    ''' the fix.
    ''' </summary>
    Public Sub Runon(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Runon

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is a run-on sentence.")

    End Sub

    ''' <summary>
    ''' Run-on notice plus the advice to split into two or more sentences.
    ''' </summary>
    Public Sub RunOnTwoSentences(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RunOnTwoSentences

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is a run-on sentence. Break up into two or more sentences.")

    End Sub

    ''' <summary>
    ''' Run-on notice plus a list of subordinators to join the clauses with.
    ''' </summary>
    Public Sub RunonAddSubordinator(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RunonAddSubordinator

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is a run-on sentence. Rewrite by adding a subordinator (e.g., after, although, as, because, before, since, when, while, whereas, etc.).")

    End Sub

    ''' <summary>
    ''' Run-on notice plus a list of coordinators; the list in the string is shown exactly as
    ''' written.
    ''' </summary>
    Public Sub RunonAddCoordinator(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RunonAddCoordinator

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is a run-on sentence. Rewrite by adding a coordinator (e.g., for, and, nor, but, or, yet, so, etc.).")

    End Sub

    ''' <summary>
    ''' Run-on notice plus the semicolon repair, the shortest of the specific fixes.
    ''' </summary>
    Public Sub RunonAddSemicolon(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RunonAddSemicolon

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is a run-on sentence. Rewrite by adding a semicolon.")

    End Sub

#End Region


#Region "sentence fragment"

    ''' <summary>
    ''' The general fragment note, which asks for a subject, a verb and a complete thought. The six
    ''' handlers after it narrow the diagnosis to a missing subject, a missing verb, or an
    ''' incomplete clause, each paired with a combine or rewrite fix.
    ''' </summary>
    Public Sub SentenceFragment(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragment

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is a sentence fragment. Rewrite to ensure that the sentence has both a subject and verb and is a complete thought.")

    End Sub

    ''' <summary>
    ''' Missing-subject diagnosis paired with the combine fix; its partner below gives the
    ''' add-a-subject fix instead.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectCombine(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragmentMissingSubjectCombine

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This sentence is missing a subject. Combine with a related sentence.")

    End Sub

    ''' <summary>
    ''' Missing-subject diagnosis paired with adding a subject.
    ''' </summary>
    Public Sub SentenceFragmentMissingSubjectAddSubject(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragmentMissingSubjectAddSubject

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This sentence is missing a subject. Add a subject to make a complete sentence.")

    End Sub

    ''' <summary>
    ''' Missing-verb diagnosis paired with the combine fix.
    ''' </summary>
    Public Sub SentenceFragmentMissingVerbCombine(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragmentMissingVerbCombine

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This sentence is missing a verb. Combine with a related sentence.")

    End Sub

    ''' <summary>
    ''' Missing-verb diagnosis paired with adding a verb.
    ''' </summary>
    Public Sub SentenceFragmentMissingVerbAddVerb(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragmentMissingVerbAddVerb

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This sentence is missing a verb. Add a verb to make a complete sentence.")

    End Sub

    ''' <summary>
    ''' For an incomplete clause; the message does not say "dependent clause" and only asks to
    ''' combine with a related sentence.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseCombine(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragmentDependentClauseCombine

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is not a complete sentence. Combine with a related sentence.")

    End Sub

    ''' <summary>
    ''' For an incomplete clause with the rewrite fix; this is the last of the fragment handlers.
    ''' </summary>
    Public Sub SentenceFragmentDependentClauseRewrite(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceFragmentDependentClauseRewrite

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This is not a complete sentence. Rewrite to ensure that it is a complete idea.")

    End Sub

#End Region

#End Region


#Region "transitions"

    ''' <summary>
    ''' A general request for a transition with a few sample words. It is the first of twelve
    ''' transition handlers; ten of them name a specific kind of transition.
    ''' </summary>
    Public Sub Transition(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.Transition

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Include a transition for greater clarity (e.g. likewise, for example, in contrast, accordingly).")

    End Sub

    ''' <summary>
    ''' Flags a transition that is missing or weak without suggesting any words, so it suits text
    ''' where a transition already exists.
    ''' </summary>
    Public Sub TransitionWeak(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.TransitionWeak

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Your transitional statement is missing or is too weak.")

    End Sub

    ''' <summary>
    ''' Addition transitions; the example list is part of the literal, and the list runs to eleven
    ''' expressions.
    ''' </summary>
    Public Sub transitionAddition(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionAddition

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates addition here (e.g., also, further, furthermore, moreover, in addition, additionally, besides, again, equally important, first, finally).")

    End Sub

    ''' <summary>
    ''' Comparison transitions. The method name is bound by its Implements clause to the IComments
    ''' member spelled the same way, so it has to stay spelled as it is unless both change together.
    ''' </summary>
    Public Sub transitionComparsion(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionComparsion

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates comparison here (e.g., 'likewise, similarly, in the same way, in a like manner, etc.'). ")

    End Sub

    ''' <summary>
    ''' Contrast or abrupt-change transitions; the example list is stored and shown exactly as
    ''' typed.
    ''' </summary>
    Public Sub transitionContrast(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionContrast

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        ' The trailing space at the end of this and the following transition literals becomes part
        ' of the comment text.
        collection.Add(tempRange, "Use a transitional expression that communicates contrast or abrupt change here (e.g., 'although, yet, however, in contrast, instead, nevertheless, otherwise, notwithstanding, still, otherwise, etc.'). ")

    End Sub

    ''' <summary>
    ''' Time transitions, with the longest example list of the group.
    ''' </summary>
    Public Sub transitionTime(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionTime

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates time here (e.g., 'after a few days, afterward, at last, at length, before, between, finally, immediately, in the meantime, later, meanwhile, next, soon, then, while, etc.'). ")

    End Sub

    ''' <summary>
    ''' Purpose transitions.
    ''' </summary>
    Public Sub transitionPurpose(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionPurpose

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates purpose here (e.g., 'all things considered, for this purpose, to this end, with this in mind, with this object, etc.'). ")

    End Sub

    ''' <summary>
    ''' Place transitions.
    ''' </summary>
    Public Sub transitionPlace(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionPlace

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates place here (e.g., 'adjacent to, below, beneath, beside, between, beyond, farther, here, nearby, nearer, on the opposite side, etc.'). ")

    End Sub

    ''' <summary>
    ''' Result transitions; these overlap in meaning with the result subordinators in the
    ''' complex-sentence group but are stored as a separate literal.
    ''' </summary>
    Public Sub transitionResult(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionResult

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates result here (e.g., 'accordingly, as a result, because, consequently, for this reason, hence, so then, therefore, thereupon, thus, etc.'). ")

    End Sub

    ''' <summary>
    ''' Example transitions.
    ''' </summary>
    Public Sub transitionExample(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionExample

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates example here (e.g., 'for example, for instance, an instance of this, this can be seen in, etc.'). ")

    End Sub

    ''' <summary>
    ''' Summary transitions.
    ''' </summary>
    Public Sub transitionSummary(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionSummary

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates summary here (e.g., 'as has been noted, finally, in brief, in closing, in conclusion, in essence, in other words, in short, in summary, on the whole, to conclude, to sum up). ")

    End Sub

    ''' <summary>
    ''' Emphasis transitions, the last of the twelve transition handlers.
    ''' </summary>
    Public Sub transitionEmphasis(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.transitionEmphasis

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Use a transitional expression that communicates emphasis here (e.g., 'basically, essentially, indeed, truly, undeniably, etc.). ")

    End Sub

#End Region


#Region "Modifiers"


    ''' <summary>
    ''' The first of four placement and form handlers for adjectives and adverbs. Each follows the
    ''' same Selection-to-Comments.Add pattern, with one fixed rule in its message.
    ''' </summary>
    Public Sub ModifierAdjectivebeforethenoun(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierAdjectivebeforethenoun

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Place the adjective(s) before the noun that it is meant to describe.")

    End Sub

    ''' <summary>
    ''' Covers adjectives that belong after a linking verb, the counterpart of the before-the-noun
    ''' placement rule.
    ''' </summary>
    Public Sub ModifierAdjectiveafteralinkingverb(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierAdjectiveafteralinkingverb

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Place the adjective(s) after the linking verb that is related to the noun.")

    End Sub

    ''' <summary>
    ''' Gives a fixed order for stacked adjectives; the order lives only in this string, so changing
    ''' the rule means editing the text.
    ''' </summary>
    Public Sub ModifierAdjectivesorder(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierAdjectivesorder

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "When using two or more adjectives they should be ordered by: number, quality, size or shape, age, color, origin, and type.")

    End Sub

    ''' <summary>
    ''' Asks for an adverb and gives the "-ly" rule of thumb; the hedge "most" in the message is
    ''' shown to the writer as written.
    ''' </summary>
    Public Sub ModifierAdverbly(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierAdverbly

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Modify this verb with an adverb. Adverbs can be created for most adjectives by simply adding -ly to the end.")

    End Sub


    ''' <summary>
    ''' The first of five misplaced-modifier handlers, one each for a word, prepositional phrase,
    ''' present participle, past participle and dependent clause. All five share the same closing
    ''' sentence, and this one says "the" where the others say "your".
    ''' </summary>
    Public Sub ModifierMisplacedModiferword(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierMisplacedModiferword

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "It is uncertain what this word is intended to describe (or modify). Rewrite the sentence so that the intended meaning is more clear.")


    End Sub

    ''' <summary>
    ''' Misplaced prepositional phrase.
    ''' </summary>
    Public Sub ModifierMisplacedModiferprepositionalphrase(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierMisplacedModiferprepositionalphrase

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "It is uncertain what this prepositional phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")

    End Sub

    ''' <summary>
    ''' Misplaced present participle phrase.
    ''' </summary>
    Public Sub ModifierMisplacedModiferpresentparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierMisplacedModiferpresentparticiple

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "It is uncertain what this present participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")

    End Sub

    ''' <summary>
    ''' Misplaced past participle phrase.
    ''' </summary>
    Public Sub ModifierMisplacedModiferpastparticiple(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierMisplacedModiferpastparticiple

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "It is uncertain what this past participle phrase is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")

    End Sub

    ''' <summary>
    ''' Misplaced dependent clause, the last of the five misplaced-modifier variants.
    ''' </summary>
    Public Sub ModifierMisplacedModiferdependentclause(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierMisplacedModiferdependentclause

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "It is uncertain what this dependent clause is intended to describe (or modify). Rewrite the sentence so that your intended meaning is more clear.")

    End Sub

    ''' <summary>
    ''' Dangling modifier: the message names the term in parentheses and asks for a rewrite.
    ''' </summary>
    Public Sub ModifierDanglingModifier(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ModifierDanglingModifier

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This modifying phrase (i.e., dangling modifier) is not clearly connected with the rest of the sentence. Rewrite so that your intended meaning is more clear.")

    End Sub

#End Region


#Region "Paragraphs Order"

#Region "idea order"

    ''' <summary>
    ''' The first of seven idea-order handlers about topic sentences and sentence order in a
    ''' paragraph. Each adds one comment to the current selection.
    ''' </summary>
    Public Sub ParagraphTopicSentenceIntroduce(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ParagraphTopicSentenceIntroduce

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "The topic sentence should introduce the topic of the paragraph.")

    End Sub

    ''' <summary>
    ''' The message's trailing space is kept in the stored comment.
    ''' </summary>
    Public Sub ParagraphTopicSentenceNeedControllingIdea(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ParagraphTopicSentenceNeedControllingIdea

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "The topic sentence should have a controlling idea. ")

    End Sub

    ''' <summary>
    ''' Meant for a paragraph whose opening is missing; the comment anchors to whatever range is
    ''' selected, so selecting the paragraph's start places it where the gap is.
    ''' </summary>
    Public Sub MissingOrganizingSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.MissingOrganizingSentence

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "This paragraph is missing an introductory/organizing sentence or two.")

    End Sub

    ''' <summary>
    ''' Lists several systematic orders a paragraph's sentences can follow.
    ''' </summary>
    Public Sub SentenceOrder(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.SentenceOrder

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Sentences in a paragraph should be ordered systematically (e.g., compare and contrast, chronological, simple to complex, less important to more important, etc.).")

    End Sub

    ''' <summary>
    ''' Asks for transitional words that signal order.
    ''' </summary>
    Public Sub CommunicateOrder(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.CommunicateOrder

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Inform the reader of sentence organization with the use of transitional words (e.g., first or more important).")

    End Sub

    ''' <summary>
    ''' Asks that the topic sentence be the most general in the paragraph.
    ''' </summary>
    Public Sub ParagraphTopicSentenceMostGeneral(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ParagraphTopicSentenceMostGeneral

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "The topic sentence should be the most general sentence in the paragraph.")

    End Sub

    ''' <summary>
    ''' Ties the controlling idea to the paragraph's theme; the message says "user" where the
    ''' neighbouring messages address the reader.
    ''' </summary>
    Public Sub ParagraphTopicSentenceProvideParagraphTheme(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.ParagraphTopicSentenceProvideParagraphTheme

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "The controlling idea in the topic sentence should inform the user of the theme of the paragraph.")

    End Sub

#End Region


#Region "unity"

    ''' <summary>
    ''' The only unity handler: one idea per paragraph, with every sentence tied to the topic
    ''' sentence. It is the last handler in the class.
    ''' </summary>
    Public Sub RelateTopicSentence(ByVal control As Microsoft.Office.Core.IRibbonControl) Implements CustomComments.IComments.RelateTopicSentence

        Dim collection As Microsoft.Office.Interop.Word.Comments = applicationObject.Selection.Comments
        Dim tempRange As Microsoft.Office.Interop.Word.Range = applicationObject.Selection.Range
        collection.Add(tempRange, "Each paragraph should address only one idea. The topic sentence and all other sentences within the paragraph should relate and address the same idea.")

    End Sub
#End Region

#End Region

#End Region

End Class
